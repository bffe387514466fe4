<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class agenda_task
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(agenda_task))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PicA3 = New System.Windows.Forms.PictureBox()
        Me.PicA2 = New System.Windows.Forms.PictureBox()
        Me.PicA1 = New System.Windows.Forms.PictureBox()
        Me.Rad_low = New System.Windows.Forms.RadioButton()
        Me.Rad_normal = New System.Windows.Forms.RadioButton()
        Me.rad_ligh = New System.Windows.Forms.RadioButton()
        Me.txtdescription = New System.Windows.Forms.TextBox()
        Me.ldescription = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Btn_cancel = New System.Windows.Forms.Button()
        Me.Btn_ok = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PicA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PicA3)
        Me.GroupBox1.Controls.Add(Me.PicA2)
        Me.GroupBox1.Controls.Add(Me.PicA1)
        Me.GroupBox1.Controls.Add(Me.Rad_low)
        Me.GroupBox1.Controls.Add(Me.Rad_normal)
        Me.GroupBox1.Controls.Add(Me.rad_ligh)
        Me.GroupBox1.Location = New System.Drawing.Point(303, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(104, 84)
        Me.GroupBox1.TabIndex = 159
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "task prirority"
        '
        'PicA3
        '
        Me.PicA3.Image = CType(resources.GetObject("PicA3.Image"), System.Drawing.Image)
        Me.PicA3.Location = New System.Drawing.Point(81, 62)
        Me.PicA3.Name = "PicA3"
        Me.PicA3.Size = New System.Drawing.Size(15, 17)
        Me.PicA3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA3.TabIndex = 138
        Me.PicA3.TabStop = False
        '
        'PicA2
        '
        Me.PicA2.Image = CType(resources.GetObject("PicA2.Image"), System.Drawing.Image)
        Me.PicA2.Location = New System.Drawing.Point(81, 42)
        Me.PicA2.Name = "PicA2"
        Me.PicA2.Size = New System.Drawing.Size(15, 17)
        Me.PicA2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA2.TabIndex = 137
        Me.PicA2.TabStop = False
        '
        'PicA1
        '
        Me.PicA1.Image = CType(resources.GetObject("PicA1.Image"), System.Drawing.Image)
        Me.PicA1.Location = New System.Drawing.Point(81, 22)
        Me.PicA1.Name = "PicA1"
        Me.PicA1.Size = New System.Drawing.Size(15, 17)
        Me.PicA1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA1.TabIndex = 136
        Me.PicA1.TabStop = False
        '
        'Rad_low
        '
        Me.Rad_low.Location = New System.Drawing.Point(8, 62)
        Me.Rad_low.Name = "Rad_low"
        Me.Rad_low.Size = New System.Drawing.Size(64, 16)
        Me.Rad_low.TabIndex = 2
        Me.Rad_low.Text = "low"
        '
        'Rad_normal
        '
        Me.Rad_normal.Location = New System.Drawing.Point(8, 42)
        Me.Rad_normal.Name = "Rad_normal"
        Me.Rad_normal.Size = New System.Drawing.Size(64, 16)
        Me.Rad_normal.TabIndex = 1
        Me.Rad_normal.Text = "normal"
        '
        'rad_ligh
        '
        Me.rad_ligh.Location = New System.Drawing.Point(8, 22)
        Me.rad_ligh.Name = "rad_ligh"
        Me.rad_ligh.Size = New System.Drawing.Size(64, 16)
        Me.rad_ligh.TabIndex = 0
        Me.rad_ligh.Text = "ligh"
        '
        'txtdescription
        '
        Me.txtdescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdescription.Location = New System.Drawing.Point(7, 89)
        Me.txtdescription.Multiline = True
        Me.txtdescription.Name = "txtdescription"
        Me.txtdescription.Size = New System.Drawing.Size(400, 84)
        Me.txtdescription.TabIndex = 156
        '
        'ldescription
        '
        Me.ldescription.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ldescription.Location = New System.Drawing.Point(15, 65)
        Me.ldescription.Name = "ldescription"
        Me.ldescription.Size = New System.Drawing.Size(80, 16)
        Me.ldescription.TabIndex = 155
        Me.ldescription.Text = "description "
        Me.ldescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        '
        'Btn_cancel
        '
        Me.Btn_cancel.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_cancel.ImageIndex = 1
        Me.Btn_cancel.ImageList = Me.ImageList1
        Me.Btn_cancel.Location = New System.Drawing.Point(343, 177)
        Me.Btn_cancel.Name = "Btn_cancel"
        Me.Btn_cancel.Size = New System.Drawing.Size(65, 25)
        Me.Btn_cancel.TabIndex = 158
        Me.Btn_cancel.UseVisualStyleBackColor = False
        '
        'Btn_ok
        '
        Me.Btn_ok.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_ok.Enabled = False
        Me.Btn_ok.ImageIndex = 0
        Me.Btn_ok.ImageList = Me.ImageList1
        Me.Btn_ok.Location = New System.Drawing.Point(263, 177)
        Me.Btn_ok.Name = "Btn_ok"
        Me.Btn_ok.Size = New System.Drawing.Size(65, 25)
        Me.Btn_ok.TabIndex = 157
        Me.Btn_ok.UseVisualStyleBackColor = False
        '
        'agenda_task
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(414, 204)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtdescription)
        Me.Controls.Add(Me.ldescription)
        Me.Controls.Add(Me.Btn_cancel)
        Me.Controls.Add(Me.Btn_ok)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "agenda_task"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "agenda task"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PicA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PicA3 As System.Windows.Forms.PictureBox
    Friend WithEvents PicA2 As System.Windows.Forms.PictureBox
    Friend WithEvents PicA1 As System.Windows.Forms.PictureBox
    Friend WithEvents Rad_low As System.Windows.Forms.RadioButton
    Friend WithEvents Rad_normal As System.Windows.Forms.RadioButton
    Friend WithEvents rad_ligh As System.Windows.Forms.RadioButton
    Friend WithEvents txtdescription As System.Windows.Forms.TextBox
    Friend WithEvents ldescription As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Btn_cancel As System.Windows.Forms.Button
    Friend WithEvents Btn_ok As System.Windows.Forms.Button
End Class
