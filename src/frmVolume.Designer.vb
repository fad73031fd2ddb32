<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVolume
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
        Me.tb_BGM = New System.Windows.Forms.TrackBar()
        Me.lblBGM = New System.Windows.Forms.Label()
        Me.tb_SE = New System.Windows.Forms.TrackBar()
        Me.lblSE = New System.Windows.Forms.Label()
        Me.tb_Voice = New System.Windows.Forms.TrackBar()
        Me.lblVoice = New System.Windows.Forms.Label()
        Me.lblAnime = New System.Windows.Forms.Label()
        Me.tb_Anime = New System.Windows.Forms.TrackBar()
        CType(Me.tb_BGM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tb_SE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tb_Voice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tb_Anime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tb_BGM
        '
        Me.tb_BGM.Location = New System.Drawing.Point(82, 9)
        Me.tb_BGM.Maximum = 100
        Me.tb_BGM.Name = "tb_BGM"
        Me.tb_BGM.Size = New System.Drawing.Size(215, 45)
        Me.tb_BGM.TabIndex = 0
        '
        'lblBGM
        '
        Me.lblBGM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBGM.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBGM.Location = New System.Drawing.Point(-2, 9)
        Me.lblBGM.Name = "lblBGM"
        Me.lblBGM.Size = New System.Drawing.Size(78, 48)
        Me.lblBGM.TabIndex = 1
        Me.lblBGM.Text = "BGM"
        Me.lblBGM.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tb_SE
        '
        Me.tb_SE.Location = New System.Drawing.Point(82, 60)
        Me.tb_SE.Maximum = 100
        Me.tb_SE.Name = "tb_SE"
        Me.tb_SE.Size = New System.Drawing.Size(215, 45)
        Me.tb_SE.TabIndex = 2
        '
        'lblSE
        '
        Me.lblSE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSE.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSE.Location = New System.Drawing.Point(-2, 60)
        Me.lblSE.Name = "lblSE"
        Me.lblSE.Size = New System.Drawing.Size(78, 48)
        Me.lblSE.TabIndex = 3
        Me.lblSE.Text = "SE"
        Me.lblSE.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tb_Voice
        '
        Me.tb_Voice.Location = New System.Drawing.Point(82, 111)
        Me.tb_Voice.Maximum = 100
        Me.tb_Voice.Name = "tb_Voice"
        Me.tb_Voice.Size = New System.Drawing.Size(215, 45)
        Me.tb_Voice.TabIndex = 4
        '
        'lblVoice
        '
        Me.lblVoice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVoice.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblVoice.Location = New System.Drawing.Point(-2, 111)
        Me.lblVoice.Name = "lblVoice"
        Me.lblVoice.Size = New System.Drawing.Size(78, 48)
        Me.lblVoice.TabIndex = 5
        Me.lblVoice.Text = "Voice"
        Me.lblVoice.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAnime
        '
        Me.lblAnime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAnime.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAnime.Location = New System.Drawing.Point(-2, 162)
        Me.lblAnime.Name = "lblAnime"
        Me.lblAnime.Size = New System.Drawing.Size(78, 48)
        Me.lblAnime.TabIndex = 7
        Me.lblAnime.Text = "アニメ"
        Me.lblAnime.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tb_Anime
        '
        Me.tb_Anime.Location = New System.Drawing.Point(82, 162)
        Me.tb_Anime.Maximum = 100
        Me.tb_Anime.Name = "tb_Anime"
        Me.tb_Anime.Size = New System.Drawing.Size(215, 45)
        Me.tb_Anime.TabIndex = 6
        '
        'frmVolume
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(313, 232)
        Me.Controls.Add(Me.lblAnime)
        Me.Controls.Add(Me.tb_Anime)
        Me.Controls.Add(Me.lblVoice)
        Me.Controls.Add(Me.tb_Voice)
        Me.Controls.Add(Me.lblSE)
        Me.Controls.Add(Me.tb_SE)
        Me.Controls.Add(Me.lblBGM)
        Me.Controls.Add(Me.tb_BGM)
        Me.MaximizeBox = False
        Me.Name = "frmVolume"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmVolume"
        CType(Me.tb_BGM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tb_SE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tb_Voice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tb_Anime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tb_BGM As System.Windows.Forms.TrackBar
    Friend WithEvents lblBGM As System.Windows.Forms.Label
    Friend WithEvents tb_SE As System.Windows.Forms.TrackBar
    Friend WithEvents lblSE As System.Windows.Forms.Label
    Friend WithEvents tb_Voice As System.Windows.Forms.TrackBar
    Friend WithEvents lblVoice As System.Windows.Forms.Label
    Friend WithEvents lblAnime As System.Windows.Forms.Label
    Friend WithEvents tb_Anime As System.Windows.Forms.TrackBar
End Class
