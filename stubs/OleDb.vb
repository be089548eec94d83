' Stand-in for System.Data.OleDb, which Mono does not implement (and the Jet provider is a Windows DLL).
' Compiled into the program only off Windows. The database named by the connection string's Data Source
' is a SQLite file here, opened through Mono.Data.Sqlite; a missing file is created from the schema
' script of the same name with the extension .sql. Only the members the simulator calls are kept, and
' the Jet dialect of its SQL (yes/no and True/False literals, delete * from) is turned into SQLite's.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Friend ReadOnly Sqlite As SqliteConnection
        Private ReadOnly strfile As String

        Public Sub New(ByVal connectionString As String)
            strfile = Regex.Match(connectionString, "Data Source=([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value.Replace("\", "/")
            Sqlite = New SqliteConnection("Data Source=" & strfile)
        End Sub

        Public Sub Open()
            Dim blnnew As Boolean = Not IO.File.Exists(strfile)
            Sqlite.Open()
            If blnnew Then
                Using cmd As New SqliteCommand(IO.File.ReadAllText(IO.Path.ChangeExtension(strfile, ".sql")), Sqlite)
                    cmd.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Sqlite.Dispose()
        End Sub
    End Class

    Public Class OleDbCommand
        Private ReadOnly cmd As SqliteCommand
        Public ReadOnly Parameters As OleDbParameterCollection

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            cmd = New SqliteCommand(ToSqlite(cmdText), connection.Sqlite)
            Parameters = New OleDbParameterCollection(cmd)
        End Sub

        ''' <summary>Jet's yes/no and True/False become 1/0 and "delete * from" loses its star; quoted text is left alone.</summary>
        Private Shared Function ToSqlite(ByVal strsql As String) As String
            strsql = Regex.Replace(strsql, "\bdelete\s+\*\s+from\b", "delete from", RegexOptions.IgnoreCase)
            Return Regex.Replace(strsql, "'[^']*'|\b(yes|true)\b|\b(no|false)\b",
                                 Function(m As Match) If(m.Groups(1).Success, "1", If(m.Groups(2).Success, "0", m.Value)), RegexOptions.IgnoreCase)
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(cmd.ExecuteReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return cmd.ExecuteNonQuery()
        End Function
    End Class

    ''' <summary>OleDb binds ? markers by position, so each value is added unnamed, in the order given.</summary>
    Public Class OleDbParameterCollection
        Private ReadOnly cmd As SqliteCommand

        Friend Sub New(ByVal command As SqliteCommand)
            cmd = command
        End Sub

        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Dim par As New SqliteParameter()
            par.Value = value
            cmd.Parameters.Add(par)
        End Sub
    End Class

    Public Class OleDbDataReader
        Private ReadOnly rdr As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            rdr = reader
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return rdr.HasRows
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return rdr(name)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return rdr(ordinal)
            End Get
        End Property

        Public ReadOnly Property FieldCount As Integer
            Get
                Return rdr.FieldCount
            End Get
        End Property

        Public Function GetName(ByVal ordinal As Integer) As String
            Return rdr.GetName(ordinal)
        End Function

        Public Function Read() As Boolean
            Return rdr.Read()
        End Function

        Public Sub Close()
            rdr.Close()
        End Sub
    End Class
End Namespace
