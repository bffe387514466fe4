' Stand-in for the Jet OLE DB provider's OleDbCommand (see OleDbConnection.vb): it hands its SQL
' text unchanged to SQLite, binding the ? markers by position to its parameters in order.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Inherits DbCommand

        Private mparameters As New OleDbParameterCollection
        Private mconnection As OleDbConnection

        Public Sub New()
            Me.New("", Nothing)
        End Sub

        Public Sub New(ByVal cmdText As String)
            Me.New(cmdText, Nothing)
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            mconnection = connection
            CommandTimeout = 30
            CommandType = CommandType.Text
            UpdatedRowSource = UpdateRowSource.Both
        End Sub

        Public Overrides Property CommandText As String
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType
        Public Overrides Property UpdatedRowSource As UpdateRowSource
        ''' <summary>
        ''' This starts as False in the stub, though the real OleDbCommand starts it as True.
        ''' </summary>
        Public Overrides Property DesignTimeVisible As Boolean
        Protected Overrides Property DbTransaction As DbTransaction

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return mconnection
            End Get
            Set(ByVal value As DbConnection)
                mconnection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return mparameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return mparameters
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        ' The SQLite command for this text and these parameters; unnamed SQLite parameters bind
        ' to the ? markers in the order they are added.
        Private Function SqliteCommand() As SqliteCommand
            Dim vcommand As New SqliteCommand(CommandText, mconnection.sqlite)
            vcommand.CommandTimeout = CommandTimeout
            For Each vparameter As OleDbParameter In mparameters
                Dim vsqlite As New SqliteParameter()
                If vparameter.DbType <> DbType.Object Then vsqlite.DbType = vparameter.DbType
                vsqlite.Value = vparameter.Value
                vcommand.Parameters.Add(vsqlite)
            Next
            Return vcommand
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using vcommand As SqliteCommand = SqliteCommand()
                Return vcommand.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using vcommand As SqliteCommand = SqliteCommand()
                Return vcommand.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return SqliteCommand().ExecuteReader(behavior)
        End Function

        ''' <summary>
        ''' Prepare does nothing in this stub, whereas the real OleDbCommand.Prepare has the
        ''' provider prepare the command and throws when the connection is not set or not open.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        ''' <summary>
        ''' Cancel is empty here, while the real Cancel asks the provider to stop a running command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

    End Class

End Namespace
