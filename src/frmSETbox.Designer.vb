<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSETbox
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
        Me.txthtml_child = New System.Windows.Forms.TextBox()
        Me.cmdset = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmdcancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txthtml_child
        '
        Me.txthtml_child.Location = New System.Drawing.Point(10, 60)
        Me.txthtml_child.Multiline = True
        Me.txthtml_child.Name = "txthtml_child"
        Me.txthtml_child.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txthtml_child.Size = New System.Drawing.Size(495, 300)
        Me.txthtml_child.TabIndex = 0
        '
        'cmdset
        '
        Me.cmdset.AutoSize = True
        Me.cmdset.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdset.Location = New System.Drawing.Point(340, 15)
        Me.cmdset.Name = "cmdset"
        Me.cmdset.Size = New System.Drawing.Size(80, 35)
        Me.cmdset.TabIndex = 1
        Me.cmdset.Text = "設定"
        Me.cmdset.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(15, 30)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(254, 16)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "設定するhtmlタグを貼り付けてください。"
        '
        'cmdcancel
        '
        Me.cmdcancel.AutoSize = True
        Me.cmdcancel.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdcancel.Location = New System.Drawing.Point(425, 15)
        Me.cmdcancel.Name = "cmdcancel"
        Me.cmdcancel.Size = New System.Drawing.Size(80, 36)
        Me.cmdcancel.TabIndex = 26
        Me.cmdcancel.Text = "設定せずに" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "閉じる"
        Me.cmdcancel.UseVisualStyleBackColor = True
        '
        'frmSETbox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(513, 367)
        Me.Controls.Add(Me.cmdcancel)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.cmdset)
        Me.Controls.Add(Me.txthtml_child)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSETbox"
        Me.Text = "htmlタグ設定"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txthtml_child As System.Windows.Forms.TextBox
    Friend WithEvents cmdset As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmdcancel As System.Windows.Forms.Button
End Class
