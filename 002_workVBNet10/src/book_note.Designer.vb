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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.lblNavLocation = New System.Windows.Forms.Label()
        Me.lboperation = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Pic_book = New System.Windows.Forms.PictureBox()
        Me.Panel91 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.Pic_line01 = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.Pic_line02 = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.ltoday = New System.Windows.Forms.Label()
        Me.lblname = New System.Windows.Forms.Label()
        Me.cmbname = New System.Windows.Forms.ComboBox()
        Me.editname = New System.Windows.Forms.TextBox()
        Me.lblfirst_name = New System.Windows.Forms.Label()
        Me.cmbfirst_name = New System.Windows.Forms.ComboBox()
        Me.editfirst_name = New System.Windows.Forms.TextBox()
        Me.lblfather_name = New System.Windows.Forms.Label()
        Me.cmbfather_name = New System.Windows.Forms.ComboBox()
        Me.editfather_name = New System.Windows.Forms.TextBox()
        Me.lblbirth = New System.Windows.Forms.Label()
        Me.editbirth = New System.Windows.Forms.TextBox()
        Me.DateTime_birth = New System.Windows.Forms.DateTimePicker()
        Me.lblsex = New System.Windows.Forms.Label()
        Me.cmbsex = New System.Windows.Forms.ComboBox()
        Me.editsex = New System.Windows.Forms.TextBox()
        Me.lblcivil_status = New System.Windows.Forms.Label()
        Me.cmbcivil_status = New System.Windows.Forms.ComboBox()
        Me.editcivil_status = New System.Windows.Forms.TextBox()
        Me.lblfunction = New System.Windows.Forms.Label()
        Me.editfunction = New System.Windows.Forms.TextBox()
        Me.editoriginalfirst_name = New System.Windows.Forms.TextBox()
        Me.editbirth_d = New System.Windows.Forms.TextBox()
        Me.editbirth_m = New System.Windows.Forms.TextBox()
        Me.editbirth_y = New System.Windows.Forms.TextBox()
        Me.Panel_photo = New System.Windows.Forms.Panel()
        Me.Btnphoto_new = New System.Windows.Forms.Button()
        Me.Btnphoto_del = New System.Windows.Forms.Button()
        Me.Pic_photo = New System.Windows.Forms.PictureBox()
        Me.editphoto_photo = New System.Windows.Forms.TextBox()
        Me.lblcountry = New System.Windows.Forms.Label()
        Me.cmbcountry = New System.Windows.Forms.ComboBox()
        Me.editcountry = New System.Windows.Forms.TextBox()
        Me.lblcity = New System.Windows.Forms.Label()
        Me.cmbcity = New System.Windows.Forms.ComboBox()
        Me.editcity = New System.Windows.Forms.TextBox()
        Me.lblpost_office_box = New System.Windows.Forms.Label()
        Me.editpost_office_box = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.editaddress1 = New System.Windows.Forms.TextBox()
        Me.editaddress2 = New System.Windows.Forms.TextBox()
        Me.lblhomephone = New System.Windows.Forms.Label()
        Me.edithomephone = New System.Windows.Forms.TextBox()
        Me.lblworkphone = New System.Windows.Forms.Label()
        Me.editworkphone = New System.Windows.Forms.TextBox()
        Me.lblmobilephone = New System.Windows.Forms.Label()
        Me.editmobilephone = New System.Windows.Forms.TextBox()
        Me.lblalternativePhone = New System.Windows.Forms.Label()
        Me.editalternativePhone = New System.Windows.Forms.TextBox()
        Me.lblfax = New System.Windows.Forms.Label()
        Me.editfax = New System.Windows.Forms.TextBox()
        Me.lblemail = New System.Windows.Forms.Label()
        Me.editemail = New System.Windows.Forms.TextBox()
        Me.lblweb = New System.Windows.Forms.Label()
        Me.editweb = New System.Windows.Forms.TextBox()
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.ToolBarfirst = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarpreview = New System.Windows.Forms.ToolBarButton()
        Me.ToolBar2 = New System.Windows.Forms.ToolBar()
        Me.ToolBarnext = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarlast = New System.Windows.Forms.ToolBarButton()
        Me.ToolBar3 = New System.Windows.Forms.ToolBar()
        Me.ToolBaradd = New System.Windows.Forms.ToolBarButton()
        Me.ToolBar4 = New System.Windows.Forms.ToolBar()
        Me.ToolBarmodify = New System.Windows.Forms.ToolBarButton()
        Me.ToolBar5 = New System.Windows.Forms.ToolBar()
        Me.ToolBarsave = New System.Windows.Forms.ToolBarButton()
        Me.ToolBar6 = New System.Windows.Forms.ToolBar()
        Me.ToolBarcancel = New System.Windows.Forms.ToolBarButton()
        Me.ToolBar10 = New System.Windows.Forms.ToolBar()
        Me.ToolBarsearch = New System.Windows.Forms.ToolBarButton()
        Me.ToolBar8 = New System.Windows.Forms.ToolBar()
        Me.ToolBarprint = New System.Windows.Forms.ToolBarButton()
        Me.ToolBar9 = New System.Windows.Forms.ToolBar()
        Me.ToolBarclose = New System.Windows.Forms.ToolBarButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.book_dset1 = New work_VBNet_10.book_dset
        Me.Panel2.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel91.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.Panel_photo.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.Pic_book, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_line01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_line02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_photo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.book_dset1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel21)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 442)
        Me.Panel2.Size = New System.Drawing.Size(850, 64)
        Me.Panel2.Name = "Panel2"
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.lblNavLocation)
        Me.Panel21.Controls.Add(Me.lboperation)
        Me.Panel21.Controls.Add(Me.Panel22)
        Me.Panel21.Location = New System.Drawing.Point(4, 2)
        Me.Panel21.Size = New System.Drawing.Size(842, 60)
        Me.Panel21.Name = "Panel21"
        '
        'lblNavLocation
        '
        Me.lblNavLocation.Location = New System.Drawing.Point(8, 0)
        Me.lblNavLocation.Size = New System.Drawing.Size(245, 20)
        Me.lblNavLocation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNavLocation.Text = "record :"
        Me.lblNavLocation.Name = "lblNavLocation"
        '
        'lboperation
        '
        Me.lboperation.Location = New System.Drawing.Point(269, 0)
        Me.lboperation.Size = New System.Drawing.Size(245, 20)
        Me.lboperation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lboperation.Text = "navigation operation"
        Me.lboperation.Name = "lboperation"
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.ToolBar1)
        Me.Panel22.Controls.Add(Me.ToolBar2)
        Me.Panel22.Location = New System.Drawing.Point(261, 22)
        Me.Panel22.Size = New System.Drawing.Size(320, 34)
        Me.Panel22.Name = "Panel22"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Panel32)
        Me.Panel3.Controls.Add(Me.Panel33)
        Me.Panel3.Controls.Add(Me.Pic_book)
        Me.Panel3.Location = New System.Drawing.Point(4, 4)
        Me.Panel3.Size = New System.Drawing.Size(120, 402)
        Me.Panel3.Name = "Panel3"
        '
        'Panel32
        '
        Me.Panel32.Controls.Add(Me.ToolBar3)
        Me.Panel32.Controls.Add(Me.ToolBar4)
        Me.Panel32.Controls.Add(Me.ToolBar5)
        Me.Panel32.Controls.Add(Me.ToolBar6)
        Me.Panel32.Location = New System.Drawing.Point(4, 4)
        Me.Panel32.Size = New System.Drawing.Size(112, 128)
        Me.Panel32.Name = "Panel32"
        '
        'Panel33
        '
        Me.Panel33.Controls.Add(Me.ToolBar10)
        Me.Panel33.Controls.Add(Me.ToolBar8)
        Me.Panel33.Controls.Add(Me.ToolBar9)
        Me.Panel33.Location = New System.Drawing.Point(4, 140)
        Me.Panel33.Size = New System.Drawing.Size(112, 96)
        Me.Panel33.Name = "Panel33"
        '
        'Pic_book
        '
        Me.Pic_book.Location = New System.Drawing.Point(28, 300)
        Me.Pic_book.Size = New System.Drawing.Size(64, 64)
        Me.Pic_book.TabStop = False
        Me.Pic_book.Name = "Pic_book"
        '
        'Panel91
        '
        Me.Panel91.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel91.Location = New System.Drawing.Point(132, 4)
        Me.Panel91.Size = New System.Drawing.Size(6, 402)
        Me.Panel91.Name = "Panel91"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.lblname)
        Me.Panel4.Controls.Add(Me.cmbname)
        Me.Panel4.Controls.Add(Me.editname)
        Me.Panel4.Controls.Add(Me.lblfirst_name)
        Me.Panel4.Controls.Add(Me.cmbfirst_name)
        Me.Panel4.Controls.Add(Me.editfirst_name)
        Me.Panel4.Controls.Add(Me.lblfather_name)
        Me.Panel4.Controls.Add(Me.cmbfather_name)
        Me.Panel4.Controls.Add(Me.editfather_name)
        Me.Panel4.Controls.Add(Me.lblbirth)
        Me.Panel4.Controls.Add(Me.editbirth)
        Me.Panel4.Controls.Add(Me.DateTime_birth)
        Me.Panel4.Controls.Add(Me.lblsex)
        Me.Panel4.Controls.Add(Me.cmbsex)
        Me.Panel4.Controls.Add(Me.editsex)
        Me.Panel4.Controls.Add(Me.lblcivil_status)
        Me.Panel4.Controls.Add(Me.cmbcivil_status)
        Me.Panel4.Controls.Add(Me.editcivil_status)
        Me.Panel4.Controls.Add(Me.lblfunction)
        Me.Panel4.Controls.Add(Me.editfunction)
        Me.Panel4.Controls.Add(Me.editoriginalfirst_name)
        Me.Panel4.Controls.Add(Me.editbirth_d)
        Me.Panel4.Controls.Add(Me.editbirth_m)
        Me.Panel4.Controls.Add(Me.editbirth_y)
        Me.Panel4.Controls.Add(Me.Panel_photo)
        Me.Panel4.Location = New System.Drawing.Point(138, 4)
        Me.Panel4.Size = New System.Drawing.Size(700, 146)
        Me.Panel4.Name = "Panel4"
        '
        'Panel41
        '
        Me.Panel41.Controls.Add(Me.Pic_line01)
        Me.Panel41.Location = New System.Drawing.Point(132, 150)
        Me.Panel41.Size = New System.Drawing.Size(706, 8)
        Me.Panel41.Name = "Panel41"
        '
        'Pic_line01
        '
        Me.Pic_line01.BackColor = System.Drawing.Color.Gray
        Me.Pic_line01.Location = New System.Drawing.Point(6, 3)
        Me.Pic_line01.Size = New System.Drawing.Size(700, 2)
        Me.Pic_line01.TabStop = False
        Me.Pic_line01.Name = "Pic_line01"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.lblcountry)
        Me.Panel5.Controls.Add(Me.cmbcountry)
        Me.Panel5.Controls.Add(Me.editcountry)
        Me.Panel5.Controls.Add(Me.lblcity)
        Me.Panel5.Controls.Add(Me.cmbcity)
        Me.Panel5.Controls.Add(Me.editcity)
        Me.Panel5.Controls.Add(Me.lblpost_office_box)
        Me.Panel5.Controls.Add(Me.editpost_office_box)
        Me.Panel5.Controls.Add(Me.TabControl1)
        Me.Panel5.Location = New System.Drawing.Point(138, 158)
        Me.Panel5.Size = New System.Drawing.Size(700, 130)
        Me.Panel5.Name = "Panel5"
        '
        'Panel42
        '
        Me.Panel42.Controls.Add(Me.Pic_line02)
        Me.Panel42.Location = New System.Drawing.Point(132, 288)
        Me.Panel42.Size = New System.Drawing.Size(706, 8)
        Me.Panel42.Name = "Panel42"
        '
        'Pic_line02
        '
        Me.Pic_line02.BackColor = System.Drawing.Color.Gray
        Me.Pic_line02.Location = New System.Drawing.Point(6, 3)
        Me.Pic_line02.Size = New System.Drawing.Size(700, 2)
        Me.Pic_line02.TabStop = False
        Me.Pic_line02.Name = "Pic_line02"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.lblhomephone)
        Me.Panel6.Controls.Add(Me.edithomephone)
        Me.Panel6.Controls.Add(Me.lblworkphone)
        Me.Panel6.Controls.Add(Me.editworkphone)
        Me.Panel6.Controls.Add(Me.lblmobilephone)
        Me.Panel6.Controls.Add(Me.editmobilephone)
        Me.Panel6.Controls.Add(Me.lblalternativePhone)
        Me.Panel6.Controls.Add(Me.editalternativePhone)
        Me.Panel6.Controls.Add(Me.lblfax)
        Me.Panel6.Controls.Add(Me.editfax)
        Me.Panel6.Controls.Add(Me.lblemail)
        Me.Panel6.Controls.Add(Me.editemail)
        Me.Panel6.Controls.Add(Me.lblweb)
        Me.Panel6.Controls.Add(Me.editweb)
        Me.Panel6.Location = New System.Drawing.Point(138, 296)
        Me.Panel6.Size = New System.Drawing.Size(700, 114)
        Me.Panel6.Name = "Panel6"
        '
        'Panel43
        '
        Me.Panel43.Controls.Add(Me.ltoday)
        Me.Panel43.Location = New System.Drawing.Point(138, 410)
        Me.Panel43.Size = New System.Drawing.Size(700, 24)
        Me.Panel43.Name = "Panel43"
        '
        'ltoday
        '
        Me.ltoday.Location = New System.Drawing.Point(8, 2)
        Me.ltoday.Size = New System.Drawing.Size(684, 20)
        Me.ltoday.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ltoday.Name = "ltoday"
        '
        'lblname
        '
        Me.lblname.Location = New System.Drawing.Point(8, 8)
        Me.lblname.Size = New System.Drawing.Size(90, 20)
        Me.lblname.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblname.Text = "name"
        Me.lblname.Name = "lblname"
        '
        'cmbname
        '
        Me.cmbname.Location = New System.Drawing.Point(100, 8)
        Me.cmbname.Size = New System.Drawing.Size(200, 21)
        Me.cmbname.Name = "cmbname"
        Me.cmbname.TabIndex = 0
        '
        'editname
        '
        Me.editname.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.book_dset1, "book.name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.editname.Location = New System.Drawing.Point(100, 8)
        Me.editname.Size = New System.Drawing.Size(200, 20)
        Me.editname.Name = "editname"
        Me.editname.TabIndex = 1
        '
        'lblfirst_name
        '
        Me.lblfirst_name.Location = New System.Drawing.Point(8, 34)
        Me.lblfirst_name.Size = New System.Drawing.Size(90, 20)
        Me.lblfirst_name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblfirst_name.Text = "first name"
        Me.lblfirst_name.Name = "lblfirst_name"
        '
        'cmbfirst_name
        '
        Me.cmbfirst_name.Location = New System.Drawing.Point(100, 34)
        Me.cmbfirst_name.Size = New System.Drawing.Size(200, 21)
        Me.cmbfirst_name.Name = "cmbfirst_name"
        Me.cmbfirst_name.TabIndex = 2
        '
        'editfirst_name
        '
        Me.editfirst_name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.book_dset1, "book.first_name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.editfirst_name.Location = New System.Drawing.Point(100, 34)
        Me.editfirst_name.Size = New System.Drawing.Size(200, 20)
        Me.editfirst_name.Name = "editfirst_name"
        Me.editfirst_name.TabIndex = 3
        '
        'lblfather_name
        '
        Me.lblfather_name.Location = New System.Drawing.Point(8, 60)
        Me.lblfather_name.Size = New System.Drawing.Size(90, 20)
        Me.lblfather_name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblfather_name.Text = "father name"
        Me.lblfather_name.Name = "lblfather_name"
        '
        'cmbfather_name
        '
        Me.cmbfather_name.Location = New System.Drawing.Point(100, 60)
        Me.cmbfather_name.Size = New System.Drawing.Size(200, 21)
        Me.cmbfather_name.Name = "cmbfather_name"
        Me.cmbfather_name.TabIndex = 4
        '
        'editfather_name
        '
        Me.editfather_name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.book_dset1, "book.father_name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.editfather_name.Location = New System.Drawing.Point(100, 60)
        Me.editfather_name.Size = New System.Drawing.Size(200, 20)
        Me.editfather_name.Name = "editfather_name"
        Me.editfather_name.TabIndex = 5
        '
        'lblbirth
        '
        Me.lblbirth.Location = New System.Drawing.Point(8, 86)
        Me.lblbirth.Size = New System.Drawing.Size(90, 20)
        Me.lblbirth.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblbirth.Text = "birth"
        Me.lblbirth.Name = "lblbirth"
        '
        'editbirth
        '
        Me.editbirth.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.book_dset1, "book.birth"))
        Me.editbirth.Location = New System.Drawing.Point(100, 86)
        Me.editbirth.Size = New System.Drawing.Size(200, 20)
        Me.editbirth.Name = "editbirth"
        Me.editbirth.TabIndex = 6
        '
        'DateTime_birth
        '
        Me.DateTime_birth.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.book_dset1, "book.birth", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Date.Today))
        Me.DateTime_birth.CustomFormat = " M/ d/ yyyy"
        Me.DateTime_birth.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTime_birth.Location = New System.Drawing.Point(100, 86)
        Me.DateTime_birth.Size = New System.Drawing.Size(200, 20)
        Me.DateTime_birth.Name = "DateTime_birth"
        Me.DateTime_birth.TabIndex = 7
        '
        'lblsex
        '
        Me.lblsex.Location = New System.Drawing.Point(8, 112)
        Me.lblsex.Size = New System.Drawing.Size(90, 20)
        Me.lblsex.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblsex.Text = "sex"
        Me.lblsex.Name = "lblsex"
        '
        'cmbsex
        '
        Me.cmbsex.Location = New System.Drawing.Point(100, 112)
        Me.cmbsex.Size = New System.Drawing.Size(200, 21)
        Me.cmbsex.Items.AddRange(New Object() {"male", "female"})
        Me.cmbsex.Name = "cmbsex"
        Me.cmbsex.TabIndex = 8
        '
        'editsex
        '
        Me.editsex.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.book_dset1, "book.sex", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.editsex.Location = New System.Drawing.Point(100, 112)
        Me.editsex.Size = New System.Drawing.Size(200, 20)
        Me.editsex.Name = "editsex"
        Me.editsex.TabIndex = 9
        '
        'lblcivil_status
        '
        Me.lblcivil_status.Location = New System.Drawing.Point(312, 8)
        Me.lblcivil_status.Size = New System.Drawing.Size(90, 20)
        Me.lblcivil_status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblcivil_status.Text = "civil status"
        Me.lblcivil_status.Name = "lblcivil_status"
        '
        'cmbcivil_status
        '
        Me.cmbcivil_status.Location = New System.Drawing.Point(404, 8)
        Me.cmbcivil_status.Size = New System.Drawing.Size(130, 21)
        Me.cmbcivil_status.Name = "cmbcivil_status"
        Me.cmbcivil_status.TabIndex = 10
        '
        'editcivil_status
        '
        Me.editcivil_status.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.book_dset1, "book.civil_status", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.editcivil_status.Location = New System.Drawing.Point(404, 8)
        Me.editcivil_status.Size = New System.Drawing.Size(130, 20)
        Me.editcivil_status.Name = "editcivil_status"
        Me.editcivil_status.TabIndex = 11
        '
        'lblfunction
        '
        Me.lblfunction.Location = New System.Drawing.Point(312, 34)
        Me.lblfunction.Size = New System.Drawing.Size(90, 20)
        Me.lblfunction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblfunction.Text = "function"
        Me.lblfunction.Name = "lblfunction"
        '
        'editfunction
        '
        Me.editfunction.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.book_dset1, "book.function", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.editfunction.Location = New System.Drawing.Point(404, 34)
        Me.editfunction.Size = New System.Drawing.Size(130, 20)
        Me.editfunction.Name = "editfunction"
        Me.editfunction.TabIndex = 12
        '
        'editoriginalfirst_name
        '
        Me.editoriginalfirst_name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.book_dset1, "book.originalfirst_name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.editoriginalfirst_name.Location = New System.Drawing.Point(404, -20)
        Me.editoriginalfirst_name.Size = New System.Drawing.Size(130, 20)
        Me.editoriginalfirst_name.Name = "editoriginalfirst_name"
        Me.editoriginalfirst_name.TabIndex = 13
        '
        'editbirth_d
        '
        Me.editbirth_d.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.book_dset1, "book.birth_d", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.editbirth_d.Location = New System.Drawing.Point(404, -20)
        Me.editbirth_d.Size = New System.Drawing.Size(130, 20)
        Me.editbirth_d.Name = "editbirth_d"
        Me.editbirth_d.TabIndex = 14
        '
        'editbirth_m
        '
        Me.editbirth_m.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.book_dset1, "book.birth_m", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.editbirth_m.Location = New System.Drawing.Point(404, -20)
        Me.editbirth_m.Size = New System.Drawing.Size(130, 20)
        Me.editbirth_m.Name = "editbirth_m"
        Me.editbirth_m.TabIndex = 15
        '
        'editbirth_y
        '
        Me.editbirth_y.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.book_dset1, "book.birth_y", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.editbirth_y.Location = New System.Drawing.Point(404, -20)
        Me.editbirth_y.Size = New System.Drawing.Size(130, 20)
        Me.editbirth_y.Name = "editbirth_y"
        Me.editbirth_y.TabIndex = 16
        '
        'Panel_photo
        '
        Me.Panel_photo.Controls.Add(Me.Btnphoto_new)
        Me.Panel_photo.Controls.Add(Me.Btnphoto_del)
        Me.Panel_photo.Controls.Add(Me.Pic_photo)
        Me.Panel_photo.Controls.Add(Me.editphoto_photo)
        Me.Panel_photo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_photo.Location = New System.Drawing.Point(552, 2)
        Me.Panel_photo.Size = New System.Drawing.Size(140, 142)
        Me.Panel_photo.Name = "Panel_photo"
        '
        'Btnphoto_new
        '
        Me.Btnphoto_new.Location = New System.Drawing.Point(4, 2)
        Me.Btnphoto_new.Size = New System.Drawing.Size(64, 22)
        Me.Btnphoto_new.Text = "add"
        Me.Btnphoto_new.Name = "Btnphoto_new"
        Me.Btnphoto_new.TabIndex = 17
        '
        'Btnphoto_del
        '
        Me.Btnphoto_del.Location = New System.Drawing.Point(70, 2)
        Me.Btnphoto_del.Size = New System.Drawing.Size(64, 22)
        Me.Btnphoto_del.Text = "remove"
        Me.Btnphoto_del.Name = "Btnphoto_del"
        Me.Btnphoto_del.TabIndex = 18
        '
        'Pic_photo
        '
        Me.Pic_photo.Location = New System.Drawing.Point(10, 30)
        Me.Pic_photo.Size = New System.Drawing.Size(120, 96)
        Me.Pic_photo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic_photo.TabStop = False
        Me.Pic_photo.Name = "Pic_photo"
        '
        'editphoto_photo
        '
        Me.editphoto_photo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.book_dset1, "book.Photo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.editphoto_photo.Location = New System.Drawing.Point(4, 116)
        Me.editphoto_photo.Size = New System.Drawing.Size(130, 20)
        Me.editphoto_photo.Name = "editphoto_photo"
        Me.editphoto_photo.TabIndex = 19
        '
        'lblcountry
        '
        Me.lblcountry.Location = New System.Drawing.Point(8, 8)
        Me.lblcountry.Size = New System.Drawing.Size(90, 20)
        Me.lblcountry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblcountry.Text = "country"
        Me.lblcountry.Name = "lblcountry"
        '
        'cmbcountry
        '
        Me.cmbcountry.Location = New System.Drawing.Point(100, 8)
        Me.cmbcountry.Size = New System.Drawing.Size(200, 21)
        Me.cmbcountry.Name = "cmbcountry"
        Me.cmbcountry.TabIndex = 20
        '
        'editcountry
        '
        Me.editcountry.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.book_dset1, "book.country", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.editcountry.Location = New System.Drawing.Point(100, 8)
        Me.editcountry.Size = New System.Drawing.Size(200, 20)
        Me.editcountry.Name = "editcountry"
        Me.editcountry.TabIndex = 21
        '
        'lblcity
        '
        Me.lblcity.Location = New System.Drawing.Point(312, 8)
        Me.lblcity.Size = New System.Drawing.Size(90, 20)
        Me.lblcity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblcity.Text = "city"
        Me.lblcity.Name = "lblcity"
        '
        'cmbcity
        '
        Me.cmbcity.Location = New System.Drawing.Point(404, 8)
        Me.cmbcity.Size = New System.Drawing.Size(130, 21)
        Me.cmbcity.Name = "cmbcity"
        Me.cmbcity.TabIndex = 22
        '
        'editcity
        '
        Me.editcity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.book_dset1, "book.city", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.editcity.Location = New System.Drawing.Point(404, 8)
        Me.editcity.Size = New System.Drawing.Size(130, 20)
        Me.editcity.Name = "editcity"
        Me.editcity.TabIndex = 23
        '
        'lblpost_office_box
        '
        Me.lblpost_office_box.Location = New System.Drawing.Point(8, 34)
        Me.lblpost_office_box.Size = New System.Drawing.Size(90, 20)
        Me.lblpost_office_box.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblpost_office_box.Text = "post-office box"
        Me.lblpost_office_box.Name = "lblpost_office_box"
        '
        'editpost_office_box
        '
        Me.editpost_office_box.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.book_dset1, "book.post-office_box", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.editpost_office_box.Location = New System.Drawing.Point(100, 34)
        Me.editpost_office_box.Size = New System.Drawing.Size(200, 20)
        Me.editpost_office_box.Name = "editpost_office_box"
        Me.editpost_office_box.TabIndex = 24
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(8, 60)
        Me.TabControl1.Size = New System.Drawing.Size(684, 66)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.TabIndex = 25
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.editaddress1)
        Me.TabPage1.Text = "address 1"
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.TabIndex = 26
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.editaddress2)
        Me.TabPage2.Text = "address 2"
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.TabIndex = 27
        '
        'editaddress1
        '
        Me.editaddress1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.book_dset1, "book.address1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.editaddress1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.editaddress1.Multiline = True
        Me.editaddress1.Name = "editaddress1"
        Me.editaddress1.TabIndex = 28
        '
        'editaddress2
        '
        Me.editaddress2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.book_dset1, "book.address2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.editaddress2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.editaddress2.Multiline = True
        Me.editaddress2.Name = "editaddress2"
        Me.editaddress2.TabIndex = 29
        '
        'lblhomephone
        '
        Me.lblhomephone.Location = New System.Drawing.Point(8, 8)
        Me.lblhomephone.Size = New System.Drawing.Size(90, 20)
        Me.lblhomephone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblhomephone.Text = "home phone"
        Me.lblhomephone.Name = "lblhomephone"
        '
        'edithomephone
        '
        Me.edithomephone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.book_dset1, "book.homephone", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.edithomephone.Location = New System.Drawing.Point(100, 8)
        Me.edithomephone.Size = New System.Drawing.Size(200, 20)
        Me.edithomephone.Name = "edithomephone"
        Me.edithomephone.TabIndex = 30
        '
        'lblworkphone
        '
        Me.lblworkphone.Location = New System.Drawing.Point(312, 8)
        Me.lblworkphone.Size = New System.Drawing.Size(90, 20)
        Me.lblworkphone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblworkphone.Text = "work phone"
        Me.lblworkphone.Name = "lblworkphone"
        '
        'editworkphone
        '
        Me.editworkphone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.book_dset1, "book.workphone", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.editworkphone.Location = New System.Drawing.Point(404, 8)
        Me.editworkphone.Size = New System.Drawing.Size(200, 20)
        Me.editworkphone.Name = "editworkphone"
        Me.editworkphone.TabIndex = 31
        '
        'lblmobilephone
        '
        Me.lblmobilephone.Location = New System.Drawing.Point(8, 34)
        Me.lblmobilephone.Size = New System.Drawing.Size(90, 20)
        Me.lblmobilephone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblmobilephone.Text = "mobile phone"
        Me.lblmobilephone.Name = "lblmobilephone"
        '
        'editmobilephone
        '
        Me.editmobilephone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.book_dset1, "book.mobilephone", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.editmobilephone.Location = New System.Drawing.Point(100, 34)
        Me.editmobilephone.Size = New System.Drawing.Size(200, 20)
        Me.editmobilephone.Name = "editmobilephone"
        Me.editmobilephone.TabIndex = 32
        '
        'lblalternativePhone
        '
        Me.lblalternativePhone.Location = New System.Drawing.Point(312, 34)
        Me.lblalternativePhone.Size = New System.Drawing.Size(90, 20)
        Me.lblalternativePhone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblalternativePhone.Text = "other phone"
        Me.lblalternativePhone.Name = "lblalternativePhone"
        '
        'editalternativePhone
        '
        Me.editalternativePhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.book_dset1, "book.alternativePhone", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.editalternativePhone.Location = New System.Drawing.Point(404, 34)
        Me.editalternativePhone.Size = New System.Drawing.Size(200, 20)
        Me.editalternativePhone.Name = "editalternativePhone"
        Me.editalternativePhone.TabIndex = 33
        '
        'lblfax
        '
        Me.lblfax.Location = New System.Drawing.Point(8, 60)
        Me.lblfax.Size = New System.Drawing.Size(90, 20)
        Me.lblfax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblfax.Text = "fax"
        Me.lblfax.Name = "lblfax"
        '
        'editfax
        '
        Me.editfax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.book_dset1, "book.fax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.editfax.Location = New System.Drawing.Point(100, 60)
        Me.editfax.Size = New System.Drawing.Size(200, 20)
        Me.editfax.Name = "editfax"
        Me.editfax.TabIndex = 34
        '
        'lblemail
        '
        Me.lblemail.Location = New System.Drawing.Point(312, 60)
        Me.lblemail.Size = New System.Drawing.Size(90, 20)
        Me.lblemail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblemail.Text = "e-mail"
        Me.lblemail.Name = "lblemail"
        '
        'editemail
        '
        Me.editemail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.book_dset1, "book.email", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.editemail.Location = New System.Drawing.Point(404, 60)
        Me.editemail.Size = New System.Drawing.Size(200, 20)
        Me.editemail.Name = "editemail"
        Me.editemail.TabIndex = 35
        '
        'lblweb
        '
        Me.lblweb.Location = New System.Drawing.Point(8, 86)
        Me.lblweb.Size = New System.Drawing.Size(90, 20)
        Me.lblweb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblweb.Text = "web"
        Me.lblweb.Name = "lblweb"
        '
        'editweb
        '
        Me.editweb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.book_dset1, "book.web", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.editweb.Location = New System.Drawing.Point(100, 86)
        Me.editweb.Size = New System.Drawing.Size(200, 20)
        Me.editweb.Name = "editweb"
        Me.editweb.TabIndex = 36
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.AutoSize = False
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarfirst, Me.ToolBarpreview})
        Me.ToolBar1.ButtonSize = New System.Drawing.Size(74, 26)
        Me.ToolBar1.Divider = False
        Me.ToolBar1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Size = New System.Drawing.Size(160, 30)
        Me.ToolBar1.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.TabIndex = 37
        '
        'ToolBarfirst
        '
        Me.ToolBarfirst.Text = "first"
        Me.ToolBarfirst.Name = "ToolBarfirst"
        '
        'ToolBarpreview
        '
        Me.ToolBarpreview.Text = "previous"
        Me.ToolBarpreview.Name = "ToolBarpreview"
        '
        'ToolBar2
        '
        Me.ToolBar2.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar2.AutoSize = False
        Me.ToolBar2.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarnext, Me.ToolBarlast})
        Me.ToolBar2.ButtonSize = New System.Drawing.Size(74, 26)
        Me.ToolBar2.Divider = False
        Me.ToolBar2.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar2.Location = New System.Drawing.Point(160, 0)
        Me.ToolBar2.Size = New System.Drawing.Size(160, 30)
        Me.ToolBar2.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        Me.ToolBar2.Name = "ToolBar2"
        Me.ToolBar2.TabIndex = 38
        '
        'ToolBarnext
        '
        Me.ToolBarnext.Text = "next"
        Me.ToolBarnext.Name = "ToolBarnext"
        '
        'ToolBarlast
        '
        Me.ToolBarlast.Text = "last"
        Me.ToolBarlast.Name = "ToolBarlast"
        '
        'ToolBar3
        '
        Me.ToolBar3.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar3.AutoSize = False
        Me.ToolBar3.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBaradd})
        Me.ToolBar3.ButtonSize = New System.Drawing.Size(104, 26)
        Me.ToolBar3.Divider = False
        Me.ToolBar3.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar3.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar3.Size = New System.Drawing.Size(110, 30)
        Me.ToolBar3.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        Me.ToolBar3.Name = "ToolBar3"
        Me.ToolBar3.TabIndex = 39
        '
        'ToolBaradd
        '
        Me.ToolBaradd.Text = "add"
        Me.ToolBaradd.Name = "ToolBaradd"
        '
        'ToolBar4
        '
        Me.ToolBar4.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar4.AutoSize = False
        Me.ToolBar4.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarmodify})
        Me.ToolBar4.ButtonSize = New System.Drawing.Size(104, 26)
        Me.ToolBar4.Divider = False
        Me.ToolBar4.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar4.Location = New System.Drawing.Point(0, 32)
        Me.ToolBar4.Size = New System.Drawing.Size(110, 30)
        Me.ToolBar4.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        Me.ToolBar4.Name = "ToolBar4"
        Me.ToolBar4.TabIndex = 40
        '
        'ToolBarmodify
        '
        Me.ToolBarmodify.Text = "modify"
        Me.ToolBarmodify.Name = "ToolBarmodify"
        '
        'ToolBar5
        '
        Me.ToolBar5.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar5.AutoSize = False
        Me.ToolBar5.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarsave})
        Me.ToolBar5.ButtonSize = New System.Drawing.Size(104, 26)
        Me.ToolBar5.Divider = False
        Me.ToolBar5.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar5.Location = New System.Drawing.Point(0, 64)
        Me.ToolBar5.Size = New System.Drawing.Size(110, 30)
        Me.ToolBar5.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        Me.ToolBar5.Name = "ToolBar5"
        Me.ToolBar5.TabIndex = 41
        '
        'ToolBarsave
        '
        Me.ToolBarsave.Text = "save"
        Me.ToolBarsave.Name = "ToolBarsave"
        '
        'ToolBar6
        '
        Me.ToolBar6.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar6.AutoSize = False
        Me.ToolBar6.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarcancel})
        Me.ToolBar6.ButtonSize = New System.Drawing.Size(104, 26)
        Me.ToolBar6.Divider = False
        Me.ToolBar6.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar6.Location = New System.Drawing.Point(0, 96)
        Me.ToolBar6.Size = New System.Drawing.Size(110, 30)
        Me.ToolBar6.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        Me.ToolBar6.Name = "ToolBar6"
        Me.ToolBar6.TabIndex = 42
        '
        'ToolBarcancel
        '
        Me.ToolBarcancel.Text = "cancel"
        Me.ToolBarcancel.Name = "ToolBarcancel"
        '
        'ToolBar10
        '
        Me.ToolBar10.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar10.AutoSize = False
        Me.ToolBar10.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarsearch})
        Me.ToolBar10.ButtonSize = New System.Drawing.Size(104, 26)
        Me.ToolBar10.Divider = False
        Me.ToolBar10.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar10.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar10.Size = New System.Drawing.Size(110, 30)
        Me.ToolBar10.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        Me.ToolBar10.Name = "ToolBar10"
        Me.ToolBar10.TabIndex = 43
        '
        'ToolBarsearch
        '
        Me.ToolBarsearch.Text = "search"
        Me.ToolBarsearch.Name = "ToolBarsearch"
        '
        'ToolBar8
        '
        Me.ToolBar8.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar8.AutoSize = False
        Me.ToolBar8.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarprint})
        Me.ToolBar8.ButtonSize = New System.Drawing.Size(104, 26)
        Me.ToolBar8.Divider = False
        Me.ToolBar8.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar8.Location = New System.Drawing.Point(0, 32)
        Me.ToolBar8.Size = New System.Drawing.Size(110, 30)
        Me.ToolBar8.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        Me.ToolBar8.Name = "ToolBar8"
        Me.ToolBar8.TabIndex = 44
        '
        'ToolBarprint
        '
        Me.ToolBarprint.Text = "print"
        Me.ToolBarprint.Name = "ToolBarprint"
        '
        'ToolBar9
        '
        Me.ToolBar9.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar9.AutoSize = False
        Me.ToolBar9.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarclose})
        Me.ToolBar9.ButtonSize = New System.Drawing.Size(104, 26)
        Me.ToolBar9.Divider = False
        Me.ToolBar9.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar9.Location = New System.Drawing.Point(0, 64)
        Me.ToolBar9.Size = New System.Drawing.Size(110, 30)
        Me.ToolBar9.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        Me.ToolBar9.Name = "ToolBar9"
        Me.ToolBar9.TabIndex = 45
        '
        'ToolBarclose
        '
        Me.ToolBarclose.Text = "close"
        Me.ToolBarclose.Name = "ToolBarclose"
        '
        'OpenFileDialog1
        '
        '
        'book_dset1
        '
        Me.book_dset1.DataSetName = "book_dset"
        Me.book_dset1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'book_note
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(850, 506)
        Me.Controls.Add(Me.Panel43)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel42)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel41)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel91)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "book_note"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "book note"
        Me.Panel2.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.Panel91.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel41.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel42.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel43.ResumeLayout(False)
        Me.Panel_photo.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        CType(Me.Pic_book, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_line01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_line02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_photo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.book_dset1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
