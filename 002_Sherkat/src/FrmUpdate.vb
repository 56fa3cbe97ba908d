' Edits an existing invoice row in table Tbl_db of db.mdb, found by the invoice number typed into
' the form. Btn_New_Click checks the invoice number and customer name, then sends a parameterised
' UPDATE built from the form controls. It clears the form only when a row changed. Pressing Enter
' on the form runs the same handler, and BtnExit closes the form.
Imports System.Data.OleDb

Public Class FrmUpdate
    Private Sub Btn_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_New.Click
        Try
            If txtNumFact.Text = "" Or txtNameCustomer.Text = "" Then
                MsgBox("شماره فاکتور  و  نام مشتری را وارد نمائید", MsgBoxStyle.OkOnly, "")
                Exit Sub
            End If
            ' A non-numeric invoice number ends the save silently, with no message.
            If Not IsNumeric(txtNumFact.Text) Then
                Exit Sub
            End If
            Dim connect As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & My.Application.Info.DirectoryPath & "\db.mdb")
            Dim DateFact As String = mskDate.Text
            ' When ChDate is checked, the result of DateShamsi() replaces whatever was typed in
            ' mskDate.
            If ChDate.Checked = True Then
                DateFact = DateShamsi()
            End If
            Dim Com_RecordUpdate As New OleDbCommand("UPDATE Tbl_db SET NameCustomer=@NameCustomer,City=@City,Masoolpey=@Masoolpey,MasoolNasb=@MasoolNasb,[Month]=@Month,[Group]=@Group,Adr=@Adr,Mobile=@Mobile,Tell=@Tell,[Date]=@Date,other=@other WHERE NumFact=@NumFact", connect)
            ' OleDb binds parameters by position, not by name, so these calls must follow the
            ' placeholder order in the SQL, with @NumFact last for the WHERE clause.
            Com_RecordUpdate.Parameters.AddWithValue("@NameCustomer", txtNameCustomer.Text)
            Com_RecordUpdate.Parameters.AddWithValue("@City", txtCity.Text)
            Com_RecordUpdate.Parameters.AddWithValue("@Masoolpey", txtMasoolPey.Text)
            Com_RecordUpdate.Parameters.AddWithValue("@MasoolNasb", txtMasoolNasb.Text)
            Com_RecordUpdate.Parameters.AddWithValue("@Month", cmbMonth.Text)
            Com_RecordUpdate.Parameters.AddWithValue("@Group", cmbGroup.Text)
            Com_RecordUpdate.Parameters.AddWithValue("@Adr", txtadr.Text)
            Com_RecordUpdate.Parameters.AddWithValue("@Mobile", txtmobile.Text)
            Com_RecordUpdate.Parameters.AddWithValue("@Tell", txtTell.Text)
            Com_RecordUpdate.Parameters.AddWithValue("@Date", DateFact)
            Com_RecordUpdate.Parameters.AddWithValue("@other", txtOther.Text)
            Com_RecordUpdate.Parameters.AddWithValue("@NumFact", txtNumFact.Text)
            connect.Open()
            Try
                ' No row holds that invoice number: the typed invoice stays in the form.
                If Com_RecordUpdate.ExecuteNonQuery() = 0 Then
                    MessageBox.Show("شماره فاکتور وارد شده در بانک اطلاعاتی وجود ندارد", "")
                    Exit Sub
                End If
            Finally
                ' Runs even when the Exit Sub above leaves early or the query throws, so the
                ' connection is always closed.
                connect.Close()
            End Try
            ' Reached only after a row was updated, so a failed save leaves the input in place for
            ' correction.
            txtNumFact.Text = "" : txtadr.Text = "" : txtCity.Text = "" : txtMasoolNasb.Text = "" : txtMasoolPey.Text = "" : txtmobile.Text = "" : txtNameCustomer.Text = "" : txtOther.Text = "" : txtTell.Text = "" : mskDate.Text = ""
            cmbGroup.SelectedIndex = 0 : cmbMonth.SelectedIndex = 0
            txtNumFact.Focus()
            MessageBox.Show("اطلاعات با موفقیت ویرایش شد", "")
        Catch ex As Exception
            ' Any failure, such as a missing database file, only shows its message.
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub FrmUpdate_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyData = Keys.Enter Then
            ' The key event arguments are passed on as the handler's EventArgs.
            Btn_New_Click(sender, e)
        End If
    End Sub
    Private Sub FrmUpdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbMonth.SelectedIndex = 0
    End Sub
    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
End Class
