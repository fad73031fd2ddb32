' Event handlers for the drama editing form's effect settings, where every chosen value is kept as
' text in labels and text boxes on the form. Picker buttons load the shared C_frmMasterList form
' with a master object and an ID/name label pair, then show it. Clear buttons blank those pairs,
' and the flag buttons write "1" or "0" into a label. Two check boxes, chkGoOther and chkEndGame,
' are kept mutually exclusive and together decide whether PanelGoOther is enabled. Numeric boxes
' go through ChkNum when they lose focus, and the code in lblKbn switches which of three panels
' can be edited.
Partial Public Class C_frmDrama
    Inherits System.Windows.Forms.Form

#Region "アクションイベント"

    Private Sub btnChangeImg_Click(sender As System.Object, e As System.EventArgs) Handles btnChangeImg.Click
        ' Passes the face path constant and the label that holds the chosen image, so the same
        ' subFile routine serves the piece image button with PATH_PIECE.
        subFile(PATH_FACE, lblChangeImg)
    End Sub

    Private Sub btnChangeSex_Click(sender As System.Object, e As System.EventArgs) Handles btnChangeSex.Click
        ' All three parameters must be set before Show, because the picker gets its master and its
        ' target labels only through these properties. Show is modeless, so this handler returns
        ' at once and does not wait for a choice.
        C_frmMasterList.parameterClsMaster = clsMasterSex
        C_frmMasterList.parameterObjID = lblChangeSexID
        C_frmMasterList.parameterObjData = lblChangeSexData
        C_frmMasterList.Show()
    End Sub

    Private Sub btnChangeJob_Click(sender As System.Object, e As System.EventArgs) Handles btnChangeJob.Click
        ' Same picker pattern as the sex button; only the master object and the label pair differ.
        C_frmMasterList.parameterClsMaster = clsMasterJob
        C_frmMasterList.parameterObjID = lblChangeJobID
        C_frmMasterList.parameterObjData = lblChangeJobData
        C_frmMasterList.Show()
    End Sub

    Private Sub btnChangeHealth_Click(sender As System.Object, e As System.EventArgs) Handles btnChangeHealth.Click
        ' The status abnormality master feeds the health labels, so the pair is named Health
        ' rather than after the master.
        C_frmMasterList.parameterClsMaster = clsMasterStatusAbnormality
        C_frmMasterList.parameterObjID = lblChangeHealthID
        C_frmMasterList.parameterObjData = lblChangeHealthData
        C_frmMasterList.Show()
    End Sub

    Private Sub btnChangeUnitType_Click(sender As System.Object, e As System.EventArgs) Handles btnChangeUnitType.Click

        C_frmMasterList.parameterClsMaster = clsMasterUnitType
        C_frmMasterList.parameterObjID = lblChangeUnitTypeID
        C_frmMasterList.parameterObjData = lblChangeUnitTypeData
        C_frmMasterList.Show()
    End Sub

    Private Sub btnChangeImgPiece_Click(sender As System.Object, e As System.EventArgs) Handles btnChangeImgPiece.Click
        subFile(PATH_PIECE, lblChangeImgPiece)
    End Sub

    Private Sub btnImportChangeImg_Click(sender As System.Object, e As System.EventArgs) Handles btnImportChangeImg.Click
        ' Imports into the face folder, passing the menu form's fbd and this form. The piece
        ' import below differs only in the path constant.
        ImportFile(C_frmMenu.fbd, PATH_FACE, Me)
    End Sub

    Private Sub btnImportChangeImgPiece_Click(sender As System.Object, e As System.EventArgs) Handles btnImportChangeImgPiece.Click
        ImportFile(C_frmMenu.fbd, PATH_PIECE, Me)
    End Sub

    Private Sub btnClearChangeUnitID_Click(sender As System.Object, e As System.EventArgs) Handles btnClearChangeUnitID.Click
        ' ID and name are always cleared together, so neither label is left showing a value that
        ' belongs to a different entry.
        lblChangeUnitID.Text = ""
        lblChangeUnitName.Text = ""
    End Sub

    Private Sub btnClearChangeImg_Click(sender As System.Object, e As System.EventArgs) Handles btnClearChangeImg.Click
        ' The image labels hold a single value each, so clearing the image needs only one label.
        lblChangeImg.Text = ""
    End Sub

    Private Sub btnClearChangeSex_Click(sender As System.Object, e As System.EventArgs) Handles btnClearChangeSex.Click
        lblChangeSexID.Text = ""
        lblChangeSexData.Text = ""
    End Sub

    Private Sub btnClearChangeJob_Click(sender As System.Object, e As System.EventArgs) Handles btnClearChangeJob.Click
        lblChangeJobID.Text = ""
        lblChangeJobData.Text = ""
    End Sub

    Private Sub btnClearChangeHealth_Click(sender As System.Object, e As System.EventArgs) Handles btnClearChangeHealth.Click
        lblChangeHealthID.Text = ""
        lblChangeHealthData.Text = ""
    End Sub

    Private Sub btnClearChangeUnitType_Click(sender As System.Object, e As System.EventArgs) Handles btnClearChangeUnitType.Click
        lblChangeUnitTypeID.Text = ""
        lblChangeUnitTypeData.Text = ""
    End Sub

    Private Sub btnClearChangeImgPiece_Click(sender As System.Object, e As System.EventArgs) Handles btnClearChangeImgPiece.Click
        lblChangeImgPiece.Text = ""
    End Sub

    Private Sub btnMatterAttackID_Click(sender As System.Object, e As System.EventArgs) Handles btnMatterAttackID.Click
        ' The attack and recovery pickers follow the same pattern, each with its own master and
        ' its own ID/name pair.
        C_frmMasterList.parameterClsMaster = clsMatterAttackMaster
        C_frmMasterList.parameterObjID = lblMatterAttackID
        C_frmMasterList.parameterObjData = lblMatterAttackName
        C_frmMasterList.Show()
    End Sub

    Private Sub btnMagicAttackID_Click(sender As System.Object, e As System.EventArgs) Handles btnMagicAttackID.Click
        C_frmMasterList.parameterClsMaster = clsMagicAttackMaster
        C_frmMasterList.parameterObjID = lblMagicAttackID
        C_frmMasterList.parameterObjData = lblMagicAttackName
        C_frmMasterList.Show()
    End Sub

    Private Sub btnMagicRecoveryID_Click(sender As System.Object, e As System.EventArgs) Handles btnMagicRecoveryID.Click
        C_frmMasterList.parameterClsMaster = clsMagicRecoveryMaster
        C_frmMasterList.parameterObjID = lblMagicRecoveryID
        C_frmMasterList.parameterObjData = lblMagicRecoveryName
        C_frmMasterList.Show()
    End Sub

    Private Sub btnAddItemC_Click(sender As System.Object, e As System.EventArgs) Handles btnAddItemC.Click
        C_frmMasterList.parameterClsMaster = clsItemConsumableMaster
        C_frmMasterList.parameterObjID = lblAddItemCID
        C_frmMasterList.parameterObjData = lblAddItemCName
        C_frmMasterList.Show()
    End Sub

    Private Sub btnAddItemCAmount_Click(sender As System.Object, e As System.EventArgs) Handles btnAddItemCAmount.Click
        ' Despite its name, this button opens the equipment item master and fills the lblAddItemE
        ' pair, which is the pair btnClearAddItemE resets.
        C_frmMasterList.parameterClsMaster = clsItemEquipmentMaster
        C_frmMasterList.parameterObjID = lblAddItemEID
        C_frmMasterList.parameterObjData = lblAddItemEName
        C_frmMasterList.Show()
    End Sub

    Private Sub btnAddUnit_Click(sender As System.Object, e As System.EventArgs) Handles btnAddUnit.Click
        ' The unit master fills lblAddUnit here. The lblChangeUnitID pair cleared above is not set
        ' by any picker in these handlers.
        C_frmMasterList.parameterClsMaster = clsUnitMaster
        C_frmMasterList.parameterObjID = lblAddUnitID
        C_frmMasterList.parameterObjData = lblAddUnitName
        C_frmMasterList.Show()
    End Sub

    Private Sub btnClearMatterAttackID_Click(sender As System.Object, e As System.EventArgs) Handles btnClearMatterAttackID.Click
        lblMatterAttackID.Text = ""
        lblMatterAttackName.Text = ""
    End Sub

    Private Sub btnClearMagicAttackID_Click(sender As System.Object, e As System.EventArgs) Handles btnClearMagicAttackID.Click
        lblMagicAttackID.Text = ""
        lblMagicAttackName.Text = ""
    End Sub

    Private Sub btnClearMagicRecoveryID_Click(sender As System.Object, e As System.EventArgs) Handles btnClearMagicRecoveryID.Click
        lblMagicRecoveryID.Text = ""
        lblMagicRecoveryName.Text = ""
    End Sub

    Private Sub btnClearAddItemC_Click(sender As System.Object, e As System.EventArgs) Handles btnClearAddItemC.Click
        lblAddItemCID.Text = ""
        lblAddItemCName.Text = ""
    End Sub

    Private Sub btnClearAddItemE_Click(sender As System.Object, e As System.EventArgs) Handles btnClearAddItemE.Click
        ' Resets the equipment pair filled by btnAddItemCAmount.
        lblAddItemEID.Text = ""
        lblAddItemEName.Text = ""
    End Sub

    Private Sub btnClearAddUnit_Click(sender As System.Object, e As System.EventArgs) Handles btnClearAddUnit.Click
        lblAddUnitID.Text = ""
        lblAddUnitName.Text = ""
    End Sub

    Private Sub btnAbleToUse_MatterAttack1_Click(sender As System.Object, e As System.EventArgs) Handles btnAbleToUse_MatterAttack1.Click
        ' Usability flags are stored as the strings "1" and "0" in the label, not as Booleans.
        ' Each 1/0 button pair writes to the same label, and the label text stays empty until one
        ' of them is pressed.
        lblAbleToUse_MatterAttack.Text = "1"
    End Sub

    Private Sub btnAbleToUse_MatterAttack0_Click(sender As System.Object, e As System.EventArgs) Handles btnAbleToUse_MatterAttack0.Click
        lblAbleToUse_MatterAttack.Text = "0"
    End Sub

    Private Sub btnAbleToUse_MagicAttack1_Click(sender As System.Object, e As System.EventArgs) Handles btnAbleToUse_MagicAttack1.Click
        lblAbleToUse_MagicAttack.Text = "1"
    End Sub

    Private Sub btnAbleToUse_MagicAttack0_Click(sender As System.Object, e As System.EventArgs) Handles btnAbleToUse_MagicAttack0.Click
        lblAbleToUse_MagicAttack.Text = "0"
    End Sub

    Private Sub btnAbleToUse_MagicRecovery1_Click(sender As System.Object, e As System.EventArgs) Handles btnAbleToUse_MagicRecovery1.Click
        lblAbleToUse_MagicRecovery.Text = "1"
    End Sub

    Private Sub btnAbleToUse_MagicRecovery0_Click(sender As System.Object, e As System.EventArgs) Handles btnAbleToUse_MagicRecovery0.Click
        lblAbleToUse_MagicRecovery.Text = "0"
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        ' Closes the form. Nothing in these handlers saves the label or text box values first.
        Me.Close()
    End Sub


    Private Sub chkGoOther_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkGoOther.CheckedChanged
        ' Example: if chkEndGame is checked and the user checks chkGoOther, the panel is enabled
        ' and chkEndGame is cleared. That raises chkEndGame's handler, whose Else branch sets the
        ' panel to chkGoOther.Checked, which is True, so the panel stays enabled.
        If chkGoOther.Checked = True Then
            PanelGoOther.Enabled = True
            ' Setting Checked to a value it already has raises no CheckedChanged, so this only
            ' re-enters the other handler when chkEndGame was checked.
            chkEndGame.Checked = False
        Else
            PanelGoOther.Enabled = False
        End If
    End Sub

    Private Sub chkEndGame_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkEndGame.CheckedChanged
        ' Example: checking chkEndGame while chkGoOther is checked clears chkGoOther. Its handler
        ' runs first and disables the panel through its Else branch, and then this branch disables
        ' it again.
        If chkEndGame.Checked = True Then
            chkGoOther.Checked = False
            PanelGoOther.Enabled = False
        Else
            ' Uses chkGoOther's state instead of False, so unchecking the end-game box leaves the
            ' panel as chkGoOther's handler set it while the two handlers call each other.
            PanelGoOther.Enabled = chkGoOther.Checked
        End If
    End Sub

#End Region


#Region "入力規制イベント"

    Private Sub txtGoOtherScenario_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGoOtherScenario.LostFocus
        ' Every numeric text box is passed to the same ChkNum routine on LostFocus, so the check
        ' runs when the user leaves the box, not on each keystroke.
        ChkNum(txtGoOtherScenario)
    End Sub

    Private Sub txtGoOtherEpisode_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGoOtherEpisode.LostFocus
        ChkNum(txtGoOtherEpisode)
    End Sub

    Private Sub txtFontSize_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFontSize.LostFocus
        ' Font size goes through the same check as the scenario and episode numbers.
        ChkNum(txtFontSize)
    End Sub


    Private Sub txtChangeLV_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChangeLV.LostFocus
        ' The unit stat boxes below, from level through max round, each get their own LostFocus
        ' handler that calls ChkNum with that box.
        ChkNum(txtChangeLV)
    End Sub

    Private Sub txtChangeExperience_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChangeExperience.LostFocus
        ChkNum(txtChangeExperience)
    End Sub

    Private Sub txtChangeMaxHP_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChangeMaxHP.LostFocus
        ChkNum(txtChangeMaxHP)
    End Sub

    Private Sub txtChangeMaxMP_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChangeMaxMP.LostFocus
        ChkNum(txtChangeMaxMP)
    End Sub

    Private Sub txtChangePowor_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChangePowor.LostFocus
        ChkNum(txtChangePowor)
    End Sub

    Private Sub txtChangeMagicPowor_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChangeMagicPowor.LostFocus
        ChkNum(txtChangeMagicPowor)
    End Sub

    Private Sub txtChangeGuard_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChangeGuard.LostFocus
        ChkNum(txtChangeGuard)
    End Sub

    Private Sub txtChangeMagicGuard_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChangeMagicGuard.LostFocus
        ChkNum(txtChangeMagicGuard)
    End Sub

    Private Sub txtChangeInstantaneous_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChangeInstantaneous.LostFocus
        ChkNum(txtChangeInstantaneous)
    End Sub

    Private Sub txtChangeTecnic_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChangeTecnic.LostFocus
        ChkNum(txtChangeTecnic)
    End Sub

    Private Sub txtChangeReflexes_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChangeReflexes.LostFocus
        ChkNum(txtChangeReflexes)
    End Sub

    Private Sub txtChangeCharm_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChangeCharm.LostFocus
        ChkNum(txtChangeCharm)
    End Sub

    Private Sub txtChangeMovingRange_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChangeMovingRange.LostFocus
        ChkNum(txtChangeMovingRange)
    End Sub

    Private Sub txtChangeMaxRound_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChangeMaxRound.LostFocus
        ChkNum(txtChangeMaxRound)
    End Sub


    Private Sub txtAddMoney_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddMoney.LostFocus
        ' Money and item amounts are checked the same way as the stat boxes.
        ChkNum(txtAddMoney)
    End Sub

    Private Sub txtAddItemCAmount_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddItemCAmount.LostFocus
        ChkNum(txtAddItemCAmount)
    End Sub

    Private Sub txtAddItemEAmount_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddItemEAmount.LostFocus
        ChkNum(txtAddItemEAmount)
    End Sub


#End Region


#Region "文字切り替わり時イベント"

    Private Sub lblKbn_TextChanged(sender As System.Object, e As System.EventArgs) Handles lblKbn.TextChanged
        ' Each code turns Panel1, Panel2 and Panel3 on or off as a set: "VO" enables 1 and 3, "NA"
        ' enables 2 and 3, and "TI" disables all three.
        Select Case lblKbn.Text
            Case "VO"
                Panel1.Enabled = True
                Panel2.Enabled = False
                Panel3.Enabled = True
            Case "NA"
                Panel1.Enabled = False
                Panel2.Enabled = True
                Panel3.Enabled = True
            Case "TI"
                Panel1.Enabled = False
                Panel2.Enabled = False
                ' Any other text, including an empty string, matches no Case, so the panels keep
                ' whatever state the previous code set.
                Panel3.Enabled = False
        End Select
    End Sub

#End Region


End Class
