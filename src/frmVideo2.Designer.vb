<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVideo2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVideo2))
        Me.wmpVideo = New AxWMPLib.AxWindowsMediaPlayer()
        Me.lblSkipMovie = New System.Windows.Forms.Label()
        Me.lblVolume = New System.Windows.Forms.Label()
        CType(Me.wmpVideo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'wmpVideo
        '
        Me.wmpVideo.Enabled = True
        Me.wmpVideo.Location = New System.Drawing.Point(0, 0)
        Me.wmpVideo.Name = "wmpVideo"
        Me.wmpVideo.OcxState = CType(resources.GetObject("wmpVideo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.wmpVideo.Size = New System.Drawing.Size(1007, 859)
        Me.wmpVideo.TabIndex = 0
        '
        'lblSkipMovie
        '
        Me.lblSkipMovie.AutoSize = True
        Me.lblSkipMovie.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSkipMovie.Location = New System.Drawing.Point(908, 808)
        Me.lblSkipMovie.Name = "lblSkipMovie"
        Me.lblSkipMovie.Size = New System.Drawing.Size(70, 17)
        Me.lblSkipMovie.TabIndex = 1
        Me.lblSkipMovie.Text = "SkipMovie"
        '
        'lblVolume
        '
        Me.lblVolume.BackColor = System.Drawing.Color.Transparent
        Me.lblVolume.Location = New System.Drawing.Point(926, 9)
        Me.lblVolume.Name = "lblVolume"
        Me.lblVolume.Size = New System.Drawing.Size(70, 47)
        Me.lblVolume.TabIndex = 16
        Me.lblVolume.Text = "lblVolume"
        '
        'frmVideo2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1008, 863)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblVolume)
        Me.Controls.Add(Me.lblSkipMovie)
        Me.Controls.Add(Me.wmpVideo)
        Me.Name = "frmVideo2"
        Me.Text = "frmVideo2"
        CType(Me.wmpVideo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents wmpVideo As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents lblSkipMovie As System.Windows.Forms.Label
    Friend WithEvents lblVolume As System.Windows.Forms.Label
End Class
