''' <summary>
''' Hands the text in txtSQL to FrmSearch as strQ and calls showINF, and sets FrmSearch.bolStatus
''' True on load and False on close, marking while this form is open.
''' </summary>
Public Class Fcode
    Private Sub BtnSQL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSQL.Click
        Try
            FrmSearch.strQ = Me.txtSQL.Text
            FrmSearch.showINF()
        Catch ex As Exception
            ' Any error from setting strQ or from showINF is shown in a message box instead of
            ' propagating, so the form stays open.
            MsgBox(ex.Message, MsgBoxStyle.Information, "کانفیگ نرم افزاری")
        End Try
    End Sub
    Private Sub BtnEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEnd.Click
        Me.Close()
    End Sub
    Private Sub Fcode_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        FrmSearch.bolStatus = False
    End Sub
    Private Sub Fcode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        FrmSearch.bolStatus = True
    End Sub
End Class
