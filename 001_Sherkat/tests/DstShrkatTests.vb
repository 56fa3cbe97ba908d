''' <summary>
''' Checks the typed data set DstShrkat in memory: a row's ID comes from the table, FindByID finds
''' it, and the rows survive a round trip through WriteXml and ReadXml. It also checks that
''' RemoveTbl_dbRow drops the row, that two rows can't share an ID, and how long the text fields may
''' be.
''' </summary>
Public Class DstShrkatTests

    ''' <summary>
    ''' Every field but NumFact gets the same fixed value, so in these tests invoices differ only by
    ''' number and ID.
    ''' </summary>
    Private Shared Function AddInvoice(ByVal data As DstShrkat, ByVal numFact As String) As DstShrkat.Tbl_dbRow
        Return data.Tbl_db.AddTbl_dbRow(numFact, "علی رضایی", "تهران", "حسینی", "کریمی", "مهر", "خانگی", "خیابان آزادی", "0912", "021", "1405/07/12", "")
    End Function

    <Fact>
    Public Sub AddFindRemoveAndRoundTripAsXml()
        Dim data As New DstShrkat
        AddInvoice(data, "1001")
        Dim second As DstShrkat.Tbl_dbRow = AddInvoice(data, "1002")
        Assert.Equal("1002", data.Tbl_db.FindByID(second.ID).NumFact)

        Dim xml As New IO.StringWriter
        data.WriteXml(xml)
        Dim copy As New DstShrkat
        ' The written XML carries each row's ID, so the copy finds the second row under the same
        ' ID.
        copy.ReadXml(New IO.StringReader(xml.ToString()))
        Assert.Equal(2, copy.Tbl_db.Count)
        Assert.Equal("علی رضایی", copy.Tbl_db.FindByID(second.ID).NameCustomer)

        Dim id As Integer = second.ID
        data.Tbl_db.RemoveTbl_dbRow(second)
        Assert.Equal(1, data.Tbl_db.Count)
        Assert.Null(data.Tbl_db.FindByID(id))
    End Sub

    <Fact>
    Public Sub TheTableGivesEachRowItsOwnID()
        Dim data As New DstShrkat
        Dim first As DstShrkat.Tbl_dbRow = AddInvoice(data, "1001")
        Dim row As DstShrkat.Tbl_dbRow = data.Tbl_db.NewTbl_dbRow()
        row.NumFact = "1002"
        data.Tbl_db.AddTbl_dbRow(row)
        Assert.NotEqual(first.ID, row.ID)

        Dim clash As DstShrkat.Tbl_dbRow = data.Tbl_db.NewTbl_dbRow()
        clash.ID = first.ID
        ' A row that reuses an existing ID breaks the table's key on ID, so the add is refused
        ' with ConstraintException.
        Assert.Throws(Of ConstraintException)(Sub() data.Tbl_db.AddTbl_dbRow(clash))
    End Sub

    <Fact>
    Public Sub ShortFieldsRefuseMoreThanFiftyCharacters()
        Dim row As DstShrkat.Tbl_dbRow = AddInvoice(New DstShrkat, "1001")
        row.NumFact = New String("9"c, 50)
        ' Fifty characters is the limit for these fields: exactly 50 is accepted and 51 throws
        ' ArgumentException, while Adr still takes 500.
        Assert.Throws(Of ArgumentException)(Sub() row.NumFact = New String("9"c, 51))
        Assert.Throws(Of ArgumentException)(Sub() row.Mobile = New String("9"c, 51))
        row.Adr = New String("آ"c, 500)
        Assert.Equal(500, row.Adr.Length)
    End Sub
End Class
