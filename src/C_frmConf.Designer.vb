<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class C_frmConf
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
        Me.btnFont = New System.Windows.Forms.Button
        Me.lblFont = New System.Windows.Forms.Label
        Me.lblFontSize = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnFont
        '
        Me.btnFont.Location = New System.Drawing.Point(12, 12)
        Me.btnFont.Name = "btnFont"
        Me.btnFont.Size = New System.Drawing.Size(62, 31)
        Me.btnFont.TabIndex = 1
        Me.btnFont.Text = "Font設定"
        Me.btnFont.UseVisualStyleBackColor = True
        '
        'lblFont
        '
        Me.lblFont.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFont.Location = New System.Drawing.Point(80, 12)
        Me.lblFont.Name = "lblFont"
        Me.lblFont.Size = New System.Drawing.Size(121, 31)
        Me.lblFont.TabIndex = 2
        Me.lblFont.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFontSize
        '
        Me.lblFontSize.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFontSize.Location = New System.Drawing.Point(207, 12)
        Me.lblFontSize.Name = "lblFontSize"
        Me.lblFontSize.Size = New System.Drawing.Size(75, 31)
        Me.lblFontSize.TabIndex = 3
        Me.lblFontSize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(906, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 32)
        Me.Button1.TabIndex = 388
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'C_frmConf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1008, 863)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblFontSize)
        Me.Controls.Add(Me.lblFont)
        Me.Controls.Add(Me.btnFont)
        Me.Name = "C_frmConf"
        Me.Text = "C_frmConf"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnFont As System.Windows.Forms.Button
    Friend WithEvents lblFont As System.Windows.Forms.Label
    Friend WithEvents lblFontSize As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
