' Lets the user remove rows from the Tbl_db table of the db.mdb Access file beside the executable,
' either by one invoice number or all at once. showINF fills the grid on load, on the refresh
' button and after each successful delete. Clicking a row copies its NumFact into txtDelete, which
' del validates and uses as the delete key. Each routine opens its own Jet connection and closes
' it in a Finally block.
Imports System.Data.OleDb
Imports System.Windows.Forms

Public Class FrmDelete

    Private Sub BtnEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEnd.Click
        Me.Close()
    End Sub

    Private Sub BtnDeleteAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDeleteAll.Click
        Dim ObjCon As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + My.Application.Info.DirectoryPath + "\db.mdb")

        ' Answering No stops before the command is built, so the connection is never opened on
        ' that path.
        If MessageBox.Show("آیا مطمئن از حذف کلیه اطلاعات هستید" + vbCrLf + "بعد از حذف اطلاعات قابل بازگشت نیست", "حذف", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign) = Windows.Forms.DialogResult.No Then Exit Sub

        Dim cmd As New OleDbCommand

        cmd.Connection = ObjCon
        cmd.CommandType = CommandType.Text
        ' There is no WHERE clause, so every row of Tbl_db is removed.
        cmd.CommandText = "Delete * From Tbl_db"
        Try
            ObjCon.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' On failure the text box and grid stay as they were, and Finally still closes the
            ' connection.
            Exit Sub
        Finally
            ObjCon.Close()
        End Try
        txtDelete.Text = ""
        showINF()
        MessageBox.Show("کلیه اطلاعات با موفقیت حذف شد", "", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
    End Sub

    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        del()
    End Sub
    Public Sub del()
        Try
            Dim ObjCon As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + My.Application.Info.DirectoryPath + "\db.mdb")
            ' Empty text is checked first, so IsNumeric below only sees non-empty input; a clicked
            ' row whose NumFact is DBNull gives "" and stops here.
            If txtDelete.Text = "" Then
                MessageBox.Show("شماره فاکتور را وارد نمائید", "", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Exit Sub
            End If
            If Not IsNumeric(txtDelete.Text) = True Then
                MessageBox.Show("اطلاعات وارد شده معتبر نمی باشد", "", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Exit Sub
            End If
            If MessageBox.Show("آیا مطمئن از حذف این گزینه از لیست هستید" + vbCrLf + "بعد از حذف اطلاعات قابل بازگشت نیست", "حذف", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign) = Windows.Forms.DialogResult.No Then Exit Sub

            Dim cmd As New OleDbCommand

            cmd.Connection = ObjCon
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Delete * From Tbl_db WHERE NumFact=@NumFact"

            ' OleDb matches parameters by order rather than by name, so this one value binds to
            ' the only placeholder in the WHERE clause.
            cmd.Parameters.AddWithValue("@NumFact", Me.txtDelete.Text)

            ' Open is inside the outer Try, so a failure to open is reported by the Catch below
            ' without reaching the inner Finally.
            ObjCon.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                ObjCon.Close()
            End Try
            ' This is reached whenever the delete did not throw, so a number that matches no row
            ' still shows the success message.
            txtDelete.Text = ""
            MessageBox.Show("عملیات با موفقیت انجام شد", "", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            showINF()
        Catch ex As System.Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub showINF()
        Dim ObjCon As New OleDbConnection
        Dim DataAdapter As New OleDbDataAdapter
        Dim Data As New DataSet

        ObjCon.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + My.Application.Info.DirectoryPath + "\db.mdb"

        ' A fresh DataSet and binding are built on each call, so repeated refreshes replace the
        ' grid's source rather than stacking bindings.
        Data.Clear()
        DGVD.DataBindings.Clear()
        DGVD.ReadOnly = True
        DataAdapter.SelectCommand = New OleDbCommand
        DataAdapter.SelectCommand.Connection = ObjCon
        DataAdapter.SelectCommand.CommandType = CommandType.Text
        DataAdapter.SelectCommand.CommandText = "Select * From Tbl_db"
        ObjCon.Open()
        Try
            DataAdapter.Fill(Data, "Tbl_db")
        Finally
            ObjCon.Close()
        End Try

        ' Binding DataSource to the Tbl_db member makes the grid generate its columns, which the
        ' lines below look up by name; each name must exist in the table, or the lookup yields
        ' Nothing.
        DGVD.DataBindings.Add(New System.Windows.Forms.Binding("datasource", Data, "Tbl_db"))
        DGVD.Columns("ID").Visible = False
        DGVD.Columns("NumFact").HeaderText = "شماره فاکتور"
        DGVD.Columns("NameCustomer").HeaderText = "نام مشتری"
        DGVD.Columns("City").HeaderText = "شهر"
        DGVD.Columns("MasoolPey").HeaderText = "مسئول پرداخت"
        DGVD.Columns("MasoolNasb").HeaderText = "مسئول نصب"
        DGVD.Columns("Month").HeaderText = "ماه ارسال سفارش"
        DGVD.Columns("Group").HeaderText = "گروه"
        DGVD.Columns("Adr").HeaderText = "آدرس"
        DGVD.Columns("Mobile").HeaderText = "موبایل"
        DGVD.Columns("Tell").HeaderText = "تلفن"
        DGVD.Columns("Date").HeaderText = "تاریخ"
        DGVD.Columns("Other").HeaderText = "دیگر"
    End Sub

    Private Sub DGVD_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVD.CellClick
        ' This guards against clicks when the grid has no current row.
        If DGVD.CurrentRow Is Nothing Then Exit Sub
        txtDelete.Text = Convert.ToString(DGVD.CurrentRow.Cells("NumFact").Value)
    End Sub

    Private Sub BtnR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnR.Click
        showINF()
    End Sub

    Private Sub FrmDelete_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        showINF()
    End Sub
End Class
