<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class calculator
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(calculator))
        Me.Btndetail = New System.Windows.Forms.Button
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.CalcField = New System.Windows.Forms.TextBox
        Me.CalcRes = New System.Windows.Forms.Button
        Me.CalcPlus = New System.Windows.Forms.Button
        Me.CalcDec = New System.Windows.Forms.Button
        Me.CalcSign = New System.Windows.Forms.Button
        Me.Calc0 = New System.Windows.Forms.Button
        Me.CalcCan = New System.Windows.Forms.Button
        Me.CalcSub = New System.Windows.Forms.Button
        Me.Calc3 = New System.Windows.Forms.Button
        Me.Calc2 = New System.Windows.Forms.Button
        Me.Calc1 = New System.Windows.Forms.Button
        Me.CalcCE = New System.Windows.Forms.Button
        Me.CalcMul = New System.Windows.Forms.Button
        Me.Calc6 = New System.Windows.Forms.Button
        Me.Calc5 = New System.Windows.Forms.Button
        Me.Calc4 = New System.Windows.Forms.Button
        Me.CalcBS = New System.Windows.Forms.Button
        Me.CalcDiv = New System.Windows.Forms.Button
        Me.Calc9 = New System.Windows.Forms.Button
        Me.Calc8 = New System.Windows.Forms.Button
        Me.Calc7 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Btndetail
        '
        Me.Btndetail.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Btndetail.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Btndetail.Location = New System.Drawing.Point(300, 21)
        Me.Btndetail.Name = "Btndetail"
        Me.Btndetail.Size = New System.Drawing.Size(50, 20)
        Me.Btndetail.TabIndex = 199
        Me.Btndetail.Text = "detail"
        Me.Btndetail.UseVisualStyleBackColor = False
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ListBox1.ItemHeight = 14
        Me.ListBox1.Location = New System.Drawing.Point(372, 13)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(176, 172)
        Me.ListBox1.TabIndex = 198
        '
        'CalcField
        '
        Me.CalcField.AccessibleRole = System.Windows.Forms.AccessibleRole.StaticText
        Me.CalcField.BackColor = System.Drawing.SystemColors.Window
        Me.CalcField.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CalcField.Location = New System.Drawing.Point(12, 13)
        Me.CalcField.Name = "CalcField"
        Me.CalcField.ReadOnly = True
        Me.CalcField.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CalcField.Size = New System.Drawing.Size(184, 20)
        Me.CalcField.TabIndex = 197
        Me.CalcField.Text = "0"
        Me.CalcField.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CalcRes
        '
        Me.CalcRes.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CalcRes.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CalcRes.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CalcRes.Location = New System.Drawing.Point(204, 149)
        Me.CalcRes.Name = "CalcRes"
        Me.CalcRes.Size = New System.Drawing.Size(40, 32)
        Me.CalcRes.TabIndex = 196
        Me.CalcRes.Text = "="
        Me.CalcRes.UseVisualStyleBackColor = False
        '
        'CalcPlus
        '
        Me.CalcPlus.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CalcPlus.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CalcPlus.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CalcPlus.Location = New System.Drawing.Point(252, 101)
        Me.CalcPlus.Name = "CalcPlus"
        Me.CalcPlus.Size = New System.Drawing.Size(40, 32)
        Me.CalcPlus.TabIndex = 195
        Me.CalcPlus.Text = "+"
        Me.CalcPlus.UseVisualStyleBackColor = False
        '
        'CalcDec
        '
        Me.CalcDec.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CalcDec.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CalcDec.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CalcDec.Location = New System.Drawing.Point(156, 149)
        Me.CalcDec.Name = "CalcDec"
        Me.CalcDec.Size = New System.Drawing.Size(40, 32)
        Me.CalcDec.TabIndex = 194
        Me.CalcDec.Text = "."
        Me.CalcDec.UseVisualStyleBackColor = False
        '
        'CalcSign
        '
        Me.CalcSign.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CalcSign.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CalcSign.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CalcSign.Location = New System.Drawing.Point(108, 149)
        Me.CalcSign.Name = "CalcSign"
        Me.CalcSign.Size = New System.Drawing.Size(40, 32)
        Me.CalcSign.TabIndex = 193
        Me.CalcSign.Text = "+/-"
        Me.CalcSign.UseVisualStyleBackColor = False
        '
        'Calc0
        '
        Me.Calc0.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Calc0.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Calc0.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Calc0.Location = New System.Drawing.Point(60, 149)
        Me.Calc0.Name = "Calc0"
        Me.Calc0.Size = New System.Drawing.Size(40, 32)
        Me.Calc0.TabIndex = 192
        Me.Calc0.Text = "0"
        Me.Calc0.UseVisualStyleBackColor = False
        '
        'CalcCan
        '
        Me.CalcCan.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CalcCan.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CalcCan.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CalcCan.Location = New System.Drawing.Point(300, 53)
        Me.CalcCan.Name = "CalcCan"
        Me.CalcCan.Size = New System.Drawing.Size(50, 32)
        Me.CalcCan.TabIndex = 191
        Me.CalcCan.Text = "C"
        Me.CalcCan.UseVisualStyleBackColor = False
        '
        'CalcSub
        '
        Me.CalcSub.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CalcSub.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CalcSub.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CalcSub.Location = New System.Drawing.Point(204, 101)
        Me.CalcSub.Name = "CalcSub"
        Me.CalcSub.Size = New System.Drawing.Size(40, 32)
        Me.CalcSub.TabIndex = 190
        Me.CalcSub.Text = "-"
        Me.CalcSub.UseVisualStyleBackColor = False
        '
        'Calc3
        '
        Me.Calc3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Calc3.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Calc3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Calc3.Location = New System.Drawing.Point(60, 101)
        Me.Calc3.Name = "Calc3"
        Me.Calc3.Size = New System.Drawing.Size(40, 32)
        Me.Calc3.TabIndex = 189
        Me.Calc3.Text = "3"
        Me.Calc3.UseVisualStyleBackColor = False
        '
        'Calc2
        '
        Me.Calc2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Calc2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Calc2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Calc2.Location = New System.Drawing.Point(12, 101)
        Me.Calc2.Name = "Calc2"
        Me.Calc2.Size = New System.Drawing.Size(40, 32)
        Me.Calc2.TabIndex = 188
        Me.Calc2.Text = "2"
        Me.Calc2.UseVisualStyleBackColor = False
        '
        'Calc1
        '
        Me.Calc1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Calc1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Calc1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Calc1.Location = New System.Drawing.Point(12, 149)
        Me.Calc1.Name = "Calc1"
        Me.Calc1.Size = New System.Drawing.Size(40, 32)
        Me.Calc1.TabIndex = 187
        Me.Calc1.Text = "1"
        Me.Calc1.UseVisualStyleBackColor = False
        '
        'CalcCE
        '
        Me.CalcCE.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CalcCE.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CalcCE.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CalcCE.Location = New System.Drawing.Point(300, 101)
        Me.CalcCE.Name = "CalcCE"
        Me.CalcCE.Size = New System.Drawing.Size(50, 32)
        Me.CalcCE.TabIndex = 186
        Me.CalcCE.Text = "CE"
        Me.CalcCE.UseVisualStyleBackColor = False
        '
        'CalcMul
        '
        Me.CalcMul.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CalcMul.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CalcMul.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CalcMul.Location = New System.Drawing.Point(252, 53)
        Me.CalcMul.Name = "CalcMul"
        Me.CalcMul.Size = New System.Drawing.Size(40, 32)
        Me.CalcMul.TabIndex = 185
        Me.CalcMul.Text = "*"
        Me.CalcMul.UseVisualStyleBackColor = False
        '
        'Calc6
        '
        Me.Calc6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Calc6.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Calc6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Calc6.Location = New System.Drawing.Point(12, 53)
        Me.Calc6.Name = "Calc6"
        Me.Calc6.Size = New System.Drawing.Size(40, 32)
        Me.Calc6.TabIndex = 184
        Me.Calc6.Text = "6"
        Me.Calc6.UseVisualStyleBackColor = False
        '
        'Calc5
        '
        Me.Calc5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Calc5.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Calc5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Calc5.Location = New System.Drawing.Point(156, 101)
        Me.Calc5.Name = "Calc5"
        Me.Calc5.Size = New System.Drawing.Size(40, 32)
        Me.Calc5.TabIndex = 183
        Me.Calc5.Text = "5"
        Me.Calc5.UseVisualStyleBackColor = False
        '
        'Calc4
        '
        Me.Calc4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Calc4.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Calc4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Calc4.Location = New System.Drawing.Point(108, 101)
        Me.Calc4.Name = "Calc4"
        Me.Calc4.Size = New System.Drawing.Size(40, 32)
        Me.Calc4.TabIndex = 182
        Me.Calc4.Text = "4"
        Me.Calc4.UseVisualStyleBackColor = False
        '
        'CalcBS
        '
        Me.CalcBS.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CalcBS.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CalcBS.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CalcBS.Location = New System.Drawing.Point(252, 149)
        Me.CalcBS.Name = "CalcBS"
        Me.CalcBS.Size = New System.Drawing.Size(96, 32)
        Me.CalcBS.TabIndex = 181
        Me.CalcBS.Text = "BackSpace"
        Me.CalcBS.UseVisualStyleBackColor = False
        '
        'CalcDiv
        '
        Me.CalcDiv.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CalcDiv.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CalcDiv.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CalcDiv.Location = New System.Drawing.Point(204, 53)
        Me.CalcDiv.Name = "CalcDiv"
        Me.CalcDiv.Size = New System.Drawing.Size(40, 32)
        Me.CalcDiv.TabIndex = 180
        Me.CalcDiv.Text = "/"
        Me.CalcDiv.UseVisualStyleBackColor = False
        '
        'Calc9
        '
        Me.Calc9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Calc9.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Calc9.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Calc9.Location = New System.Drawing.Point(156, 53)
        Me.Calc9.Name = "Calc9"
        Me.Calc9.Size = New System.Drawing.Size(40, 32)
        Me.Calc9.TabIndex = 179
        Me.Calc9.Text = "9"
        Me.Calc9.UseVisualStyleBackColor = False
        '
        'Calc8
        '
        Me.Calc8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Calc8.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Calc8.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Calc8.Location = New System.Drawing.Point(108, 53)
        Me.Calc8.Name = "Calc8"
        Me.Calc8.Size = New System.Drawing.Size(40, 32)
        Me.Calc8.TabIndex = 178
        Me.Calc8.Text = "8"
        Me.Calc8.UseVisualStyleBackColor = False
        '
        'Calc7
        '
        Me.Calc7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Calc7.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Calc7.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Calc7.Location = New System.Drawing.Point(60, 53)
        Me.Calc7.Name = "Calc7"
        Me.Calc7.Size = New System.Drawing.Size(40, 32)
        Me.Calc7.TabIndex = 177
        Me.Calc7.Text = "7"
        Me.Calc7.UseVisualStyleBackColor = False
        '
        'calculator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Teal
        Me.ClientSize = New System.Drawing.Size(563, 199)
        Me.Controls.Add(Me.Btndetail)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.CalcField)
        Me.Controls.Add(Me.CalcRes)
        Me.Controls.Add(Me.CalcPlus)
        Me.Controls.Add(Me.CalcDec)
        Me.Controls.Add(Me.CalcSign)
        Me.Controls.Add(Me.Calc0)
        Me.Controls.Add(Me.CalcCan)
        Me.Controls.Add(Me.CalcSub)
        Me.Controls.Add(Me.Calc3)
        Me.Controls.Add(Me.Calc2)
        Me.Controls.Add(Me.Calc1)
        Me.Controls.Add(Me.CalcCE)
        Me.Controls.Add(Me.CalcMul)
        Me.Controls.Add(Me.Calc6)
        Me.Controls.Add(Me.Calc5)
        Me.Controls.Add(Me.Calc4)
        Me.Controls.Add(Me.CalcBS)
        Me.Controls.Add(Me.CalcDiv)
        Me.Controls.Add(Me.Calc9)
        Me.Controls.Add(Me.Calc8)
        Me.Controls.Add(Me.Calc7)
        Me.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "calculator"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "calculator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Btndetail As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents CalcField As System.Windows.Forms.TextBox
    Friend WithEvents CalcRes As System.Windows.Forms.Button
    Friend WithEvents CalcPlus As System.Windows.Forms.Button
    Friend WithEvents CalcDec As System.Windows.Forms.Button
    Friend WithEvents CalcSign As System.Windows.Forms.Button
    Friend WithEvents Calc0 As System.Windows.Forms.Button
    Friend WithEvents CalcCan As System.Windows.Forms.Button
    Friend WithEvents CalcSub As System.Windows.Forms.Button
    Friend WithEvents Calc3 As System.Windows.Forms.Button
    Friend WithEvents Calc2 As System.Windows.Forms.Button
    Friend WithEvents Calc1 As System.Windows.Forms.Button
    Friend WithEvents CalcCE As System.Windows.Forms.Button
    Friend WithEvents CalcMul As System.Windows.Forms.Button
    Friend WithEvents Calc6 As System.Windows.Forms.Button
    Friend WithEvents Calc5 As System.Windows.Forms.Button
    Friend WithEvents Calc4 As System.Windows.Forms.Button
    Friend WithEvents CalcBS As System.Windows.Forms.Button
    Friend WithEvents CalcDiv As System.Windows.Forms.Button
    Friend WithEvents Calc9 As System.Windows.Forms.Button
    Friend WithEvents Calc8 As System.Windows.Forms.Button
    Friend WithEvents Calc7 As System.Windows.Forms.Button

End Class
