' Stand-in for the Jet OLE DB provider's OleDbConnection, built in where System.Data.OleDb is not
' implemented (Mono): the .mdb file named by Data Source is an SQLite database, opened through
' Mono.Data.Sqlite. The drive and first folder of the Data Source (C:\work_VBNet_10) stand for
' the program's own folder; a missing database is created from work_VBNet.sql beside it.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private mconnectionString As String
        Private mfile As String
        Friend sqlite As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return mconnectionString
            End Get
            Set(ByVal value As String)
                mconnectionString = value
                mfile = ""
                For Each vpart As String In value.Split(";"c)
                    If vpart.Trim().StartsWith("Data Source=", StringComparison.OrdinalIgnoreCase) Then
                        Dim vfolders As New List(Of String)(vpart.Trim().Substring(12).Split("\"c, "/"c))
                        vfolders.RemoveRange(0, 2)
                        vfolders.Insert(0, Path.GetDirectoryName(GetType(OleDbConnection).Assembly.Location))
                        mfile = Path.Combine(vfolders.ToArray())
                    End If
                Next
                sqlite = New SqliteConnection("Data Source=" & mfile & ";Version=3")
            End Set
        End Property

        Public Overrides Sub Open()
            Dim vschema As String = Nothing
            If Not File.Exists(mfile) Then vschema = File.ReadAllText(Path.Combine(Path.GetDirectoryName(mfile), "work_VBNet.sql"))
            sqlite.Open()
            If vschema IsNot Nothing Then
                Using vcommand As New SqliteCommand(vschema, sqlite)
                    vcommand.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Overrides Sub Close()
            sqlite.Close()
        End Sub

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return sqlite.State
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                ' Gives the rewritten local path, whereas the library's OleDbConnection.DataSource
                ' gives the Data Source text of the connection string.
                Return mfile
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return sqlite.Database
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return sqlite.ServerVersion
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' Transactions are refused here, whereas the library's
            ' OleDbConnection.BeginTransaction starts one on an open connection.
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

    End Class

End Namespace
