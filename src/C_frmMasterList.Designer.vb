<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class C_frmMasterList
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lv_List = New System.Windows.Forms.ListView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lv_List
        '
        Me.lv_List.Location = New System.Drawing.Point(1, -1)
        Me.lv_List.Name = "lv_List"
        Me.lv_List.Size = New System.Drawing.Size(284, 491)
        Me.lv_List.TabIndex = 0
        Me.lv_List.UseCompatibleStateImageBehavior = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(27, 514)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(231, 34)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "選択"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'C_frmMasterList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(286, 568)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lv_List)
        Me.Name = "C_frmMasterList"
        Me.Text = "C_frmMasterList"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lv_List As System.Windows.Forms.ListView
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
