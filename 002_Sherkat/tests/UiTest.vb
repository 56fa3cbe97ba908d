Imports System.Reflection

''' <summary>
''' Each test starts from a fresh copy of the shipped db.mdb and from the program's main window,
''' made as My.MyApplication makes it, and ends with every form closed.
''' </summary>
Public MustInherit Class UiTest
    Implements IDisposable

    Protected ReadOnly Main As Global.Sherkat.Form1

    Protected Sub New()
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        IO.File.Copy(IO.Path.Combine(folder, "shipped.mdb"), IO.Path.Combine(folder, "db.mdb"), True)
        Dim app As New Global.Sherkat.My.MyApplication
        Dim flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Main = CType(app.GetType().GetProperty("MainForm", flags).GetValue(app), Global.Sherkat.Form1)
        Main.Show()
    End Sub

    ''' <summary>Runs the action, answering each message box it shows; returns their texts.</summary>
    Protected Shared Function Answering(ByVal answer As DialogResult, ByVal action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim seen As New HashSet(Of Form)
        Using timer As New Timer With {.Interval = 20}
            AddHandler timer.Tick, Sub()
                                       For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                                           If box.GetType().Name = "MessageBoxForm" AndAlso seen.Add(box) Then
                                               texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                                               box.DialogResult = answer
                                               box.Close()
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return texts
    End Function

    Protected Shared Function Answering(ByVal action As Action) As List(Of String)
        Return Answering(DialogResult.OK, action)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As PropertyInfo In GetType(Global.Sherkat.My.MyProject.MyForms).GetProperties()
            If GetType(Form).IsAssignableFrom(form.PropertyType) Then form.SetValue(Global.Sherkat.My.MyProject.Forms, Nothing)
        Next
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Dispose()
        Next
    End Sub
End Class
