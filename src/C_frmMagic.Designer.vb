<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class C_frmMagic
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
        Me.lv_List = New System.Windows.Forms.ListView()
        Me.btnDel = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.lblID = New System.Windows.Forms.Label()
        Me.txtID = New System.Windows.Forms.TextBox()
        Me.lblPoworCorrectionValue = New System.Windows.Forms.Label()
        Me.txtPoworCorrectionValue = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblMagicPoworCorrectionValue = New System.Windows.Forms.Label()
        Me.txtMPConsumption = New System.Windows.Forms.TextBox()
        Me.txtMagicPoworCorrectionValue = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNote = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.lblHealth = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtAriaOfWeapon = New System.Windows.Forms.TextBox()
        Me.txtMaxRange = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtMinRange = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtPrice = New System.Windows.Forms.TextBox()
        Me.label98 = New System.Windows.Forms.Label()
        Me.label99 = New System.Windows.Forms.Label()
        Me.label = New System.Windows.Forms.Label()
        Me.txtLV = New System.Windows.Forms.TextBox()
        Me.btnClearUnit = New System.Windows.Forms.Button()
        Me.btnClearHealth = New System.Windows.Forms.Button()
        Me.btnClearJob = New System.Windows.Forms.Button()
        Me.btnClearSex = New System.Windows.Forms.Button()
        Me.btnClearSoundEfect = New System.Windows.Forms.Button()
        Me.btnUnit = New System.Windows.Forms.Button()
        Me.btnHealth = New System.Windows.Forms.Button()
        Me.lblUnitName = New System.Windows.Forms.Label()
        Me.lblUnitID = New System.Windows.Forms.Label()
        Me.lblHealthData = New System.Windows.Forms.Label()
        Me.lblHealthID = New System.Windows.Forms.Label()
        Me.btnJob = New System.Windows.Forms.Button()
        Me.lblJobData = New System.Windows.Forms.Label()
        Me.lblJobID = New System.Windows.Forms.Label()
        Me.lblSexData = New System.Windows.Forms.Label()
        Me.lblSexID = New System.Windows.Forms.Label()
        Me.btnSex = New System.Windows.Forms.Button()
        Me.lblSoundEfect = New System.Windows.Forms.Label()
        Me.btnSoundEfect = New System.Windows.Forms.Button()
        Me.lblAttributionMatterAttack = New System.Windows.Forms.Label()
        Me.lbllblAttributionMagicAttack = New System.Windows.Forms.Label()
        Me.btnClearAttributionMatterAttack = New System.Windows.Forms.Button()
        Me.lblAttributionMatterAttackData = New System.Windows.Forms.Label()
        Me.lblAttributionMatterAttackID = New System.Windows.Forms.Label()
        Me.btnAttributionMatterAttack = New System.Windows.Forms.Button()
        Me.btnClearAttributionMagicAttack = New System.Windows.Forms.Button()
        Me.btnAttributionMagicAttack = New System.Windows.Forms.Button()
        Me.lblAttributionMagicAttackData = New System.Windows.Forms.Label()
        Me.lblAttributionMagicAttackID = New System.Windows.Forms.Label()
        Me.lblAbleToUse = New System.Windows.Forms.Label()
        Me.lblIFF = New System.Windows.Forms.Label()
        Me.btnIFF0 = New System.Windows.Forms.Button()
        Me.btnIFF1 = New System.Windows.Forms.Button()
        Me.btnAbleToUse0 = New System.Windows.Forms.Button()
        Me.btnAbleToUse1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtMovingRange = New System.Windows.Forms.TextBox()
        Me.txtCharm = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtReflexes = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtTecnic = New System.Windows.Forms.TextBox()
        Me.txtInstantaneous = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtMagicGuard = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtGuard = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtMagicPowor = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtPowor = New System.Windows.Forms.TextBox()
        Me.txtHP = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnClearAttributionMagicGuard = New System.Windows.Forms.Button()
        Me.btnClearAttributionMatterGuard = New System.Windows.Forms.Button()
        Me.btnAttributionMagicGuard = New System.Windows.Forms.Button()
        Me.lblAttributionMagicGuardData = New System.Windows.Forms.Label()
        Me.lblAttributionMagicGuardID = New System.Windows.Forms.Label()
        Me.btnAttributionMatterGuard = New System.Windows.Forms.Button()
        Me.lblAttributionMatterGuardData = New System.Windows.Forms.Label()
        Me.lblAttributionMatterGuardID = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnImport = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lv_List
        '
        Me.lv_List.Location = New System.Drawing.Point(12, 12)
        Me.lv_List.Name = "lv_List"
        Me.lv_List.Size = New System.Drawing.Size(183, 839)
        Me.lv_List.TabIndex = 0
        Me.lv_List.UseCompatibleStateImageBehavior = False
        '
        'btnDel
        '
        Me.btnDel.Location = New System.Drawing.Point(908, 820)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(88, 31)
        Me.btnDel.TabIndex = 505
        Me.btnDel.Text = "削除"
        Me.btnDel.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(908, 757)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(88, 31)
        Me.btnAdd.TabIndex = 500
        Me.btnAdd.Text = "更新・登録"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'lblID
        '
        Me.lblID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblID.Location = New System.Drawing.Point(213, 12)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(120, 19)
        Me.lblID.TabIndex = 126
        Me.lblID.Text = "ID"
        Me.lblID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtID
        '
        Me.txtID.Location = New System.Drawing.Point(333, 12)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(54, 19)
        Me.txtID.TabIndex = 10
        '
        'lblPoworCorrectionValue
        '
        Me.lblPoworCorrectionValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPoworCorrectionValue.Location = New System.Drawing.Point(210, 214)
        Me.lblPoworCorrectionValue.Name = "lblPoworCorrectionValue"
        Me.lblPoworCorrectionValue.Size = New System.Drawing.Size(120, 19)
        Me.lblPoworCorrectionValue.TabIndex = 238
        Me.lblPoworCorrectionValue.Text = "攻撃力補正値"
        Me.lblPoworCorrectionValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPoworCorrectionValue
        '
        Me.txtPoworCorrectionValue.Location = New System.Drawing.Point(330, 214)
        Me.txtPoworCorrectionValue.Name = "txtPoworCorrectionValue"
        Me.txtPoworCorrectionValue.Size = New System.Drawing.Size(54, 19)
        Me.txtPoworCorrectionValue.TabIndex = 40
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(210, 505)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(159, 19)
        Me.Label13.TabIndex = 236
        Me.Label13.Text = "使用可能兵種"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(210, 268)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 19)
        Me.Label14.TabIndex = 234
        Me.Label14.Text = "消費MP"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMagicPoworCorrectionValue
        '
        Me.lblMagicPoworCorrectionValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMagicPoworCorrectionValue.Location = New System.Drawing.Point(210, 240)
        Me.lblMagicPoworCorrectionValue.Name = "lblMagicPoworCorrectionValue"
        Me.lblMagicPoworCorrectionValue.Size = New System.Drawing.Size(120, 19)
        Me.lblMagicPoworCorrectionValue.TabIndex = 233
        Me.lblMagicPoworCorrectionValue.Text = "魔法攻撃力補正値"
        Me.lblMagicPoworCorrectionValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMPConsumption
        '
        Me.txtMPConsumption.Location = New System.Drawing.Point(330, 268)
        Me.txtMPConsumption.Name = "txtMPConsumption"
        Me.txtMPConsumption.Size = New System.Drawing.Size(54, 19)
        Me.txtMPConsumption.TabIndex = 60
        '
        'txtMagicPoworCorrectionValue
        '
        Me.txtMagicPoworCorrectionValue.Location = New System.Drawing.Point(330, 240)
        Me.txtMagicPoworCorrectionValue.Name = "txtMagicPoworCorrectionValue"
        Me.txtMagicPoworCorrectionValue.Size = New System.Drawing.Size(54, 19)
        Me.txtMagicPoworCorrectionValue.TabIndex = 50
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(212, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 19)
        Me.Label2.TabIndex = 230
        Me.Label2.Text = "説明文"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNote
        '
        Me.txtNote.Location = New System.Drawing.Point(332, 59)
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Size = New System.Drawing.Size(376, 149)
        Me.txtNote.TabIndex = 30
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(213, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 19)
        Me.Label1.TabIndex = 228
        Me.Label1.Text = "名前"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(333, 34)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(376, 19)
        Me.txtName.TabIndex = 20
        '
        'lblHealth
        '
        Me.lblHealth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHealth.Location = New System.Drawing.Point(210, 591)
        Me.lblHealth.Name = "lblHealth"
        Me.lblHealth.Size = New System.Drawing.Size(159, 19)
        Me.lblHealth.TabIndex = 260
        Me.lblHealth.Text = "敵に与える状態異常"
        Me.lblHealth.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Location = New System.Drawing.Point(210, 448)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(120, 19)
        Me.Label27.TabIndex = 259
        Me.Label27.Text = "敵味方識別"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Location = New System.Drawing.Point(210, 421)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(120, 19)
        Me.Label28.TabIndex = 256
        Me.Label28.Text = "攻撃影響範囲"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Location = New System.Drawing.Point(210, 395)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(120, 19)
        Me.Label29.TabIndex = 255
        Me.Label29.Text = "最大射程距離"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAriaOfWeapon
        '
        Me.txtAriaOfWeapon.Location = New System.Drawing.Point(330, 421)
        Me.txtAriaOfWeapon.Name = "txtAriaOfWeapon"
        Me.txtAriaOfWeapon.Size = New System.Drawing.Size(54, 19)
        Me.txtAriaOfWeapon.TabIndex = 120
        '
        'txtMaxRange
        '
        Me.txtMaxRange.Location = New System.Drawing.Point(330, 395)
        Me.txtMaxRange.Name = "txtMaxRange"
        Me.txtMaxRange.Size = New System.Drawing.Size(54, 19)
        Me.txtMaxRange.TabIndex = 110
        '
        'Label30
        '
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Location = New System.Drawing.Point(210, 370)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(120, 19)
        Me.Label30.TabIndex = 252
        Me.Label30.Text = "最短射程距離"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Location = New System.Drawing.Point(210, 563)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(159, 19)
        Me.Label31.TabIndex = 251
        Me.Label31.Text = "使用時の効果音"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMinRange
        '
        Me.txtMinRange.Location = New System.Drawing.Point(330, 370)
        Me.txtMinRange.Name = "txtMinRange"
        Me.txtMinRange.Size = New System.Drawing.Size(54, 19)
        Me.txtMinRange.TabIndex = 100
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(210, 344)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 19)
        Me.Label8.TabIndex = 248
        Me.Label8.Text = "価格"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(210, 534)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(159, 19)
        Me.Label9.TabIndex = 247
        Me.Label9.Text = "使用可能ユニット"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPrice
        '
        Me.txtPrice.Location = New System.Drawing.Point(330, 344)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(54, 19)
        Me.txtPrice.TabIndex = 90
        '
        'label98
        '
        Me.label98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.label98.Location = New System.Drawing.Point(210, 319)
        Me.label98.Name = "label98"
        Me.label98.Size = New System.Drawing.Size(120, 19)
        Me.label98.TabIndex = 244
        Me.label98.Text = "使用可能フラグ"
        Me.label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label99
        '
        Me.label99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.label99.Location = New System.Drawing.Point(210, 477)
        Me.label99.Name = "label99"
        Me.label99.Size = New System.Drawing.Size(159, 19)
        Me.label99.TabIndex = 243
        Me.label99.Text = "使用可能性別"
        Me.label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label
        '
        Me.label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.label.Location = New System.Drawing.Point(210, 294)
        Me.label.Name = "label"
        Me.label.Size = New System.Drawing.Size(120, 19)
        Me.label.TabIndex = 240
        Me.label.Text = "使用可能最低レベル"
        Me.label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLV
        '
        Me.txtLV.Location = New System.Drawing.Point(330, 294)
        Me.txtLV.Name = "txtLV"
        Me.txtLV.Size = New System.Drawing.Size(54, 19)
        Me.txtLV.TabIndex = 70
        '
        'btnClearUnit
        '
        Me.btnClearUnit.Location = New System.Drawing.Point(753, 534)
        Me.btnClearUnit.Name = "btnClearUnit"
        Me.btnClearUnit.Size = New System.Drawing.Size(41, 20)
        Me.btnClearUnit.TabIndex = 365
        Me.btnClearUnit.Text = "クリア"
        Me.btnClearUnit.UseVisualStyleBackColor = True
        '
        'btnClearHealth
        '
        Me.btnClearHealth.Location = New System.Drawing.Point(753, 591)
        Me.btnClearHealth.Name = "btnClearHealth"
        Me.btnClearHealth.Size = New System.Drawing.Size(41, 20)
        Me.btnClearHealth.TabIndex = 395
        Me.btnClearHealth.Text = "クリア"
        Me.btnClearHealth.UseVisualStyleBackColor = True
        '
        'btnClearJob
        '
        Me.btnClearJob.Location = New System.Drawing.Point(753, 506)
        Me.btnClearJob.Name = "btnClearJob"
        Me.btnClearJob.Size = New System.Drawing.Size(41, 20)
        Me.btnClearJob.TabIndex = 355
        Me.btnClearJob.Text = "クリア"
        Me.btnClearJob.UseVisualStyleBackColor = True
        '
        'btnClearSex
        '
        Me.btnClearSex.Location = New System.Drawing.Point(752, 476)
        Me.btnClearSex.Name = "btnClearSex"
        Me.btnClearSex.Size = New System.Drawing.Size(41, 20)
        Me.btnClearSex.TabIndex = 345
        Me.btnClearSex.Text = "クリア"
        Me.btnClearSex.UseVisualStyleBackColor = True
        '
        'btnClearSoundEfect
        '
        Me.btnClearSoundEfect.Location = New System.Drawing.Point(753, 562)
        Me.btnClearSoundEfect.Name = "btnClearSoundEfect"
        Me.btnClearSoundEfect.Size = New System.Drawing.Size(41, 20)
        Me.btnClearSoundEfect.TabIndex = 375
        Me.btnClearSoundEfect.Text = "クリア"
        Me.btnClearSoundEfect.UseVisualStyleBackColor = True
        '
        'btnUnit
        '
        Me.btnUnit.Location = New System.Drawing.Point(647, 534)
        Me.btnUnit.Name = "btnUnit"
        Me.btnUnit.Size = New System.Drawing.Size(100, 19)
        Me.btnUnit.TabIndex = 360
        Me.btnUnit.Text = "ユニット選択"
        Me.btnUnit.UseVisualStyleBackColor = True
        '
        'btnHealth
        '
        Me.btnHealth.Location = New System.Drawing.Point(647, 591)
        Me.btnHealth.Name = "btnHealth"
        Me.btnHealth.Size = New System.Drawing.Size(100, 19)
        Me.btnHealth.TabIndex = 390
        Me.btnHealth.Text = "状態選択"
        Me.btnHealth.UseVisualStyleBackColor = True
        '
        'lblUnitName
        '
        Me.lblUnitName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnitName.Location = New System.Drawing.Point(421, 534)
        Me.lblUnitName.Name = "lblUnitName"
        Me.lblUnitName.Size = New System.Drawing.Size(220, 19)
        Me.lblUnitName.TabIndex = 283
        '
        'lblUnitID
        '
        Me.lblUnitID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnitID.Location = New System.Drawing.Point(368, 534)
        Me.lblUnitID.Name = "lblUnitID"
        Me.lblUnitID.Size = New System.Drawing.Size(54, 19)
        Me.lblUnitID.TabIndex = 282
        '
        'lblHealthData
        '
        Me.lblHealthData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHealthData.Location = New System.Drawing.Point(421, 591)
        Me.lblHealthData.Name = "lblHealthData"
        Me.lblHealthData.Size = New System.Drawing.Size(220, 19)
        Me.lblHealthData.TabIndex = 281
        '
        'lblHealthID
        '
        Me.lblHealthID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHealthID.Location = New System.Drawing.Point(368, 591)
        Me.lblHealthID.Name = "lblHealthID"
        Me.lblHealthID.Size = New System.Drawing.Size(54, 19)
        Me.lblHealthID.TabIndex = 280
        '
        'btnJob
        '
        Me.btnJob.Location = New System.Drawing.Point(647, 506)
        Me.btnJob.Name = "btnJob"
        Me.btnJob.Size = New System.Drawing.Size(100, 19)
        Me.btnJob.TabIndex = 350
        Me.btnJob.Text = "兵種選択"
        Me.btnJob.UseVisualStyleBackColor = True
        '
        'lblJobData
        '
        Me.lblJobData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJobData.Location = New System.Drawing.Point(421, 505)
        Me.lblJobData.Name = "lblJobData"
        Me.lblJobData.Size = New System.Drawing.Size(220, 19)
        Me.lblJobData.TabIndex = 276
        '
        'lblJobID
        '
        Me.lblJobID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJobID.Location = New System.Drawing.Point(368, 505)
        Me.lblJobID.Name = "lblJobID"
        Me.lblJobID.Size = New System.Drawing.Size(54, 19)
        Me.lblJobID.TabIndex = 275
        '
        'lblSexData
        '
        Me.lblSexData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSexData.Location = New System.Drawing.Point(420, 477)
        Me.lblSexData.Name = "lblSexData"
        Me.lblSexData.Size = New System.Drawing.Size(220, 19)
        Me.lblSexData.TabIndex = 274
        '
        'lblSexID
        '
        Me.lblSexID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSexID.Location = New System.Drawing.Point(367, 477)
        Me.lblSexID.Name = "lblSexID"
        Me.lblSexID.Size = New System.Drawing.Size(54, 19)
        Me.lblSexID.TabIndex = 273
        '
        'btnSex
        '
        Me.btnSex.Location = New System.Drawing.Point(646, 477)
        Me.btnSex.Name = "btnSex"
        Me.btnSex.Size = New System.Drawing.Size(100, 19)
        Me.btnSex.TabIndex = 340
        Me.btnSex.Text = "性別選択"
        Me.btnSex.UseVisualStyleBackColor = True
        '
        'lblSoundEfect
        '
        Me.lblSoundEfect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSoundEfect.Location = New System.Drawing.Point(368, 563)
        Me.lblSoundEfect.Name = "lblSoundEfect"
        Me.lblSoundEfect.Size = New System.Drawing.Size(273, 19)
        Me.lblSoundEfect.TabIndex = 271
        '
        'btnSoundEfect
        '
        Me.btnSoundEfect.Location = New System.Drawing.Point(647, 563)
        Me.btnSoundEfect.Name = "btnSoundEfect"
        Me.btnSoundEfect.Size = New System.Drawing.Size(100, 19)
        Me.btnSoundEfect.TabIndex = 370
        Me.btnSoundEfect.Text = "ファイル選択"
        Me.btnSoundEfect.UseVisualStyleBackColor = True
        '
        'lblAttributionMatterAttack
        '
        Me.lblAttributionMatterAttack.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAttributionMatterAttack.Location = New System.Drawing.Point(210, 620)
        Me.lblAttributionMatterAttack.Name = "lblAttributionMatterAttack"
        Me.lblAttributionMatterAttack.Size = New System.Drawing.Size(159, 19)
        Me.lblAttributionMatterAttack.TabIndex = 308
        Me.lblAttributionMatterAttack.Text = "付加する攻撃時物理属性"
        Me.lblAttributionMatterAttack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbllblAttributionMagicAttack
        '
        Me.lbllblAttributionMagicAttack.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbllblAttributionMagicAttack.Location = New System.Drawing.Point(210, 649)
        Me.lbllblAttributionMagicAttack.Name = "lbllblAttributionMagicAttack"
        Me.lbllblAttributionMagicAttack.Size = New System.Drawing.Size(159, 19)
        Me.lbllblAttributionMagicAttack.TabIndex = 312
        Me.lbllblAttributionMagicAttack.Text = "付加する攻撃時魔法属性"
        Me.lbllblAttributionMagicAttack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnClearAttributionMatterAttack
        '
        Me.btnClearAttributionMatterAttack.Location = New System.Drawing.Point(753, 620)
        Me.btnClearAttributionMatterAttack.Name = "btnClearAttributionMatterAttack"
        Me.btnClearAttributionMatterAttack.Size = New System.Drawing.Size(41, 20)
        Me.btnClearAttributionMatterAttack.TabIndex = 405
        Me.btnClearAttributionMatterAttack.Text = "クリア"
        Me.btnClearAttributionMatterAttack.UseVisualStyleBackColor = True
        '
        'lblAttributionMatterAttackData
        '
        Me.lblAttributionMatterAttackData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAttributionMatterAttackData.Location = New System.Drawing.Point(421, 620)
        Me.lblAttributionMatterAttackData.Name = "lblAttributionMatterAttackData"
        Me.lblAttributionMatterAttackData.Size = New System.Drawing.Size(220, 19)
        Me.lblAttributionMatterAttackData.TabIndex = 365
        '
        'lblAttributionMatterAttackID
        '
        Me.lblAttributionMatterAttackID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAttributionMatterAttackID.Location = New System.Drawing.Point(368, 620)
        Me.lblAttributionMatterAttackID.Name = "lblAttributionMatterAttackID"
        Me.lblAttributionMatterAttackID.Size = New System.Drawing.Size(54, 19)
        Me.lblAttributionMatterAttackID.TabIndex = 364
        '
        'btnAttributionMatterAttack
        '
        Me.btnAttributionMatterAttack.Location = New System.Drawing.Point(647, 620)
        Me.btnAttributionMatterAttack.Name = "btnAttributionMatterAttack"
        Me.btnAttributionMatterAttack.Size = New System.Drawing.Size(100, 19)
        Me.btnAttributionMatterAttack.TabIndex = 400
        Me.btnAttributionMatterAttack.Text = "属性選択"
        Me.btnAttributionMatterAttack.UseVisualStyleBackColor = True
        '
        'btnClearAttributionMagicAttack
        '
        Me.btnClearAttributionMagicAttack.Location = New System.Drawing.Point(753, 649)
        Me.btnClearAttributionMagicAttack.Name = "btnClearAttributionMagicAttack"
        Me.btnClearAttributionMagicAttack.Size = New System.Drawing.Size(41, 20)
        Me.btnClearAttributionMagicAttack.TabIndex = 415
        Me.btnClearAttributionMagicAttack.Text = "クリア"
        Me.btnClearAttributionMagicAttack.UseVisualStyleBackColor = True
        '
        'btnAttributionMagicAttack
        '
        Me.btnAttributionMagicAttack.Location = New System.Drawing.Point(647, 649)
        Me.btnAttributionMagicAttack.Name = "btnAttributionMagicAttack"
        Me.btnAttributionMagicAttack.Size = New System.Drawing.Size(100, 19)
        Me.btnAttributionMagicAttack.TabIndex = 410
        Me.btnAttributionMagicAttack.Text = "属性選択"
        Me.btnAttributionMagicAttack.UseVisualStyleBackColor = True
        '
        'lblAttributionMagicAttackData
        '
        Me.lblAttributionMagicAttackData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAttributionMagicAttackData.Location = New System.Drawing.Point(421, 649)
        Me.lblAttributionMagicAttackData.Name = "lblAttributionMagicAttackData"
        Me.lblAttributionMagicAttackData.Size = New System.Drawing.Size(220, 19)
        Me.lblAttributionMagicAttackData.TabIndex = 371
        '
        'lblAttributionMagicAttackID
        '
        Me.lblAttributionMagicAttackID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAttributionMagicAttackID.Location = New System.Drawing.Point(368, 649)
        Me.lblAttributionMagicAttackID.Name = "lblAttributionMagicAttackID"
        Me.lblAttributionMagicAttackID.Size = New System.Drawing.Size(54, 19)
        Me.lblAttributionMagicAttackID.TabIndex = 370
        '
        'lblAbleToUse
        '
        Me.lblAbleToUse.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAbleToUse.Location = New System.Drawing.Point(329, 319)
        Me.lblAbleToUse.Name = "lblAbleToUse"
        Me.lblAbleToUse.Size = New System.Drawing.Size(54, 19)
        Me.lblAbleToUse.TabIndex = 379
        '
        'lblIFF
        '
        Me.lblIFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIFF.Location = New System.Drawing.Point(329, 448)
        Me.lblIFF.Name = "lblIFF"
        Me.lblIFF.Size = New System.Drawing.Size(54, 19)
        Me.lblIFF.TabIndex = 380
        '
        'btnIFF0
        '
        Me.btnIFF0.Location = New System.Drawing.Point(473, 447)
        Me.btnIFF0.Name = "btnIFF0"
        Me.btnIFF0.Size = New System.Drawing.Size(78, 20)
        Me.btnIFF0.TabIndex = 135
        Me.btnIFF0.Text = "0:識別なし"
        Me.btnIFF0.UseVisualStyleBackColor = True
        '
        'btnIFF1
        '
        Me.btnIFF1.Location = New System.Drawing.Point(389, 447)
        Me.btnIFF1.Name = "btnIFF1"
        Me.btnIFF1.Size = New System.Drawing.Size(78, 20)
        Me.btnIFF1.TabIndex = 130
        Me.btnIFF1.Text = "1:識別あり"
        Me.btnIFF1.UseVisualStyleBackColor = True
        '
        'btnAbleToUse0
        '
        Me.btnAbleToUse0.Location = New System.Drawing.Point(473, 319)
        Me.btnAbleToUse0.Name = "btnAbleToUse0"
        Me.btnAbleToUse0.Size = New System.Drawing.Size(78, 20)
        Me.btnAbleToUse0.TabIndex = 85
        Me.btnAbleToUse0.Text = "0:使用不可"
        Me.btnAbleToUse0.UseVisualStyleBackColor = True
        '
        'btnAbleToUse1
        '
        Me.btnAbleToUse1.Location = New System.Drawing.Point(389, 319)
        Me.btnAbleToUse1.Name = "btnAbleToUse1"
        Me.btnAbleToUse1.Size = New System.Drawing.Size(78, 20)
        Me.btnAbleToUse1.TabIndex = 80
        Me.btnAbleToUse1.Text = "1:使用可能"
        Me.btnAbleToUse1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.txtMovingRange)
        Me.Panel1.Controls.Add(Me.txtCharm)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.txtReflexes)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.txtTecnic)
        Me.Panel1.Controls.Add(Me.txtInstantaneous)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtMagicGuard)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.txtGuard)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.txtMagicPowor)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.txtPowor)
        Me.Panel1.Controls.Add(Me.txtHP)
        Me.Panel1.Location = New System.Drawing.Point(593, 207)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(199, 262)
        Me.Panel1.TabIndex = 240
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(11, 231)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 19)
        Me.Label12.TabIndex = 326
        Me.Label12.Text = "増加する移動可能範囲"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(11, 206)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 19)
        Me.Label16.TabIndex = 325
        Me.Label16.Text = "増加する魅力"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMovingRange
        '
        Me.txtMovingRange.Location = New System.Drawing.Point(131, 231)
        Me.txtMovingRange.Name = "txtMovingRange"
        Me.txtMovingRange.Size = New System.Drawing.Size(54, 19)
        Me.txtMovingRange.TabIndex = 330
        '
        'txtCharm
        '
        Me.txtCharm.Location = New System.Drawing.Point(131, 206)
        Me.txtCharm.Name = "txtCharm"
        Me.txtCharm.Size = New System.Drawing.Size(54, 19)
        Me.txtCharm.TabIndex = 320
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(11, 181)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(120, 19)
        Me.Label17.TabIndex = 322
        Me.Label17.Text = "増加する反射神経"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtReflexes
        '
        Me.txtReflexes.Location = New System.Drawing.Point(131, 181)
        Me.txtReflexes.Name = "txtReflexes"
        Me.txtReflexes.Size = New System.Drawing.Size(54, 19)
        Me.txtReflexes.TabIndex = 310
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(11, 156)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(120, 19)
        Me.Label18.TabIndex = 320
        Me.Label18.Text = "増加する技量"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(11, 130)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(120, 19)
        Me.Label19.TabIndex = 319
        Me.Label19.Text = "増加する瞬発力"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTecnic
        '
        Me.txtTecnic.Location = New System.Drawing.Point(131, 156)
        Me.txtTecnic.Name = "txtTecnic"
        Me.txtTecnic.Size = New System.Drawing.Size(54, 19)
        Me.txtTecnic.TabIndex = 300
        '
        'txtInstantaneous
        '
        Me.txtInstantaneous.Location = New System.Drawing.Point(131, 130)
        Me.txtInstantaneous.Name = "txtInstantaneous"
        Me.txtInstantaneous.Size = New System.Drawing.Size(54, 19)
        Me.txtInstantaneous.TabIndex = 290
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(11, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 19)
        Me.Label3.TabIndex = 316
        Me.Label3.Text = "増加する魔法防御"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMagicGuard
        '
        Me.txtMagicGuard.Location = New System.Drawing.Point(131, 105)
        Me.txtMagicGuard.Name = "txtMagicGuard"
        Me.txtMagicGuard.Size = New System.Drawing.Size(54, 19)
        Me.txtMagicGuard.TabIndex = 280
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(11, 80)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 19)
        Me.Label10.TabIndex = 314
        Me.Label10.Text = "増加する防御力"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGuard
        '
        Me.txtGuard.Location = New System.Drawing.Point(131, 80)
        Me.txtGuard.Name = "txtGuard"
        Me.txtGuard.Size = New System.Drawing.Size(54, 19)
        Me.txtGuard.TabIndex = 270
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Location = New System.Drawing.Point(11, 55)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(120, 19)
        Me.Label23.TabIndex = 312
        Me.Label23.Text = "魔法攻撃力"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMagicPowor
        '
        Me.txtMagicPowor.Location = New System.Drawing.Point(131, 55)
        Me.txtMagicPowor.Name = "txtMagicPowor"
        Me.txtMagicPowor.Size = New System.Drawing.Size(54, 19)
        Me.txtMagicPowor.TabIndex = 260
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Location = New System.Drawing.Point(11, 30)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(120, 19)
        Me.Label24.TabIndex = 310
        Me.Label24.Text = "増加する攻撃力"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Location = New System.Drawing.Point(11, 5)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(120, 19)
        Me.Label25.TabIndex = 309
        Me.Label25.Text = "回復するHP"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPowor
        '
        Me.txtPowor.Location = New System.Drawing.Point(131, 30)
        Me.txtPowor.Name = "txtPowor"
        Me.txtPowor.Size = New System.Drawing.Size(54, 19)
        Me.txtPowor.TabIndex = 250
        '
        'txtHP
        '
        Me.txtHP.Location = New System.Drawing.Point(131, 5)
        Me.txtHP.Name = "txtHP"
        Me.txtHP.Size = New System.Drawing.Size(54, 19)
        Me.txtHP.TabIndex = 240
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnClearAttributionMagicGuard)
        Me.Panel2.Controls.Add(Me.btnClearAttributionMatterGuard)
        Me.Panel2.Controls.Add(Me.btnAttributionMagicGuard)
        Me.Panel2.Controls.Add(Me.lblAttributionMagicGuardData)
        Me.Panel2.Controls.Add(Me.lblAttributionMagicGuardID)
        Me.Panel2.Controls.Add(Me.btnAttributionMatterGuard)
        Me.Panel2.Controls.Add(Me.lblAttributionMatterGuardData)
        Me.Panel2.Controls.Add(Me.lblAttributionMatterGuardID)
        Me.Panel2.Controls.Add(Me.Label32)
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Location = New System.Drawing.Point(203, 672)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(598, 59)
        Me.Panel2.TabIndex = 420
        '
        'btnClearAttributionMagicGuard
        '
        Me.btnClearAttributionMagicGuard.Location = New System.Drawing.Point(550, 33)
        Me.btnClearAttributionMagicGuard.Name = "btnClearAttributionMagicGuard"
        Me.btnClearAttributionMagicGuard.Size = New System.Drawing.Size(41, 20)
        Me.btnClearAttributionMagicGuard.TabIndex = 435
        Me.btnClearAttributionMagicGuard.Text = "クリア"
        Me.btnClearAttributionMagicGuard.UseVisualStyleBackColor = True
        '
        'btnClearAttributionMatterGuard
        '
        Me.btnClearAttributionMatterGuard.Location = New System.Drawing.Point(550, 7)
        Me.btnClearAttributionMatterGuard.Name = "btnClearAttributionMatterGuard"
        Me.btnClearAttributionMatterGuard.Size = New System.Drawing.Size(41, 20)
        Me.btnClearAttributionMatterGuard.TabIndex = 425
        Me.btnClearAttributionMatterGuard.Text = "クリア"
        Me.btnClearAttributionMatterGuard.UseVisualStyleBackColor = True
        '
        'btnAttributionMagicGuard
        '
        Me.btnAttributionMagicGuard.Location = New System.Drawing.Point(444, 33)
        Me.btnAttributionMagicGuard.Name = "btnAttributionMagicGuard"
        Me.btnAttributionMagicGuard.Size = New System.Drawing.Size(100, 19)
        Me.btnAttributionMagicGuard.TabIndex = 430
        Me.btnAttributionMagicGuard.Text = "属性選択"
        Me.btnAttributionMagicGuard.UseVisualStyleBackColor = True
        '
        'lblAttributionMagicGuardData
        '
        Me.lblAttributionMagicGuardData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAttributionMagicGuardData.Location = New System.Drawing.Point(218, 33)
        Me.lblAttributionMagicGuardData.Name = "lblAttributionMagicGuardData"
        Me.lblAttributionMagicGuardData.Size = New System.Drawing.Size(220, 19)
        Me.lblAttributionMagicGuardData.TabIndex = 385
        '
        'lblAttributionMagicGuardID
        '
        Me.lblAttributionMagicGuardID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAttributionMagicGuardID.Location = New System.Drawing.Point(165, 33)
        Me.lblAttributionMagicGuardID.Name = "lblAttributionMagicGuardID"
        Me.lblAttributionMagicGuardID.Size = New System.Drawing.Size(54, 19)
        Me.lblAttributionMagicGuardID.TabIndex = 384
        '
        'btnAttributionMatterGuard
        '
        Me.btnAttributionMatterGuard.Location = New System.Drawing.Point(444, 7)
        Me.btnAttributionMatterGuard.Name = "btnAttributionMatterGuard"
        Me.btnAttributionMatterGuard.Size = New System.Drawing.Size(100, 19)
        Me.btnAttributionMatterGuard.TabIndex = 420
        Me.btnAttributionMatterGuard.Text = "属性選択"
        Me.btnAttributionMatterGuard.UseVisualStyleBackColor = True
        '
        'lblAttributionMatterGuardData
        '
        Me.lblAttributionMatterGuardData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAttributionMatterGuardData.Location = New System.Drawing.Point(218, 7)
        Me.lblAttributionMatterGuardData.Name = "lblAttributionMatterGuardData"
        Me.lblAttributionMatterGuardData.Size = New System.Drawing.Size(220, 19)
        Me.lblAttributionMatterGuardData.TabIndex = 382
        '
        'lblAttributionMatterGuardID
        '
        Me.lblAttributionMatterGuardID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAttributionMatterGuardID.Location = New System.Drawing.Point(165, 7)
        Me.lblAttributionMatterGuardID.Name = "lblAttributionMatterGuardID"
        Me.lblAttributionMatterGuardID.Size = New System.Drawing.Size(54, 19)
        Me.lblAttributionMatterGuardID.TabIndex = 381
        '
        'Label32
        '
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Location = New System.Drawing.Point(7, 33)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(159, 19)
        Me.Label32.TabIndex = 380
        Me.Label32.Text = "付加する防御時魔法属性"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Location = New System.Drawing.Point(7, 7)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(159, 19)
        Me.Label34.TabIndex = 379
        Me.Label34.Text = "付加する防御時物理属性"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(908, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 32)
        Me.Button1.TabIndex = 510
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnImport
        '
        Me.btnImport.Location = New System.Drawing.Point(800, 563)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(95, 19)
        Me.btnImport.TabIndex = 378
        Me.btnImport.Text = "音声取り込み"
        Me.btnImport.UseVisualStyleBackColor = True
        '
        'C_frmMagic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1008, 863)
        Me.Controls.Add(Me.btnImport)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnAbleToUse0)
        Me.Controls.Add(Me.btnAbleToUse1)
        Me.Controls.Add(Me.btnIFF0)
        Me.Controls.Add(Me.btnIFF1)
        Me.Controls.Add(Me.lblIFF)
        Me.Controls.Add(Me.lblAbleToUse)
        Me.Controls.Add(Me.btnClearAttributionMagicAttack)
        Me.Controls.Add(Me.btnAttributionMagicAttack)
        Me.Controls.Add(Me.lblAttributionMagicAttackData)
        Me.Controls.Add(Me.lblAttributionMagicAttackID)
        Me.Controls.Add(Me.btnClearAttributionMatterAttack)
        Me.Controls.Add(Me.lblAttributionMatterAttackData)
        Me.Controls.Add(Me.lblAttributionMatterAttackID)
        Me.Controls.Add(Me.btnAttributionMatterAttack)
        Me.Controls.Add(Me.lbllblAttributionMagicAttack)
        Me.Controls.Add(Me.lblAttributionMatterAttack)
        Me.Controls.Add(Me.btnClearUnit)
        Me.Controls.Add(Me.btnClearHealth)
        Me.Controls.Add(Me.btnClearJob)
        Me.Controls.Add(Me.btnClearSex)
        Me.Controls.Add(Me.btnClearSoundEfect)
        Me.Controls.Add(Me.btnUnit)
        Me.Controls.Add(Me.btnHealth)
        Me.Controls.Add(Me.lblUnitName)
        Me.Controls.Add(Me.lblUnitID)
        Me.Controls.Add(Me.lblHealthData)
        Me.Controls.Add(Me.lblHealthID)
        Me.Controls.Add(Me.btnJob)
        Me.Controls.Add(Me.lblJobData)
        Me.Controls.Add(Me.lblJobID)
        Me.Controls.Add(Me.lblSexData)
        Me.Controls.Add(Me.lblSexID)
        Me.Controls.Add(Me.btnSex)
        Me.Controls.Add(Me.lblSoundEfect)
        Me.Controls.Add(Me.btnSoundEfect)
        Me.Controls.Add(Me.lblHealth)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.txtAriaOfWeapon)
        Me.Controls.Add(Me.txtMaxRange)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.txtMinRange)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtPrice)
        Me.Controls.Add(Me.label98)
        Me.Controls.Add(Me.label99)
        Me.Controls.Add(Me.label)
        Me.Controls.Add(Me.txtLV)
        Me.Controls.Add(Me.lblPoworCorrectionValue)
        Me.Controls.Add(Me.txtPoworCorrectionValue)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.lblMagicPoworCorrectionValue)
        Me.Controls.Add(Me.txtMPConsumption)
        Me.Controls.Add(Me.txtMagicPoworCorrectionValue)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblID)
        Me.Controls.Add(Me.txtID)
        Me.Controls.Add(Me.btnDel)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.lv_List)
        Me.Name = "C_frmMagic"
        Me.Text = "C_frmMagic"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lv_List As System.Windows.Forms.ListView
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents lblPoworCorrectionValue As System.Windows.Forms.Label
    Friend WithEvents txtPoworCorrectionValue As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblMagicPoworCorrectionValue As System.Windows.Forms.Label
    Friend WithEvents txtMPConsumption As System.Windows.Forms.TextBox
    Friend WithEvents txtMagicPoworCorrectionValue As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblHealth As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtAriaOfWeapon As System.Windows.Forms.TextBox
    Friend WithEvents txtMaxRange As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtMinRange As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtPrice As System.Windows.Forms.TextBox
    Friend WithEvents label98 As System.Windows.Forms.Label
    Friend WithEvents label99 As System.Windows.Forms.Label
    Friend WithEvents label As System.Windows.Forms.Label
    Friend WithEvents txtLV As System.Windows.Forms.TextBox
    Friend WithEvents btnClearUnit As System.Windows.Forms.Button
    Friend WithEvents btnClearHealth As System.Windows.Forms.Button
    Friend WithEvents btnClearJob As System.Windows.Forms.Button
    Friend WithEvents btnClearSex As System.Windows.Forms.Button
    Friend WithEvents btnClearSoundEfect As System.Windows.Forms.Button
    Friend WithEvents btnUnit As System.Windows.Forms.Button
    Friend WithEvents btnHealth As System.Windows.Forms.Button
    Friend WithEvents lblUnitName As System.Windows.Forms.Label
    Friend WithEvents lblUnitID As System.Windows.Forms.Label
    Friend WithEvents lblHealthData As System.Windows.Forms.Label
    Friend WithEvents lblHealthID As System.Windows.Forms.Label
    Friend WithEvents btnJob As System.Windows.Forms.Button
    Friend WithEvents lblJobData As System.Windows.Forms.Label
    Friend WithEvents lblJobID As System.Windows.Forms.Label
    Friend WithEvents lblSexData As System.Windows.Forms.Label
    Friend WithEvents lblSexID As System.Windows.Forms.Label
    Friend WithEvents btnSex As System.Windows.Forms.Button
    Friend WithEvents lblSoundEfect As System.Windows.Forms.Label
    Friend WithEvents btnSoundEfect As System.Windows.Forms.Button
    Friend WithEvents lblAttributionMatterAttack As System.Windows.Forms.Label
    Friend WithEvents lbllblAttributionMagicAttack As System.Windows.Forms.Label
    Friend WithEvents btnClearAttributionMatterAttack As System.Windows.Forms.Button
    Friend WithEvents lblAttributionMatterAttackData As System.Windows.Forms.Label
    Friend WithEvents lblAttributionMatterAttackID As System.Windows.Forms.Label
    Friend WithEvents btnAttributionMatterAttack As System.Windows.Forms.Button
    Friend WithEvents btnClearAttributionMagicAttack As System.Windows.Forms.Button
    Friend WithEvents btnAttributionMagicAttack As System.Windows.Forms.Button
    Friend WithEvents lblAttributionMagicAttackData As System.Windows.Forms.Label
    Friend WithEvents lblAttributionMagicAttackID As System.Windows.Forms.Label
    Friend WithEvents lblAbleToUse As System.Windows.Forms.Label
    Friend WithEvents lblIFF As System.Windows.Forms.Label
    Friend WithEvents btnIFF0 As System.Windows.Forms.Button
    Friend WithEvents btnIFF1 As System.Windows.Forms.Button
    Friend WithEvents btnAbleToUse0 As System.Windows.Forms.Button
    Friend WithEvents btnAbleToUse1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtMovingRange As System.Windows.Forms.TextBox
    Friend WithEvents txtCharm As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtReflexes As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtTecnic As System.Windows.Forms.TextBox
    Friend WithEvents txtInstantaneous As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtMagicGuard As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtGuard As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtMagicPowor As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtPowor As System.Windows.Forms.TextBox
    Friend WithEvents txtHP As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnClearAttributionMagicGuard As System.Windows.Forms.Button
    Friend WithEvents btnClearAttributionMatterGuard As System.Windows.Forms.Button
    Friend WithEvents btnAttributionMagicGuard As System.Windows.Forms.Button
    Friend WithEvents lblAttributionMagicGuardData As System.Windows.Forms.Label
    Friend WithEvents lblAttributionMagicGuardID As System.Windows.Forms.Label
    Friend WithEvents btnAttributionMatterGuard As System.Windows.Forms.Button
    Friend WithEvents lblAttributionMatterGuardData As System.Windows.Forms.Label
    Friend WithEvents lblAttributionMatterGuardID As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnImport As System.Windows.Forms.Button
End Class
