<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class makeTBLhtml
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdSETbox = New System.Windows.Forms.Button()
        Me.txthtml = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'cmdSETbox
        '
        Me.cmdSETbox.AutoSize = True
        Me.cmdSETbox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdSETbox.Location = New System.Drawing.Point(10, 15)
        Me.cmdSETbox.Name = "cmdSETbox"
        Me.cmdSETbox.Size = New System.Drawing.Size(130, 35)
        Me.cmdSETbox.TabIndex = 0
        Me.cmdSETbox.Text = "htmlタグ設定"
        Me.cmdSETbox.UseVisualStyleBackColor = True
        '
        'txthtml
        '
        Me.txthtml.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txthtml.Location = New System.Drawing.Point(10, 60)
        Me.txthtml.Multiline = True
        Me.txthtml.Name = "txthtml"
        Me.txthtml.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txthtml.Size = New System.Drawing.Size(764, 490)
        Me.txthtml.TabIndex = 1
        '
        'makeTBLhtml
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.txthtml)
        Me.Controls.Add(Me.cmdSETbox)
        Me.Name = "makeTBLhtml"
        Me.Text = "makeTBLhtml"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdSETbox As System.Windows.Forms.Button
    Friend WithEvents txthtml As System.Windows.Forms.TextBox
End Class
