' Stand-in for the Jet OLE DB provider's OleDbParameter (see OleDbConnection.vb): it carries the
' value, its type, and the row column and version a data adapter fills it from.
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
            ResetDbType()
            Direction = ParameterDirection.Input
            SourceVersion = DataRowVersion.Current
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            Me.New()
            ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal srcColumn As String)
            Me.New(name, dataType, size, ParameterDirection.Input, False, 0, 0, srcColumn, DataRowVersion.Current, Nothing)
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal vtype As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal value As Object)
            Me.ParameterName = parameterName
            ' Types other than these three leave DbType at Object, and precision and scale are not
            ' kept; the library's OleDbParameter maps every OleDbType and stores both.
            Select Case vtype
                Case OleDbType.Integer : Me.DbType = DbType.Int32
                Case OleDbType.DBDate : Me.DbType = DbType.Date
                Case OleDbType.VarWChar : Me.DbType = DbType.String
            End Select
            Me.Size = size
            Me.Direction = direction
            Me.IsNullable = isNullable
            SourceColumn = srcColumn
            SourceVersion = srcVersion
            Me.Value = value
        End Sub

        ' DbType.Object stands for "not given": SQLite then binds the value by its own type.
        Public Overrides Property DbType As DbType
        Public Overrides Property Direction As ParameterDirection
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub

    End Class

End Namespace
