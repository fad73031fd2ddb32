<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class C_frmFukidasi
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(C_frmFukidasi))
        Me.btnImportFukidasi = New System.Windows.Forms.Button()
        Me.fbd = New System.Windows.Forms.FolderBrowserDialog()
        Me.lv_List = New System.Windows.Forms.ListView()
        Me.btnFukidasi = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnTextRight = New System.Windows.Forms.Button()
        Me.btnTextLeft = New System.Windows.Forms.Button()
        Me.btnTextDown = New System.Windows.Forms.Button()
        Me.btnTextUp = New System.Windows.Forms.Button()
        Me.btnImgForwardFukidasi = New System.Windows.Forms.Button()
        Me.txtVoiceHeight = New System.Windows.Forms.TextBox()
        Me.txtVoiceWidth = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnNameRight = New System.Windows.Forms.Button()
        Me.btnNameLeft = New System.Windows.Forms.Button()
        Me.btnNameDown = New System.Windows.Forms.Button()
        Me.btnNameUp = New System.Windows.Forms.Button()
        Me.btnlblImgForwardName = New System.Windows.Forms.Button()
        Me.txtNameHeight = New System.Windows.Forms.TextBox()
        Me.txtNameWidth = New System.Windows.Forms.TextBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lblNameBase = New System.Windows.Forms.Label()
        Me.lblVoice = New System.Windows.Forms.Label()
        Me.picFace = New System.Windows.Forms.PictureBox()
        Me.lblFukidasi = New System.Windows.Forms.Label()
        Me.btnlblImgName = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.txtID = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblImgFukidasi = New System.Windows.Forms.Label()
        Me.lblImgForwardFukidasi = New System.Windows.Forms.Label()
        Me.lblImgForwardName = New System.Windows.Forms.Label()
        Me.lblImgName = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblLocationVoiceX = New System.Windows.Forms.Label()
        Me.lblLocationVoiceY = New System.Windows.Forms.Label()
        Me.lblLocationNameY = New System.Windows.Forms.Label()
        Me.lblLocationNameX = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        Me.btnDel = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnClearImgFukidasi = New System.Windows.Forms.Button()
        Me.btnClearImgForwardFukidasi = New System.Windows.Forms.Button()
        Me.btnClearImgForwardName = New System.Windows.Forms.Button()
        Me.btnClearImgName = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnImportName = New System.Windows.Forms.Button()
        CType(Me.picFace, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnImportFukidasi
        '
        Me.btnImportFukidasi.Location = New System.Drawing.Point(115, 392)
        Me.btnImportFukidasi.Name = "btnImportFukidasi"
        Me.btnImportFukidasi.Size = New System.Drawing.Size(87, 19)
        Me.btnImportFukidasi.TabIndex = 18
        Me.btnImportFukidasi.Text = "画像取り込み"
        Me.btnImportFukidasi.UseVisualStyleBackColor = True
        '
        'fbd
        '
        '
        'lv_List
        '
        Me.lv_List.Location = New System.Drawing.Point(12, 51)
        Me.lv_List.Name = "lv_List"
        Me.lv_List.Size = New System.Drawing.Size(984, 328)
        Me.lv_List.TabIndex = 0
        Me.lv_List.UseCompatibleStateImageBehavior = False
        '
        'btnFukidasi
        '
        Me.btnFukidasi.Location = New System.Drawing.Point(114, 424)
        Me.btnFukidasi.Name = "btnFukidasi"
        Me.btnFukidasi.Size = New System.Drawing.Size(114, 20)
        Me.btnFukidasi.TabIndex = 20
        Me.btnFukidasi.Text = "吹き出し画像"
        Me.btnFukidasi.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(315, 516)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 12)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Height"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(320, 491)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 12)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Width"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(174, 570)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "位置調整"
        '
        'btnTextRight
        '
        Me.btnTextRight.Location = New System.Drawing.Point(257, 512)
        Me.btnTextRight.Name = "btnTextRight"
        Me.btnTextRight.Size = New System.Drawing.Size(23, 23)
        Me.btnTextRight.TabIndex = 43
        Me.btnTextRight.Text = "→"
        Me.btnTextRight.UseVisualStyleBackColor = True
        '
        'btnTextLeft
        '
        Me.btnTextLeft.Location = New System.Drawing.Point(210, 512)
        Me.btnTextLeft.Name = "btnTextLeft"
        Me.btnTextLeft.Size = New System.Drawing.Size(23, 23)
        Me.btnTextLeft.TabIndex = 41
        Me.btnTextLeft.Text = "←"
        Me.btnTextLeft.UseVisualStyleBackColor = True
        '
        'btnTextDown
        '
        Me.btnTextDown.Location = New System.Drawing.Point(234, 534)
        Me.btnTextDown.Name = "btnTextDown"
        Me.btnTextDown.Size = New System.Drawing.Size(23, 23)
        Me.btnTextDown.TabIndex = 42
        Me.btnTextDown.Text = "↓"
        Me.btnTextDown.UseVisualStyleBackColor = True
        '
        'btnTextUp
        '
        Me.btnTextUp.Location = New System.Drawing.Point(234, 488)
        Me.btnTextUp.Name = "btnTextUp"
        Me.btnTextUp.Size = New System.Drawing.Size(23, 23)
        Me.btnTextUp.TabIndex = 40
        Me.btnTextUp.Text = "↑"
        Me.btnTextUp.UseVisualStyleBackColor = True
        '
        'btnImgForwardFukidasi
        '
        Me.btnImgForwardFukidasi.Location = New System.Drawing.Point(114, 453)
        Me.btnImgForwardFukidasi.Name = "btnImgForwardFukidasi"
        Me.btnImgForwardFukidasi.Size = New System.Drawing.Size(114, 20)
        Me.btnImgForwardFukidasi.TabIndex = 30
        Me.btnImgForwardFukidasi.Text = "テキスト部画像"
        Me.btnImgForwardFukidasi.UseVisualStyleBackColor = True
        '
        'txtVoiceHeight
        '
        Me.txtVoiceHeight.Location = New System.Drawing.Point(359, 516)
        Me.txtVoiceHeight.Name = "txtVoiceHeight"
        Me.txtVoiceHeight.Size = New System.Drawing.Size(52, 19)
        Me.txtVoiceHeight.TabIndex = 53
        '
        'txtVoiceWidth
        '
        Me.txtVoiceWidth.Location = New System.Drawing.Point(359, 491)
        Me.txtVoiceWidth.Name = "txtVoiceWidth"
        Me.txtVoiceWidth.Size = New System.Drawing.Size(52, 19)
        Me.txtVoiceWidth.TabIndex = 50
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(769, 512)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 12)
        Me.Label7.TabIndex = 36
        Me.Label7.Text = "Height"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(774, 487)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 12)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "Width"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(628, 540)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "位置調整"
        '
        'btnNameRight
        '
        Me.btnNameRight.Location = New System.Drawing.Point(710, 507)
        Me.btnNameRight.Name = "btnNameRight"
        Me.btnNameRight.Size = New System.Drawing.Size(23, 23)
        Me.btnNameRight.TabIndex = 93
        Me.btnNameRight.Text = "→"
        Me.btnNameRight.UseVisualStyleBackColor = True
        '
        'btnNameLeft
        '
        Me.btnNameLeft.Location = New System.Drawing.Point(663, 507)
        Me.btnNameLeft.Name = "btnNameLeft"
        Me.btnNameLeft.Size = New System.Drawing.Size(23, 23)
        Me.btnNameLeft.TabIndex = 91
        Me.btnNameLeft.Text = "←"
        Me.btnNameLeft.UseVisualStyleBackColor = True
        '
        'btnNameDown
        '
        Me.btnNameDown.Location = New System.Drawing.Point(687, 529)
        Me.btnNameDown.Name = "btnNameDown"
        Me.btnNameDown.Size = New System.Drawing.Size(23, 23)
        Me.btnNameDown.TabIndex = 92
        Me.btnNameDown.Text = "↓"
        Me.btnNameDown.UseVisualStyleBackColor = True
        '
        'btnNameUp
        '
        Me.btnNameUp.Location = New System.Drawing.Point(687, 483)
        Me.btnNameUp.Name = "btnNameUp"
        Me.btnNameUp.Size = New System.Drawing.Size(23, 23)
        Me.btnNameUp.TabIndex = 90
        Me.btnNameUp.Text = "↑"
        Me.btnNameUp.UseVisualStyleBackColor = True
        '
        'btnlblImgForwardName
        '
        Me.btnlblImgForwardName.Location = New System.Drawing.Point(563, 450)
        Me.btnlblImgForwardName.Name = "btnlblImgForwardName"
        Me.btnlblImgForwardName.Size = New System.Drawing.Size(114, 20)
        Me.btnlblImgForwardName.TabIndex = 80
        Me.btnlblImgForwardName.Text = "テキスト部画像"
        Me.btnlblImgForwardName.UseVisualStyleBackColor = True
        '
        'txtNameHeight
        '
        Me.txtNameHeight.Location = New System.Drawing.Point(813, 512)
        Me.txtNameHeight.Name = "txtNameHeight"
        Me.txtNameHeight.Size = New System.Drawing.Size(52, 19)
        Me.txtNameHeight.TabIndex = 103
        '
        'txtNameWidth
        '
        Me.txtNameWidth.Location = New System.Drawing.Point(813, 487)
        Me.txtNameWidth.Name = "txtNameWidth"
        Me.txtNameWidth.Size = New System.Drawing.Size(52, 19)
        Me.txtNameWidth.TabIndex = 100
        '
        'lblName
        '
        Me.lblName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblName.Location = New System.Drawing.Point(339, 597)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(634, 32)
        Me.lblName.TabIndex = 39
        '
        'lblNameBase
        '
        Me.lblNameBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNameBase.Location = New System.Drawing.Point(280, 584)
        Me.lblNameBase.Name = "lblNameBase"
        Me.lblNameBase.Size = New System.Drawing.Size(728, 58)
        Me.lblNameBase.TabIndex = 41
        '
        'lblVoice
        '
        Me.lblVoice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVoice.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblVoice.Location = New System.Drawing.Point(339, 666)
        Me.lblVoice.Name = "lblVoice"
        Me.lblVoice.Size = New System.Drawing.Size(634, 176)
        Me.lblVoice.TabIndex = 38
        '
        'picFace
        '
        Me.picFace.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picFace.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picFace.Image = CType(resources.GetObject("picFace.Image"), System.Drawing.Image)
        Me.picFace.Location = New System.Drawing.Point(0, 584)
        Me.picFace.Name = "picFace"
        Me.picFace.Size = New System.Drawing.Size(280, 280)
        Me.picFace.TabIndex = 37
        Me.picFace.TabStop = False
        '
        'lblFukidasi
        '
        Me.lblFukidasi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFukidasi.Location = New System.Drawing.Point(280, 642)
        Me.lblFukidasi.Name = "lblFukidasi"
        Me.lblFukidasi.Size = New System.Drawing.Size(728, 221)
        Me.lblFukidasi.TabIndex = 40
        '
        'btnlblImgName
        '
        Me.btnlblImgName.Location = New System.Drawing.Point(563, 421)
        Me.btnlblImgName.Name = "btnlblImgName"
        Me.btnlblImgName.Size = New System.Drawing.Size(114, 20)
        Me.btnlblImgName.TabIndex = 70
        Me.btnlblImgName.Text = "名前背景画像"
        Me.btnlblImgName.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(920, 529)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 21)
        Me.btnAdd.TabIndex = 120
        Me.btnAdd.Text = "更新・登録"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'txtID
        '
        Me.txtID.Location = New System.Drawing.Point(37, 392)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(37, 19)
        Me.txtID.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 395)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 12)
        Me.Label1.TabIndex = 45
        Me.Label1.Text = "ID"
        '
        'lblImgFukidasi
        '
        Me.lblImgFukidasi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblImgFukidasi.Location = New System.Drawing.Point(234, 424)
        Me.lblImgFukidasi.Name = "lblImgFukidasi"
        Me.lblImgFukidasi.Size = New System.Drawing.Size(231, 20)
        Me.lblImgFukidasi.TabIndex = 46
        '
        'lblImgForwardFukidasi
        '
        Me.lblImgForwardFukidasi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblImgForwardFukidasi.Location = New System.Drawing.Point(234, 453)
        Me.lblImgForwardFukidasi.Name = "lblImgForwardFukidasi"
        Me.lblImgForwardFukidasi.Size = New System.Drawing.Size(231, 20)
        Me.lblImgForwardFukidasi.TabIndex = 47
        '
        'lblImgForwardName
        '
        Me.lblImgForwardName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblImgForwardName.Location = New System.Drawing.Point(683, 450)
        Me.lblImgForwardName.Name = "lblImgForwardName"
        Me.lblImgForwardName.Size = New System.Drawing.Size(231, 20)
        Me.lblImgForwardName.TabIndex = 49
        '
        'lblImgName
        '
        Me.lblImgName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblImgName.Location = New System.Drawing.Point(683, 421)
        Me.lblImgName.Name = "lblImgName"
        Me.lblImgName.Size = New System.Drawing.Size(231, 20)
        Me.lblImgName.TabIndex = 48
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(125, 518)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 12)
        Me.Label2.TabIndex = 53
        Me.Label2.Text = "位置Y"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(125, 491)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 12)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = "位置X"
        '
        'lblLocationVoiceX
        '
        Me.lblLocationVoiceX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLocationVoiceX.Location = New System.Drawing.Point(167, 488)
        Me.lblLocationVoiceX.Name = "lblLocationVoiceX"
        Me.lblLocationVoiceX.Size = New System.Drawing.Size(37, 20)
        Me.lblLocationVoiceX.TabIndex = 54
        Me.lblLocationVoiceX.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLocationVoiceY
        '
        Me.lblLocationVoiceY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLocationVoiceY.Location = New System.Drawing.Point(167, 515)
        Me.lblLocationVoiceY.Name = "lblLocationVoiceY"
        Me.lblLocationVoiceY.Size = New System.Drawing.Size(37, 20)
        Me.lblLocationVoiceY.TabIndex = 55
        Me.lblLocationVoiceY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLocationNameY
        '
        Me.lblLocationNameY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLocationNameY.Location = New System.Drawing.Point(616, 506)
        Me.lblLocationNameY.Name = "lblLocationNameY"
        Me.lblLocationNameY.Size = New System.Drawing.Size(37, 20)
        Me.lblLocationNameY.TabIndex = 59
        Me.lblLocationNameY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLocationNameX
        '
        Me.lblLocationNameX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLocationNameX.Location = New System.Drawing.Point(616, 479)
        Me.lblLocationNameX.Name = "lblLocationNameX"
        Me.lblLocationNameX.Size = New System.Drawing.Size(37, 20)
        Me.lblLocationNameX.TabIndex = 58
        Me.lblLocationNameX.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(570, 511)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 12)
        Me.Label12.TabIndex = 57
        Me.Label12.Text = "位置Y"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(570, 484)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(36, 12)
        Me.Label13.TabIndex = 56
        Me.Label13.Text = "位置X"
        '
        'ofd
        '
        Me.ofd.FileName = "OpenFileDialog1"
        '
        'btnDel
        '
        Me.btnDel.Location = New System.Drawing.Point(920, 560)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(75, 21)
        Me.btnDel.TabIndex = 126
        Me.btnDel.Text = "削除"
        Me.btnDel.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(585, 33)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(305, 12)
        Me.Label10.TabIndex = 61
        Me.Label10.Text = "※IDが01がデフォルトになります。よく使う設定を01にしてください。"
        '
        'btnClearImgFukidasi
        '
        Me.btnClearImgFukidasi.Location = New System.Drawing.Point(471, 424)
        Me.btnClearImgFukidasi.Name = "btnClearImgFukidasi"
        Me.btnClearImgFukidasi.Size = New System.Drawing.Size(41, 20)
        Me.btnClearImgFukidasi.TabIndex = 23
        Me.btnClearImgFukidasi.Text = "クリア"
        Me.btnClearImgFukidasi.UseVisualStyleBackColor = True
        '
        'btnClearImgForwardFukidasi
        '
        Me.btnClearImgForwardFukidasi.Location = New System.Drawing.Point(471, 453)
        Me.btnClearImgForwardFukidasi.Name = "btnClearImgForwardFukidasi"
        Me.btnClearImgForwardFukidasi.Size = New System.Drawing.Size(41, 20)
        Me.btnClearImgForwardFukidasi.TabIndex = 33
        Me.btnClearImgForwardFukidasi.Text = "クリア"
        Me.btnClearImgForwardFukidasi.UseVisualStyleBackColor = True
        '
        'btnClearImgForwardName
        '
        Me.btnClearImgForwardName.Location = New System.Drawing.Point(920, 450)
        Me.btnClearImgForwardName.Name = "btnClearImgForwardName"
        Me.btnClearImgForwardName.Size = New System.Drawing.Size(41, 20)
        Me.btnClearImgForwardName.TabIndex = 83
        Me.btnClearImgForwardName.Text = "クリア"
        Me.btnClearImgForwardName.UseVisualStyleBackColor = True
        '
        'btnClearImgName
        '
        Me.btnClearImgName.Location = New System.Drawing.Point(920, 421)
        Me.btnClearImgName.Name = "btnClearImgName"
        Me.btnClearImgName.Size = New System.Drawing.Size(41, 20)
        Me.btnClearImgName.TabIndex = 73
        Me.btnClearImgName.Text = "クリア"
        Me.btnClearImgName.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(905, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 32)
        Me.Button1.TabIndex = 140
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnImportName
        '
        Me.btnImportName.Location = New System.Drawing.Point(563, 392)
        Me.btnImportName.Name = "btnImportName"
        Me.btnImportName.Size = New System.Drawing.Size(87, 19)
        Me.btnImportName.TabIndex = 65
        Me.btnImportName.Text = "画像取り込み"
        Me.btnImportName.UseVisualStyleBackColor = True
        '
        'C_frmFukidasi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1008, 863)
        Me.Controls.Add(Me.btnImportName)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnClearImgForwardName)
        Me.Controls.Add(Me.btnClearImgName)
        Me.Controls.Add(Me.btnClearImgForwardFukidasi)
        Me.Controls.Add(Me.btnClearImgFukidasi)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.btnDel)
        Me.Controls.Add(Me.lblLocationNameY)
        Me.Controls.Add(Me.lblLocationNameX)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lblLocationVoiceY)
        Me.Controls.Add(Me.lblLocationVoiceX)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblImgForwardName)
        Me.Controls.Add(Me.lblImgName)
        Me.Controls.Add(Me.lblImgForwardFukidasi)
        Me.Controls.Add(Me.lblImgFukidasi)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtID)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnlblImgName)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lblNameBase)
        Me.Controls.Add(Me.lblVoice)
        Me.Controls.Add(Me.picFace)
        Me.Controls.Add(Me.lblFukidasi)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.btnNameRight)
        Me.Controls.Add(Me.btnNameLeft)
        Me.Controls.Add(Me.btnNameDown)
        Me.Controls.Add(Me.btnNameUp)
        Me.Controls.Add(Me.btnlblImgForwardName)
        Me.Controls.Add(Me.txtNameHeight)
        Me.Controls.Add(Me.txtNameWidth)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnTextRight)
        Me.Controls.Add(Me.btnTextLeft)
        Me.Controls.Add(Me.btnTextDown)
        Me.Controls.Add(Me.btnTextUp)
        Me.Controls.Add(Me.btnImgForwardFukidasi)
        Me.Controls.Add(Me.txtVoiceHeight)
        Me.Controls.Add(Me.txtVoiceWidth)
        Me.Controls.Add(Me.btnFukidasi)
        Me.Controls.Add(Me.lv_List)
        Me.Controls.Add(Me.btnImportFukidasi)
        Me.Name = "C_frmFukidasi"
        CType(Me.picFace, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnImportFukidasi As System.Windows.Forms.Button
    Friend WithEvents fbd As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents lv_List As System.Windows.Forms.ListView
    Friend WithEvents btnFukidasi As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnTextRight As System.Windows.Forms.Button
    Friend WithEvents btnTextLeft As System.Windows.Forms.Button
    Friend WithEvents btnTextDown As System.Windows.Forms.Button
    Friend WithEvents btnTextUp As System.Windows.Forms.Button
    Friend WithEvents btnImgForwardFukidasi As System.Windows.Forms.Button
    Friend WithEvents txtVoiceHeight As System.Windows.Forms.TextBox
    Friend WithEvents txtVoiceWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnNameRight As System.Windows.Forms.Button
    Friend WithEvents btnNameLeft As System.Windows.Forms.Button
    Friend WithEvents btnNameDown As System.Windows.Forms.Button
    Friend WithEvents btnNameUp As System.Windows.Forms.Button
    Friend WithEvents btnlblImgForwardName As System.Windows.Forms.Button
    Friend WithEvents txtNameHeight As System.Windows.Forms.TextBox
    Friend WithEvents txtNameWidth As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblNameBase As System.Windows.Forms.Label
    Friend WithEvents lblVoice As System.Windows.Forms.Label
    Friend WithEvents picFace As System.Windows.Forms.PictureBox
    Friend WithEvents lblFukidasi As System.Windows.Forms.Label
    Friend WithEvents btnlblImgName As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblImgFukidasi As System.Windows.Forms.Label
    Friend WithEvents lblImgForwardFukidasi As System.Windows.Forms.Label
    Friend WithEvents lblImgForwardName As System.Windows.Forms.Label
    Friend WithEvents lblImgName As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblLocationVoiceX As System.Windows.Forms.Label
    Friend WithEvents lblLocationVoiceY As System.Windows.Forms.Label
    Friend WithEvents lblLocationNameY As System.Windows.Forms.Label
    Friend WithEvents lblLocationNameX As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ofd As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnClearImgFukidasi As System.Windows.Forms.Button
    Friend WithEvents btnClearImgForwardFukidasi As System.Windows.Forms.Button
    Friend WithEvents btnClearImgForwardName As System.Windows.Forms.Button
    Friend WithEvents btnClearImgName As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnImportName As System.Windows.Forms.Button
End Class
