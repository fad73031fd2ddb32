<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEquipment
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
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.lblItemID = New System.Windows.Forms.Label()
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.btnChange = New System.Windows.Forms.Button()
        Me.lblNote = New System.Windows.Forms.Label()
        Me.lblImg = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lv_ItemList = New System.Windows.Forms.ListView()
        Me.lv_Status = New System.Windows.Forms.ListView()
        Me.lblNameEquipped = New System.Windows.Forms.Label()
        Me.lblNE = New System.Windows.Forms.Label()
        Me.lblEquippedItemID = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.lblEquAmount = New System.Windows.Forms.Label()
        Me.lblAttribution = New System.Windows.Forms.Label()
        Me.lblArm = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblAmount
        '
        Me.lblAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAmount.Location = New System.Drawing.Point(400, 673)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(277, 27)
        Me.lblAmount.TabIndex = 66
        Me.lblAmount.Text = "lblAmount"
        '
        'lblItemID
        '
        Me.lblItemID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblItemID.Location = New System.Drawing.Point(912, 92)
        Me.lblItemID.Name = "lblItemID"
        Me.lblItemID.Size = New System.Drawing.Size(84, 32)
        Me.lblItemID.TabIndex = 65
        Me.lblItemID.Text = "lblItemID"
        '
        'btnRemove
        '
        Me.btnRemove.Location = New System.Drawing.Point(266, 9)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(129, 32)
        Me.btnRemove.TabIndex = 63
        Me.btnRemove.Text = "btnRemove"
        Me.btnRemove.UseVisualStyleBackColor = True
        '
        'btnChange
        '
        Me.btnChange.Location = New System.Drawing.Point(400, 703)
        Me.btnChange.Name = "btnChange"
        Me.btnChange.Size = New System.Drawing.Size(278, 41)
        Me.btnChange.TabIndex = 60
        Me.btnChange.Text = "btnChange"
        Me.btnChange.UseVisualStyleBackColor = True
        '
        'lblNote
        '
        Me.lblNote.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNote.Location = New System.Drawing.Point(683, 135)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(313, 255)
        Me.lblNote.TabIndex = 59
        Me.lblNote.Text = "lblNote"
        '
        'lblImg
        '
        Me.lblImg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblImg.Location = New System.Drawing.Point(400, 135)
        Me.lblImg.Name = "lblImg"
        Me.lblImg.Size = New System.Drawing.Size(277, 255)
        Me.lblImg.TabIndex = 58
        Me.lblImg.Text = "lblImg"
        '
        'lblName
        '
        Me.lblName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblName.Location = New System.Drawing.Point(400, 92)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(596, 32)
        Me.lblName.TabIndex = 57
        Me.lblName.Text = "lblName"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lv_ItemList
        '
        Me.lv_ItemList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lv_ItemList.Location = New System.Drawing.Point(8, 92)
        Me.lv_ItemList.Name = "lv_ItemList"
        Me.lv_ItemList.Size = New System.Drawing.Size(386, 652)
        Me.lv_ItemList.TabIndex = 56
        Me.lv_ItemList.UseCompatibleStateImageBehavior = False
        '
        'lv_Status
        '
        Me.lv_Status.Location = New System.Drawing.Point(8, 765)
        Me.lv_Status.Name = "lv_Status"
        Me.lv_Status.Size = New System.Drawing.Size(988, 86)
        Me.lv_Status.TabIndex = 62
        Me.lv_Status.UseCompatibleStateImageBehavior = False
        '
        'lblNameEquipped
        '
        Me.lblNameEquipped.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNameEquipped.Location = New System.Drawing.Point(8, 41)
        Me.lblNameEquipped.Name = "lblNameEquipped"
        Me.lblNameEquipped.Size = New System.Drawing.Size(387, 32)
        Me.lblNameEquipped.TabIndex = 68
        Me.lblNameEquipped.Text = "lblNameEquipped"
        Me.lblNameEquipped.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNE
        '
        Me.lblNE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNE.Location = New System.Drawing.Point(8, 9)
        Me.lblNE.Name = "lblNE"
        Me.lblNE.Size = New System.Drawing.Size(387, 32)
        Me.lblNE.TabIndex = 69
        Me.lblNE.Text = "lblNE"
        Me.lblNE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEquippedItemID
        '
        Me.lblEquippedItemID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEquippedItemID.Location = New System.Drawing.Point(179, 9)
        Me.lblEquippedItemID.Name = "lblEquippedItemID"
        Me.lblEquippedItemID.Size = New System.Drawing.Size(81, 32)
        Me.lblEquippedItemID.TabIndex = 70
        Me.lblEquippedItemID.Text = "lblEquippedItemID"
        Me.lblEquippedItemID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(884, 12)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 35)
        Me.btnClose.TabIndex = 71
        Me.btnClose.Text = "btnClose"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'lblEquAmount
        '
        Me.lblEquAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEquAmount.Location = New System.Drawing.Point(400, 637)
        Me.lblEquAmount.Name = "lblEquAmount"
        Me.lblEquAmount.Size = New System.Drawing.Size(277, 27)
        Me.lblEquAmount.TabIndex = 72
        Me.lblEquAmount.Text = "lblEquAmount"
        '
        'lblAttribution
        '
        Me.lblAttribution.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAttribution.Location = New System.Drawing.Point(683, 401)
        Me.lblAttribution.Name = "lblAttribution"
        Me.lblAttribution.Size = New System.Drawing.Size(312, 122)
        Me.lblAttribution.TabIndex = 76
        Me.lblAttribution.Text = "lblAttribution"
        '
        'lblArm
        '
        Me.lblArm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblArm.Location = New System.Drawing.Point(400, 401)
        Me.lblArm.Name = "lblArm"
        Me.lblArm.Size = New System.Drawing.Size(278, 122)
        Me.lblArm.TabIndex = 84
        Me.lblArm.Text = "lblArm"
        '
        'frmEquipment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1008, 863)
        Me.Controls.Add(Me.lblArm)
        Me.Controls.Add(Me.lblAttribution)
        Me.Controls.Add(Me.lblEquAmount)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lblEquippedItemID)
        Me.Controls.Add(Me.lblNameEquipped)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.lblItemID)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.btnChange)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.lblImg)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lv_ItemList)
        Me.Controls.Add(Me.lv_Status)
        Me.Controls.Add(Me.lblNE)
        Me.Name = "frmEquipment"
        Me.Text = "frmEquipment"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents lblItemID As System.Windows.Forms.Label
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents btnChange As System.Windows.Forms.Button
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents lblImg As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lv_ItemList As System.Windows.Forms.ListView
    Friend WithEvents lv_Status As System.Windows.Forms.ListView
    Friend WithEvents lblNameEquipped As System.Windows.Forms.Label
    Friend WithEvents lblNE As System.Windows.Forms.Label
    Friend WithEvents lblEquippedItemID As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblEquAmount As System.Windows.Forms.Label
    Friend WithEvents lblAttribution As System.Windows.Forms.Label
    Friend WithEvents lblArm As System.Windows.Forms.Label
End Class
