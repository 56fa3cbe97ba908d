''' <summary>
''' Clicking each main-window button leaves FrmAdd, FrmUpdate, FrmDelete and FrmSearch open and
''' visible, and BtnExit closes the main window, which disposes it.
''' </summary>
Public Class StartTests
    Inherits UiTest

    <Fact>
    Public Sub MainWindowOpensEachForm()
        Main.BtnNew.PerformClick()
        Main.BtnUpdate.PerformClick()
        Main.BtnDelete.PerformClick()
        Main.BtnSearch.PerformClick()
        For Each name As String In {"FrmAdd", "FrmUpdate", "FrmDelete", "FrmSearch"}
            Assert.True(Application.OpenForms(name).Visible, name)
        Next
        Main.BtnExit.PerformClick()
        Assert.True(Main.IsDisposed)
    End Sub
End Class
