<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class book_search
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
        Me.lblrecord = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Btn_ok = New System.Windows.Forms.Button()
        Me.Btn_cancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblrecord
        '
        Me.lblrecord.Location = New System.Drawing.Point(8, 8)
        Me.lblrecord.Name = "lblrecord"
        Me.lblrecord.Size = New System.Drawing.Size(376, 16)
        Me.lblrecord.TabIndex = 0
        Me.lblrecord.Text = "name  first name  father name"
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(8, 28)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(376, 199)
        Me.ListBox1.TabIndex = 1
        '
        'Btn_ok
        '
        Me.Btn_ok.Location = New System.Drawing.Point(228, 234)
        Me.Btn_ok.Name = "Btn_ok"
        Me.Btn_ok.Size = New System.Drawing.Size(75, 24)
        Me.Btn_ok.TabIndex = 2
        Me.Btn_ok.Text = "ok"
        '
        'Btn_cancel
        '
        Me.Btn_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Btn_cancel.Location = New System.Drawing.Point(309, 234)
        Me.Btn_cancel.Name = "Btn_cancel"
        Me.Btn_cancel.Size = New System.Drawing.Size(75, 24)
        Me.Btn_cancel.TabIndex = 3
        Me.Btn_cancel.Text = "cancel"
        '
        'book_search
        '
        Me.AcceptButton = Me.Btn_ok
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Btn_cancel
        Me.ClientSize = New System.Drawing.Size(392, 266)
        Me.Controls.Add(Me.Btn_cancel)
        Me.Controls.Add(Me.Btn_ok)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.lblrecord)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "book_search"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "book note, find"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblrecord As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Btn_ok As System.Windows.Forms.Button
    Friend WithEvents Btn_cancel As System.Windows.Forms.Button
End Class
