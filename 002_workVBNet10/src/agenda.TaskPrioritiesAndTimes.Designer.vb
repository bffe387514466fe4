Partial Class agenda
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(agenda))
        '
        'ChkAAll
        '
        Me.ChkAAll.Location = New System.Drawing.Point(264, 0)
        Me.ChkAAll.Name = "ChkAAll"
        Me.ChkAAll.Size = New System.Drawing.Size(24, 16)
        Me.ChkAAll.TabIndex = 367
        Me.ChkAAll.UseVisualStyleBackColor = False
        '
        'PanB17
        '
        Me.PanB17.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanB17.Location = New System.Drawing.Point(2, 424)
        Me.PanB17.Name = "PanB17"
        Me.PanB17.Size = New System.Drawing.Size(262, 2)
        Me.PanB17.TabIndex = 295
        '
        'TxtB17
        '
        Me.TxtB17.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtB17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtB17.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtB17.Location = New System.Drawing.Point(56, 408)
        Me.TxtB17.Name = "TxtB17"
        Me.TxtB17.Size = New System.Drawing.Size(184, 13)
        Me.TxtB17.TabIndex = 294
        Me.TxtB17.Text = "17"
        '
        'BtnB17
        '
        Me.BtnB17.ImageIndex = 0
        Me.BtnB17.ImageList = Me.ImageList2
        Me.BtnB17.Location = New System.Drawing.Point(246, 404)
        Me.BtnB17.Name = "BtnB17"
        Me.BtnB17.Size = New System.Drawing.Size(18, 18)
        Me.BtnB17.TabIndex = 293
        '
        'PanB16
        '
        Me.PanB16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanB16.Location = New System.Drawing.Point(2, 400)
        Me.PanB16.Name = "PanB16"
        Me.PanB16.Size = New System.Drawing.Size(262, 2)
        Me.PanB16.TabIndex = 292
        '
        'TxtB16
        '
        Me.TxtB16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtB16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtB16.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtB16.Location = New System.Drawing.Point(56, 384)
        Me.TxtB16.Name = "TxtB16"
        Me.TxtB16.Size = New System.Drawing.Size(184, 13)
        Me.TxtB16.TabIndex = 291
        Me.TxtB16.Text = "16"
        '
        'PicA24
        '
        Me.PicA24.Image = CType(resources.GetObject("PicA24.Image"), System.Drawing.Image)
        Me.PicA24.Location = New System.Drawing.Point(2, 576)
        Me.PicA24.Name = "PicA24"
        Me.PicA24.Size = New System.Drawing.Size(15, 17)
        Me.PicA24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA24.TabIndex = 268
        Me.PicA24.TabStop = False
        '
        'PTxA24
        '
        Me.PTxA24.BackColor = System.Drawing.Color.White
        Me.PTxA24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PTxA24.ForeColor = System.Drawing.SystemColors.Window
        Me.PTxA24.Location = New System.Drawing.Point(2, 576)
        Me.PTxA24.Name = "PTxA24"
        Me.PTxA24.Size = New System.Drawing.Size(8, 13)
        Me.PTxA24.TabIndex = 267
        '
        'PicA23
        '
        Me.PicA23.Image = CType(resources.GetObject("PicA23.Image"), System.Drawing.Image)
        Me.PicA23.Location = New System.Drawing.Point(2, 552)
        Me.PicA23.Name = "PicA23"
        Me.PicA23.Size = New System.Drawing.Size(15, 17)
        Me.PicA23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA23.TabIndex = 266
        Me.PicA23.TabStop = False
        '
        'PTxA23
        '
        Me.PTxA23.BackColor = System.Drawing.Color.White
        Me.PTxA23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PTxA23.ForeColor = System.Drawing.SystemColors.Window
        Me.PTxA23.Location = New System.Drawing.Point(2, 552)
        Me.PTxA23.Name = "PTxA23"
        Me.PTxA23.Size = New System.Drawing.Size(8, 13)
        Me.PTxA23.TabIndex = 265
        '
        'PicA22
        '
        Me.PicA22.Image = CType(resources.GetObject("PicA22.Image"), System.Drawing.Image)
        Me.PicA22.Location = New System.Drawing.Point(2, 528)
        Me.PicA22.Name = "PicA22"
        Me.PicA22.Size = New System.Drawing.Size(15, 17)
        Me.PicA22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA22.TabIndex = 264
        Me.PicA22.TabStop = False
        '
        'TxtC2
        '
        Me.TxtC2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtC2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC2.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC2.Location = New System.Drawing.Point(2, 48)
        Me.TxtC2.Name = "TxtC2"
        Me.TxtC2.Size = New System.Drawing.Size(48, 13)
        Me.TxtC2.TabIndex = 323
        '
        'PTxA22
        '
        Me.PTxA22.BackColor = System.Drawing.Color.White
        Me.PTxA22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PTxA22.ForeColor = System.Drawing.SystemColors.Window
        Me.PTxA22.Location = New System.Drawing.Point(2, 528)
        Me.PTxA22.Name = "PTxA22"
        Me.PTxA22.Size = New System.Drawing.Size(8, 13)
        Me.PTxA22.TabIndex = 263
        '
        'PicA21
        '
        Me.PicA21.Image = CType(resources.GetObject("PicA21.Image"), System.Drawing.Image)
        Me.PicA21.Location = New System.Drawing.Point(2, 504)
        Me.PicA21.Name = "PicA21"
        Me.PicA21.Size = New System.Drawing.Size(15, 17)
        Me.PicA21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA21.TabIndex = 262
        Me.PicA21.TabStop = False
        '
        'PTxA21
        '
        Me.PTxA21.BackColor = System.Drawing.Color.White
        Me.PTxA21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PTxA21.ForeColor = System.Drawing.SystemColors.Window
        Me.PTxA21.Location = New System.Drawing.Point(2, 504)
        Me.PTxA21.Name = "PTxA21"
        Me.PTxA21.Size = New System.Drawing.Size(8, 13)
        Me.PTxA21.TabIndex = 261
        '
        'PicA20
        '
        Me.PicA20.Image = CType(resources.GetObject("PicA20.Image"), System.Drawing.Image)
        Me.PicA20.Location = New System.Drawing.Point(6, 480)
        Me.PicA20.Name = "PicA20"
        Me.PicA20.Size = New System.Drawing.Size(15, 17)
        Me.PicA20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA20.TabIndex = 260
        Me.PicA20.TabStop = False
        '
        'PTxA20
        '
        Me.PTxA20.BackColor = System.Drawing.Color.White
        Me.PTxA20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PTxA20.ForeColor = System.Drawing.SystemColors.Window
        Me.PTxA20.Location = New System.Drawing.Point(2, 480)
        Me.PTxA20.Name = "PTxA20"
        Me.PTxA20.Size = New System.Drawing.Size(8, 13)
        Me.PTxA20.TabIndex = 259
        '
        'PicA19
        '
        Me.PicA19.Image = CType(resources.GetObject("PicA19.Image"), System.Drawing.Image)
        Me.PicA19.Location = New System.Drawing.Point(2, 456)
        Me.PicA19.Name = "PicA19"
        Me.PicA19.Size = New System.Drawing.Size(15, 17)
        Me.PicA19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA19.TabIndex = 258
        Me.PicA19.TabStop = False
        '
        'StxB13
        '
        Me.StxB13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxB13.Location = New System.Drawing.Point(270, 309)
        Me.StxB13.Name = "StxB13"
        Me.StxB13.Size = New System.Drawing.Size(12, 13)
        Me.StxB13.TabIndex = 462
        '
        'PTxA19
        '
        Me.PTxA19.BackColor = System.Drawing.Color.White
        Me.PTxA19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PTxA19.ForeColor = System.Drawing.SystemColors.Window
        Me.PTxA19.Location = New System.Drawing.Point(2, 456)
        Me.PTxA19.Name = "PTxA19"
        Me.PTxA19.Size = New System.Drawing.Size(8, 13)
        Me.PTxA19.TabIndex = 257
        '
        'StxB12
        '
        Me.StxB12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxB12.Location = New System.Drawing.Point(270, 285)
        Me.StxB12.Name = "StxB12"
        Me.StxB12.Size = New System.Drawing.Size(12, 13)
        Me.StxB12.TabIndex = 461
        '
        'PicA18
        '
        Me.PicA18.Image = CType(resources.GetObject("PicA18.Image"), System.Drawing.Image)
        Me.PicA18.Location = New System.Drawing.Point(2, 432)
        Me.PicA18.Name = "PicA18"
        Me.PicA18.Size = New System.Drawing.Size(15, 17)
        Me.PicA18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA18.TabIndex = 256
        Me.PicA18.TabStop = False
        '
        'StxB11
        '
        Me.StxB11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxB11.Location = New System.Drawing.Point(270, 261)
        Me.StxB11.Name = "StxB11"
        Me.StxB11.Size = New System.Drawing.Size(12, 13)
        Me.StxB11.TabIndex = 460
        '
        'StxB10
        '
        Me.StxB10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxB10.Location = New System.Drawing.Point(270, 237)
        Me.StxB10.Name = "StxB10"
        Me.StxB10.Size = New System.Drawing.Size(12, 13)
        Me.StxB10.TabIndex = 459
        '
        'StxB9
        '
        Me.StxB9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxB9.Location = New System.Drawing.Point(270, 213)
        Me.StxB9.Name = "StxB9"
        Me.StxB9.Size = New System.Drawing.Size(12, 13)
        Me.StxB9.TabIndex = 458
        '
        'StxB8
        '
        Me.StxB8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxB8.Location = New System.Drawing.Point(270, 189)
        Me.StxB8.Name = "StxB8"
        Me.StxB8.Size = New System.Drawing.Size(12, 13)
        Me.StxB8.TabIndex = 457
        '
        'StxB7
        '
        Me.StxB7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxB7.Location = New System.Drawing.Point(270, 165)
        Me.StxB7.Name = "StxB7"
        Me.StxB7.Size = New System.Drawing.Size(12, 13)
        Me.StxB7.TabIndex = 456
        '
        'StxB6
        '
        Me.StxB6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxB6.Location = New System.Drawing.Point(270, 141)
        Me.StxB6.Name = "StxB6"
        Me.StxB6.Size = New System.Drawing.Size(12, 13)
        Me.StxB6.TabIndex = 455
        '
        'StxB5
        '
        Me.StxB5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxB5.Location = New System.Drawing.Point(270, 117)
        Me.StxB5.Name = "StxB5"
        Me.StxB5.Size = New System.Drawing.Size(12, 13)
        Me.StxB5.TabIndex = 454
        '
        'StxB4
        '
        Me.StxB4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxB4.Location = New System.Drawing.Point(270, 93)
        Me.StxB4.Name = "StxB4"
        Me.StxB4.Size = New System.Drawing.Size(12, 13)
        Me.StxB4.TabIndex = 453
        '
        'StxB3
        '
        Me.StxB3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxB3.Location = New System.Drawing.Point(270, 69)
        Me.StxB3.Name = "StxB3"
        Me.StxB3.Size = New System.Drawing.Size(12, 13)
        Me.StxB3.TabIndex = 452
        '
        'StxB2
        '
        Me.StxB2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxB2.Location = New System.Drawing.Point(270, 45)
        Me.StxB2.Name = "StxB2"
        Me.StxB2.Size = New System.Drawing.Size(12, 13)
        Me.StxB2.TabIndex = 451
        '
        'StxB1
        '
        Me.StxB1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxB1.Location = New System.Drawing.Point(270, 21)
        Me.StxB1.Name = "StxB1"
        Me.StxB1.Size = New System.Drawing.Size(12, 13)
        Me.StxB1.TabIndex = 450
        '
        'ChkBAll
        '
        Me.ChkBAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkBAll.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChkBAll.Location = New System.Drawing.Point(264, 0)
        Me.ChkBAll.Name = "ChkBAll"
        Me.ChkBAll.Size = New System.Drawing.Size(24, 16)
        Me.ChkBAll.TabIndex = 366
        Me.ChkBAll.UseVisualStyleBackColor = False
        '
        'TxtC1
        '
        Me.TxtC1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtC1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC1.Location = New System.Drawing.Point(2, 24)
        Me.TxtC1.Name = "TxtC1"
        Me.TxtC1.Size = New System.Drawing.Size(48, 13)
        Me.TxtC1.TabIndex = 341
        '
        'TxtC9
        '
        Me.TxtC9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtC9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC9.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC9.Location = New System.Drawing.Point(2, 216)
        Me.TxtC9.Name = "TxtC9"
        Me.TxtC9.Size = New System.Drawing.Size(48, 13)
        Me.TxtC9.TabIndex = 340
        '
        'TxtC8
        '
        Me.TxtC8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtC8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC8.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC8.Location = New System.Drawing.Point(2, 192)
        Me.TxtC8.Name = "TxtC8"
        Me.TxtC8.Size = New System.Drawing.Size(48, 13)
        Me.TxtC8.TabIndex = 339
        '
        'TxtC7
        '
        Me.TxtC7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtC7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC7.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC7.Location = New System.Drawing.Point(2, 168)
        Me.TxtC7.Name = "TxtC7"
        Me.TxtC7.Size = New System.Drawing.Size(48, 13)
        Me.TxtC7.TabIndex = 338
        '
        'TxtC6
        '
        Me.TxtC6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtC6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC6.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC6.Location = New System.Drawing.Point(2, 144)
        Me.TxtC6.Name = "TxtC6"
        Me.TxtC6.Size = New System.Drawing.Size(48, 13)
        Me.TxtC6.TabIndex = 337
        '
        'TxtC24
        '
        Me.TxtC24.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtC24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC24.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC24.Location = New System.Drawing.Point(2, 576)
        Me.TxtC24.Name = "TxtC24"
        Me.TxtC24.Size = New System.Drawing.Size(48, 13)
        Me.TxtC24.TabIndex = 336
        '
        'TxtC23
        '
        Me.TxtC23.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtC23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC23.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC23.Location = New System.Drawing.Point(2, 552)
        Me.TxtC23.Name = "TxtC23"
        Me.TxtC23.Size = New System.Drawing.Size(48, 13)
        Me.TxtC23.TabIndex = 335
        '
        'TxtC22
        '
        Me.TxtC22.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtC22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC22.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC22.Location = New System.Drawing.Point(2, 528)
        Me.TxtC22.Name = "TxtC22"
        Me.TxtC22.Size = New System.Drawing.Size(48, 13)
        Me.TxtC22.TabIndex = 334
        '
        'TxtC21
        '
        Me.TxtC21.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtC21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC21.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC21.Location = New System.Drawing.Point(2, 504)
        Me.TxtC21.Name = "TxtC21"
        Me.TxtC21.Size = New System.Drawing.Size(48, 13)
        Me.TxtC21.TabIndex = 333
        '
        'TxtC20
        '
        Me.TxtC20.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtC20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC20.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC20.Location = New System.Drawing.Point(2, 480)
        Me.TxtC20.Name = "TxtC20"
        Me.TxtC20.Size = New System.Drawing.Size(48, 13)
        Me.TxtC20.TabIndex = 332
        '
        'TxtC19
        '
        Me.TxtC19.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtC19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC19.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC19.Location = New System.Drawing.Point(2, 456)
        Me.TxtC19.Name = "TxtC19"
        Me.TxtC19.Size = New System.Drawing.Size(48, 13)
        Me.TxtC19.TabIndex = 331
        '
        'TxtC18
        '
        Me.TxtC18.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtC18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC18.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC18.Location = New System.Drawing.Point(2, 432)
        Me.TxtC18.Name = "TxtC18"
        Me.TxtC18.Size = New System.Drawing.Size(48, 13)
        Me.TxtC18.TabIndex = 330
        '
        'TxtC17
        '
        Me.TxtC17.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtC17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC17.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC17.Location = New System.Drawing.Point(2, 408)
        Me.TxtC17.Name = "TxtC17"
        Me.TxtC17.Size = New System.Drawing.Size(48, 13)
        Me.TxtC17.TabIndex = 329
        '
        'TxtC16
        '
        Me.TxtC16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtC16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC16.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC16.Location = New System.Drawing.Point(2, 384)
        Me.TxtC16.Name = "TxtC16"
        Me.TxtC16.Size = New System.Drawing.Size(48, 13)
        Me.TxtC16.TabIndex = 328
        '
        'TxtC15
        '
        Me.TxtC15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtC15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC15.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC15.Location = New System.Drawing.Point(2, 360)
        Me.TxtC15.Name = "TxtC15"
        Me.TxtC15.Size = New System.Drawing.Size(48, 13)
        Me.TxtC15.TabIndex = 327
        '
        'TxtC5
        '
        Me.TxtC5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtC5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC5.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC5.Location = New System.Drawing.Point(2, 120)
        Me.TxtC5.Name = "TxtC5"
        Me.TxtC5.Size = New System.Drawing.Size(48, 13)
        Me.TxtC5.TabIndex = 326
        '
        'TxtC4
        '
        Me.TxtC4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtC4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC4.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC4.Location = New System.Drawing.Point(2, 96)
        Me.TxtC4.Name = "TxtC4"
        Me.TxtC4.Size = New System.Drawing.Size(48, 13)
        Me.TxtC4.TabIndex = 325
        '
        'TxtC3
        '
        Me.TxtC3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtC3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC3.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC3.Location = New System.Drawing.Point(2, 72)
        Me.TxtC3.Name = "TxtC3"
        Me.TxtC3.Size = New System.Drawing.Size(48, 13)
        Me.TxtC3.TabIndex = 324
        '
        'PTxA18
        '
        Me.PTxA18.BackColor = System.Drawing.Color.White
        Me.PTxA18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PTxA18.ForeColor = System.Drawing.SystemColors.Window
        Me.PTxA18.Location = New System.Drawing.Point(2, 432)
        Me.PTxA18.Name = "PTxA18"
        Me.PTxA18.Size = New System.Drawing.Size(8, 13)
        Me.PTxA18.TabIndex = 255
        '
        'PicA17
        '
        Me.PicA17.Image = CType(resources.GetObject("PicA17.Image"), System.Drawing.Image)
        Me.PicA17.Location = New System.Drawing.Point(2, 408)
        Me.PicA17.Name = "PicA17"
        Me.PicA17.Size = New System.Drawing.Size(15, 17)
        Me.PicA17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA17.TabIndex = 254
        Me.PicA17.TabStop = False
        '
        'PTxA17
        '
        Me.PTxA17.BackColor = System.Drawing.Color.White
        Me.PTxA17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PTxA17.ForeColor = System.Drawing.SystemColors.Window
        Me.PTxA17.Location = New System.Drawing.Point(2, 408)
        Me.PTxA17.Name = "PTxA17"
        Me.PTxA17.Size = New System.Drawing.Size(8, 13)
        Me.PTxA17.TabIndex = 253
        '
        'PTxA16
        '
        Me.PTxA16.BackColor = System.Drawing.Color.White
        Me.PTxA16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PTxA16.ForeColor = System.Drawing.SystemColors.Window
        Me.PTxA16.Location = New System.Drawing.Point(2, 384)
        Me.PTxA16.Name = "PTxA16"
        Me.PTxA16.Size = New System.Drawing.Size(8, 13)
        Me.PTxA16.TabIndex = 251
        '
        'PicA16
        '
        Me.PicA16.Image = CType(resources.GetObject("PicA16.Image"), System.Drawing.Image)
        Me.PicA16.Location = New System.Drawing.Point(2, 384)
        Me.PicA16.Name = "PicA16"
        Me.PicA16.Size = New System.Drawing.Size(15, 17)
        Me.PicA16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA16.TabIndex = 252
        Me.PicA16.TabStop = False
        '
        'TxtB11
        '
        Me.TxtB11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtB11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtB11.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtB11.Location = New System.Drawing.Point(56, 264)
        Me.TxtB11.Name = "TxtB11"
        Me.TxtB11.Size = New System.Drawing.Size(184, 13)
        Me.TxtB11.TabIndex = 276
        Me.TxtB11.Text = "11"
        '
        'PicA15
        '
        Me.PicA15.Image = CType(resources.GetObject("PicA15.Image"), System.Drawing.Image)
        Me.PicA15.Location = New System.Drawing.Point(2, 360)
        Me.PicA15.Name = "PicA15"
        Me.PicA15.Size = New System.Drawing.Size(15, 17)
        Me.PicA15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA15.TabIndex = 250
        Me.PicA15.TabStop = False
        '
        'PTxA15
        '
        Me.PTxA15.BackColor = System.Drawing.Color.White
        Me.PTxA15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PTxA15.ForeColor = System.Drawing.SystemColors.Window
        Me.PTxA15.Location = New System.Drawing.Point(2, 360)
        Me.PTxA15.Name = "PTxA15"
        Me.PTxA15.Size = New System.Drawing.Size(8, 13)
        Me.PTxA15.TabIndex = 249
        '
        'PicA14
        '
        Me.PicA14.Image = CType(resources.GetObject("PicA14.Image"), System.Drawing.Image)
        Me.PicA14.Location = New System.Drawing.Point(2, 336)
        Me.PicA14.Name = "PicA14"
        Me.PicA14.Size = New System.Drawing.Size(15, 17)
        Me.PicA14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA14.TabIndex = 248
        Me.PicA14.TabStop = False
        '
        'PTxA14
        '
        Me.PTxA14.BackColor = System.Drawing.Color.White
        Me.PTxA14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PTxA14.ForeColor = System.Drawing.SystemColors.Window
        Me.PTxA14.Location = New System.Drawing.Point(2, 336)
        Me.PTxA14.Name = "PTxA14"
        Me.PTxA14.Size = New System.Drawing.Size(8, 13)
        Me.PTxA14.TabIndex = 247
        '
        'PicA13
        '
        Me.PicA13.Image = CType(resources.GetObject("PicA13.Image"), System.Drawing.Image)
        Me.PicA13.Location = New System.Drawing.Point(2, 312)
        Me.PicA13.Name = "PicA13"
        Me.PicA13.Size = New System.Drawing.Size(15, 17)
        Me.PicA13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA13.TabIndex = 246
        Me.PicA13.TabStop = False
        '
        'PTxA13
        '
        Me.PTxA13.BackColor = System.Drawing.Color.White
        Me.PTxA13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PTxA13.ForeColor = System.Drawing.SystemColors.Window
        Me.PTxA13.Location = New System.Drawing.Point(8, 312)
        Me.PTxA13.Name = "PTxA13"
        Me.PTxA13.Size = New System.Drawing.Size(8, 13)
        Me.PTxA13.TabIndex = 245
        '
        'PicA12
        '
        Me.PicA12.Image = CType(resources.GetObject("PicA12.Image"), System.Drawing.Image)
        Me.PicA12.Location = New System.Drawing.Point(2, 290)
        Me.PicA12.Name = "PicA12"
        Me.PicA12.Size = New System.Drawing.Size(15, 17)
        Me.PicA12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA12.TabIndex = 244
        Me.PicA12.TabStop = False
        '
        'PTxA12
        '
        Me.PTxA12.BackColor = System.Drawing.Color.White
        Me.PTxA12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PTxA12.ForeColor = System.Drawing.SystemColors.Window
        Me.PTxA12.Location = New System.Drawing.Point(8, 288)
        Me.PTxA12.Name = "PTxA12"
        Me.PTxA12.Size = New System.Drawing.Size(8, 13)
        Me.PTxA12.TabIndex = 243
        '
        'PicA11
        '
        Me.PicA11.Image = CType(resources.GetObject("PicA11.Image"), System.Drawing.Image)
        Me.PicA11.Location = New System.Drawing.Point(2, 264)
        Me.PicA11.Name = "PicA11"
        Me.PicA11.Size = New System.Drawing.Size(15, 17)
        Me.PicA11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA11.TabIndex = 242
        Me.PicA11.TabStop = False
        '
        'PTxA11
        '
        Me.PTxA11.BackColor = System.Drawing.Color.White
        Me.PTxA11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PTxA11.ForeColor = System.Drawing.SystemColors.Window
        Me.PTxA11.Location = New System.Drawing.Point(8, 264)
        Me.PTxA11.Name = "PTxA11"
        Me.PTxA11.Size = New System.Drawing.Size(8, 13)
        Me.PTxA11.TabIndex = 241
        '
        'PicA10
        '
        Me.PicA10.Image = CType(resources.GetObject("PicA10.Image"), System.Drawing.Image)
        Me.PicA10.Location = New System.Drawing.Point(2, 240)
        Me.PicA10.Name = "PicA10"
        Me.PicA10.Size = New System.Drawing.Size(15, 17)
        Me.PicA10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA10.TabIndex = 240
        Me.PicA10.TabStop = False
        '
        'PTxA10
        '
        Me.PTxA10.BackColor = System.Drawing.Color.White
        Me.PTxA10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PTxA10.ForeColor = System.Drawing.SystemColors.Window
        Me.PTxA10.Location = New System.Drawing.Point(8, 240)
        Me.PTxA10.Name = "PTxA10"
        Me.PTxA10.Size = New System.Drawing.Size(8, 13)
        Me.PTxA10.TabIndex = 239
        '
        'PicA9
        '
        Me.PicA9.Image = CType(resources.GetObject("PicA9.Image"), System.Drawing.Image)
        Me.PicA9.Location = New System.Drawing.Point(2, 216)
        Me.PicA9.Name = "PicA9"
        Me.PicA9.Size = New System.Drawing.Size(15, 17)
        Me.PicA9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA9.TabIndex = 238
        Me.PicA9.TabStop = False
        '
        'PTxA9
        '
        Me.PTxA9.BackColor = System.Drawing.Color.White
        Me.PTxA9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PTxA9.ForeColor = System.Drawing.SystemColors.Window
        Me.PTxA9.Location = New System.Drawing.Point(8, 216)
        Me.PTxA9.Name = "PTxA9"
        Me.PTxA9.Size = New System.Drawing.Size(8, 13)
        Me.PTxA9.TabIndex = 237
        '
        'PicA8
        '
        Me.PicA8.Image = CType(resources.GetObject("PicA8.Image"), System.Drawing.Image)
        Me.PicA8.Location = New System.Drawing.Point(2, 196)
        Me.PicA8.Name = "PicA8"
        Me.PicA8.Size = New System.Drawing.Size(15, 17)
        Me.PicA8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA8.TabIndex = 236
        Me.PicA8.TabStop = False
        '
        'PTxA8
        '
        Me.PTxA8.BackColor = System.Drawing.Color.White
        Me.PTxA8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PTxA8.ForeColor = System.Drawing.SystemColors.Window
        Me.PTxA8.Location = New System.Drawing.Point(8, 192)
        Me.PTxA8.Name = "PTxA8"
        Me.PTxA8.Size = New System.Drawing.Size(8, 13)
        Me.PTxA8.TabIndex = 235
        '
        'PicA7
        '
        Me.PicA7.Image = CType(resources.GetObject("PicA7.Image"), System.Drawing.Image)
        Me.PicA7.Location = New System.Drawing.Point(2, 168)
        Me.PicA7.Name = "PicA7"
        Me.PicA7.Size = New System.Drawing.Size(15, 17)
        Me.PicA7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA7.TabIndex = 234
        Me.PicA7.TabStop = False
        '
        'PTxA7
        '
        Me.PTxA7.BackColor = System.Drawing.Color.White
        Me.PTxA7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PTxA7.ForeColor = System.Drawing.SystemColors.Window
        Me.PTxA7.Location = New System.Drawing.Point(8, 168)
        Me.PTxA7.Name = "PTxA7"
        Me.PTxA7.Size = New System.Drawing.Size(8, 13)
        Me.PTxA7.TabIndex = 233
        '
        'PicA6
        '
        Me.PicA6.Image = CType(resources.GetObject("PicA6.Image"), System.Drawing.Image)
        Me.PicA6.Location = New System.Drawing.Point(2, 144)
        Me.PicA6.Name = "PicA6"
        Me.PicA6.Size = New System.Drawing.Size(15, 17)
        Me.PicA6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA6.TabIndex = 232
        Me.PicA6.TabStop = False
        '
        'PTxA6
        '
        Me.PTxA6.BackColor = System.Drawing.Color.White
        Me.PTxA6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PTxA6.ForeColor = System.Drawing.SystemColors.Window
        Me.PTxA6.Location = New System.Drawing.Point(2, 144)
        Me.PTxA6.Name = "PTxA6"
        Me.PTxA6.Size = New System.Drawing.Size(8, 13)
        Me.PTxA6.TabIndex = 231
        '
        'PicA5
        '
        Me.PicA5.Image = CType(resources.GetObject("PicA5.Image"), System.Drawing.Image)
        Me.PicA5.Location = New System.Drawing.Point(2, 120)
        Me.PicA5.Name = "PicA5"
        Me.PicA5.Size = New System.Drawing.Size(15, 17)
        Me.PicA5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA5.TabIndex = 230
        Me.PicA5.TabStop = False
        '
        'PTxA5
        '
        Me.PTxA5.BackColor = System.Drawing.Color.White
        Me.PTxA5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PTxA5.ForeColor = System.Drawing.SystemColors.Window
        Me.PTxA5.Location = New System.Drawing.Point(2, 120)
        Me.PTxA5.Name = "PTxA5"
        Me.PTxA5.Size = New System.Drawing.Size(8, 13)
        Me.PTxA5.TabIndex = 229
        '
        'PicA4
        '
        Me.PicA4.Image = CType(resources.GetObject("PicA4.Image"), System.Drawing.Image)
        Me.PicA4.Location = New System.Drawing.Point(2, 96)
        Me.PicA4.Name = "PicA4"
        Me.PicA4.Size = New System.Drawing.Size(15, 17)
        Me.PicA4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA4.TabIndex = 228
        Me.PicA4.TabStop = False
        '
        'PTxA4
        '
        Me.PTxA4.BackColor = System.Drawing.Color.White
        Me.PTxA4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PTxA4.ForeColor = System.Drawing.SystemColors.Window
        Me.PTxA4.Location = New System.Drawing.Point(2, 96)
        Me.PTxA4.Name = "PTxA4"
        Me.PTxA4.Size = New System.Drawing.Size(8, 13)
        Me.PTxA4.TabIndex = 227
        '
        'PicA3
        '
        Me.PicA3.Image = CType(resources.GetObject("PicA3.Image"), System.Drawing.Image)
        Me.PicA3.Location = New System.Drawing.Point(2, 72)
        Me.PicA3.Name = "PicA3"
        Me.PicA3.Size = New System.Drawing.Size(15, 17)
        Me.PicA3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA3.TabIndex = 226
        Me.PicA3.TabStop = False
        '
        'PTxA3
        '
        Me.PTxA3.BackColor = System.Drawing.Color.White
        Me.PTxA3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PTxA3.ForeColor = System.Drawing.SystemColors.Window
        Me.PTxA3.Location = New System.Drawing.Point(2, 72)
        Me.PTxA3.Name = "PTxA3"
        Me.PTxA3.Size = New System.Drawing.Size(8, 13)
        Me.PTxA3.TabIndex = 225
        '
        'PicA2
        '
        Me.PicA2.Image = CType(resources.GetObject("PicA2.Image"), System.Drawing.Image)
        Me.PicA2.Location = New System.Drawing.Point(2, 48)
        Me.PicA2.Name = "PicA2"
        Me.PicA2.Size = New System.Drawing.Size(15, 17)
        Me.PicA2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA2.TabIndex = 224
        Me.PicA2.TabStop = False
        '
        'PTxA2
        '
        Me.PTxA2.BackColor = System.Drawing.Color.White
        Me.PTxA2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PTxA2.ForeColor = System.Drawing.SystemColors.Window
        Me.PTxA2.Location = New System.Drawing.Point(2, 48)
        Me.PTxA2.Name = "PTxA2"
        Me.PTxA2.Size = New System.Drawing.Size(8, 13)
        Me.PTxA2.TabIndex = 223
        '
        'PicA1
        '
        Me.PicA1.Image = CType(resources.GetObject("PicA1.Image"), System.Drawing.Image)
        Me.PicA1.Location = New System.Drawing.Point(2, 24)
        Me.PicA1.Name = "PicA1"
        Me.PicA1.Size = New System.Drawing.Size(15, 17)
        Me.PicA1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA1.TabIndex = 222
        Me.PicA1.TabStop = False
        '
        'PTxA1
        '
        Me.PTxA1.BackColor = System.Drawing.Color.White
        Me.PTxA1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PTxA1.ForeColor = System.Drawing.SystemColors.Window
        Me.PTxA1.Location = New System.Drawing.Point(2, 24)
        Me.PTxA1.Name = "PTxA1"
        Me.PTxA1.Size = New System.Drawing.Size(8, 13)
        Me.PTxA1.TabIndex = 221
        '
        'PanA24
        '
        Me.PanA24.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanA24.Location = New System.Drawing.Point(2, 591)
        Me.PanA24.Name = "PanA24"
        Me.PanA24.Size = New System.Drawing.Size(262, 2)
        Me.PanA24.TabIndex = 220
        '
        'TxtA24
        '
        Me.TxtA24.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtA24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtA24.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtA24.Location = New System.Drawing.Point(24, 576)
        Me.TxtA24.Name = "TxtA24"
        Me.TxtA24.Size = New System.Drawing.Size(216, 13)
        Me.TxtA24.TabIndex = 218
        Me.TxtA24.Text = "24"
        '
        'BtnA24
        '
        Me.BtnA24.ImageIndex = 0
        Me.BtnA24.ImageList = Me.ImageList2
        Me.BtnA24.Location = New System.Drawing.Point(246, 572)
        Me.BtnA24.Name = "BtnA24"
        Me.BtnA24.Size = New System.Drawing.Size(18, 18)
        Me.BtnA24.TabIndex = 217
        '
        'PanA23
        '
        Me.PanA23.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanA23.Location = New System.Drawing.Point(2, 567)
        Me.PanA23.Name = "PanA23"
        Me.PanA23.Size = New System.Drawing.Size(262, 2)
        Me.PanA23.TabIndex = 216
        '
        'BtnB11
        '
        Me.BtnB11.ImageIndex = 0
        Me.BtnB11.ImageList = Me.ImageList2
        Me.BtnB11.Location = New System.Drawing.Point(246, 260)
        Me.BtnB11.Name = "BtnB11"
        Me.BtnB11.Size = New System.Drawing.Size(18, 18)
        Me.BtnB11.TabIndex = 275
        '
        'PanB10
        '
        Me.PanB10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanB10.Location = New System.Drawing.Point(2, 256)
        Me.PanB10.Name = "PanB10"
        Me.PanB10.Size = New System.Drawing.Size(262, 2)
        Me.PanB10.TabIndex = 274
        '
        'TxtB10
        '
        Me.TxtB10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtB10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtB10.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtB10.Location = New System.Drawing.Point(56, 240)
        Me.TxtB10.Name = "TxtB10"
        Me.TxtB10.Size = New System.Drawing.Size(184, 13)
        Me.TxtB10.TabIndex = 273
        Me.TxtB10.Text = "10"
        '
        'BtnB10
        '
        Me.BtnB10.ImageIndex = 0
        Me.BtnB10.ImageList = Me.ImageList2
        Me.BtnB10.Location = New System.Drawing.Point(246, 236)
        Me.BtnB10.Name = "BtnB10"
        Me.BtnB10.Size = New System.Drawing.Size(18, 18)
        Me.BtnB10.TabIndex = 272
        '
        'PanB9
        '
        Me.PanB9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanB9.Location = New System.Drawing.Point(2, 232)
        Me.PanB9.Name = "PanB9"
        Me.PanB9.Size = New System.Drawing.Size(262, 2)
        Me.PanB9.TabIndex = 271
        '
        'TxtB9
        '
        Me.TxtB9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtB9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtB9.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtB9.Location = New System.Drawing.Point(56, 216)
        Me.TxtB9.Name = "TxtB9"
        Me.TxtB9.Size = New System.Drawing.Size(184, 13)
        Me.TxtB9.TabIndex = 270
        Me.TxtB9.Text = "9"
        '
        'BtnB9
        '
        Me.BtnB9.ImageIndex = 0
        Me.BtnB9.ImageList = Me.ImageList2
        Me.BtnB9.Location = New System.Drawing.Point(246, 212)
        Me.BtnB9.Name = "BtnB9"
        Me.BtnB9.Size = New System.Drawing.Size(18, 18)
        Me.BtnB9.TabIndex = 269
        '
        'TxtA23
        '
        Me.TxtA23.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtA23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtA23.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtA23.Location = New System.Drawing.Point(24, 552)
        Me.TxtA23.Name = "TxtA23"
        Me.TxtA23.Size = New System.Drawing.Size(216, 13)
        Me.TxtA23.TabIndex = 214
        Me.TxtA23.Text = "23"
        '
        'PanB8
        '
        Me.PanB8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanB8.Location = New System.Drawing.Point(2, 208)
        Me.PanB8.Name = "PanB8"
        Me.PanB8.Size = New System.Drawing.Size(262, 2)
        Me.PanB8.TabIndex = 268
        '
        'TxtB8
        '
        Me.TxtB8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtB8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtB8.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtB8.Location = New System.Drawing.Point(56, 192)
        Me.TxtB8.Name = "TxtB8"
        Me.TxtB8.Size = New System.Drawing.Size(184, 13)
        Me.TxtB8.TabIndex = 267
        Me.TxtB8.Text = "8"
        '
        'BtnA23
        '
        Me.BtnA23.ImageIndex = 0
        Me.BtnA23.ImageList = Me.ImageList2
        Me.BtnA23.Location = New System.Drawing.Point(246, 548)
        Me.BtnA23.Name = "BtnA23"
        Me.BtnA23.Size = New System.Drawing.Size(18, 18)
        Me.BtnA23.TabIndex = 213
        '
        'PanA22
        '
        Me.PanA22.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanA22.Location = New System.Drawing.Point(2, 543)
        Me.PanA22.Name = "PanA22"
        Me.PanA22.Size = New System.Drawing.Size(262, 2)
        Me.PanA22.TabIndex = 212
        '
        'TxtA22
        '
        Me.TxtA22.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtA22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtA22.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtA22.Location = New System.Drawing.Point(24, 528)
        Me.TxtA22.Name = "TxtA22"
        Me.TxtA22.Size = New System.Drawing.Size(216, 13)
        Me.TxtA22.TabIndex = 210
        Me.TxtA22.Text = "22"
        '
        'BtnB8
        '
        Me.BtnB8.ImageIndex = 0
        Me.BtnB8.ImageList = Me.ImageList2
        Me.BtnB8.Location = New System.Drawing.Point(246, 188)
        Me.BtnB8.Name = "BtnB8"
        Me.BtnB8.Size = New System.Drawing.Size(18, 18)
        Me.BtnB8.TabIndex = 266
        '
        'BtnA22
        '
        Me.BtnA22.ImageIndex = 0
        Me.BtnA22.ImageList = Me.ImageList2
        Me.BtnA22.Location = New System.Drawing.Point(246, 524)
        Me.BtnA22.Name = "BtnA22"
        Me.BtnA22.Size = New System.Drawing.Size(18, 18)
        Me.BtnA22.TabIndex = 209
        '
        'PanA21
        '
        Me.PanA21.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanA21.Location = New System.Drawing.Point(2, 519)
        Me.PanA21.Name = "PanA21"
        Me.PanA21.Size = New System.Drawing.Size(262, 2)
        Me.PanA21.TabIndex = 208
        '
        'TxtA21
        '
        Me.TxtA21.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtA21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtA21.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtA21.Location = New System.Drawing.Point(24, 504)
        Me.TxtA21.Name = "TxtA21"
        Me.TxtA21.Size = New System.Drawing.Size(216, 13)
        Me.TxtA21.TabIndex = 206
        Me.TxtA21.Text = "21"
        '
        'BtnA21
        '
        Me.BtnA21.ImageIndex = 0
        Me.BtnA21.ImageList = Me.ImageList2
        Me.BtnA21.Location = New System.Drawing.Point(246, 500)
        Me.BtnA21.Name = "BtnA21"
        Me.BtnA21.Size = New System.Drawing.Size(18, 18)
        Me.BtnA21.TabIndex = 205
        '
        'PanA20
        '
        Me.PanA20.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanA20.Location = New System.Drawing.Point(2, 495)
        Me.PanA20.Name = "PanA20"
        Me.PanA20.Size = New System.Drawing.Size(262, 2)
        Me.PanA20.TabIndex = 204
        '
        'TxtA20
        '
        Me.TxtA20.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtA20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtA20.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtA20.Location = New System.Drawing.Point(24, 480)
        Me.TxtA20.Name = "TxtA20"
        Me.TxtA20.Size = New System.Drawing.Size(216, 13)
        Me.TxtA20.TabIndex = 202
        Me.TxtA20.Text = "20"
        '
        'BtnA20
        '
        Me.BtnA20.ImageIndex = 0
        Me.BtnA20.ImageList = Me.ImageList2
        Me.BtnA20.Location = New System.Drawing.Point(246, 476)
        Me.BtnA20.Name = "BtnA20"
        Me.BtnA20.Size = New System.Drawing.Size(18, 18)
        Me.BtnA20.TabIndex = 201
        '
        'PanB7
        '
        Me.PanB7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanB7.Location = New System.Drawing.Point(2, 184)
        Me.PanB7.Name = "PanB7"
        Me.PanB7.Size = New System.Drawing.Size(262, 2)
        Me.PanB7.TabIndex = 265
        '
        'TxtB7
        '
        Me.TxtB7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtB7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtB7.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtB7.Location = New System.Drawing.Point(56, 168)
        Me.TxtB7.Name = "TxtB7"
        Me.TxtB7.Size = New System.Drawing.Size(184, 13)
        Me.TxtB7.TabIndex = 264
        Me.TxtB7.Text = "7"
        '
        'BtnB7
        '
        Me.BtnB7.ImageIndex = 0
        Me.BtnB7.ImageList = Me.ImageList2
        Me.BtnB7.Location = New System.Drawing.Point(246, 168)
        Me.BtnB7.Name = "BtnB7"
        Me.BtnB7.Size = New System.Drawing.Size(18, 18)
        Me.BtnB7.TabIndex = 263
        '
        'TxtB5
        '
        Me.TxtB5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtB5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtB5.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtB5.Location = New System.Drawing.Point(56, 120)
        Me.TxtB5.Name = "TxtB5"
        Me.TxtB5.Size = New System.Drawing.Size(184, 13)
        Me.TxtB5.TabIndex = 258
        Me.TxtB5.Text = "5"
        '
        'BtnB5
        '
        Me.BtnB5.ImageIndex = 0
        Me.BtnB5.ImageList = Me.ImageList2
        Me.BtnB5.Location = New System.Drawing.Point(246, 116)
        Me.BtnB5.Name = "BtnB5"
        Me.BtnB5.Size = New System.Drawing.Size(18, 18)
        Me.BtnB5.TabIndex = 257
        '
        'PanB4
        '
        Me.PanB4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanB4.Location = New System.Drawing.Point(2, 112)
        Me.PanB4.Name = "PanB4"
        Me.PanB4.Size = New System.Drawing.Size(262, 2)
        Me.PanB4.TabIndex = 256
        '
        'TxtB4
        '
        Me.TxtB4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtB4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtB4.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtB4.Location = New System.Drawing.Point(56, 96)
        Me.TxtB4.Name = "TxtB4"
        Me.TxtB4.Size = New System.Drawing.Size(184, 13)
        Me.TxtB4.TabIndex = 255
        Me.TxtB4.Text = "4"
        '
        'PanA19
        '
        Me.PanA19.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanA19.Location = New System.Drawing.Point(2, 471)
        Me.PanA19.Name = "PanA19"
        Me.PanA19.Size = New System.Drawing.Size(262, 2)
        Me.PanA19.TabIndex = 200
        '
        'PanB6
        '
        Me.PanB6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanB6.Location = New System.Drawing.Point(2, 160)
        Me.PanB6.Name = "PanB6"
        Me.PanB6.Size = New System.Drawing.Size(262, 2)
        Me.PanB6.TabIndex = 262
        '
        'TxtB6
        '
        Me.TxtB6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtB6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtB6.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))

    End Sub
End Class
