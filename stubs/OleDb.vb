' Stand-in for the Jet OLE DB provider (System.Data.OleDb over Microsoft.Jet.OLEDB.4.0), which
' can't be had here. It is compiled into the program, so the forms get it ahead of the empty
' System.Data.OleDb of Mono, and it holds only the members that the forms call. The work is handed
' on to SQLite through Mono.Data.Sqlite: the Data Source names an SQLite database file.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Sqlite As New SqliteConnection

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(JetCollation))
        End Sub

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Property ConnectionString As String

        Public ReadOnly Property State() As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        ''' <summary>Opens the file that the Data Source names; as with Jet, a missing file is not created.</summary>
        Public Sub Open()
            Dim settings As New Common.DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            Dim file As String = CStr(settings("Data Source")).Replace("\"c, IO.Path.DirectorySeparatorChar)
            If Not IO.File.Exists(file) Then Throw New IO.FileNotFoundException("Could not find file '" & file & "'.", file)
            Sqlite.ConnectionString = "Data Source=" & file
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    ''' <summary>Jet's text comparison: letter case and trailing spaces are ignored. The schema of db.mdb names it.</summary>
    <SqliteFunction(Name:="JET", FuncType:=FunctionType.Collation)>
    Public Class JetCollation
        Inherits SqliteFunction

        Public Overrides Function Compare(ByVal param1 As String, ByVal param2 As String) As Integer
            Return String.Compare(param1.TrimEnd(" "c), param2.TrimEnd(" "c), StringComparison.OrdinalIgnoreCase)
        End Function
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        ''' <summary>As with OLE DB, the name is not matched: values bind by position.</summary>
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Values.Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Property Connection As OleDbConnection
        Public Property CommandType As CommandType = CommandType.Text
        Public Property CommandText As String
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Function ExecuteNonQuery() As Integer
            Return ToSqlite().ExecuteNonQuery()
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ToSqlite().ExecuteReader())
        End Function

        ''' <summary>
        ''' The same statement for SQLite: Jet's "Delete * From" loses its star, and each marker,
        ''' ? or @Name, outside quoted text becomes @p1, @p2 ... in order, bound to the values in the
        ''' order they were added.
        ''' </summary>
        Friend Function ToSqlite() As SqliteCommand
            Dim sql As String = Regex.Replace(CommandText, "^\s*Delete\s+\*\s+From\b", "Delete From", RegexOptions.IgnoreCase)
            Dim count As Integer = 0
            sql = Regex.Replace(sql, "'(?:[^']|'')*'|\?|@\w+", Function(m As Match)
                                                                 If m.Value.StartsWith("'") Then Return m.Value
                                                                 count += 1
                                                                 Return "@p" & count
                                                             End Function)
            Dim command As New SqliteCommand(sql, Connection.Sqlite)
            For i As Integer = 0 To Parameters.Values.Count - 1
                command.Parameters.AddWithValue("@p" & (i + 1), Parameters.Values(i))
            Next
            Return command
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly reader As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            Me.reader = reader
        End Sub

        Public Function Read() As Boolean
            Return reader.Read()
        End Function

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return reader(name)
            End Get
        End Property

        Public Sub Close()
            reader.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Property SelectCommand As OleDbCommand

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Using adapter As New SqliteDataAdapter(SelectCommand.ToSqlite())
                Return adapter.Fill(dataSet, srcTable)
            End Using
        End Function
    End Class

End Namespace
