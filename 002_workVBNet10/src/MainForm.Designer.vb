<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class  mainform
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainform))
        Me.Pic_intro = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Pic_about = New System.Windows.Forms.PictureBox()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.Menutools = New System.Windows.Forms.MenuItem()
        Me.Menubooknote = New System.Windows.Forms.MenuItem()
        Me.Menuagenda = New System.Windows.Forms.MenuItem()
        Me.Menucal = New System.Windows.Forms.MenuItem()
        Me.Menuline1 = New System.Windows.Forms.MenuItem()
        Me.Menuintroductory = New System.Windows.Forms.MenuItem()
        Me.Menuline2 = New System.Windows.Forms.MenuItem()
        Me.Menuabout = New System.Windows.Forms.MenuItem()
        Me.Menuline3 = New System.Windows.Forms.MenuItem()
        Me.Menuexit = New System.Windows.Forms.MenuItem()
        Me.Menuquit = New System.Windows.Forms.MenuItem()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Pic_agenda = New System.Windows.Forms.PictureBox()
        Me.Pic_booknote = New System.Windows.Forms.PictureBox()
        Me.Pic_calculator = New System.Windows.Forms.PictureBox()
        Me.Btntools = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblb = New System.Windows.Forms.Label()
        Me.ToolBarButton4 = New System.Windows.Forms.ToolBarButton()
        Me.Lrbt = New System.Windows.Forms.Label()
        Me.ToolBarButton5 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton6 = New System.Windows.Forms.ToolBarButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton7 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton8 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton9 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton10 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton11 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton12 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton13 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton14 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton15 = New System.Windows.Forms.ToolBarButton()
        Me.ltimer = New System.Windows.Forms.Label()
        CType(Me.Pic_intro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_about, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.Pic_agenda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_booknote, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_calculator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Pic_intro
        '
        Me.Pic_intro.BackgroundImage = CType(resources.GetObject("Pic_intro.BackgroundImage"), System.Drawing.Image)
        Me.Pic_intro.Location = New System.Drawing.Point(9, 328)
        Me.Pic_intro.Name = "Pic_intro"
        Me.Pic_intro.Size = New System.Drawing.Size(135, 74)
        Me.Pic_intro.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_intro.TabIndex = 7
        Me.Pic_intro.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Pic_about
        '
        Me.Pic_about.BackgroundImage = CType(resources.GetObject("Pic_about.BackgroundImage"), System.Drawing.Image)
        Me.Pic_about.Location = New System.Drawing.Point(9, 440)
        Me.Pic_about.Name = "Pic_about"
        Me.Pic_about.Size = New System.Drawing.Size(135, 74)
        Me.Pic_about.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_about.TabIndex = 8
        Me.Pic_about.TabStop = False
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menutools, Me.Menuexit})
        '
        'Menutools
        '
        Me.Menutools.Index = 0
        Me.Menutools.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menubooknote, Me.Menuagenda, Me.Menucal, Me.Menuline1, Me.Menuintroductory, Me.Menuline2, Me.Menuabout, Me.Menuline3})
        Me.Menutools.Text = "tools"
        '
        'Menubooknote
        '
        Me.Menubooknote.Index = 0
        Me.Menubooknote.Text = "book note"
        '
        'Menuagenda
        '
        Me.Menuagenda.Index = 1
        Me.Menuagenda.Text = "your agenda"
        '
        'Menucal
        '
        Me.Menucal.Index = 2
        Me.Menucal.Text = "calculator"
        '
        'Menuline1
        '
        Me.Menuline1.Index = 3
        Me.Menuline1.Text = "-"
        '
        'Menuintroductory
        '
        Me.Menuintroductory.Index = 4
        Me.Menuintroductory.Text = "introductory"
        '
        'Menuline2
        '
        Me.Menuline2.Index = 5
        Me.Menuline2.Text = "-"
        '
        'Menuabout
        '
        Me.Menuabout.Index = 6
        Me.Menuabout.Text = "about work .Net"
        '
        'Menuline3
        '
        Me.Menuline3.Index = 7
        Me.Menuline3.Text = "-"
        '
        'Menuexit
        '
        Me.Menuexit.Index = 1
        Me.Menuexit.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menuquit})
        Me.Menuexit.Text = "exit"
        '
        'Menuquit
        '
        Me.Menuquit.Index = 0
        Me.Menuquit.Text = "quit"
        '
        'Panel11
        '
        Me.Panel11.BackgroundImage = CType(resources.GetObject("Panel11.BackgroundImage"), System.Drawing.Image)
        Me.Panel11.Controls.Add(Me.Pic_about)
        Me.Panel11.Controls.Add(Me.Pic_intro)
        Me.Panel11.Controls.Add(Me.Pic_agenda)
        Me.Panel11.Controls.Add(Me.Pic_booknote)
        Me.Panel11.Controls.Add(Me.Pic_calculator)
        Me.Panel11.Location = New System.Drawing.Point(0, 32)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(156, 576)
        Me.Panel11.TabIndex = 28
        '
        'Pic_agenda
        '
        Me.Pic_agenda.BackgroundImage = CType(resources.GetObject("Pic_agenda.BackgroundImage"), System.Drawing.Image)
        Me.Pic_agenda.Location = New System.Drawing.Point(8, 216)
        Me.Pic_agenda.Name = "Pic_agenda"
        Me.Pic_agenda.Size = New System.Drawing.Size(135, 74)
        Me.Pic_agenda.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_agenda.TabIndex = 6
        Me.Pic_agenda.TabStop = False
        '
        'Pic_booknote
        '
        Me.Pic_booknote.BackgroundImage = CType(resources.GetObject("Pic_booknote.BackgroundImage"), System.Drawing.Image)
        Me.Pic_booknote.Location = New System.Drawing.Point(8, 120)
        Me.Pic_booknote.Name = "Pic_booknote"
        Me.Pic_booknote.Size = New System.Drawing.Size(135, 74)
        Me.Pic_booknote.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_booknote.TabIndex = 2
        Me.Pic_booknote.TabStop = False
        '
        'Pic_calculator
        '
        Me.Pic_calculator.BackgroundImage = CType(resources.GetObject("Pic_calculator.BackgroundImage"), System.Drawing.Image)
        Me.Pic_calculator.Location = New System.Drawing.Point(8, 24)
        Me.Pic_calculator.Name = "Pic_calculator"
        Me.Pic_calculator.Size = New System.Drawing.Size(135, 74)
        Me.Pic_calculator.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_calculator.TabIndex = 1
        Me.Pic_calculator.TabStop = False
        '
        'Btntools
        '
        Me.Btntools.Location = New System.Drawing.Point(3, 0)
        Me.Btntools.Name = "Btntools"
        Me.Btntools.Size = New System.Drawing.Size(150, 20)
        Me.Btntools.TabIndex = 29
        Me.Btntools.Text = "tools"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkGray
        Me.Panel1.Controls.Add(Me.Btntools)
        Me.Panel1.Controls.Add(Me.Panel11)
        Me.Panel1.Location = New System.Drawing.Point(8, 94)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(156, 632)
        Me.Panel1.TabIndex = 25
        Me.Panel1.Visible = False
        '
        'lblb
        '
        Me.lblb.BackColor = System.Drawing.Color.Navy
        Me.lblb.ForeColor = System.Drawing.Color.Navy
        Me.lblb.Location = New System.Drawing.Point(0, 78)
        Me.lblb.Name = "lblb"
        Me.lblb.Size = New System.Drawing.Size(40, 16)
        Me.lblb.TabIndex = 24
        '
        'ToolBarButton4
        '
        Me.ToolBarButton4.Name = "ToolBarButton4"
        Me.ToolBarButton4.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'Lrbt
        '
        Me.Lrbt.BackColor = System.Drawing.SystemColors.Control
        Me.Lrbt.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Lrbt.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Lrbt.Location = New System.Drawing.Point(760, 30)
        Me.Lrbt.Name = "Lrbt"
        Me.Lrbt.Size = New System.Drawing.Size(152, 22)
        Me.Lrbt.TabIndex = 22
        Me.Lrbt.Text = "work 2010  system"
        Me.Lrbt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lrbt.Visible = False
        '
        'ToolBarButton5
        '
        Me.ToolBarButton5.Name = "ToolBarButton5"
        Me.ToolBarButton5.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton3
        '
        Me.ToolBarButton3.ImageIndex = 0
        Me.ToolBarButton3.Name = "ToolBarButton3"
        '
        'ToolBarButton6
        '
        Me.ToolBarButton6.ImageIndex = 1
        Me.ToolBarButton6.Name = "ToolBarButton6"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.ImageList1.Images.SetKeyName(3, "")
        Me.ImageList1.Images.SetKeyName(4, "")
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBar1
        '
        Me.ToolBar1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton1, Me.ToolBarButton2, Me.ToolBarButton3, Me.ToolBarButton4, Me.ToolBarButton5, Me.ToolBarButton6, Me.ToolBarButton7, Me.ToolBarButton8, Me.ToolBarButton9, Me.ToolBarButton10, Me.ToolBarButton11, Me.ToolBarButton12, Me.ToolBarButton13, Me.ToolBarButton14, Me.ToolBarButton15})
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList1
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(932, 50)
        Me.ToolBar1.TabIndex = 21
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton7
        '
        Me.ToolBarButton7.Name = "ToolBarButton7"
        Me.ToolBarButton7.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton8
        '
        Me.ToolBarButton8.Name = "ToolBarButton8"
        Me.ToolBarButton8.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton9
        '
        Me.ToolBarButton9.ImageIndex = 2
        Me.ToolBarButton9.Name = "ToolBarButton9"
        '
        'ToolBarButton10
        '
        Me.ToolBarButton10.Name = "ToolBarButton10"
        Me.ToolBarButton10.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton11
        '
        Me.ToolBarButton11.Name = "ToolBarButton11"
        Me.ToolBarButton11.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton12
        '
        Me.ToolBarButton12.ImageIndex = 3
        Me.ToolBarButton12.Name = "ToolBarButton12"
        '
        'ToolBarButton13
        '
        Me.ToolBarButton13.Name = "ToolBarButton13"
        Me.ToolBarButton13.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton14
        '
        Me.ToolBarButton14.Name = "ToolBarButton14"
        Me.ToolBarButton14.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton15
        '
        Me.ToolBarButton15.ImageIndex = 4
        Me.ToolBarButton15.Name = "ToolBarButton15"
        '
        'ltimer
        '
        Me.ltimer.BackColor = System.Drawing.SystemColors.Control
        Me.ltimer.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ltimer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ltimer.Location = New System.Drawing.Point(784, 46)
        Me.ltimer.Name = "ltimer"
        Me.ltimer.Size = New System.Drawing.Size(112, 16)
        Me.ltimer.TabIndex = 23
        Me.ltimer.Text = "timer"
        Me.ltimer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ltimer.Visible = False
        '
        'mainform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Navy
        Me.ClientSize = New System.Drawing.Size(932, 722)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblb)
        Me.Controls.Add(Me.Lrbt)
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.ltimer)
        Me.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Menu = Me.MainMenu1
        Me.MinimizeBox = False
        Me.Name = "mainform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "work VB .net 2010, main"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Pic_intro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_about, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.Pic_agenda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_booknote, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_calculator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Pic_intro As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Pic_about As System.Windows.Forms.PictureBox
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Menutools As System.Windows.Forms.MenuItem
    Friend WithEvents Menubooknote As System.Windows.Forms.MenuItem
    Friend WithEvents Menuagenda As System.Windows.Forms.MenuItem
    Friend WithEvents Menucal As System.Windows.Forms.MenuItem
    Friend WithEvents Menuline1 As System.Windows.Forms.MenuItem
    Friend WithEvents Menuintroductory As System.Windows.Forms.MenuItem
    Friend WithEvents Menuline2 As System.Windows.Forms.MenuItem
    Friend WithEvents Menuabout As System.Windows.Forms.MenuItem
    Friend WithEvents Menuline3 As System.Windows.Forms.MenuItem
    Friend WithEvents Menuexit As System.Windows.Forms.MenuItem
    Friend WithEvents Menuquit As System.Windows.Forms.MenuItem
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Pic_agenda As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_booknote As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_calculator As System.Windows.Forms.PictureBox
    Friend WithEvents Btntools As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblb As System.Windows.Forms.Label
    Friend WithEvents ToolBarButton4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents Lrbt As System.Windows.Forms.Label
    Friend WithEvents ToolBarButton5 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton6 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton7 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton8 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton9 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton10 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton11 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton12 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton13 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton14 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton15 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ltimer As System.Windows.Forms.Label

End Class
