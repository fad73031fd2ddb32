<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSaveLoad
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
        Me.components = New System.ComponentModel.Container()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.lv_SavedSystemStatusList = New System.Windows.Forms.ListView()
        Me.btnLoad = New System.Windows.Forms.Button()
        Me.btnLoadFileAuto = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(27, 438)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(115, 46)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "btnSave"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'lv_SavedSystemStatusList
        '
        Me.lv_SavedSystemStatusList.Location = New System.Drawing.Point(26, 25)
        Me.lv_SavedSystemStatusList.Name = "lv_SavedSystemStatusList"
        Me.lv_SavedSystemStatusList.Size = New System.Drawing.Size(950, 394)
        Me.lv_SavedSystemStatusList.TabIndex = 1
        Me.lv_SavedSystemStatusList.UseCompatibleStateImageBehavior = False
        '
        'btnLoad
        '
        Me.btnLoad.Location = New System.Drawing.Point(181, 438)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(117, 46)
        Me.btnLoad.TabIndex = 2
        Me.btnLoad.Text = "btnLoad"
        Me.btnLoad.UseVisualStyleBackColor = True
        '
        'btnLoadFileAuto
        '
        Me.btnLoadFileAuto.Location = New System.Drawing.Point(328, 438)
        Me.btnLoadFileAuto.Name = "btnLoadFileAuto"
        Me.btnLoadFileAuto.Size = New System.Drawing.Size(475, 46)
        Me.btnLoadFileAuto.TabIndex = 3
        Me.btnLoadFileAuto.Text = "btnLoadFileAuto"
        Me.btnLoadFileAuto.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(839, 439)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(137, 45)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "btnClose"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 200
        '
        'frmSaveLoad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1008, 514)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnLoadFileAuto)
        Me.Controls.Add(Me.btnLoad)
        Me.Controls.Add(Me.lv_SavedSystemStatusList)
        Me.Controls.Add(Me.btnSave)
        Me.Name = "frmSaveLoad"
        Me.Text = "frmSaveLoad"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents lv_SavedSystemStatusList As System.Windows.Forms.ListView
    Friend WithEvents btnLoad As System.Windows.Forms.Button
    Friend WithEvents btnLoadFileAuto As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
