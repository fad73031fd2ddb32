<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class C_frmNarration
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
        Me.lblNarration = New System.Windows.Forms.Label()
        Me.lblNarrationBase = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblNarration
        '
        Me.lblNarration.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNarration.Location = New System.Drawing.Point(246, 152)
        Me.lblNarration.Name = "lblNarration"
        Me.lblNarration.Size = New System.Drawing.Size(516, 334)
        Me.lblNarration.TabIndex = 16
        '
        'lblNarrationBase
        '
        Me.lblNarrationBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNarrationBase.Location = New System.Drawing.Point(137, 104)
        Me.lblNarrationBase.Name = "lblNarrationBase"
        Me.lblNarrationBase.Size = New System.Drawing.Size(740, 435)
        Me.lblNarrationBase.TabIndex = 17
        '
        'C_frmNarration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1008, 863)
        Me.Controls.Add(Me.lblNarration)
        Me.Controls.Add(Me.lblNarrationBase)
        Me.Name = "C_frmNarration"
        Me.Text = "C_frmNarration"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblNarration As System.Windows.Forms.Label
    Friend WithEvents lblNarrationBase As System.Windows.Forms.Label
End Class
