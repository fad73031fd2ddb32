<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelect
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
        Me.btn0 = New System.Windows.Forms.Button()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btn3 = New System.Windows.Forms.Button()
        Me.btn4 = New System.Windows.Forms.Button()
        Me.lblNote = New System.Windows.Forms.Label()
        Me.lblVolume = New System.Windows.Forms.Label()
        Me.lblNoteBase = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btn0
        '
        Me.btn0.Location = New System.Drawing.Point(27, 30)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(176, 26)
        Me.btn0.TabIndex = 0
        Me.btn0.Text = "btn0"
        Me.btn0.UseVisualStyleBackColor = True
        '
        'btn1
        '
        Me.btn1.Location = New System.Drawing.Point(27, 110)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(176, 26)
        Me.btn1.TabIndex = 1
        Me.btn1.Text = "btn1"
        Me.btn1.UseVisualStyleBackColor = True
        '
        'btn2
        '
        Me.btn2.Location = New System.Drawing.Point(27, 190)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(176, 26)
        Me.btn2.TabIndex = 2
        Me.btn2.Text = "btn2"
        Me.btn2.UseVisualStyleBackColor = True
        '
        'btn3
        '
        Me.btn3.Location = New System.Drawing.Point(27, 270)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(176, 26)
        Me.btn3.TabIndex = 3
        Me.btn3.Text = "btn3"
        Me.btn3.UseVisualStyleBackColor = True
        '
        'btn4
        '
        Me.btn4.Location = New System.Drawing.Point(27, 350)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(176, 26)
        Me.btn4.TabIndex = 4
        Me.btn4.Text = "btn4"
        Me.btn4.UseVisualStyleBackColor = True
        '
        'lblNote
        '
        Me.lblNote.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNote.Location = New System.Drawing.Point(550, 570)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(400, 250)
        Me.lblNote.TabIndex = 5
        Me.lblNote.Text = "lblNote"
        '
        'lblVolume
        '
        Me.lblVolume.BackColor = System.Drawing.Color.Transparent
        Me.lblVolume.Location = New System.Drawing.Point(936, 2)
        Me.lblVolume.Name = "lblVolume"
        Me.lblVolume.Size = New System.Drawing.Size(70, 47)
        Me.lblVolume.TabIndex = 15
        Me.lblVolume.Text = "lblVolume"
        '
        'lblNoteBase
        '
        Me.lblNoteBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNoteBase.Location = New System.Drawing.Point(512, 487)
        Me.lblNoteBase.Name = "lblNoteBase"
        Me.lblNoteBase.Size = New System.Drawing.Size(482, 362)
        Me.lblNoteBase.TabIndex = 17
        Me.lblNoteBase.Text = "lblNoteBase"
        '
        'frmSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1008, 863)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.lblNoteBase)
        Me.Controls.Add(Me.lblVolume)
        Me.Controls.Add(Me.btn4)
        Me.Controls.Add(Me.btn3)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.btn0)
        Me.Name = "frmSelect"
        Me.Text = "frmSelect"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn0 As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents lblVolume As System.Windows.Forms.Label
    Friend WithEvents lblNoteBase As System.Windows.Forms.Label

End Class
