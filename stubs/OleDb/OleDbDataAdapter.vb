' Stand-in for the Jet OLE DB provider's OleDbDataAdapter (see OleDbConnection.vb): Fill and
' Update are DbDataAdapter's own, run through the stand-in's commands.
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

    End Class

End Namespace
