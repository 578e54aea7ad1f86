' Stands in for the Jet OLE DB provider (Provider=Microsoft.Jet.OLEDB.4.0) and System.Data.OleDb,
' which Mono does not implement: each class hands its work on to SQLite through Mono.Data.Sqlite.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Opens the SQLite file named by Data Source. A drive path (C:\...) means the file of that
    ''' name in the program's folder. A missing file is not created.
    ''' </summary>
    Public Class OleDbConnection
        Friend ReadOnly Inner As SqliteConnection

        Public Sub New()
            Inner = New SqliteConnection()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Dim jet As New Common.DbConnectionStringBuilder()
            jet.ConnectionString = connectionString
            Dim path As String = CStr(jet("Data Source")).Replace("\", "/")
            If path Like "[A-Za-z]:*" Then path = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, IO.Path.GetFileName(path))
            Dim lite As New SqliteConnectionStringBuilder()
            lite.DataSource = path
            lite.FailIfMissing = True
            Inner = New SqliteConnection(lite.ToString())
        End Sub

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Private ReadOnly Inner As New SqliteCommand()

        Public Property CommandText As String
        Public Property Connection As OleDbConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public ReadOnly Property Parameters As New OleDbParameterCollection(Inner.Parameters)

        Friend Function ToSqlite() As SqliteCommand
            Inner.CommandText = CommandText
            Inner.Connection = Connection.Inner
            Return Inner
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return ToSqlite().ExecuteNonQuery()
        End Function
    End Class

    ''' <summary>
    ''' Jet binds ? placeholders by position and ignores the parameter names. SQLite does so only
    ''' for parameters without a name (a second "?" would replace the first), so names are dropped.
    ''' </summary>
    Public Class OleDbParameterCollection
        Private ReadOnly Inner As SqliteParameterCollection

        Friend Sub New(ByVal inner As SqliteParameterCollection)
            Me.Inner = inner
        End Sub

        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Dim p As New SqliteParameter()
            p.Value = value
            Inner.Add(p)
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand
        Public Property UpdateCommand As OleDbCommand
        Public Property DeleteCommand As OleDbCommand

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnectionString As String)
            SelectCommand = New OleDbCommand(selectCommandText, New OleDbConnection(selectConnectionString))
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return New SqliteDataAdapter(SelectCommand.ToSqlite()).Fill(dataTable)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return New SqliteDataAdapter(SelectCommand.ToSqlite()).Update(dataTable)
        End Function
    End Class

    ''' <summary>
    ''' Only declared by the code, never read from.
    ''' </summary>
    Public Class OleDbDataReader
    End Class

End Namespace
