Imports System.Data.OleDb

''' <summary>
''' Collects invoice and customer fields and stores them as one row in the Tbl_db table of db.mdb,
''' which sits in the executable's folder. The New button and an Enter key-up both call Check. Check
''' requires an invoice number and a customer name, stops on a non-numeric number, and looks for an
''' existing row with that number. Only when no row is found does it call ADD. ADD picks the date,
''' inserts the row, then clears the form for the next invoice.
''' </summary>
Public Class FrmAdd

    Private Sub Btn_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_New.Click
        Check()
    End Sub

    Private Sub Check()
        Try

            ' Blank fields get a message, but non-numeric invoice text just stops, so the lookup
            ' below only ever runs with numeric text.
            If txtNumFact.Text = "" Or txtNameCustomer.Text = "" Then
                MsgBox("شماره فاکتور  و  نام مشتری را وارد نمائید", MsgBoxStyle.OkOnly, "")
                Exit Sub
            ElseIf Not IsNumeric(txtNumFact.Text) Then
                Exit Sub
            End If

            Dim ObjCon_Add As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & My.Application.Info.DirectoryPath & "\db.mdb")
            Dim ObjCom_test_Exist_NumFact As New OleDbCommand("Select * From Tbl_db Where NumFact=@NumFact", ObjCon_Add)
            ObjCom_test_Exist_NumFact.Parameters.AddWithValue("@NumFact", txtNumFact.Text)

            Dim MyReader As OleDbDataReader
            ' Stays Nothing when the reader returns no rows; a matching row, such as an existing
            ' invoice 25, gives it a value and blocks the insert.
            Dim NumFact As Integer?
            ObjCon_Add.Open()
            MyReader = ObjCom_test_Exist_NumFact.ExecuteReader
            While MyReader.Read
                NumFact = CInt(MyReader("NumFact"))
            End While


            If NumFact.HasValue Then
                MessageBox.Show("عدد وارد شده تکراری است" & vbNewLine & "عدد دیگری را امتحان کنید", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ObjCon_Add.Close()
                MyReader.Close()
                Exit Sub
            End If


            ' No duplicate was found, so the lookup connection is released before ADD opens its
            ' own.
            ObjCon_Add.Close()
            MyReader.Close()
            ADD()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ADD()

        ' Lets pending window messages be processed before the insert work starts.
        System.Windows.Forms.Application.DoEvents()

        Dim DateFact As String
        DateFact = mskDate.Text
        ' When ChDate is ticked, MdlDate.DateShamsi replaces whatever was typed in the masked date
        ' box.
        If ChDate.Checked = True Then
            DateFact = MdlDate.DateShamsi
        End If


        Try
            Dim ObjCon_Add As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & My.Application.Info.DirectoryPath & "\db.mdb")
            Dim Com_RecordADD As OleDbCommand


            ' OleDb binds parameters by position, so the AddWithValue calls below must follow this
            ' VALUES order; their names are only labels. Month, Group and Date are bracketed
            ' because Jet SQL reserves those words.
            Com_RecordADD = New OleDbCommand( _
            "INSERT INTO Tbl_db(NumFact,NameCustomer,City,Masoolpey,MasoolNasb,[Month],[Group],Adr,Mobile,Tell,[Date],other)" & _
            "Values(@NumFact,@NameCustomer,@City,@Masoolpey,@MasoolNasb,@Month,@Group,@Adr,@Mobile,@Tell,@Date,@other)", ObjCon_Add)
            Com_RecordADD.Parameters.AddWithValue("NumFact", txtNumFact.Text)
            Com_RecordADD.Parameters.AddWithValue("NameCustomer", txtNameCustomer.Text)
            Com_RecordADD.Parameters.AddWithValue("City", txtCity.Text)
            Com_RecordADD.Parameters.AddWithValue("Masoolpey", txtMasoolPey.Text)
            Com_RecordADD.Parameters.AddWithValue("MasoolNasb", txtMasoolNasb.Text)
            Com_RecordADD.Parameters.AddWithValue("Month", cmbMonth.Text)
            Com_RecordADD.Parameters.AddWithValue("Group", cmbGroup.Text)
            Com_RecordADD.Parameters.AddWithValue("Adr", txtadr.Text)
            Com_RecordADD.Parameters.AddWithValue("Mobile", txtmobile.Text)
            Com_RecordADD.Parameters.AddWithValue("Tell", txtTell.Text)
            Com_RecordADD.Parameters.AddWithValue("Date", DateFact)
            Com_RecordADD.Parameters.AddWithValue("other", txtOther.Text)


            ObjCon_Add.Open()
            Try
                Com_RecordADD.ExecuteNonQuery()
            Finally
                ObjCon_Add.Close()
            End Try
            MessageBox.Show("اطلاعات با موفقیت در بانک اطلاعاتی ثبت شد", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' Reached only after a successful insert; the combo boxes return to their first item, the
        ' same defaults set on Load.
        txtNumFact.Text = ""
        txtadr.Text = ""
        txtCity.Text = ""
        txtMasoolNasb.Text = ""
        txtMasoolPey.Text = ""
        txtmobile.Text = ""
        txtNameCustomer.Text = ""
        txtOther.Text = ""
        txtTell.Text = ""
        mskDate.Text = ""
        cmbGroup.SelectedIndex = 0
        cmbMonth.SelectedIndex = 0
        txtNumFact.Focus()

    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub FrmAdd_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' KeyData includes modifier keys, so only a plain Enter matches; Shift+Enter does not call
        ' Check.
        If e.KeyData = Keys.Enter Then
            Check()
        End If
    End Sub

    ''' <summary>
    ''' Selecting index 0 makes sure neither combo box starts empty, so Month and Group always get a
    ''' value.
    ''' </summary>
    Private Sub FrmAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        cmbGroup.SelectedIndex = 0
        cmbMonth.SelectedIndex = 0
    End Sub
End Class
