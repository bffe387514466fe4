Partial Class book_note
    Inherits System.Windows.Forms.Form

    Friend WithEvents editcity As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents editcountry As System.Windows.Forms.TextBox
    Friend WithEvents cmbcity As System.Windows.Forms.ComboBox
    Friend WithEvents cmbcountry As System.Windows.Forms.ComboBox
    Friend WithEvents lblpost_office_box As System.Windows.Forms.Label
    Friend WithEvents editpost_office_box As System.Windows.Forms.TextBox
    Friend WithEvents lblcity As System.Windows.Forms.Label
    Friend WithEvents lblcountry As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents editaddress1 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents editaddress2 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents OleDbCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents editphoto_photo As System.Windows.Forms.TextBox
    Friend WithEvents ImageList00 As System.Windows.Forms.ImageList
    Friend WithEvents Btnphoto_new As System.Windows.Forms.Button
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Pic_photo As System.Windows.Forms.PictureBox
    Friend WithEvents lboperation As System.Windows.Forms.Label
    Friend WithEvents Panel43 As System.Windows.Forms.Panel
    Friend WithEvents lblNavLocation As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Panel91 As System.Windows.Forms.Panel
    Friend WithEvents Panel_photo As System.Windows.Forms.Panel
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Btnphoto_del As System.Windows.Forms.Button
    Friend WithEvents editoriginalfirst_name As System.Windows.Forms.TextBox
    Friend WithEvents editbirth_y As System.Windows.Forms.TextBox
    Friend WithEvents editbirth_m As System.Windows.Forms.TextBox
    Friend WithEvents editbirth_d As System.Windows.Forms.TextBox
    Friend WithEvents editbirth As System.Windows.Forms.TextBox
    Friend WithEvents editcivil_status As System.Windows.Forms.TextBox
    Friend WithEvents editfather_name As System.Windows.Forms.TextBox
    Friend WithEvents editfirst_name As System.Windows.Forms.TextBox
    Friend WithEvents editname As System.Windows.Forms.TextBox
    Friend WithEvents editsex As System.Windows.Forms.TextBox
    Friend WithEvents DateTime_birth As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmbcivil_status As System.Windows.Forms.ComboBox
    Friend WithEvents cmbfather_name As System.Windows.Forms.ComboBox
    Friend WithEvents cmbfirst_name As System.Windows.Forms.ComboBox
    Friend WithEvents cmbname As System.Windows.Forms.ComboBox
    Friend WithEvents cmbsex As System.Windows.Forms.ComboBox
    Friend WithEvents lblfunction As System.Windows.Forms.Label
    Friend WithEvents editfunction As System.Windows.Forms.TextBox
    Friend WithEvents lblbirth As System.Windows.Forms.Label
    Friend WithEvents lblcivil_status As System.Windows.Forms.Label
    Friend WithEvents lblfather_name As System.Windows.Forms.Label
    Friend WithEvents lblfirst_name As System.Windows.Forms.Label
    Friend WithEvents lblname As System.Windows.Forms.Label
    Friend WithEvents lblsex As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblalternativePhone As System.Windows.Forms.Label
    Friend WithEvents lblemail As System.Windows.Forms.Label
    Friend WithEvents lblfax As System.Windows.Forms.Label
    Friend WithEvents editalternativePhone As System.Windows.Forms.TextBox
    Friend WithEvents OleDbCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents editemail As System.Windows.Forms.TextBox
    Friend WithEvents editfax As System.Windows.Forms.TextBox
    Friend WithEvents OleDbCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents lblhomephone As System.Windows.Forms.Label
    Friend WithEvents lblweb As System.Windows.Forms.Label
    Friend WithEvents lblmobilephone As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents lblworkphone As System.Windows.Forms.Label
    Friend WithEvents edithomephone As System.Windows.Forms.TextBox
    Friend WithEvents editmobilephone As System.Windows.Forms.TextBox
    Friend WithEvents editweb As System.Windows.Forms.TextBox
    Friend WithEvents editworkphone As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Pic_line02 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolBarmodify As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarfirst As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarpreview As System.Windows.Forms.ToolBarButton

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    End Sub
End Class
