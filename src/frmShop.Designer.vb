<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShop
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
        Me.btnBuy = New System.Windows.Forms.Button()
        Me.lblNote = New System.Windows.Forms.Label()
        Me.lblImg = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lv_ItemList = New System.Windows.Forms.ListView()
        Me.lv_Status = New System.Windows.Forms.ListView()
        Me.lblMoney = New System.Windows.Forms.Label()
        Me.btnSell = New System.Windows.Forms.Button()
        Me.lblPrice = New System.Windows.Forms.Label()
        Me.lblItemID = New System.Windows.Forms.Label()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.lblM = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.lblEquAmount = New System.Windows.Forms.Label()
        Me.lblAttribution = New System.Windows.Forms.Label()
        Me.lblArm = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnBuy
        '
        Me.btnBuy.Location = New System.Drawing.Point(406, 571)
        Me.btnBuy.Name = "btnBuy"
        Me.btnBuy.Size = New System.Drawing.Size(278, 41)
        Me.btnBuy.TabIndex = 43
        Me.btnBuy.Text = "btnBuy"
        Me.btnBuy.UseVisualStyleBackColor = True
        '
        'lblNote
        '
        Me.lblNote.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNote.Location = New System.Drawing.Point(691, 97)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(305, 255)
        Me.lblNote.TabIndex = 34
        Me.lblNote.Text = "lblNote"
        '
        'lblImg
        '
        Me.lblImg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblImg.Location = New System.Drawing.Point(407, 97)
        Me.lblImg.Name = "lblImg"
        Me.lblImg.Size = New System.Drawing.Size(277, 255)
        Me.lblImg.TabIndex = 33
        Me.lblImg.Text = "lblImg"
        '
        'lblName
        '
        Me.lblName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblName.Location = New System.Drawing.Point(407, 56)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(479, 32)
        Me.lblName.TabIndex = 31
        Me.lblName.Text = "lblName"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lv_ItemList
        '
        Me.lv_ItemList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lv_ItemList.Location = New System.Drawing.Point(12, 55)
        Me.lv_ItemList.Name = "lv_ItemList"
        Me.lv_ItemList.Size = New System.Drawing.Size(387, 557)
        Me.lv_ItemList.TabIndex = 30
        Me.lv_ItemList.UseCompatibleStateImageBehavior = False
        '
        'lv_Status
        '
        Me.lv_Status.Location = New System.Drawing.Point(12, 618)
        Me.lv_Status.Name = "lv_Status"
        Me.lv_Status.Size = New System.Drawing.Size(984, 233)
        Me.lv_Status.TabIndex = 49
        Me.lv_Status.UseCompatibleStateImageBehavior = False
        '
        'lblMoney
        '
        Me.lblMoney.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMoney.Location = New System.Drawing.Point(194, 9)
        Me.lblMoney.Name = "lblMoney"
        Me.lblMoney.Size = New System.Drawing.Size(205, 31)
        Me.lblMoney.TabIndex = 45
        Me.lblMoney.Text = "lblMoney"
        '
        'btnSell
        '
        Me.btnSell.Location = New System.Drawing.Point(717, 570)
        Me.btnSell.Name = "btnSell"
        Me.btnSell.Size = New System.Drawing.Size(278, 41)
        Me.btnSell.TabIndex = 50
        Me.btnSell.Text = "btnSell"
        Me.btnSell.UseVisualStyleBackColor = True
        '
        'lblPrice
        '
        Me.lblPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPrice.Location = New System.Drawing.Point(880, 56)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(116, 32)
        Me.lblPrice.TabIndex = 51
        Me.lblPrice.Text = "lblPrice"
        '
        'lblItemID
        '
        Me.lblItemID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblItemID.Location = New System.Drawing.Point(792, 56)
        Me.lblItemID.Name = "lblItemID"
        Me.lblItemID.Size = New System.Drawing.Size(82, 32)
        Me.lblItemID.TabIndex = 52
        Me.lblItemID.Text = "lblItemID"
        '
        'lblAmount
        '
        Me.lblAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAmount.Location = New System.Drawing.Point(407, 541)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(277, 27)
        Me.lblAmount.TabIndex = 53
        Me.lblAmount.Text = "lblAmount"
        '
        'lblM
        '
        Me.lblM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblM.Location = New System.Drawing.Point(12, 9)
        Me.lblM.Name = "lblM"
        Me.lblM.Size = New System.Drawing.Size(183, 31)
        Me.lblM.TabIndex = 55
        Me.lblM.Text = "lblM"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(884, 12)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 35)
        Me.btnClose.TabIndex = 56
        Me.btnClose.Text = "btnClose"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'lblEquAmount
        '
        Me.lblEquAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEquAmount.Location = New System.Drawing.Point(407, 505)
        Me.lblEquAmount.Name = "lblEquAmount"
        Me.lblEquAmount.Size = New System.Drawing.Size(276, 27)
        Me.lblEquAmount.TabIndex = 74
        Me.lblEquAmount.Text = "lblEquAmount"
        '
        'lblAttribution
        '
        Me.lblAttribution.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAttribution.Location = New System.Drawing.Point(691, 362)
        Me.lblAttribution.Name = "lblAttribution"
        Me.lblAttribution.Size = New System.Drawing.Size(305, 119)
        Me.lblAttribution.TabIndex = 84
        Me.lblAttribution.Text = "lblAttribution"
        '
        'lblArm
        '
        Me.lblArm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblArm.Location = New System.Drawing.Point(407, 362)
        Me.lblArm.Name = "lblArm"
        Me.lblArm.Size = New System.Drawing.Size(276, 119)
        Me.lblArm.TabIndex = 93
        Me.lblArm.Text = "lblArm"
        '
        'frmShop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1008, 863)
        Me.Controls.Add(Me.lblArm)
        Me.Controls.Add(Me.lblAttribution)
        Me.Controls.Add(Me.lblEquAmount)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lblM)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.lblItemID)
        Me.Controls.Add(Me.lblPrice)
        Me.Controls.Add(Me.btnSell)
        Me.Controls.Add(Me.lblMoney)
        Me.Controls.Add(Me.btnBuy)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.lblImg)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lv_ItemList)
        Me.Controls.Add(Me.lv_Status)
        Me.Name = "frmShop"
        Me.Text = "frmShop"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnBuy As System.Windows.Forms.Button
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents lblImg As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lv_ItemList As System.Windows.Forms.ListView
    Friend WithEvents lv_Status As System.Windows.Forms.ListView
    Friend WithEvents lblMoney As System.Windows.Forms.Label
    Friend WithEvents btnSell As System.Windows.Forms.Button
    Friend WithEvents lblPrice As System.Windows.Forms.Label
    Friend WithEvents lblItemID As System.Windows.Forms.Label
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents lblM As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblEquAmount As System.Windows.Forms.Label
    Friend WithEvents lblAttribution As System.Windows.Forms.Label
    Friend WithEvents lblArm As System.Windows.Forms.Label
End Class
