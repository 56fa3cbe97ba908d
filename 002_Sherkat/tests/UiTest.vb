Imports System.Reflection
Imports Mono.Data.Sqlite

''' <summary>
''' Each test starts from a fresh copy of the shipped db.mdb and from the program's main window,
''' made as My.MyApplication makes it, and ends with every form closed.
''' </summary>
Public MustInherit Class UiTest
    Implements IDisposable

    Protected ReadOnly Main As Global.Sherkat.Form1

    Private Shared ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory
    Private Shared ReadOnly Database As String = "Data Source=" & IO.Path.Combine(Folder, "db.mdb")

    Protected Sub New()
        IO.File.Copy(IO.Path.Combine(Folder, "shipped.mdb"), IO.Path.Combine(Folder, "db.mdb"), True)
        Dim app As New Global.Sherkat.My.MyApplication
        Dim flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Main = CType(app.GetType().GetProperty("MainForm", flags).GetValue(app), Global.Sherkat.Form1)
        Main.Show()
    End Sub

    ''' <summary>Clicks the button and returns the form of type T that it opened.</summary>
    Protected Shared Function Open(Of T As Form)(ByVal button As Button) As T
        button.PerformClick()
        Return CType(Application.OpenForms(GetType(T).Name), T)
    End Function

    Private Shared ReadOnly Fields As String() = {"NumFact", "NameCustomer", "[Group]", "[Month]", "City", "MasoolPey", "MasoolNasb", "Adr", "Mobile", "Tell", "[Date]", "Other"}

    ''' <summary>Stores invoices straight into db.mdb, each value for the field in the same place of Fields.</summary>
    Protected Shared Sub Seed(ParamArray ByVal invoices As String()())
        Using connection As New SqliteConnection(Database)
            connection.Open()
            For Each invoice As String() In invoices
                Dim markers As IEnumerable(Of String) = invoice.Select(Function(value, i) "@p" & i)
                Using insert As New SqliteCommand("INSERT INTO Tbl_db (" & String.Join(", ", Fields.Take(invoice.Length)) & ") VALUES (" & String.Join(", ", markers) & ")", connection)
                    For i As Integer = 0 To invoice.Length - 1
                        insert.Parameters.AddWithValue("@p" & i, invoice(i))
                    Next
                    insert.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    ''' <summary>Runs the statement straight on db.mdb.</summary>
    Protected Shared Sub Execute(ByVal sql As String)
        Using connection As New SqliteConnection(Database)
            connection.Open()
            Using command As New SqliteCommand(sql, connection)
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>The rows of Tbl_db in db.mdb, in the order they were stored.</summary>
    Protected Shared Function Stored() As DataTable
        Dim table As New DataTable
        Using adapter As New SqliteDataAdapter("SELECT * FROM Tbl_db ORDER BY ID", Database)
            adapter.Fill(table)
        End Using
        Return table
    End Function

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
