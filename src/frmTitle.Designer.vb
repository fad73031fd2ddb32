<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTitle
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナーで生成されたコード "

    Public Sub New()
        MyBase.New()
        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
    'Form は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        Try
            If Disposing Then
                If Not components Is Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(Disposing)
        End Try
    End Sub
    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnShutDown = New System.Windows.Forms.Button()
        Me.btnLoad = New System.Windows.Forms.Button()
        Me.btnNewGame = New System.Windows.Forms.Button()
        Me.lblVolume = New System.Windows.Forms.Label()
        Me.btnCreator = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnShutDown
        '
        Me.btnShutDown.Location = New System.Drawing.Point(33, 779)
        Me.btnShutDown.Name = "btnShutDown"
        Me.btnShutDown.Size = New System.Drawing.Size(107, 25)
        Me.btnShutDown.TabIndex = 14
        Me.btnShutDown.Text = "btnShutDown"
        Me.btnShutDown.UseVisualStyleBackColor = True
        '
        'btnLoad
        '
        Me.btnLoad.Location = New System.Drawing.Point(33, 711)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(107, 25)
        Me.btnLoad.TabIndex = 13
        Me.btnLoad.Text = "btnLoad"
        Me.btnLoad.UseVisualStyleBackColor = True
        '
        'btnNewGame
        '
        Me.btnNewGame.Location = New System.Drawing.Point(33, 643)
        Me.btnNewGame.Name = "btnNewGame"
        Me.btnNewGame.Size = New System.Drawing.Size(107, 25)
        Me.btnNewGame.TabIndex = 12
        Me.btnNewGame.Text = "btnNewGame"
        Me.btnNewGame.UseVisualStyleBackColor = True
        '
        'lblVolume
        '
        Me.lblVolume.BackColor = System.Drawing.Color.Transparent
        Me.lblVolume.Location = New System.Drawing.Point(926, 9)
        Me.lblVolume.Name = "lblVolume"
        Me.lblVolume.Size = New System.Drawing.Size(70, 47)
        Me.lblVolume.TabIndex = 15
        Me.lblVolume.Text = "lblVolume"
        '
        'btnCreator
        '
        Me.btnCreator.Location = New System.Drawing.Point(758, 792)
        Me.btnCreator.Name = "btnCreator"
        Me.btnCreator.Size = New System.Drawing.Size(229, 45)
        Me.btnCreator.TabIndex = 16
        Me.btnCreator.Text = "ゲーム作成画面起動"
        Me.btnCreator.UseVisualStyleBackColor = True
        '
        'frmTitle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1008, 863)
        Me.Controls.Add(Me.btnCreator)
        Me.Controls.Add(Me.lblVolume)
        Me.Controls.Add(Me.btnShutDown)
        Me.Controls.Add(Me.btnLoad)
        Me.Controls.Add(Me.btnNewGame)
        Me.Name = "frmTitle"
        Me.Text = "frmTitle"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnShutDown As System.Windows.Forms.Button
    Friend WithEvents btnLoad As System.Windows.Forms.Button
    Friend WithEvents btnNewGame As System.Windows.Forms.Button
    Friend WithEvents lblVolume As System.Windows.Forms.Label
    Friend WithEvents btnCreator As System.Windows.Forms.Button
#End Region
End Class
