<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class C_frmUnit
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
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnDel = New System.Windows.Forms.Button()
        Me.txtID = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.lbl = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtNote = New System.Windows.Forms.TextBox()
        Me.txtPosition = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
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
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtExperience = New System.Windows.Forms.TextBox()
        Me.txtLV = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtMaxRound = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtRound = New System.Windows.Forms.TextBox()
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
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtLVUPCharm = New System.Windows.Forms.TextBox()
        Me.txtLVUPReflexes = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtLVUPTecnic = New System.Windows.Forms.TextBox()
        Me.txtLVUPInstantaneous = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtLVUPMagicGuard = New System.Windows.Forms.TextBox()
        Me.txtLVUPGuard = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtLVUPPowor = New System.Windows.Forms.TextBox()
        Me.txtLVUMP = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtLVUPHP = New System.Windows.Forms.TextBox()
        Me.btnImg = New System.Windows.Forms.Button()
        Me.lblImg = New System.Windows.Forms.Label()
        Me.btnSex = New System.Windows.Forms.Button()
        Me.lblSexID = New System.Windows.Forms.Label()
        Me.lblSexData = New System.Windows.Forms.Label()
        Me.lblJobData = New System.Windows.Forms.Label()
        Me.lblJobID = New System.Windows.Forms.Label()
        Me.btnJob = New System.Windows.Forms.Button()
        Me.lblUnitTypeData = New System.Windows.Forms.Label()
        Me.lblUnitTypeID = New System.Windows.Forms.Label()
        Me.btnUnitType = New System.Windows.Forms.Button()
        Me.lblImgPiece = New System.Windows.Forms.Label()
        Me.btnImgPiece = New System.Windows.Forms.Button()
        Me.btnEquipmentRight = New System.Windows.Forms.Button()
        Me.lblEquipmentRightData = New System.Windows.Forms.Label()
        Me.lblEquipmentRightID = New System.Windows.Forms.Label()
        Me.btnEquipmentLeft = New System.Windows.Forms.Button()
        Me.lblEquipmentLeftData = New System.Windows.Forms.Label()
        Me.lblEquipmentLeftID = New System.Windows.Forms.Label()
        Me.btnEquipmentBody = New System.Windows.Forms.Button()
        Me.lblEquipmentBodyData = New System.Windows.Forms.Label()
        Me.lblEquipmentBodyID = New System.Windows.Forms.Label()
        Me.btnEquipmentHead = New System.Windows.Forms.Button()
        Me.lblEquipmentHeadData = New System.Windows.Forms.Label()
        Me.lblEquipmentHeadID = New System.Windows.Forms.Label()
        Me.btnEquipmentAccessories = New System.Windows.Forms.Button()
        Me.lblEquipmentAccessoriesData = New System.Windows.Forms.Label()
        Me.lblEquipmentAccessoriesID = New System.Windows.Forms.Label()
        Me.btnEquipmentFoot = New System.Windows.Forms.Button()
        Me.lblEquipmentFootData = New System.Windows.Forms.Label()
        Me.lblEquipmentFootID = New System.Windows.Forms.Label()
        Me.picFace = New System.Windows.Forms.PictureBox()
        Me.btnClearImg = New System.Windows.Forms.Button()
        Me.btnClearSex = New System.Windows.Forms.Button()
        Me.btnClearJob = New System.Windows.Forms.Button()
        Me.btnClearUnitType = New System.Windows.Forms.Button()
        Me.btnClearImgPiece = New System.Windows.Forms.Button()
        Me.btnClearEquipmentRight = New System.Windows.Forms.Button()
        Me.btnClearEquipmentLeft = New System.Windows.Forms.Button()
        Me.btnClearEquipmentHead = New System.Windows.Forms.Button()
        Me.btnClearEquipmentBody = New System.Windows.Forms.Button()
        Me.btnClearEquipmentFoot = New System.Windows.Forms.Button()
        Me.btnClearEquipmentAccessories = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnImportFace = New System.Windows.Forms.Button()
        Me.btnImportPiece = New System.Windows.Forms.Button()
        CType(Me.picFace, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lv_List
        '
        Me.lv_List.Location = New System.Drawing.Point(1, 12)
        Me.lv_List.Name = "lv_List"
        Me.lv_List.Size = New System.Drawing.Size(211, 839)
        Me.lv_List.TabIndex = 0
        Me.lv_List.UseCompatibleStateImageBehavior = False
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(905, 750)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(88, 31)
        Me.btnAdd.TabIndex = 2500
        Me.btnAdd.Text = "更新・登録"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnDel
        '
        Me.btnDel.Location = New System.Drawing.Point(905, 813)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(88, 31)
        Me.btnDel.TabIndex = 2510
        Me.btnDel.Text = "削除"
        Me.btnDel.UseVisualStyleBackColor = True
        '
        'txtID
        '
        Me.txtID.Location = New System.Drawing.Point(338, 13)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(54, 19)
        Me.txtID.TabIndex = 10
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(338, 40)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(376, 19)
        Me.txtName.TabIndex = 30
        '
        'lbl
        '
        Me.lbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl.Location = New System.Drawing.Point(218, 13)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(120, 19)
        Me.lbl.TabIndex = 5
        Me.lbl.Text = "ユニット_ID"
        Me.lbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(218, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 19)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "名前"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(218, 91)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 19)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "説明文"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(218, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 19)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "肩書き"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNote
        '
        Me.txtNote.Location = New System.Drawing.Point(338, 91)
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Size = New System.Drawing.Size(376, 149)
        Me.txtNote.TabIndex = 90
        '
        'txtPosition
        '
        Me.txtPosition.Location = New System.Drawing.Point(338, 65)
        Me.txtPosition.Name = "txtPosition"
        Me.txtPosition.Size = New System.Drawing.Size(376, 19)
        Me.txtPosition.TabIndex = 60
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(417, 377)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(159, 19)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "兵種"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(417, 352)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(159, 19)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "性別"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(417, 326)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(159, 19)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "フェイス画像ファイル"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(218, 426)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 19)
        Me.Label8.TabIndex = 34
        Me.Label8.Text = "魔法攻撃力"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(218, 400)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 19)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "攻撃力"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMagicPowor
        '
        Me.txtMagicPowor.Location = New System.Drawing.Point(338, 426)
        Me.txtMagicPowor.Name = "txtMagicPowor"
        Me.txtMagicPowor.Size = New System.Drawing.Size(54, 19)
        Me.txtMagicPowor.TabIndex = 280
        '
        'txtPowor
        '
        Me.txtPowor.Location = New System.Drawing.Point(338, 400)
        Me.txtPowor.Name = "txtPowor"
        Me.txtPowor.Size = New System.Drawing.Size(54, 19)
        Me.txtPowor.TabIndex = 260
        '
        'label98
        '
        Me.label98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.label98.Location = New System.Drawing.Point(218, 375)
        Me.label98.Name = "label98"
        Me.label98.Size = New System.Drawing.Size(120, 19)
        Me.label98.TabIndex = 30
        Me.label98.Text = "MAX MP"
        Me.label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label99
        '
        Me.label99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.label99.Location = New System.Drawing.Point(218, 349)
        Me.label99.Name = "label99"
        Me.label99.Size = New System.Drawing.Size(120, 19)
        Me.label99.TabIndex = 29
        Me.label99.Text = "MP"
        Me.label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMaxMP
        '
        Me.txtMaxMP.Location = New System.Drawing.Point(338, 375)
        Me.txtMaxMP.Name = "txtMaxMP"
        Me.txtMaxMP.Size = New System.Drawing.Size(54, 19)
        Me.txtMaxMP.TabIndex = 220
        '
        'txtMP
        '
        Me.txtMP.Location = New System.Drawing.Point(338, 349)
        Me.txtMP.Name = "txtMP"
        Me.txtMP.Size = New System.Drawing.Size(54, 19)
        Me.txtMP.TabIndex = 200
        '
        'label
        '
        Me.label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.label.Location = New System.Drawing.Point(218, 322)
        Me.label.Name = "label"
        Me.label.Size = New System.Drawing.Size(120, 19)
        Me.label.TabIndex = 26
        Me.label.Text = "MAX HP"
        Me.label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(218, 295)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 19)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "HP"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMaxHP
        '
        Me.txtMaxHP.Location = New System.Drawing.Point(338, 322)
        Me.txtMaxHP.Name = "txtMaxHP"
        Me.txtMaxHP.Size = New System.Drawing.Size(54, 19)
        Me.txtMaxHP.TabIndex = 190
        '
        'txtHP
        '
        Me.txtHP.Location = New System.Drawing.Point(338, 295)
        Me.txtHP.Name = "txtHP"
        Me.txtHP.Size = New System.Drawing.Size(54, 19)
        Me.txtHP.TabIndex = 160
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(218, 269)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 19)
        Me.Label14.TabIndex = 22
        Me.Label14.Text = "経験値"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(218, 243)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 19)
        Me.Label15.TabIndex = 21
        Me.Label15.Text = "レベル"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtExperience
        '
        Me.txtExperience.Location = New System.Drawing.Point(338, 269)
        Me.txtExperience.Name = "txtExperience"
        Me.txtExperience.Size = New System.Drawing.Size(54, 19)
        Me.txtExperience.TabIndex = 130
        '
        'txtLV
        '
        Me.txtLV.Location = New System.Drawing.Point(338, 243)
        Me.txtLV.Name = "txtLV"
        Me.txtLV.Size = New System.Drawing.Size(54, 19)
        Me.txtLV.TabIndex = 100
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(417, 558)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(159, 19)
        Me.Label16.TabIndex = 66
        Me.Label16.Text = "装備品：足"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(417, 532)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(159, 19)
        Me.Label17.TabIndex = 65
        Me.Label17.Text = "装備品：胴"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(417, 506)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(159, 19)
        Me.Label18.TabIndex = 62
        Me.Label18.Text = "装備品：頭"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(417, 480)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(159, 19)
        Me.Label19.TabIndex = 61
        Me.Label19.Text = "装備品：左手"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(417, 455)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(159, 19)
        Me.Label20.TabIndex = 58
        Me.Label20.Text = "装備品：右手"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Location = New System.Drawing.Point(417, 429)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(159, 19)
        Me.Label21.TabIndex = 57
        Me.Label21.Text = "駒画像ファイル"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Location = New System.Drawing.Point(417, 403)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(159, 19)
        Me.Label22.TabIndex = 54
        Me.Label22.Text = "ユニットタイプ"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Location = New System.Drawing.Point(218, 659)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(120, 19)
        Me.Label23.TabIndex = 53
        Me.Label23.Text = "装弾数"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMaxRound
        '
        Me.txtMaxRound.Location = New System.Drawing.Point(338, 659)
        Me.txtMaxRound.Name = "txtMaxRound"
        Me.txtMaxRound.Size = New System.Drawing.Size(54, 19)
        Me.txtMaxRound.TabIndex = 510
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Location = New System.Drawing.Point(218, 634)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(120, 19)
        Me.Label24.TabIndex = 50
        Me.Label24.Text = "残弾"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Location = New System.Drawing.Point(218, 607)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(120, 19)
        Me.Label25.TabIndex = 49
        Me.Label25.Text = "移動可能範囲"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRound
        '
        Me.txtRound.Location = New System.Drawing.Point(338, 634)
        Me.txtRound.Name = "txtRound"
        Me.txtRound.Size = New System.Drawing.Size(54, 19)
        Me.txtRound.TabIndex = 480
        '
        'txtMovingRange
        '
        Me.txtMovingRange.Location = New System.Drawing.Point(338, 607)
        Me.txtMovingRange.Name = "txtMovingRange"
        Me.txtMovingRange.Size = New System.Drawing.Size(54, 19)
        Me.txtMovingRange.TabIndex = 470
        '
        'Label26
        '
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Location = New System.Drawing.Point(218, 581)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(120, 19)
        Me.Label26.TabIndex = 46
        Me.Label26.Text = "魅力"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Location = New System.Drawing.Point(218, 555)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(120, 19)
        Me.Label27.TabIndex = 45
        Me.Label27.Text = "反射神経"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCharm
        '
        Me.txtCharm.Location = New System.Drawing.Point(338, 581)
        Me.txtCharm.Name = "txtCharm"
        Me.txtCharm.Size = New System.Drawing.Size(54, 19)
        Me.txtCharm.TabIndex = 440
        '
        'txtReflexes
        '
        Me.txtReflexes.Location = New System.Drawing.Point(338, 555)
        Me.txtReflexes.Name = "txtReflexes"
        Me.txtReflexes.Size = New System.Drawing.Size(54, 19)
        Me.txtReflexes.TabIndex = 430
        '
        'Label28
        '
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Location = New System.Drawing.Point(218, 530)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(120, 19)
        Me.Label28.TabIndex = 42
        Me.Label28.Text = "技量"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Location = New System.Drawing.Point(218, 503)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(120, 19)
        Me.Label29.TabIndex = 41
        Me.Label29.Text = "瞬発力"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTecnic
        '
        Me.txtTecnic.Location = New System.Drawing.Point(338, 530)
        Me.txtTecnic.Name = "txtTecnic"
        Me.txtTecnic.Size = New System.Drawing.Size(54, 19)
        Me.txtTecnic.TabIndex = 400
        '
        'txtInstantaneous
        '
        Me.txtInstantaneous.Location = New System.Drawing.Point(338, 503)
        Me.txtInstantaneous.Name = "txtInstantaneous"
        Me.txtInstantaneous.Size = New System.Drawing.Size(54, 19)
        Me.txtInstantaneous.TabIndex = 380
        '
        'Label30
        '
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Location = New System.Drawing.Point(218, 477)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(120, 19)
        Me.Label30.TabIndex = 38
        Me.Label30.Text = "魔法防御"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Location = New System.Drawing.Point(218, 451)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(120, 19)
        Me.Label31.TabIndex = 37
        Me.Label31.Text = "防御力"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMagicGuard
        '
        Me.txtMagicGuard.Location = New System.Drawing.Point(338, 477)
        Me.txtMagicGuard.Name = "txtMagicGuard"
        Me.txtMagicGuard.Size = New System.Drawing.Size(54, 19)
        Me.txtMagicGuard.TabIndex = 330
        '
        'txtGuard
        '
        Me.txtGuard.Location = New System.Drawing.Point(338, 451)
        Me.txtGuard.Name = "txtGuard"
        Me.txtGuard.Size = New System.Drawing.Size(54, 19)
        Me.txtGuard.TabIndex = 290
        '
        'Label38
        '
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Location = New System.Drawing.Point(417, 823)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(159, 19)
        Me.Label38.TabIndex = 86
        Me.Label38.Text = "魅力(LV Up時の魅力)"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Location = New System.Drawing.Point(417, 797)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(159, 19)
        Me.Label39.TabIndex = 85
        Me.Label39.Text = "反射神経(LV UP時の増加値)"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLVUPCharm
        '
        Me.txtLVUPCharm.Location = New System.Drawing.Point(576, 823)
        Me.txtLVUPCharm.Name = "txtLVUPCharm"
        Me.txtLVUPCharm.Size = New System.Drawing.Size(54, 19)
        Me.txtLVUPCharm.TabIndex = 2060
        '
        'txtLVUPReflexes
        '
        Me.txtLVUPReflexes.Location = New System.Drawing.Point(576, 797)
        Me.txtLVUPReflexes.Name = "txtLVUPReflexes"
        Me.txtLVUPReflexes.Size = New System.Drawing.Size(54, 19)
        Me.txtLVUPReflexes.TabIndex = 2000
        '
        'Label40
        '
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Location = New System.Drawing.Point(417, 770)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(159, 19)
        Me.Label40.TabIndex = 82
        Me.Label40.Text = "技量(LV UP時の増加値)"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Location = New System.Drawing.Point(417, 744)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(159, 19)
        Me.Label41.TabIndex = 81
        Me.Label41.Text = "瞬発力(LV UP時の増加値)"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLVUPTecnic
        '
        Me.txtLVUPTecnic.Location = New System.Drawing.Point(576, 770)
        Me.txtLVUPTecnic.Name = "txtLVUPTecnic"
        Me.txtLVUPTecnic.Size = New System.Drawing.Size(54, 19)
        Me.txtLVUPTecnic.TabIndex = 1980
        '
        'txtLVUPInstantaneous
        '
        Me.txtLVUPInstantaneous.Location = New System.Drawing.Point(576, 744)
        Me.txtLVUPInstantaneous.Name = "txtLVUPInstantaneous"
        Me.txtLVUPInstantaneous.Size = New System.Drawing.Size(54, 19)
        Me.txtLVUPInstantaneous.TabIndex = 1960
        '
        'Label42
        '
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Location = New System.Drawing.Point(417, 719)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(159, 19)
        Me.Label42.TabIndex = 78
        Me.Label42.Text = "魔法防御(LV UP時の増加値)"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Location = New System.Drawing.Point(417, 693)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(159, 19)
        Me.Label43.TabIndex = 77
        Me.Label43.Text = "防御力(LV UP時の増加値)"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLVUPMagicGuard
        '
        Me.txtLVUPMagicGuard.Location = New System.Drawing.Point(576, 719)
        Me.txtLVUPMagicGuard.Name = "txtLVUPMagicGuard"
        Me.txtLVUPMagicGuard.Size = New System.Drawing.Size(54, 19)
        Me.txtLVUPMagicGuard.TabIndex = 1920
        '
        'txtLVUPGuard
        '
        Me.txtLVUPGuard.Location = New System.Drawing.Point(576, 693)
        Me.txtLVUPGuard.Name = "txtLVUPGuard"
        Me.txtLVUPGuard.Size = New System.Drawing.Size(54, 19)
        Me.txtLVUPGuard.TabIndex = 1890
        '
        'Label44
        '
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Location = New System.Drawing.Point(417, 668)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(159, 19)
        Me.Label44.TabIndex = 74
        Me.Label44.Text = "攻撃力(LV UP時の増加値)"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Location = New System.Drawing.Point(417, 642)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(159, 19)
        Me.Label45.TabIndex = 73
        Me.Label45.Text = "MP(LV UP時の増加値)"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLVUPPowor
        '
        Me.txtLVUPPowor.Location = New System.Drawing.Point(576, 668)
        Me.txtLVUPPowor.Name = "txtLVUPPowor"
        Me.txtLVUPPowor.Size = New System.Drawing.Size(54, 19)
        Me.txtLVUPPowor.TabIndex = 1860
        '
        'txtLVUMP
        '
        Me.txtLVUMP.Location = New System.Drawing.Point(576, 642)
        Me.txtLVUMP.Name = "txtLVUMP"
        Me.txtLVUMP.Size = New System.Drawing.Size(54, 19)
        Me.txtLVUMP.TabIndex = 1810
        '
        'Label46
        '
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Location = New System.Drawing.Point(417, 616)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(159, 19)
        Me.Label46.TabIndex = 70
        Me.Label46.Text = "HP(LV UP時の増加値)"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Location = New System.Drawing.Point(417, 584)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(159, 19)
        Me.Label47.TabIndex = 69
        Me.Label47.Text = "装備品：アクセサリー"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLVUPHP
        '
        Me.txtLVUPHP.Location = New System.Drawing.Point(576, 616)
        Me.txtLVUPHP.Name = "txtLVUPHP"
        Me.txtLVUPHP.Size = New System.Drawing.Size(54, 19)
        Me.txtLVUPHP.TabIndex = 1800
        '
        'btnImg
        '
        Me.btnImg.Location = New System.Drawing.Point(852, 326)
        Me.btnImg.Name = "btnImg"
        Me.btnImg.Size = New System.Drawing.Size(100, 19)
        Me.btnImg.TabIndex = 602
        Me.btnImg.Text = "ファイル選択"
        Me.btnImg.UseVisualStyleBackColor = True
        '
        'lblImg
        '
        Me.lblImg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblImg.Location = New System.Drawing.Point(575, 326)
        Me.lblImg.Name = "lblImg"
        Me.lblImg.Size = New System.Drawing.Size(169, 19)
        Me.lblImg.TabIndex = 88
        '
        'btnSex
        '
        Me.btnSex.Location = New System.Drawing.Point(852, 352)
        Me.btnSex.Name = "btnSex"
        Me.btnSex.Size = New System.Drawing.Size(100, 19)
        Me.btnSex.TabIndex = 650
        Me.btnSex.Text = "性別選択"
        Me.btnSex.UseVisualStyleBackColor = True
        '
        'lblSexID
        '
        Me.lblSexID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSexID.Location = New System.Drawing.Point(575, 352)
        Me.lblSexID.Name = "lblSexID"
        Me.lblSexID.Size = New System.Drawing.Size(54, 19)
        Me.lblSexID.TabIndex = 90
        '
        'lblSexData
        '
        Me.lblSexData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSexData.Location = New System.Drawing.Point(628, 352)
        Me.lblSexData.Name = "lblSexData"
        Me.lblSexData.Size = New System.Drawing.Size(220, 19)
        Me.lblSexData.TabIndex = 91
        '
        'lblJobData
        '
        Me.lblJobData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJobData.Location = New System.Drawing.Point(628, 377)
        Me.lblJobData.Name = "lblJobData"
        Me.lblJobData.Size = New System.Drawing.Size(220, 19)
        Me.lblJobData.TabIndex = 93
        '
        'lblJobID
        '
        Me.lblJobID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJobID.Location = New System.Drawing.Point(575, 377)
        Me.lblJobID.Name = "lblJobID"
        Me.lblJobID.Size = New System.Drawing.Size(54, 19)
        Me.lblJobID.TabIndex = 92
        '
        'btnJob
        '
        Me.btnJob.Location = New System.Drawing.Point(852, 377)
        Me.btnJob.Name = "btnJob"
        Me.btnJob.Size = New System.Drawing.Size(100, 19)
        Me.btnJob.TabIndex = 690
        Me.btnJob.Text = "兵種選択"
        Me.btnJob.UseVisualStyleBackColor = True
        '
        'lblUnitTypeData
        '
        Me.lblUnitTypeData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnitTypeData.Location = New System.Drawing.Point(628, 403)
        Me.lblUnitTypeData.Name = "lblUnitTypeData"
        Me.lblUnitTypeData.Size = New System.Drawing.Size(220, 19)
        Me.lblUnitTypeData.TabIndex = 96
        '
        'lblUnitTypeID
        '
        Me.lblUnitTypeID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnitTypeID.Location = New System.Drawing.Point(575, 403)
        Me.lblUnitTypeID.Name = "lblUnitTypeID"
        Me.lblUnitTypeID.Size = New System.Drawing.Size(54, 19)
        Me.lblUnitTypeID.TabIndex = 95
        '
        'btnUnitType
        '
        Me.btnUnitType.Location = New System.Drawing.Point(853, 402)
        Me.btnUnitType.Name = "btnUnitType"
        Me.btnUnitType.Size = New System.Drawing.Size(100, 19)
        Me.btnUnitType.TabIndex = 720
        Me.btnUnitType.Text = "ユニットタイプ選択"
        Me.btnUnitType.UseVisualStyleBackColor = True
        '
        'lblImgPiece
        '
        Me.lblImgPiece.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblImgPiece.Location = New System.Drawing.Point(575, 429)
        Me.lblImgPiece.Name = "lblImgPiece"
        Me.lblImgPiece.Size = New System.Drawing.Size(169, 19)
        Me.lblImgPiece.TabIndex = 99
        '
        'btnImgPiece
        '
        Me.btnImgPiece.Location = New System.Drawing.Point(854, 428)
        Me.btnImgPiece.Name = "btnImgPiece"
        Me.btnImgPiece.Size = New System.Drawing.Size(100, 19)
        Me.btnImgPiece.TabIndex = 803
        Me.btnImgPiece.Text = "ファイル選択"
        Me.btnImgPiece.UseVisualStyleBackColor = True
        '
        'btnEquipmentRight
        '
        Me.btnEquipmentRight.Location = New System.Drawing.Point(854, 454)
        Me.btnEquipmentRight.Name = "btnEquipmentRight"
        Me.btnEquipmentRight.Size = New System.Drawing.Size(100, 19)
        Me.btnEquipmentRight.TabIndex = 890
        Me.btnEquipmentRight.Text = "装備品選択"
        Me.btnEquipmentRight.UseVisualStyleBackColor = True
        '
        'lblEquipmentRightData
        '
        Me.lblEquipmentRightData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEquipmentRightData.Location = New System.Drawing.Point(628, 455)
        Me.lblEquipmentRightData.Name = "lblEquipmentRightData"
        Me.lblEquipmentRightData.Size = New System.Drawing.Size(220, 19)
        Me.lblEquipmentRightData.TabIndex = 101
        '
        'lblEquipmentRightID
        '
        Me.lblEquipmentRightID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEquipmentRightID.Location = New System.Drawing.Point(575, 455)
        Me.lblEquipmentRightID.Name = "lblEquipmentRightID"
        Me.lblEquipmentRightID.Size = New System.Drawing.Size(54, 19)
        Me.lblEquipmentRightID.TabIndex = 100
        '
        'btnEquipmentLeft
        '
        Me.btnEquipmentLeft.Location = New System.Drawing.Point(854, 479)
        Me.btnEquipmentLeft.Name = "btnEquipmentLeft"
        Me.btnEquipmentLeft.Size = New System.Drawing.Size(100, 19)
        Me.btnEquipmentLeft.TabIndex = 900
        Me.btnEquipmentLeft.Text = "装備品選択"
        Me.btnEquipmentLeft.UseVisualStyleBackColor = True
        '
        'lblEquipmentLeftData
        '
        Me.lblEquipmentLeftData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEquipmentLeftData.Location = New System.Drawing.Point(628, 480)
        Me.lblEquipmentLeftData.Name = "lblEquipmentLeftData"
        Me.lblEquipmentLeftData.Size = New System.Drawing.Size(220, 19)
        Me.lblEquipmentLeftData.TabIndex = 104
        '
        'lblEquipmentLeftID
        '
        Me.lblEquipmentLeftID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEquipmentLeftID.Location = New System.Drawing.Point(575, 480)
        Me.lblEquipmentLeftID.Name = "lblEquipmentLeftID"
        Me.lblEquipmentLeftID.Size = New System.Drawing.Size(54, 19)
        Me.lblEquipmentLeftID.TabIndex = 103
        '
        'btnEquipmentBody
        '
        Me.btnEquipmentBody.Location = New System.Drawing.Point(854, 531)
        Me.btnEquipmentBody.Name = "btnEquipmentBody"
        Me.btnEquipmentBody.Size = New System.Drawing.Size(100, 19)
        Me.btnEquipmentBody.TabIndex = 1000
        Me.btnEquipmentBody.Text = "装備品選択"
        Me.btnEquipmentBody.UseVisualStyleBackColor = True
        '
        'lblEquipmentBodyData
        '
        Me.lblEquipmentBodyData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEquipmentBodyData.Location = New System.Drawing.Point(628, 532)
        Me.lblEquipmentBodyData.Name = "lblEquipmentBodyData"
        Me.lblEquipmentBodyData.Size = New System.Drawing.Size(220, 19)
        Me.lblEquipmentBodyData.TabIndex = 110
        '
        'lblEquipmentBodyID
        '
        Me.lblEquipmentBodyID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEquipmentBodyID.Location = New System.Drawing.Point(575, 532)
        Me.lblEquipmentBodyID.Name = "lblEquipmentBodyID"
        Me.lblEquipmentBodyID.Size = New System.Drawing.Size(54, 19)
        Me.lblEquipmentBodyID.TabIndex = 109
        '
        'btnEquipmentHead
        '
        Me.btnEquipmentHead.Location = New System.Drawing.Point(854, 505)
        Me.btnEquipmentHead.Name = "btnEquipmentHead"
        Me.btnEquipmentHead.Size = New System.Drawing.Size(100, 19)
        Me.btnEquipmentHead.TabIndex = 950
        Me.btnEquipmentHead.Text = "装備品選択"
        Me.btnEquipmentHead.UseVisualStyleBackColor = True
        '
        'lblEquipmentHeadData
        '
        Me.lblEquipmentHeadData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEquipmentHeadData.Location = New System.Drawing.Point(628, 506)
        Me.lblEquipmentHeadData.Name = "lblEquipmentHeadData"
        Me.lblEquipmentHeadData.Size = New System.Drawing.Size(220, 19)
        Me.lblEquipmentHeadData.TabIndex = 107
        '
        'lblEquipmentHeadID
        '
        Me.lblEquipmentHeadID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEquipmentHeadID.Location = New System.Drawing.Point(575, 506)
        Me.lblEquipmentHeadID.Name = "lblEquipmentHeadID"
        Me.lblEquipmentHeadID.Size = New System.Drawing.Size(54, 19)
        Me.lblEquipmentHeadID.TabIndex = 106
        '
        'btnEquipmentAccessories
        '
        Me.btnEquipmentAccessories.Location = New System.Drawing.Point(854, 583)
        Me.btnEquipmentAccessories.Name = "btnEquipmentAccessories"
        Me.btnEquipmentAccessories.Size = New System.Drawing.Size(100, 19)
        Me.btnEquipmentAccessories.TabIndex = 1600
        Me.btnEquipmentAccessories.Text = "装備品選択"
        Me.btnEquipmentAccessories.UseVisualStyleBackColor = True
        '
        'lblEquipmentAccessoriesData
        '
        Me.lblEquipmentAccessoriesData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEquipmentAccessoriesData.Location = New System.Drawing.Point(628, 584)
        Me.lblEquipmentAccessoriesData.Name = "lblEquipmentAccessoriesData"
        Me.lblEquipmentAccessoriesData.Size = New System.Drawing.Size(220, 19)
        Me.lblEquipmentAccessoriesData.TabIndex = 116
        '
        'lblEquipmentAccessoriesID
        '
        Me.lblEquipmentAccessoriesID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEquipmentAccessoriesID.Location = New System.Drawing.Point(575, 584)
        Me.lblEquipmentAccessoriesID.Name = "lblEquipmentAccessoriesID"
        Me.lblEquipmentAccessoriesID.Size = New System.Drawing.Size(54, 19)
        Me.lblEquipmentAccessoriesID.TabIndex = 115
        '
        'btnEquipmentFoot
        '
        Me.btnEquipmentFoot.Location = New System.Drawing.Point(854, 557)
        Me.btnEquipmentFoot.Name = "btnEquipmentFoot"
        Me.btnEquipmentFoot.Size = New System.Drawing.Size(100, 19)
        Me.btnEquipmentFoot.TabIndex = 1100
        Me.btnEquipmentFoot.Text = "装備品選択"
        Me.btnEquipmentFoot.UseVisualStyleBackColor = True
        '
        'lblEquipmentFootData
        '
        Me.lblEquipmentFootData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEquipmentFootData.Location = New System.Drawing.Point(628, 558)
        Me.lblEquipmentFootData.Name = "lblEquipmentFootData"
        Me.lblEquipmentFootData.Size = New System.Drawing.Size(220, 19)
        Me.lblEquipmentFootData.TabIndex = 113
        '
        'lblEquipmentFootID
        '
        Me.lblEquipmentFootID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEquipmentFootID.Location = New System.Drawing.Point(575, 558)
        Me.lblEquipmentFootID.Name = "lblEquipmentFootID"
        Me.lblEquipmentFootID.Size = New System.Drawing.Size(54, 19)
        Me.lblEquipmentFootID.TabIndex = 112
        '
        'picFace
        '
        Me.picFace.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picFace.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picFace.Location = New System.Drawing.Point(720, 40)
        Me.picFace.Name = "picFace"
        Me.picFace.Size = New System.Drawing.Size(280, 280)
        Me.picFace.TabIndex = 118
        Me.picFace.TabStop = False
        '
        'btnClearImg
        '
        Me.btnClearImg.Location = New System.Drawing.Point(958, 325)
        Me.btnClearImg.Name = "btnClearImg"
        Me.btnClearImg.Size = New System.Drawing.Size(41, 20)
        Me.btnClearImg.TabIndex = 605
        Me.btnClearImg.Text = "クリア"
        Me.btnClearImg.UseVisualStyleBackColor = True
        '
        'btnClearSex
        '
        Me.btnClearSex.Location = New System.Drawing.Point(959, 352)
        Me.btnClearSex.Name = "btnClearSex"
        Me.btnClearSex.Size = New System.Drawing.Size(41, 20)
        Me.btnClearSex.TabIndex = 655
        Me.btnClearSex.Text = "クリア"
        Me.btnClearSex.UseVisualStyleBackColor = True
        '
        'btnClearJob
        '
        Me.btnClearJob.Location = New System.Drawing.Point(959, 376)
        Me.btnClearJob.Name = "btnClearJob"
        Me.btnClearJob.Size = New System.Drawing.Size(41, 20)
        Me.btnClearJob.TabIndex = 695
        Me.btnClearJob.Text = "クリア"
        Me.btnClearJob.UseVisualStyleBackColor = True
        '
        'btnClearUnitType
        '
        Me.btnClearUnitType.Location = New System.Drawing.Point(959, 402)
        Me.btnClearUnitType.Name = "btnClearUnitType"
        Me.btnClearUnitType.Size = New System.Drawing.Size(41, 20)
        Me.btnClearUnitType.TabIndex = 725
        Me.btnClearUnitType.Text = "クリア"
        Me.btnClearUnitType.UseVisualStyleBackColor = True
        '
        'btnClearImgPiece
        '
        Me.btnClearImgPiece.Location = New System.Drawing.Point(960, 427)
        Me.btnClearImgPiece.Name = "btnClearImgPiece"
        Me.btnClearImgPiece.Size = New System.Drawing.Size(41, 20)
        Me.btnClearImgPiece.TabIndex = 808
        Me.btnClearImgPiece.Text = "クリア"
        Me.btnClearImgPiece.UseVisualStyleBackColor = True
        '
        'btnClearEquipmentRight
        '
        Me.btnClearEquipmentRight.Location = New System.Drawing.Point(960, 453)
        Me.btnClearEquipmentRight.Name = "btnClearEquipmentRight"
        Me.btnClearEquipmentRight.Size = New System.Drawing.Size(41, 20)
        Me.btnClearEquipmentRight.TabIndex = 895
        Me.btnClearEquipmentRight.Text = "クリア"
        Me.btnClearEquipmentRight.UseVisualStyleBackColor = True
        '
        'btnClearEquipmentLeft
        '
        Me.btnClearEquipmentLeft.Location = New System.Drawing.Point(960, 478)
        Me.btnClearEquipmentLeft.Name = "btnClearEquipmentLeft"
        Me.btnClearEquipmentLeft.Size = New System.Drawing.Size(41, 20)
        Me.btnClearEquipmentLeft.TabIndex = 905
        Me.btnClearEquipmentLeft.Text = "クリア"
        Me.btnClearEquipmentLeft.UseVisualStyleBackColor = True
        '
        'btnClearEquipmentHead
        '
        Me.btnClearEquipmentHead.Location = New System.Drawing.Point(959, 506)
        Me.btnClearEquipmentHead.Name = "btnClearEquipmentHead"
        Me.btnClearEquipmentHead.Size = New System.Drawing.Size(41, 20)
        Me.btnClearEquipmentHead.TabIndex = 955
        Me.btnClearEquipmentHead.Text = "クリア"
        Me.btnClearEquipmentHead.UseVisualStyleBackColor = True
        '
        'btnClearEquipmentBody
        '
        Me.btnClearEquipmentBody.Location = New System.Drawing.Point(960, 531)
        Me.btnClearEquipmentBody.Name = "btnClearEquipmentBody"
        Me.btnClearEquipmentBody.Size = New System.Drawing.Size(41, 20)
        Me.btnClearEquipmentBody.TabIndex = 1005
        Me.btnClearEquipmentBody.Text = "クリア"
        Me.btnClearEquipmentBody.UseVisualStyleBackColor = True
        '
        'btnClearEquipmentFoot
        '
        Me.btnClearEquipmentFoot.Location = New System.Drawing.Point(959, 557)
        Me.btnClearEquipmentFoot.Name = "btnClearEquipmentFoot"
        Me.btnClearEquipmentFoot.Size = New System.Drawing.Size(41, 20)
        Me.btnClearEquipmentFoot.TabIndex = 1105
        Me.btnClearEquipmentFoot.Text = "クリア"
        Me.btnClearEquipmentFoot.UseVisualStyleBackColor = True
        '
        'btnClearEquipmentAccessories
        '
        Me.btnClearEquipmentAccessories.Location = New System.Drawing.Point(960, 582)
        Me.btnClearEquipmentAccessories.Name = "btnClearEquipmentAccessories"
        Me.btnClearEquipmentAccessories.Size = New System.Drawing.Size(41, 20)
        Me.btnClearEquipmentAccessories.TabIndex = 1605
        Me.btnClearEquipmentAccessories.Text = "クリア"
        Me.btnClearEquipmentAccessories.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(911, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 32)
        Me.Button1.TabIndex = 2600
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnImportFace
        '
        Me.btnImportFace.Location = New System.Drawing.Point(750, 326)
        Me.btnImportFace.Name = "btnImportFace"
        Me.btnImportFace.Size = New System.Drawing.Size(95, 19)
        Me.btnImportFace.TabIndex = 600
        Me.btnImportFace.Text = "画像取り込み"
        Me.btnImportFace.UseVisualStyleBackColor = True
        '
        'btnImportPiece
        '
        Me.btnImportPiece.Location = New System.Drawing.Point(751, 429)
        Me.btnImportPiece.Name = "btnImportPiece"
        Me.btnImportPiece.Size = New System.Drawing.Size(95, 19)
        Me.btnImportPiece.TabIndex = 800
        Me.btnImportPiece.Text = "画像取り込み"
        Me.btnImportPiece.UseVisualStyleBackColor = True
        '
        'C_frmUnit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1008, 863)
        Me.Controls.Add(Me.btnImportPiece)
        Me.Controls.Add(Me.btnImportFace)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnClearEquipmentAccessories)
        Me.Controls.Add(Me.btnClearEquipmentFoot)
        Me.Controls.Add(Me.btnClearEquipmentBody)
        Me.Controls.Add(Me.btnClearEquipmentHead)
        Me.Controls.Add(Me.btnClearEquipmentLeft)
        Me.Controls.Add(Me.btnClearEquipmentRight)
        Me.Controls.Add(Me.btnClearImgPiece)
        Me.Controls.Add(Me.btnClearUnitType)
        Me.Controls.Add(Me.btnClearJob)
        Me.Controls.Add(Me.btnClearSex)
        Me.Controls.Add(Me.btnClearImg)
        Me.Controls.Add(Me.picFace)
        Me.Controls.Add(Me.btnEquipmentAccessories)
        Me.Controls.Add(Me.lblEquipmentAccessoriesData)
        Me.Controls.Add(Me.lblEquipmentAccessoriesID)
        Me.Controls.Add(Me.btnEquipmentFoot)
        Me.Controls.Add(Me.lblEquipmentFootData)
        Me.Controls.Add(Me.lblEquipmentFootID)
        Me.Controls.Add(Me.btnEquipmentBody)
        Me.Controls.Add(Me.lblEquipmentBodyData)
        Me.Controls.Add(Me.lblEquipmentBodyID)
        Me.Controls.Add(Me.btnEquipmentHead)
        Me.Controls.Add(Me.lblEquipmentHeadData)
        Me.Controls.Add(Me.lblEquipmentHeadID)
        Me.Controls.Add(Me.btnEquipmentLeft)
        Me.Controls.Add(Me.lblEquipmentLeftData)
        Me.Controls.Add(Me.lblEquipmentLeftID)
        Me.Controls.Add(Me.btnEquipmentRight)
        Me.Controls.Add(Me.lblEquipmentRightData)
        Me.Controls.Add(Me.lblEquipmentRightID)
        Me.Controls.Add(Me.lblImgPiece)
        Me.Controls.Add(Me.btnImgPiece)
        Me.Controls.Add(Me.btnUnitType)
        Me.Controls.Add(Me.lblUnitTypeData)
        Me.Controls.Add(Me.lblUnitTypeID)
        Me.Controls.Add(Me.btnJob)
        Me.Controls.Add(Me.lblJobData)
        Me.Controls.Add(Me.lblJobID)
        Me.Controls.Add(Me.lblSexData)
        Me.Controls.Add(Me.lblSexID)
        Me.Controls.Add(Me.btnSex)
        Me.Controls.Add(Me.lblImg)
        Me.Controls.Add(Me.btnImg)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.txtLVUPCharm)
        Me.Controls.Add(Me.txtLVUPReflexes)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.txtLVUPTecnic)
        Me.Controls.Add(Me.txtLVUPInstantaneous)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.txtLVUPMagicGuard)
        Me.Controls.Add(Me.txtLVUPGuard)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.txtLVUPPowor)
        Me.Controls.Add(Me.txtLVUMP)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.txtLVUPHP)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.txtMaxRound)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.txtRound)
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
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtExperience)
        Me.Controls.Add(Me.txtLV)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.txtPosition)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.txtID)
        Me.Controls.Add(Me.btnDel)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.lv_List)
        Me.Name = "C_frmUnit"
        Me.Text = "C_frmUnit"
        CType(Me.picFace, System.ComponentModel.ISupportInitialize). _
            EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lv_List As System.Windows.Forms.ListView
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lbl As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents txtPosition As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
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
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtExperience As System.Windows.Forms.TextBox
    Friend WithEvents txtLV As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtMaxRound As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtRound As System.Windows.Forms.TextBox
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
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtLVUPCharm As System.Windows.Forms.TextBox
    Friend WithEvents txtLVUPReflexes As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents txtLVUPTecnic As System.Windows.Forms.TextBox
    Friend WithEvents txtLVUPInstantaneous As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtLVUPMagicGuard As System.Windows.Forms.TextBox
    Friend WithEvents txtLVUPGuard As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtLVUPPowor As System.Windows.Forms.TextBox
    Friend WithEvents txtLVUMP As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txtLVUPHP As System.Windows.Forms.TextBox
    Friend WithEvents btnImg As System.Windows.Forms.Button
    Friend WithEvents lblImg As System.Windows.Forms.Label
    Friend WithEvents btnSex As System.Windows.Forms.Button
    Friend WithEvents lblSexID As System.Windows.Forms.Label
    Friend WithEvents lblSexData As System.Windows.Forms.Label
    Friend WithEvents lblJobData As System.Windows.Forms.Label
    Friend WithEvents lblJobID As System.Windows.Forms.Label
    Friend WithEvents btnJob As System.Windows.Forms.Button
    Friend WithEvents lblUnitTypeData As System.Windows.Forms.Label
    Friend WithEvents lblUnitTypeID As System.Windows.Forms.Label
    Friend WithEvents btnUnitType As System.Windows.Forms.Button
    Friend WithEvents lblImgPiece As System.Windows.Forms.Label
    Friend WithEvents btnImgPiece As System.Windows.Forms.Button
    Friend WithEvents btnEquipmentRight As System.Windows.Forms.Button
    Friend WithEvents lblEquipmentRightData As System.Windows.Forms.Label
    Friend WithEvents lblEquipmentRightID As System.Windows.Forms.Label
    Friend WithEvents btnEquipmentLeft As System.Windows.Forms.Button
    Friend WithEvents lblEquipmentLeftData As System.Windows.Forms.Label
    Friend WithEvents lblEquipmentLeftID As System.Windows.Forms.Label
    Friend WithEvents btnEquipmentBody As System.Windows.Forms.Button
    Friend WithEvents lblEquipmentBodyData As System.Windows.Forms.Label
    Friend WithEvents lblEquipmentBodyID As System.Windows.Forms.Label
    Friend WithEvents btnEquipmentHead As System.Windows.Forms.Button
    Friend WithEvents lblEquipmentHeadData As System.Windows.Forms.Label
    Friend WithEvents lblEquipmentHeadID As System.Windows.Forms.Label
    Friend WithEvents btnEquipmentAccessories As System.Windows.Forms.Button
    Friend WithEvents lblEquipmentAccessoriesData As System.Windows.Forms.Label
    Friend WithEvents lblEquipmentAccessoriesID As System.Windows.Forms.Label
    Friend WithEvents btnEquipmentFoot As System.Windows.Forms.Button
    Friend WithEvents lblEquipmentFootData As System.Windows.Forms.Label
    Friend WithEvents lblEquipmentFootID As System.Windows.Forms.Label
    Friend WithEvents picFace As System.Windows.Forms.PictureBox
    Friend WithEvents btnClearImg As System.Windows.Forms.Button
    Friend WithEvents btnClearSex As System.Windows.Forms.Button
    Friend WithEvents btnClearJob As System.Windows.Forms.Button
    Friend WithEvents btnClearUnitType As System.Windows.Forms.Button
    Friend WithEvents btnClearImgPiece As System.Windows.Forms.Button
    Friend WithEvents btnClearEquipmentRight As System.Windows.Forms.Button
    Friend WithEvents btnClearEquipmentLeft As System.Windows.Forms.Button
    Friend WithEvents btnClearEquipmentHead As System.Windows.Forms.Button
    Friend WithEvents btnClearEquipmentBody As System.Windows.Forms.Button
    Friend WithEvents btnClearEquipmentFoot As System.Windows.Forms.Button
    Friend WithEvents btnClearEquipmentAccessories As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnImportFace As System.Windows.Forms.Button
    Friend WithEvents btnImportPiece As System.Windows.Forms.Button

End Class
