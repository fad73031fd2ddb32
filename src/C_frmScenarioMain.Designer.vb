<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class C_frmScenarioMain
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblScenario = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.nudEpisode = New System.Windows.Forms.NumericUpDown
        Me.lv_List = New System.Windows.Forms.ListView
        Me.btnEdit = New System.Windows.Forms.Button
        CType(Me.nudEpisode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 20)
        Me.Label1.Text = "シナリオ"
        '
        'lblScenario
        '
        Me.lblScenario.Location = New System.Drawing.Point(88, 15)
        Me.lblScenario.Name = "lblScenario"
        Me.lblScenario.Size = New System.Drawing.Size(40, 20)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(140, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 20)
        Me.Label2.Text = "エピソード"
        '
        'nudEpisode
        '
        Me.nudEpisode.Location = New System.Drawing.Point(216, 12)
        Me.nudEpisode.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.nudEpisode.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudEpisode.Name = "nudEpisode"
        Me.nudEpisode.Size = New System.Drawing.Size(80, 20)
        Me.nudEpisode.TabIndex = 0
        Me.nudEpisode.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lv_List
        '
        Me.lv_List.Location = New System.Drawing.Point(12, 45)
        Me.lv_List.Name = "lv_List"
        Me.lv_List.Size = New System.Drawing.Size(440, 250)
        Me.lv_List.TabIndex = 1
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(352, 305)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(100, 30)
        Me.btnEdit.TabIndex = 2
        Me.btnEdit.Text = "編集"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'C_frmScenarioMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(464, 345)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblScenario)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.nudEpisode)
        Me.Controls.Add(Me.lv_List)
        Me.Controls.Add(Me.btnEdit)
        Me.Name = "C_frmScenarioMain"
        Me.Text = "C_frmScenarioMain"
        CType(Me.nudEpisode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblScenario As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents nudEpisode As System.Windows.Forms.NumericUpDown
    Friend WithEvents lv_List As System.Windows.Forms.ListView
    Friend WithEvents btnEdit As System.Windows.Forms.Button
End Class
