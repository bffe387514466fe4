<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class about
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblname = New System.Windows.Forms.Label()
        Me.lblabout = New System.Windows.Forms.Label()
        Me.btnok = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblname
        '
        Me.lblname.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblname.Location = New System.Drawing.Point(12, 12)
        Me.lblname.Name = "lblname"
        Me.lblname.Size = New System.Drawing.Size(320, 28)
        Me.lblname.TabIndex = 0
        Me.lblname.Text = "work VB .net 2010"
        '
        'lblabout
        '
        Me.lblabout.Location = New System.Drawing.Point(12, 48)
        Me.lblabout.Name = "lblabout"
        Me.lblabout.Size = New System.Drawing.Size(320, 40)
        Me.lblabout.TabIndex = 1
        Me.lblabout.Text = "A calculator, a book note of addresses and an agenda of tasks and appointments."
        '
        'btnok
        '
        Me.btnok.Location = New System.Drawing.Point(257, 96)
        Me.btnok.Name = "btnok"
        Me.btnok.Size = New System.Drawing.Size(75, 24)
        Me.btnok.TabIndex = 2
        Me.btnok.Text = "ok"
        '
        'about
        '
        Me.AcceptButton = Me.btnok
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(344, 132)
        Me.Controls.Add(Me.btnok)
        Me.Controls.Add(Me.lblabout)
        Me.Controls.Add(Me.lblname)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "about"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "about"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblname As System.Windows.Forms.Label
    Friend WithEvents lblabout As System.Windows.Forms.Label
    Friend WithEvents btnok As System.Windows.Forms.Button
End Class
