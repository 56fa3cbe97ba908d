''' <summary>
''' Adds two invoices to a DstShrkat, finds one by the ID that the table gave it, and prints the
''' table as XML.
''' </summary>
Module Program
    Sub Main()
        Console.OutputEncoding = New Text.UTF8Encoding(False)
        Dim data As New Sherkat.DstShrkat
        data.Tbl_db.AddTbl_dbRow("1001", "علی رضایی", "تهران", "حسینی", "کریمی", "مهر", "خانگی", "خیابان آزادی", "09121234567", "02144556677", "1405/07/12", "")
        Dim second As Sherkat.DstShrkat.Tbl_dbRow = data.Tbl_db.AddTbl_dbRow("1002", "مریم احمدی", "شیراز", "حسینی", "نادری", "آبان", "صنعتی", "بلوار زند", "09171234567", "07132334455", "1405/08/03", "")
        Dim found As Sherkat.DstShrkat.Tbl_dbRow = data.Tbl_db.FindByID(second.ID)
        Console.WriteLine("ID " & found.ID & ": invoice " & found.NumFact & ", " & found.NameCustomer)
        data.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
