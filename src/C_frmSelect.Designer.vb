<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class C_frmSelect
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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblEpisode = New System.Windows.Forms.Label()
        Me.lblScenario = New System.Windows.Forms.Label()
        Me.lv_List = New System.Windows.Forms.ListView()
        Me.btnPrev = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtInsLine = New System.Windows.Forms.TextBox()
        Me.btnDel = New System.Windows.Forms.Button()
        Me.btnInsert = New System.Windows.Forms.Button()
        Me.btnAddLast = New System.Windows.Forms.Button()
        Me.chkENOnly = New System.Windows.Forms.CheckBox()
        Me.kbnNO = New System.Windows.Forms.RadioButton()
        Me.kbnFO = New System.Windows.Forms.RadioButton()
        Me.kbnBU = New System.Windows.Forms.RadioButton()
        Me.lblKbn = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnUpd = New System.Windows.Forms.Button()
        Me.PanelBGM = New System.Windows.Forms.Panel()
        Me.btnBGMStop = New System.Windows.Forms.Button()
        Me.btnImportBGM = New System.Windows.Forms.Button()
        Me.btnClearBGM = New System.Windows.Forms.Button()
        Me.lblBGM = New System.Windows.Forms.Label()
        Me.btnBGM = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PanelTxt = New System.Windows.Forms.Panel()
        Me.txtTxt = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PanelConfNoteID = New System.Windows.Forms.Panel()
        Me.btnClearConfNote = New System.Windows.Forms.Button()
        Me.btnConfNoteID = New System.Windows.Forms.Button()
        Me.lblConfNoteName = New System.Windows.Forms.Label()
        Me.lblConfNoteID = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PanelFontSize = New System.Windows.Forms.Panel()
        Me.txtFontSize = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PanelSE = New System.Windows.Forms.Panel()
        Me.btnImportSE = New System.Windows.Forms.Button()
        Me.btnClearSE = New System.Windows.Forms.Button()
        Me.lblSE = New System.Windows.Forms.Label()
        Me.btnSE = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnBGI = New System.Windows.Forms.Button()
        Me.lblBGI = New System.Windows.Forms.Label()
        Me.btnClearBGI = New System.Windows.Forms.Button()
        Me.btnImportBGI = New System.Windows.Forms.Button()
        Me.PanelBGI = New System.Windows.Forms.Panel()
        Me.GB_Next = New System.Windows.Forms.GroupBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtNextScenario = New System.Windows.Forms.TextBox()
        Me.lblNextAnime = New System.Windows.Forms.Label()
        Me.lblNextScriptFile = New System.Windows.Forms.Label()
        Me.lblNextForm = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblNo = New System.Windows.Forms.Label()
        Me.lblDelLine = New System.Windows.Forms.Label()
        Me.lblUpdLine = New System.Windows.Forms.Label()
        Me.PanelBGM.SuspendLayout()
        Me.PanelTxt.SuspendLayout()
        Me.PanelConfNoteID.SuspendLayout()
        Me.PanelFontSize.SuspendLayout()
        Me.PanelSE.SuspendLayout()
        Me.PanelBGI.SuspendLayout()
        Me.GB_Next.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(114, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 21)
        Me.Label3.TabIndex = 144
        Me.Label3.Text = "話数"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(11, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 21)
        Me.Label1.TabIndex = 143
        Me.Label1.Text = "シナリオ"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEpisode
        '
        Me.lblEpisode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEpisode.Location = New System.Drawing.Point(158, 7)
        Me.lblEpisode.Name = "lblEpisode"
        Me.lblEpisode.Size = New System.Drawing.Size(43, 21)
        Me.lblEpisode.TabIndex = 142
        Me.lblEpisode.Text = "01"
        Me.lblEpisode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblScenario
        '
        Me.lblScenario.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblScenario.Location = New System.Drawing.Point(74, 7)
        Me.lblScenario.Name = "lblScenario"
        Me.lblScenario.Size = New System.Drawing.Size(34, 21)
        Me.lblScenario.TabIndex = 141
        Me.lblScenario.Text = "01"
        Me.lblScenario.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lv_List
        '
        Me.lv_List.Location = New System.Drawing.Point(11, 61)
        Me.lv_List.Name = "lv_List"
        Me.lv_List.Size = New System.Drawing.Size(390, 292)
        Me.lv_List.TabIndex = 10
        Me.lv_List.UseCompatibleStateImageBehavior = False
        '
        'btnPrev
        '
        Me.btnPrev.Location = New System.Drawing.Point(768, 16)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(109, 29)
        Me.btnPrev.TabIndex = 300
        Me.btnPrev.Text = "プレビュー"
        Me.btnPrev.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(906, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 29)
        Me.Button1.TabIndex = 310
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtInsLine
        '
        Me.txtInsLine.Location = New System.Drawing.Point(592, 641)
        Me.txtInsLine.Name = "txtInsLine"
        Me.txtInsLine.Size = New System.Drawing.Size(41, 19)
        Me.txtInsLine.TabIndex = 230
        '
        'btnDel
        '
        Me.btnDel.Location = New System.Drawing.Point(834, 636)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(137, 29)
        Me.btnDel.TabIndex = 250
        Me.btnDel.Text = "指定した行を削除"
        Me.btnDel.UseVisualStyleBackColor = True
        '
        'btnInsert
        '
        Me.btnInsert.Location = New System.Drawing.Point(636, 636)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(137, 29)
        Me.btnInsert.TabIndex = 240
        Me.btnInsert.Text = "指定した行の次に追加"
        Me.btnInsert.UseVisualStyleBackColor = True
        '
        'btnAddLast
        '
        Me.btnAddLast.Location = New System.Drawing.Point(207, 636)
        Me.btnAddLast.Name = "btnAddLast"
        Me.btnAddLast.Size = New System.Drawing.Size(137, 29)
        Me.btnAddLast.TabIndex = 200
        Me.btnAddLast.Text = "最後に追加"
        Me.btnAddLast.UseVisualStyleBackColor = True
        '
        'chkENOnly
        '
        Me.chkENOnly.AutoSize = True
        Me.chkENOnly.Location = New System.Drawing.Point(312, 10)
        Me.chkENOnly.Name = "chkENOnly"
        Me.chkENOnly.Size = New System.Drawing.Size(388, 16)
        Me.chkENOnly.TabIndex = 0
        Me.chkENOnly.Text = "この画面を省略する。※チェックをつけるとPlayerでこの画面は表示されません。"
        Me.chkENOnly.UseVisualStyleBackColor = True
        '
        'kbnNO
        '
        Me.kbnNO.AutoSize = True
        Me.kbnNO.Location = New System.Drawing.Point(659, 76)
        Me.kbnNO.Name = "kbnNO"
        Me.kbnNO.Size = New System.Drawing.Size(71, 16)
        Me.kbnNO.TabIndex = 205
        Me.kbnNO.TabStop = True
        Me.kbnNO.Text = "Note(NO)"
        Me.kbnNO.UseVisualStyleBackColor = True
        '
        'kbnFO
        '
        Me.kbnFO.AutoSize = True
        Me.kbnFO.Location = New System.Drawing.Point(583, 77)
        Me.kbnFO.Name = "kbnFO"
        Me.kbnFO.Size = New System.Drawing.Size(70, 16)
        Me.kbnFO.TabIndex = 20
        Me.kbnFO.TabStop = True
        Me.kbnFO.Text = "画面(FO)"
        Me.kbnFO.UseVisualStyleBackColor = True
        '
        'kbnBU
        '
        Me.kbnBU.AutoSize = True
        Me.kbnBU.Location = New System.Drawing.Point(736, 76)
        Me.kbnBU.Name = "kbnBU"
        Me.kbnBU.Size = New System.Drawing.Size(74, 16)
        Me.kbnBU.TabIndex = 209
        Me.kbnBU.TabStop = True
        Me.kbnBU.Text = "ボタン(BU)"
        Me.kbnBU.UseVisualStyleBackColor = True
        '
        'lblKbn
        '
        Me.lblKbn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKbn.Location = New System.Drawing.Point(531, 76)
        Me.lblKbn.Name = "lblKbn"
        Me.lblKbn.Size = New System.Drawing.Size(46, 19)
        Me.lblKbn.TabIndex = 454
        Me.lblKbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(418, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(114, 19)
        Me.Label2.TabIndex = 453
        Me.Label2.Text = "区分"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(581, 61)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(242, 12)
        Me.Label11.TabIndex = 480
        Me.Label11.Text = "※FO、NOは1つづつ。BUは最大5つまで作れます。"
        '
        'btnUpd
        '
        Me.btnUpd.Location = New System.Drawing.Point(433, 636)
        Me.btnUpd.Name = "btnUpd"
        Me.btnUpd.Size = New System.Drawing.Size(137, 29)
        Me.btnUpd.TabIndex = 210
        Me.btnUpd.Text = "更新"
        Me.btnUpd.UseVisualStyleBackColor = True
        '
        'PanelBGM
        '
        Me.PanelBGM.Controls.Add(Me.btnBGMStop)
        Me.PanelBGM.Controls.Add(Me.btnImportBGM)
        Me.PanelBGM.Controls.Add(Me.btnClearBGM)
        Me.PanelBGM.Controls.Add(Me.lblBGM)
        Me.PanelBGM.Controls.Add(Me.btnBGM)
        Me.PanelBGM.Controls.Add(Me.Label5)
        Me.PanelBGM.Location = New System.Drawing.Point(415, 151)
        Me.PanelBGM.Name = "PanelBGM"
        Me.PanelBGM.Size = New System.Drawing.Size(556, 38)
        Me.PanelBGM.TabIndex = 40
        '
        'btnBGMStop
        '
        Me.btnBGMStop.Location = New System.Drawing.Point(246, 8)
        Me.btnBGMStop.Name = "btnBGMStop"
        Me.btnBGMStop.Size = New System.Drawing.Size(41, 20)
        Me.btnBGMStop.TabIndex = 40
        Me.btnBGMStop.Text = "Stop"
        Me.btnBGMStop.UseVisualStyleBackColor = True
        '
        'btnImportBGM
        '
        Me.btnImportBGM.Location = New System.Drawing.Point(293, 8)
        Me.btnImportBGM.Name = "btnImportBGM"
        Me.btnImportBGM.Size = New System.Drawing.Size(95, 19)
        Me.btnImportBGM.TabIndex = 42
        Me.btnImportBGM.Text = "音声取り込み"
        Me.btnImportBGM.UseVisualStyleBackColor = True
        '
        'btnClearBGM
        '
        Me.btnClearBGM.Location = New System.Drawing.Point(501, 7)
        Me.btnClearBGM.Name = "btnClearBGM"
        Me.btnClearBGM.Size = New System.Drawing.Size(41, 20)
        Me.btnClearBGM.TabIndex = 49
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
        Me.btnBGM.TabIndex = 45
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
        'PanelTxt
        '
        Me.PanelTxt.Controls.Add(Me.txtTxt)
        Me.PanelTxt.Controls.Add(Me.Label14)
        Me.PanelTxt.Location = New System.Drawing.Point(415, 332)
        Me.PanelTxt.Name = "PanelTxt"
        Me.PanelTxt.Size = New System.Drawing.Size(556, 118)
        Me.PanelTxt.TabIndex = 80
        '
        'txtTxt
        '
        Me.txtTxt.Location = New System.Drawing.Point(118, 10)
        Me.txtTxt.Multiline = True
        Me.txtTxt.Name = "txtTxt"
        Me.txtTxt.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtTxt.Size = New System.Drawing.Size(421, 99)
        Me.txtTxt.TabIndex = 80
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(3, 10)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(114, 19)
        Me.Label14.TabIndex = 481
        Me.Label14.Text = "Text"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelConfNoteID
        '
        Me.PanelConfNoteID.Controls.Add(Me.btnClearConfNote)
        Me.PanelConfNoteID.Controls.Add(Me.btnConfNoteID)
        Me.PanelConfNoteID.Controls.Add(Me.lblConfNoteName)
        Me.PanelConfNoteID.Controls.Add(Me.lblConfNoteID)
        Me.PanelConfNoteID.Controls.Add(Me.Label17)
        Me.PanelConfNoteID.Location = New System.Drawing.Point(415, 287)
        Me.PanelConfNoteID.Name = "PanelConfNoteID"
        Me.PanelConfNoteID.Size = New System.Drawing.Size(556, 39)
        Me.PanelConfNoteID.TabIndex = 70
        '
        'btnClearConfNote
        '
        Me.btnClearConfNote.Location = New System.Drawing.Point(501, 7)
        Me.btnClearConfNote.Name = "btnClearConfNote"
        Me.btnClearConfNote.Size = New System.Drawing.Size(41, 20)
        Me.btnClearConfNote.TabIndex = 75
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
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(3, 8)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(114, 19)
        Me.Label17.TabIndex = 478
        Me.Label17.Text = "Note部設定ID"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelFontSize
        '
        Me.PanelFontSize.Controls.Add(Me.txtFontSize)
        Me.PanelFontSize.Controls.Add(Me.Label16)
        Me.PanelFontSize.Location = New System.Drawing.Point(415, 240)
        Me.PanelFontSize.Name = "PanelFontSize"
        Me.PanelFontSize.Size = New System.Drawing.Size(556, 39)
        Me.PanelFontSize.TabIndex = 60
        '
        'txtFontSize
        '
        Me.txtFontSize.Location = New System.Drawing.Point(118, 5)
        Me.txtFontSize.Name = "txtFontSize"
        Me.txtFontSize.Size = New System.Drawing.Size(51, 19)
        Me.txtFontSize.TabIndex = 60
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(3, 5)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(114, 19)
        Me.Label16.TabIndex = 474
        Me.Label16.Text = "フォントサイズ"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelSE
        '
        Me.PanelSE.Controls.Add(Me.btnImportSE)
        Me.PanelSE.Controls.Add(Me.btnClearSE)
        Me.PanelSE.Controls.Add(Me.lblSE)
        Me.PanelSE.Controls.Add(Me.btnSE)
        Me.PanelSE.Controls.Add(Me.Label10)
        Me.PanelSE.Location = New System.Drawing.Point(415, 195)
        Me.PanelSE.Name = "PanelSE"
        Me.PanelSE.Size = New System.Drawing.Size(556, 39)
        Me.PanelSE.TabIndex = 50
        '
        'btnImportSE
        '
        Me.btnImportSE.Location = New System.Drawing.Point(293, 10)
        Me.btnImportSE.Name = "btnImportSE"
        Me.btnImportSE.Size = New System.Drawing.Size(95, 19)
        Me.btnImportSE.TabIndex = 50
        Me.btnImportSE.Text = "音声取り込み"
        Me.btnImportSE.UseVisualStyleBackColor = True
        '
        'btnClearSE
        '
        Me.btnClearSE.Location = New System.Drawing.Point(501, 9)
        Me.btnClearSE.Name = "btnClearSE"
        Me.btnClearSE.Size = New System.Drawing.Size(41, 20)
        Me.btnClearSE.TabIndex = 59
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
        Me.btnSE.TabIndex = 55
        Me.btnSE.Text = "ファイル選択"
        Me.btnSE.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(3, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(114, 19)
        Me.Label10.TabIndex = 471
        Me.Label10.Text = "効果音"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'btnBGI
        '
        Me.btnBGI.Location = New System.Drawing.Point(395, 10)
        Me.btnBGI.Name = "btnBGI"
        Me.btnBGI.Size = New System.Drawing.Size(100, 19)
        Me.btnBGI.TabIndex = 33
        Me.btnBGI.Text = "ファイル選択"
        Me.btnBGI.UseVisualStyleBackColor = True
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
        'btnClearBGI
        '
        Me.btnClearBGI.Location = New System.Drawing.Point(501, 9)
        Me.btnClearBGI.Name = "btnClearBGI"
        Me.btnClearBGI.Size = New System.Drawing.Size(41, 20)
        Me.btnClearBGI.TabIndex = 36
        Me.btnClearBGI.Text = "クリア"
        Me.btnClearBGI.UseVisualStyleBackColor = True
        '
        'btnImportBGI
        '
        Me.btnImportBGI.Location = New System.Drawing.Point(293, 10)
        Me.btnImportBGI.Name = "btnImportBGI"
        Me.btnImportBGI.Size = New System.Drawing.Size(95, 19)
        Me.btnImportBGI.TabIndex = 30
        Me.btnImportBGI.Text = "画像取り込み"
        Me.btnImportBGI.UseVisualStyleBackColor = True
        '
        'PanelBGI
        '
        Me.PanelBGI.Controls.Add(Me.btnImportBGI)
        Me.PanelBGI.Controls.Add(Me.btnClearBGI)
        Me.PanelBGI.Controls.Add(Me.lblBGI)
        Me.PanelBGI.Controls.Add(Me.btnBGI)
        Me.PanelBGI.Controls.Add(Me.Label4)
        Me.PanelBGI.Location = New System.Drawing.Point(415, 107)
        Me.PanelBGI.Name = "PanelBGI"
        Me.PanelBGI.Size = New System.Drawing.Size(556, 38)
        Me.PanelBGI.TabIndex = 30
        '
        'GB_Next
        '
        Me.GB_Next.Controls.Add(Me.RadioButton2)
        Me.GB_Next.Controls.Add(Me.RadioButton1)
        Me.GB_Next.Controls.Add(Me.Label15)
        Me.GB_Next.Controls.Add(Me.txtNextScenario)
        Me.GB_Next.Controls.Add(Me.lblNextAnime)
        Me.GB_Next.Controls.Add(Me.lblNextScriptFile)
        Me.GB_Next.Controls.Add(Me.lblNextForm)
        Me.GB_Next.Controls.Add(Me.Label7)
        Me.GB_Next.Controls.Add(Me.Label8)
        Me.GB_Next.Controls.Add(Me.Label9)
        Me.GB_Next.Location = New System.Drawing.Point(415, 459)
        Me.GB_Next.Name = "GB_Next"
        Me.GB_Next.Size = New System.Drawing.Size(560, 152)
        Me.GB_Next.TabIndex = 100
        Me.GB_Next.TabStop = False
        Me.GB_Next.Text = "ボタン押下時に遷移するシナリオを選択してください"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(35, 60)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(59, 16)
        Me.RadioButton2.TabIndex = 110
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "シナリオ"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(35, 26)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(147, 16)
        Me.RadioButton1.TabIndex = 100
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "このシナリオの次のパートへ"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(126, 62)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(15, 12)
        Me.Label15.TabIndex = 501
        Me.Label15.Text = "へ"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNextScenario
        '
        Me.txtNextScenario.Location = New System.Drawing.Point(92, 59)
        Me.txtNextScenario.Name = "txtNextScenario"
        Me.txtNextScenario.Size = New System.Drawing.Size(33, 19)
        Me.txtNextScenario.TabIndex = 115
        '
        'lblNextAnime
        '
        Me.lblNextAnime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNextAnime.Location = New System.Drawing.Point(151, 122)
        Me.lblNextAnime.Name = "lblNextAnime"
        Me.lblNextAnime.Size = New System.Drawing.Size(220, 19)
        Me.lblNextAnime.TabIndex = 496
        Me.lblNextAnime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNextScriptFile
        '
        Me.lblNextScriptFile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNextScriptFile.Location = New System.Drawing.Point(306, 99)
        Me.lblNextScriptFile.Name = "lblNextScriptFile"
        Me.lblNextScriptFile.Size = New System.Drawing.Size(220, 19)
        Me.lblNextScriptFile.TabIndex = 494
        Me.lblNextScriptFile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNextForm
        '
        Me.lblNextForm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNextForm.Location = New System.Drawing.Point(151, 99)
        Me.lblNextForm.Name = "lblNextForm"
        Me.lblNextForm.Size = New System.Drawing.Size(36, 19)
        Me.lblNextForm.TabIndex = 495
        Me.lblNextForm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(38, 122)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(114, 19)
        Me.Label7.TabIndex = 493
        Me.Label7.Text = "NextAnime"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(193, 99)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(114, 19)
        Me.Label8.TabIndex = 492
        Me.Label8.Text = "NextScriptFile"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(38, 99)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(114, 19)
        Me.Label9.TabIndex = 491
        Me.Label9.Text = "NextForm"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(207, 7)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 21)
        Me.Label12.TabIndex = 500
        Me.Label12.Text = "No."
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNo
        '
        Me.lblNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNo.Location = New System.Drawing.Point(251, 7)
        Me.lblNo.Name = "lblNo"
        Me.lblNo.Size = New System.Drawing.Size(43, 21)
        Me.lblNo.TabIndex = 499
        Me.lblNo.Text = "01"
        Me.lblNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDelLine
        '
        Me.lblDelLine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDelLine.Location = New System.Drawing.Point(788, 640)
        Me.lblDelLine.Name = "lblDelLine"
        Me.lblDelLine.Size = New System.Drawing.Size(43, 21)
        Me.lblDelLine.TabIndex = 501
        Me.lblDelLine.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUpdLine
        '
        Me.lblUpdLine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUpdLine.Location = New System.Drawing.Point(386, 640)
        Me.lblUpdLine.Name = "lblUpdLine"
        Me.lblUpdLine.Size = New System.Drawing.Size(41, 19)
        Me.lblUpdLine.TabIndex = 502
        '
        'C_frmSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1008, 863)
        Me.Controls.Add(Me.lblUpdLine)
        Me.Controls.Add(Me.lblDelLine)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lblNo)
        Me.Controls.Add(Me.GB_Next)
        Me.Controls.Add(Me.PanelTxt)
        Me.Controls.Add(Me.PanelConfNoteID)
        Me.Controls.Add(Me.PanelFontSize)
        Me.Controls.Add(Me.PanelSE)
        Me.Controls.Add(Me.PanelBGM)
        Me.Controls.Add(Me.PanelBGI)
        Me.Controls.Add(Me.btnUpd)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lblKbn)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.kbnNO)
        Me.Controls.Add(Me.kbnFO)
        Me.Controls.Add(Me.kbnBU)
        Me.Controls.Add(Me.chkENOnly)
        Me.Controls.Add(Me.txtInsLine)
        Me.Controls.Add(Me.btnDel)
        Me.Controls.Add(Me.btnInsert)
        Me.Controls.Add(Me.btnAddLast)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblEpisode)
        Me.Controls.Add(Me.lblScenario)
        Me.Controls.Add(Me.lv_List)
        Me.Name = "C_frmSelect"
        Me.Text = "C_frmSelect"
        Me.PanelBGM.ResumeLayout(False)
        Me.PanelTxt.ResumeLayout(False)
        Me.PanelTxt.PerformLayout()
        Me.PanelConfNoteID.ResumeLayout(False)
        Me.PanelFontSize.ResumeLayout(False)
        Me.PanelFontSize.PerformLayout()
        Me.PanelSE.ResumeLayout(False)
        Me.PanelBGI.ResumeLayout(False)
        Me.GB_Next.ResumeLayout(False)
        Me.GB_Next.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblEpisode As System.Windows.Forms.Label
    Friend WithEvents lblScenario As System.Windows.Forms.Label
    Friend WithEvents lv_List As System.Windows.Forms.ListView
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtInsLine As System.Windows.Forms.TextBox
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents btnInsert As System.Windows.Forms.Button
    Friend WithEvents btnAddLast As System.Windows.Forms.Button
    Friend WithEvents chkENOnly As System.Windows.Forms.CheckBox
    Friend WithEvents kbnNO As System.Windows.Forms.RadioButton
    Friend WithEvents kbnFO As System.Windows.Forms.RadioButton
    Friend WithEvents kbnBU As System.Windows.Forms.RadioButton
    Friend WithEvents lblKbn As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnUpd As System.Windows.Forms.Button
    Friend WithEvents PanelBGM As System.Windows.Forms.Panel
    Friend WithEvents btnBGMStop As System.Windows.Forms.Button
    Friend WithEvents btnImportBGM As System.Windows.Forms.Button
    Friend WithEvents btnClearBGM As System.Windows.Forms.Button
    Friend WithEvents lblBGM As System.Windows.Forms.Label
    Friend WithEvents btnBGM As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PanelTxt As System.Windows.Forms.Panel
    Friend WithEvents PanelConfNoteID As System.Windows.Forms.Panel
    Friend WithEvents PanelFontSize As System.Windows.Forms.Panel
    Friend WithEvents txtFontSize As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PanelSE As System.Windows.Forms.Panel
    Friend WithEvents btnImportSE As System.Windows.Forms.Button
    Friend WithEvents btnClearSE As System.Windows.Forms.Button
    Friend WithEvents lblSE As System.Windows.Forms.Label
    Friend WithEvents btnSE As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents btnClearConfNote As System.Windows.Forms.Button
    Friend WithEvents btnConfNoteID As System.Windows.Forms.Button
    Friend WithEvents lblConfNoteName As System.Windows.Forms.Label
    Friend WithEvents lblConfNoteID As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnBGI As System.Windows.Forms.Button
    Friend WithEvents lblBGI As System.Windows.Forms.Label
    Friend WithEvents btnClearBGI As System.Windows.Forms.Button
    Friend WithEvents btnImportBGI As System.Windows.Forms.Button
    Friend WithEvents PanelBGI As System.Windows.Forms.Panel
    Friend WithEvents GB_Next As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtNextScenario As System.Windows.Forms.TextBox
    Friend WithEvents lblNextAnime As System.Windows.Forms.Label
    Friend WithEvents lblNextScriptFile As System.Windows.Forms.Label
    Friend WithEvents lblNextForm As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblNo As System.Windows.Forms.Label
    Friend WithEvents lblDelLine As System.Windows.Forms.Label
    Friend WithEvents lblUpdLine As System.Windows.Forms.Label
End Class
