''' <summary>List, search, the two reports and the SQL console, each started from the main window.</summary>
Public Class SearchTests
    Inherits UiTest

    ''' <summary>
    ''' Seeds two invoices and then opens the search form, whose grid loads them as it opens.
    ''' </summary>
    Private Function OpenSearch() As Global.Sherkat.FrmSearch
        Seed({"1001", "علی", "خانگی", "مهر"}, {"1002", "مریم", "صنعتی", "آبان"})
        Return Open(Of Global.Sherkat.FrmSearch)(Main.BtnSearch)
    End Function

    ''' <summary>
    ''' Reads the NumFact cell of each grid row in display order. The report viewer is a
    ''' DataGridView too, so it can be passed here.
    ''' </summary>
    Private Shared Function Shown(ByVal grid As DataGridView) As String()
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(row) CStr(row.Cells("NumFact").Value)).ToArray()
    End Function

    <Fact>
    Public Sub ListShowsEveryInvoiceAndRefreshes()
        Dim search As Global.Sherkat.FrmSearch = OpenSearch()
        Assert.Equal({"1001", "1002"}, Shown(search.DGVS))
        Assert.False(search.DGVS.Columns("ID").Visible)
        Assert.Equal("نام مشتری", search.DGVS.Columns("NameCustomer").HeaderText)
        ' The grid only picks up the new row after BtnRefr reloads it.
        Seed({"1003", "رضا", "خانگی", "دی"})
        search.BtnRefr.PerformClick()
        Assert.Equal({"1001", "1002", "1003"}, Shown(search.DGVS))
    End Sub

    <Fact>
    Public Sub SearchShowsTheInvoicesWhoseFieldEqualsTheValue()
        Dim search As Global.Sherkat.FrmSearch = OpenSearch()
        ' Search queries the database rather than the grid, so a row stored after the form opened
        ' is found too. Choice 1 compares NameCustomer for equality.
        Seed({"1003", "مریم", "خانگی", "دی"})
        search.cmbSearch.SelectedIndex = 1
        search.txtSearch.Text = "مریم"
        search.BtnSearch.PerformClick()
        Assert.Equal({"1002", "1003"}, Shown(search.DGVS))
        ' With the table dropped, the search shows one message box whose text names the table.
        Execute("DROP TABLE Tbl_db")
        Assert.Contains("Tbl_db", Answering(Sub() search.BtnSearch.PerformClick()).Single())
    End Sub

    <Fact>
    Public Sub EachChoiceSearchesItsOwnField()
        Dim search As Global.Sherkat.FrmSearch = OpenSearch()
        ' Fields in the order of the choices, but for Month and Group, which have combo boxes.
        Seed({"7", "name", "", "", "city", "pey", "nasb", "adr", "mobile", "tell", "1399/01/15", "other"})
        ' Values follow the choice indexes. Month (5) and Group (6) are Nothing and skipped.
        ' "CITY" still matches the stored "city" because Jet's text comparison ignores letter
        ' case.
        Dim values As String() = {"7", "name", "CITY", "pey", "nasb", Nothing, Nothing, "adr", "mobile", "tell", "1399/01/15", "other"}
        For choice As Integer = 0 To 11
            If values(choice) Is Nothing Then Continue For
            search.cmbSearch.SelectedIndex = choice
            search.txtSearch.Text = values(choice)
            search.BtnSearch.PerformClick()
            Assert.Equal({"7"}, Shown(search.DGVS))
        Next
    End Sub

    <Fact>
    Public Sub MonthAndGroupSearchTheValueOfTheirComboBox()
        Dim search As Global.Sherkat.FrmSearch = OpenSearch()
        ' The group is stored with trailing spaces. It still equals the first group choice because
        ' the comparison ignores trailing spaces.
        Seed({"1003", "رضا", "خانگی  ", "آبان"})
        search.txtSearch.Text = "مریم"
        ' Choosing Group swaps the text box for the group box, so the typed "مریم" plays no part
        ' in the search.
        search.cmbSearch.SelectedIndex = 6
        Assert.True(search.cmbGroup.Visible)
        Assert.False(search.cmbMonth.Visible)
        search.cmbGroup.SelectedIndex = 0
        search.BtnSearch.PerformClick()
        Assert.Equal({"1001", "1003"}, Shown(search.DGVS))

        search.cmbSearch.SelectedIndex = 5
        Assert.True(search.cmbMonth.Visible)
        Assert.False(search.cmbGroup.Visible)
        ' Month index 7 is "آبان", which is stored for 1002 and 1003.
        search.cmbMonth.SelectedIndex = 7
        search.BtnSearch.PerformClick()
        Assert.Equal({"1002", "1003"}, Shown(search.DGVS))
    End Sub

    <Fact>
    Public Sub ReportOfEverythingShowsEveryInvoice()
        Dim search As Global.Sherkat.FrmSearch = OpenSearch()
        ' The full report lists every stored invoice.
        Assert.Equal({"1001", "1002"}, Shown(Open(Of Global.Sherkat.FrmReport)(search.BtnAllReport).CrystalReportViewer1))
    End Sub

    <Fact>
    Public Sub ReportOfTheSearchShowsItsInvoices()
        Dim search As Global.Sherkat.FrmSearch = OpenSearch()
        ' Search is never clicked, so the grid still shows both rows. The report gives only 1002,
        ' which shows that it uses the typed choice and value, not the grid.
        search.cmbSearch.SelectedIndex = 0
        search.txtSearch.Text = "1002"
        Assert.Equal({"1002"}, Shown(Open(Of Global.Sherkat.FrmReport)(search.BtnReportInGridview).CrystalReportViewer1))
    End Sub

    <Fact>
    Public Sub ConsoleRunsTheTypedStatementUntilItCloses()
        Dim search As Global.Sherkat.FrmSearch = OpenSearch()
        Dim console As Global.Sherkat.Fcode = Open(Of Global.Sherkat.Fcode)(search.BtnProgramming)
        ' The console shows its result in the search form's grid. After BtnEnd closes it, a
        ' refresh brings back the full list.
        console.txtSQL.Text = "Select * From Tbl_db Where [Group]='صنعتی'"
        console.BtnSQL.PerformClick()
        Assert.Equal({"1002"}, Shown(search.DGVS))
        console.BtnEnd.PerformClick()
        search.BtnRefr.PerformClick()
        Assert.Equal({"1001", "1002"}, Shown(search.DGVS))
    End Sub

    <Fact>
    Public Sub ConsoleShowsTheErrorOfAFailingStatement()
        Dim search As Global.Sherkat.FrmSearch = OpenSearch()
        Dim console As Global.Sherkat.Fcode = Open(Of Global.Sherkat.Fcode)(search.BtnProgramming)
        console.txtSQL.Text = "Select * From Nowhere"
        ' A statement that fails shows one message box containing the database error, which names
        ' the missing table.
        Assert.Contains("Nowhere", Answering(Sub() console.BtnSQL.PerformClick()).Single())
    End Sub
End Class
