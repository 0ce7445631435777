' STAND-IN: System.Data.OleDb for Mono, which does not implement OLE DB. The VB compiler takes these
' classes over System.Data's, so the pages' OleDb code runs as it is; every call is handed on to
' Mono.Data.Sqlite on the connection string's SQLite database (App_Data). Only the members that the
' pages call are here.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Sqlite As Global.Mono.Data.Sqlite.SqliteConnection

        ''' <summary>
        ''' The connection string goes to SqliteConnection unchanged, so it must name a SQLite
        ''' database; the real OleDbConnection instead needs a Provider keyword in it.
        ''' </summary>
        Public Sub New(connectionString As String)
            Sqlite = New Global.Mono.Data.Sqlite.SqliteConnection(connectionString)
        End Sub

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Private ReadOnly command As Global.Mono.Data.Sqlite.SqliteCommand

        Public Sub New(commandText As String, connection As OleDbConnection)
            command = New Global.Mono.Data.Sqlite.SqliteCommand(commandText, connection.Sqlite)
            Me.Connection = connection
            Parameters = New OleDbParameterCollection(command.Parameters)
        End Sub

        Public ReadOnly Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As OleDbParameterCollection

        Public Property CommandText As String
            Get
                Return command.CommandText
            End Get
            Set(value As String)
                command.CommandText = value
            End Set
        End Property

        Public Property CommandType As CommandType
            Get
                Return command.CommandType
            End Get
            Set(value As CommandType)
                command.CommandType = value
            End Set
        End Property

        Public Function ExecuteNonQuery() As Integer
            Return command.ExecuteNonQuery()
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(command.ExecuteReader())
        End Function
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly parameters As Global.Mono.Data.Sqlite.SqliteParameterCollection

        Friend Sub New(parameters As Global.Mono.Data.Sqlite.SqliteParameterCollection)
            Me.parameters = parameters
        End Sub

        Public Sub AddWithValue(parameterName As String, value As Object)
            parameters.AddWithValue(parameterName, value)
        End Sub

        Public Sub Clear()
            parameters.Clear()
        End Sub
    End Class

    Public Class OleDbDataReader
        Private ReadOnly reader As Global.Mono.Data.Sqlite.SqliteDataReader

        Friend Sub New(reader As Global.Mono.Data.Sqlite.SqliteDataReader)
            Me.reader = reader
        End Sub

        Public Function Read() As Boolean
            Return reader.Read()
        End Function

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return reader(name)
            End Get
        End Property
    End Class
End Namespace
