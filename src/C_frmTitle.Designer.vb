<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class C_frmTitle
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtFontSize = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.btnImportBGI = New System.Windows.Forms.Button()
        Me.btnClearBGI = New System.Windows.Forms.Button()
        Me.lblBGIForm = New System.Windows.Forms.Label()
        Me.btnBGI = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtTextNewGame = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtTextLoad = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtTextShutDown = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnImportImgNewGame = New System.Windows.Forms.Button()
        Me.btnClearImgNewGame = New System.Windows.Forms.Button()
        Me.lblImgNewGame = New System.Windows.Forms.Label()
        Me.btnImgNewGame = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnImportImgLoad = New System.Windows.Forms.Button()
        Me.btnClearImgLoad = New System.Windows.Forms.Button()
        Me.lblImgLoad = New System.Windows.Forms.Label()
        Me.btnImgLoad = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnImportImgShutDown = New System.Windows.Forms.Button()
        Me.btnClearImgShutDown = New System.Windows.Forms.Button()
        Me.lblImgShutDown = New System.Windows.Forms.Label()
        Me.btnImgShutDown = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnImportBGMForm = New System.Windows.Forms.Button()
        Me.btnClearBGMForm = New System.Windows.Forms.Button()
        Me.lblBGMForm = New System.Windows.Forms.Label()
        Me.btnBGMForm = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnImportSoundEfectForm = New System.Windows.Forms.Button()
        Me.btnClearSoundEfectForm = New System.Windows.Forms.Button()
        Me.lblSoundEfectForm = New System.Windows.Forms.Label()
        Me.btnSoundEfectForm = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnImportSoundEfectNewGame = New System.Windows.Forms.Button()
        Me.btnClearSoundEfectNewGame = New System.Windows.Forms.Button()
        Me.lblSoundEfectNewGame = New System.Windows.Forms.Label()
        Me.btnSoundEfectNewGame = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnImportSoundEfectLoad = New System.Windows.Forms.Button()
        Me.btnClearSoundEfectLoad = New System.Windows.Forms.Button()
        Me.lblSoundEfectLoad = New System.Windows.Forms.Label()
        Me.btnSoundEfectLoad = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnImportSoundEfectShutDown = New System.Windows.Forms.Button()
        Me.btnClearSoundEfectShutDown = New System.Windows.Forms.Button()
        Me.lblSoundEfectShutDown = New System.Windows.Forms.Label()
        Me.btnSoundEfectShutDown = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnPrev = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtFontSize
        '
        Me.txtFontSize.Location = New System.Drawing.Point(176, 30)
        Me.txtFontSize.Name = "txtFontSize"
        Me.txtFontSize.Size = New System.Drawing.Size(51, 19)
        Me.txtFontSize.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(12, 30)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(164, 19)
        Me.Label16.TabIndex = 439
        Me.Label16.Text = "フォントサイズ"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnImportBGI
        '
        Me.btnImportBGI.Location = New System.Drawing.Point(352, 53)
        Me.btnImportBGI.Name = "btnImportBGI"
        Me.btnImportBGI.Size = New System.Drawing.Size(95, 19)
        Me.btnImportBGI.TabIndex = 30
        Me.btnImportBGI.Text = "画像取り込み"
        Me.btnImportBGI.UseVisualStyleBackColor = True
        '
        'btnClearBGI
        '
        Me.btnClearBGI.Location = New System.Drawing.Point(560, 52)
        Me.btnClearBGI.Name = "btnClearBGI"
        Me.btnClearBGI.Size = New System.Drawing.Size(41, 20)
        Me.btnClearBGI.TabIndex = 39
        Me.btnClearBGI.Text = "クリア"
        Me.btnClearBGI.UseVisualStyleBackColor = True
        '
        'lblBGIForm
        '
        Me.lblBGIForm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBGIForm.Location = New System.Drawing.Point(175, 52)
        Me.lblBGIForm.Name = "lblBGIForm"
        Me.lblBGIForm.Size = New System.Drawing.Size(169, 19)
        Me.lblBGIForm.TabIndex = 442
        Me.lblBGIForm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnBGI
        '
        Me.btnBGI.Location = New System.Drawing.Point(454, 53)
        Me.btnBGI.Name = "btnBGI"
        Me.btnBGI.Size = New System.Drawing.Size(100, 19)
        Me.btnBGI.TabIndex = 35
        Me.btnBGI.Text = "ファイル選択"
        Me.btnBGI.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(12, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(164, 19)
        Me.Label4.TabIndex = 440
        Me.Label4.Text = "背景画像"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTextNewGame
        '
        Me.txtTextNewGame.Location = New System.Drawing.Point(176, 75)
        Me.txtTextNewGame.Name = "txtTextNewGame"
        Me.txtTextNewGame.Size = New System.Drawing.Size(167, 19)
        Me.txtTextNewGame.TabIndex = 50
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(12, 75)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(164, 19)
        Me.Label7.TabIndex = 446
        Me.Label7.Text = "NewGameボタンに表示する文字"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTextLoad
        '
        Me.txtTextLoad.Location = New System.Drawing.Point(176, 99)
        Me.txtTextLoad.Name = "txtTextLoad"
        Me.txtTextLoad.Size = New System.Drawing.Size(167, 19)
        Me.txtTextLoad.TabIndex = 80
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(12, 99)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(164, 19)
        Me.Label1.TabIndex = 448
        Me.Label1.Text = "Loadボタンに表示する文字"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTextShutDown
        '
        Me.txtTextShutDown.Location = New System.Drawing.Point(176, 123)
        Me.txtTextShutDown.Name = "txtTextShutDown"
        Me.txtTextShutDown.Size = New System.Drawing.Size(167, 19)
        Me.txtTextShutDown.TabIndex = 110
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(12, 123)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(164, 19)
        Me.Label2.TabIndex = 450
        Me.Label2.Text = "ShotDownボタンに表示する文字"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnImportImgNewGame
        '
        Me.btnImportImgNewGame.Location = New System.Drawing.Point(352, 146)
        Me.btnImportImgNewGame.Name = "btnImportImgNewGame"
        Me.btnImportImgNewGame.Size = New System.Drawing.Size(95, 19)
        Me.btnImportImgNewGame.TabIndex = 130
        Me.btnImportImgNewGame.Text = "画像取り込み"
        Me.btnImportImgNewGame.UseVisualStyleBackColor = True
        '
        'btnClearImgNewGame
        '
        Me.btnClearImgNewGame.Location = New System.Drawing.Point(560, 145)
        Me.btnClearImgNewGame.Name = "btnClearImgNewGame"
        Me.btnClearImgNewGame.Size = New System.Drawing.Size(41, 20)
        Me.btnClearImgNewGame.TabIndex = 139
        Me.btnClearImgNewGame.Text = "クリア"
        Me.btnClearImgNewGame.UseVisualStyleBackColor = True
        '
        'lblImgNewGame
        '
        Me.lblImgNewGame.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblImgNewGame.Location = New System.Drawing.Point(175, 145)
        Me.lblImgNewGame.Name = "lblImgNewGame"
        Me.lblImgNewGame.Size = New System.Drawing.Size(169, 19)
        Me.lblImgNewGame.TabIndex = 453
        Me.lblImgNewGame.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnImgNewGame
        '
        Me.btnImgNewGame.Location = New System.Drawing.Point(454, 146)
        Me.btnImgNewGame.Name = "btnImgNewGame"
        Me.btnImgNewGame.Size = New System.Drawing.Size(100, 19)
        Me.btnImgNewGame.TabIndex = 135
        Me.btnImgNewGame.Text = "ファイル選択"
        Me.btnImgNewGame.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(12, 145)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(164, 19)
        Me.Label5.TabIndex = 451
        Me.Label5.Text = "NewGameボタン画像"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnImportImgLoad
        '
        Me.btnImportImgLoad.Location = New System.Drawing.Point(352, 169)
        Me.btnImportImgLoad.Name = "btnImportImgLoad"
        Me.btnImportImgLoad.Size = New System.Drawing.Size(95, 19)
        Me.btnImportImgLoad.TabIndex = 150
        Me.btnImportImgLoad.Text = "画像取り込み"
        Me.btnImportImgLoad.UseVisualStyleBackColor = True
        '
        'btnClearImgLoad
        '
        Me.btnClearImgLoad.Location = New System.Drawing.Point(560, 168)
        Me.btnClearImgLoad.Name = "btnClearImgLoad"
        Me.btnClearImgLoad.Size = New System.Drawing.Size(41, 20)
        Me.btnClearImgLoad.TabIndex = 155
        Me.btnClearImgLoad.Text = "クリア"
        Me.btnClearImgLoad.UseVisualStyleBackColor = True
        '
        'lblImgLoad
        '
        Me.lblImgLoad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblImgLoad.Location = New System.Drawing.Point(175, 168)
        Me.lblImgLoad.Name = "lblImgLoad"
        Me.lblImgLoad.Size = New System.Drawing.Size(169, 19)
        Me.lblImgLoad.TabIndex = 458
        Me.lblImgLoad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnImgLoad
        '
        Me.btnImgLoad.Location = New System.Drawing.Point(454, 169)
        Me.btnImgLoad.Name = "btnImgLoad"
        Me.btnImgLoad.Size = New System.Drawing.Size(100, 19)
        Me.btnImgLoad.TabIndex = 152
        Me.btnImgLoad.Text = "ファイル選択"
        Me.btnImgLoad.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(12, 168)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(164, 19)
        Me.Label6.TabIndex = 456
        Me.Label6.Text = "Loadボタン画像"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnImportImgShutDown
        '
        Me.btnImportImgShutDown.Location = New System.Drawing.Point(352, 192)
        Me.btnImportImgShutDown.Name = "btnImportImgShutDown"
        Me.btnImportImgShutDown.Size = New System.Drawing.Size(95, 19)
        Me.btnImportImgShutDown.TabIndex = 180
        Me.btnImportImgShutDown.Text = "画像取り込み"
        Me.btnImportImgShutDown.UseVisualStyleBackColor = True
        '
        'btnClearImgShutDown
        '
        Me.btnClearImgShutDown.Location = New System.Drawing.Point(560, 191)
        Me.btnClearImgShutDown.Name = "btnClearImgShutDown"
        Me.btnClearImgShutDown.Size = New System.Drawing.Size(41, 20)
        Me.btnClearImgShutDown.TabIndex = 185
        Me.btnClearImgShutDown.Text = "クリア"
        Me.btnClearImgShutDown.UseVisualStyleBackColor = True
        '
        'lblImgShutDown
        '
        Me.lblImgShutDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblImgShutDown.Location = New System.Drawing.Point(175, 191)
        Me.lblImgShutDown.Name = "lblImgShutDown"
        Me.lblImgShutDown.Size = New System.Drawing.Size(169, 19)
        Me.lblImgShutDown.TabIndex = 463
        Me.lblImgShutDown.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnImgShutDown
        '
        Me.btnImgShutDown.Location = New System.Drawing.Point(454, 192)
        Me.btnImgShutDown.Name = "btnImgShutDown"
        Me.btnImgShutDown.Size = New System.Drawing.Size(100, 19)
        Me.btnImgShutDown.TabIndex = 182
        Me.btnImgShutDown.Text = "ファイル選択"
        Me.btnImgShutDown.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(12, 191)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(164, 19)
        Me.Label9.TabIndex = 461
        Me.Label9.Text = "ShutDownボタン画像"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnImportBGMForm
        '
        Me.btnImportBGMForm.Location = New System.Drawing.Point(352, 213)
        Me.btnImportBGMForm.Name = "btnImportBGMForm"
        Me.btnImportBGMForm.Size = New System.Drawing.Size(95, 19)
        Me.btnImportBGMForm.TabIndex = 200
        Me.btnImportBGMForm.Text = "音声取り込み"
        Me.btnImportBGMForm.UseVisualStyleBackColor = True
        '
        'btnClearBGMForm
        '
        Me.btnClearBGMForm.Location = New System.Drawing.Point(560, 212)
        Me.btnClearBGMForm.Name = "btnClearBGMForm"
        Me.btnClearBGMForm.Size = New System.Drawing.Size(41, 20)
        Me.btnClearBGMForm.TabIndex = 209
        Me.btnClearBGMForm.Text = "クリア"
        Me.btnClearBGMForm.UseVisualStyleBackColor = True
        '
        'lblBGMForm
        '
        Me.lblBGMForm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBGMForm.Location = New System.Drawing.Point(175, 213)
        Me.lblBGMForm.Name = "lblBGMForm"
        Me.lblBGMForm.Size = New System.Drawing.Size(169, 19)
        Me.lblBGMForm.TabIndex = 468
        Me.lblBGMForm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnBGMForm
        '
        Me.btnBGMForm.Location = New System.Drawing.Point(454, 213)
        Me.btnBGMForm.Name = "btnBGMForm"
        Me.btnBGMForm.Size = New System.Drawing.Size(100, 19)
        Me.btnBGMForm.TabIndex = 205
        Me.btnBGMForm.Text = "ファイル選択"
        Me.btnBGMForm.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(12, 213)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(164, 19)
        Me.Label3.TabIndex = 466
        Me.Label3.Text = "BGM"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnImportSoundEfectForm
        '
        Me.btnImportSoundEfectForm.Location = New System.Drawing.Point(352, 236)
        Me.btnImportSoundEfectForm.Name = "btnImportSoundEfectForm"
        Me.btnImportSoundEfectForm.Size = New System.Drawing.Size(95, 19)
        Me.btnImportSoundEfectForm.TabIndex = 230
        Me.btnImportSoundEfectForm.Text = "音声取り込み"
        Me.btnImportSoundEfectForm.UseVisualStyleBackColor = True
        '
        'btnClearSoundEfectForm
        '
        Me.btnClearSoundEfectForm.Location = New System.Drawing.Point(560, 235)
        Me.btnClearSoundEfectForm.Name = "btnClearSoundEfectForm"
        Me.btnClearSoundEfectForm.Size = New System.Drawing.Size(41, 20)
        Me.btnClearSoundEfectForm.TabIndex = 239
        Me.btnClearSoundEfectForm.Text = "クリア"
        Me.btnClearSoundEfectForm.UseVisualStyleBackColor = True
        '
        'lblSoundEfectForm
        '
        Me.lblSoundEfectForm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSoundEfectForm.Location = New System.Drawing.Point(175, 235)
        Me.lblSoundEfectForm.Name = "lblSoundEfectForm"
        Me.lblSoundEfectForm.Size = New System.Drawing.Size(169, 19)
        Me.lblSoundEfectForm.TabIndex = 473
        Me.lblSoundEfectForm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSoundEfectForm
        '
        Me.btnSoundEfectForm.Location = New System.Drawing.Point(454, 236)
        Me.btnSoundEfectForm.Name = "btnSoundEfectForm"
        Me.btnSoundEfectForm.Size = New System.Drawing.Size(100, 19)
        Me.btnSoundEfectForm.TabIndex = 235
        Me.btnSoundEfectForm.Text = "ファイル選択"
        Me.btnSoundEfectForm.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(12, 235)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(164, 19)
        Me.Label10.TabIndex = 471
        Me.Label10.Text = "画面起動時効果音"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnImportSoundEfectNewGame
        '
        Me.btnImportSoundEfectNewGame.Location = New System.Drawing.Point(352, 260)
        Me.btnImportSoundEfectNewGame.Name = "btnImportSoundEfectNewGame"
        Me.btnImportSoundEfectNewGame.Size = New System.Drawing.Size(95, 19)
        Me.btnImportSoundEfectNewGame.TabIndex = 260
        Me.btnImportSoundEfectNewGame.Text = "音声取り込み"
        Me.btnImportSoundEfectNewGame.UseVisualStyleBackColor = True
        '
        'btnClearSoundEfectNewGame
        '
        Me.btnClearSoundEfectNewGame.Location = New System.Drawing.Point(560, 259)
        Me.btnClearSoundEfectNewGame.Name = "btnClearSoundEfectNewGame"
        Me.btnClearSoundEfectNewGame.Size = New System.Drawing.Size(41, 20)
        Me.btnClearSoundEfectNewGame.TabIndex = 269
        Me.btnClearSoundEfectNewGame.Text = "クリア"
        Me.btnClearSoundEfectNewGame.UseVisualStyleBackColor = True
        '
        'lblSoundEfectNewGame
        '
        Me.lblSoundEfectNewGame.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSoundEfectNewGame.Location = New System.Drawing.Point(175, 259)
        Me.lblSoundEfectNewGame.Name = "lblSoundEfectNewGame"
        Me.lblSoundEfectNewGame.Size = New System.Drawing.Size(169, 19)
        Me.lblSoundEfectNewGame.TabIndex = 478
        Me.lblSoundEfectNewGame.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSoundEfectNewGame
        '
        Me.btnSoundEfectNewGame.Location = New System.Drawing.Point(454, 260)
        Me.btnSoundEfectNewGame.Name = "btnSoundEfectNewGame"
        Me.btnSoundEfectNewGame.Size = New System.Drawing.Size(100, 19)
        Me.btnSoundEfectNewGame.TabIndex = 263
        Me.btnSoundEfectNewGame.Text = "ファイル選択"
        Me.btnSoundEfectNewGame.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(12, 259)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(164, 19)
        Me.Label11.TabIndex = 476
        Me.Label11.Text = "NewGameボタン効果音"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnImportSoundEfectLoad
        '
        Me.btnImportSoundEfectLoad.Location = New System.Drawing.Point(352, 283)
        Me.btnImportSoundEfectLoad.Name = "btnImportSoundEfectLoad"
        Me.btnImportSoundEfectLoad.Size = New System.Drawing.Size(95, 19)
        Me.btnImportSoundEfectLoad.TabIndex = 290
        Me.btnImportSoundEfectLoad.Text = "音声取り込み"
        Me.btnImportSoundEfectLoad.UseVisualStyleBackColor = True
        '
        'btnClearSoundEfectLoad
        '
        Me.btnClearSoundEfectLoad.Location = New System.Drawing.Point(560, 282)
        Me.btnClearSoundEfectLoad.Name = "btnClearSoundEfectLoad"
        Me.btnClearSoundEfectLoad.Size = New System.Drawing.Size(41, 20)
        Me.btnClearSoundEfectLoad.TabIndex = 299
        Me.btnClearSoundEfectLoad.Text = "クリア"
        Me.btnClearSoundEfectLoad.UseVisualStyleBackColor = True
        '
        'lblSoundEfectLoad
        '
        Me.lblSoundEfectLoad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSoundEfectLoad.Location = New System.Drawing.Point(175, 282)
        Me.lblSoundEfectLoad.Name = "lblSoundEfectLoad"
        Me.lblSoundEfectLoad.Size = New System.Drawing.Size(169, 19)
        Me.lblSoundEfectLoad.TabIndex = 483
        Me.lblSoundEfectLoad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSoundEfectLoad
        '
        Me.btnSoundEfectLoad.Location = New System.Drawing.Point(454, 283)
        Me.btnSoundEfectLoad.Name = "btnSoundEfectLoad"
        Me.btnSoundEfectLoad.Size = New System.Drawing.Size(100, 19)
        Me.btnSoundEfectLoad.TabIndex = 295
        Me.btnSoundEfectLoad.Text = "ファイル選択"
        Me.btnSoundEfectLoad.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(12, 282)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(164, 19)
        Me.Label13.TabIndex = 481
        Me.Label13.Text = "Loadボタン効果音"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnImportSoundEfectShutDown
        '
        Me.btnImportSoundEfectShutDown.Location = New System.Drawing.Point(352, 306)
        Me.btnImportSoundEfectShutDown.Name = "btnImportSoundEfectShutDown"
        Me.btnImportSoundEfectShutDown.Size = New System.Drawing.Size(95, 19)
        Me.btnImportSoundEfectShutDown.TabIndex = 330
        Me.btnImportSoundEfectShutDown.Text = "音声取り込み"
        Me.btnImportSoundEfectShutDown.UseVisualStyleBackColor = True
        '
        'btnClearSoundEfectShutDown
        '
        Me.btnClearSoundEfectShutDown.Location = New System.Drawing.Point(560, 305)
        Me.btnClearSoundEfectShutDown.Name = "btnClearSoundEfectShutDown"
        Me.btnClearSoundEfectShutDown.Size = New System.Drawing.Size(41, 20)
        Me.btnClearSoundEfectShutDown.TabIndex = 338
        Me.btnClearSoundEfectShutDown.Text = "クリア"
        Me.btnClearSoundEfectShutDown.UseVisualStyleBackColor = True
        '
        'lblSoundEfectShutDown
        '
        Me.lblSoundEfectShutDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSoundEfectShutDown.Location = New System.Drawing.Point(175, 305)
        Me.lblSoundEfectShutDown.Name = "lblSoundEfectShutDown"
        Me.lblSoundEfectShutDown.Size = New System.Drawing.Size(169, 19)
        Me.lblSoundEfectShutDown.TabIndex = 488
        Me.lblSoundEfectShutDown.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSoundEfectShutDown
        '
        Me.btnSoundEfectShutDown.Location = New System.Drawing.Point(454, 306)
        Me.btnSoundEfectShutDown.Name = "btnSoundEfectShutDown"
        Me.btnSoundEfectShutDown.Size = New System.Drawing.Size(100, 19)
        Me.btnSoundEfectShutDown.TabIndex = 334
        Me.btnSoundEfectShutDown.Text = "ファイル選択"
        Me.btnSoundEfectShutDown.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(12, 305)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(164, 19)
        Me.Label15.TabIndex = 486
        Me.Label15.Text = "ShutDownボタン効果音"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(906, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 29)
        Me.Button1.TabIndex = 505
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnPrev
        '
        Me.btnPrev.Location = New System.Drawing.Point(776, 12)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(109, 29)
        Me.btnPrev.TabIndex = 500
        Me.btnPrev.Text = "プレビュー"
        Me.btnPrev.UseVisualStyleBackColor = True
        '
        'C_frmTitle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1008, 863)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnImportSoundEfectShutDown)
        Me.Controls.Add(Me.btnClearSoundEfectShutDown)
        Me.Controls.Add(Me.lblSoundEfectShutDown)
        Me.Controls.Add(Me.btnSoundEfectShutDown)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.btnImportSoundEfectLoad)
        Me.Controls.Add(Me.btnClearSoundEfectLoad)
        Me.Controls.Add(Me.lblSoundEfectLoad)
        Me.Controls.Add(Me.btnSoundEfectLoad)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.btnImportSoundEfectNewGame)
        Me.Controls.Add(Me.btnClearSoundEfectNewGame)
        Me.Controls.Add(Me.lblSoundEfectNewGame)
        Me.Controls.Add(Me.btnSoundEfectNewGame)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.btnImportSoundEfectForm)
        Me.Controls.Add(Me.btnClearSoundEfectForm)
        Me.Controls.Add(Me.lblSoundEfectForm)
        Me.Controls.Add(Me.btnSoundEfectForm)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.btnImportBGMForm)
        Me.Controls.Add(Me.btnClearBGMForm)
        Me.Controls.Add(Me.lblBGMForm)
        Me.Controls.Add(Me.btnBGMForm)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnImportImgShutDown)
        Me.Controls.Add(Me.btnClearImgShutDown)
        Me.Controls.Add(Me.lblImgShutDown)
        Me.Controls.Add(Me.btnImgShutDown)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.btnImportImgLoad)
        Me.Controls.Add(Me.btnClearImgLoad)
        Me.Controls.Add(Me.lblImgLoad)
        Me.Controls.Add(Me.btnImgLoad)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnImportImgNewGame)
        Me.Controls.Add(Me.btnClearImgNewGame)
        Me.Controls.Add(Me.lblImgNewGame)
        Me.Controls.Add(Me.btnImgNewGame)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtTextShutDown)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtTextLoad)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtTextNewGame)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.btnImportBGI)
        Me.Controls.Add(Me.btnClearBGI)
        Me.Controls.Add(Me.lblBGIForm)
        Me.Controls.Add(Me.btnBGI)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtFontSize)
        Me.Controls.Add(Me.Label16)
        Me.Name = "C_frmTitle"
        Me.Text = "C_frmTitle"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtFontSize As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents btnImportBGI As System.Windows.Forms.Button
    Friend WithEvents btnClearBGI As System.Windows.Forms.Button
    Friend WithEvents lblBGIForm As System.Windows.Forms.Label
    Friend WithEvents btnBGI As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtTextNewGame As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtTextLoad As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTextShutDown As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnImportImgNewGame As System.Windows.Forms.Button
    Friend WithEvents btnClearImgNewGame As System.Windows.Forms.Button
    Friend WithEvents lblImgNewGame As System.Windows.Forms.Label
    Friend WithEvents btnImgNewGame As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnImportImgLoad As System.Windows.Forms.Button
    Friend WithEvents btnClearImgLoad As System.Windows.Forms.Button
    Friend WithEvents lblImgLoad As System.Windows.Forms.Label
    Friend WithEvents btnImgLoad As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnImportImgShutDown As System.Windows.Forms.Button
    Friend WithEvents btnClearImgShutDown As System.Windows.Forms.Button
    Friend WithEvents lblImgShutDown As System.Windows.Forms.Label
    Friend WithEvents btnImgShutDown As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnImportBGMForm As System.Windows.Forms.Button
    Friend WithEvents btnClearBGMForm As System.Windows.Forms.Button
    Friend WithEvents lblBGMForm As System.Windows.Forms.Label
    Friend WithEvents btnBGMForm As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnImportSoundEfectForm As System.Windows.Forms.Button
    Friend WithEvents btnClearSoundEfectForm As System.Windows.Forms.Button
    Friend WithEvents lblSoundEfectForm As System.Windows.Forms.Label
    Friend WithEvents btnSoundEfectForm As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnImportSoundEfectNewGame As System.Windows.Forms.Button
    Friend WithEvents btnClearSoundEfectNewGame As System.Windows.Forms.Button
    Friend WithEvents lblSoundEfectNewGame As System.Windows.Forms.Label
    Friend WithEvents btnSoundEfectNewGame As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnImportSoundEfectLoad As System.Windows.Forms.Button
    Friend WithEvents btnClearSoundEfectLoad As System.Windows.Forms.Button
    Friend WithEvents lblSoundEfectLoad As System.Windows.Forms.Label
    Friend WithEvents btnSoundEfectLoad As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btnImportSoundEfectShutDown As System.Windows.Forms.Button
    Friend WithEvents btnClearSoundEfectShutDown As System.Windows.Forms.Button
    Friend WithEvents lblSoundEfectShutDown As System.Windows.Forms.Label
    Friend WithEvents btnSoundEfectShutDown As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnPrev As System.Windows.Forms.Button
End Class
