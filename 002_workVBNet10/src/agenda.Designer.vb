Partial Class agenda
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(agenda))
        Me.PicA_empty = New System.Windows.Forms.PictureBox
        Me.ChkA20 = New System.Windows.Forms.CheckBox
        Me.ChkA24 = New System.Windows.Forms.CheckBox
        Me.ChkA23 = New System.Windows.Forms.CheckBox
        Me.ChkA22 = New System.Windows.Forms.CheckBox
        Me.ChkA21 = New System.Windows.Forms.CheckBox
        Me.ChkA10 = New System.Windows.Forms.CheckBox
        Me.ChkA19 = New System.Windows.Forms.CheckBox
        Me.ChkA18 = New System.Windows.Forms.CheckBox
        Me.ChkA17 = New System.Windows.Forms.CheckBox
        Me.ChkA16 = New System.Windows.Forms.CheckBox
        Me.ChkA15 = New System.Windows.Forms.CheckBox
        Me.ChkA14 = New System.Windows.Forms.CheckBox
        Me.ChkA13 = New System.Windows.Forms.CheckBox
        Me.ChkA12 = New System.Windows.Forms.CheckBox
        Me.ChkA11 = New System.Windows.Forms.CheckBox
        Me.TxtC10 = New System.Windows.Forms.TextBox
        Me.TxtC11 = New System.Windows.Forms.TextBox
        Me.TxtC13 = New System.Windows.Forms.TextBox
        Me.TxtC12 = New System.Windows.Forms.TextBox
        Me.ChkA9 = New System.Windows.Forms.CheckBox
        Me.TxtC14 = New System.Windows.Forms.TextBox
        Me.PanB24 = New System.Windows.Forms.Panel
        Me.TxtB24 = New System.Windows.Forms.TextBox
        Me.BtnB24 = New System.Windows.Forms.Button
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.PanB23 = New System.Windows.Forms.Panel
        Me.ChkA7 = New System.Windows.Forms.CheckBox
        Me.TxtB23 = New System.Windows.Forms.TextBox
        Me.BtnB23 = New System.Windows.Forms.Button
        Me.ChkA8 = New System.Windows.Forms.CheckBox
        Me.PanB22 = New System.Windows.Forms.Panel
        Me.TxtB22 = New System.Windows.Forms.TextBox
        Me.ChkA6 = New System.Windows.Forms.CheckBox
        Me.ChkA5 = New System.Windows.Forms.CheckBox
        Me.ChkA4 = New System.Windows.Forms.CheckBox
        Me.ChkA3 = New System.Windows.Forms.CheckBox
        Me.ChkA2 = New System.Windows.Forms.CheckBox
        Me.ChkA1 = New System.Windows.Forms.CheckBox
        Me.StxA24 = New System.Windows.Forms.TextBox
        Me.StxA23 = New System.Windows.Forms.TextBox
        Me.StxA22 = New System.Windows.Forms.TextBox
        Me.StxA21 = New System.Windows.Forms.TextBox
        Me.StxA20 = New System.Windows.Forms.TextBox
        Me.StxA19 = New System.Windows.Forms.TextBox
        Me.StxA18 = New System.Windows.Forms.TextBox
        Me.BtnB22 = New System.Windows.Forms.Button
        Me.StxA17 = New System.Windows.Forms.TextBox
        Me.StxA16 = New System.Windows.Forms.TextBox
        Me.PanB15 = New System.Windows.Forms.Panel
        Me.TxtB15 = New System.Windows.Forms.TextBox
        Me.BtnB15 = New System.Windows.Forms.Button
        Me.PanB14 = New System.Windows.Forms.Panel
        Me.TxtB14 = New System.Windows.Forms.TextBox
        Me.BtnB14 = New System.Windows.Forms.Button
        Me.PanB13 = New System.Windows.Forms.Panel
        Me.TxtB13 = New System.Windows.Forms.TextBox
        Me.StxA15 = New System.Windows.Forms.TextBox
        Me.BtnB13 = New System.Windows.Forms.Button
        Me.PanB12 = New System.Windows.Forms.Panel
        Me.TxtB12 = New System.Windows.Forms.TextBox
        Me.BtnB12 = New System.Windows.Forms.Button
        Me.StxA14 = New System.Windows.Forms.TextBox
        Me.PanB11 = New System.Windows.Forms.Panel
        Me.StxA12 = New System.Windows.Forms.TextBox
        Me.BtnB20 = New System.Windows.Forms.Button
        Me.StxA11 = New System.Windows.Forms.TextBox
        Me.PanB19 = New System.Windows.Forms.Panel
        Me.StxA13 = New System.Windows.Forms.TextBox
        Me.BtnB16 = New System.Windows.Forms.Button
        Me.StxA10 = New System.Windows.Forms.TextBox
        Me.TxtB19 = New System.Windows.Forms.TextBox
        Me.TxtB18 = New System.Windows.Forms.TextBox
        Me.StxA9 = New System.Windows.Forms.TextBox
        Me.PanB18 = New System.Windows.Forms.Panel
        Me.StxA8 = New System.Windows.Forms.TextBox
        Me.BtnB19 = New System.Windows.Forms.Button
        Me.StxA6 = New System.Windows.Forms.TextBox
        Me.TxtB20 = New System.Windows.Forms.TextBox
        Me.StxA7 = New System.Windows.Forms.TextBox
        Me.PanB21 = New System.Windows.Forms.Panel
        Me.TxtB21 = New System.Windows.Forms.TextBox
        Me.PanB20 = New System.Windows.Forms.Panel
        Me.BtnB21 = New System.Windows.Forms.Button
        Me.StxA5 = New System.Windows.Forms.TextBox
        Me.StxA4 = New System.Windows.Forms.TextBox
        Me.StxA3 = New System.Windows.Forms.TextBox
        Me.BtnB18 = New System.Windows.Forms.Button
        Me.StxA2 = New System.Windows.Forms.TextBox
        Me.StxA1 = New System.Windows.Forms.TextBox
        Me.ChkAAll = New System.Windows.Forms.CheckBox
        Me.PanB17 = New System.Windows.Forms.Panel
        Me.TxtB17 = New System.Windows.Forms.TextBox
        Me.BtnB17 = New System.Windows.Forms.Button
        Me.PanB16 = New System.Windows.Forms.Panel
        Me.TxtB16 = New System.Windows.Forms.TextBox
        Me.PicA24 = New System.Windows.Forms.PictureBox
        Me.PTxA24 = New System.Windows.Forms.TextBox
        Me.PicA23 = New System.Windows.Forms.PictureBox
        Me.PTxA23 = New System.Windows.Forms.TextBox
        Me.PicA22 = New System.Windows.Forms.PictureBox
        Me.TxtC2 = New System.Windows.Forms.TextBox
        Me.PTxA22 = New System.Windows.Forms.TextBox
        Me.PicA21 = New System.Windows.Forms.PictureBox
        Me.PTxA21 = New System.Windows.Forms.TextBox
        Me.PicA20 = New System.Windows.Forms.PictureBox
        Me.PTxA20 = New System.Windows.Forms.TextBox
        Me.PicA19 = New System.Windows.Forms.PictureBox
        Me.StxB13 = New System.Windows.Forms.TextBox
        Me.PTxA19 = New System.Windows.Forms.TextBox
        Me.StxB12 = New System.Windows.Forms.TextBox
        Me.PicA18 = New System.Windows.Forms.PictureBox
        Me.StxB11 = New System.Windows.Forms.TextBox
        Me.StxB10 = New System.Windows.Forms.TextBox
        Me.StxB9 = New System.Windows.Forms.TextBox
        Me.StxB8 = New System.Windows.Forms.TextBox
        Me.StxB7 = New System.Windows.Forms.TextBox
        Me.StxB6 = New System.Windows.Forms.TextBox
        Me.StxB5 = New System.Windows.Forms.TextBox
        Me.StxB4 = New System.Windows.Forms.TextBox
        Me.StxB3 = New System.Windows.Forms.TextBox
        Me.StxB2 = New System.Windows.Forms.TextBox
        Me.StxB1 = New System.Windows.Forms.TextBox
        Me.ChkBAll = New System.Windows.Forms.CheckBox
        Me.TxtC1 = New System.Windows.Forms.TextBox
        Me.TxtC9 = New System.Windows.Forms.TextBox
        Me.TxtC8 = New System.Windows.Forms.TextBox
        Me.TxtC7 = New System.Windows.Forms.TextBox
        Me.TxtC6 = New System.Windows.Forms.TextBox
        Me.TxtC24 = New System.Windows.Forms.TextBox
        Me.TxtC23 = New System.Windows.Forms.TextBox
        Me.TxtC22 = New System.Windows.Forms.TextBox
        Me.TxtC21 = New System.Windows.Forms.TextBox
        Me.TxtC20 = New System.Windows.Forms.TextBox
        Me.TxtC19 = New System.Windows.Forms.TextBox
        Me.TxtC18 = New System.Windows.Forms.TextBox
        Me.TxtC17 = New System.Windows.Forms.TextBox
        Me.TxtC16 = New System.Windows.Forms.TextBox
        Me.TxtC15 = New System.Windows.Forms.TextBox
        Me.TxtC5 = New System.Windows.Forms.TextBox
        Me.TxtC4 = New System.Windows.Forms.TextBox
        Me.TxtC3 = New System.Windows.Forms.TextBox
        Me.PTxA18 = New System.Windows.Forms.TextBox
        Me.PicA17 = New System.Windows.Forms.PictureBox
        Me.PTxA17 = New System.Windows.Forms.TextBox
        Me.PTxA16 = New System.Windows.Forms.TextBox
        Me.PicA16 = New System.Windows.Forms.PictureBox
        Me.TxtB11 = New System.Windows.Forms.TextBox
        Me.PicA15 = New System.Windows.Forms.PictureBox
        Me.PTxA15 = New System.Windows.Forms.TextBox
        Me.PicA14 = New System.Windows.Forms.PictureBox
        Me.PTxA14 = New System.Windows.Forms.TextBox
        Me.PicA13 = New System.Windows.Forms.PictureBox
        Me.PTxA13 = New System.Windows.Forms.TextBox
        Me.PicA12 = New System.Windows.Forms.PictureBox
        Me.PTxA12 = New System.Windows.Forms.TextBox
        Me.PicA11 = New System.Windows.Forms.PictureBox
        Me.PTxA11 = New System.Windows.Forms.TextBox
        Me.PicA10 = New System.Windows.Forms.PictureBox
        Me.PTxA10 = New System.Windows.Forms.TextBox
        Me.PicA9 = New System.Windows.Forms.PictureBox
        Me.PTxA9 = New System.Windows.Forms.TextBox
        Me.PicA8 = New System.Windows.Forms.PictureBox
        Me.PTxA8 = New System.Windows.Forms.TextBox
        Me.PicA7 = New System.Windows.Forms.PictureBox
        Me.PTxA7 = New System.Windows.Forms.TextBox
        Me.PicA6 = New System.Windows.Forms.PictureBox
        Me.PTxA6 = New System.Windows.Forms.TextBox
        Me.PicA5 = New System.Windows.Forms.PictureBox
        Me.PTxA5 = New System.Windows.Forms.TextBox
        Me.PicA4 = New System.Windows.Forms.PictureBox
        Me.PTxA4 = New System.Windows.Forms.TextBox
        Me.PicA3 = New System.Windows.Forms.PictureBox
        Me.PTxA3 = New System.Windows.Forms.TextBox
        Me.PicA2 = New System.Windows.Forms.PictureBox
        Me.PTxA2 = New System.Windows.Forms.TextBox
        Me.PicA1 = New System.Windows.Forms.PictureBox
        Me.PTxA1 = New System.Windows.Forms.TextBox
        Me.PanA24 = New System.Windows.Forms.Panel
        Me.TxtA24 = New System.Windows.Forms.TextBox
        Me.BtnA24 = New System.Windows.Forms.Button
        Me.PanA23 = New System.Windows.Forms.Panel
        Me.BtnB11 = New System.Windows.Forms.Button
        Me.PanB10 = New System.Windows.Forms.Panel
        Me.TxtB10 = New System.Windows.Forms.TextBox
        Me.BtnB10 = New System.Windows.Forms.Button
        Me.PanB9 = New System.Windows.Forms.Panel
        Me.TxtB9 = New System.Windows.Forms.TextBox
        Me.BtnB9 = New System.Windows.Forms.Button
        Me.TxtA23 = New System.Windows.Forms.TextBox
        Me.PanB8 = New System.Windows.Forms.Panel
        Me.TxtB8 = New System.Windows.Forms.TextBox
        Me.BtnA23 = New System.Windows.Forms.Button
        Me.PanA22 = New System.Windows.Forms.Panel
        Me.TxtA22 = New System.Windows.Forms.TextBox
        Me.BtnB8 = New System.Windows.Forms.Button
        Me.BtnA22 = New System.Windows.Forms.Button
        Me.PanA21 = New System.Windows.Forms.Panel
        Me.TxtA21 = New System.Windows.Forms.TextBox
        Me.BtnA21 = New System.Windows.Forms.Button
        Me.PanA20 = New System.Windows.Forms.Panel
        Me.TxtA20 = New System.Windows.Forms.TextBox
        Me.BtnA20 = New System.Windows.Forms.Button
        Me.PanB7 = New System.Windows.Forms.Panel
        Me.TxtB7 = New System.Windows.Forms.TextBox
        Me.BtnB7 = New System.Windows.Forms.Button
        Me.TxtB5 = New System.Windows.Forms.TextBox
        Me.BtnB5 = New System.Windows.Forms.Button
        Me.PanB4 = New System.Windows.Forms.Panel
        Me.TxtB4 = New System.Windows.Forms.TextBox
        Me.PanA19 = New System.Windows.Forms.Panel
        Me.PanB6 = New System.Windows.Forms.Panel
        Me.TxtB6 = New System.Windows.Forms.TextBox
        Me.BtnB6 = New System.Windows.Forms.Button
        Me.PanB5 = New System.Windows.Forms.Panel
        Me.BtnB4 = New System.Windows.Forms.Button
        Me.PanB3 = New System.Windows.Forms.Panel
        Me.TxtB3 = New System.Windows.Forms.TextBox
        Me.BtnB3 = New System.Windows.Forms.Button
        Me.PanB2 = New System.Windows.Forms.Panel
        Me.TxtB2 = New System.Windows.Forms.TextBox
        Me.BtnB2 = New System.Windows.Forms.Button
        Me.PanB1 = New System.Windows.Forms.Panel
        Me.TxtB1 = New System.Windows.Forms.TextBox
        Me.BtnB1 = New System.Windows.Forms.Button
        Me.VScrollBarB1 = New System.Windows.Forms.VScrollBar
        Me.TxtA19 = New System.Windows.Forms.TextBox
        Me.BtnA19 = New System.Windows.Forms.Button
        Me.TxtA15 = New System.Windows.Forms.TextBox
        Me.BtnA15 = New System.Windows.Forms.Button
        Me.PanA14 = New System.Windows.Forms.Panel
        Me.TxtA14 = New System.Windows.Forms.TextBox
        Me.BtnA14 = New System.Windows.Forms.Button
        Me.PanA13 = New System.Windows.Forms.Panel
        Me.TxtA13 = New System.Windows.Forms.TextBox
        Me.BtnA13 = New System.Windows.Forms.Button
        Me.PanA12 = New System.Windows.Forms.Panel
        Me.TxtA12 = New System.Windows.Forms.TextBox
        Me.PanA18 = New System.Windows.Forms.Panel
        Me.TxtA18 = New System.Windows.Forms.TextBox
        Me.PanA17 = New System.Windows.Forms.Panel
        Me.BtnA18 = New System.Windows.Forms.Button
        Me.StxB14 = New System.Windows.Forms.TextBox
        Me.TxtA17 = New System.Windows.Forms.TextBox
        Me.BtnA17 = New System.Windows.Forms.Button
        Me.PanA16 = New System.Windows.Forms.Panel
        Me.TxtA16 = New System.Windows.Forms.TextBox
        Me.BtnA16 = New System.Windows.Forms.Button
        Me.PanA15 = New System.Windows.Forms.Panel
        Me.BtnA12 = New System.Windows.Forms.Button
        Me.PanA11 = New System.Windows.Forms.Panel
        Me.TxtA11 = New System.Windows.Forms.TextBox
        Me.BtnA11 = New System.Windows.Forms.Button
        Me.PanA10 = New System.Windows.Forms.Panel
        Me.TxtA10 = New System.Windows.Forms.TextBox
        Me.BtnA10 = New System.Windows.Forms.Button
        Me.PanA9 = New System.Windows.Forms.Panel
        Me.TxtA9 = New System.Windows.Forms.TextBox
        Me.BtnA9 = New System.Windows.Forms.Button
        Me.PanA8 = New System.Windows.Forms.Panel
        Me.TxtA8 = New System.Windows.Forms.TextBox
        Me.BtnA8 = New System.Windows.Forms.Button
        Me.PanA7 = New System.Windows.Forms.Panel
        Me.TxtA7 = New System.Windows.Forms.TextBox
        Me.BtnA7 = New System.Windows.Forms.Button
        Me.PanA6 = New System.Windows.Forms.Panel
        Me.TxtA6 = New System.Windows.Forms.TextBox
        Me.BtnA6 = New System.Windows.Forms.Button
        Me.PanA5 = New System.Windows.Forms.Panel
        Me.TxtA5 = New System.Windows.Forms.TextBox
        Me.BtnA5 = New System.Windows.Forms.Button
        Me.Btn_movetask = New System.Windows.Forms.Button
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PanelT = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmb_correspond = New System.Windows.Forms.ComboBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Chckmonth = New System.Windows.Forms.CheckBox
        Me.Chckyear = New System.Windows.Forms.CheckBox
        Me.lyear = New System.Windows.Forms.Label
        Me.lmonth = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.ldate = New System.Windows.Forms.Label
        Me.txid24 = New System.Windows.Forms.TextBox
        Me.txid23 = New System.Windows.Forms.TextBox
        Me.PBox1 = New System.Windows.Forms.PictureBox
        Me.PanelA1 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Btn_deltask = New System.Windows.Forms.Button
        Me.list_chkappoint = New System.Windows.Forms.ListBox
        Me.list_chktask = New System.Windows.Forms.ListBox
        Me.ltask = New System.Windows.Forms.Label
        Me.Btn_newtask = New System.Windows.Forms.Button
        Me.ltodolist = New System.Windows.Forms.Label
        Me.PanelB1 = New System.Windows.Forms.Panel
        Me.PanA4 = New System.Windows.Forms.Panel
        Me.TxtA4 = New System.Windows.Forms.TextBox
        Me.BtnA4 = New System.Windows.Forms.Button
        Me.PanA3 = New System.Windows.Forms.Panel
        Me.TxtA3 = New System.Windows.Forms.TextBox
        Me.BtnA3 = New System.Windows.Forms.Button
        Me.PanA2 = New System.Windows.Forms.Panel
        Me.TxtA2 = New System.Windows.Forms.TextBox
        Me.BtnA2 = New System.Windows.Forms.Button
        Me.PanA1 = New System.Windows.Forms.Panel
        Me.TxtA1 = New System.Windows.Forms.TextBox
        Me.BtnA1 = New System.Windows.Forms.Button
        Me.PictureBoxA1 = New System.Windows.Forms.PictureBox
        Me.VScrollBarA1 = New System.Windows.Forms.VScrollBar
        Me.PanelA = New System.Windows.Forms.Panel
        Me.PanelA2 = New System.Windows.Forms.Panel
        Me.btn_ok = New System.Windows.Forms.Button
        Me.lappoint = New System.Windows.Forms.Label
        Me.Btn_delappoint = New System.Windows.Forms.Button
        Me.Btn_newappoint = New System.Windows.Forms.Button
        Me.ltoday = New System.Windows.Forms.Label
        Me.PanelB2 = New System.Windows.Forms.Panel
        Me.txid22 = New System.Windows.Forms.TextBox
        Me.txid21 = New System.Windows.Forms.TextBox
        Me.txid20 = New System.Windows.Forms.TextBox
        Me.txid19 = New System.Windows.Forms.TextBox
        Me.txid18 = New System.Windows.Forms.TextBox
        Me.txid17 = New System.Windows.Forms.TextBox
        Me.txid16 = New System.Windows.Forms.TextBox
        Me.txid15 = New System.Windows.Forms.TextBox
        Me.txid14 = New System.Windows.Forms.TextBox
        Me.txid13 = New System.Windows.Forms.TextBox
        Me.txid12 = New System.Windows.Forms.TextBox
        Me.txid11 = New System.Windows.Forms.TextBox
        Me.txid10 = New System.Windows.Forms.TextBox
        Me.txid9 = New System.Windows.Forms.TextBox
        Me.txid8 = New System.Windows.Forms.TextBox
        Me.txid7 = New System.Windows.Forms.TextBox
        Me.txid6 = New System.Windows.Forms.TextBox
        Me.txid5 = New System.Windows.Forms.TextBox
        Me.txid4 = New System.Windows.Forms.TextBox
        Me.txid3 = New System.Windows.Forms.TextBox
        Me.txid2 = New System.Windows.Forms.TextBox
        Me.txid1 = New System.Windows.Forms.TextBox
        Me.PicB_empty = New System.Windows.Forms.PictureBox
        Me.ChkB20 = New System.Windows.Forms.CheckBox
        Me.ChkB24 = New System.Windows.Forms.CheckBox
        Me.ChkB23 = New System.Windows.Forms.CheckBox
        Me.ChkB22 = New System.Windows.Forms.CheckBox
        Me.ChkB21 = New System.Windows.Forms.CheckBox
        Me.ChkB10 = New System.Windows.Forms.CheckBox
        Me.ChkB19 = New System.Windows.Forms.CheckBox
        Me.ChkB18 = New System.Windows.Forms.CheckBox
        Me.ChkB17 = New System.Windows.Forms.CheckBox
        Me.ChkB16 = New System.Windows.Forms.CheckBox
        Me.ChkB15 = New System.Windows.Forms.CheckBox
        Me.ChkB14 = New System.Windows.Forms.CheckBox
        Me.ChkB13 = New System.Windows.Forms.CheckBox
        Me.ChkB12 = New System.Windows.Forms.CheckBox
        Me.ChkB11 = New System.Windows.Forms.CheckBox
        Me.ChkB9 = New System.Windows.Forms.CheckBox
        Me.ChkB8 = New System.Windows.Forms.CheckBox
        Me.ChkB7 = New System.Windows.Forms.CheckBox
        Me.ChkB6 = New System.Windows.Forms.CheckBox
        Me.ChkB5 = New System.Windows.Forms.CheckBox
        Me.ChkB4 = New System.Windows.Forms.CheckBox
        Me.ChkB3 = New System.Windows.Forms.CheckBox
        Me.ChkB2 = New System.Windows.Forms.CheckBox
        Me.ChkB1 = New System.Windows.Forms.CheckBox
        Me.StxB24 = New System.Windows.Forms.TextBox
        Me.StxB23 = New System.Windows.Forms.TextBox
        Me.StxB22 = New System.Windows.Forms.TextBox
        Me.StxB21 = New System.Windows.Forms.TextBox
        Me.StxB20 = New System.Windows.Forms.TextBox
        Me.StxB19 = New System.Windows.Forms.TextBox
        Me.StxB18 = New System.Windows.Forms.TextBox
        Me.StxB17 = New System.Windows.Forms.TextBox
        Me.StxB16 = New System.Windows.Forms.TextBox
        Me.StxB15 = New System.Windows.Forms.TextBox
        Me.PictureBoxB1 = New System.Windows.Forms.PictureBox
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker
        Me.Agendadset1 = New work_VBNet_10.Agendadset
        CType(Me.PicA_empty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelT.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelA1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.PanelB1.SuspendLayout()
        CType(Me.PictureBoxA1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelA.SuspendLayout()
        Me.PanelA2.SuspendLayout()
        Me.PanelB2.SuspendLayout()
        CType(Me.PicB_empty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Agendadset1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PicA_empty
        '
        Me.PicA_empty.Image = CType(resources.GetObject("PicA_empty.Image"), System.Drawing.Image)
        Me.PicA_empty.Location = New System.Drawing.Point(72, 368)
        Me.PicA_empty.Name = "PicA_empty"
        Me.PicA_empty.Size = New System.Drawing.Size(135, 74)
        Me.PicA_empty.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicA_empty.TabIndex = 510
        Me.PicA_empty.TabStop = False
        Me.PicA_empty.Visible = False
        '
        'ChkA20
        '
        Me.ChkA20.Location = New System.Drawing.Point(269, 478)
        Me.ChkA20.Name = "ChkA20"
        Me.ChkA20.Size = New System.Drawing.Size(16, 16)
        Me.ChkA20.TabIndex = 509
        '
        'ChkA24
        '
        Me.ChkA24.Location = New System.Drawing.Point(269, 574)
        Me.ChkA24.Name = "ChkA24"
        Me.ChkA24.Size = New System.Drawing.Size(16, 16)
        Me.ChkA24.TabIndex = 508
        '
        'ChkA23
        '
        Me.ChkA23.Location = New System.Drawing.Point(269, 550)
        Me.ChkA23.Name = "ChkA23"
        Me.ChkA23.Size = New System.Drawing.Size(16, 16)
        Me.ChkA23.TabIndex = 507
        '
        'ChkA22
        '
        Me.ChkA22.Location = New System.Drawing.Point(269, 526)
        Me.ChkA22.Name = "ChkA22"
        Me.ChkA22.Size = New System.Drawing.Size(16, 16)
        Me.ChkA22.TabIndex = 506
        '
        'ChkA21
        '
        Me.ChkA21.Location = New System.Drawing.Point(269, 502)
        Me.ChkA21.Name = "ChkA21"
        Me.ChkA21.Size = New System.Drawing.Size(16, 16)
        Me.ChkA21.TabIndex = 505
        '
        'ChkA10
        '
        Me.ChkA10.Location = New System.Drawing.Point(269, 238)
        Me.ChkA10.Name = "ChkA10"
        Me.ChkA10.Size = New System.Drawing.Size(16, 16)
        Me.ChkA10.TabIndex = 504
        '
        'ChkA19
        '
        Me.ChkA19.Location = New System.Drawing.Point(269, 454)
        Me.ChkA19.Name = "ChkA19"
        Me.ChkA19.Size = New System.Drawing.Size(16, 16)
        Me.ChkA19.TabIndex = 503
        '
        'ChkA18
        '
        Me.ChkA18.Location = New System.Drawing.Point(269, 430)
        Me.ChkA18.Name = "ChkA18"
        Me.ChkA18.Size = New System.Drawing.Size(16, 16)
        Me.ChkA18.TabIndex = 502
        '
        'ChkA17
        '
        Me.ChkA17.Location = New System.Drawing.Point(269, 406)
        Me.ChkA17.Name = "ChkA17"
        Me.ChkA17.Size = New System.Drawing.Size(16, 16)
        Me.ChkA17.TabIndex = 501
        '
        'ChkA16
        '
        Me.ChkA16.Location = New System.Drawing.Point(269, 382)
        Me.ChkA16.Name = "ChkA16"
        Me.ChkA16.Size = New System.Drawing.Size(16, 16)
        Me.ChkA16.TabIndex = 500
        '
        'ChkA15
        '
        Me.ChkA15.Location = New System.Drawing.Point(269, 358)
        Me.ChkA15.Name = "ChkA15"
        Me.ChkA15.Size = New System.Drawing.Size(16, 16)
        Me.ChkA15.TabIndex = 499
        '
        'ChkA14
        '
        Me.ChkA14.Location = New System.Drawing.Point(269, 334)
        Me.ChkA14.Name = "ChkA14"
        Me.ChkA14.Size = New System.Drawing.Size(16, 16)
        Me.ChkA14.TabIndex = 498
        '
        'ChkA13
        '
        Me.ChkA13.Location = New System.Drawing.Point(269, 310)
        Me.ChkA13.Name = "ChkA13"
        Me.ChkA13.Size = New System.Drawing.Size(16, 16)
        Me.ChkA13.TabIndex = 497
        '
        'ChkA12
        '
        Me.ChkA12.Location = New System.Drawing.Point(269, 286)
        Me.ChkA12.Name = "ChkA12"
        Me.ChkA12.Size = New System.Drawing.Size(16, 16)
        Me.ChkA12.TabIndex = 496
        '
        'ChkA11
        '
        Me.ChkA11.Location = New System.Drawing.Point(269, 262)
        Me.ChkA11.Name = "ChkA11"
        Me.ChkA11.Size = New System.Drawing.Size(16, 16)
        Me.ChkA11.TabIndex = 495
        '
        'TxtC10
        '
        Me.TxtC10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtC10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC10.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC10.Location = New System.Drawing.Point(2, 240)
        Me.TxtC10.Name = "TxtC10"
        Me.TxtC10.Size = New System.Drawing.Size(48, 13)
        Me.TxtC10.TabIndex = 322
        '
        'TxtC11
        '
        Me.TxtC11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtC11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC11.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC11.Location = New System.Drawing.Point(2, 264)
        Me.TxtC11.Name = "TxtC11"
        Me.TxtC11.Size = New System.Drawing.Size(48, 13)
        Me.TxtC11.TabIndex = 321
        '
        'TxtC13
        '
        Me.TxtC13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtC13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC13.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC13.Location = New System.Drawing.Point(2, 312)
        Me.TxtC13.Name = "TxtC13"
        Me.TxtC13.Size = New System.Drawing.Size(48, 13)
        Me.TxtC13.TabIndex = 320
        '
        'TxtC12
        '
        Me.TxtC12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtC12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC12.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC12.Location = New System.Drawing.Point(2, 288)
        Me.TxtC12.Name = "TxtC12"
        Me.TxtC12.Size = New System.Drawing.Size(48, 13)
        Me.TxtC12.TabIndex = 319
        '
        'ChkA9
        '
        Me.ChkA9.Location = New System.Drawing.Point(269, 214)
        Me.ChkA9.Name = "ChkA9"
        Me.ChkA9.Size = New System.Drawing.Size(16, 16)
        Me.ChkA9.TabIndex = 494
        '
        'TxtC14
        '
        Me.TxtC14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtC14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC14.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC14.Location = New System.Drawing.Point(2, 336)
        Me.TxtC14.Name = "TxtC14"
        Me.TxtC14.Size = New System.Drawing.Size(48, 13)
        Me.TxtC14.TabIndex = 318
        '
        'PanB24
        '
        Me.PanB24.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanB24.Location = New System.Drawing.Point(2, 592)
        Me.PanB24.Name = "PanB24"
        Me.PanB24.Size = New System.Drawing.Size(262, 2)
        Me.PanB24.TabIndex = 316
        '
        'TxtB24
        '
        Me.TxtB24.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtB24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtB24.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtB24.Location = New System.Drawing.Point(56, 576)
        Me.TxtB24.Name = "TxtB24"
        Me.TxtB24.Size = New System.Drawing.Size(184, 13)
        Me.TxtB24.TabIndex = 315
        Me.TxtB24.Text = "24"
        '
        'BtnB24
        '
        Me.BtnB24.ImageIndex = 0
        Me.BtnB24.ImageList = Me.ImageList2
        Me.BtnB24.Location = New System.Drawing.Point(246, 572)
        Me.BtnB24.Name = "BtnB24"
        Me.BtnB24.Size = New System.Drawing.Size(18, 18)
        Me.BtnB24.TabIndex = 314
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "")
        '
        'PanB23
        '
        Me.PanB23.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanB23.Location = New System.Drawing.Point(2, 568)
        Me.PanB23.Name = "PanB23"
        Me.PanB23.Size = New System.Drawing.Size(262, 2)
        Me.PanB23.TabIndex = 313
        '
        'ChkA7
        '
        Me.ChkA7.Location = New System.Drawing.Point(269, 166)
        Me.ChkA7.Name = "ChkA7"
        Me.ChkA7.Size = New System.Drawing.Size(16, 16)
        Me.ChkA7.TabIndex = 492
        '
        'TxtB23
        '
        Me.TxtB23.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtB23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtB23.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtB23.Location = New System.Drawing.Point(56, 552)
        Me.TxtB23.Name = "TxtB23"
        Me.TxtB23.Size = New System.Drawing.Size(184, 13)
        Me.TxtB23.TabIndex = 312
        Me.TxtB23.Text = "23"
        '
        'BtnB23
        '
        Me.BtnB23.ImageIndex = 0
        Me.BtnB23.ImageList = Me.ImageList2
        Me.BtnB23.Location = New System.Drawing.Point(246, 548)
        Me.BtnB23.Name = "BtnB23"
        Me.BtnB23.Size = New System.Drawing.Size(18, 18)
        Me.BtnB23.TabIndex = 311
        '
        'ChkA8
        '
        Me.ChkA8.Location = New System.Drawing.Point(269, 190)
        Me.ChkA8.Name = "ChkA8"
        Me.ChkA8.Size = New System.Drawing.Size(16, 16)
        Me.ChkA8.TabIndex = 493
        '
        'PanB22
        '
        Me.PanB22.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanB22.Location = New System.Drawing.Point(2, 544)
        Me.PanB22.Name = "PanB22"
        Me.PanB22.Size = New System.Drawing.Size(262, 2)
        Me.PanB22.TabIndex = 310
        '
        'TxtB22
        '
        Me.TxtB22.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtB22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtB22.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtB22.Location = New System.Drawing.Point(56, 528)
        Me.TxtB22.Name = "TxtB22"
        Me.TxtB22.Size = New System.Drawing.Size(184, 13)
        Me.TxtB22.TabIndex = 309
        Me.TxtB22.Text = "22"
        '
        'ChkA6
        '
        Me.ChkA6.Location = New System.Drawing.Point(269, 142)
        Me.ChkA6.Name = "ChkA6"
        Me.ChkA6.Size = New System.Drawing.Size(16, 16)
        Me.ChkA6.TabIndex = 491
        '
        'ChkA5
        '
        Me.ChkA5.Location = New System.Drawing.Point(269, 118)
        Me.ChkA5.Name = "ChkA5"
        Me.ChkA5.Size = New System.Drawing.Size(16, 16)
        Me.ChkA5.TabIndex = 490
        '
        'ChkA4
        '
        Me.ChkA4.Location = New System.Drawing.Point(269, 94)
        Me.ChkA4.Name = "ChkA4"
        Me.ChkA4.Size = New System.Drawing.Size(16, 16)
        Me.ChkA4.TabIndex = 489
        '
        'ChkA3
        '
        Me.ChkA3.Location = New System.Drawing.Point(269, 70)
        Me.ChkA3.Name = "ChkA3"
        Me.ChkA3.Size = New System.Drawing.Size(16, 16)
        Me.ChkA3.TabIndex = 488
        '
        'ChkA2
        '
        Me.ChkA2.Location = New System.Drawing.Point(269, 46)
        Me.ChkA2.Name = "ChkA2"
        Me.ChkA2.Size = New System.Drawing.Size(16, 16)
        Me.ChkA2.TabIndex = 487
        '
        'ChkA1
        '
        Me.ChkA1.Location = New System.Drawing.Point(269, 22)
        Me.ChkA1.Name = "ChkA1"
        Me.ChkA1.Size = New System.Drawing.Size(16, 16)
        Me.ChkA1.TabIndex = 486
        '
        'StxA24
        '
        Me.StxA24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxA24.Location = New System.Drawing.Point(270, 576)
        Me.StxA24.Name = "StxA24"
        Me.StxA24.Size = New System.Drawing.Size(12, 13)
        Me.StxA24.TabIndex = 485
        '
        'StxA23
        '
        Me.StxA23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxA23.Location = New System.Drawing.Point(270, 552)
        Me.StxA23.Name = "StxA23"
        Me.StxA23.Size = New System.Drawing.Size(12, 13)
        Me.StxA23.TabIndex = 484
        '
        'StxA22
        '
        Me.StxA22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxA22.Location = New System.Drawing.Point(270, 528)
        Me.StxA22.Name = "StxA22"
        Me.StxA22.Size = New System.Drawing.Size(12, 13)
        Me.StxA22.TabIndex = 483
        '
        'StxA21
        '
        Me.StxA21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxA21.Location = New System.Drawing.Point(270, 504)
        Me.StxA21.Name = "StxA21"
        Me.StxA21.Size = New System.Drawing.Size(12, 13)
        Me.StxA21.TabIndex = 482
        '
        'StxA20
        '
        Me.StxA20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxA20.Location = New System.Drawing.Point(270, 480)
        Me.StxA20.Name = "StxA20"
        Me.StxA20.Size = New System.Drawing.Size(12, 13)
        Me.StxA20.TabIndex = 481
        '
        'StxA19
        '
        Me.StxA19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxA19.Location = New System.Drawing.Point(270, 456)
        Me.StxA19.Name = "StxA19"
        Me.StxA19.Size = New System.Drawing.Size(12, 13)
        Me.StxA19.TabIndex = 480
        '
        'StxA18
        '
        Me.StxA18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxA18.Location = New System.Drawing.Point(270, 432)
        Me.StxA18.Name = "StxA18"
        Me.StxA18.Size = New System.Drawing.Size(12, 13)
        Me.StxA18.TabIndex = 479
        '
        'BtnB22
        '
        Me.BtnB22.ImageIndex = 0
        Me.BtnB22.ImageList = Me.ImageList2
        Me.BtnB22.Location = New System.Drawing.Point(246, 524)
        Me.BtnB22.Name = "BtnB22"
        Me.BtnB22.Size = New System.Drawing.Size(18, 18)
        Me.BtnB22.TabIndex = 308
        '
        'StxA17
        '
        Me.StxA17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxA17.Location = New System.Drawing.Point(270, 408)
        Me.StxA17.Name = "StxA17"
        Me.StxA17.Size = New System.Drawing.Size(12, 13)
        Me.StxA17.TabIndex = 478
        '
        'StxA16
        '
        Me.StxA16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxA16.Location = New System.Drawing.Point(270, 384)
        Me.StxA16.Name = "StxA16"
        Me.StxA16.Size = New System.Drawing.Size(12, 13)
        Me.StxA16.TabIndex = 477
        '
        'PanB15
        '
        Me.PanB15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanB15.Location = New System.Drawing.Point(2, 376)
        Me.PanB15.Name = "PanB15"
        Me.PanB15.Size = New System.Drawing.Size(262, 2)
        Me.PanB15.TabIndex = 289
        '
        'TxtB15
        '
        Me.TxtB15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtB15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtB15.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtB15.Location = New System.Drawing.Point(56, 360)
        Me.TxtB15.Name = "TxtB15"
        Me.TxtB15.Size = New System.Drawing.Size(184, 13)
        Me.TxtB15.TabIndex = 288
        Me.TxtB15.Text = "15"
        '
        'BtnB15
        '
        Me.BtnB15.ImageIndex = 0
        Me.BtnB15.ImageList = Me.ImageList2
        Me.BtnB15.Location = New System.Drawing.Point(246, 356)
        Me.BtnB15.Name = "BtnB15"
        Me.BtnB15.Size = New System.Drawing.Size(18, 18)
        Me.BtnB15.TabIndex = 287
        '
        'PanB14
        '
        Me.PanB14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanB14.Location = New System.Drawing.Point(2, 352)
        Me.PanB14.Name = "PanB14"
        Me.PanB14.Size = New System.Drawing.Size(262, 2)
        Me.PanB14.TabIndex = 286
        '
        'TxtB14
        '
        Me.TxtB14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtB14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtB14.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtB14.Location = New System.Drawing.Point(56, 336)
        Me.TxtB14.Name = "TxtB14"
        Me.TxtB14.Size = New System.Drawing.Size(184, 13)
        Me.TxtB14.TabIndex = 285
        Me.TxtB14.Text = "14"
        '
        'BtnB14
        '
        Me.BtnB14.ImageIndex = 0
        Me.BtnB14.ImageList = Me.ImageList2
        Me.BtnB14.Location = New System.Drawing.Point(246, 332)
        Me.BtnB14.Name = "BtnB14"
        Me.BtnB14.Size = New System.Drawing.Size(18, 18)
        Me.BtnB14.TabIndex = 284
        '
        'PanB13
        '
        Me.PanB13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanB13.Location = New System.Drawing.Point(2, 328)
        Me.PanB13.Name = "PanB13"
        Me.PanB13.Size = New System.Drawing.Size(262, 2)
        Me.PanB13.TabIndex = 283
        '
        'TxtB13
        '
        Me.TxtB13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtB13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtB13.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtB13.Location = New System.Drawing.Point(56, 312)
        Me.TxtB13.Name = "TxtB13"
        Me.TxtB13.Size = New System.Drawing.Size(184, 13)
        Me.TxtB13.TabIndex = 282
        Me.TxtB13.Text = "13"
        '
        'StxA15
        '
        Me.StxA15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxA15.Location = New System.Drawing.Point(270, 360)
        Me.StxA15.Name = "StxA15"
        Me.StxA15.Size = New System.Drawing.Size(12, 13)
        Me.StxA15.TabIndex = 476
        '
        'BtnB13
        '
        Me.BtnB13.ImageIndex = 0
        Me.BtnB13.ImageList = Me.ImageList2
        Me.BtnB13.Location = New System.Drawing.Point(246, 308)
        Me.BtnB13.Name = "BtnB13"
        Me.BtnB13.Size = New System.Drawing.Size(18, 18)
        Me.BtnB13.TabIndex = 281
        '
        'PanB12
        '
        Me.PanB12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanB12.Location = New System.Drawing.Point(2, 304)
        Me.PanB12.Name = "PanB12"
        Me.PanB12.Size = New System.Drawing.Size(262, 2)
        Me.PanB12.TabIndex = 280
        '
        'TxtB12
        '
        Me.TxtB12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtB12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtB12.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtB12.Location = New System.Drawing.Point(56, 288)
        Me.TxtB12.Name = "TxtB12"
        Me.TxtB12.Size = New System.Drawing.Size(184, 13)
        Me.TxtB12.TabIndex = 279
        Me.TxtB12.Text = "12"
        '
        'BtnB12
        '
        Me.BtnB12.ImageIndex = 0
        Me.BtnB12.ImageList = Me.ImageList2
        Me.BtnB12.Location = New System.Drawing.Point(246, 284)
        Me.BtnB12.Name = "BtnB12"
        Me.BtnB12.Size = New System.Drawing.Size(18, 18)
        Me.BtnB12.TabIndex = 278
        '
        'StxA14
        '
        Me.StxA14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxA14.Location = New System.Drawing.Point(270, 336)
        Me.StxA14.Name = "StxA14"
        Me.StxA14.Size = New System.Drawing.Size(12, 13)
        Me.StxA14.TabIndex = 475
        '
        'PanB11
        '
        Me.PanB11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanB11.Location = New System.Drawing.Point(2, 280)
        Me.PanB11.Name = "PanB11"
        Me.PanB11.Size = New System.Drawing.Size(262, 2)
        Me.PanB11.TabIndex = 277
        '
        'StxA12
        '
        Me.StxA12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxA12.Location = New System.Drawing.Point(270, 288)
        Me.StxA12.Name = "StxA12"
        Me.StxA12.Size = New System.Drawing.Size(12, 13)
        Me.StxA12.TabIndex = 473
        '
        'BtnB20
        '
        Me.BtnB20.ImageIndex = 0
        Me.BtnB20.ImageList = Me.ImageList2
        Me.BtnB20.Location = New System.Drawing.Point(246, 476)
        Me.BtnB20.Name = "BtnB20"
        Me.BtnB20.Size = New System.Drawing.Size(18, 18)
        Me.BtnB20.TabIndex = 302
        '
        'StxA11
        '
        Me.StxA11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxA11.Location = New System.Drawing.Point(270, 264)
        Me.StxA11.Name = "StxA11"
        Me.StxA11.Size = New System.Drawing.Size(12, 13)
        Me.StxA11.TabIndex = 472
        '
        'PanB19
        '
        Me.PanB19.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanB19.Location = New System.Drawing.Point(2, 472)
        Me.PanB19.Name = "PanB19"
        Me.PanB19.Size = New System.Drawing.Size(262, 2)
        Me.PanB19.TabIndex = 301
        '
        'StxA13
        '
        Me.StxA13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxA13.Location = New System.Drawing.Point(270, 312)
        Me.StxA13.Name = "StxA13"
        Me.StxA13.Size = New System.Drawing.Size(12, 13)
        Me.StxA13.TabIndex = 474
        '
        'BtnB16
        '
        Me.BtnB16.ImageIndex = 0
        Me.BtnB16.ImageList = Me.ImageList2
        Me.BtnB16.Location = New System.Drawing.Point(246, 380)
        Me.BtnB16.Name = "BtnB16"
        Me.BtnB16.Size = New System.Drawing.Size(18, 18)
        Me.BtnB16.TabIndex = 290
        '
        'StxA10
        '
        Me.StxA10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxA10.Location = New System.Drawing.Point(270, 240)
        Me.StxA10.Name = "StxA10"
        Me.StxA10.Size = New System.Drawing.Size(12, 13)
        Me.StxA10.TabIndex = 471
        '
        'TxtB19
        '
        Me.TxtB19.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtB19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtB19.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtB19.Location = New System.Drawing.Point(56, 456)
        Me.TxtB19.Name = "TxtB19"
        Me.TxtB19.Size = New System.Drawing.Size(184, 13)
        Me.TxtB19.TabIndex = 300
        Me.TxtB19.Text = "19"
        '
        'TxtB18
        '
        Me.TxtB18.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtB18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtB18.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtB18.Location = New System.Drawing.Point(56, 432)
        Me.TxtB18.Name = "TxtB18"
        Me.TxtB18.Size = New System.Drawing.Size(184, 13)
        Me.TxtB18.TabIndex = 297
        Me.TxtB18.Text = "18"
        '
        'StxA9
        '
        Me.StxA9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxA9.Location = New System.Drawing.Point(270, 216)
        Me.StxA9.Name = "StxA9"
        Me.StxA9.Size = New System.Drawing.Size(12, 13)
        Me.StxA9.TabIndex = 470
        '
        'PanB18
        '
        Me.PanB18.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanB18.Location = New System.Drawing.Point(2, 448)
        Me.PanB18.Name = "PanB18"
        Me.PanB18.Size = New System.Drawing.Size(262, 2)
        Me.PanB18.TabIndex = 298
        '
        'StxA8
        '
        Me.StxA8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxA8.Location = New System.Drawing.Point(270, 192)
        Me.StxA8.Name = "StxA8"
        Me.StxA8.Size = New System.Drawing.Size(12, 13)
        Me.StxA8.TabIndex = 469
        '
        'BtnB19
        '
        Me.BtnB19.ImageIndex = 0
        Me.BtnB19.ImageList = Me.ImageList2
        Me.BtnB19.Location = New System.Drawing.Point(246, 452)
        Me.BtnB19.Name = "BtnB19"
        Me.BtnB19.Size = New System.Drawing.Size(18, 18)
        Me.BtnB19.TabIndex = 299
        '
        'StxA6
        '
        Me.StxA6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxA6.Location = New System.Drawing.Point(270, 144)
        Me.StxA6.Name = "StxA6"
        Me.StxA6.Size = New System.Drawing.Size(12, 13)
        Me.StxA6.TabIndex = 467
        '
        'TxtB20
        '
        Me.TxtB20.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtB20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtB20.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtB20.Location = New System.Drawing.Point(56, 480)
        Me.TxtB20.Name = "TxtB20"
        Me.TxtB20.Size = New System.Drawing.Size(184, 13)
        Me.TxtB20.TabIndex = 303
        Me.TxtB20.Text = "20"
        '
        'StxA7
        '
        Me.StxA7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxA7.Location = New System.Drawing.Point(270, 168)
        Me.StxA7.Name = "StxA7"
        Me.StxA7.Size = New System.Drawing.Size(12, 13)
        Me.StxA7.TabIndex = 468
        '
        'PanB21
        '
        Me.PanB21.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanB21.Location = New System.Drawing.Point(2, 520)
        Me.PanB21.Name = "PanB21"
        Me.PanB21.Size = New System.Drawing.Size(262, 2)
        Me.PanB21.TabIndex = 307
        '
        'TxtB21
        '
        Me.TxtB21.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtB21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtB21.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtB21.Location = New System.Drawing.Point(56, 504)
        Me.TxtB21.Name = "TxtB21"
        Me.TxtB21.Size = New System.Drawing.Size(184, 13)
        Me.TxtB21.TabIndex = 306
        Me.TxtB21.Text = "21"
        '
        'PanB20
        '
        Me.PanB20.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanB20.Location = New System.Drawing.Point(2, 496)
        Me.PanB20.Name = "PanB20"
        Me.PanB20.Size = New System.Drawing.Size(262, 2)
        Me.PanB20.TabIndex = 304
        '
        'BtnB21
        '
        Me.BtnB21.ImageIndex = 0
        Me.BtnB21.ImageList = Me.ImageList2
        Me.BtnB21.Location = New System.Drawing.Point(246, 500)
        Me.BtnB21.Name = "BtnB21"
        Me.BtnB21.Size = New System.Drawing.Size(18, 18)
        Me.BtnB21.TabIndex = 305
        '
        'StxA5
        '
        Me.StxA5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxA5.Location = New System.Drawing.Point(270, 120)
        Me.StxA5.Name = "StxA5"
        Me.StxA5.Size = New System.Drawing.Size(12, 13)
        Me.StxA5.TabIndex = 466
        '
        'StxA4
        '
        Me.StxA4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxA4.Location = New System.Drawing.Point(270, 96)
        Me.StxA4.Name = "StxA4"
        Me.StxA4.Size = New System.Drawing.Size(12, 13)
        Me.StxA4.TabIndex = 465
        '
        'StxA3
        '
        Me.StxA3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxA3.Location = New System.Drawing.Point(270, 72)
        Me.StxA3.Name = "StxA3"
        Me.StxA3.Size = New System.Drawing.Size(12, 13)
        Me.StxA3.TabIndex = 464
        '
        'BtnB18
        '
        Me.BtnB18.ImageIndex = 0
        Me.BtnB18.ImageList = Me.ImageList2
        Me.BtnB18.Location = New System.Drawing.Point(246, 428)
        Me.BtnB18.Name = "BtnB18"
        Me.BtnB18.Size = New System.Drawing.Size(18, 18)
        Me.BtnB18.TabIndex = 296
        '
        'StxA2
        '
        Me.StxA2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxA2.Location = New System.Drawing.Point(270, 48)
        Me.StxA2.Name = "StxA2"
        Me.StxA2.Size = New System.Drawing.Size(12, 13)
        Me.StxA2.TabIndex = 463
        '
        'StxA1
        '
        Me.StxA1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StxA1.Location = New System.Drawing.Point(270, 24)
        Me.StxA1.Name = "StxA1"
        Me.StxA1.Size = New System.Drawing.Size(12, 13)
        Me.StxA1.TabIndex = 462
        '
        'ChkAAll
        '
        Me.ChkAAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkAAll.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
End Class
