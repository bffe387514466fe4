' Declares a Windows Forms window built from toolbars, toolbar buttons, panels, picture boxes, a
' label, an image list and a book_dset field. The constructor runs InitializeComponent, and
' Dispose frees the components container before the base form. Field initializers run in
' declaration order before the constructor body, so a book_search form, the connection string and
' an unopened OLE DB connection already exist when InitializeComponent runs. The command, adapter
' and dataset fields start as Nothing and the two Boolean flags start False.
Option Strict Off
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class book_note
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form release its resources even when disposing the
        ' container throws.
        Try
            ' When disposing is False the call comes from finalization, so the managed container
            ' is left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events with Handles clauses, and Friend
    ''' makes them reachable from anywhere in the assembly.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ToolBaradd As System.Windows.Forms.ToolBarButton
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Panel324 As System.Windows.Forms.Panel
    Friend WithEvents ToolBar6 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarcancel As System.Windows.Forms.ToolBarButton
    Friend WithEvents Panel323 As System.Windows.Forms.Panel
    Friend WithEvents ToolBar5 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarsave As System.Windows.Forms.ToolBarButton
    Friend WithEvents Panel322 As System.Windows.Forms.Panel
    Friend WithEvents ToolBar4 As System.Windows.Forms.ToolBar
    Friend WithEvents Panel321 As System.Windows.Forms.Panel
    Friend WithEvents ToolBar3 As System.Windows.Forms.ToolBar
    Friend WithEvents Panel311 As System.Windows.Forms.Panel
    Friend WithEvents ToolBar2 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarnext As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarlast As System.Windows.Forms.ToolBarButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Pic_book As System.Windows.Forms.PictureBox
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Panel312 As System.Windows.Forms.Panel
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents Panel333 As System.Windows.Forms.Panel
    Friend WithEvents ToolBar9 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarclose As System.Windows.Forms.ToolBarButton
    Friend WithEvents Panel332 As System.Windows.Forms.Panel
    Friend WithEvents ToolBar8 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarprint As System.Windows.Forms.ToolBarButton
    Friend WithEvents Panel42 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents ltoday As System.Windows.Forms.Label
    Friend WithEvents Pic_line01 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel41 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents book_dset1 As book_dset
    Friend WithEvents ToolBar10 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarsearch As System.Windows.Forms.ToolBarButton

    ''' <summary>
    ''' A new book_search instance is created for each book_note, so separate book_note windows do
    ''' not share one.
    ''' </summary>
    Private fbook_search As New book_search
    ''' <summary>
    ''' The Jet 4.0 provider opens the Access file at this absolute path, so the file must exist
    ''' there at run time.
    ''' </summary>
    Protected Const OleDbConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\work_VBNet_10\work_VBNet_10\data\work_VBNet.mdb;Persist Security Info=True"

    '----------------------------------------------------------------------------

    Protected connectionString As String = OleDbConnectionString '**访问access数据库
    ''' <summary>
    ''' Built from connectionString, which is declared above and so is already set. Creating the
    ''' connection does not open it.
    ''' </summary>
    Private dbConnection1 As New OleDb.OleDbConnection(connectionString)

    Private vselect1 As OleDb.OleDbCommand
    Private vda1 As OleDb.OleDbDataAdapter
    Private vdset1 As Data.DataSet
    Private da As OleDb.OleDbDataAdapter
    '----------------------指令一般写在全局比较好，可以各模块共享(使用不需要重新定义变量与建构
    '                      特别是要使用transaction时***
    Private OleDbSCommand = New OleDb.OleDbCommand
    '------------------------------------------------
    Private OleDbICommand = New OleDb.OleDbCommand
    ''' <summary>
    ''' These command fields have no As clause, so they are typed Object and their members are bound
    ''' late, which Option Strict Off allows.
    ''' </summary>
    Private OleDbUCommand = New OleDb.OleDbCommand
    Private OleDbDCommand = New OleDb.OleDbCommand
    ''' <summary>
    ''' Both flags start False.
    ''' </summary>
    Private mbeditflag As Boolean
    Private mbaddflag As Boolean

    Private vbirth_d As String
    Private vbirth_m As String
    Private vbirth_y As String

End Class
