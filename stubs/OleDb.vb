' Stand-in for System.Data.OleDb with the Access engine, which is a Windows component: Mono's own
' OleDb throws NotImplementedException on every connection. These types are compiled into the
' program, where they win over the framework's types of the same names, and hand the work to
' SQLite through Mono.Data.Sqlite on the file that the connection string's data source names.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Inner As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim Settings As New DbConnectionStringBuilder() With {.ConnectionString = connectionString}
            Dim DataSource As String = CStr(Settings("data source")).Replace("\"c, IO.Path.DirectorySeparatorChar)
            Inner = New SqliteConnection("Data Source=" & DataSource & ";Version=3;FailIfMissing=True")
        End Sub

        Public ReadOnly Property State() As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Inner As New SqliteCommand()

        Public Sub New()
        End Sub

        ''' <summary>Access's "DELETE Table.* FROM Table" is the one statement SQLite refuses; it
        ''' becomes "DELETE FROM Table".</summary>
        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Inner.CommandText = Regex.Replace(commandText, "^\s*DELETE\s+\S+\.\*\s+FROM\b", "DELETE FROM", RegexOptions.IgnoreCase)
            Inner.Connection = connection.Inner
        End Sub

        ''' <summary>Parameters fill the ? marks in the order they are added.</summary>
        Public ReadOnly Property Parameters() As SqliteParameterCollection
            Get
                Return Inner.Parameters
            End Get
        End Property

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Inner.ExecuteReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Inner.ExecuteNonQuery()
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly Inner As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            Inner = reader
        End Sub

        Public Function Read() As Boolean
            Return Inner.Read()
        End Function

        Public ReadOnly Property HasRows() As Boolean
            Get
                Return Inner.HasRows
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return Inner(name)
            End Get
        End Property

        Public Sub Close()
            Inner.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly Command As OleDbCommand

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Command = selectCommand
        End Sub

        Public Function Fill(ByVal table As DataTable) As Integer
            Return New SqliteDataAdapter(Command.Inner).Fill(table)
        End Function
    End Class

End Namespace
