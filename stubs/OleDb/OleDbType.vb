' Stand-in for the Jet OLE DB provider's OleDbType (see OleDbConnection.vb): only the types the
' program's parameters use, with the provider's values.
Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        DBDate = 133
        VarWChar = 202
    End Enum

End Namespace
