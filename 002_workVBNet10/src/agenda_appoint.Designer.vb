<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class agenda_appoint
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(agenda_appoint))
        Me.Btntime = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.txtdescription = New System.Windows.Forms.TextBox()
        Me.Panelinter = New System.Windows.Forms.Panel()
        Me.Btn_ok = New System.Windows.Forms.Button()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.txttime = New System.Windows.Forms.TextBox()
        Me.ltime = New System.Windows.Forms.Label()
        Me.ldescription = New System.Windows.Forms.Label()
        Me.ldate = New System.Windows.Forms.Label()
        Me.Paneldata = New System.Windows.Forms.Panel()
        Me.Btndetail = New System.Windows.Forms.Button()
        Me.cmbbookid = New System.Windows.Forms.ComboBox()
        Me.txtbookid = New System.Windows.Forms.TextBox()
        Me.txtfirst_father = New System.Windows.Forms.TextBox()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.cmbfirst_father = New System.Windows.Forms.ComboBox()
        Me.cmbname = New System.Windows.Forms.ComboBox()
        Me.lblfirst_name = New System.Windows.Forms.Label()
        Me.lblname = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Paneldetail = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.l_email = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.l_mobile = New System.Windows.Forms.Label()
        Me.l_phone = New System.Windows.Forms.Label()
        Me.l_city = New System.Windows.Forms.Label()
        Me.l_father = New System.Windows.Forms.Label()
        Me.l_first = New System.Windows.Forms.Label()
        Me.l_name = New System.Windows.Forms.Label()
        Me.Btn_cancel = New System.Windows.Forms.Button()
        Me.Paneldata.SuspendLayout()
        Me.Paneldetail.SuspendLayout()
        Me.SuspendLayout()
        '
        'Btntime
        '
        Me.Btntime.ImageIndex = 0
        Me.Btntime.ImageList = Me.ImageList1
        Me.Btntime.Location = New System.Drawing.Point(177, 31)
        Me.Btntime.Name = "Btntime"
        Me.Btntime.Size = New System.Drawing.Size(15, 15)
        Me.Btntime.TabIndex = 173
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        '
        'txtdescription
        '
        Me.txtdescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdescription.Location = New System.Drawing.Point(25, 88)
        Me.txtdescription.Multiline = True
        Me.txtdescription.Name = "txtdescription"
        Me.txtdescription.Size = New System.Drawing.Size(408, 84)
        Me.txtdescription.TabIndex = 174
        '
        'Panelinter
        '
        Me.Panelinter.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panelinter.Location = New System.Drawing.Point(433, 23)
        Me.Panelinter.Name = "Panelinter"
        Me.Panelinter.Size = New System.Drawing.Size(8, 40)
        Me.Panelinter.TabIndex = 180
        '
        'Btn_ok
        '
        Me.Btn_ok.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_ok.Enabled = False
        Me.Btn_ok.ImageIndex = 0
        Me.Btn_ok.ImageList = Me.ImageList2
        Me.Btn_ok.Location = New System.Drawing.Point(289, 175)
        Me.Btn_ok.Name = "Btn_ok"
        Me.Btn_ok.Size = New System.Drawing.Size(65, 25)
        Me.Btn_ok.TabIndex = 175
        Me.Btn_ok.UseVisualStyleBackColor = False
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "")
        Me.ImageList2.Images.SetKeyName(1, "")
        '
        'txttime
        '
        Me.txttime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttime.Location = New System.Drawing.Point(81, 31)
        Me.txttime.Name = "txttime"
        Me.txttime.ReadOnly = True
        Me.txttime.Size = New System.Drawing.Size(112, 20)
        Me.txttime.TabIndex = 172
        '
        'ltime
        '
        Me.ltime.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ltime.Location = New System.Drawing.Point(1, 31)
        Me.ltime.Name = "ltime"
        Me.ltime.Size = New System.Drawing.Size(72, 16)
        Me.ltime.TabIndex = 170
        Me.ltime.Text = "Time :"
        Me.ltime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ldescription
        '
        Me.ldescription.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ldescription.Location = New System.Drawing.Point(25, 72)
        Me.ldescription.Name = "ldescription"
        Me.ldescription.Size = New System.Drawing.Size(68, 16)
        Me.ldescription.TabIndex = 171
        Me.ldescription.Text = "Description "
        Me.ldescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ldate
        '
        Me.ldate.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ldate.Location = New System.Drawing.Point(1, 7)
        Me.ldate.Name = "ldate"
        Me.ldate.Size = New System.Drawing.Size(72, 16)
        Me.ldate.TabIndex = 169
        Me.ldate.Text = "Date :"
        Me.ldate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Paneldata
        '
        Me.Paneldata.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Paneldata.Controls.Add(Me.Btndetail)
        Me.Paneldata.Controls.Add(Me.cmbbookid)
        Me.Paneldata.Controls.Add(Me.txtbookid)
        Me.Paneldata.Controls.Add(Me.txtfirst_father)
        Me.Paneldata.Controls.Add(Me.txtname)
        Me.Paneldata.Controls.Add(Me.cmbfirst_father)
        Me.Paneldata.Controls.Add(Me.cmbname)
        Me.Paneldata.Controls.Add(Me.lblfirst_name)
        Me.Paneldata.Controls.Add(Me.lblname)
        Me.Paneldata.Location = New System.Drawing.Point(209, 7)
        Me.Paneldata.Name = "Paneldata"
        Me.Paneldata.Size = New System.Drawing.Size(224, 81)
        Me.Paneldata.TabIndex = 179
        '
        'Btndetail
        '
        Me.Btndetail.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Btndetail.Enabled = False
        Me.Btndetail.Location = New System.Drawing.Point(141, 55)
        Me.Btndetail.Name = "Btndetail"
        Me.Btndetail.Size = New System.Drawing.Size(67, 24)
        Me.Btndetail.TabIndex = 150
        Me.Btndetail.Text = "detail"
        Me.Btndetail.UseVisualStyleBackColor = False
        '
        'cmbbookid
        '
        Me.cmbbookid.Location = New System.Drawing.Point(59, 51)
        Me.cmbbookid.Name = "cmbbookid"
        Me.cmbbookid.Size = New System.Drawing.Size(32, 21)
        Me.cmbbookid.TabIndex = 149
        Me.cmbbookid.Visible = False
        '
        'txtbookid
        '
        Me.txtbookid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtbookid.Location = New System.Drawing.Point(11, 59)
        Me.txtbookid.Name = "txtbookid"
        Me.txtbookid.Size = New System.Drawing.Size(48, 13)
        Me.txtbookid.TabIndex = 148
        Me.txtbookid.Visible = False
        '
        'txtfirst_father
        '
        Me.txtfirst_father.Location = New System.Drawing.Point(91, 31)
        Me.txtfirst_father.Name = "txtfirst_father"
        Me.txtfirst_father.ReadOnly = True
        Me.txtfirst_father.Size = New System.Drawing.Size(96, 20)
        Me.txtfirst_father.TabIndex = 146
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(91, 7)
        Me.txtname.Name = "txtname"
        Me.txtname.ReadOnly = True
        Me.txtname.Size = New System.Drawing.Size(96, 20)
        Me.txtname.TabIndex = 145
        '
        'cmbfirst_father
        '
        Me.cmbfirst_father.AllowDrop = True
        Me.cmbfirst_father.Location = New System.Drawing.Point(91, 31)
        Me.cmbfirst_father.Name = "cmbfirst_father"
        Me.cmbfirst_father.Size = New System.Drawing.Size(120, 21)
        Me.cmbfirst_father.TabIndex = 144
        '
        'cmbname
        '
        Me.cmbname.Location = New System.Drawing.Point(91, 7)
        Me.cmbname.Name = "cmbname"
        Me.cmbname.Size = New System.Drawing.Size(120, 21)
        Me.cmbname.TabIndex = 142
        '
        'lblfirst_name
        '
        Me.lblfirst_name.Location = New System.Drawing.Point(-5, 31)
        Me.lblfirst_name.Name = "lblfirst_name"
        Me.lblfirst_name.Size = New System.Drawing.Size(88, 20)
        Me.lblfirst_name.TabIndex = 147
        Me.lblfirst_name.Text = "first and father :"
        Me.lblfirst_name.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblname
        '
        Me.lblname.Location = New System.Drawing.Point(19, 7)
        Me.lblname.Name = "lblname"
        Me.lblname.Size = New System.Drawing.Size(64, 20)
        Me.lblname.TabIndex = 143
        Me.lblname.Text = "name :"
        Me.lblname.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label9.Location = New System.Drawing.Point(7, 161)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 14)
        Me.Label9.TabIndex = 159
        Me.Label9.Text = "email"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label8.Location = New System.Drawing.Point(7, 137)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 14)
        Me.Label8.TabIndex = 158
        Me.Label8.Text = "mobile"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Location = New System.Drawing.Point(7, 113)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 14)
        Me.Label7.TabIndex = 157
        Me.Label7.Text = "phone"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "M/d/yyyy"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(81, 7)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(112, 20)
        Me.DateTimePicker1.TabIndex = 177
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(7, 89)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 14)
        Me.Label6.TabIndex = 156
        Me.Label6.Text = "city "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(7, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 14)
        Me.Label4.TabIndex = 155
        Me.Label4.Text = "father "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(7, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 14)
        Me.Label3.TabIndex = 154
        Me.Label3.Text = "first"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Paneldetail
        '
        Me.Paneldetail.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Paneldetail.Controls.Add(Me.Label9)
        Me.Paneldetail.Controls.Add(Me.Label8)
        Me.Paneldetail.Controls.Add(Me.Label7)
        Me.Paneldetail.Controls.Add(Me.Label6)
        Me.Paneldetail.Controls.Add(Me.Label4)
        Me.Paneldetail.Controls.Add(Me.Label3)
        Me.Paneldetail.Controls.Add(Me.Label2)
        Me.Paneldetail.Controls.Add(Me.l_email)
        Me.Paneldetail.Controls.Add(Me.Label5)
        Me.Paneldetail.Controls.Add(Me.l_mobile)
        Me.Paneldetail.Controls.Add(Me.l_phone)
        Me.Paneldetail.Controls.Add(Me.l_city)
        Me.Paneldetail.Controls.Add(Me.l_father)
        Me.Paneldetail.Controls.Add(Me.l_first)
        Me.Paneldetail.Controls.Add(Me.l_name)
        Me.Paneldetail.Location = New System.Drawing.Point(441, 7)
        Me.Paneldetail.Name = "Paneldetail"
        Me.Paneldetail.Size = New System.Drawing.Size(200, 191)
        Me.Paneldetail.TabIndex = 178
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(7, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 14)
        Me.Label2.TabIndex = 153
        Me.Label2.Text = "name "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'l_email
        '
        Me.l_email.Location = New System.Drawing.Point(55, 161)
        Me.l_email.Name = "l_email"
        Me.l_email.Size = New System.Drawing.Size(128, 14)
        Me.l_email.TabIndex = 152
        Me.l_email.Text = "email"
        Me.l_email.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Brown
        Me.Label5.Location = New System.Drawing.Point(15, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(168, 15)
        Me.Label5.TabIndex = 151
        Me.Label5.Text = "detail"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l_mobile
        '
        Me.l_mobile.Location = New System.Drawing.Point(55, 137)
        Me.l_mobile.Name = "l_mobile"
        Me.l_mobile.Size = New System.Drawing.Size(128, 14)
        Me.l_mobile.TabIndex = 150
        Me.l_mobile.Text = "mobile"
        Me.l_mobile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'l_phone
        '
        Me.l_phone.Location = New System.Drawing.Point(55, 113)
        Me.l_phone.Name = "l_phone"
        Me.l_phone.Size = New System.Drawing.Size(128, 14)
        Me.l_phone.TabIndex = 149
        Me.l_phone.Text = "phone"
        Me.l_phone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'l_city
        '
        Me.l_city.Location = New System.Drawing.Point(55, 89)
        Me.l_city.Name = "l_city"
        Me.l_city.Size = New System.Drawing.Size(128, 14)
        Me.l_city.TabIndex = 148
        Me.l_city.Text = "city "
        Me.l_city.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'l_father
        '
        Me.l_father.Location = New System.Drawing.Point(55, 65)
        Me.l_father.Name = "l_father"
        Me.l_father.Size = New System.Drawing.Size(128, 14)
        Me.l_father.TabIndex = 146
        Me.l_father.Text = "father "
        Me.l_father.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'l_first
        '
        Me.l_first.Location = New System.Drawing.Point(55, 41)
        Me.l_first.Name = "l_first"
        Me.l_first.Size = New System.Drawing.Size(128, 14)
        Me.l_first.TabIndex = 145
        Me.l_first.Text = "first "
        Me.l_first.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'l_name
        '
        Me.l_name.ForeColor = System.Drawing.SystemColors.ControlText
        Me.l_name.Location = New System.Drawing.Point(53, 20)
        Me.l_name.Name = "l_name"
        Me.l_name.Size = New System.Drawing.Size(128, 14)
        Me.l_name.TabIndex = 144
        Me.l_name.Text = "name "
        Me.l_name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btn_cancel
        '
        Me.Btn_cancel.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_cancel.ImageIndex = 1
        Me.Btn_cancel.ImageList = Me.ImageList2
        Me.Btn_cancel.Location = New System.Drawing.Point(369, 175)
        Me.Btn_cancel.Name = "Btn_cancel"
        Me.Btn_cancel.Size = New System.Drawing.Size(65, 25)
        Me.Btn_cancel.TabIndex = 176
        Me.Btn_cancel.UseVisualStyleBackColor = False
        '
        'agenda_appoint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(656, 202)
        Me.ControlBox = False
        Me.Controls.Add(Me.Btntime)
        Me.Controls.Add(Me.txtdescription)
        Me.Controls.Add(Me.Panelinter)
        Me.Controls.Add(Me.Btn_ok)
        Me.Controls.Add(Me.txttime)
        Me.Controls.Add(Me.ltime)
        Me.Controls.Add(Me.ldescription)
        Me.Controls.Add(Me.ldate)
        Me.Controls.Add(Me.Paneldata)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Paneldetail)
        Me.Controls.Add(Me.Btn_cancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "agenda_appoint"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "agenda appointment"
        Me.Paneldata.ResumeLayout(False)
        Me.Paneldata.PerformLayout()
        Me.Paneldetail.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Btntime As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents txtdescription As System.Windows.Forms.TextBox
    Friend WithEvents Panelinter As System.Windows.Forms.Panel
    Friend WithEvents Btn_ok As System.Windows.Forms.Button
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents txttime As System.Windows.Forms.TextBox
    Friend WithEvents ltime As System.Windows.Forms.Label
    Friend WithEvents ldescription As System.Windows.Forms.Label
    Friend WithEvents ldate As System.Windows.Forms.Label
    Friend WithEvents Paneldata As System.Windows.Forms.Panel
    Friend WithEvents Btndetail As System.Windows.Forms.Button
    Friend WithEvents cmbbookid As System.Windows.Forms.ComboBox
    Friend WithEvents txtbookid As System.Windows.Forms.TextBox
    Friend WithEvents txtfirst_father As System.Windows.Forms.TextBox
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents cmbfirst_father As System.Windows.Forms.ComboBox
    Friend WithEvents cmbname As System.Windows.Forms.ComboBox
    Friend WithEvents lblfirst_name As System.Windows.Forms.Label
    Friend WithEvents lblname As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Paneldetail As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents l_email As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents l_mobile As System.Windows.Forms.Label
    Friend WithEvents l_phone As System.Windows.Forms.Label
    Friend WithEvents l_city As System.Windows.Forms.Label
    Friend WithEvents l_father As System.Windows.Forms.Label
    Friend WithEvents l_first As System.Windows.Forms.Label
    Friend WithEvents l_name As System.Windows.Forms.Label
    Friend WithEvents Btn_cancel As System.Windows.Forms.Button
End Class
