Partial Class agenda
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le concepteur Windows Form
    'Elle peut être modifiée à l'aide du concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(agenda))
        Me.Btn_delappoint.Enabled = False
        Me.Btn_delappoint.ImageIndex = 1
        Me.Btn_delappoint.ImageList = Me.ImageList1
        Me.Btn_delappoint.Location = New System.Drawing.Point(275, 48)
        Me.Btn_delappoint.Name = "Btn_delappoint"
        Me.Btn_delappoint.Size = New System.Drawing.Size(18, 18)
        Me.Btn_delappoint.TabIndex = 5
        Me.Btn_newappoint.ImageIndex = 0
        Me.Btn_newappoint.ImageList = Me.ImageList1
        Me.Btn_newappoint.Location = New System.Drawing.Point(248, 48)
        Me.Btn_newappoint.Name = "Btn_newappoint"
        Me.Btn_newappoint.Size = New System.Drawing.Size(18, 18)
        Me.Btn_newappoint.TabIndex = 4
        Me.ltoday.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ltoday.Location = New System.Drawing.Point(16, 24)
        Me.ltoday.Name = "ltoday"
        Me.ltoday.Size = New System.Drawing.Size(280, 16)
        Me.ltoday.TabIndex = 3
        Me.ltoday.Text = "Today"
        Me.ltoday.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PanelB2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.PanelB2.Controls.Add(Me.txid24)
        Me.PanelB2.Controls.Add(Me.txid23)
        Me.PanelB2.Controls.Add(Me.txid22)
        Me.PanelB2.Controls.Add(Me.txid21)
        Me.PanelB2.Controls.Add(Me.txid20)
        Me.PanelB2.Controls.Add(Me.txid19)
        Me.PanelB2.Controls.Add(Me.txid18)
        Me.PanelB2.Controls.Add(Me.txid17)
        Me.PanelB2.Controls.Add(Me.txid16)
        Me.PanelB2.Controls.Add(Me.txid15)
        Me.PanelB2.Controls.Add(Me.txid14)
        Me.PanelB2.Controls.Add(Me.txid13)
        Me.PanelB2.Controls.Add(Me.txid12)
        Me.PanelB2.Controls.Add(Me.txid11)
        Me.PanelB2.Controls.Add(Me.txid10)
        Me.PanelB2.Controls.Add(Me.txid9)
        Me.PanelB2.Controls.Add(Me.txid8)
        Me.PanelB2.Controls.Add(Me.txid7)
        Me.PanelB2.Controls.Add(Me.txid6)
        Me.PanelB2.Controls.Add(Me.txid5)
        Me.PanelB2.Controls.Add(Me.txid4)
        Me.PanelB2.Controls.Add(Me.txid3)
        Me.PanelB2.Controls.Add(Me.txid2)
        Me.PanelB2.Controls.Add(Me.txid1)
        Me.PanelB2.Controls.Add(Me.PicB_empty)
        Me.PanelB2.Controls.Add(Me.ChkB20)
        Me.PanelB2.Controls.Add(Me.ChkB24)
        Me.PanelB2.Controls.Add(Me.ChkB23)
        Me.PanelB2.Controls.Add(Me.ChkB22)
        Me.PanelB2.Controls.Add(Me.ChkB21)
        Me.PanelB2.Controls.Add(Me.ChkB10)
        Me.PanelB2.Controls.Add(Me.ChkB19)
        Me.PanelB2.Controls.Add(Me.ChkB18)
        Me.PanelB2.Controls.Add(Me.ChkB17)
        Me.PanelB2.Controls.Add(Me.ChkB16)
        Me.PanelB2.Controls.Add(Me.ChkB15)
        Me.PanelB2.Controls.Add(Me.ChkB14)
        Me.PanelB2.Controls.Add(Me.ChkB13)
        Me.PanelB2.Controls.Add(Me.ChkB12)
        Me.PanelB2.Controls.Add(Me.ChkB11)
        Me.PanelB2.Controls.Add(Me.ChkB9)
        Me.PanelB2.Controls.Add(Me.ChkB8)
        Me.PanelB2.Controls.Add(Me.ChkB7)
        Me.PanelB2.Controls.Add(Me.ChkB6)
        Me.PanelB2.Controls.Add(Me.ChkB5)
        Me.PanelB2.Controls.Add(Me.ChkB4)
        Me.PanelB2.Controls.Add(Me.ChkB3)
        Me.PanelB2.Controls.Add(Me.ChkB2)
        Me.PanelB2.Controls.Add(Me.ChkB1)
        Me.PanelB2.Controls.Add(Me.StxB24)
        Me.PanelB2.Controls.Add(Me.StxB23)
        Me.PanelB2.Controls.Add(Me.StxB22)
        Me.PanelB2.Controls.Add(Me.StxB21)
        Me.PanelB2.Controls.Add(Me.StxB20)
        Me.PanelB2.Controls.Add(Me.StxB19)
        Me.PanelB2.Controls.Add(Me.StxB18)
        Me.PanelB2.Controls.Add(Me.StxB17)
        Me.PanelB2.Controls.Add(Me.StxB16)
        Me.PanelB2.Controls.Add(Me.StxB15)
        Me.PanelB2.Controls.Add(Me.StxB14)
        Me.PanelB2.Controls.Add(Me.StxB13)
        Me.PanelB2.Controls.Add(Me.StxB12)
        Me.PanelB2.Controls.Add(Me.StxB11)
        Me.PanelB2.Controls.Add(Me.StxB10)
        Me.PanelB2.Controls.Add(Me.StxB9)
        Me.PanelB2.Controls.Add(Me.StxB8)
        Me.PanelB2.Controls.Add(Me.StxB7)
        Me.PanelB2.Controls.Add(Me.StxB6)
        Me.PanelB2.Controls.Add(Me.StxB5)
        Me.PanelB2.Controls.Add(Me.StxB4)
        Me.PanelB2.Controls.Add(Me.StxB3)
        Me.PanelB2.Controls.Add(Me.StxB2)
        Me.PanelB2.Controls.Add(Me.StxB1)
        Me.PanelB2.Controls.Add(Me.ChkBAll)
        Me.PanelB2.Controls.Add(Me.TxtC1)
        Me.PanelB2.Controls.Add(Me.TxtC9)
        Me.PanelB2.Controls.Add(Me.TxtC8)
        Me.PanelB2.Controls.Add(Me.TxtC7)
        Me.PanelB2.Controls.Add(Me.TxtC6)
        Me.PanelB2.Controls.Add(Me.TxtC24)
        Me.PanelB2.Controls.Add(Me.TxtC23)
        Me.PanelB2.Controls.Add(Me.TxtC22)
        Me.PanelB2.Controls.Add(Me.TxtC21)
        Me.PanelB2.Controls.Add(Me.TxtC20)
        Me.PanelB2.Controls.Add(Me.TxtC19)
        Me.PanelB2.Controls.Add(Me.TxtC18)
        Me.PanelB2.Controls.Add(Me.TxtC17)
        Me.PanelB2.Controls.Add(Me.TxtC16)
        Me.PanelB2.Controls.Add(Me.TxtC15)
        Me.PanelB2.Controls.Add(Me.TxtC5)
        Me.PanelB2.Controls.Add(Me.TxtC4)
        Me.PanelB2.Controls.Add(Me.TxtC3)
        Me.PanelB2.Controls.Add(Me.TxtC2)
        Me.PanelB2.Controls.Add(Me.TxtC10)
        Me.PanelB2.Controls.Add(Me.TxtC11)
        Me.PanelB2.Controls.Add(Me.TxtC13)
        Me.PanelB2.Controls.Add(Me.TxtC12)
        Me.PanelB2.Controls.Add(Me.TxtC14)
        Me.PanelB2.Controls.Add(Me.PanB24)
        Me.PanelB2.Controls.Add(Me.TxtB24)
        Me.PanelB2.Controls.Add(Me.BtnB24)
        Me.PanelB2.Controls.Add(Me.PanB23)
        Me.PanelB2.Controls.Add(Me.TxtB23)
        Me.PanelB2.Controls.Add(Me.BtnB23)
        Me.PanelB2.Controls.Add(Me.PanB22)
        Me.PanelB2.Controls.Add(Me.TxtB22)
        Me.PanelB2.Controls.Add(Me.BtnB22)
        Me.PanelB2.Controls.Add(Me.PanB21)
        Me.PanelB2.Controls.Add(Me.TxtB21)
        Me.PanelB2.Controls.Add(Me.BtnB21)
        Me.PanelB2.Controls.Add(Me.PanB20)
        Me.PanelB2.Controls.Add(Me.TxtB20)
        Me.PanelB2.Controls.Add(Me.BtnB20)
        Me.PanelB2.Controls.Add(Me.PanB19)
        Me.PanelB2.Controls.Add(Me.TxtB19)
        Me.PanelB2.Controls.Add(Me.BtnB19)
        Me.PanelB2.Controls.Add(Me.PanB18)
        Me.PanelB2.Controls.Add(Me.TxtB18)
        Me.PanelB2.Controls.Add(Me.BtnB18)
        Me.PanelB2.Controls.Add(Me.PanB17)
        Me.PanelB2.Controls.Add(Me.TxtB17)
        Me.PanelB2.Controls.Add(Me.BtnB17)
        Me.PanelB2.Controls.Add(Me.PanB16)
        Me.PanelB2.Controls.Add(Me.TxtB16)
        Me.PanelB2.Controls.Add(Me.BtnB16)
        Me.PanelB2.Controls.Add(Me.PanB15)
        Me.PanelB2.Controls.Add(Me.TxtB15)
        Me.PanelB2.Controls.Add(Me.BtnB15)
        Me.PanelB2.Controls.Add(Me.PanB14)
        Me.PanelB2.Controls.Add(Me.TxtB14)
        Me.PanelB2.Controls.Add(Me.BtnB14)
        Me.PanelB2.Controls.Add(Me.PanB13)
        Me.PanelB2.Controls.Add(Me.TxtB13)
        Me.PanelB2.Controls.Add(Me.BtnB13)
        Me.PanelB2.Controls.Add(Me.PanB12)
        Me.PanelB2.Controls.Add(Me.TxtB12)
        Me.PanelB2.Controls.Add(Me.BtnB12)
        Me.PanelB2.Controls.Add(Me.PanB11)
        Me.PanelB2.Controls.Add(Me.TxtB11)
        Me.PanelB2.Controls.Add(Me.BtnB11)
        Me.PanelB2.Controls.Add(Me.PanB10)
        Me.PanelB2.Controls.Add(Me.TxtB10)
        Me.PanelB2.Controls.Add(Me.BtnB10)
        Me.PanelB2.Controls.Add(Me.PanB9)
        Me.PanelB2.Controls.Add(Me.TxtB9)
        Me.PanelB2.Controls.Add(Me.BtnB9)
        Me.PanelB2.Controls.Add(Me.PanB8)
        Me.PanelB2.Controls.Add(Me.TxtB8)
        Me.PanelB2.Controls.Add(Me.BtnB8)
        Me.PanelB2.Controls.Add(Me.PanB7)
        Me.PanelB2.Controls.Add(Me.TxtB7)
        Me.PanelB2.Controls.Add(Me.BtnB7)
        Me.PanelB2.Controls.Add(Me.PanB6)
        Me.PanelB2.Controls.Add(Me.TxtB6)
        Me.PanelB2.Controls.Add(Me.BtnB6)
        Me.PanelB2.Controls.Add(Me.PanB5)
        Me.PanelB2.Controls.Add(Me.TxtB5)
        Me.PanelB2.Controls.Add(Me.BtnB5)
        Me.PanelB2.Controls.Add(Me.PanB4)
        Me.PanelB2.Controls.Add(Me.TxtB4)
        Me.PanelB2.Controls.Add(Me.BtnB4)
        Me.PanelB2.Controls.Add(Me.PanB3)
        Me.PanelB2.Controls.Add(Me.TxtB3)
        Me.PanelB2.Controls.Add(Me.BtnB3)
        Me.PanelB2.Controls.Add(Me.PanB2)
        Me.PanelB2.Controls.Add(Me.TxtB2)
        Me.PanelB2.Controls.Add(Me.BtnB2)
        Me.PanelB2.Controls.Add(Me.PanB1)
        Me.PanelB2.Controls.Add(Me.TxtB1)
        Me.PanelB2.Controls.Add(Me.BtnB1)
        Me.PanelB2.Controls.Add(Me.VScrollBarB1)
        Me.PanelB2.Controls.Add(Me.PictureBoxB1)
        Me.PanelB2.Location = New System.Drawing.Point(8, 72)
        Me.PanelB2.Name = "PanelB2"
        Me.PanelB2.Size = New System.Drawing.Size(304, 608)
        Me.PanelB2.TabIndex = 0
        Me.txid22.BackColor = System.Drawing.SystemColors.Window
        Me.txid22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txid22.ForeColor = System.Drawing.SystemColors.Window
        Me.txid22.Location = New System.Drawing.Point(280, 526)
        Me.txid22.Name = "txid22"
        Me.txid22.Size = New System.Drawing.Size(8, 13)
        Me.txid22.TabIndex = 520
        Me.txid22.Visible = False
        Me.txid21.BackColor = System.Drawing.SystemColors.Window
        Me.txid21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txid21.ForeColor = System.Drawing.SystemColors.Window
        Me.txid21.Location = New System.Drawing.Point(288, 502)
        Me.txid21.Name = "txid21"
        Me.txid21.Size = New System.Drawing.Size(8, 13)
        Me.txid21.TabIndex = 519
        Me.txid21.Visible = False
        Me.txid20.BackColor = System.Drawing.SystemColors.Window
        Me.txid20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txid20.ForeColor = System.Drawing.SystemColors.Window
        Me.txid20.Location = New System.Drawing.Point(280, 478)
        Me.txid20.Name = "txid20"
        Me.txid20.Size = New System.Drawing.Size(8, 13)
        Me.txid20.TabIndex = 518
        Me.txid20.Visible = False
        Me.txid19.BackColor = System.Drawing.SystemColors.Window
        Me.txid19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txid19.ForeColor = System.Drawing.SystemColors.Window
        Me.txid19.Location = New System.Drawing.Point(280, 454)
        Me.txid19.Name = "txid19"
        Me.txid19.Size = New System.Drawing.Size(8, 13)
        Me.txid19.TabIndex = 517
        Me.txid19.Visible = False
        Me.txid18.BackColor = System.Drawing.SystemColors.Window
        Me.txid18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txid18.ForeColor = System.Drawing.SystemColors.Window
        Me.txid18.Location = New System.Drawing.Point(280, 430)
        Me.txid18.Name = "txid18"
        Me.txid18.Size = New System.Drawing.Size(8, 13)
        Me.txid18.TabIndex = 516
        Me.txid18.Visible = False
        Me.txid17.BackColor = System.Drawing.SystemColors.Window
        Me.txid17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txid17.ForeColor = System.Drawing.SystemColors.Window
        Me.txid17.Location = New System.Drawing.Point(288, 406)
        Me.txid17.Name = "txid17"
        Me.txid17.Size = New System.Drawing.Size(8, 13)
        Me.txid17.TabIndex = 515
        Me.txid17.Visible = False
        Me.txid16.BackColor = System.Drawing.SystemColors.Window
        Me.txid16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txid16.ForeColor = System.Drawing.SystemColors.Window
        Me.txid16.Location = New System.Drawing.Point(288, 382)
        Me.txid16.Name = "txid16"
        Me.txid16.Size = New System.Drawing.Size(8, 13)
        Me.txid16.TabIndex = 514
        Me.txid16.Visible = False
        Me.txid15.BackColor = System.Drawing.SystemColors.Window
        Me.txid15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txid15.ForeColor = System.Drawing.SystemColors.Window
        Me.txid15.Location = New System.Drawing.Point(280, 358)
        Me.txid15.Name = "txid15"
        Me.txid15.Size = New System.Drawing.Size(8, 13)
        Me.txid15.TabIndex = 513
        Me.txid15.Visible = False
        Me.txid14.BackColor = System.Drawing.SystemColors.Window
        Me.txid14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txid14.ForeColor = System.Drawing.SystemColors.Window
        Me.txid14.Location = New System.Drawing.Point(280, 334)
        Me.txid14.Name = "txid14"
        Me.txid14.Size = New System.Drawing.Size(8, 13)
        Me.txid14.TabIndex = 512
        Me.txid14.Visible = False
        Me.txid13.BackColor = System.Drawing.SystemColors.Window
        Me.txid13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txid13.ForeColor = System.Drawing.SystemColors.Window
        Me.txid13.Location = New System.Drawing.Point(280, 310)
        Me.txid13.Name = "txid13"
        Me.txid13.Size = New System.Drawing.Size(8, 13)
        Me.txid13.TabIndex = 511
        Me.txid13.Visible = False
        Me.txid12.BackColor = System.Drawing.SystemColors.Window
        Me.txid12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txid12.ForeColor = System.Drawing.SystemColors.Window
        Me.txid12.Location = New System.Drawing.Point(280, 286)
        Me.txid12.Name = "txid12"
        Me.txid12.Size = New System.Drawing.Size(8, 13)
        Me.txid12.TabIndex = 510
        Me.txid12.Visible = False
        Me.txid11.BackColor = System.Drawing.SystemColors.Window
        Me.txid11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txid11.ForeColor = System.Drawing.SystemColors.Window
        Me.txid11.Location = New System.Drawing.Point(280, 262)
        Me.txid11.Name = "txid11"
        Me.txid11.Size = New System.Drawing.Size(8, 13)
        Me.txid11.TabIndex = 509
        Me.txid11.Visible = False
        Me.txid10.BackColor = System.Drawing.SystemColors.Window
        Me.txid10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txid10.ForeColor = System.Drawing.SystemColors.Window
        Me.txid10.Location = New System.Drawing.Point(280, 238)
        Me.txid10.Name = "txid10"
        Me.txid10.Size = New System.Drawing.Size(8, 13)
        Me.txid10.TabIndex = 508
        Me.txid10.Visible = False
        Me.txid9.BackColor = System.Drawing.SystemColors.Window
        Me.txid9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txid9.ForeColor = System.Drawing.SystemColors.Window
        Me.txid9.Location = New System.Drawing.Point(280, 214)
        Me.txid9.Name = "txid9"
        Me.txid9.Size = New System.Drawing.Size(8, 13)
        Me.txid9.TabIndex = 507
        Me.txid9.Visible = False
        Me.txid8.BackColor = System.Drawing.SystemColors.Window
        Me.txid8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txid8.ForeColor = System.Drawing.SystemColors.Window
        Me.txid8.Location = New System.Drawing.Point(280, 190)
        Me.txid8.Name = "txid8"
        Me.txid8.Size = New System.Drawing.Size(8, 13)
        Me.txid8.TabIndex = 506
        Me.txid8.Visible = False
        Me.txid7.BackColor = System.Drawing.SystemColors.Window
        Me.txid7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txid7.ForeColor = System.Drawing.SystemColors.Window
        Me.txid7.Location = New System.Drawing.Point(280, 166)
        Me.txid7.Name = "txid7"
        Me.txid7.Size = New System.Drawing.Size(8, 13)
        Me.txid7.TabIndex = 505
        Me.txid7.Visible = False
        Me.txid6.BackColor = System.Drawing.SystemColors.Window
        Me.txid6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txid6.ForeColor = System.Drawing.SystemColors.Window
        Me.txid6.Location = New System.Drawing.Point(280, 142)
        Me.txid6.Name = "txid6"
        Me.txid6.Size = New System.Drawing.Size(8, 13)
        Me.txid6.TabIndex = 504
        Me.txid6.Visible = False
        Me.txid5.BackColor = System.Drawing.SystemColors.Window
        Me.txid5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txid5.ForeColor = System.Drawing.SystemColors.Window
        Me.txid5.Location = New System.Drawing.Point(280, 118)
        Me.txid5.Name = "txid5"
        Me.txid5.Size = New System.Drawing.Size(8, 13)
        Me.txid5.TabIndex = 503
        Me.txid5.Visible = False
        Me.txid4.BackColor = System.Drawing.SystemColors.Window
        Me.txid4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txid4.ForeColor = System.Drawing.SystemColors.Window
        Me.txid4.Location = New System.Drawing.Point(280, 94)
        Me.txid4.Name = "txid4"
        Me.txid4.Size = New System.Drawing.Size(8, 13)
        Me.txid4.TabIndex = 502
        Me.txid4.Visible = False
        Me.txid3.BackColor = System.Drawing.SystemColors.Window
        Me.txid3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txid3.ForeColor = System.Drawing.SystemColors.Window
        Me.txid3.Location = New System.Drawing.Point(280, 70)
        Me.txid3.Name = "txid3"
        Me.txid3.Size = New System.Drawing.Size(8, 13)
        Me.txid3.TabIndex = 501
        Me.txid3.Visible = False
        Me.txid2.BackColor = System.Drawing.SystemColors.Window
        Me.txid2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txid2.ForeColor = System.Drawing.SystemColors.Window
        Me.txid2.Location = New System.Drawing.Point(280, 46)
        Me.txid2.Name = "txid2"
        Me.txid2.Size = New System.Drawing.Size(8, 13)
        Me.txid2.TabIndex = 500
        Me.txid2.Visible = False
        Me.txid1.BackColor = System.Drawing.SystemColors.Window
        Me.txid1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txid1.ForeColor = System.Drawing.SystemColors.Window
        Me.txid1.Location = New System.Drawing.Point(280, 22)
        Me.txid1.Name = "txid1"
        Me.txid1.Size = New System.Drawing.Size(8, 13)
        Me.txid1.TabIndex = 499
        Me.txid1.Visible = False
        Me.PicB_empty.Image = CType(resources.GetObject("PicB_empty.Image"), System.Drawing.Image)
        Me.PicB_empty.Location = New System.Drawing.Point(96, 352)
        Me.PicB_empty.Name = "PicB_empty"
        Me.PicB_empty.Size = New System.Drawing.Size(135, 74)
        Me.PicB_empty.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicB_empty.TabIndex = 498
        Me.PicB_empty.TabStop = False
        Me.PicB_empty.Visible = False
        Me.ChkB20.Location = New System.Drawing.Point(269, 476)
        Me.ChkB20.Name = "ChkB20"
        Me.ChkB20.Size = New System.Drawing.Size(16, 16)
        Me.ChkB20.TabIndex = 497
        Me.ChkB24.Location = New System.Drawing.Point(269, 572)
        Me.ChkB24.Name = "ChkB24"
        Me.ChkB24.Size = New System.Drawing.Size(16, 16)
        Me.ChkB24.TabIndex = 496
        Me.ChkB23.Location = New System.Drawing.Point(269, 548)
        Me.ChkB23.Name = "ChkB23"
        Me.ChkB23.Size = New System.Drawing.Size(16, 16)
        Me.ChkB23.TabIndex = 495
        Me.ChkB22.Location = New System.Drawing.Point(269, 524)
        Me.ChkB22.Name = "ChkB22"
        Me.ChkB22.Size = New System.Drawing.Size(16, 16)
        Me.ChkB22.TabIndex = 494
        Me.ChkB21.Location = New System.Drawing.Point(269, 500)
        Me.ChkB21.Name = "ChkB21"
        Me.ChkB21.Size = New System.Drawing.Size(16, 16)
        Me.ChkB21.TabIndex = 493
        Me.ChkB10.Location = New System.Drawing.Point(269, 236)
        Me.ChkB10.Name = "ChkB10"
        Me.ChkB10.Size = New System.Drawing.Size(16, 16)
        Me.ChkB10.TabIndex = 492
        Me.ChkB19.Location = New System.Drawing.Point(269, 452)
        Me.ChkB19.Name = "ChkB19"
        Me.ChkB19.Size = New System.Drawing.Size(16, 16)
        Me.ChkB19.TabIndex = 491
        Me.ChkB18.Location = New System.Drawing.Point(269, 428)
        Me.ChkB18.Name = "ChkB18"
        Me.ChkB18.Size = New System.Drawing.Size(16, 16)
        Me.ChkB18.TabIndex = 490
        Me.ChkB17.Location = New System.Drawing.Point(269, 404)
        Me.ChkB17.Name = "ChkB17"
        Me.ChkB17.Size = New System.Drawing.Size(16, 16)
        Me.ChkB17.TabIndex = 489
        Me.ChkB16.Location = New System.Drawing.Point(269, 380)
        Me.ChkB16.Name = "ChkB16"
        Me.ChkB16.Size = New System.Drawing.Size(16, 16)
        Me.ChkB16.TabIndex = 488
        Me.ChkB15.Location = New System.Drawing.Point(269, 356)
        Me.ChkB15.Name = "ChkB15"
        Me.ChkB15.Size = New System.Drawing.Size(16, 16)
        Me.ChkB15.TabIndex = 487
        Me.ChkB14.Location = New System.Drawing.Point(269, 332)
        Me.ChkB14.Name = "ChkB14"
        Me.ChkB14.Size = New System.Drawing.Size(16, 16)
        Me.ChkB14.TabIndex = 486
        Me.ChkB13.Location = New System.Drawing.Point(269, 308)
        Me.ChkB13.Name = "ChkB13"
        Me.ChkB13.Size = New System.Drawing.Size(16, 16)
        Me.ChkB13.TabIndex = 485
        Me.ChkB12.Location = New System.Drawing.Point(269, 284)
        Me.ChkB12.Name = "ChkB12"
        Me.ChkB12.Size = New System.Drawing.Size(16, 16)
        Me.ChkB12.TabIndex = 484
        Me.ChkB11.Location = New System.Drawing.Point(269, 260)
        Me.ChkB11.Name = "ChkB11"
        Me.ChkB11.Size = New System.Drawing.Size(16, 16)
        Me.ChkB11.TabIndex = 483
        Me.ChkB9.Location = New System.Drawing.Point(269, 212)
        Me.ChkB9.Name = "ChkB9"
        Me.ChkB9.Size = New System.Drawing.Size(16, 16)
        Me.ChkB9.TabIndex = 482
        Me.ChkB8.Location = New System.Drawing.Point(269, 188)
        Me.ChkB8.Name = "ChkB8"
        Me.ChkB8.Size = New System.Drawing.Size(16, 16)
        Me.ChkB8.TabIndex = 481
        Me.ChkB7.Location = New System.Drawing.Point(269, 164)
        Me.ChkB7.Name = "ChkB7"
        Me.ChkB7.Size = New System.Drawing.Size(16, 16)
        Me.ChkB7.TabIndex = 480
        Me.ChkB6.Location = New System.Drawing.Point(269, 140)
        Me.ChkB6.Name = "ChkB6"
        Me.ChkB6.Size = New System.Drawing.Size(16, 16)
        Me.ChkB6.TabIndex = 479
        Me.ChkB5.Location = New System.Drawing.Point(269, 116)
        Me.ChkB5.Name = "ChkB5"
        Me.ChkB5.Size = New System.Drawing.Size(16, 16)
        Me.ChkB5.TabIndex = 478
        Me.ChkB4.Location = New System.Drawing.Point(269, 92)
        Me.ChkB4.Name = "ChkB4"
        Me.ChkB4.Size = New System.Drawing.Size(16, 16)
        Me.ChkB4.TabIndex = 477
        Me.ChkB3.Location = New System.Drawing.Point(269, 68)
        Me.ChkB3.Name = "ChkB3"
        Me.ChkB3.Size = New System.Drawing.Size(16, 16)
        Me.ChkB3.TabIndex = 476
        Me.ChkB2.Location = New System.Drawing.Point(269, 44)
        Me.ChkB2.Name = "ChkB2"
        Me.ChkB2.Size = New System.Drawing.Size(16, 16)
        Me.ChkB2.TabIndex = 475
        Me.ChkB1.Location = New System.Drawing.Point(269, 20)
        Me.ChkB1.Name = "ChkB1"
        Me.ChkB1.Size = New System.Drawing.Size(16, 16)
        Me.ChkB1.TabIndex = 474
        Me.StxB24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxB24.Location = New System.Drawing.Point(270, 573)
        Me.StxB24.Name = "StxB24"
        Me.StxB24.Size = New System.Drawing.Size(12, 13)
        Me.StxB24.TabIndex = 473
        Me.StxB23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxB23.Location = New System.Drawing.Point(270, 549)
        Me.StxB23.Name = "StxB23"
        Me.StxB23.Size = New System.Drawing.Size(12, 13)
        Me.StxB23.TabIndex = 472
        Me.StxB22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxB22.Location = New System.Drawing.Point(270, 525)
        Me.StxB22.Name = "StxB22"
        Me.StxB22.Size = New System.Drawing.Size(12, 13)
        Me.StxB22.TabIndex = 471
        Me.StxB21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxB21.Location = New System.Drawing.Point(270, 501)
        Me.StxB21.Name = "StxB21"
        Me.StxB21.Size = New System.Drawing.Size(12, 13)
        Me.StxB21.TabIndex = 470
        Me.StxB20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxB20.Location = New System.Drawing.Point(270, 477)
        Me.StxB20.Name = "StxB20"
        Me.StxB20.Size = New System.Drawing.Size(12, 13)
        Me.StxB20.TabIndex = 469
        Me.StxB19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxB19.Location = New System.Drawing.Point(270, 453)
        Me.StxB19.Name = "StxB19"
        Me.StxB19.Size = New System.Drawing.Size(12, 13)
        Me.StxB19.TabIndex = 468
        Me.StxB18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxB18.Location = New System.Drawing.Point(270, 429)
        Me.StxB18.Name = "StxB18"
        Me.StxB18.Size = New System.Drawing.Size(12, 13)
        Me.StxB18.TabIndex = 467
        Me.StxB17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxB17.Location = New System.Drawing.Point(270, 405)
        Me.StxB17.Name = "StxB17"
        Me.StxB17.Size = New System.Drawing.Size(12, 13)
        Me.StxB17.TabIndex = 466
        Me.StxB16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxB16.Location = New System.Drawing.Point(270, 381)
        Me.StxB16.Name = "StxB16"
        Me.StxB16.Size = New System.Drawing.Size(12, 13)
        Me.StxB16.TabIndex = 465
        Me.StxB15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxB15.Location = New System.Drawing.Point(270, 357)
        Me.StxB15.Name = "StxB15"
        Me.StxB15.Size = New System.Drawing.Size(12, 13)
        Me.StxB15.TabIndex = 464
        Me.PictureBoxB1.Image = CType(resources.GetObject("PictureBoxB1.Image"), System.Drawing.Image)
        Me.PictureBoxB1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxB1.Name = "PictureBoxB1"
        Me.PictureBoxB1.Size = New System.Drawing.Size(264, 16)
        Me.PictureBoxB1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxB1.TabIndex = 13
        Me.PictureBoxB1.TabStop = False
        Me.Agendadset1.DataSetName = "Agendadset"
        Me.Agendadset1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(708, 473)
        Me.Controls.Add(Me.PanelT)
        Me.Controls.Add(Me.PanelA)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "agenda"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "agenda"
        CType(Me.PicA_empty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelT.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.PBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelA1.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.PanelB1.ResumeLayout(False)
        Me.PanelB1.PerformLayout()
        CType(Me.PictureBoxA1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelA.ResumeLayout(False)
        Me.PanelA.PerformLayout()
        Me.PanelA2.ResumeLayout(False)
        Me.PanelB2.ResumeLayout(False)
        Me.PanelB2.PerformLayout()
        CType(Me.PicB_empty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Agendadset1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
