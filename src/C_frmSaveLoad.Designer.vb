<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class C_frmSaveLoad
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnUpd = New System.Windows.Forms.Button
        Me.btnPrev = New System.Windows.Forms.Button
        Me.lv_List = New System.Windows.Forms.ListView
        Me.Button1 = New System.Windows.Forms.Button
        Me.lblLineNo = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblKbn = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnImportBGI = New System.Windows.Forms.Button
        Me.btnClearBGI = New System.Windows.Forms.Button
        Me.lblBGI = New System.Windows.Forms.Label
        Me.btnBGI = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnBGMStop = New System.Windows.Forms.Button
        Me.btnImportBGM = New System.Windows.Forms.Button
        Me.btnClearBGM = New System.Windows.Forms.Button
        Me.lblBGM = New System.Windows.Forms.Label
        Me.btnBGM = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnImportSE = New System.Windows.Forms.Button
        Me.btnClearSE = New System.Windows.Forms.Button
        Me.lblSE = New System.Windows.Forms.Label
        Me.btnSE = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtTxt = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btnUpd
        '
        Me.btnUpd.Location = New System.Drawing.Point(17, 548)
        Me.btnUpd.Name = "btnUpd"
        Me.btnUpd.Size = New System.Drawing.Size(90, 32)
        Me.btnUpd.TabIndex = 50
        Me.btnUpd.Text = "更新"
        Me.btnUpd.UseVisualStyleBackColor = True
        '
        'btnPrev
        '
        Me.btnPrev.Location = New System.Drawing.Point(795, 12)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(90, 32)
        Me.btnPrev.TabIndex = 60
        Me.btnPrev.Text = "プレビュー"
        Me.btnPrev.UseVisualStyleBackColor = True
        '
        'lv_List
        '
        Me.lv_List.Location = New System.Drawing.Point(12, 12)
        Me.lv_List.Name = "lv_List"
        Me.lv_List.Size = New System.Drawing.Size(777, 350)
        Me.lv_List.TabIndex = 0
        Me.lv_List.UseCompatibleStateImageBehavior = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(906, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 32)
        Me.Button1.TabIndex = 65
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lblLineNo
        '
        Me.lblLineNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLineNo.Location = New System.Drawing.Point(62, 387)
        Me.lblLineNo.Name = "lblLineNo"
        Me.lblLineNo.Size = New System.Drawing.Size(37, 19)
        Me.lblLineNo.TabIndex = 218
        Me.lblLineNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(15, 390)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 12)
        Me.Label6.TabIndex = 217
        Me.Label6.Text = "行番号"
        '
        'lblKbn
        '
        Me.lblKbn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKbn.Location = New System.Drawing.Point(130, 415)
        Me.lblKbn.Name = "lblKbn"
        Me.lblKbn.Size = New System.Drawing.Size(169, 19)
        Me.lblKbn.TabIndex = 485
        Me.lblKbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(17, 415)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(114, 19)
        Me.Label2.TabIndex = 484
        Me.Label2.Text = "区分"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnImportBGI
        '
        Me.btnImportBGI.Location = New System.Drawing.Point(307, 438)
        Me.btnImportBGI.Name = "btnImportBGI"
        Me.btnImportBGI.Size = New System.Drawing.Size(95, 19)
        Me.btnImportBGI.TabIndex = 10
        Me.btnImportBGI.Text = "画像取り込み"
        Me.btnImportBGI.UseVisualStyleBackColor = True
        '
        'btnClearBGI
        '
        Me.btnClearBGI.Location = New System.Drawing.Point(515, 437)
        Me.btnClearBGI.Name = "btnClearBGI"
        Me.btnClearBGI.Size = New System.Drawing.Size(41, 20)
        Me.btnClearBGI.TabIndex = 16
        Me.btnClearBGI.Text = "クリア"
        Me.btnClearBGI.UseVisualStyleBackColor = True
        '
        'lblBGI
        '
        Me.lblBGI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBGI.Location = New System.Drawing.Point(130, 437)
        Me.lblBGI.Name = "lblBGI"
        Me.lblBGI.Size = New System.Drawing.Size(169, 19)
        Me.lblBGI.TabIndex = 488
        Me.lblBGI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnBGI
        '
        Me.btnBGI.Location = New System.Drawing.Point(409, 438)
        Me.btnBGI.Name = "btnBGI"
        Me.btnBGI.Size = New System.Drawing.Size(100, 19)
        Me.btnBGI.TabIndex = 13
        Me.btnBGI.Text = "ファイル選択"
        Me.btnBGI.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(17, 437)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(114, 19)
        Me.Label4.TabIndex = 486
        Me.Label4.Text = "背景orボタン画像"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnBGMStop
        '
        Me.btnBGMStop.Location = New System.Drawing.Point(260, 462)
        Me.btnBGMStop.Name = "btnBGMStop"
        Me.btnBGMStop.Size = New System.Drawing.Size(41, 20)
        Me.btnBGMStop.TabIndex = 20
        Me.btnBGMStop.Text = "Stop"
        Me.btnBGMStop.UseVisualStyleBackColor = True
        '
        'btnImportBGM
        '
        Me.btnImportBGM.Location = New System.Drawing.Point(307, 462)
        Me.btnImportBGM.Name = "btnImportBGM"
        Me.btnImportBGM.Size = New System.Drawing.Size(95, 19)
        Me.btnImportBGM.TabIndex = 22
        Me.btnImportBGM.Text = "音声取り込み"
        Me.btnImportBGM.UseVisualStyleBackColor = True
        '
        'btnClearBGM
        '
        Me.btnClearBGM.Location = New System.Drawing.Point(515, 461)
        Me.btnClearBGM.Name = "btnClearBGM"
        Me.btnClearBGM.Size = New System.Drawing.Size(41, 20)
        Me.btnClearBGM.TabIndex = 27
        Me.btnClearBGM.Text = "クリア"
        Me.btnClearBGM.UseVisualStyleBackColor = True
        '
        'lblBGM
        '
        Me.lblBGM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBGM.Location = New System.Drawing.Point(130, 462)
        Me.lblBGM.Name = "lblBGM"
        Me.lblBGM.Size = New System.Drawing.Size(124, 19)
        Me.lblBGM.TabIndex = 493
        Me.lblBGM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnBGM
        '
        Me.btnBGM.Location = New System.Drawing.Point(409, 462)
        Me.btnBGM.Name = "btnBGM"
        Me.btnBGM.Size = New System.Drawing.Size(100, 19)
        Me.btnBGM.TabIndex = 25
        Me.btnBGM.Text = "ファイル選択"
        Me.btnBGM.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(17, 462)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(114, 19)
        Me.Label5.TabIndex = 491
        Me.Label5.Text = "BGM"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnImportSE
        '
        Me.btnImportSE.Location = New System.Drawing.Point(307, 486)
        Me.btnImportSE.Name = "btnImportSE"
        Me.btnImportSE.Size = New System.Drawing.Size(95, 19)
        Me.btnImportSE.TabIndex = 30
        Me.btnImportSE.Text = "音声取り込み"
        Me.btnImportSE.UseVisualStyleBackColor = True
        '
        'btnClearSE
        '
        Me.btnClearSE.Location = New System.Drawing.Point(515, 485)
        Me.btnClearSE.Name = "btnClearSE"
        Me.btnClearSE.Size = New System.Drawing.Size(41, 20)
        Me.btnClearSE.TabIndex = 39
        Me.btnClearSE.Text = "クリア"
        Me.btnClearSE.UseVisualStyleBackColor = True
        '
        'lblSE
        '
        Me.lblSE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSE.Location = New System.Drawing.Point(130, 485)
        Me.lblSE.Name = "lblSE"
        Me.lblSE.Size = New System.Drawing.Size(169, 19)
        Me.lblSE.TabIndex = 499
        Me.lblSE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSE
        '
        Me.btnSE.Location = New System.Drawing.Point(409, 486)
        Me.btnSE.Name = "btnSE"
        Me.btnSE.Size = New System.Drawing.Size(100, 19)
        Me.btnSE.TabIndex = 35
        Me.btnSE.Text = "ファイル選択"
        Me.btnSE.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(17, 485)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(114, 19)
        Me.Label10.TabIndex = 497
        Me.Label10.Text = "効果音"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTxt
        '
        Me.txtTxt.Location = New System.Drawing.Point(132, 511)
        Me.txtTxt.Name = "txtTxt"
        Me.txtTxt.Size = New System.Drawing.Size(421, 19)
        Me.txtTxt.TabIndex = 40
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(17, 511)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(114, 19)
        Me.Label14.TabIndex = 503
        Me.Label14.Text = "Text"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'C_frmSaveLoad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1008, 863)
        Me.Controls.Add(Me.txtTxt)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.btnImportSE)
        Me.Controls.Add(Me.btnClearSE)
        Me.Controls.Add(Me.lblSE)
        Me.Controls.Add(Me.btnSE)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.btnBGMStop)
        Me.Controls.Add(Me.btnImportBGM)
        Me.Controls.Add(Me.btnClearBGM)
        Me.Controls.Add(Me.lblBGM)
        Me.Controls.Add(Me.btnBGM)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnImportBGI)
        Me.Controls.Add(Me.btnClearBGI)
        Me.Controls.Add(Me.lblBGI)
        Me.Controls.Add(Me.btnBGI)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblKbn)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblLineNo)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnUpd)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.lv_List)
        Me.Name = "C_frmSaveLoad"
        Me.Text = "C_frmSaveLoad"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnUpd As System.Windows.Forms.Button
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents lv_List As System.Windows.Forms.ListView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblLineNo As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblKbn As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnImportBGI As System.Windows.Forms.Button
    Friend WithEvents btnClearBGI As System.Windows.Forms.Button
    Friend WithEvents lblBGI As System.Windows.Forms.Label
    Friend WithEvents btnBGI As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnBGMStop As System.Windows.Forms.Button
    Friend WithEvents btnImportBGM As System.Windows.Forms.Button
    Friend WithEvents btnClearBGM As System.Windows.Forms.Button
    Friend WithEvents lblBGM As System.Windows.Forms.Label
    Friend WithEvents btnBGM As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnImportSE As System.Windows.Forms.Button
    Friend WithEvents btnClearSE As System.Windows.Forms.Button
    Friend WithEvents lblSE As System.Windows.Forms.Label
    Friend WithEvents btnSE As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
