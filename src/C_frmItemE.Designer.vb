<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class C_frmItemE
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
        Me.btnClearUnit = New System.Windows.Forms.Button()
        Me.btnClearHealth = New System.Windows.Forms.Button()
        Me.btnClearJob = New System.Windows.Forms.Button()
        Me.btnClearSex = New System.Windows.Forms.Button()
        Me.btnClearImg = New System.Windows.Forms.Button()
        Me.btnUnit = New System.Windows.Forms.Button()
        Me.btnStatusAbnormality = New System.Windows.Forms.Button()
        Me.lblUnitName = New System.Windows.Forms.Label()
        Me.lblUnitID = New System.Windows.Forms.Label()
        Me.lblHealthData = New System.Windows.Forms.Label()
        Me.lblHealthID = New System.Windows.Forms.Label()
        Me.lblUnitID_ = New System.Windows.Forms.Label()
        Me.lblHealth = New System.Windows.Forms.Label()
        Me.lblPrice = New System.Windows.Forms.Label()
        Me.txtPrice = New System.Windows.Forms.TextBox()
        Me.picFace = New System.Windows.Forms.PictureBox()
        Me.btnJob = New System.Windows.Forms.Button()
        Me.lblJobData = New System.Windows.Forms.Label()
        Me.lblJobID = New System.Windows.Forms.Label()
        Me.lblSexData = New System.Windows.Forms.Label()
        Me.lblSexID = New System.Windows.Forms.Label()
        Me.btnSex = New System.Windows.Forms.Button()
        Me.lblImg = New System.Windows.Forms.Label()
        Me.btnImg = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtMaxRound = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtMovingRange = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtCharm = New System.Windows.Forms.TextBox()
        Me.txtReflexes = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtTecnic = New System.Windows.Forms.TextBox()
        Me.txtInstantaneous = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtMagicGuard = New System.Windows.Forms.TextBox()
        Me.txtGuard = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtMagicPowor = New System.Windows.Forms.TextBox()
        Me.txtPowor = New System.Windows.Forms.TextBox()
        Me.label98 = New System.Windows.Forms.Label()
        Me.label99 = New System.Windows.Forms.Label()
        Me.txtMaxMP = New System.Windows.Forms.TextBox()
        Me.txtMP = New System.Windows.Forms.TextBox()
        Me.label = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtMaxHP = New System.Windows.Forms.TextBox()
        Me.txtHP = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNote = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtID = New System.Windows.Forms.TextBox()
        Me.btnDel = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.lv_List = New System.Windows.Forms.ListView()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtAriaOfWeapon = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtMaxRange = New System.Windows.Forms.TextBox()
        Me.txtMinRange = New System.Windows.Forms.TextBox()
        Me.btnClearSoundEfect = New System.Windows.Forms.Button()
        Me.btnSoundEfect = New System.Windows.Forms.Button()
        Me.lblSoundEfect = New System.Windows.Forms.Label()
        Me.lblIFF = New System.Windows.Forms.Label()
        Me.btnIFF1 = New System.Windows.Forms.Button()
        Me.btnIFF0 = New System.Windows.Forms.Button()
        Me.btnClearEquipmentPlace = New System.Windows.Forms.Button()
        Me.btnEquipmentPlace = New System.Windows.Forms.Button()
        Me.lblEquipmentPlaceData = New System.Windows.Forms.Label()
        Me.lblEquipmentPlaceID = New System.Windows.Forms.Label()
        Me.btnEquipmentBothHands0 = New System.Windows.Forms.Button()
        Me.btnEquipmentBothHands1 = New System.Windows.Forms.Button()
        Me.lblEquipmentBothHands = New System.Windows.Forms.Label()
        Me.btnClearAttributionMagicGuard = New System.Windows.Forms.Button()
        Me.btnClearAttributionMagicAttack = New System.Windows.Forms.Button()
        Me.btnClearAttributionMatterGuard = New System.Windows.Forms.Button()
        Me.btnClearAttributionMatterAttack = New System.Windows.Forms.Button()
        Me.btnAttributionMagicGuard = New System.Windows.Forms.Button()
        Me.btnAttributionMagicAttack = New System.Windows.Forms.Button()
        Me.lblAttributionMagicGuardData = New System.Windows.Forms.Label()
        Me.lblAttributionMagicGuardID = New System.Windows.Forms.Label()
        Me.lblAttributionMagicAttackData = New System.Windows.Forms.Label()
        Me.lblAttributionMagicAttackID = New System.Windows.Forms.Label()
        Me.btnAttributionMatterGuard = New System.Windows.Forms.Button()
        Me.lblAttributionMatterGuardData = New System.Windows.Forms.Label()
        Me.lblAttributionMatterGuardID = New System.Windows.Forms.Label()
        Me.lblAttributionMatterAttackData = New System.Windows.Forms.Label()
        Me.lblAttributionMatterAttackID = New System.Windows.Forms.Label()
        Me.btnAttributionMatterAttack = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnImport = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        CType(Me.picFace, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClearUnit
        '
        Me.btnClearUnit.Location = New System.Drawing.Point(958, 419)
        Me.btnClearUnit.Name = "btnClearUnit"
        Me.btnClearUnit.Size = New System.Drawing.Size(41, 20)
        Me.btnClearUnit.TabIndex = 235
        Me.btnClearUnit.Text = "クリア"
        Me.btnClearUnit.UseVisualStyleBackColor = True
        '
        'btnClearHealth
        '
        Me.btnClearHealth.Location = New System.Drawing.Point(958, 470)
        Me.btnClearHealth.Name = "btnClearHealth"
        Me.btnClearHealth.Size = New System.Drawing.Size(41, 20)
        Me.btnClearHealth.TabIndex = 245
        Me.btnClearHealth.Text = "クリア"
        Me.btnClearHealth.UseVisualStyleBackColor = True
        '
        'btnClearJob
        '
        Me.btnClearJob.Location = New System.Drawing.Point(957, 393)
        Me.btnClearJob.Name = "btnClearJob"
        Me.btnClearJob.Size = New System.Drawing.Size(41, 20)
        Me.btnClearJob.TabIndex = 225
        Me.btnClearJob.Text = "クリア"
        Me.btnClearJob.UseVisualStyleBackColor = True
        '
        'btnClearSex
        '
        Me.btnClearSex.Location = New System.Drawing.Point(956, 367)
        Me.btnClearSex.Name = "btnClearSex"
        Me.btnClearSex.Size = New System.Drawing.Size(41, 20)
        Me.btnClearSex.TabIndex = 215
        Me.btnClearSex.Text = "クリア"
        Me.btnClearSex.UseVisualStyleBackColor = True
        '
        'btnClearImg
        '
        Me.btnClearImg.Location = New System.Drawing.Point(538, 242)
        Me.btnClearImg.Name = "btnClearImg"
        Me.btnClearImg.Size = New System.Drawing.Size(41, 20)
        Me.btnClearImg.TabIndex = 35
        Me.btnClearImg.Text = "クリア"
        Me.btnClearImg.UseVisualStyleBackColor = True
        '
        'btnUnit
        '
        Me.btnUnit.Location = New System.Drawing.Point(852, 419)
        Me.btnUnit.Name = "btnUnit"
        Me.btnUnit.Size = New System.Drawing.Size(100, 19)
        Me.btnUnit.TabIndex = 230
        Me.btnUnit.Text = "ユニット選択"
        Me.btnUnit.UseVisualStyleBackColor = True
        '
        'btnStatusAbnormality
        '
        Me.btnStatusAbnormality.Location = New System.Drawing.Point(852, 470)
        Me.btnStatusAbnormality.Name = "btnStatusAbnormality"
        Me.btnStatusAbnormality.Size = New System.Drawing.Size(100, 19)
        Me.btnStatusAbnormality.TabIndex = 240
        Me.btnStatusAbnormality.Text = "状態選択"
        Me.btnStatusAbnormality.UseVisualStyleBackColor = True
        '
        'lblUnitName
        '
        Me.lblUnitName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnitName.Location = New System.Drawing.Point(626, 419)
        Me.lblUnitName.Name = "lblUnitName"
        Me.lblUnitName.Size = New System.Drawing.Size(220, 19)
        Me.lblUnitName.TabIndex = 304
        '
        'lblUnitID
        '
        Me.lblUnitID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnitID.Location = New System.Drawing.Point(573, 419)
        Me.lblUnitID.Name = "lblUnitID"
        Me.lblUnitID.Size = New System.Drawing.Size(54, 19)
        Me.lblUnitID.TabIndex = 303
        '
        'lblHealthData
        '
        Me.lblHealthData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHealthData.Location = New System.Drawing.Point(626, 470)
        Me.lblHealthData.Name = "lblHealthData"
        Me.lblHealthData.Size = New System.Drawing.Size(220, 19)
        Me.lblHealthData.TabIndex = 302
        '
        'lblHealthID
        '
        Me.lblHealthID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHealthID.Location = New System.Drawing.Point(573, 470)
        Me.lblHealthID.Name = "lblHealthID"
        Me.lblHealthID.Size = New System.Drawing.Size(54, 19)
        Me.lblHealthID.TabIndex = 301
        '
        'lblUnitID_
        '
        Me.lblUnitID_.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnitID_.Location = New System.Drawing.Point(454, 419)
        Me.lblUnitID_.Name = "lblUnitID_"
        Me.lblUnitID_.Size = New System.Drawing.Size(120, 19)
        Me.lblUnitID_.TabIndex = 300
        Me.lblUnitID_.Text = "ユニットID"
        Me.lblUnitID_.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHealth
        '
        Me.lblHealth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHealth.Location = New System.Drawing.Point(454, 470)
        Me.lblHealth.Name = "lblHealth"
        Me.lblHealth.Size = New System.Drawing.Size(120, 19)
        Me.lblHealth.TabIndex = 299
        Me.lblHealth.Text = "無効化する状態異常"
        Me.lblHealth.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPrice
        '
        Me.lblPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPrice.Location = New System.Drawing.Point(412, 12)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(120, 19)
        Me.lblPrice.TabIndex = 298
        Me.lblPrice.Text = "価格"
        Me.lblPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPrice
        '
        Me.txtPrice.Location = New System.Drawing.Point(532, 12)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(54, 19)
        Me.txtPrice.TabIndex = 11
        '
        'picFace
        '
        Me.picFace.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picFace.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picFace.Location = New System.Drawing.Point(717, 40)
        Me.picFace.Name = "picFace"
        Me.picFace.Size = New System.Drawing.Size(280, 280)
        Me.picFace.TabIndex = 296
        Me.picFace.TabStop = False
        '
        'btnJob
        '
        Me.btnJob.Location = New System.Drawing.Point(851, 393)
        Me.btnJob.Name = "btnJob"
        Me.btnJob.Size = New System.Drawing.Size(100, 19)
        Me.btnJob.TabIndex = 220
        Me.btnJob.Text = "兵種選択"
        Me.btnJob.UseVisualStyleBackColor = True
        '
        'lblJobData
        '
        Me.lblJobData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJobData.Location = New System.Drawing.Point(626, 393)
        Me.lblJobData.Name = "lblJobData"
        Me.lblJobData.Size = New System.Drawing.Size(220, 19)
        Me.lblJobData.TabIndex = 294
        '
        'lblJobID
        '
        Me.lblJobID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJobID.Location = New System.Drawing.Point(573, 393)
        Me.lblJobID.Name = "lblJobID"
        Me.lblJobID.Size = New System.Drawing.Size(54, 19)
        Me.lblJobID.TabIndex = 293
        '
        'lblSexData
        '
        Me.lblSexData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSexData.Location = New System.Drawing.Point(626, 367)
        Me.lblSexData.Name = "lblSexData"
        Me.lblSexData.Size = New System.Drawing.Size(220, 19)
        Me.lblSexData.TabIndex = 292
        '
        'lblSexID
        '
        Me.lblSexID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSexID.Location = New System.Drawing.Point(573, 367)
        Me.lblSexID.Name = "lblSexID"
        Me.lblSexID.Size = New System.Drawing.Size(54, 19)
        Me.lblSexID.TabIndex = 291
        '
        'btnSex
        '
        Me.btnSex.Location = New System.Drawing.Point(850, 367)
        Me.btnSex.Name = "btnSex"
        Me.btnSex.Size = New System.Drawing.Size(100, 19)
        Me.btnSex.TabIndex = 210
        Me.btnSex.Text = "性別選択"
        Me.btnSex.UseVisualStyleBackColor = True
        '
        'lblImg
        '
        Me.lblImg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblImg.Location = New System.Drawing.Point(333, 221)
        Me.lblImg.Name = "lblImg"
        Me.lblImg.Size = New System.Drawing.Size(172, 19)
        Me.lblImg.TabIndex = 289
        '
        'btnImg
        '
        Me.btnImg.Location = New System.Drawing.Point(432, 243)
        Me.btnImg.Name = "btnImg"
        Me.btnImg.Size = New System.Drawing.Size(100, 19)
        Me.btnImg.TabIndex = 33
        Me.btnImg.Text = "ファイル選択"
        Me.btnImg.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Location = New System.Drawing.Point(214, 704)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(120, 19)
        Me.Label23.TabIndex = 287
        Me.Label23.Text = "装弾数"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMaxRound
        '
        Me.txtMaxRound.Location = New System.Drawing.Point(334, 704)
        Me.txtMaxRound.Name = "txtMaxRound"
        Me.txtMaxRound.Size = New System.Drawing.Size(54, 19)
        Me.txtMaxRound.TabIndex = 190
        '
        'Label25
        '
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Location = New System.Drawing.Point(214, 678)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(120, 19)
        Me.Label25.TabIndex = 284
        Me.Label25.Text = "移動可能範囲"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMovingRange
        '
        Me.txtMovingRange.Location = New System.Drawing.Point(334, 678)
        Me.txtMovingRange.Name = "txtMovingRange"
        Me.txtMovingRange.Size = New System.Drawing.Size(54, 19)
        Me.txtMovingRange.TabIndex = 180
        '
        'Label26
        '
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Location = New System.Drawing.Point(214, 653)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(120, 19)
        Me.Label26.TabIndex = 281
        Me.Label26.Text = "魅力"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Location = New System.Drawing.Point(214, 627)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(120, 19)
        Me.Label27.TabIndex = 280
        Me.Label27.Text = "反射神経"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCharm
        '
        Me.txtCharm.Location = New System.Drawing.Point(334, 653)
        Me.txtCharm.Name = "txtCharm"
        Me.txtCharm.Size = New System.Drawing.Size(54, 19)
        Me.txtCharm.TabIndex = 160
        '
        'txtReflexes
        '
        Me.txtReflexes.Location = New System.Drawing.Point(334, 627)
        Me.txtReflexes.Name = "txtReflexes"
        Me.txtReflexes.Size = New System.Drawing.Size(54, 19)
        Me.txtReflexes.TabIndex = 150
        '
        'Label28
        '
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Location = New System.Drawing.Point(214, 602)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(120, 19)
        Me.Label28.TabIndex = 277
        Me.Label28.Text = "技量"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Location = New System.Drawing.Point(214, 574)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(120, 19)
        Me.Label29.TabIndex = 276
        Me.Label29.Text = "瞬発力"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTecnic
        '
        Me.txtTecnic.Location = New System.Drawing.Point(334, 602)
        Me.txtTecnic.Name = "txtTecnic"
        Me.txtTecnic.Size = New System.Drawing.Size(54, 19)
        Me.txtTecnic.TabIndex = 140
        '
        'txtInstantaneous
        '
        Me.txtInstantaneous.Location = New System.Drawing.Point(334, 574)
        Me.txtInstantaneous.Name = "txtInstantaneous"
        Me.txtInstantaneous.Size = New System.Drawing.Size(54, 19)
        Me.txtInstantaneous.TabIndex = 130
        '
        'Label30
        '
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Location = New System.Drawing.Point(214, 549)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(120, 19)
        Me.Label30.TabIndex = 273
        Me.Label30.Text = "魔法防御"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Location = New System.Drawing.Point(214, 523)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(120, 19)
        Me.Label31.TabIndex = 272
        Me.Label31.Text = "防御力"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMagicGuard
        '
        Me.txtMagicGuard.Location = New System.Drawing.Point(334, 549)
        Me.txtMagicGuard.Name = "txtMagicGuard"
        Me.txtMagicGuard.Size = New System.Drawing.Size(54, 19)
        Me.txtMagicGuard.TabIndex = 120
        '
        'txtGuard
        '
        Me.txtGuard.Location = New System.Drawing.Point(334, 523)
        Me.txtGuard.Name = "txtGuard"
        Me.txtGuard.Size = New System.Drawing.Size(54, 19)
        Me.txtGuard.TabIndex = 110
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(214, 497)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 19)
        Me.Label8.TabIndex = 269
        Me.Label8.Text = "魔法攻撃力"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(214, 470)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 19)
        Me.Label9.TabIndex = 268
        Me.Label9.Text = "攻撃力"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMagicPowor
        '
        Me.txtMagicPowor.Location = New System.Drawing.Point(334, 497)
        Me.txtMagicPowor.Name = "txtMagicPowor"
        Me.txtMagicPowor.Size = New System.Drawing.Size(54, 19)
        Me.txtMagicPowor.TabIndex = 100
        '
        'txtPowor
        '
        Me.txtPowor.Location = New System.Drawing.Point(334, 470)
        Me.txtPowor.Name = "txtPowor"
        Me.txtPowor.Size = New System.Drawing.Size(54, 19)
        Me.txtPowor.TabIndex = 90
        '
        'label98
        '
        Me.label98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.label98.Location = New System.Drawing.Point(214, 445)
        Me.label98.Name = "label98"
        Me.label98.Size = New System.Drawing.Size(120, 19)
        Me.label98.TabIndex = 265
        Me.label98.Text = "MAX MP"
        Me.label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label99
        '
        Me.label99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.label99.Location = New System.Drawing.Point(214, 419)
        Me.label99.Name = "label99"
        Me.label99.Size = New System.Drawing.Size(120, 19)
        Me.label99.TabIndex = 264
        Me.label99.Text = "MP"
        Me.label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMaxMP
        '
        Me.txtMaxMP.Location = New System.Drawing.Point(334, 445)
        Me.txtMaxMP.Name = "txtMaxMP"
        Me.txtMaxMP.Size = New System.Drawing.Size(54, 19)
        Me.txtMaxMP.TabIndex = 80
        '
        'txtMP
        '
        Me.txtMP.Location = New System.Drawing.Point(334, 419)
        Me.txtMP.Name = "txtMP"
        Me.txtMP.Size = New System.Drawing.Size(54, 19)
        Me.txtMP.TabIndex = 70
        '
        'label
        '
        Me.label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.label.Location = New System.Drawing.Point(214, 394)
        Me.label.Name = "label"
        Me.label.Size = New System.Drawing.Size(120, 19)
        Me.label.TabIndex = 261
        Me.label.Text = "MAX HP"
        Me.label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(214, 369)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 19)
        Me.Label13.TabIndex = 260
        Me.Label13.Text = "HP"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMaxHP
        '
        Me.txtMaxHP.Location = New System.Drawing.Point(334, 394)
        Me.txtMaxHP.Name = "txtMaxHP"
        Me.txtMaxHP.Size = New System.Drawing.Size(54, 19)
        Me.txtMaxHP.TabIndex = 60
        '
        'txtHP
        '
        Me.txtHP.Location = New System.Drawing.Point(334, 369)
        Me.txtHP.Name = "txtHP"
        Me.txtHP.Size = New System.Drawing.Size(54, 19)
        Me.txtHP.TabIndex = 50
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(454, 393)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 19)
        Me.Label4.TabIndex = 253
        Me.Label4.Text = "兵種"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(454, 367)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 19)
        Me.Label6.TabIndex = 252
        Me.Label6.Text = "性別"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(214, 221)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 19)
        Me.Label7.TabIndex = 251
        Me.Label7.Text = "画像ファイル"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(214, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 19)
        Me.Label2.TabIndex = 250
        Me.Label2.Text = "説明文"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNote
        '
        Me.txtNote.Location = New System.Drawing.Point(334, 65)
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Size = New System.Drawing.Size(376, 149)
        Me.txtNote.TabIndex = 30
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(214, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 19)
        Me.Label1.TabIndex = 248
        Me.Label1.Text = "名前"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl
        '
        Me.lbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl.Location = New System.Drawing.Point(214, 12)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(120, 19)
        Me.lbl.TabIndex = 247
        Me.lbl.Text = "アイテムID"
        Me.lbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(334, 40)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(376, 19)
        Me.txtName.TabIndex = 20
        '
        'txtID
        '
        Me.txtID.Location = New System.Drawing.Point(334, 12)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(54, 19)
        Me.txtID.TabIndex = 10
        '
        'btnDel
        '
        Me.btnDel.Location = New System.Drawing.Point(908, 820)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(88, 31)
        Me.btnDel.TabIndex = 371
        Me.btnDel.Text = "削除"
        Me.btnDel.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(908, 772)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(88, 31)
        Me.btnAdd.TabIndex = 370
        Me.btnAdd.Text = "更新・登録"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'lv_List
        '
        Me.lv_List.Location = New System.Drawing.Point(9, 12)
        Me.lv_List.Name = "lv_List"
        Me.lv_List.Size = New System.Drawing.Size(199, 839)
        Me.lv_List.TabIndex = 0
        Me.lv_List.UseCompatibleStateImageBehavior = False
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(454, 731)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 19)
        Me.Label10.TabIndex = 334
        Me.Label10.Text = "防御時魔法属性"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(454, 705)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 19)
        Me.Label11.TabIndex = 331
        Me.Label11.Text = "攻撃時魔法属性"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(454, 678)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 19)
        Me.Label12.TabIndex = 330
        Me.Label12.Text = "防御時物理属性"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(454, 653)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 19)
        Me.Label14.TabIndex = 327
        Me.Label14.Text = "攻撃時物理属性"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(454, 627)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 19)
        Me.Label15.TabIndex = 326
        Me.Label15.Text = "両手持ち武器"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(214, 275)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 19)
        Me.Label16.TabIndex = 323
        Me.Label16.Text = "装備可能箇所"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(454, 599)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(120, 19)
        Me.Label17.TabIndex = 322
        Me.Label17.Text = "敵味方識別"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(454, 573)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(120, 19)
        Me.Label18.TabIndex = 319
        Me.Label18.Text = "使用時の効果音"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(454, 547)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(120, 19)
        Me.Label19.TabIndex = 318
        Me.Label19.Text = "攻撃影響範囲"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAriaOfWeapon
        '
        Me.txtAriaOfWeapon.Location = New System.Drawing.Point(574, 547)
        Me.txtAriaOfWeapon.Name = "txtAriaOfWeapon"
        Me.txtAriaOfWeapon.Size = New System.Drawing.Size(54, 19)
        Me.txtAriaOfWeapon.TabIndex = 270
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(454, 522)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(120, 19)
        Me.Label20.TabIndex = 315
        Me.Label20.Text = "最大射程距離"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Location = New System.Drawing.Point(454, 495)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(120, 19)
        Me.Label21.TabIndex = 314
        Me.Label21.Text = "最短射程距離"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMaxRange
        '
        Me.txtMaxRange.Location = New System.Drawing.Point(574, 522)
        Me.txtMaxRange.Name = "txtMaxRange"
        Me.txtMaxRange.Size = New System.Drawing.Size(54, 19)
        Me.txtMaxRange.TabIndex = 260
        '
        'txtMinRange
        '
        Me.txtMinRange.Location = New System.Drawing.Point(574, 495)
        Me.txtMinRange.Name = "txtMinRange"
        Me.txtMinRange.Size = New System.Drawing.Size(54, 19)
        Me.txtMinRange.TabIndex = 250
        '
        'btnClearSoundEfect
        '
        Me.btnClearSoundEfect.Location = New System.Drawing.Point(958, 573)
        Me.btnClearSoundEfect.Name = "btnClearSoundEfect"
        Me.btnClearSoundEfect.Size = New System.Drawing.Size(41, 20)
        Me.btnClearSoundEfect.TabIndex = 285
        Me.btnClearSoundEfect.Text = "クリア"
        Me.btnClearSoundEfect.UseVisualStyleBackColor = True
        '
        'btnSoundEfect
        '
        Me.btnSoundEfect.Location = New System.Drawing.Point(852, 573)
        Me.btnSoundEfect.Name = "btnSoundEfect"
        Me.btnSoundEfect.Size = New System.Drawing.Size(100, 19)
        Me.btnSoundEfect.TabIndex = 280
        Me.btnSoundEfect.Text = "ファイル選択"
        Me.btnSoundEfect.UseVisualStyleBackColor = True
        '
        'lblSoundEfect
        '
        Me.lblSoundEfect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSoundEfect.Location = New System.Drawing.Point(573, 573)
        Me.lblSoundEfect.Name = "lblSoundEfect"
        Me.lblSoundEfect.Size = New System.Drawing.Size(273, 19)
        Me.lblSoundEfect.TabIndex = 339
        '
        'lblIFF
        '
        Me.lblIFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIFF.Location = New System.Drawing.Point(573, 599)
        Me.lblIFF.Name = "lblIFF"
        Me.lblIFF.Size = New System.Drawing.Size(54, 19)
        Me.lblIFF.TabIndex = 340
        '
        'btnIFF1
        '
        Me.btnIFF1.Location = New System.Drawing.Point(633, 599)
        Me.btnIFF1.Name = "btnIFF1"
        Me.btnIFF1.Size = New System.Drawing.Size(78, 20)
        Me.btnIFF1.TabIndex = 290
        Me.btnIFF1.Text = "1:識別あり"
        Me.btnIFF1.UseVisualStyleBackColor = True
        '
        'btnIFF0
        '
        Me.btnIFF0.Location = New System.Drawing.Point(717, 599)
        Me.btnIFF0.Name = "btnIFF0"
        Me.btnIFF0.Size = New System.Drawing.Size(78, 20)
        Me.btnIFF0.TabIndex = 295
        Me.btnIFF0.Text = "0:識別なし"
        Me.btnIFF0.UseVisualStyleBackColor = True
        '
        'btnClearEquipmentPlace
        '
        Me.btnClearEquipmentPlace.Location = New System.Drawing.Point(440, 297)
        Me.btnClearEquipmentPlace.Name = "btnClearEquipmentPlace"
        Me.btnClearEquipmentPlace.Size = New System.Drawing.Size(41, 20)
        Me.btnClearEquipmentPlace.TabIndex = 37
        Me.btnClearEquipmentPlace.Text = "クリア"
        Me.btnClearEquipmentPlace.UseVisualStyleBackColor = True
        '
        'btnEquipmentPlace
        '
        Me.btnEquipmentPlace.Location = New System.Drawing.Point(334, 297)
        Me.btnEquipmentPlace.Name = "btnEquipmentPlace"
        Me.btnEquipmentPlace.Size = New System.Drawing.Size(100, 19)
        Me.btnEquipmentPlace.TabIndex = 36
        Me.btnEquipmentPlace.Text = "装備箇所選択"
        Me.btnEquipmentPlace.UseVisualStyleBackColor = True
        '
        'lblEquipmentPlaceData
        '
        Me.lblEquipmentPlaceData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEquipmentPlaceData.Location = New System.Drawing.Point(386, 275)
        Me.lblEquipmentPlaceData.Name = "lblEquipmentPlaceData"
        Me.lblEquipmentPlaceData.Size = New System.Drawing.Size(220, 19)
        Me.lblEquipmentPlaceData.TabIndex = 344
        '
        'lblEquipmentPlaceID
        '
        Me.lblEquipmentPlaceID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEquipmentPlaceID.Location = New System.Drawing.Point(333, 275)
        Me.lblEquipmentPlaceID.Name = "lblEquipmentPlaceID"
        Me.lblEquipmentPlaceID.Size = New System.Drawing.Size(54, 19)
        Me.lblEquipmentPlaceID.TabIndex = 343
        '
        'btnEquipmentBothHands0
        '
        Me.btnEquipmentBothHands0.Location = New System.Drawing.Point(717, 627)
        Me.btnEquipmentBothHands0.Name = "btnEquipmentBothHands0"
        Me.btnEquipmentBothHands0.Size = New System.Drawing.Size(78, 20)
        Me.btnEquipmentBothHands0.TabIndex = 315
        Me.btnEquipmentBothHands0.Text = "0:片手持ち"
        Me.btnEquipmentBothHands0.UseVisualStyleBackColor = True
        '
        'btnEquipmentBothHands1
        '
        Me.btnEquipmentBothHands1.Location = New System.Drawing.Point(633, 627)
        Me.btnEquipmentBothHands1.Name = "btnEquipmentBothHands1"
        Me.btnEquipmentBothHands1.Size = New System.Drawing.Size(78, 20)
        Me.btnEquipmentBothHands1.TabIndex = 310
        Me.btnEquipmentBothHands1.Text = "1:両手持ち"
        Me.btnEquipmentBothHands1.UseVisualStyleBackColor = True
        '
        'lblEquipmentBothHands
        '
        Me.lblEquipmentBothHands.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEquipmentBothHands.Location = New System.Drawing.Point(573, 627)
        Me.lblEquipmentBothHands.Name = "lblEquipmentBothHands"
        Me.lblEquipmentBothHands.Size = New System.Drawing.Size(54, 19)
        Me.lblEquipmentBothHands.TabIndex = 347
        '
        'btnClearAttributionMagicGuard
        '
        Me.btnClearAttributionMagicGuard.Location = New System.Drawing.Point(958, 731)
        Me.btnClearAttributionMagicGuard.Name = "btnClearAttributionMagicGuard"
        Me.btnClearAttributionMagicGuard.Size = New System.Drawing.Size(41, 20)
        Me.btnClearAttributionMagicGuard.TabIndex = 355
        Me.btnClearAttributionMagicGuard.Text = "クリア"
        Me.btnClearAttributionMagicGuard.UseVisualStyleBackColor = True
        '
        'btnClearAttributionMagicAttack
        '
        Me.btnClearAttributionMagicAttack.Location = New System.Drawing.Point(958, 705)
        Me.btnClearAttributionMagicAttack.Name = "btnClearAttributionMagicAttack"
        Me.btnClearAttributionMagicAttack.Size = New System.Drawing.Size(41, 20)
        Me.btnClearAttributionMagicAttack.TabIndex = 345
        Me.btnClearAttributionMagicAttack.Text = "クリア"
        Me.btnClearAttributionMagicAttack.UseVisualStyleBackColor = True
        '
        'btnClearAttributionMatterGuard
        '
        Me.btnClearAttributionMatterGuard.Location = New System.Drawing.Point(957, 678)
        Me.btnClearAttributionMatterGuard.Name = "btnClearAttributionMatterGuard"
        Me.btnClearAttributionMatterGuard.Size = New System.Drawing.Size(41, 20)
        Me.btnClearAttributionMatterGuard.TabIndex = 335
        Me.btnClearAttributionMatterGuard.Text = "クリア"
        Me.btnClearAttributionMatterGuard.UseVisualStyleBackColor = True
        '
        'btnClearAttributionMatterAttack
        '
        Me.btnClearAttributionMatterAttack.Location = New System.Drawing.Point(956, 653)
        Me.btnClearAttributionMatterAttack.Name = "btnClearAttributionMatterAttack"
        Me.btnClearAttributionMatterAttack.Size = New System.Drawing.Size(41, 20)
        Me.btnClearAttributionMatterAttack.TabIndex = 325
        Me.btnClearAttributionMatterAttack.Text = "クリア"
        Me.btnClearAttributionMatterAttack.UseVisualStyleBackColor = True
        '
        'btnAttributionMagicGuard
        '
        Me.btnAttributionMagicGuard.Location = New System.Drawing.Point(852, 731)
        Me.btnAttributionMagicGuard.Name = "btnAttributionMagicGuard"
        Me.btnAttributionMagicGuard.Size = New System.Drawing.Size(100, 19)
        Me.btnAttributionMagicGuard.TabIndex = 350
        Me.btnAttributionMagicGuard.Text = "属性選択"
        Me.btnAttributionMagicGuard.UseVisualStyleBackColor = True
        '
        'btnAttributionMagicAttack
        '
        Me.btnAttributionMagicAttack.Location = New System.Drawing.Point(852, 705)
        Me.btnAttributionMagicAttack.Name = "btnAttributionMagicAttack"
        Me.btnAttributionMagicAttack.Size = New System.Drawing.Size(100, 19)
        Me.btnAttributionMagicAttack.TabIndex = 340
        Me.btnAttributionMagicAttack.Text = "属性選択"
        Me.btnAttributionMagicAttack.UseVisualStyleBackColor = True
        '
        'lblAttributionMagicGuardData
        '
        Me.lblAttributionMagicGuardData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAttributionMagicGuardData.Location = New System.Drawing.Point(626, 731)
        Me.lblAttributionMagicGuardData.Name = "lblAttributionMagicGuardData"
        Me.lblAttributionMagicGuardData.Size = New System.Drawing.Size(220, 19)
        Me.lblAttributionMagicGuardData.TabIndex = 359
        '
        'lblAttributionMagicGuardID
        '
        Me.lblAttributionMagicGuardID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAttributionMagicGuardID.Location = New System.Drawing.Point(573, 731)
        Me.lblAttributionMagicGuardID.Name = "lblAttributionMagicGuardID"
        Me.lblAttributionMagicGuardID.Size = New System.Drawing.Size(54, 19)
        Me.lblAttributionMagicGuardID.TabIndex = 358
        '
        'lblAttributionMagicAttackData
        '
        Me.lblAttributionMagicAttackData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAttributionMagicAttackData.Location = New System.Drawing.Point(626, 705)
        Me.lblAttributionMagicAttackData.Name = "lblAttributionMagicAttackData"
        Me.lblAttributionMagicAttackData.Size = New System.Drawing.Size(220, 19)
        Me.lblAttributionMagicAttackData.TabIndex = 357
        '
        'lblAttributionMagicAttackID
        '
        Me.lblAttributionMagicAttackID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAttributionMagicAttackID.Location = New System.Drawing.Point(573, 705)
        Me.lblAttributionMagicAttackID.Name = "lblAttributionMagicAttackID"
        Me.lblAttributionMagicAttackID.Size = New System.Drawing.Size(54, 19)
        Me.lblAttributionMagicAttackID.TabIndex = 356
        '
        'btnAttributionMatterGuard
        '
        Me.btnAttributionMatterGuard.Location = New System.Drawing.Point(851, 678)
        Me.btnAttributionMatterGuard.Name = "btnAttributionMatterGuard"
        Me.btnAttributionMatterGuard.Size = New System.Drawing.Size(100, 19)
        Me.btnAttributionMatterGuard.TabIndex = 330
        Me.btnAttributionMatterGuard.Text = "属性選択"
        Me.btnAttributionMatterGuard.UseVisualStyleBackColor = True
        '
        'lblAttributionMatterGuardData
        '
        Me.lblAttributionMatterGuardData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAttributionMatterGuardData.Location = New System.Drawing.Point(626, 678)
        Me.lblAttributionMatterGuardData.Name = "lblAttributionMatterGuardData"
        Me.lblAttributionMatterGuardData.Size = New System.Drawing.Size(220, 19)
        Me.lblAttributionMatterGuardData.TabIndex = 354
        '
        'lblAttributionMatterGuardID
        '
        Me.lblAttributionMatterGuardID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAttributionMatterGuardID.Location = New System.Drawing.Point(573, 678)
        Me.lblAttributionMatterGuardID.Name = "lblAttributionMatterGuardID"
        Me.lblAttributionMatterGuardID.Size = New System.Drawing.Size(54, 19)
        Me.lblAttributionMatterGuardID.TabIndex = 353
        '
        'lblAttributionMatterAttackData
        '
        Me.lblAttributionMatterAttackData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAttributionMatterAttackData.Location = New System.Drawing.Point(626, 653)
        Me.lblAttributionMatterAttackData.Name = "lblAttributionMatterAttackData"
        Me.lblAttributionMatterAttackData.Size = New System.Drawing.Size(220, 19)
        Me.lblAttributionMatterAttackData.TabIndex = 352
        '
        'lblAttributionMatterAttackID
        '
        Me.lblAttributionMatterAttackID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAttributionMatterAttackID.Location = New System.Drawing.Point(573, 653)
        Me.lblAttributionMatterAttackID.Name = "lblAttributionMatterAttackID"
        Me.lblAttributionMatterAttackID.Size = New System.Drawing.Size(54, 19)
        Me.lblAttributionMatterAttackID.TabIndex = 351
        '
        'btnAttributionMatterAttack
        '
        Me.btnAttributionMatterAttack.Location = New System.Drawing.Point(850, 653)
        Me.btnAttributionMatterAttack.Name = "btnAttributionMatterAttack"
        Me.btnAttributionMatterAttack.Size = New System.Drawing.Size(100, 19)
        Me.btnAttributionMatterAttack.TabIndex = 320
        Me.btnAttributionMatterAttack.Text = "属性選択"
        Me.btnAttributionMatterAttack.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(909, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 32)
        Me.Button1.TabIndex = 390
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnImport
        '
        Me.btnImport.Location = New System.Drawing.Point(333, 243)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(95, 19)
        Me.btnImport.TabIndex = 32
        Me.btnImport.Text = "画像取り込み"
        Me.btnImport.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(214, 343)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(214, 23)
        Me.Label3.TabIndex = 391
        Me.Label3.Text = "このアイテム装備時に変化する" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ユニット" & _
    "のステータスを設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(452, 348)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(407, 15)
        Me.Label5.TabIndex = 392
        Me.Label5.Text = "特定のユニットのみがこのアイテムを使用できるようにしたい場合は設定してください。"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(452, 455)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(407, 15)
        Me.Label22.TabIndex = 393
        Me.Label22.Text = "このアイテムのステータスを設定してください。"
        '
        'C_frmItemE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1008, 863)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnImport)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnClearAttributionMagicGuard)
        Me.Controls.Add(Me.btnClearAttributionMagicAttack)
        Me.Controls.Add(Me.btnClearAttributionMatterGuard)
        Me.Controls.Add(Me.btnClearAttributionMatterAttack)
        Me.Controls.Add(Me.btnAttributionMagicGuard)
        Me.Controls.Add(Me.btnAttributionMagicAttack)
        Me.Controls.Add(Me.lblAttributionMagicGuardData)
        Me.Controls.Add(Me.lblAttributionMagicGuardID)
        Me.Controls.Add(Me.lblAttributionMagicAttackData)
        Me.Controls.Add(Me.lblAttributionMagicAttackID)
        Me.Controls.Add(Me.btnAttributionMatterGuard)
        Me.Controls.Add(Me.lblAttributionMatterGuardData)
        Me.Controls.Add(Me.lblAttributionMatterGuardID)
        Me.Controls.Add(Me.lblAttributionMatterAttackData)
        Me.Controls.Add(Me.lblAttributionMatterAttackID)
        Me.Controls.Add(Me.btnAttributionMatterAttack)
        Me.Controls.Add(Me.btnEquipmentBothHands0)
        Me.Controls.Add(Me.btnEquipmentBothHands1)
        Me.Controls.Add(Me.lblEquipmentBothHands)
        Me.Controls.Add(Me.btnClearEquipmentPlace)
        Me.Controls.Add(Me.btnEquipmentPlace)
        Me.Controls.Add(Me.lblEquipmentPlaceData)
        Me.Controls.Add(Me.lblEquipmentPlaceID)
        Me.Controls.Add(Me.btnIFF0)
        Me.Controls.Add(Me.btnIFF1)
        Me.Controls.Add(Me.lblIFF)
        Me.Controls.Add(Me.lblSoundEfect)
        Me.Controls.Add(Me.btnClearSoundEfect)
        Me.Controls.Add(Me.btnSoundEfect)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtAriaOfWeapon)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.txtMaxRange)
        Me.Controls.Add(Me.txtMinRange)
        Me.Controls.Add(Me.btnClearUnit)
        Me.Controls.Add(Me.btnClearHealth)
        Me.Controls.Add(Me.btnClearJob)
        Me.Controls.Add(Me.btnClearSex)
        Me.Controls.Add(Me.btnClearImg)
        Me.Controls.Add(Me.btnUnit)
        Me.Controls.Add(Me.btnStatusAbnormality)
        Me.Controls.Add(Me.lblUnitName)
        Me.Controls.Add(Me.lblUnitID)
        Me.Controls.Add(Me.lblHealthData)
        Me.Controls.Add(Me.lblHealthID)
        Me.Controls.Add(Me.lblUnitID_)
        Me.Controls.Add(Me.lblHealth)
        Me.Controls.Add(Me.lblPrice)
        Me.Controls.Add(Me.txtPrice)
        Me.Controls.Add(Me.picFace)
        Me.Controls.Add(Me.btnJob)
        Me.Controls.Add(Me.lblJobData)
        Me.Controls.Add(Me.lblJobID)
        Me.Controls.Add(Me.lblSexData)
        Me.Controls.Add(Me.lblSexID)
        Me.Controls.Add(Me.btnSex)
        Me.Controls.Add(Me.lblImg)
        Me.Controls.Add(Me.btnImg)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.txtMaxRound)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.txtMovingRange)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.txtCharm)
        Me.Controls.Add(Me.txtReflexes)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.txtTecnic)
        Me.Controls.Add(Me.txtInstantaneous)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.txtMagicGuard)
        Me.Controls.Add(Me.txtGuard)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtMagicPowor)
        Me.Controls.Add(Me.txtPowor)
        Me.Controls.Add(Me.label98)
        Me.Controls.Add(Me.label99)
        Me.Controls.Add(Me.txtMaxMP)
        Me.Controls.Add(Me.txtMP)
        Me.Controls.Add(Me.label)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtMaxHP)
        Me.Controls.Add(Me.txtHP)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.txtID)
        Me.Controls.Add(Me.btnDel)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.lv_List)
        Me.Name = "C_frmItemE"
        Me.Text = "C_frmItemE"
        CType(Me.picFace, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClearUnit As System.Windows.Forms.Button
    Friend WithEvents btnClearHealth As System.Windows.Forms.Button
    Friend WithEvents btnClearJob As System.Windows.Forms.Button
    Friend WithEvents btnClearSex As System.Windows.Forms.Button
    Friend WithEvents btnClearImg As System.Windows.Forms.Button
    Friend WithEvents btnUnit As System.Windows.Forms.Button
    Friend WithEvents btnStatusAbnormality As System.Windows.Forms.Button
    Friend WithEvents lblUnitName As System.Windows.Forms.Label
    Friend WithEvents lblUnitID As System.Windows.Forms.Label
    Friend WithEvents lblHealthData As System.Windows.Forms.Label
    Friend WithEvents lblHealthID As System.Windows.Forms.Label
    Friend WithEvents lblUnitID_ As System.Windows.Forms.Label
    Friend WithEvents lblHealth As System.Windows.Forms.Label
    Friend WithEvents lblPrice As System.Windows.Forms.Label
    Friend WithEvents txtPrice As System.Windows.Forms.TextBox
    Friend WithEvents picFace As System.Windows.Forms.PictureBox
    Friend WithEvents btnJob As System.Windows.Forms.Button
    Friend WithEvents lblJobData As System.Windows.Forms.Label
    Friend WithEvents lblJobID As System.Windows.Forms.Label
    Friend WithEvents lblSexData As System.Windows.Forms.Label
    Friend WithEvents lblSexID As System.Windows.Forms.Label
    Friend WithEvents btnSex As System.Windows.Forms.Button
    Friend WithEvents lblImg As System.Windows.Forms.Label
    Friend WithEvents btnImg As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtMaxRound As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtMovingRange As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtCharm As System.Windows.Forms.TextBox
    Friend WithEvents txtReflexes As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtTecnic As System.Windows.Forms.TextBox
    Friend WithEvents txtInstantaneous As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtMagicGuard As System.Windows.Forms.TextBox
    Friend WithEvents txtGuard As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtMagicPowor As System.Windows.Forms.TextBox
    Friend WithEvents txtPowor As System.Windows.Forms.TextBox
    Friend WithEvents label98 As System.Windows.Forms.Label
    Friend WithEvents label99 As System.Windows.Forms.Label
    Friend WithEvents txtMaxMP As System.Windows.Forms.TextBox
    Friend WithEvents txtMP As System.Windows.Forms.TextBox
    Friend WithEvents label As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtMaxHP As System.Windows.Forms.TextBox
    Friend WithEvents txtHP As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents lv_List As System.Windows.Forms.ListView
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtAriaOfWeapon As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtMaxRange As System.Windows.Forms.TextBox
    Friend WithEvents txtMinRange As System.Windows.Forms.TextBox
    Friend WithEvents btnClearSoundEfect As System.Windows.Forms.Button
    Friend WithEvents btnSoundEfect As System.Windows.Forms.Button
    Friend WithEvents lblSoundEfect As System.Windows.Forms.Label
    Friend WithEvents lblIFF As System.Windows.Forms.Label
    Friend WithEvents btnIFF1 As System.Windows.Forms.Button
    Friend WithEvents btnIFF0 As System.Windows.Forms.Button
    Friend WithEvents btnClearEquipmentPlace As System.Windows.Forms.Button
    Friend WithEvents btnEquipmentPlace As System.Windows.Forms.Button
    Friend WithEvents lblEquipmentPlaceData As System.Windows.Forms.Label
    Friend WithEvents lblEquipmentPlaceID As System.Windows.Forms.Label
    Friend WithEvents btnEquipmentBothHands0 As System.Windows.Forms.Button
    Friend WithEvents btnEquipmentBothHands1 As System.Windows.Forms.Button
    Friend WithEvents lblEquipmentBothHands As System.Windows.Forms.Label
    Friend WithEvents btnClearAttributionMagicGuard As System.Windows.Forms.Button
    Friend WithEvents btnClearAttributionMagicAttack As System.Windows.Forms.Button
    Friend WithEvents btnClearAttributionMatterGuard As System.Windows.Forms.Button
    Friend WithEvents btnClearAttributionMatterAttack As System.Windows.Forms.Button
    Friend WithEvents btnAttributionMagicGuard As System.Windows.Forms.Button
    Friend WithEvents btnAttributionMagicAttack As System.Windows.Forms.Button
    Friend WithEvents lblAttributionMagicGuardData As System.Windows.Forms.Label
    Friend WithEvents lblAttributionMagicGuardID As System.Windows.Forms.Label
    Friend WithEvents lblAttributionMagicAttackData As System.Windows.Forms.Label
    Friend WithEvents lblAttributionMagicAttackID As System.Windows.Forms.Label
    Friend WithEvents btnAttributionMatterGuard As System.Windows.Forms.Button
    Friend WithEvents lblAttributionMatterGuardData As System.Windows.Forms.Label
    Friend WithEvents lblAttributionMatterGuardID As System.Windows.Forms.Label
    Friend WithEvents lblAttributionMatterAttackData As System.Windows.Forms.Label
    Friend WithEvents lblAttributionMatterAttackID As System.Windows.Forms.Label
    Friend WithEvents btnAttributionMatterAttack As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnImport As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
End Class
