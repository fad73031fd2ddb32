<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDebug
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
        Me.rtbData = New System.Windows.Forms.RichTextBox()
        Me.btnUnitPlayers = New System.Windows.Forms.Button()
        Me.btnMatterAtack = New System.Windows.Forms.Button()
        Me.btnMagicAtack = New System.Windows.Forms.Button()
        Me.btnMagicRecovery = New System.Windows.Forms.Button()
        Me.btnItemCPlayers = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'rtbData
        '
        Me.rtbData.Location = New System.Drawing.Point(14, 90)
        Me.rtbData.Name = "rtbData"
        Me.rtbData.Size = New System.Drawing.Size(1270, 467)
        Me.rtbData.TabIndex = 0
        Me.rtbData.Text = ""
        '
        'btnUnitPlayers
        '
        Me.btnUnitPlayers.Location = New System.Drawing.Point(14, 12)
        Me.btnUnitPlayers.Name = "btnUnitPlayers"
        Me.btnUnitPlayers.Size = New System.Drawing.Size(108, 34)
        Me.btnUnitPlayers.TabIndex = 1
        Me.btnUnitPlayers.Text = "btnUnitPlayers"
        Me.btnUnitPlayers.UseVisualStyleBackColor = True
        '
        'btnMatterAtack
        '
        Me.btnMatterAtack.Location = New System.Drawing.Point(165, 12)
        Me.btnMatterAtack.Name = "btnMatterAtack"
        Me.btnMatterAtack.Size = New System.Drawing.Size(108, 34)
        Me.btnMatterAtack.TabIndex = 2
        Me.btnMatterAtack.Text = "btnMatterAtack"
        Me.btnMatterAtack.UseVisualStyleBackColor = True
        '
        'btnMagicAtack
        '
        Me.btnMagicAtack.Location = New System.Drawing.Point(297, 12)
        Me.btnMagicAtack.Name = "btnMagicAtack"
        Me.btnMagicAtack.Size = New System.Drawing.Size(108, 34)
        Me.btnMagicAtack.TabIndex = 3
        Me.btnMagicAtack.Text = "btnMagicAtack"
        Me.btnMagicAtack.UseVisualStyleBackColor = True
        '
        'btnMagicRecovery
        '
        Me.btnMagicRecovery.Location = New System.Drawing.Point(427, 12)
        Me.btnMagicRecovery.Name = "btnMagicRecovery"
        Me.btnMagicRecovery.Size = New System.Drawing.Size(108, 34)
        Me.btnMagicRecovery.TabIndex = 4
        Me.btnMagicRecovery.Text = "btnMagicRecovery"
        Me.btnMagicRecovery.UseVisualStyleBackColor = True
        '
        'btnItemCPlayers
        '
        Me.btnItemCPlayers.Location = New System.Drawing.Point(582, 15)
        Me.btnItemCPlayers.Name = "btnItemCPlayers"
        Me.btnItemCPlayers.Size = New System.Drawing.Size(126, 30)
        Me.btnItemCPlayers.TabIndex = 5
        Me.btnItemCPlayers.Text = "btnItemCPlayers"
        Me.btnItemCPlayers.UseVisualStyleBackColor = True
        '
        'frmDebug
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1296, 566)
        Me.Controls.Add(Me.btnItemCPlayers)
        Me.Controls.Add(Me.btnMagicRecovery)
        Me.Controls.Add(Me.btnMagicAtack)
        Me.Controls.Add(Me.btnMatterAtack)
        Me.Controls.Add(Me.btnUnitPlayers)
        Me.Controls.Add(Me.rtbData)
        Me.Name = "frmDebug"
        Me.Text = "Form1"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rtbData As System.Windows.Forms.RichTextBox
    Friend WithEvents btnUnitPlayers As System.Windows.Forms.Button
    Friend WithEvents btnMatterAtack As System.Windows.Forms.Button
    Friend WithEvents btnMagicAtack As System.Windows.Forms.Button
    Friend WithEvents btnMagicRecovery As System.Windows.Forms.Button
    Friend WithEvents btnItemCPlayers As System.Windows.Forms.Button
End Class
