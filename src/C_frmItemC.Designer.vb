<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class C_frmItemC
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
        Me.lblPrice = New System.Windows.Forms.Label()
        Me.txtPrice = New System.Windows.Forms.TextBox()
        Me.lblHealth = New System.Windows.Forms.Label()
        Me.lblUnitID_ = New System.Windows.Forms.Label()
        Me.lblHealthData = New System.Windows.Forms.Label()
        Me.lblHealthID = New System.Windows.Forms.Label()
        Me.lblUnitName = New System.Windows.Forms.Label()
        Me.lblUnitID = New System.Windows.Forms.Label()
        Me.btnStatusAbnormality = New System.Windows.Forms.Button()
        Me.btnUnit = New System.Windows.Forms.Button()
        Me.btnClearImg = New System.Windows.Forms.Button()
        Me.btnClearSex = New System.Windows.Forms.Button()
        Me.btnClearJob = New System.Windows.Forms.Button()
        Me.btnClearHealth = New System.Windows.Forms.Button()
        Me.btnClearUnit = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnImport = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.picFace, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picFace
        '
        Me.picFace.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picFace.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picFace.Location = New System.Drawing.Point(718, 40)
        Me.picFace.Name = "picFace"
        Me.picFace.Size = New System.Drawing.Size(280, 280)
        Me.picFace.TabIndex = 224
        Me.picFace.TabStop = False
        '
        'btnJob
        '
        Me.btnJob.Location = New System.Drawing.Point(849, 409)
        Me.btnJob.Name = "btnJob"
        Me.btnJob.Size = New System.Drawing.Size(100, 19)
        Me.btnJob.TabIndex = 250
        Me.btnJob.Text = "兵種選択"
        Me.btnJob.UseVisualStyleBackColor = True
        '
        'lblJobData
        '
        Me.lblJobData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJobData.Location = New System.Drawing.Point(624, 409)
        Me.lblJobData.Name = "lblJobData"
        Me.lblJobData.Size = New System.Drawing.Size(220, 19)
        Me.lblJobData.TabIndex = 199
        '
        'lblJobID
        '
        Me.lblJobID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJobID.Location = New System.Drawing.Point(571, 409)
        Me.lblJobID.Name = "lblJobID"
        Me.lblJobID.Size = New System.Drawing.Size(54, 19)
        Me.lblJobID.TabIndex = 198
        '
        'lblSexData
        '
        Me.lblSexData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSexData.Location = New System.Drawing.Point(624, 383)
        Me.lblSexData.Name = "lblSexData"
        Me.lblSexData.Size = New System.Drawing.Size(220, 19)
        Me.lblSexData.TabIndex = 197
        '
        'lblSexID
        '
        Me.lblSexID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSexID.Location = New System.Drawing.Point(571, 383)
        Me.lblSexID.Name = "lblSexID"
        Me.lblSexID.Size = New System.Drawing.Size(54, 19)
        Me.lblSexID.TabIndex = 196
        '
        'btnSex
        '
        Me.btnSex.Location = New System.Drawing.Point(848, 383)
        Me.btnSex.Name = "btnSex"
        Me.btnSex.Size = New System.Drawing.Size(100, 19)
        Me.btnSex.TabIndex = 240
        Me.btnSex.Text = "性別選択"
        Me.btnSex.UseVisualStyleBackColor = True
        '
        'lblImg
        '
        Me.lblImg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblImg.Location = New System.Drawing.Point(335, 221)
        Me.lblImg.Name = "lblImg"
        Me.lblImg.Size = New System.Drawing.Size(172, 19)
        Me.lblImg.TabIndex = 194
        '
        'btnImg
        '
        Me.btnImg.Location = New System.Drawing.Point(438, 243)
        Me.btnImg.Name = "btnImg"
        Me.btnImg.Size = New System.Drawing.Size(100, 19)
        Me.btnImg.TabIndex = 33
        Me.btnImg.Text = "ファイル選択"
        Me.btnImg.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Location = New System.Drawing.Point(213, 802)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(120, 19)
        Me.Label23.TabIndex = 166
        Me.Label23.Text = "装弾数"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMaxRound
        '
        Me.txtMaxRound.Location = New System.Drawing.Point(333, 802)
        Me.txtMaxRound.Name = "txtMaxRound"
        Me.txtMaxRound.Size = New System.Drawing.Size(54, 19)
        Me.txtMaxRound.TabIndex = 210
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Location = New System.Drawing.Point(213, 776)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(120, 19)
        Me.Label24.TabIndex = 164
        Me.Label24.Text = "残弾"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Location = New System.Drawing.Point(213, 749)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(120, 19)
        Me.Label25.TabIndex = 163
        Me.Label25.Text = "移動可能範囲"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRound
        '
        Me.txtRound.Location = New System.Drawing.Point(333, 776)
        Me.txtRound.Name = "txtRound"
        Me.txtRound.Size = New System.Drawing.Size(54, 19)
        Me.txtRound.TabIndex = 200
        '
        'txtMovingRange
        '
        Me.txtMovingRange.Location = New System.Drawing.Point(333, 749)
        Me.txtMovingRange.Name = "txtMovingRange"
        Me.txtMovingRange.Size = New System.Drawing.Size(54, 19)
        Me.txtMovingRange.TabIndex = 190
        '
        'Label26
        '
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Location = New System.Drawing.Point(213, 724)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(120, 19)
        Me.Label26.TabIndex = 160
        Me.Label26.Text = "魅力"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Location = New System.Drawing.Point(213, 698)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(120, 19)
        Me.Label27.TabIndex = 159
        Me.Label27.Text = "反射神経"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCharm
        '
        Me.txtCharm.Location = New System.Drawing.Point(333, 724)
        Me.txtCharm.Name = "txtCharm"
        Me.txtCharm.Size = New System.Drawing.Size(54, 19)
        Me.txtCharm.TabIndex = 180
        '
        'txtReflexes
        '
        Me.txtReflexes.Location = New System.Drawing.Point(333, 698)
        Me.txtReflexes.Name = "txtReflexes"
        Me.txtReflexes.Size = New System.Drawing.Size(54, 19)
        Me.txtReflexes.TabIndex = 170
        '
        'Label28
        '
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Location = New System.Drawing.Point(213, 673)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(120, 19)
        Me.Label28.TabIndex = 156
        Me.Label28.Text = "技量"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Location = New System.Drawing.Point(213, 645)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(120, 19)
        Me.Label29.TabIndex = 155
        Me.Label29.Text = "瞬発力"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTecnic
        '
        Me.txtTecnic.Location = New System.Drawing.Point(333, 673)
        Me.txtTecnic.Name = "txtTecnic"
        Me.txtTecnic.Size = New System.Drawing.Size(54, 19)
        Me.txtTecnic.TabIndex = 160
        '
        'txtInstantaneous
        '
        Me.txtInstantaneous.Location = New System.Drawing.Point(333, 645)
        Me.txtInstantaneous.Name = "txtInstantaneous"
        Me.txtInstantaneous.Size = New System.Drawing.Size(54, 19)
        Me.txtInstantaneous.TabIndex = 150
        '
        'Label30
        '
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Location = New System.Drawing.Point(213, 620)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(120, 19)
        Me.Label30.TabIndex = 152
        Me.Label30.Text = "魔法防御"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Location = New System.Drawing.Point(213, 594)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(120, 19)
        Me.Label31.TabIndex = 151
        Me.Label31.Text = "防御力"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMagicGuard
        '
        Me.txtMagicGuard.Location = New System.Drawing.Point(333, 620)
        Me.txtMagicGuard.Name = "txtMagicGuard"
        Me.txtMagicGuard.Size = New System.Drawing.Size(54, 19)
        Me.txtMagicGuard.TabIndex = 140
        '
        'txtGuard
        '
        Me.txtGuard.Location = New System.Drawing.Point(333, 594)
        Me.txtGuard.Name = "txtGuard"
        Me.txtGuard.Size = New System.Drawing.Size(54, 19)
        Me.txtGuard.TabIndex = 130
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(213, 568)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 19)
        Me.Label8.TabIndex = 148
        Me.Label8.Text = "魔法攻撃力"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(213, 541)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 19)
        Me.Label9.TabIndex = 147
        Me.Label9.Text = "攻撃力"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMagicPowor
        '
        Me.txtMagicPowor.Location = New System.Drawing.Point(333, 568)
        Me.txtMagicPowor.Name = "txtMagicPowor"
        Me.txtMagicPowor.Size = New System.Drawing.Size(54, 19)
        Me.txtMagicPowor.TabIndex = 120
        '
        'txtPowor
        '
        Me.txtPowor.Location = New System.Drawing.Point(333, 541)
        Me.txtPowor.Name = "txtPowor"
        Me.txtPowor.Size = New System.Drawing.Size(54, 19)
        Me.txtPowor.TabIndex = 110
        '
        'label98
        '
        Me.label98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.label98.Location = New System.Drawing.Point(213, 516)
        Me.label98.Name = "label98"
        Me.label98.Size = New System.Drawing.Size(120, 19)
        Me.label98.TabIndex = 144
        Me.label98.Text = "MAX MP"
        Me.label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label99
        '
        Me.label99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.label99.Location = New System.Drawing.Point(213, 490)
        Me.label99.Name = "label99"
        Me.label99.Size = New System.Drawing.Size(120, 19)
        Me.label99.TabIndex = 143
        Me.label99.Text = "MP"
        Me.label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMaxMP
        '
        Me.txtMaxMP.Location = New System.Drawing.Point(333, 516)
        Me.txtMaxMP.Name = "txtMaxMP"
        Me.txtMaxMP.Size = New System.Drawing.Size(54, 19)
        Me.txtMaxMP.TabIndex = 100
        '
        'txtMP
        '
        Me.txtMP.Location = New System.Drawing.Point(333, 490)
        Me.txtMP.Name = "txtMP"
        Me.txtMP.Size = New System.Drawing.Size(54, 19)
        Me.txtMP.TabIndex = 90
        '
        'label
        '
        Me.label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.label.Location = New System.Drawing.Point(213, 465)
        Me.label.Name = "label"
        Me.label.Size = New System.Drawing.Size(120, 19)
        Me.label.TabIndex = 140
        Me.label.Text = "MAX HP"
        Me.label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(213, 437)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 19)
        Me.Label13.TabIndex = 139
        Me.Label13.Text = "HP"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMaxHP
        '
        Me.txtMaxHP.Location = New System.Drawing.Point(333, 465)
        Me.txtMaxHP.Name = "txtMaxHP"
        Me.txtMaxHP.Size = New System.Drawing.Size(54, 19)
        Me.txtMaxHP.TabIndex = 80
        '
        'txtHP
        '
        Me.txtHP.Location = New System.Drawing.Point(333, 437)
        Me.txtHP.Name = "txtHP"
        Me.txtHP.Size = New System.Drawing.Size(54, 19)
        Me.txtHP.TabIndex = 70
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(213, 413)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 19)
        Me.Label14.TabIndex = 136
        Me.Label14.Text = "経験値"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(213, 386)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 19)
        Me.Label15.TabIndex = 135
        Me.Label15.Text = "レベル"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtExperience
        '
        Me.txtExperience.Location = New System.Drawing.Point(333, 413)
        Me.txtExperience.Name = "txtExperience"
        Me.txtExperience.Size = New System.Drawing.Size(54, 19)
        Me.txtExperience.TabIndex = 60
        '
        'txtLV
        '
        Me.txtLV.Location = New System.Drawing.Point(333, 386)
        Me.txtLV.Name = "txtLV"
        Me.txtLV.Size = New System.Drawing.Size(54, 19)
        Me.txtLV.TabIndex = 50
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(452, 409)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 19)
        Me.Label4.TabIndex = 132
        Me.Label4.Text = "兵種"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(452, 383)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 19)
        Me.Label6.TabIndex = 131
        Me.Label6.Text = "性別"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(216, 221)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 19)
        Me.Label7.TabIndex = 130
        Me.Label7.Text = "画像ファイル"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(215, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 19)
        Me.Label2.TabIndex = 129
        Me.Label2.Text = "説明文"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNote
        '
        Me.txtNote.Location = New System.Drawing.Point(335, 65)
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Size = New System.Drawing.Size(376, 149)
        Me.txtNote.TabIndex = 30
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(215, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 19)
        Me.Label1.TabIndex = 125
        Me.Label1.Text = "名前"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl
        '
        Me.lbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl.Location = New System.Drawing.Point(215, 12)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(120, 19)
        Me.lbl.TabIndex = 124
        Me.lbl.Text = "アイテムID"
        Me.lbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(335, 39)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(376, 19)
        Me.txtName.TabIndex = 20
        '
        'txtID
        '
        Me.txtID.Location = New System.Drawing.Point(335, 12)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(54, 19)
        Me.txtID.TabIndex = 10
        '
        'btnDel
        '
        Me.btnDel.Location = New System.Drawing.Point(903, 813)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(88, 31)
        Me.btnDel.TabIndex = 283
        Me.btnDel.Text = "削除"
        Me.btnDel.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(903, 750)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(88, 31)
        Me.btnAdd.TabIndex = 280
        Me.btnAdd.Text = "更新・登録"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'lv_List
        '
        Me.lv_List.Location = New System.Drawing.Point(10, 12)
        Me.lv_List.Name = "lv_List"
        Me.lv_List.Size = New System.Drawing.Size(200, 839)
        Me.lv_List.TabIndex = 0
        Me.lv_List.UseCompatibleStateImageBehavior = False
        '
        'lblPrice
        '
        Me.lblPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPrice.Location = New System.Drawing.Point(408, 12)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(120, 19)
        Me.lblPrice.TabIndex = 226
        Me.lblPrice.Text = "価格"
        Me.lblPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPrice
        '
        Me.txtPrice.Location = New System.Drawing.Point(528, 12)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(54, 19)
        Me.txtPrice.TabIndex = 11
        '
        'lblHealth
        '
        Me.lblHealth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHealth.Location = New System.Drawing.Point(452, 434)
        Me.lblHealth.Name = "lblHealth"
        Me.lblHealth.Size = New System.Drawing.Size(120, 19)
        Me.lblHealth.TabIndex = 228
        Me.lblHealth.Text = "使用時に変化する状態"
        Me.lblHealth.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUnitID_
        '
        Me.lblUnitID_.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnitID_.Location = New System.Drawing.Point(452, 459)
        Me.lblUnitID_.Name = "lblUnitID_"
        Me.lblUnitID_.Size = New System.Drawing.Size(120, 19)
        Me.lblUnitID_.TabIndex = 230
        Me.lblUnitID_.Text = "ユニットID"
        Me.lblUnitID_.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHealthData
        '
        Me.lblHealthData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHealthData.Location = New System.Drawing.Point(624, 434)
        Me.lblHealthData.Name = "lblHealthData"
        Me.lblHealthData.Size = New System.Drawing.Size(220, 19)
        Me.lblHealthData.TabIndex = 232
        '
        'lblHealthID
        '
        Me.lblHealthID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHealthID.Location = New System.Drawing.Point(571, 434)
        Me.lblHealthID.Name = "lblHealthID"
        Me.lblHealthID.Size = New System.Drawing.Size(54, 19)
        Me.lblHealthID.TabIndex = 231
        '
        'lblUnitName
        '
        Me.lblUnitName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnitName.Location = New System.Drawing.Point(624, 459)
        Me.lblUnitName.Name = "lblUnitName"
        Me.lblUnitName.Size = New System.Drawing.Size(220, 19)
        Me.lblUnitName.TabIndex = 234
        '
        'lblUnitID
        '
        Me.lblUnitID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnitID.Location = New System.Drawing.Point(571, 459)
        Me.lblUnitID.Name = "lblUnitID"
        Me.lblUnitID.Size = New System.Drawing.Size(54, 19)
        Me.lblUnitID.TabIndex = 233
        '
        'btnStatusAbnormality
        '
        Me.btnStatusAbnormality.Location = New System.Drawing.Point(850, 434)
        Me.btnStatusAbnormality.Name = "btnStatusAbnormality"
        Me.btnStatusAbnormality.Size = New System.Drawing.Size(100, 19)
        Me.btnStatusAbnormality.TabIndex = 260
        Me.btnStatusAbnormality.Text = "状態選択"
        Me.btnStatusAbnormality.UseVisualStyleBackColor = True
        '
        'btnUnit
        '
        Me.btnUnit.Location = New System.Drawing.Point(850, 459)
        Me.btnUnit.Name = "btnUnit"
        Me.btnUnit.Size = New System.Drawing.Size(100, 19)
        Me.btnUnit.TabIndex = 270
        Me.btnUnit.Text = "ユニット選択"
        Me.btnUnit.UseVisualStyleBackColor = True
        '
        'btnClearImg
        '
        Me.btnClearImg.Location = New System.Drawing.Point(546, 242)
        Me.btnClearImg.Name = "btnClearImg"
        Me.btnClearImg.Size = New System.Drawing.Size(41, 20)
        Me.btnClearImg.TabIndex = 34
        Me.btnClearImg.Text = "クリア"
        Me.btnClearImg.UseVisualStyleBackColor = True
        '
        'btnClearSex
        '
        Me.btnClearSex.Location = New System.Drawing.Point(954, 383)
        Me.btnClearSex.Name = "btnClearSex"
        Me.btnClearSex.Size = New System.Drawing.Size(41, 20)
        Me.btnClearSex.TabIndex = 245
        Me.btnClearSex.Text = "クリア"
        Me.btnClearSex.UseVisualStyleBackColor = True
        '
        'btnClearJob
        '
        Me.btnClearJob.Location = New System.Drawing.Point(955, 409)
        Me.btnClearJob.Name = "btnClearJob"
        Me.btnClearJob.Size = New System.Drawing.Size(41, 20)
        Me.btnClearJob.TabIndex = 255
        Me.btnClearJob.Text = "クリア"
        Me.btnClearJob.UseVisualStyleBackColor = True
        '
        'btnClearHealth
        '
        Me.btnClearHealth.Location = New System.Drawing.Point(956, 434)
        Me.btnClearHealth.Name = "btnClearHealth"
        Me.btnClearHealth.Size = New System.Drawing.Size(41, 20)
        Me.btnClearHealth.TabIndex = 265
        Me.btnClearHealth.Text = "クリア"
        Me.btnClearHealth.UseVisualStyleBackColor = True
        '
        'btnClearUnit
        '
        Me.btnClearUnit.Location = New System.Drawing.Point(956, 459)
        Me.btnClearUnit.Name = "btnClearUnit"
        Me.btnClearUnit.Size = New System.Drawing.Size(41, 20)
        Me.btnClearUnit.TabIndex = 275
        Me.btnClearUnit.Text = "クリア"
        Me.btnClearUnit.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(906, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 32)
        Me.Button1.TabIndex = 290
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnImport
        '
        Me.btnImport.Location = New System.Drawing.Point(337, 243)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(95, 19)
        Me.btnImport.TabIndex = 32
        Me.btnImport.Text = "画像取り込み"
        Me.btnImport.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(213, 355)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(219, 23)
        Me.Label3.TabIndex = 291
        Me.Label3.Text = "このアイテム使用時に変化する" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ユニットのステータスを設定してください。"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(450, 359)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(407, 19)
        Me.Label5.TabIndex = 292
        Me.Label5.Text = "特定のユニットのみがこのアイテムを使用できるようにしたい場合は設定してください。"
        '
        'C_frmItemC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1008, 863)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnImport)
        Me.Controls.Add(Me.Button1)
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
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.txtID)
        Me.Controls.Add(Me.btnDel)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.lv_List)
        Me.Name = "C_frmItemC"
        Me.Text = "C_frmItemC"
        CType(Me.picFace, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
    Friend WithEvents lblPrice As System.Windows.Forms.Label
    Friend WithEvents txtPrice As System.Windows.Forms.TextBox
    Friend WithEvents lblHealth As System.Windows.Forms.Label
    Friend WithEvents lblUnitID_ As System.Windows.Forms.Label
    Friend WithEvents lblHealthData As System.Windows.Forms.Label
    Friend WithEvents lblHealthID As System.Windows.Forms.Label
    Friend WithEvents lblUnitName As System.Windows.Forms.Label
    Friend WithEvents lblUnitID As System.Windows.Forms.Label
    Friend WithEvents btnStatusAbnormality As System.Windows.Forms.Button
    Friend WithEvents btnUnit As System.Windows.Forms.Button
    Friend WithEvents btnClearImg As System.Windows.Forms.Button
    Friend WithEvents btnClearSex As System.Windows.Forms.Button
    Friend WithEvents btnClearJob As System.Windows.Forms.Button
    Friend WithEvents btnClearHealth As System.Windows.Forms.Button
    Friend WithEvents btnClearUnit As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnImport As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
