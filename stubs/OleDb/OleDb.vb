' Stand-in for the Access database engine (Jet OLE DB provider, Windows only): the System.Data.OleDb
' members the program calls, handing the work on to SQLite through Mono.Data.Sqlite. Compiled into
' SlipChecks, so these types are preferred to the ones of System.Data. "?" markers bind by position,
' as Jet does; the connection string's Data Source (a Windows path) names the file.
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Public Property ConnectionString As String
        Friend Inner As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(Inner Is Nothing, ConnectionState.Closed, Inner.State)
            End Get
        End Property

        ''' <summary>
        ''' OleDbConnection throws when opened twice, but this stub opens a fresh SQLite connection
        ''' and replaces Inner. The Provider part of the string is ignored.
        ''' </summary>
        Public Sub Open()
            Dim builder As New DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            Dim file As String = CStr(builder("Data Source")).Replace("\", "/").Replace("//", "/")
            Inner = New SqliteConnection("Data Source=" & file & ";FailIfMissing=True")
            Inner.Open()
        End Sub

        Public Sub Close()
            If Inner IsNot Nothing Then Inner.Close()
            Inner = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        ''' <summary>
        ''' Returns the value, not an OleDbParameter as the real collection does. The name is
        ''' ignored, as with OleDb's positional markers.
        ''' </summary>
        Public Function AddWithValue(parameterName As String, value As Object) As Object
            Values.Add(value)
            Return value
        End Function

        Public Sub Clear()
            Values.Clear()
        End Sub
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Friend Function Build() As SqliteCommand
            Dim command As New SqliteCommand(CommandText, Connection.Inner)
            For Each value In Parameters.Values
                command.Parameters.Add(New SqliteParameter With {.Value = If(value, DBNull.Value)})
            Next
            Return command
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using command = Build()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteScalar() As Object
            Using command = Build()
                Return command.ExecuteScalar()
            End Using
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Build().ExecuteReader())
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbDataReader
        Private ReadOnly _inner As SqliteDataReader

        Friend Sub New(inner As SqliteDataReader)
            _inner = inner
        End Sub

        Public Function Read() As Boolean
            Return _inner.Read()
        End Function

        Default Public ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return _inner.GetValue(ordinal)
            End Get
        End Property

        Public Function GetString(ordinal As Integer) As String
            Return Convert.ToString(_inner.GetValue(ordinal))
        End Function

        Public Sub Close()
            _inner.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand
        Friend WithBuilder As Boolean
        Private _inner As SqliteDataAdapter

        Public Sub New(selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Function Fill(dataTable As DataTable) As Integer
            _inner = New SqliteDataAdapter(SelectCommand.Build())
            If WithBuilder Then _inner.MissingSchemaAction = MissingSchemaAction.AddWithKey
            Return _inner.Fill(dataTable)
        End Function

        Public Function Update(dataTable As DataTable) As Integer
            Using builder As New SqliteCommandBuilder(_inner)
                Return _inner.Update(dataTable)
            End Using
        End Function
    End Class

    Public Class OleDbCommandBuilder
        Public Sub New(adapter As OleDbDataAdapter)
            ' Only flags the adapter. The real builder produces the insert, update and delete
            ' commands itself, while here Fill loads the key schema and Update creates a SQLite
            ' builder.
            adapter.WithBuilder = True
        End Sub
    End Class

End Namespace
