<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class C_frmCampe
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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblEpisode = New System.Windows.Forms.Label()
        Me.lblScenario = New System.Windows.Forms.Label()
        Me.lv_List = New System.Windows.Forms.ListView()
        Me.btnPrev = New System.Windows.Forms.Button()
        Me.btnUpd = New System.Windows.Forms.Button()
        Me.lblLineNo = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblKbn = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PanelBGI = New System.Windows.Forms.Panel()
        Me.btnImportBGI = New System.Windows.Forms.Button()
        Me.btnClearBGI = New System.Windows.Forms.Button()
        Me.lblBGI = New System.Windows.Forms.Label()
        Me.btnBGI = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PanelBGM = New System.Windows.Forms.Panel()
        Me.btnBGMStop = New System.Windows.Forms.Button()
        Me.btnImportBGM = New System.Windows.Forms.Button()
        Me.btnClearBGM = New System.Windows.Forms.Button()
        Me.lblBGM = New System.Windows.Forms.Label()
        Me.btnBGM = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PanelSE = New System.Windows.Forms.Panel()
        Me.btnImportSE = New System.Windows.Forms.Button()
        Me.btnClearSE = New System.Windows.Forms.Button()
        Me.lblSE = New System.Windows.Forms.Label()
        Me.btnSE = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PanelFontSize = New System.Windows.Forms.Panel()
        Me.txtFontSize = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PanelConfNoteID = New System.Windows.Forms.Panel()
        Me.btnClearConfNote = New System.Windows.Forms.Button()
        Me.btnConfNoteID = New System.Windows.Forms.Button()
        Me.lblConfNoteName = New System.Windows.Forms.Label()
        Me.lblConfNoteID = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PanelTxt = New System.Windows.Forms.Panel()
        Me.txtTxt = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblNextAnime = New System.Windows.Forms.Label()
        Me.lblNextScriptFile = New System.Windows.Forms.Label()
        Me.lblNextForm = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PanelSally = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btnClearUnitCompulsorySally = New System.Windows.Forms.Button()
        Me.btnUnitCompulsorySally = New System.Windows.Forms.Button()
        Me.UnitCompulsorySallyName = New System.Windows.Forms.Label()
        Me.lblUnitCompulsorySallyID = New System.Windows.Forms.Label()
        Me.btnClearUnitAbleToSally = New System.Windows.Forms.Button()
        Me.btnUnitAbleToSally = New System.Windows.Forms.Button()
        Me.lblUnitAbleToSallyName = New System.Windows.Forms.Label()
        Me.lblUnitAbleToSallyID = New System.Windows.Forms.Label()
        Me.txtMaxUnitAbleToSally = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblNo = New System.Windows.Forms.Label()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.PanelBGI.SuspendLayout()
        Me.PanelBGM.SuspendLayout()
        Me.PanelSE.SuspendLayout()
        Me.PanelFontSize.SuspendLayout()
        Me.PanelConfNoteID.SuspendLayout()
        Me.PanelTxt.SuspendLayout()
        Me.PanelSally.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(114, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 21)
        Me.Label3.TabIndex = 184
        Me.Label3.Text = "話数"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(11, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 21)
        Me.Label1.TabIndex = 183
        Me.Label1.Text = "シナリオ"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEpisode
        '
        Me.lblEpisode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEpisode.Location = New System.Drawing.Point(158, 6)
        Me.lblEpisode.Name = "lblEpisode"
        Me.lblEpisode.Size = New System.Drawing.Size(43, 21)
        Me.lblEpisode.TabIndex = 182
        Me.lblEpisode.Text = "01"
        Me.lblEpisode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblScenario
        '
        Me.lblScenario.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblScenario.Location = New System.Drawing.Point(74, 6)
        Me.lblScenario.Name = "lblScenario"
        Me.lblScenario.Size = New System.Drawing.Size(34, 21)
        Me.lblScenario.TabIndex = 181
        Me.lblScenario.Text = "01"
        Me.lblScenario.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lv_List
        '
        Me.lv_List.Location = New System.Drawing.Point(12, 33)
        Me.lv_List.Name = "lv_List"
        Me.lv_List.Size = New System.Drawing.Size(666, 757)
        Me.lv_List.TabIndex = 0
        Me.lv_List.UseCompatibleStateImageBehavior = False
        '
        'btnPrev
        '
        Me.btnPrev.Location = New System.Drawing.Point(1005, 13)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(109, 29)
        Me.btnPrev.TabIndex = 5
        Me.btnPrev.Text = "プレビュー"
        Me.btnPrev.UseVisualStyleBackColor = True
        '
        'btnUpd
        '
        Me.btnUpd.Location = New System.Drawing.Point(684, 691)
        Me.btnUpd.Name = "btnUpd"
        Me.btnUpd.Size = New System.Drawing.Size(82, 39)
        Me.btnUpd.TabIndex = 90
        Me.btnUpd.Text = "保存"
        Me.btnUpd.UseVisualStyleBackColor = True
        '
        'lblLineNo
        '
        Me.lblLineNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLineNo.Location = New System.Drawing.Point(734, 40)
        Me.lblLineNo.Name = "lblLineNo"
        Me.lblLineNo.Size = New System.Drawing.Size(37, 19)
        Me.lblLineNo.TabIndex = 216
        Me.lblLineNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(687, 43)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 12)
        Me.Label6.TabIndex = 215
        Me.Label6.Text = "行番号"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1142, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 29)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lblKbn
        '
        Me.lblKbn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKbn.Location = New System.Drawing.Point(799, 87)
        Me.lblKbn.Name = "lblKbn"
        Me.lblKbn.Size = New System.Drawing.Size(172, 19)
        Me.lblKbn.TabIndex = 458
        Me.lblKbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(686, 87)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(114, 19)
        Me.Label17.TabIndex = 457
        Me.Label17.Text = "区分"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelBGI
        '
        Me.PanelBGI.Controls.Add(Me.btnImportBGI)
        Me.PanelBGI.Controls.Add(Me.btnClearBGI)
        Me.PanelBGI.Controls.Add(Me.lblBGI)
        Me.PanelBGI.Controls.Add(Me.btnBGI)
        Me.PanelBGI.Controls.Add(Me.Label4)
        Me.PanelBGI.Location = New System.Drawing.Point(684, 119)
        Me.PanelBGI.Name = "PanelBGI"
        Me.PanelBGI.Size = New System.Drawing.Size(556, 38)
        Me.PanelBGI.TabIndex = 12
        '
        'btnImportBGI
        '
        Me.btnImportBGI.Location = New System.Drawing.Point(293, 10)
        Me.btnImportBGI.Name = "btnImportBGI"
        Me.btnImportBGI.Size = New System.Drawing.Size(95, 19)
        Me.btnImportBGI.TabIndex = 12
        Me.btnImportBGI.Text = "画像取り込み"
        Me.btnImportBGI.UseVisualStyleBackColor = True
        '
        'btnClearBGI
        '
        Me.btnClearBGI.Location = New System.Drawing.Point(501, 9)
        Me.btnClearBGI.Name = "btnClearBGI"
        Me.btnClearBGI.Size = New System.Drawing.Size(41, 20)
        Me.btnClearBGI.TabIndex = 18
        Me.btnClearBGI.Text = "クリア"
        Me.btnClearBGI.UseVisualStyleBackColor = True
        '
        'lblBGI
        '
        Me.lblBGI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBGI.Location = New System.Drawing.Point(116, 9)
        Me.lblBGI.Name = "lblBGI"
        Me.lblBGI.Size = New System.Drawing.Size(169, 19)
        Me.lblBGI.TabIndex = 462
        Me.lblBGI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnBGI
        '
        Me.btnBGI.Location = New System.Drawing.Point(395, 10)
        Me.btnBGI.Name = "btnBGI"
        Me.btnBGI.Size = New System.Drawing.Size(100, 19)
        Me.btnBGI.TabIndex = 15
        Me.btnBGI.Text = "ファイル選択"
        Me.btnBGI.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(3, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(114, 19)
        Me.Label4.TabIndex = 460
        Me.Label4.Text = "背景orボタン画像"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelBGM
        '
        Me.PanelBGM.Controls.Add(Me.btnBGMStop)
        Me.PanelBGM.Controls.Add(Me.btnImportBGM)
        Me.PanelBGM.Controls.Add(Me.btnClearBGM)
        Me.PanelBGM.Controls.Add(Me.lblBGM)
        Me.PanelBGM.Controls.Add(Me.btnBGM)
        Me.PanelBGM.Controls.Add(Me.Label5)
        Me.PanelBGM.Location = New System.Drawing.Point(684, 163)
        Me.PanelBGM.Name = "PanelBGM"
        Me.PanelBGM.Size = New System.Drawing.Size(556, 38)
        Me.PanelBGM.TabIndex = 20
        '
        'btnBGMStop
        '
        Me.btnBGMStop.Location = New System.Drawing.Point(246, 8)
        Me.btnBGMStop.Name = "btnBGMStop"
        Me.btnBGMStop.Size = New System.Drawing.Size(41, 20)
        Me.btnBGMStop.TabIndex = 20
        Me.btnBGMStop.Text = "Stop"
        Me.btnBGMStop.UseVisualStyleBackColor = True
        '
        'btnImportBGM
        '
        Me.btnImportBGM.Location = New System.Drawing.Point(293, 8)
        Me.btnImportBGM.Name = "btnImportBGM"
        Me.btnImportBGM.Size = New System.Drawing.Size(95, 19)
        Me.btnImportBGM.TabIndex = 23
        Me.btnImportBGM.Text = "音声取り込み"
        Me.btnImportBGM.UseVisualStyleBackColor = True
        '
        'btnClearBGM
        '
        Me.btnClearBGM.Location = New System.Drawing.Point(501, 7)
        Me.btnClearBGM.Name = "btnClearBGM"
        Me.btnClearBGM.Size = New System.Drawing.Size(41, 20)
        Me.btnClearBGM.TabIndex = 28
        Me.btnClearBGM.Text = "クリア"
        Me.btnClearBGM.UseVisualStyleBackColor = True
        '
        'lblBGM
        '
        Me.lblBGM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBGM.Location = New System.Drawing.Point(116, 8)
        Me.lblBGM.Name = "lblBGM"
        Me.lblBGM.Size = New System.Drawing.Size(124, 19)
        Me.lblBGM.TabIndex = 468
        Me.lblBGM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnBGM
        '
        Me.btnBGM.Location = New System.Drawing.Point(395, 8)
        Me.btnBGM.Name = "btnBGM"
        Me.btnBGM.Size = New System.Drawing.Size(100, 19)
        Me.btnBGM.TabIndex = 26
        Me.btnBGM.Text = "ファイル選択"
        Me.btnBGM.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(3, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(114, 19)
        Me.Label5.TabIndex = 466
        Me.Label5.Text = "BGM"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelSE
        '
        Me.PanelSE.Controls.Add(Me.btnImportSE)
        Me.PanelSE.Controls.Add(Me.btnClearSE)
        Me.PanelSE.Controls.Add(Me.lblSE)
        Me.PanelSE.Controls.Add(Me.btnSE)
        Me.PanelSE.Controls.Add(Me.Label11)
        Me.PanelSE.Location = New System.Drawing.Point(684, 207)
        Me.PanelSE.Name = "PanelSE"
        Me.PanelSE.Size = New System.Drawing.Size(556, 39)
        Me.PanelSE.TabIndex = 30
        '
        'btnImportSE
        '
        Me.btnImportSE.Location = New System.Drawing.Point(293, 10)
        Me.btnImportSE.Name = "btnImportSE"
        Me.btnImportSE.Size = New System.Drawing.Size(95, 19)
        Me.btnImportSE.TabIndex = 30
        Me.btnImportSE.Text = "音声取り込み"
        Me.btnImportSE.UseVisualStyleBackColor = True
        '
        'btnClearSE
        '
        Me.btnClearSE.Location = New System.Drawing.Point(501, 9)
        Me.btnClearSE.Name = "btnClearSE"
        Me.btnClearSE.Size = New System.Drawing.Size(41, 20)
        Me.btnClearSE.TabIndex = 35
        Me.btnClearSE.Text = "クリア"
        Me.btnClearSE.UseVisualStyleBackColor = True
        '
        'lblSE
        '
        Me.lblSE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSE.Location = New System.Drawing.Point(116, 9)
        Me.lblSE.Name = "lblSE"
        Me.lblSE.Size = New System.Drawing.Size(169, 19)
        Me.lblSE.TabIndex = 473
        Me.lblSE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSE
        '
        Me.btnSE.Location = New System.Drawing.Point(395, 10)
        Me.btnSE.Name = "btnSE"
        Me.btnSE.Size = New System.Drawing.Size(100, 19)
        Me.btnSE.TabIndex = 32
        Me.btnSE.Text = "ファイル選択"
        Me.btnSE.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(3, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(114, 19)
        Me.Label11.TabIndex = 471
        Me.Label11.Text = "効果音"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelFontSize
        '
        Me.PanelFontSize.Controls.Add(Me.txtFontSize)
        Me.PanelFontSize.Controls.Add(Me.Label10)
        Me.PanelFontSize.Location = New System.Drawing.Point(684, 436)
        Me.PanelFontSize.Name = "PanelFontSize"
        Me.PanelFontSize.Size = New System.Drawing.Size(556, 39)
        Me.PanelFontSize.TabIndex = 60
        '
        'txtFontSize
        '
        Me.txtFontSize.Location = New System.Drawing.Point(117, 5)
        Me.txtFontSize.Name = "txtFontSize"
        Me.txtFontSize.Size = New System.Drawing.Size(51, 19)
        Me.txtFontSize.TabIndex = 60
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(3, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(114, 19)
        Me.Label10.TabIndex = 474
        Me.Label10.Text = "フォントサイズ"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelConfNoteID
        '
        Me.PanelConfNoteID.Controls.Add(Me.btnClearConfNote)
        Me.PanelConfNoteID.Controls.Add(Me.btnConfNoteID)
        Me.PanelConfNoteID.Controls.Add(Me.lblConfNoteName)
        Me.PanelConfNoteID.Controls.Add(Me.lblConfNoteID)
        Me.PanelConfNoteID.Controls.Add(Me.Label13)
        Me.PanelConfNoteID.Location = New System.Drawing.Point(684, 481)
        Me.PanelConfNoteID.Name = "PanelConfNoteID"
        Me.PanelConfNoteID.Size = New System.Drawing.Size(556, 39)
        Me.PanelConfNoteID.TabIndex = 70
        '
        'btnClearConfNote
        '
        Me.btnClearConfNote.Location = New System.Drawing.Point(501, 7)
        Me.btnClearConfNote.Name = "btnClearConfNote"
        Me.btnClearConfNote.Size = New System.Drawing.Size(41, 20)
        Me.btnClearConfNote.TabIndex = 73
        Me.btnClearConfNote.Text = "クリア"
        Me.btnClearConfNote.UseVisualStyleBackColor = True
        '
        'btnConfNoteID
        '
        Me.btnConfNoteID.Location = New System.Drawing.Point(395, 7)
        Me.btnConfNoteID.Name = "btnConfNoteID"
        Me.btnConfNoteID.Size = New System.Drawing.Size(100, 19)
        Me.btnConfNoteID.TabIndex = 70
        Me.btnConfNoteID.Text = "ID選択"
        Me.btnConfNoteID.UseVisualStyleBackColor = True
        '
        'lblConfNoteName
        '
        Me.lblConfNoteName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConfNoteName.Location = New System.Drawing.Point(169, 8)
        Me.lblConfNoteName.Name = "lblConfNoteName"
        Me.lblConfNoteName.Size = New System.Drawing.Size(220, 19)
        Me.lblConfNoteName.TabIndex = 480
        Me.lblConfNoteName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblConfNoteID
        '
        Me.lblConfNoteID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConfNoteID.Location = New System.Drawing.Point(116, 8)
        Me.lblConfNoteID.Name = "lblConfNoteID"
        Me.lblConfNoteID.Size = New System.Drawing.Size(54, 19)
        Me.lblConfNoteID.TabIndex = 479
        Me.lblConfNoteID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(3, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(114, 19)
        Me.Label13.TabIndex = 478
        Me.Label13.Text = "Note部設定ID"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelTxt
        '
        Me.PanelTxt.Controls.Add(Me.txtTxt)
        Me.PanelTxt.Controls.Add(Me.Label12)
        Me.PanelTxt.Location = New System.Drawing.Point(684, 533)
        Me.PanelTxt.Name = "PanelTxt"
        Me.PanelTxt.Size = New System.Drawing.Size(556, 152)
        Me.PanelTxt.TabIndex = 80
        '
        'txtTxt
        '
        Me.txtTxt.Location = New System.Drawing.Point(118, 10)
        Me.txtTxt.Multiline = True
        Me.txtTxt.Name = "txtTxt"
        Me.txtTxt.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtTxt.Size = New System.Drawing.Size(421, 139)
        Me.txtTxt.TabIndex = 80
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(3, 10)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(114, 19)
        Me.Label12.TabIndex = 481
        Me.Label12.Text = "Text"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNextAnime
        '
        Me.lblNextAnime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNextAnime.Location = New System.Drawing.Point(126, 832)
        Me.lblNextAnime.Name = "lblNextAnime"
        Me.lblNextAnime.Size = New System.Drawing.Size(220, 19)
        Me.lblNextAnime.TabIndex = 495
        Me.lblNextAnime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNextScriptFile
        '
        Me.lblNextScriptFile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNextScriptFile.Location = New System.Drawing.Point(281, 809)
        Me.lblNextScriptFile.Name = "lblNextScriptFile"
        Me.lblNextScriptFile.Size = New System.Drawing.Size(220, 19)
        Me.lblNextScriptFile.TabIndex = 493
        Me.lblNextScriptFile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNextForm
        '
        Me.lblNextForm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNextForm.Location = New System.Drawing.Point(126, 809)
        Me.lblNextForm.Name = "lblNextForm"
        Me.lblNextForm.Size = New System.Drawing.Size(36, 19)
        Me.lblNextForm.TabIndex = 494
        Me.lblNextForm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(13, 832)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(114, 19)
        Me.Label7.TabIndex = 492
        Me.Label7.Text = "NextAnime"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(168, 809)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(114, 19)
        Me.Label8.TabIndex = 491
        Me.Label8.Text = "NextScriptFile"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(13, 809)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(114, 19)
        Me.Label9.TabIndex = 490
        Me.Label9.Text = "NextForm"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelSally
        '
        Me.PanelSally.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSally.Controls.Add(Me.Label19)
        Me.PanelSally.Controls.Add(Me.btnClearUnitCompulsorySally)
        Me.PanelSally.Controls.Add(Me.btnUnitCompulsorySally)
        Me.PanelSally.Controls.Add(Me.UnitCompulsorySallyName)
        Me.PanelSally.Controls.Add(Me.lblUnitCompulsorySallyID)
        Me.PanelSally.Controls.Add(Me.btnClearUnitAbleToSally)
        Me.PanelSally.Controls.Add(Me.btnUnitAbleToSally)
        Me.PanelSally.Controls.Add(Me.lblUnitAbleToSallyName)
        Me.PanelSally.Controls.Add(Me.lblUnitAbleToSallyID)
        Me.PanelSally.Controls.Add(Me.txtMaxUnitAbleToSally)
        Me.PanelSally.Controls.Add(Me.Label14)
        Me.PanelSally.Controls.Add(Me.Label15)
        Me.PanelSally.Controls.Add(Me.Label16)
        Me.PanelSally.Location = New System.Drawing.Point(684, 265)
        Me.PanelSally.Name = "PanelSally"
        Me.PanelSally.Size = New System.Drawing.Size(556, 153)
        Me.PanelSally.TabIndex = 40
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(3, 4)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(455, 19)
        Me.Label19.TabIndex = 249
        Me.Label19.Text = "※省略した場合はすべてのユニットが出撃可能となります。"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnClearUnitCompulsorySally
        '
        Me.btnClearUnitCompulsorySally.Location = New System.Drawing.Point(501, 105)
        Me.btnClearUnitCompulsorySally.Name = "btnClearUnitCompulsorySally"
        Me.btnClearUnitCompulsorySally.Size = New System.Drawing.Size(41, 20)
        Me.btnClearUnitCompulsorySally.TabIndex = 56
        Me.btnClearUnitCompulsorySally.Text = "クリア"
        Me.btnClearUnitCompulsorySally.UseVisualStyleBackColor = True
        '
        'btnUnitCompulsorySally
        '
        Me.btnUnitCompulsorySally.Location = New System.Drawing.Point(395, 105)
        Me.btnUnitCompulsorySally.Name = "btnUnitCompulsorySally"
        Me.btnUnitCompulsorySally.Size = New System.Drawing.Size(100, 19)
        Me.btnUnitCompulsorySally.TabIndex = 53
        Me.btnUnitCompulsorySally.Text = "ユニット選択"
        Me.btnUnitCompulsorySally.UseVisualStyleBackColor = True
        '
        'UnitCompulsorySallyName
        '
        Me.UnitCompulsorySallyName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnitCompulsorySallyName.Location = New System.Drawing.Point(116, 123)
        Me.UnitCompulsorySallyName.Name = "UnitCompulsorySallyName"
        Me.UnitCompulsorySallyName.Size = New System.Drawing.Size(426, 19)
        Me.UnitCompulsorySallyName.TabIndex = 247
        '
        'lblUnitCompulsorySallyID
        '
        Me.lblUnitCompulsorySallyID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnitCompulsorySallyID.Location = New System.Drawing.Point(116, 105)
        Me.lblUnitCompulsorySallyID.Name = "lblUnitCompulsorySallyID"
        Me.lblUnitCompulsorySallyID.Size = New System.Drawing.Size(273, 19)
        Me.lblUnitCompulsorySallyID.TabIndex = 246
        '
        'btnClearUnitAbleToSally
        '
        Me.btnClearUnitAbleToSally.Location = New System.Drawing.Point(501, 31)
        Me.btnClearUnitAbleToSally.Name = "btnClearUnitAbleToSally"
        Me.btnClearUnitAbleToSally.Size = New System.Drawing.Size(41, 20)
        Me.btnClearUnitAbleToSally.TabIndex = 43
        Me.btnClearUnitAbleToSally.Text = "クリア"
        Me.btnClearUnitAbleToSally.UseVisualStyleBackColor = True
        '
        'btnUnitAbleToSally
        '
        Me.btnUnitAbleToSally.Location = New System.Drawing.Point(395, 31)
        Me.btnUnitAbleToSally.Name = "btnUnitAbleToSally"
        Me.btnUnitAbleToSally.Size = New System.Drawing.Size(100, 19)
        Me.btnUnitAbleToSally.TabIndex = 40
        Me.btnUnitAbleToSally.Text = "ユニット選択"
        Me.btnUnitAbleToSally.UseVisualStyleBackColor = True
        '
        'lblUnitAbleToSallyName
        '
        Me.lblUnitAbleToSallyName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnitAbleToSallyName.Location = New System.Drawing.Point(116, 49)
        Me.lblUnitAbleToSallyName.Name = "lblUnitAbleToSallyName"
        Me.lblUnitAbleToSallyName.Size = New System.Drawing.Size(426, 19)
        Me.lblUnitAbleToSallyName.TabIndex = 243
        '
        'lblUnitAbleToSallyID
        '
        Me.lblUnitAbleToSallyID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnitAbleToSallyID.Location = New System.Drawing.Point(116, 31)
        Me.lblUnitAbleToSallyID.Name = "lblUnitAbleToSallyID"
        Me.lblUnitAbleToSallyID.Size = New System.Drawing.Size(272, 19)
        Me.lblUnitAbleToSallyID.TabIndex = 242
        '
        'txtMaxUnitAbleToSally
        '
        Me.txtMaxUnitAbleToSally.Location = New System.Drawing.Point(117, 77)
        Me.txtMaxUnitAbleToSally.Name = "txtMaxUnitAbleToSally"
        Me.txtMaxUnitAbleToSally.Size = New System.Drawing.Size(114, 19)
        Me.txtMaxUnitAbleToSally.TabIndex = 50
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(3, 105)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(114, 19)
        Me.Label14.TabIndex = 206
        Me.Label14.Text = "出撃必須ユニット"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(3, 77)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(114, 19)
        Me.Label15.TabIndex = 205
        Me.Label15.Text = "出撃可能最大ユニット数"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(3, 31)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(114, 19)
        Me.Label16.TabIndex = 204
        Me.Label16.Text = "出撃可能ユニット"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(207, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 21)
        Me.Label2.TabIndex = 498
        Me.Label2.Text = "No."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNo
        '
        Me.lblNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNo.Location = New System.Drawing.Point(251, 6)
        Me.lblNo.Name = "lblNo"
        Me.lblNo.Size = New System.Drawing.Size(43, 21)
        Me.lblNo.TabIndex = 497
        Me.lblNo.Text = "01"
        Me.lblNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnHelp
        '
        Me.btnHelp.Location = New System.Drawing.Point(862, 13)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(109, 29)
        Me.btnHelp.TabIndex = 3
        Me.btnHelp.Text = "Help"
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'C_frmCampe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1245, 863)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblNo)
        Me.Controls.Add(Me.PanelSally)
        Me.Controls.Add(Me.lblNextAnime)
        Me.Controls.Add(Me.lblNextScriptFile)
        Me.Controls.Add(Me.lblNextForm)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PanelTxt)
        Me.Controls.Add(Me.PanelConfNoteID)
        Me.Controls.Add(Me.PanelFontSize)
        Me.Controls.Add(Me.PanelSE)
        Me.Controls.Add(Me.PanelBGM)
        Me.Controls.Add(Me.PanelBGI)
        Me.Controls.Add(Me.lblKbn)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblLineNo)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnUpd)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblEpisode)
        Me.Controls.Add(Me.lblScenario)
        Me.Controls.Add(Me.lv_List)
        Me.Name = "C_frmCampe"
        Me.Text = "C_frmCampe"
        Me.PanelBGI.ResumeLayout(False)
        Me.PanelBGM.ResumeLayout(False)
        Me.PanelSE.ResumeLayout(False)
        Me.PanelFontSize.ResumeLayout(False)
        Me.PanelFontSize.PerformLayout()
        Me.PanelConfNoteID.ResumeLayout(False)
        Me.PanelTxt.ResumeLayout(False)
        Me.PanelTxt.PerformLayout()
        Me.PanelSally.ResumeLayout(False)
        Me.PanelSally.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblEpisode As System.Windows.Forms.Label
    Friend WithEvents lblScenario As System.Windows.Forms.Label
    Friend WithEvents lv_List As System.Windows.Forms.ListView
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents btnUpd As System.Windows.Forms.Button
    Friend WithEvents lblLineNo As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblKbn As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PanelBGI As System.Windows.Forms.Panel
    Friend WithEvents btnImportBGI As System.Windows.Forms.Button
    Friend WithEvents btnClearBGI As System.Windows.Forms.Button
    Friend WithEvents lblBGI As System.Windows.Forms.Label
    Friend WithEvents btnBGI As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PanelBGM As System.Windows.Forms.Panel
    Friend WithEvents btnBGMStop As System.Windows.Forms.Button
    Friend WithEvents btnImportBGM As System.Windows.Forms.Button
    Friend WithEvents btnClearBGM As System.Windows.Forms.Button
    Friend WithEvents lblBGM As System.Windows.Forms.Label
    Friend WithEvents btnBGM As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PanelSE As System.Windows.Forms.Panel
    Friend WithEvents btnImportSE As System.Windows.Forms.Button
    Friend WithEvents btnClearSE As System.Windows.Forms.Button
    Friend WithEvents lblSE As System.Windows.Forms.Label
    Friend WithEvents btnSE As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PanelFontSize As System.Windows.Forms.Panel
    Friend WithEvents txtFontSize As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PanelConfNoteID As System.Windows.Forms.Panel
    Friend WithEvents btnClearConfNote As System.Windows.Forms.Button
    Friend WithEvents btnConfNoteID As System.Windows.Forms.Button
    Friend WithEvents lblConfNoteName As System.Windows.Forms.Label
    Friend WithEvents lblConfNoteID As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PanelTxt As System.Windows.Forms.Panel
    Friend WithEvents txtTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblNextAnime As System.Windows.Forms.Label
    Friend WithEvents lblNextScriptFile As System.Windows.Forms.Label
    Friend WithEvents lblNextForm As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PanelSally As System.Windows.Forms.Panel
    Friend WithEvents txtMaxUnitAbleToSally As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents btnClearUnitAbleToSally As System.Windows.Forms.Button
    Friend WithEvents btnUnitAbleToSally As System.Windows.Forms.Button
    Friend WithEvents lblUnitAbleToSallyName As System.Windows.Forms.Label
    Friend WithEvents lblUnitAbleToSallyID As System.Windows.Forms.Label
    Friend WithEvents btnClearUnitCompulsorySally As System.Windows.Forms.Button
    Friend WithEvents btnUnitCompulsorySally As System.Windows.Forms.Button
    Friend WithEvents UnitCompulsorySallyName As System.Windows.Forms.Label
    Friend WithEvents lblUnitCompulsorySallyID As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblNo As System.Windows.Forms.Label
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
End Class
