Partial Class agenda
    Inherits System.Windows.Forms.Form

    Friend WithEvents ChkB16 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkB15 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkB14 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkB13 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkB12 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkB11 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkB9 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkB8 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkB7 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkB6 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkB5 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkB4 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkB3 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkB2 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkB1 As System.Windows.Forms.CheckBox
    Friend WithEvents StxB24 As System.Windows.Forms.TextBox
    Friend WithEvents StxB23 As System.Windows.Forms.TextBox
    Friend WithEvents StxB22 As System.Windows.Forms.TextBox
    Friend WithEvents StxB21 As System.Windows.Forms.TextBox
    Friend WithEvents StxB20 As System.Windows.Forms.TextBox
    Friend WithEvents StxB19 As System.Windows.Forms.TextBox
    Friend WithEvents StxB18 As System.Windows.Forms.TextBox
    Friend WithEvents StxB17 As System.Windows.Forms.TextBox
    Friend WithEvents StxB16 As System.Windows.Forms.TextBox
    Friend WithEvents StxB15 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBoxB1 As System.Windows.Forms.PictureBox
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Agendadset1 As work_VBNet_10.Agendadset

End Class
