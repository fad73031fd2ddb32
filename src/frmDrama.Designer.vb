<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDrama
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDrama))
        Me.picFace = New System.Windows.Forms.PictureBox()
        Me.lblVoice = New System.Windows.Forms.Label()
        Me.lblNarration = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lblFukidasi = New System.Windows.Forms.Label()
        Me.btnKaihatu1 = New System.Windows.Forms.Button()
        Me.lblFowordImg = New System.Windows.Forms.Label()
        Me.btnShowFrmDebug = New System.Windows.Forms.Button()
        Me.lblVolume = New System.Windows.Forms.Label()
        Me.lblNarrationBase = New System.Windows.Forms.Label()
        Me.lblNameBase = New System.Windows.Forms.Label()
        Me.lblSaveLoad = New System.Windows.Forms.Label()
        CType(Me.picFace, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picFace
        '
        Me.picFace.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picFace.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picFace.Location = New System.Drawing.Point(0, 584)
        Me.picFace.Name = "picFace"
        Me.picFace.Size = New System.Drawing.Size(280, 280)
        Me.picFace.TabIndex = 0
        Me.picFace.TabStop = False
        '
        'lblVoice
        '
        Me.lblVoice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVoice.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblVoice.Location = New System.Drawing.Point(339, 666)
        Me.lblVoice.Name = "lblVoice"
        Me.lblVoice.Size = New System.Drawing.Size(634, 176)
        Me.lblVoice.TabIndex = 2
        Me.lblVoice.Text = "lblVoice"
        '
        'lblNarration
        '
        Me.lblNarration.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNarration.Location = New System.Drawing.Point(246, 152)
        Me.lblNarration.Name = "lblNarration"
        Me.lblNarration.Size = New System.Drawing.Size(516, 334)
        Me.lblNarration.TabIndex = 3
        Me.lblNarration.Text = "lblNarration"
        '
        'lblName
        '
        Me.lblName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblName.Location = New System.Drawing.Point(339, 597)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(634, 32)
        Me.lblName.TabIndex = 5
        Me.lblName.Text = "lblName"
        '
        'lblFukidasi
        '
        Me.lblFukidasi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFukidasi.Location = New System.Drawing.Point(280, 642)
        Me.lblFukidasi.Name = "lblFukidasi"
        Me.lblFukidasi.Size = New System.Drawing.Size(728, 221)
        Me.lblFukidasi.TabIndex = 6
        Me.lblFukidasi.Text = "lblFukidasi"
        '
        'btnKaihatu1
        '
        Me.btnKaihatu1.Location = New System.Drawing.Point(13, 43)
        Me.btnKaihatu1.Name = "btnKaihatu1"
        Me.btnKaihatu1.Size = New System.Drawing.Size(137, 23)
        Me.btnKaihatu1.TabIndex = 7
        Me.btnKaihatu1.Text = "シナリオパートを飛ばす"
        Me.btnKaihatu1.UseVisualStyleBackColor = True
        '
        'lblFowordImg
        '
        Me.lblFowordImg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFowordImg.Location = New System.Drawing.Point(13, 14)
        Me.lblFowordImg.Name = "lblFowordImg"
        Me.lblFowordImg.Size = New System.Drawing.Size(983, 849)
        Me.lblFowordImg.TabIndex = 8
        Me.lblFowordImg.Text = "lblFowordImg"
        '
        'btnShowFrmDebug
        '
        Me.btnShowFrmDebug.Location = New System.Drawing.Point(13, 78)
        Me.btnShowFrmDebug.Name = "btnShowFrmDebug"
        Me.btnShowFrmDebug.Size = New System.Drawing.Size(137, 23)
        Me.btnShowFrmDebug.TabIndex = 9
        Me.btnShowFrmDebug.Text = "btnShowFrmDebug"
        Me.btnShowFrmDebug.UseVisualStyleBackColor = True
        '
        'lblVolume
        '
        Me.lblVolume.BackColor = System.Drawing.Color.Transparent
        Me.lblVolume.Location = New System.Drawing.Point(938, 2)
        Me.lblVolume.Name = "lblVolume"
        Me.lblVolume.Size = New System.Drawing.Size(70, 47)
        Me.lblVolume.TabIndex = 14
        Me.lblVolume.Text = "lblVolume"
        '
        'lblNarrationBase
        '
        Me.lblNarrationBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNarrationBase.Location = New System.Drawing.Point(137, 104)
        Me.lblNarrationBase.Name = "lblNarrationBase"
        Me.lblNarrationBase.Size = New System.Drawing.Size(740, 435)
        Me.lblNarrationBase.TabIndex = 15
        Me.lblNarrationBase.Text = "lblNarrationBase"
        '
        'lblNameBase
        '
        Me.lblNameBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNameBase.Location = New System.Drawing.Point(280, 584)
        Me.lblNameBase.Name = "lblNameBase"
        Me.lblNameBase.Size = New System.Drawing.Size(728, 58)
        Me.lblNameBase.TabIndex = 16
        Me.lblNameBase.Text = "lblNameBase"
        '
        'lblSaveLoad
        '
        Me.lblSaveLoad.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveLoad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSaveLoad.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaveLoad.Image = CType(resources.GetObject("lblSaveLoad.Image"), System.Drawing.Image)
        Me.lblSaveLoad.Location = New System.Drawing.Point(2, 2)
        Me.lblSaveLoad.Name = "lblSaveLoad"
        Me.lblSaveLoad.Size = New System.Drawing.Size(91, 21)
        Me.lblSaveLoad.TabIndex = 17
        Me.lblSaveLoad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmDrama
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(1008, 863)
        Me.Controls.Add(Me.lblSaveLoad)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lblNameBase)
        Me.Controls.Add(Me.lblNarration)
        Me.Controls.Add(Me.lblNarrationBase)
        Me.Controls.Add(Me.lblVoice)
        Me.Controls.Add(Me.lblVolume)
        Me.Controls.Add(Me.btnShowFrmDebug)
        Me.Controls.Add(Me.btnKaihatu1)
        Me.Controls.Add(Me.picFace)
        Me.Controls.Add(Me.lblFukidasi)
        Me.Controls.Add(Me.lblFowordImg)
        Me.Name = "frmDrama"
        Me.Text = "frmDrama"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.picFace, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picFace As System.Windows.Forms.PictureBox
    Friend WithEvents lblVoice As System.Windows.Forms.Label
    Friend WithEvents lblNarration As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblFukidasi As System.Windows.Forms.Label
    Friend WithEvents btnKaihatu1 As System.Windows.Forms.Button
    Friend WithEvents lblFowordImg As System.Windows.Forms.Label
    Friend WithEvents btnShowFrmDebug As System.Windows.Forms.Button

    Friend WithEvents lblVolume As System.Windows.Forms.Label
    Friend WithEvents lblNarrationBase As System.Windows.Forms.Label
    Friend WithEvents lblNameBase As System.Windows.Forms.Label
    Friend WithEvents lblSaveLoad As System.Windows.Forms.Label

End Class
