' Declares the agenda form's shared state: an OLE DB connection to a Jet Access database, command
' and adapter fields, a DataSet, and uninitialised integer, string and boolean fields for the
' form's other code.
Imports System.Media
Imports System.Xml.XPath
Imports System.Data.OleDb
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class agenda
    Inherits System.Windows.Forms.Form

    'Obligatoire pour le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

#Region "declaration"

    ''' <summary>
    ''' Uses the Jet 4.0 provider on an Access .mdb file at a fixed absolute path, so the file must
    ''' exist there on the running machine.
    ''' </summary>
    Protected Const OleDbConnectionString As String = _
      "Provider=Microsoft.Jet.OLEDB.4.0;" & _
      "Data Source=C:\work_VBNet_10\work_VBNet_10\data\work_VBNet.mdb;" & _
      "Persist Security Info=True"

    ''' <summary>
    ''' Field initializers run in declaration order, so this must stay above dbConnection, which
    ''' reads it during construction.
    ''' </summary>
    Protected connectionString As String = OleDbConnectionString
    '   ++++++++++++++++++++++++++++++++Déclaration des variables +++++++++++++++++++++++++++++++++++++++++++++
    Private dbConnection As New OleDbConnection(connectionString)
    Private vselect1 As OleDbCommand
    Private vda1 As OleDbDataAdapter
    Private da As OleDbDataAdapter

    ' Global declarations
    Private OleDbSCommand As Object
    ''' <summary>
    ''' Typed as Object, so calls on these commands are late-bound; each starts with no connection
    ''' or text, unlike OleDbSCommand, which starts as Nothing.
    ''' </summary>
    Private OleDbICommand As Object = New OleDbCommand
    Private OleDbUCommand As Object = New OleDbCommand
    Private OleDbDCommand As Object = New OleDbCommand
    Private vdset1 As DataSet

    Dim current_date As String
    Dim movetask_flag As Boolean
    Dim appoint_order As Integer
    Dim v_PanA1 As Integer
    Dim v_PanB1 As Integer
    Dim v_PicA As Integer
    Dim v_TxtA As Integer
    Dim v_BtnA As Integer
    Dim v_TxtB As Integer
    Dim v_BtnB As Integer
    Dim v_chk As Integer
    Dim v_currentmonth As Integer
    Dim v_currentyear As Integer
    Dim new_serialno As Integer
    Dim serial_taskappoint As Integer
    Dim vvrec As Integer

    '   ++++++++++++++++++++++++++++++++Déclaration des variables +++++++++++++++++++++++++++++++++++++++++++++
#End Region

End Class
