Partial Class agenda
    Inherits System.Windows.Forms.Form

    'Remarque : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(agenda))
        Me.TxtB6.Location = New System.Drawing.Point(56, 144)
        Me.TxtB6.Name = "TxtB6"
        Me.TxtB6.Size = New System.Drawing.Size(184, 13)
        Me.TxtB6.TabIndex = 261
        Me.TxtB6.Text = "6"
        Me.BtnB6.ImageIndex = 0
        Me.BtnB6.ImageList = Me.ImageList2
        Me.BtnB6.Location = New System.Drawing.Point(246, 140)
        Me.BtnB6.Name = "BtnB6"
        Me.BtnB6.Size = New System.Drawing.Size(18, 18)
        Me.BtnB6.TabIndex = 260
        Me.PanB5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanB5.Location = New System.Drawing.Point(2, 136)
        Me.PanB5.Name = "PanB5"
        Me.PanB5.Size = New System.Drawing.Size(262, 2)
        Me.PanB5.TabIndex = 259
        Me.BtnB4.ImageIndex = 0
        Me.BtnB4.ImageList = Me.ImageList2
        Me.BtnB4.Location = New System.Drawing.Point(246, 96)
        Me.BtnB4.Name = "BtnB4"
        Me.BtnB4.Size = New System.Drawing.Size(18, 18)
        Me.BtnB4.TabIndex = 254
        Me.PanB3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanB3.Location = New System.Drawing.Point(2, 88)
        Me.PanB3.Name = "PanB3"
        Me.PanB3.Size = New System.Drawing.Size(262, 2)
        Me.PanB3.TabIndex = 253
        Me.TxtB3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtB3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtB3.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtB3.Location = New System.Drawing.Point(56, 72)
        Me.TxtB3.Name = "TxtB3"
        Me.TxtB3.Size = New System.Drawing.Size(184, 13)
        Me.TxtB3.TabIndex = 252
        Me.TxtB3.Text = "3"
        Me.BtnB3.ImageIndex = 0
        Me.BtnB3.ImageList = Me.ImageList2
        Me.BtnB3.Location = New System.Drawing.Point(246, 70)
        Me.BtnB3.Name = "BtnB3"
        Me.BtnB3.Size = New System.Drawing.Size(18, 18)
        Me.BtnB3.TabIndex = 251
        Me.PanB2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanB2.Location = New System.Drawing.Point(2, 64)
        Me.PanB2.Name = "PanB2"
        Me.PanB2.Size = New System.Drawing.Size(262, 2)
        Me.PanB2.TabIndex = 250
        Me.TxtB2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtB2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtB2.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtB2.Location = New System.Drawing.Point(56, 48)
        Me.TxtB2.Name = "TxtB2"
        Me.TxtB2.Size = New System.Drawing.Size(184, 13)
        Me.TxtB2.TabIndex = 249
        Me.TxtB2.Text = "2"
        Me.BtnB2.ImageIndex = 0
        Me.BtnB2.ImageList = Me.ImageList2
        Me.BtnB2.Location = New System.Drawing.Point(246, 44)
        Me.BtnB2.Name = "BtnB2"
        Me.BtnB2.Size = New System.Drawing.Size(18, 18)
        Me.BtnB2.TabIndex = 248
        Me.PanB1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanB1.Location = New System.Drawing.Point(2, 40)
        Me.PanB1.Name = "PanB1"
        Me.PanB1.Size = New System.Drawing.Size(262, 2)
        Me.PanB1.TabIndex = 247
        Me.TxtB1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtB1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtB1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtB1.Location = New System.Drawing.Point(56, 24)
        Me.TxtB1.Name = "TxtB1"
        Me.TxtB1.Size = New System.Drawing.Size(184, 13)
        Me.TxtB1.TabIndex = 246
        Me.TxtB1.Text = "1"
        Me.BtnB1.ImageIndex = 0
        Me.BtnB1.ImageList = Me.ImageList2
        Me.BtnB1.Location = New System.Drawing.Point(246, 20)
        Me.BtnB1.Name = "BtnB1"
        Me.BtnB1.Size = New System.Drawing.Size(18, 18)
        Me.BtnB1.TabIndex = 245
        Me.VScrollBarB1.Location = New System.Drawing.Point(288, 0)
        Me.VScrollBarB1.Name = "VScrollBarB1"
        Me.VScrollBarB1.Size = New System.Drawing.Size(16, 304)
        Me.VScrollBarB1.TabIndex = 14
        Me.TxtA19.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtA19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtA19.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtA19.Location = New System.Drawing.Point(24, 456)
        Me.TxtA19.Name = "TxtA19"
        Me.TxtA19.Size = New System.Drawing.Size(216, 13)
        Me.TxtA19.TabIndex = 198
        Me.TxtA19.Text = "19"
        Me.BtnA19.ImageIndex = 0
        Me.BtnA19.ImageList = Me.ImageList2
        Me.BtnA19.Location = New System.Drawing.Point(246, 452)
        Me.BtnA19.Name = "BtnA19"
        Me.BtnA19.Size = New System.Drawing.Size(18, 18)
        Me.BtnA19.TabIndex = 197
        Me.TxtA15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtA15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtA15.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtA15.Location = New System.Drawing.Point(24, 360)
        Me.TxtA15.Name = "TxtA15"
        Me.TxtA15.Size = New System.Drawing.Size(216, 13)
        Me.TxtA15.TabIndex = 182
        Me.TxtA15.Text = "15"
        Me.BtnA15.ImageIndex = 0
        Me.BtnA15.ImageList = Me.ImageList2
        Me.BtnA15.Location = New System.Drawing.Point(246, 356)
        Me.BtnA15.Name = "BtnA15"
        Me.BtnA15.Size = New System.Drawing.Size(18, 18)
        Me.BtnA15.TabIndex = 181
        Me.PanA14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanA14.Location = New System.Drawing.Point(2, 351)
        Me.PanA14.Name = "PanA14"
        Me.PanA14.Size = New System.Drawing.Size(262, 2)
        Me.PanA14.TabIndex = 180
        Me.TxtA14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtA14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtA14.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtA14.Location = New System.Drawing.Point(24, 336)
        Me.TxtA14.Name = "TxtA14"
        Me.TxtA14.Size = New System.Drawing.Size(216, 13)
        Me.TxtA14.TabIndex = 178
        Me.TxtA14.Text = "14"
        Me.BtnA14.ImageIndex = 0
        Me.BtnA14.ImageList = Me.ImageList2
        Me.BtnA14.Location = New System.Drawing.Point(246, 332)
        Me.BtnA14.Name = "BtnA14"
        Me.BtnA14.Size = New System.Drawing.Size(18, 18)
        Me.BtnA14.TabIndex = 177
        Me.PanA13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanA13.Location = New System.Drawing.Point(2, 327)
        Me.PanA13.Name = "PanA13"
        Me.PanA13.Size = New System.Drawing.Size(262, 2)
        Me.PanA13.TabIndex = 176
        Me.TxtA13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtA13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtA13.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtA13.Location = New System.Drawing.Point(24, 312)
        Me.TxtA13.Name = "TxtA13"
        Me.TxtA13.Size = New System.Drawing.Size(216, 13)
        Me.TxtA13.TabIndex = 174
        Me.TxtA13.Text = "13"
        Me.BtnA13.ImageIndex = 0
        Me.BtnA13.ImageList = Me.ImageList2
        Me.BtnA13.Location = New System.Drawing.Point(246, 308)
        Me.BtnA13.Name = "BtnA13"
        Me.BtnA13.Size = New System.Drawing.Size(18, 18)
        Me.BtnA13.TabIndex = 173
        Me.PanA12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanA12.Location = New System.Drawing.Point(2, 304)
        Me.PanA12.Name = "PanA12"
        Me.PanA12.Size = New System.Drawing.Size(262, 2)
        Me.PanA12.TabIndex = 172
        Me.TxtA12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtA12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtA12.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtA12.Location = New System.Drawing.Point(24, 290)
        Me.TxtA12.Name = "TxtA12"
        Me.TxtA12.Size = New System.Drawing.Size(216, 13)
        Me.TxtA12.TabIndex = 170
        Me.TxtA12.Text = "12"
        Me.PanA18.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanA18.Location = New System.Drawing.Point(2, 447)
        Me.PanA18.Name = "PanA18"
        Me.PanA18.Size = New System.Drawing.Size(262, 2)
        Me.PanA18.TabIndex = 196
        Me.TxtA18.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtA18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtA18.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtA18.Location = New System.Drawing.Point(24, 432)
        Me.TxtA18.Name = "TxtA18"
        Me.TxtA18.Size = New System.Drawing.Size(216, 13)
        Me.TxtA18.TabIndex = 194
        Me.TxtA18.Text = "18"
        Me.PanA17.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanA17.Location = New System.Drawing.Point(2, 423)
        Me.PanA17.Name = "PanA17"
        Me.PanA17.Size = New System.Drawing.Size(262, 2)
        Me.PanA17.TabIndex = 192
        Me.BtnA18.ImageIndex = 0
        Me.BtnA18.ImageList = Me.ImageList2
        Me.BtnA18.Location = New System.Drawing.Point(246, 428)
        Me.BtnA18.Name = "BtnA18"
        Me.BtnA18.Size = New System.Drawing.Size(18, 18)
        Me.BtnA18.TabIndex = 193
        Me.StxB14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxB14.Location = New System.Drawing.Point(270, 333)
        Me.StxB14.Name = "StxB14"
        Me.StxB14.Size = New System.Drawing.Size(12, 13)
        Me.StxB14.TabIndex = 463
        Me.TxtA17.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtA17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtA17.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtA17.Location = New System.Drawing.Point(24, 408)
        Me.TxtA17.Name = "TxtA17"
        Me.TxtA17.Size = New System.Drawing.Size(216, 13)
        Me.TxtA17.TabIndex = 190
        Me.TxtA17.Text = "17"
        Me.BtnA17.ImageIndex = 0
        Me.BtnA17.ImageList = Me.ImageList2
        Me.BtnA17.Location = New System.Drawing.Point(246, 404)
        Me.BtnA17.Name = "BtnA17"
        Me.BtnA17.Size = New System.Drawing.Size(18, 18)
        Me.BtnA17.TabIndex = 189
        Me.PanA16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanA16.Location = New System.Drawing.Point(2, 399)
        Me.PanA16.Name = "PanA16"
        Me.PanA16.Size = New System.Drawing.Size(262, 2)
        Me.PanA16.TabIndex = 188
        Me.TxtA16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtA16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtA16.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtA16.Location = New System.Drawing.Point(24, 384)
        Me.TxtA16.Name = "TxtA16"
        Me.TxtA16.Size = New System.Drawing.Size(216, 13)
        Me.TxtA16.TabIndex = 186
        Me.TxtA16.Text = "16"
        Me.BtnA16.ImageIndex = 0
        Me.BtnA16.ImageList = Me.ImageList2
        Me.BtnA16.Location = New System.Drawing.Point(246, 380)
        Me.BtnA16.Name = "BtnA16"
        Me.BtnA16.Size = New System.Drawing.Size(18, 18)
        Me.BtnA16.TabIndex = 185
        Me.PanA15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanA15.Location = New System.Drawing.Point(2, 375)
        Me.PanA15.Name = "PanA15"
        Me.PanA15.Size = New System.Drawing.Size(262, 2)
        Me.PanA15.TabIndex = 184
        Me.BtnA12.ImageIndex = 0
        Me.BtnA12.ImageList = Me.ImageList2
        Me.BtnA12.Location = New System.Drawing.Point(246, 286)
        Me.BtnA12.Name = "BtnA12"
        Me.BtnA12.Size = New System.Drawing.Size(18, 18)
        Me.BtnA12.TabIndex = 169
        Me.PanA11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanA11.Location = New System.Drawing.Point(2, 279)
        Me.PanA11.Name = "PanA11"
        Me.PanA11.Size = New System.Drawing.Size(262, 2)
        Me.PanA11.TabIndex = 168
        Me.TxtA11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtA11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtA11.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtA11.Location = New System.Drawing.Point(24, 264)
        Me.TxtA11.Name = "TxtA11"
        Me.TxtA11.Size = New System.Drawing.Size(216, 13)
        Me.TxtA11.TabIndex = 166
        Me.TxtA11.Text = "11"
        Me.BtnA11.ImageIndex = 0
        Me.BtnA11.ImageList = Me.ImageList2
        Me.BtnA11.Location = New System.Drawing.Point(246, 260)
        Me.BtnA11.Name = "BtnA11"
        Me.BtnA11.Size = New System.Drawing.Size(18, 18)
        Me.BtnA11.TabIndex = 165
        Me.PanA10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanA10.Location = New System.Drawing.Point(2, 255)
        Me.PanA10.Name = "PanA10"
        Me.PanA10.Size = New System.Drawing.Size(262, 2)
        Me.PanA10.TabIndex = 164
        Me.TxtA10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtA10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtA10.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtA10.Location = New System.Drawing.Point(24, 240)
        Me.TxtA10.Name = "TxtA10"
        Me.TxtA10.Size = New System.Drawing.Size(216, 13)
        Me.TxtA10.TabIndex = 162
        Me.TxtA10.Text = "10"
        Me.BtnA10.ImageIndex = 0
        Me.BtnA10.ImageList = Me.ImageList2
        Me.BtnA10.Location = New System.Drawing.Point(246, 236)
        Me.BtnA10.Name = "BtnA10"
        Me.BtnA10.Size = New System.Drawing.Size(18, 18)
        Me.BtnA10.TabIndex = 161
        Me.PanA9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanA9.Location = New System.Drawing.Point(2, 231)
        Me.PanA9.Name = "PanA9"
        Me.PanA9.Size = New System.Drawing.Size(262, 2)
        Me.PanA9.TabIndex = 160
        Me.TxtA9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtA9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtA9.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtA9.Location = New System.Drawing.Point(24, 216)
        Me.TxtA9.Name = "TxtA9"
        Me.TxtA9.Size = New System.Drawing.Size(216, 13)
        Me.TxtA9.TabIndex = 158
        Me.TxtA9.Text = "9"
        Me.BtnA9.ImageIndex = 0
        Me.BtnA9.ImageList = Me.ImageList2
        Me.BtnA9.Location = New System.Drawing.Point(246, 212)
        Me.BtnA9.Name = "BtnA9"
        Me.BtnA9.Size = New System.Drawing.Size(18, 18)
        Me.BtnA9.TabIndex = 157
        Me.PanA8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanA8.Location = New System.Drawing.Point(2, 207)
        Me.PanA8.Name = "PanA8"
        Me.PanA8.Size = New System.Drawing.Size(262, 2)
        Me.PanA8.TabIndex = 156
        Me.TxtA8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtA8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtA8.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtA8.Location = New System.Drawing.Point(24, 192)
        Me.TxtA8.Name = "TxtA8"
        Me.TxtA8.Size = New System.Drawing.Size(216, 13)
        Me.TxtA8.TabIndex = 154
        Me.TxtA8.Text = "8"
        Me.BtnA8.ImageIndex = 0
        Me.BtnA8.ImageList = Me.ImageList2
        Me.BtnA8.Location = New System.Drawing.Point(246, 188)
        Me.BtnA8.Name = "BtnA8"
        Me.BtnA8.Size = New System.Drawing.Size(18, 18)
        Me.BtnA8.TabIndex = 153
        Me.PanA7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanA7.Location = New System.Drawing.Point(2, 183)
        Me.PanA7.Name = "PanA7"
        Me.PanA7.Size = New System.Drawing.Size(262, 2)
        Me.PanA7.TabIndex = 152
        Me.TxtA7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtA7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtA7.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtA7.Location = New System.Drawing.Point(24, 168)
        Me.TxtA7.Name = "TxtA7"
        Me.TxtA7.Size = New System.Drawing.Size(216, 13)
        Me.TxtA7.TabIndex = 150
        Me.TxtA7.Text = "7"
        Me.BtnA7.ImageIndex = 0
        Me.BtnA7.ImageList = Me.ImageList2
        Me.BtnA7.Location = New System.Drawing.Point(246, 168)
        Me.BtnA7.Name = "BtnA7"
        Me.BtnA7.Size = New System.Drawing.Size(18, 18)
        Me.BtnA7.TabIndex = 149
        Me.PanA6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanA6.Location = New System.Drawing.Point(2, 159)
        Me.PanA6.Name = "PanA6"
        Me.PanA6.Size = New System.Drawing.Size(262, 2)
        Me.PanA6.TabIndex = 148
        Me.TxtA6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtA6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtA6.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtA6.Location = New System.Drawing.Point(24, 144)
        Me.TxtA6.Name = "TxtA6"
        Me.TxtA6.Size = New System.Drawing.Size(216, 13)
        Me.TxtA6.TabIndex = 146
        Me.TxtA6.Text = "6"
        Me.BtnA6.ImageIndex = 0
        Me.BtnA6.ImageList = Me.ImageList2
        Me.BtnA6.Location = New System.Drawing.Point(246, 140)
        Me.BtnA6.Name = "BtnA6"
        Me.BtnA6.Size = New System.Drawing.Size(18, 18)
        Me.BtnA6.TabIndex = 145
        Me.PanA5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanA5.Location = New System.Drawing.Point(2, 135)
        Me.PanA5.Name = "PanA5"
        Me.PanA5.Size = New System.Drawing.Size(262, 2)
        Me.PanA5.TabIndex = 144
        Me.TxtA5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtA5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtA5.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtA5.Location = New System.Drawing.Point(24, 120)
        Me.TxtA5.Name = "TxtA5"
        Me.TxtA5.Size = New System.Drawing.Size(216, 13)
        Me.TxtA5.TabIndex = 142
        Me.TxtA5.Text = "5"
        Me.BtnA5.ImageIndex = 0
        Me.BtnA5.ImageList = Me.ImageList2
        Me.BtnA5.Location = New System.Drawing.Point(246, 116)
        Me.BtnA5.Name = "BtnA5"
        Me.BtnA5.Size = New System.Drawing.Size(18, 18)
        Me.BtnA5.TabIndex = 141
        Me.Btn_movetask.Enabled = False
        Me.Btn_movetask.ImageIndex = 2
        Me.Btn_movetask.ImageList = Me.ImageList1
        Me.Btn_movetask.Location = New System.Drawing.Point(0, 0)
        Me.Btn_movetask.Name = "Btn_movetask"
        Me.Btn_movetask.Size = New System.Drawing.Size(18, 18)
        Me.Btn_movetask.TabIndex = 6
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.PanelT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.PanelT.Controls.Add(Me.Panel3)
        Me.PanelT.Controls.Add(Me.Panel2)
        Me.PanelT.Controls.Add(Me.Panel1)
        Me.PanelT.Controls.Add(Me.DateTimePicker1)
        Me.PanelT.Controls.Add(Me.ldate)
        Me.PanelT.Location = New System.Drawing.Point(6, 6)
        Me.PanelT.Name = "PanelT"
        Me.PanelT.Size = New System.Drawing.Size(696, 48)
        Me.PanelT.TabIndex = 39
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Panel3.Location = New System.Drawing.Point(120, 18)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(16, 14)
        Me.Panel3.TabIndex = 137
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.cmb_correspond)
        Me.Panel2.Location = New System.Drawing.Point(136, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(128, 36)
        Me.Panel2.TabIndex = 136
        Me.Label2.Location = New System.Drawing.Point(8, -2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 16)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "corresponding date "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmb_correspond.Location = New System.Drawing.Point(8, 12)
        Me.cmb_correspond.Name = "cmb_correspond"
        Me.cmb_correspond.Size = New System.Drawing.Size(112, 21)
        Me.cmb_correspond.TabIndex = 15
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Chckmonth)
        Me.Panel1.Controls.Add(Me.Chckyear)
        Me.Panel1.Controls.Add(Me.lyear)
        Me.Panel1.Controls.Add(Me.lmonth)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(114, 36)
        Me.Panel1.TabIndex = 135
        Me.Chckmonth.Location = New System.Drawing.Point(88, 18)
        Me.Chckmonth.Name = "Chckmonth"
        Me.Chckmonth.Size = New System.Drawing.Size(16, 16)
        Me.Chckmonth.TabIndex = 488
        Me.Chckyear.Location = New System.Drawing.Point(88, 2)
        Me.Chckyear.Name = "Chckyear"
        Me.Chckyear.Size = New System.Drawing.Size(16, 16)
        Me.Chckyear.TabIndex = 487
        Me.lyear.Location = New System.Drawing.Point(2, 0)
        Me.lyear.Name = "lyear"
        Me.lyear.Size = New System.Drawing.Size(74, 16)
        Me.lyear.TabIndex = 18
        Me.lyear.Text = "current year"
        Me.lyear.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lmonth.Location = New System.Drawing.Point(2, 16)
        Me.lmonth.Name = "lmonth"
        Me.lmonth.Size = New System.Drawing.Size(74, 18)
        Me.lmonth.TabIndex = 16
        Me.lmonth.Text = "current month  "
        Me.lmonth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DateTimePicker1.CustomFormat = "M/d/yyyy"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(544, 14)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(112, 20)
        Me.DateTimePicker1.TabIndex = 134
        Me.ldate.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ldate.Location = New System.Drawing.Point(468, 14)
        Me.ldate.Name = "ldate"
        Me.ldate.Size = New System.Drawing.Size(72, 16)
        Me.ldate.TabIndex = 133
        Me.ldate.Text = "calendar :"
        Me.ldate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.txid24.BackColor = System.Drawing.SystemColors.Window
        Me.txid24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txid24.ForeColor = System.Drawing.SystemColors.Window
        Me.txid24.Location = New System.Drawing.Point(280, 574)
        Me.txid24.Name = "txid24"
        Me.txid24.Size = New System.Drawing.Size(8, 13)
        Me.txid24.TabIndex = 522
        Me.txid24.Visible = False
        Me.txid23.BackColor = System.Drawing.SystemColors.Window
        Me.txid23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txid23.ForeColor = System.Drawing.SystemColors.Window
        Me.txid23.Location = New System.Drawing.Point(280, 550)
        Me.txid23.Name = "txid23"
        Me.txid23.Size = New System.Drawing.Size(8, 13)
        Me.txid23.TabIndex = 521
        Me.txid23.Visible = False
        Me.PBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.PBox1.Image = CType(resources.GetObject("PBox1.Image"), System.Drawing.Image)
        Me.PBox1.Location = New System.Drawing.Point(326, 0)
        Me.PBox1.Name = "PBox1"
        Me.PBox1.Size = New System.Drawing.Size(51, 404)
        Me.PBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBox1.TabIndex = 2
        Me.PBox1.TabStop = False
        Me.PanelA1.BackColor = System.Drawing.SystemColors.Window
        Me.PanelA1.Controls.Add(Me.Panel5)
        Me.PanelA1.Controls.Add(Me.list_chkappoint)
        Me.PanelA1.Controls.Add(Me.list_chktask)
        Me.PanelA1.Controls.Add(Me.ltask)
        Me.PanelA1.Controls.Add(Me.Btn_newtask)
        Me.PanelA1.Controls.Add(Me.ltodolist)
        Me.PanelA1.Controls.Add(Me.PanelB1)
        Me.PanelA1.Location = New System.Drawing.Point(0, 0)
        Me.PanelA1.Name = "PanelA1"
        Me.PanelA1.Size = New System.Drawing.Size(320, 712)
        Me.PanelA1.TabIndex = 1
        Me.Panel5.BackColor = System.Drawing.SystemColors.GrayText
        Me.Panel5.Controls.Add(Me.Btn_deltask)
        Me.Panel5.Controls.Add(Me.Btn_movetask)
        Me.Panel5.Location = New System.Drawing.Point(264, 48)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(42, 19)
        Me.Panel5.TabIndex = 17
        Me.Btn_deltask.Enabled = False
        Me.Btn_deltask.ImageIndex = 1
        Me.Btn_deltask.ImageList = Me.ImageList1
        Me.Btn_deltask.Location = New System.Drawing.Point(24, 0)
        Me.Btn_deltask.Name = "Btn_deltask"
        Me.Btn_deltask.Size = New System.Drawing.Size(18, 18)
        Me.Btn_deltask.TabIndex = 7
        Me.list_chkappoint.Location = New System.Drawing.Point(80, 40)
        Me.list_chkappoint.Name = "list_chkappoint"
        Me.list_chkappoint.Size = New System.Drawing.Size(56, 17)
        Me.list_chkappoint.TabIndex = 16
        Me.list_chkappoint.Visible = False
        Me.list_chktask.Location = New System.Drawing.Point(8, 40)
        Me.list_chktask.Name = "list_chktask"
        Me.list_chktask.Size = New System.Drawing.Size(64, 17)
        Me.list_chktask.TabIndex = 15
        Me.list_chktask.Visible = False
        Me.ltask.Font = New System.Drawing.Font("Times New Roman", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ltask.ForeColor = System.Drawing.Color.Brown
        Me.ltask.Location = New System.Drawing.Point(128, 48)
        Me.ltask.Name = "ltask"
        Me.ltask.Size = New System.Drawing.Size(104, 16)
        Me.ltask.TabIndex = 14
        Me.ltask.Text = "task"
        Me.ltask.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_newtask.AccessibleDescription = ""
        Me.Btn_newtask.AccessibleName = ""
        Me.Btn_newtask.ImageIndex = 0
        Me.Btn_newtask.ImageList = Me.ImageList1
        Me.Btn_newtask.Location = New System.Drawing.Point(240, 48)
        Me.Btn_newtask.Name = "Btn_newtask"
        Me.Btn_newtask.Size = New System.Drawing.Size(18, 18)
        Me.Btn_newtask.TabIndex = 6
        Me.ltodolist.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ltodolist.Location = New System.Drawing.Point(40, 16)
        Me.ltodolist.Name = "ltodolist"
        Me.ltodolist.Size = New System.Drawing.Size(120, 16)
        Me.ltodolist.TabIndex = 2
        Me.ltodolist.Text = "To Do List ..."
        Me.PanelB1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.PanelB1.Controls.Add(Me.PicA_empty)
        Me.PanelB1.Controls.Add(Me.ChkA20)
        Me.PanelB1.Controls.Add(Me.ChkA24)
        Me.PanelB1.Controls.Add(Me.ChkA23)
        Me.PanelB1.Controls.Add(Me.ChkA22)
        Me.PanelB1.Controls.Add(Me.ChkA21)
        Me.PanelB1.Controls.Add(Me.ChkA10)
        Me.PanelB1.Controls.Add(Me.ChkA19)
        Me.PanelB1.Controls.Add(Me.ChkA18)
        Me.PanelB1.Controls.Add(Me.ChkA17)
        Me.PanelB1.Controls.Add(Me.ChkA16)
        Me.PanelB1.Controls.Add(Me.ChkA15)
        Me.PanelB1.Controls.Add(Me.ChkA14)
        Me.PanelB1.Controls.Add(Me.ChkA13)
        Me.PanelB1.Controls.Add(Me.ChkA12)
        Me.PanelB1.Controls.Add(Me.ChkA11)
        Me.PanelB1.Controls.Add(Me.ChkA9)
        Me.PanelB1.Controls.Add(Me.ChkA8)
        Me.PanelB1.Controls.Add(Me.ChkA7)
        Me.PanelB1.Controls.Add(Me.ChkA6)
        Me.PanelB1.Controls.Add(Me.ChkA5)
        Me.PanelB1.Controls.Add(Me.ChkA4)
        Me.PanelB1.Controls.Add(Me.ChkA3)
        Me.PanelB1.Controls.Add(Me.ChkA2)
        Me.PanelB1.Controls.Add(Me.ChkA1)
        Me.PanelB1.Controls.Add(Me.StxA24)
        Me.PanelB1.Controls.Add(Me.StxA23)
        Me.PanelB1.Controls.Add(Me.StxA22)
        Me.PanelB1.Controls.Add(Me.StxA21)
        Me.PanelB1.Controls.Add(Me.StxA20)
        Me.PanelB1.Controls.Add(Me.StxA19)
        Me.PanelB1.Controls.Add(Me.StxA18)
        Me.PanelB1.Controls.Add(Me.StxA17)
        Me.PanelB1.Controls.Add(Me.StxA16)
        Me.PanelB1.Controls.Add(Me.StxA15)
        Me.PanelB1.Controls.Add(Me.StxA14)
        Me.PanelB1.Controls.Add(Me.StxA13)
        Me.PanelB1.Controls.Add(Me.StxA12)
        Me.PanelB1.Controls.Add(Me.StxA11)
        Me.PanelB1.Controls.Add(Me.StxA10)
        Me.PanelB1.Controls.Add(Me.StxA9)
        Me.PanelB1.Controls.Add(Me.StxA8)
        Me.PanelB1.Controls.Add(Me.StxA7)
        Me.PanelB1.Controls.Add(Me.StxA6)
        Me.PanelB1.Controls.Add(Me.StxA5)
        Me.PanelB1.Controls.Add(Me.StxA4)
        Me.PanelB1.Controls.Add(Me.StxA3)
        Me.PanelB1.Controls.Add(Me.StxA2)
        Me.PanelB1.Controls.Add(Me.StxA1)
        Me.PanelB1.Controls.Add(Me.ChkAAll)
        Me.PanelB1.Controls.Add(Me.PicA24)
        Me.PanelB1.Controls.Add(Me.PTxA24)
        Me.PanelB1.Controls.Add(Me.PicA23)
        Me.PanelB1.Controls.Add(Me.PTxA23)
        Me.PanelB1.Controls.Add(Me.PicA22)
        Me.PanelB1.Controls.Add(Me.PTxA22)
        Me.PanelB1.Controls.Add(Me.PicA21)
        Me.PanelB1.Controls.Add(Me.PTxA21)
        Me.PanelB1.Controls.Add(Me.PicA20)
        Me.PanelB1.Controls.Add(Me.PTxA20)
        Me.PanelB1.Controls.Add(Me.PicA19)
        Me.PanelB1.Controls.Add(Me.PTxA19)
        Me.PanelB1.Controls.Add(Me.PicA18)
        Me.PanelB1.Controls.Add(Me.PTxA18)
        Me.PanelB1.Controls.Add(Me.PicA17)
        Me.PanelB1.Controls.Add(Me.PTxA17)
        Me.PanelB1.Controls.Add(Me.PicA16)
        Me.PanelB1.Controls.Add(Me.PTxA16)
        Me.PanelB1.Controls.Add(Me.PicA15)
        Me.PanelB1.Controls.Add(Me.PTxA15)
        Me.PanelB1.Controls.Add(Me.PicA14)
        Me.PanelB1.Controls.Add(Me.PTxA14)
        Me.PanelB1.Controls.Add(Me.PicA13)
        Me.PanelB1.Controls.Add(Me.PTxA13)
        Me.PanelB1.Controls.Add(Me.PicA12)
        Me.PanelB1.Controls.Add(Me.PTxA12)
        Me.PanelB1.Controls.Add(Me.PicA11)
        Me.PanelB1.Controls.Add(Me.PTxA11)
        Me.PanelB1.Controls.Add(Me.PicA10)
        Me.PanelB1.Controls.Add(Me.PTxA10)
        Me.PanelB1.Controls.Add(Me.PicA9)
        Me.PanelB1.Controls.Add(Me.PTxA9)
        Me.PanelB1.Controls.Add(Me.PicA8)
        Me.PanelB1.Controls.Add(Me.PTxA8)
        Me.PanelB1.Controls.Add(Me.PicA7)
        Me.PanelB1.Controls.Add(Me.PTxA7)
        Me.PanelB1.Controls.Add(Me.PicA6)
        Me.PanelB1.Controls.Add(Me.PTxA6)
        Me.PanelB1.Controls.Add(Me.PicA5)
        Me.PanelB1.Controls.Add(Me.PTxA5)
        Me.PanelB1.Controls.Add(Me.PicA4)
        Me.PanelB1.Controls.Add(Me.PTxA4)
        Me.PanelB1.Controls.Add(Me.PicA3)
        Me.PanelB1.Controls.Add(Me.PTxA3)
        Me.PanelB1.Controls.Add(Me.PicA2)
        Me.PanelB1.Controls.Add(Me.PTxA2)
        Me.PanelB1.Controls.Add(Me.PicA1)
        Me.PanelB1.Controls.Add(Me.PTxA1)
        Me.PanelB1.Controls.Add(Me.PanA24)
        Me.PanelB1.Controls.Add(Me.TxtA24)
        Me.PanelB1.Controls.Add(Me.BtnA24)
        Me.PanelB1.Controls.Add(Me.PanA23)
        Me.PanelB1.Controls.Add(Me.TxtA23)
        Me.PanelB1.Controls.Add(Me.BtnA23)
        Me.PanelB1.Controls.Add(Me.PanA22)
        Me.PanelB1.Controls.Add(Me.TxtA22)
        Me.PanelB1.Controls.Add(Me.BtnA22)
        Me.PanelB1.Controls.Add(Me.PanA21)
        Me.PanelB1.Controls.Add(Me.TxtA21)
        Me.PanelB1.Controls.Add(Me.BtnA21)
        Me.PanelB1.Controls.Add(Me.PanA20)
        Me.PanelB1.Controls.Add(Me.TxtA20)
        Me.PanelB1.Controls.Add(Me.BtnA20)
        Me.PanelB1.Controls.Add(Me.PanA19)
        Me.PanelB1.Controls.Add(Me.TxtA19)
        Me.PanelB1.Controls.Add(Me.BtnA19)
        Me.PanelB1.Controls.Add(Me.PanA18)
        Me.PanelB1.Controls.Add(Me.TxtA18)
        Me.PanelB1.Controls.Add(Me.BtnA18)
        Me.PanelB1.Controls.Add(Me.PanA17)
        Me.PanelB1.Controls.Add(Me.TxtA17)
        Me.PanelB1.Controls.Add(Me.BtnA17)
        Me.PanelB1.Controls.Add(Me.PanA16)
        Me.PanelB1.Controls.Add(Me.TxtA16)
        Me.PanelB1.Controls.Add(Me.BtnA16)
        Me.PanelB1.Controls.Add(Me.PanA15)
        Me.PanelB1.Controls.Add(Me.TxtA15)
        Me.PanelB1.Controls.Add(Me.BtnA15)
        Me.PanelB1.Controls.Add(Me.PanA14)
        Me.PanelB1.Controls.Add(Me.TxtA14)
        Me.PanelB1.Controls.Add(Me.BtnA14)
        Me.PanelB1.Controls.Add(Me.PanA13)
        Me.PanelB1.Controls.Add(Me.TxtA13)
        Me.PanelB1.Controls.Add(Me.BtnA13)
        Me.PanelB1.Controls.Add(Me.PanA12)
        Me.PanelB1.Controls.Add(Me.TxtA12)
        Me.PanelB1.Controls.Add(Me.BtnA12)
        Me.PanelB1.Controls.Add(Me.PanA11)
        Me.PanelB1.Controls.Add(Me.TxtA11)
        Me.PanelB1.Controls.Add(Me.BtnA11)
        Me.PanelB1.Controls.Add(Me.PanA10)
        Me.PanelB1.Controls.Add(Me.TxtA10)
        Me.PanelB1.Controls.Add(Me.BtnA10)
        Me.PanelB1.Controls.Add(Me.PanA9)
        Me.PanelB1.Controls.Add(Me.TxtA9)
        Me.PanelB1.Controls.Add(Me.BtnA9)
        Me.PanelB1.Controls.Add(Me.PanA8)
        Me.PanelB1.Controls.Add(Me.TxtA8)
        Me.PanelB1.Controls.Add(Me.BtnA8)
        Me.PanelB1.Controls.Add(Me.PanA7)
        Me.PanelB1.Controls.Add(Me.TxtA7)
        Me.PanelB1.Controls.Add(Me.BtnA7)
        Me.PanelB1.Controls.Add(Me.PanA6)
        Me.PanelB1.Controls.Add(Me.TxtA6)
        Me.PanelB1.Controls.Add(Me.BtnA6)
        Me.PanelB1.Controls.Add(Me.PanA5)
        Me.PanelB1.Controls.Add(Me.TxtA5)
        Me.PanelB1.Controls.Add(Me.BtnA5)
        Me.PanelB1.Controls.Add(Me.PanA4)
        Me.PanelB1.Controls.Add(Me.TxtA4)
        Me.PanelB1.Controls.Add(Me.BtnA4)
        Me.PanelB1.Controls.Add(Me.PanA3)
        Me.PanelB1.Controls.Add(Me.TxtA3)
        Me.PanelB1.Controls.Add(Me.BtnA3)
        Me.PanelB1.Controls.Add(Me.PanA2)
        Me.PanelB1.Controls.Add(Me.TxtA2)
        Me.PanelB1.Controls.Add(Me.BtnA2)
        Me.PanelB1.Controls.Add(Me.PanA1)
        Me.PanelB1.Controls.Add(Me.TxtA1)
        Me.PanelB1.Controls.Add(Me.BtnA1)
        Me.PanelB1.Controls.Add(Me.PictureBoxA1)
        Me.PanelB1.Controls.Add(Me.VScrollBarA1)
        Me.PanelB1.Location = New System.Drawing.Point(8, 72)
        Me.PanelB1.Name = "PanelB1"
        Me.PanelB1.Size = New System.Drawing.Size(304, 612)
        Me.PanelB1.TabIndex = 1
        Me.PanA4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanA4.Location = New System.Drawing.Point(2, 111)
        Me.PanA4.Name = "PanA4"
        Me.PanA4.Size = New System.Drawing.Size(262, 2)
        Me.PanA4.TabIndex = 140
        Me.TxtA4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtA4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtA4.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtA4.Location = New System.Drawing.Point(24, 96)
        Me.TxtA4.Name = "TxtA4"
        Me.TxtA4.Size = New System.Drawing.Size(216, 13)
        Me.TxtA4.TabIndex = 138
        Me.TxtA4.Text = "4"
        Me.BtnA4.ImageIndex = 0
        Me.BtnA4.ImageList = Me.ImageList2
        Me.BtnA4.Location = New System.Drawing.Point(246, 96)
        Me.BtnA4.Name = "BtnA4"
        Me.BtnA4.Size = New System.Drawing.Size(18, 18)
        Me.BtnA4.TabIndex = 137
        Me.PanA3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanA3.Location = New System.Drawing.Point(2, 87)
        Me.PanA3.Name = "PanA3"
        Me.PanA3.Size = New System.Drawing.Size(262, 2)
        Me.PanA3.TabIndex = 136
        Me.TxtA3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtA3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtA3.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtA3.Location = New System.Drawing.Point(24, 72)
        Me.TxtA3.Name = "TxtA3"
        Me.TxtA3.Size = New System.Drawing.Size(216, 13)
        Me.TxtA3.TabIndex = 134
        Me.TxtA3.Text = "3"
        Me.BtnA3.ImageIndex = 0
        Me.BtnA3.ImageList = Me.ImageList2
        Me.BtnA3.Location = New System.Drawing.Point(246, 70)
        Me.BtnA3.Name = "BtnA3"
        Me.BtnA3.Size = New System.Drawing.Size(18, 18)
        Me.BtnA3.TabIndex = 133
        Me.PanA2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanA2.Location = New System.Drawing.Point(2, 63)
        Me.PanA2.Name = "PanA2"
        Me.PanA2.Size = New System.Drawing.Size(262, 2)
        Me.PanA2.TabIndex = 132
        Me.TxtA2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtA2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtA2.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtA2.Location = New System.Drawing.Point(24, 48)
        Me.TxtA2.Name = "TxtA2"
        Me.TxtA2.Size = New System.Drawing.Size(216, 13)
        Me.TxtA2.TabIndex = 130
        Me.TxtA2.Text = "2"
        Me.BtnA2.ImageIndex = 0
        Me.BtnA2.ImageList = Me.ImageList2
        Me.BtnA2.Location = New System.Drawing.Point(246, 44)
        Me.BtnA2.Name = "BtnA2"
        Me.BtnA2.Size = New System.Drawing.Size(18, 18)
        Me.BtnA2.TabIndex = 129
        Me.PanA1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanA1.Location = New System.Drawing.Point(2, 40)
        Me.PanA1.Name = "PanA1"
        Me.PanA1.Size = New System.Drawing.Size(262, 2)
        Me.PanA1.TabIndex = 128
        Me.TxtA1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtA1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtA1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtA1.Location = New System.Drawing.Point(24, 24)
        Me.TxtA1.Name = "TxtA1"
        Me.TxtA1.Size = New System.Drawing.Size(216, 13)
        Me.TxtA1.TabIndex = 126
        Me.TxtA1.Text = "1"
        Me.BtnA1.ImageIndex = 0
        Me.BtnA1.ImageList = Me.ImageList2
        Me.BtnA1.Location = New System.Drawing.Point(246, 20)
        Me.BtnA1.Name = "BtnA1"
        Me.BtnA1.Size = New System.Drawing.Size(18, 18)
        Me.BtnA1.TabIndex = 125
        Me.PictureBoxA1.Image = CType(resources.GetObject("PictureBoxA1.Image"), System.Drawing.Image)
        Me.PictureBoxA1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxA1.Name = "PictureBoxA1"
        Me.PictureBoxA1.Size = New System.Drawing.Size(264, 16)
        Me.PictureBoxA1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxA1.TabIndex = 12
        Me.PictureBoxA1.TabStop = False
        Me.VScrollBarA1.Location = New System.Drawing.Point(288, 0)
        Me.VScrollBarA1.Name = "VScrollBarA1"
        Me.VScrollBarA1.Size = New System.Drawing.Size(16, 304)
        Me.VScrollBarA1.TabIndex = 11
        Me.PanelA.BackColor = System.Drawing.SystemColors.Window
        Me.PanelA.Controls.Add(Me.PBox1)
        Me.PanelA.Controls.Add(Me.PanelA1)
        Me.PanelA.Controls.Add(Me.PanelA2)
        Me.PanelA.Location = New System.Drawing.Point(6, 62)
        Me.PanelA.Name = "PanelA"
        Me.PanelA.Size = New System.Drawing.Size(696, 404)
        Me.PanelA.TabIndex = 40
        Me.PanelA2.BackColor = System.Drawing.SystemColors.Window
        Me.PanelA2.Controls.Add(Me.btn_ok)
        Me.PanelA2.Controls.Add(Me.lappoint)
        Me.PanelA2.Controls.Add(Me.Btn_delappoint)
        Me.PanelA2.Controls.Add(Me.Btn_newappoint)
        Me.PanelA2.Controls.Add(Me.ltoday)
        Me.PanelA2.Controls.Add(Me.PanelB2)
        Me.PanelA2.Location = New System.Drawing.Point(376, 0)
        Me.PanelA2.Name = "PanelA2"
        Me.PanelA2.Size = New System.Drawing.Size(320, 704)
        Me.PanelA2.TabIndex = 0
        Me.btn_ok.BackgroundImage = CType(resources.GetObject("btn_ok.BackgroundImage"), System.Drawing.Image)
        Me.btn_ok.Location = New System.Drawing.Point(248, 8)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(65, 24)
        Me.btn_ok.TabIndex = 524
        Me.lappoint.Font = New System.Drawing.Font("Times New Roman", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lappoint.ForeColor = System.Drawing.Color.Brown
        Me.lappoint.Location = New System.Drawing.Point(80, 48)
        Me.lappoint.Name = "lappoint"
        Me.lappoint.Size = New System.Drawing.Size(160, 16)
        Me.lappoint.TabIndex = 6
        Me.lappoint.Text = "appointment"
        Me.lappoint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    End Sub
End Class
