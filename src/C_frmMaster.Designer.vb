<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class C_frmMaster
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
        Me.lblJob = New System.Windows.Forms.Label()
        Me.lblEqu = New System.Windows.Forms.Label()
        Me.lv_Job = New System.Windows.Forms.ListView()
        Me.txtJobData = New System.Windows.Forms.TextBox()
        Me.btnJobAdd = New System.Windows.Forms.Button()
        Me.txtJobID = New System.Windows.Forms.TextBox()
        Me.btnJobDel = New System.Windows.Forms.Button()
        Me.lv_Equ = New System.Windows.Forms.ListView()
        Me.txtEquID = New System.Windows.Forms.TextBox()
        Me.btnEquAdd = New System.Windows.Forms.Button()
        Me.txtEquData = New System.Windows.Forms.TextBox()
        Me.btnSexDel = New System.Windows.Forms.Button()
        Me.txtSexID = New System.Windows.Forms.TextBox()
        Me.btnSexAdd = New System.Windows.Forms.Button()
        Me.txtSexData = New System.Windows.Forms.TextBox()
        Me.lv_Sex = New System.Windows.Forms.ListView()
        Me.lblSex = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblJob
        '
        Me.lblJob.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJob.Location = New System.Drawing.Point(12, 9)
        Me.lblJob.Name = "lblJob"
        Me.lblJob.Size = New System.Drawing.Size(86, 18)
        Me.lblJob.TabIndex = 0
        Me.lblJob.Text = "Jobマスタ"
        '
        'lblEqu
        '
        Me.lblEqu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEqu.Location = New System.Drawing.Point(12, 363)
        Me.lblEqu.Name = "lblEqu"
        Me.lblEqu.Size = New System.Drawing.Size(86, 18)
        Me.lblEqu.TabIndex = 1
        Me.lblEqu.Text = "装備箇所マスタ"
        '
        'lv_Job
        '
        Me.lv_Job.Location = New System.Drawing.Point(12, 30)
        Me.lv_Job.Name = "lv_Job"
        Me.lv_Job.Size = New System.Drawing.Size(247, 236)
        Me.lv_Job.TabIndex = 5
        Me.lv_Job.UseCompatibleStateImageBehavior = False
        '
        'txtJobData
        '
        Me.txtJobData.Location = New System.Drawing.Point(55, 272)
        Me.txtJobData.Name = "txtJobData"
        Me.txtJobData.Size = New System.Drawing.Size(204, 19)
        Me.txtJobData.TabIndex = 6
        '
        'btnJobAdd
        '
        Me.btnJobAdd.Location = New System.Drawing.Point(12, 297)
        Me.btnJobAdd.Name = "btnJobAdd"
        Me.btnJobAdd.Size = New System.Drawing.Size(71, 24)
        Me.btnJobAdd.TabIndex = 7
        Me.btnJobAdd.Text = "更新・登録"
        Me.btnJobAdd.UseVisualStyleBackColor = True
        '
        'txtJobID
        '
        Me.txtJobID.Location = New System.Drawing.Point(12, 272)
        Me.txtJobID.Name = "txtJobID"
        Me.txtJobID.Size = New System.Drawing.Size(34, 19)
        Me.txtJobID.TabIndex = 8
        '
        'btnJobDel
        '
        Me.btnJobDel.Location = New System.Drawing.Point(89, 297)
        Me.btnJobDel.Name = "btnJobDel"
        Me.btnJobDel.Size = New System.Drawing.Size(71, 24)
        Me.btnJobDel.TabIndex = 9
        Me.btnJobDel.Text = "削除"
        Me.btnJobDel.UseVisualStyleBackColor = True
        '
        'lv_Equ
        '
        Me.lv_Equ.Location = New System.Drawing.Point(12, 384)
        Me.lv_Equ.Name = "lv_Equ"
        Me.lv_Equ.Size = New System.Drawing.Size(247, 236)
        Me.lv_Equ.TabIndex = 10
        Me.lv_Equ.UseCompatibleStateImageBehavior = False
        '
        'txtEquID
        '
        Me.txtEquID.Location = New System.Drawing.Point(12, 626)
        Me.txtEquID.Name = "txtEquID"
        Me.txtEquID.ReadOnly = True
        Me.txtEquID.Size = New System.Drawing.Size(34, 19)
        Me.txtEquID.TabIndex = 13
        '
        'btnEquAdd
        '
        Me.btnEquAdd.Location = New System.Drawing.Point(12, 651)
        Me.btnEquAdd.Name = "btnEquAdd"
        Me.btnEquAdd.Size = New System.Drawing.Size(71, 24)
        Me.btnEquAdd.TabIndex = 12
        Me.btnEquAdd.Text = "更新"
        Me.btnEquAdd.UseVisualStyleBackColor = True
        '
        'txtEquData
        '
        Me.txtEquData.Location = New System.Drawing.Point(55, 626)
        Me.txtEquData.Name = "txtEquData"
        Me.txtEquData.Size = New System.Drawing.Size(204, 19)
        Me.txtEquData.TabIndex = 11
        '
        'btnSexDel
        '
        Me.btnSexDel.Location = New System.Drawing.Point(353, 297)
        Me.btnSexDel.Name = "btnSexDel"
        Me.btnSexDel.Size = New System.Drawing.Size(71, 24)
        Me.btnSexDel.TabIndex = 19
        Me.btnSexDel.Text = "削除"
        Me.btnSexDel.UseVisualStyleBackColor = True
        '
        'txtSexID
        '
        Me.txtSexID.Location = New System.Drawing.Point(276, 272)
        Me.txtSexID.Name = "txtSexID"
        Me.txtSexID.Size = New System.Drawing.Size(34, 19)
        Me.txtSexID.TabIndex = 18
        '
        'btnSexAdd
        '
        Me.btnSexAdd.Location = New System.Drawing.Point(276, 297)
        Me.btnSexAdd.Name = "btnSexAdd"
        Me.btnSexAdd.Size = New System.Drawing.Size(71, 24)
        Me.btnSexAdd.TabIndex = 17
        Me.btnSexAdd.Text = "更新・登録"
        Me.btnSexAdd.UseVisualStyleBackColor = True
        '
        'txtSexData
        '
        Me.txtSexData.Location = New System.Drawing.Point(319, 272)
        Me.txtSexData.Name = "txtSexData"
        Me.txtSexData.Size = New System.Drawing.Size(204, 19)
        Me.txtSexData.TabIndex = 16
        '
        'lv_Sex
        '
        Me.lv_Sex.Location = New System.Drawing.Point(276, 30)
        Me.lv_Sex.Name = "lv_Sex"
        Me.lv_Sex.Size = New System.Drawing.Size(247, 236)
        Me.lv_Sex.TabIndex = 15
        Me.lv_Sex.UseCompatibleStateImageBehavior = False
        '
        'lblSex
        '
        Me.lblSex.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSex.Location = New System.Drawing.Point(276, 9)
        Me.lblSex.Name = "lblSex"
        Me.lblSex.Size = New System.Drawing.Size(86, 18)
        Me.lblSex.TabIndex = 14
        Me.lblSex.Text = "性別マスタ"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(906, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 32)
        Me.Button1.TabIndex = 206
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(548, 538)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(360, 12)
        Me.Label1.TabIndex = 207
        Me.Label1.Text = "※他にもマスタがあるのですが、他のマスタのマスタメンテ機能は作ってません。"
        '
        'C_frmMaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1008, 863)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnSexDel)
        Me.Controls.Add(Me.txtSexID)
        Me.Controls.Add(Me.btnSexAdd)
        Me.Controls.Add(Me.txtSexData)
        Me.Controls.Add(Me.lv_Sex)
        Me.Controls.Add(Me.lblSex)
        Me.Controls.Add(Me.txtEquID)
        Me.Controls.Add(Me.btnEquAdd)
        Me.Controls.Add(Me.txtEquData)
        Me.Controls.Add(Me.lv_Equ)
        Me.Controls.Add(Me.btnJobDel)
        Me.Controls.Add(Me.txtJobID)
        Me.Controls.Add(Me.btnJobAdd)
        Me.Controls.Add(Me.txtJobData)
        Me.Controls.Add(Me.lv_Job)
        Me.Controls.Add(Me.lblEqu)
        Me.Controls.Add(Me.lblJob)
        Me.Name = "C_frmMaster"
        Me.Text = "C_frmMaster"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblJob As System.Windows.Forms.Label
    Friend WithEvents lblEqu As System.Windows.Forms.Label
    Friend WithEvents lv_Job As System.Windows.Forms.ListView
    Friend WithEvents txtJobData As System.Windows.Forms.TextBox
    Friend WithEvents btnJobAdd As System.Windows.Forms.Button
    Friend WithEvents txtJobID As System.Windows.Forms.TextBox
    Friend WithEvents btnJobDel As System.Windows.Forms.Button
    Friend WithEvents lv_Equ As System.Windows.Forms.ListView
    Friend WithEvents txtEquID As System.Windows.Forms.TextBox
    Friend WithEvents btnEquAdd As System.Windows.Forms.Button
    Friend WithEvents txtEquData As System.Windows.Forms.TextBox
    Friend WithEvents btnSexDel As System.Windows.Forms.Button
    Friend WithEvents txtSexID As System.Windows.Forms.TextBox
    Friend WithEvents btnSexAdd As System.Windows.Forms.Button
    Friend WithEvents txtSexData As System.Windows.Forms.TextBox
    Friend WithEvents lv_Sex As System.Windows.Forms.ListView
    Friend WithEvents lblSex As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
