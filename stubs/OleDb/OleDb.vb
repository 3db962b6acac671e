' Stand-in for the Access database engine (ACE OLE DB), which Mono lacks ("OleDb is not implemented").
' Compiled into the program only off Windows, these classes keep the System.Data.OleDb names and the
' members that the program calls, and do the work on SQLite through Mono.Data.Sqlite, so that no line
' of the program changes. Database.mdb is then an SQLite file made from src/Database.sql.
Imports System.Collections.Generic
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Database As SqliteConnection

        Public Sub New()
        End Sub

        ''' <summary>Opens the file that the connection string's data source names; the path may use '\'.</summary>
        Public Sub New(connectionString As String)
            Dim settings As New DbConnectionStringBuilder With {.ConnectionString = connectionString}
            Dim file As String = CStr(settings("data source")).Replace("\"c, IO.Path.DirectorySeparatorChar)
            Database = New SqliteConnection("Data Source=" & file & ";FailIfMissing=True")
        End Sub

        Public Sub Open()
            Database.Open()
        End Sub

        Public Sub Close()
            Database.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Private ReadOnly commandText As String
        Private ReadOnly connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(cmdText As String, connection As OleDbConnection)
            commandText = cmdText
            Me.connection = connection
        End Sub

        ''' <summary>As in OLE DB, the ? markers take the parameters by position, whatever their names.</summary>
        Private Function Prepared() As SqliteCommand
            Dim command As New SqliteCommand(commandText, connection.Database)
            For Each value As Object In Parameters.Values
                command.Parameters.Add(New SqliteParameter With {.Value = value})
            Next
            Return command
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = Prepared()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        ''' <summary>
        ''' Reads the whole result at once: the program leaves its readers open, and an open read would
        ''' lock the file against the next UPDATE.
        ''' </summary>
        Public Function ExecuteReader() As OleDbDataReader
            Dim rows As New DataTable
            Using command As SqliteCommand = Prepared(), reader As SqliteDataReader = command.ExecuteReader()
                rows.Load(reader)
            End Using
            Return New OleDbDataReader(rows)
        End Function
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        Public Sub AddWithValue(parameterName As String, value As Object)
            Values.Add(value)
        End Sub
    End Class

    Public Class OleDbDataReader
        Private ReadOnly rows As DataTableReader

        Friend Sub New(result As DataTable)
            rows = result.CreateDataReader()
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return rows.HasRows
            End Get
        End Property

        Public Function Read() As Boolean
            Return rows.Read()
        End Function

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return rows(name)
            End Get
        End Property
    End Class

    Public Class OleDbDataAdapter
    End Class

End Namespace
