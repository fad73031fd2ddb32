<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUnit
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
        Me.lv_UnitList = New System.Windows.Forms.ListView()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lblPosition = New System.Windows.Forms.Label()
        Me.lblImg = New System.Windows.Forms.Label()
        Me.lblNote = New System.Windows.Forms.Label()
        Me.lblSex = New System.Windows.Forms.Label()
        Me.lblJob = New System.Windows.Forms.Label()
        Me.lblLV = New System.Windows.Forms.Label()
        Me.lblUnitType = New System.Windows.Forms.Label()
        Me.lblStatus2 = New System.Windows.Forms.Label()
        Me.lblMovingRange = New System.Windows.Forms.Label()
        Me.lblRound = New System.Windows.Forms.Label()
        Me.lblSumUnit = New System.Windows.Forms.Label()
        Me.btnMatterAttack = New System.Windows.Forms.Button()
        Me.btnMagicAttack = New System.Windows.Forms.Button()
        Me.btnMagicRecovery = New System.Windows.Forms.Button()
        Me.lv_Magic = New System.Windows.Forms.ListView()
        Me.btnEquipmentRight = New System.Windows.Forms.Button()
        Me.btnEquipmentLeft = New System.Windows.Forms.Button()
        Me.btnEquipmentHead = New System.Windows.Forms.Button()
        Me.btnEquipmentBody = New System.Windows.Forms.Button()
        Me.btnEquipmentFoot = New System.Windows.Forms.Button()
        Me.btnEquipmentAccessories = New System.Windows.Forms.Button()
        Me.lblEquipmentRight = New System.Windows.Forms.Label()
        Me.lblEquipmentLeft = New System.Windows.Forms.Label()
        Me.lblEquipmentHead = New System.Windows.Forms.Label()
        Me.lblEquipmentBody = New System.Windows.Forms.Label()
        Me.lblEquipmentFoot = New System.Windows.Forms.Label()
        Me.lblEquipmentAccessories = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.lblUnitID = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lv_UnitList
        '
        Me.lv_UnitList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lv_UnitList.HoverSelection = True
        Me.lv_UnitList.Location = New System.Drawing.Point(12, 12)
        Me.lv_UnitList.Name = "lv_UnitList"
        Me.lv_UnitList.Size = New System.Drawing.Size(387, 535)
        Me.lv_UnitList.TabIndex = 7
        Me.lv_UnitList.UseCompatibleStateImageBehavior = False
        '
        'lblName
        '
        Me.lblName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblName.Location = New System.Drawing.Point(405, 14)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(406, 32)
        Me.lblName.TabIndex = 9
        Me.lblName.Text = "lblName"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPosition
        '
        Me.lblPosition.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPosition.Location = New System.Drawing.Point(405, 50)
        Me.lblPosition.Name = "lblPosition"
        Me.lblPosition.Size = New System.Drawing.Size(591, 27)
        Me.lblPosition.TabIndex = 10
        Me.lblPosition.Text = "lblPosition"
        '
        'lblImg
        '
        Me.lblImg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblImg.Location = New System.Drawing.Point(405, 86)
        Me.lblImg.Name = "lblImg"
        Me.lblImg.Size = New System.Drawing.Size(277, 255)
        Me.lblImg.TabIndex = 11
        Me.lblImg.Text = "lblImg"
        '
        'lblNote
        '
        Me.lblNote.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNote.Location = New System.Drawing.Point(689, 86)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(307, 255)
        Me.lblNote.TabIndex = 12
        Me.lblNote.Text = "lblNote"
        '
        'lblSex
        '
        Me.lblSex.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSex.Location = New System.Drawing.Point(405, 385)
        Me.lblSex.Name = "lblSex"
        Me.lblSex.Size = New System.Drawing.Size(278, 27)
        Me.lblSex.TabIndex = 13
        Me.lblSex.Text = "lblSex"
        '
        'lblJob
        '
        Me.lblJob.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJob.Location = New System.Drawing.Point(689, 352)
        Me.lblJob.Name = "lblJob"
        Me.lblJob.Size = New System.Drawing.Size(307, 27)
        Me.lblJob.TabIndex = 14
        Me.lblJob.Text = "lblJob"
        '
        'lblLV
        '
        Me.lblLV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLV.Location = New System.Drawing.Point(805, 14)
        Me.lblLV.Name = "lblLV"
        Me.lblLV.Size = New System.Drawing.Size(73, 32)
        Me.lblLV.TabIndex = 16
        Me.lblLV.Text = "lblLV"
        '
        'lblUnitType
        '
        Me.lblUnitType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnitType.Location = New System.Drawing.Point(405, 418)
        Me.lblUnitType.Name = "lblUnitType"
        Me.lblUnitType.Size = New System.Drawing.Size(278, 27)
        Me.lblUnitType.TabIndex = 19
        Me.lblUnitType.Text = "lblUnitType"
        '
        'lblStatus2
        '
        Me.lblStatus2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStatus2.Location = New System.Drawing.Point(405, 451)
        Me.lblStatus2.Name = "lblStatus2"
        Me.lblStatus2.Size = New System.Drawing.Size(278, 159)
        Me.lblStatus2.TabIndex = 20
        Me.lblStatus2.Text = "lblStatus2"
        '
        'lblMovingRange
        '
        Me.lblMovingRange.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMovingRange.Location = New System.Drawing.Point(689, 385)
        Me.lblMovingRange.Name = "lblMovingRange"
        Me.lblMovingRange.Size = New System.Drawing.Size(307, 27)
        Me.lblMovingRange.TabIndex = 21
        Me.lblMovingRange.Text = "lblMovingRange"
        '
        'lblRound
        '
        Me.lblRound.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRound.Location = New System.Drawing.Point(405, 352)
        Me.lblRound.Name = "lblRound"
        Me.lblRound.Size = New System.Drawing.Size(277, 27)
        Me.lblRound.TabIndex = 24
        Me.lblRound.Text = "lblRound"
        '
        'lblSumUnit
        '
        Me.lblSumUnit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSumUnit.Location = New System.Drawing.Point(12, 552)
        Me.lblSumUnit.Name = "lblSumUnit"
        Me.lblSumUnit.Size = New System.Drawing.Size(387, 58)
        Me.lblSumUnit.TabIndex = 25
        Me.lblSumUnit.Text = "lblSumUnit"
        '
        'btnMatterAttack
        '
        Me.btnMatterAttack.Location = New System.Drawing.Point(12, 619)
        Me.btnMatterAttack.Name = "btnMatterAttack"
        Me.btnMatterAttack.Size = New System.Drawing.Size(129, 41)
        Me.btnMatterAttack.TabIndex = 26
        Me.btnMatterAttack.Text = "btnMatterAttack"
        Me.btnMatterAttack.UseVisualStyleBackColor = True
        '
        'btnMagicAttack
        '
        Me.btnMagicAttack.Location = New System.Drawing.Point(12, 682)
        Me.btnMagicAttack.Name = "btnMagicAttack"
        Me.btnMagicAttack.Size = New System.Drawing.Size(129, 41)
        Me.btnMagicAttack.TabIndex = 27
        Me.btnMagicAttack.Text = "btnMagicAttack"
        Me.btnMagicAttack.UseVisualStyleBackColor = True
        '
        'btnMagicRecovery
        '
        Me.btnMagicRecovery.Location = New System.Drawing.Point(12, 748)
        Me.btnMagicRecovery.Name = "btnMagicRecovery"
        Me.btnMagicRecovery.Size = New System.Drawing.Size(129, 41)
        Me.btnMagicRecovery.TabIndex = 28
        Me.btnMagicRecovery.Text = "btnMagicRecovery"
        Me.btnMagicRecovery.UseVisualStyleBackColor = True
        '
        'lv_Magic
        '
        Me.lv_Magic.Location = New System.Drawing.Point(147, 619)
        Me.lv_Magic.Name = "lv_Magic"
        Me.lv_Magic.Size = New System.Drawing.Size(849, 232)
        Me.lv_Magic.TabIndex = 29
        Me.lv_Magic.UseCompatibleStateImageBehavior = False
        '
        'btnEquipmentRight
        '
        Me.btnEquipmentRight.Location = New System.Drawing.Point(924, 418)
        Me.btnEquipmentRight.Name = "btnEquipmentRight"
        Me.btnEquipmentRight.Size = New System.Drawing.Size(72, 27)
        Me.btnEquipmentRight.TabIndex = 30
        Me.btnEquipmentRight.Text = "btnEquipmentRight"
        Me.btnEquipmentRight.UseVisualStyleBackColor = True
        '
        'btnEquipmentLeft
        '
        Me.btnEquipmentLeft.Location = New System.Drawing.Point(925, 451)
        Me.btnEquipmentLeft.Name = "btnEquipmentLeft"
        Me.btnEquipmentLeft.Size = New System.Drawing.Size(72, 27)
        Me.btnEquipmentLeft.TabIndex = 31
        Me.btnEquipmentLeft.Text = "btnEquipmentLeft"
        Me.btnEquipmentLeft.UseVisualStyleBackColor = True
        '
        'btnEquipmentHead
        '
        Me.btnEquipmentHead.Location = New System.Drawing.Point(924, 484)
        Me.btnEquipmentHead.Name = "btnEquipmentHead"
        Me.btnEquipmentHead.Size = New System.Drawing.Size(72, 27)
        Me.btnEquipmentHead.TabIndex = 32
        Me.btnEquipmentHead.Text = "btnEquipmentHead"
        Me.btnEquipmentHead.UseVisualStyleBackColor = True
        '
        'btnEquipmentBody
        '
        Me.btnEquipmentBody.Location = New System.Drawing.Point(925, 517)
        Me.btnEquipmentBody.Name = "btnEquipmentBody"
        Me.btnEquipmentBody.Size = New System.Drawing.Size(72, 27)
        Me.btnEquipmentBody.TabIndex = 33
        Me.btnEquipmentBody.Text = "btnEquipmentBody"
        Me.btnEquipmentBody.UseVisualStyleBackColor = True
        '
        'btnEquipmentFoot
        '
        Me.btnEquipmentFoot.Location = New System.Drawing.Point(925, 550)
        Me.btnEquipmentFoot.Name = "btnEquipmentFoot"
        Me.btnEquipmentFoot.Size = New System.Drawing.Size(72, 27)
        Me.btnEquipmentFoot.TabIndex = 34
        Me.btnEquipmentFoot.Text = "btnEquipmentFoot"
        Me.btnEquipmentFoot.UseVisualStyleBackColor = True
        '
        'btnEquipmentAccessories
        '
        Me.btnEquipmentAccessories.Location = New System.Drawing.Point(924, 583)
        Me.btnEquipmentAccessories.Name = "btnEquipmentAccessories"
        Me.btnEquipmentAccessories.Size = New System.Drawing.Size(72, 27)
        Me.btnEquipmentAccessories.TabIndex = 35
        Me.btnEquipmentAccessories.Text = "btnEquipmentAccessories"
        Me.btnEquipmentAccessories.UseVisualStyleBackColor = True
        '
        'lblEquipmentRight
        '
        Me.lblEquipmentRight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEquipmentRight.Location = New System.Drawing.Point(689, 418)
        Me.lblEquipmentRight.Name = "lblEquipmentRight"
        Me.lblEquipmentRight.Size = New System.Drawing.Size(229, 27)
        Me.lblEquipmentRight.TabIndex = 36
        Me.lblEquipmentRight.Text = "lblEquipmentRight"
        '
        'lblEquipmentLeft
        '
        Me.lblEquipmentLeft.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEquipmentLeft.Location = New System.Drawing.Point(689, 451)
        Me.lblEquipmentLeft.Name = "lblEquipmentLeft"
        Me.lblEquipmentLeft.Size = New System.Drawing.Size(229, 27)
        Me.lblEquipmentLeft.TabIndex = 37
        Me.lblEquipmentLeft.Text = "lblEquipmentLeft"
        '
        'lblEquipmentHead
        '
        Me.lblEquipmentHead.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEquipmentHead.Location = New System.Drawing.Point(689, 484)
        Me.lblEquipmentHead.Name = "lblEquipmentHead"
        Me.lblEquipmentHead.Size = New System.Drawing.Size(229, 27)
        Me.lblEquipmentHead.TabIndex = 38
        Me.lblEquipmentHead.Text = "lblEquipmentHead"
        '
        'lblEquipmentBody
        '
        Me.lblEquipmentBody.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEquipmentBody.Location = New System.Drawing.Point(689, 517)
        Me.lblEquipmentBody.Name = "lblEquipmentBody"
        Me.lblEquipmentBody.Size = New System.Drawing.Size(230, 27)
        Me.lblEquipmentBody.TabIndex = 39
        Me.lblEquipmentBody.Text = "lblEquipmentBody"
        '
        'lblEquipmentFoot
        '
        Me.lblEquipmentFoot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEquipmentFoot.Location = New System.Drawing.Point(689, 550)
        Me.lblEquipmentFoot.Name = "lblEquipmentFoot"
        Me.lblEquipmentFoot.Size = New System.Drawing.Size(229, 27)
        Me.lblEquipmentFoot.TabIndex = 40
        Me.lblEquipmentFoot.Text = "lblEquipmentFoot"
        '
        'lblEquipmentAccessories
        '
        Me.lblEquipmentAccessories.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEquipmentAccessories.Location = New System.Drawing.Point(689, 583)
        Me.lblEquipmentAccessories.Name = "lblEquipmentAccessories"
        Me.lblEquipmentAccessories.Size = New System.Drawing.Size(229, 27)
        Me.lblEquipmentAccessories.TabIndex = 41
        Me.lblEquipmentAccessories.Text = "lblEquipmentAccessories"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(884, 13)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 35)
        Me.btnClose.TabIndex = 57
        Me.btnClose.Text = "btnClose"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'lblUnitID
        '
        Me.lblUnitID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnitID.Location = New System.Drawing.Point(730, 14)
        Me.lblUnitID.Name = "lblUnitID"
        Me.lblUnitID.Size = New System.Drawing.Size(71, 32)
        Me.lblUnitID.TabIndex = 58
        Me.lblUnitID.Text = "lblUnitID"
        '
        'frmUnit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1008, 863)
        Me.Controls.Add(Me.btnEquipmentAccessories)
        Me.Controls.Add(Me.btnEquipmentFoot)
        Me.Controls.Add(Me.btnEquipmentBody)
        Me.Controls.Add(Me.btnEquipmentHead)
        Me.Controls.Add(Me.btnEquipmentLeft)
        Me.Controls.Add(Me.btnEquipmentRight)
        Me.Controls.Add(Me.lblUnitID)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lblEquipmentAccessories)
        Me.Controls.Add(Me.lblEquipmentFoot)
        Me.Controls.Add(Me.lblEquipmentBody)
        Me.Controls.Add(Me.lblEquipmentHead)
        Me.Controls.Add(Me.lblEquipmentLeft)
        Me.Controls.Add(Me.lblEquipmentRight)
        Me.Controls.Add(Me.btnMagicRecovery)
        Me.Controls.Add(Me.btnMagicAttack)
        Me.Controls.Add(Me.btnMatterAttack)
        Me.Controls.Add(Me.lblSumUnit)
        Me.Controls.Add(Me.lblRound)
        Me.Controls.Add(Me.lblMovingRange)
        Me.Controls.Add(Me.lblStatus2)
        Me.Controls.Add(Me.lblUnitType)
        Me.Controls.Add(Me.lblLV)
        Me.Controls.Add(Me.lblJob)
        Me.Controls.Add(Me.lblSex)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.lblImg)
        Me.Controls.Add(Me.lblPosition)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lv_UnitList)
        Me.Controls.Add(Me.lv_Magic)
        Me.Name = "frmUnit"
        Me.Text = "frmUnit"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lv_UnitList As System.Windows.Forms.ListView
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblPosition As System.Windows.Forms.Label
    Friend WithEvents lblImg As System.Windows.Forms.Label
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents lblSex As System.Windows.Forms.Label
    Friend WithEvents lblJob As System.Windows.Forms.Label
    Friend WithEvents lblLV As System.Windows.Forms.Label
    Friend WithEvents lblUnitType As System.Windows.Forms.Label
    Friend WithEvents lblStatus2 As System.Windows.Forms.Label
    Friend WithEvents lblMovingRange As System.Windows.Forms.Label
    Friend WithEvents lblRound As System.Windows.Forms.Label
    Friend WithEvents lblSumUnit As System.Windows.Forms.Label
    Friend WithEvents btnMatterAttack As System.Windows.Forms.Button
    Friend WithEvents btnMagicAttack As System.Windows.Forms.Button
    Friend WithEvents btnMagicRecovery As System.Windows.Forms.Button
    Friend WithEvents lv_Magic As System.Windows.Forms.ListView
    Friend WithEvents btnEquipmentRight As System.Windows.Forms.Button
    Friend WithEvents btnEquipmentLeft As System.Windows.Forms.Button
    Friend WithEvents btnEquipmentHead As System.Windows.Forms.Button
    Friend WithEvents btnEquipmentBody As System.Windows.Forms.Button
    Friend WithEvents btnEquipmentFoot As System.Windows.Forms.Button
    Friend WithEvents btnEquipmentAccessories As System.Windows.Forms.Button
    Friend WithEvents lblEquipmentRight As System.Windows.Forms.Label
    Friend WithEvents lblEquipmentLeft As System.Windows.Forms.Label
    Friend WithEvents lblEquipmentHead As System.Windows.Forms.Label
    Friend WithEvents lblEquipmentBody As System.Windows.Forms.Label
    Friend WithEvents lblEquipmentFoot As System.Windows.Forms.Label
    Friend WithEvents lblEquipmentAccessories As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblUnitID As System.Windows.Forms.Label
End Class
