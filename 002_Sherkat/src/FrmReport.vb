''' <summary>
''' Report form whose load handler and two private routines have empty bodies.
''' </summary>
Public Class FrmReport

    Private Sub FrmReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
    Private Sub allInformation()

    End Sub
    Private Sub Select_Information()

    End Sub
End Class
