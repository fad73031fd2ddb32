''' <summary>
''' Edits the equipment item records held in clsItemEquipmentMaster. The list view shows each
''' record's ID and name, and picking a row copies every field of that record into the form's text
''' boxes and labels. Lookup fields (sex, job, health, unit, equipment place and the four attribute
''' fields) are chosen by giving the shared C_frmMasterList form a master object plus the ID and
''' display labels to write into, then showing it. Add sends the form's fields to AddOrUpdateRecord,
''' saves with HashToFile and redraws the list. Delete empties the record's ID, saves, reloads from
''' file and redraws. Closing the form brings C_frmMenu back and closes the picker.
''' </summary>
Public Class C_frmItemE

   ''' <summary>
   ''' The picker is closed along with this form, so it cannot stay open holding labels of a form
   ''' that is gone; the menu is reshown because this form is left by closing it.
   ''' </summary>
   Private Sub C_frmItemE_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
      C_frmMenu.Show()
      C_frmMasterList.Close()
   End Sub


   ''' <summary>
   ''' The two columns must exist before DrowList runs, because each row it builds carries the ID as
   ''' its text plus exactly one subitem for the name column.
   ''' </summary>
   Private Sub C_frmItemE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

      '==================================================
      'リストビューにカラムの追加
      '==================================================
      lv_List.View = View.Details

      ' リストビューの外観を設定
      lv_List.HideSelection = True
      ' Full-row select lets a click on the name column select the row, which raises
      ' SelectedIndexChanged and loads the record.
      lv_List.FullRowSelect = True
      lv_List.CheckBoxes = False
      ' Headers are not clickable, so the only ordering is the ascending sort set in DrowList.
      lv_List.HeaderStyle = ColumnHeaderStyle.Nonclickable

      '列幅と位置の設定
      lv_List.Columns.Add("ID", 50, HorizontalAlignment.Left)
      lv_List.Columns.Add("名前", 150, HorizontalAlignment.Left)

      DrowList()
   End Sub

   ''' <summary>
   ''' Rebuilds the list from scratch for indexes 0 through getLastIndex inclusive. It clears first
   ''' so that repeated calls after Add or Delete do not duplicate rows. If getLastIndex returns -1,
   ''' the loop runs zero times and the list stays empty.
   ''' </summary>
   Private Sub DrowList()
      Dim lv As ListViewItem
      lv_List.Items.Clear()

      With clsItemEquipmentMaster
         For i As Integer = 0 To .getLastIndex()
            lv = New ListViewItem
            lv.Text = .ID(i)
            lv.SubItems.Add(.Name(i))
            lv_List.Items.Add(lv)
         Next
      End With

      ' Ascending sorting compares the row text, which is the ID, as a string. IDs 2 and 10
      ' therefore appear as 10 before 2.
      lv_List.Sorting = Windows.Forms.SortOrder.Ascending
   End Sub

   ''' <summary>
   ''' SetBGI runs after subFile, so the preview loads the item image folder plus whatever name
   ''' lblImg holds at that point.
   ''' </summary>
   Private Sub btnImg_Click(sender As System.Object, e As System.EventArgs) Handles btnImg.Click
      subFile(PATH_IMG_ITEM, lblImg)
      SetBGI(picFace, PATH_IMG_ITEM, lblImg.Text)
   End Sub


   ''' <summary>
   ''' Every picker button follows this pattern: it hands over the master and both target labels
   ''' before calling Show, so the picker knows where to write the chosen ID and its display text.
   ''' </summary>
   Private Sub btnSex_Click(sender As System.Object, e As System.EventArgs) Handles btnSex.Click
      With C_frmMasterList
         .parameterClsMaster = clsMasterSex
         .parameterObjID = lblSexID
         .parameterObjData = lblSexData
         .Show()
      End With
   End Sub

   Private Sub btnJob_Click(sender As System.Object, e As System.EventArgs) Handles btnJob.Click
      With C_frmMasterList
         .parameterClsMaster = clsMasterJob
         .parameterObjID = lblJobID
         .parameterObjData = lblJobData
         .Show()
      End With
   End Sub

   Private Sub btnStatusAbnormality_Click(sender As System.Object, e As System.EventArgs) Handles btnStatusAbnormality.Click
      With C_frmMasterList
         .parameterClsMaster = clsMasterStatusAbnormality
         .parameterObjID = lblHealthID
         .parameterObjData = lblHealthData
         .Show()
      End With
   End Sub

   Private Sub btnUnit_Click(sender As System.Object, e As System.EventArgs) Handles btnUnit.Click
      With C_frmMasterList
         .parameterClsMaster = clsUnitMaster
         .parameterObjID = lblUnitID
         .parameterObjData = lblUnitName
         .Show()
      End With
   End Sub

   Private Sub btnAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd.Click
      ' Trim rejects an ID made only of spaces as well as an empty one.
      If Trim(txtID.Text) = "" Then
         MsgBox("IDを入力してください。")
         txtID.Focus()
         Exit Sub
      End If

      ' The equipment place is the only lookup field that Add requires; every other lookup label
      ' may be blank.
      If Trim(lblEquipmentPlaceID.Text) = "" Then
         MsgBox("装備可能箇所を設定してください。")
         lblEquipmentPlaceID.Focus()
         Exit Sub
      End If


      With clsItemEquipmentMaster
         ' The arguments are positional and must stay in AddOrUpdateRecord's order, including the
         ' fixed "" and "9999" values. The note's CRLF is replaced before any lone LF, so "a" CRLF
         ' "b" becomes "a<BR>b" rather than leaving a stray CR in front of the tag.
         .AddOrUpdateRecord(txtID.Text, txtName.Text, "", Replace(Replace(txtNote.Text, vbCrLf, "<BR>"), vbLf, "<BR>"), lblImg.Text, lblSexID.Text, txtPrice.Text, "9999", lblJobID.Text, lblHealthID.Text, lblUnitID.Text, "", "", _
                            txtHP.Text, txtMaxHP.Text, txtMP.Text, txtMaxMP.Text, txtPowor.Text, txtMagicPowor.Text, txtGuard.Text, txtMagicGuard.Text, txtInstantaneous.Text, txtTecnic.Text, txtReflexes.Text, txtCharm.Text, txtMovingRange.Text, "", txtMaxRound.Text, txtMinRange.Text, txtMaxRange.Text, txtAriaOfWeapon.Text, lblSoundEfect.Text, lblIFF.Text, lblEquipmentPlaceID.Text, lblEquipmentBothHands.Text, lblAttributionMatterAttackID.Text, lblAttributionMatterGuardID.Text, lblAttributionMagicAttackID.Text, lblAttributionMagicGuardID.Text)
         ' The store is written to file first, and the list is then redrawn from the in-memory
         ' data, so a new ID appears in its sorted place.
         .HashToFile()
         DrowList()
      End With

      ' Only the ID is cleared. The other fields keep their values, so the next record can be
      ' entered by changing just what differs.
      txtID.Text = ""
   End Sub

   ''' <summary>
   ''' Deletion is keyed on the trimmed ID in the text box, not on the list selection.
   ''' </summary>
   Private Sub btnDel_Click(sender As System.Object, e As System.EventArgs) Handles btnDel.Click
      If Trim(txtID.Text) = "" Then
         MsgBox("IDを入力してください。")
         txtID.Focus()
         Exit Sub
      End If

      Dim index As Integer

      With clsItemEquipmentMaster
         index = .getIndexFromID(Trim(txtID.Text))
         ' An ID not present in the store gives a negative index, and the handler returns without
         ' any message.
         If index < 0 Then Exit Sub

         ' A record is deleted only by emptying its ID. The store is then saved and reloaded from
         ' file before the list is rebuilt from the reloaded data.
         .ID(index) = ""
         .HashToFile()
         .FileToHash()
         DrowList()
      End With
   End Sub

   Private Sub lv_List_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lv_List.KeyDown
      Call NoShiftKey(e)
   End Sub

   ''' <summary>
   ''' The focused row's text is the record ID, and it is looked up again in the store rather than
   ''' read from the list's columns.
   ''' </summary>
   Private Sub lv_List_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lv_List.SelectedIndexChanged
      Dim index As Integer
      ' This guard covers an empty list and a list with no focused row.
      If lv_List.Items.Count <= 0 OrElse lv_List.FocusedItem Is Nothing Then Exit Sub

      With clsItemEquipmentMaster
         index = .getIndexFromID(lv_List.FocusedItem.Text)

         txtID.Text = .ID(index)
         txtName.Text = .Name(index)
         ' This reverses the conversion done in Add, so a stored "a<BR>b" shows as two lines and
         ' saves back unchanged.
         txtNote.Text = Replace(.Note(index), "<BR>", vbCrLf)
         lblImg.Text = .Img(index)
         lblSexID.Text = .Sex(index)
         txtPrice.Text = .Price(index)
         ' Sex, job, health, unit, equipment place and the four attribute IDs are turned into
         ' display text through their own masters.
         lblSexData.Text = clsMasterSex.Data(.Sex(index))
         lblJobID.Text = .Job(index)
         lblHealthID.Text = .Health(index)
         lblHealthData.Text = clsMasterStatusAbnormality.Data(.Health(index))
         lblUnitID.Text = .UnitID(index)
         ' The unit display text comes from getNameFromID on clsUnitMaster, while every other
         ' lookup uses its master's Data.
         lblUnitName.Text = clsUnitMaster.getNameFromID(.UnitID(index))
         lblJobData.Text = clsMasterJob.Data(.Job(index))

         txtHP.Text = .HP(index)
         txtMaxHP.Text = .MaxHP(index)
         txtMP.Text = .MP(index)
         txtMaxMP.Text = .MaxMP(index)
         txtPowor.Text = .Powor(index)
         txtMagicPowor.Text = .MagicPowor(index)
         txtGuard.Text = .Guard(index)
         txtMagicGuard.Text = .MagicGuard(index)
         txtInstantaneous.Text = .Instantaneous(index)
         txtTecnic.Text = .Tecnic(index)
         txtReflexes.Text = .Reflexes(index)
         txtCharm.Text = .Charm(index)
         txtMovingRange.Text = .MovingRange(index)
         txtMaxRound.Text = .MaxRound(index)
         txtMinRange.Text = .MinRange(index)
         txtMaxRange.Text = .MaxRange(index)
         txtAriaOfWeapon.Text = .AriaOfWeapon(index)
         lblSoundEfect.Text = .SoundEfect(index)
         lblIFF.Text = .IFF(index)
         lblEquipmentPlaceID.Text = .EquipmentPlace(index)
         lblEquipmentPlaceData.Text = clsMasterEquipmentPosition.Data(.EquipmentPlace(index))
         lblEquipmentBothHands.Text = .EquipmentBothHands(index)
         lblAttributionMatterAttackID.Text = .AttributionMatterAttack(index)
         ' The attack and guard fields both look up in clsMasterAttributionMatter, and the magic
         ' pair both look up in clsMasterAttributionMagic.
         lblAttributionMatterAttackData.Text = clsMasterAttributionMatter.Data(.AttributionMatterAttack(index))
         lblAttributionMatterGuardID.Text = .AttributionMatterGuard(index)
         lblAttributionMatterGuardData.Text = clsMasterAttributionMatter.Data(.AttributionMatterGuard(index))
         lblAttributionMagicAttackID.Text = .AttributionMagicAttack(index)
         lblAttributionMagicAttackData.Text = clsMasterAttributionMagic.Data(.AttributionMagicAttack(index))
         lblAttributionMagicGuardID.Text = .AttributionMagicGuard(index)
         lblAttributionMagicGuardData.Text = clsMasterAttributionMagic.Data(.AttributionMagicGuard(index))
      End With

      ' The preview is refreshed only after lblImg has been set from the record, so it shows the
      ' selected item's image.
      SetBGI(picFace, PATH_IMG_ITEM, lblImg.Text)
   End Sub

   ''' <summary>
   ''' Only the name is cleared. picFace keeps the old image until another image is picked or
   ''' another row is selected.
   ''' </summary>
   Private Sub btnClearImg_Click(sender As System.Object, e As System.EventArgs) Handles btnClearImg.Click
      lblImg.Text = ""
   End Sub

   ''' <summary>
   ''' Each clear button empties both the ID label and its display label, so they stay paired. Add
   ''' only reads the ID label.
   ''' </summary>
   Private Sub btnClearSex_Click(sender As System.Object, e As System.EventArgs) Handles btnClearSex.Click
      lblSexID.Text = ""
      lblSexData.Text = ""
   End Sub

   Private Sub btnClearJob_Click(sender As System.Object, e As System.EventArgs) Handles btnClearJob.Click
      lblJobID.Text = ""
      lblJobData.Text = ""
   End Sub

   Private Sub btnClearHealth_Click(sender As System.Object, e As System.EventArgs) Handles btnClearHealth.Click
      lblHealthID.Text = ""
      lblHealthData.Text = ""
   End Sub

   Private Sub btnClearUnit_Click(sender As System.Object, e As System.EventArgs) Handles btnClearUnit.Click
      lblUnitID.Text = ""
      lblUnitName.Text = ""
   End Sub

   Private Sub btnIFF1_Click(sender As System.Object, e As System.EventArgs) Handles btnIFF1.Click
      ' The integer is converted implicitly to the text "1". The IFF and both-hands labels
      ' therefore hold only "1", "0", the loaded value or blank.
      lblIFF.Text = 1
   End Sub

   Private Sub btnIFF0_Click(sender As System.Object, e As System.EventArgs) Handles btnIFF0.Click
      lblIFF.Text = 0
   End Sub

   Private Sub btnEquipmentBothHands1_Click(sender As System.Object, e As System.EventArgs) Handles btnEquipmentBothHands1.Click
      ' Add passes this label's text through unchanged, so the stored value is "1" or "0" when set
      ' by these buttons.
      lblEquipmentBothHands.Text = 1
   End Sub

   Private Sub btnEquipmentBothHands0_Click(sender As System.Object, e As System.EventArgs) Handles btnEquipmentBothHands0.Click
      lblEquipmentBothHands.Text = 0
   End Sub

   Private Sub btnSoundEfect_Click(sender As System.Object, e As System.EventArgs) Handles btnSoundEfect.Click
      ' The sound effect is chosen from PATH_SE into lblSoundEfect, and no preview is refreshed.
      subFile(PATH_SE, lblSoundEfect)
   End Sub

   ''' <summary>
   ''' This picker fills the equipment place ID, the field Add checks before saving.
   ''' </summary>
   Private Sub btnEquipmentPlace_Click(sender As System.Object, e As System.EventArgs) Handles btnEquipmentPlace.Click
      With C_frmMasterList
         .parameterClsMaster = clsMasterEquipmentPosition
         .parameterObjID = lblEquipmentPlaceID
         .parameterObjData = lblEquipmentPlaceData
         .Show()
      End With
   End Sub

   Private Sub btnAttributionMatterAttack_Click(sender As System.Object, e As System.EventArgs) Handles btnAttributionMatterAttack.Click
      With C_frmMasterList
         .parameterClsMaster = clsMasterAttributionMatter
         .parameterObjID = lblAttributionMatterAttackID
         .parameterObjData = lblAttributionMatterAttackData
         .Show()
      End With
   End Sub

   ''' <summary>
   ''' The guard picker uses the same master as the attack picker but writes into its own pair of
   ''' labels.
   ''' </summary>
   Private Sub btnAttributionMatterGuard_Click(sender As System.Object, e As System.EventArgs) Handles btnAttributionMatterGuard.Click
      With C_frmMasterList
         .parameterClsMaster = clsMasterAttributionMatter
         .parameterObjID = lblAttributionMatterGuardID
         .parameterObjData = lblAttributionMatterGuardData
         .Show()
      End With
   End Sub

   Private Sub btnAttributionMagicAttack_Click(sender As System.Object, e As System.EventArgs) Handles btnAttributionMagicAttack.Click
      With C_frmMasterList
         .parameterClsMaster = clsMasterAttributionMagic
         .parameterObjID = lblAttributionMagicAttackID
         .parameterObjData = lblAttributionMagicAttackData
         .Show()
      End With
   End Sub

   Private Sub btnAttributionMagicGuard_Click(sender As System.Object, e As System.EventArgs) Handles btnAttributionMagicGuard.Click
      With C_frmMasterList
         .parameterClsMaster = clsMasterAttributionMagic
         .parameterObjID = lblAttributionMagicGuardID
         .parameterObjData = lblAttributionMagicGuardData
         .Show()
      End With
   End Sub

   Private Sub btnClearSoundEfect_Click(sender As System.Object, e As System.EventArgs) Handles btnClearSoundEfect.Click
      lblSoundEfect.Text = ""
   End Sub

   Private Sub btnClearEquipmentPlace_Click(sender As System.Object, e As System.EventArgs) Handles btnClearEquipmentPlace.Click
      ' After this clear, Add refuses to save until an equipment place is picked again.
      lblEquipmentPlaceID.Text = ""
      lblEquipmentPlaceData.Text = ""
   End Sub

   Private Sub btnClearAttributionMatterAttack_Click(sender As System.Object, e As System.EventArgs) Handles btnClearAttributionMatterAttack.Click
      lblAttributionMatterAttackID.Text = ""
      lblAttributionMatterAttackData.Text = ""
   End Sub

   Private Sub btnClearAttributionMatterGuard_Click(sender As System.Object, e As System.EventArgs) Handles btnClearAttributionMatterGuard.Click
      lblAttributionMatterGuardID.Text = ""
      lblAttributionMatterGuardData.Text = ""
   End Sub

   Private Sub btnClearAttributionMagicAttack_Click(sender As System.Object, e As System.EventArgs) Handles btnClearAttributionMagicAttack.Click
      lblAttributionMagicAttackID.Text = ""
      lblAttributionMagicAttackData.Text = ""
   End Sub

   Private Sub btnClearAttributionMagicGuard_Click(sender As System.Object, e As System.EventArgs) Handles btnClearAttributionMagicGuard.Click
      lblAttributionMagicGuardID.Text = ""
      lblAttributionMagicGuardData.Text = ""
   End Sub

   ''' <summary>
   ''' Closing here raises FormClosing, which reshows the menu and closes the picker.
   ''' </summary>
   Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
      Me.Close()
   End Sub

   ''' <summary>
   ''' Passes C_frmMenu's fbd, the item image folder and this form to ImportFile.
   ''' </summary>
   Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
      With C_frmMenu
         ImportFile(.fbd, PATH_IMG_ITEM, Me)
      End With
   End Sub

   ''' <summary>
   ''' Each numeric box is checked by ChkNum only when it loses focus. Add does not check the values
   ''' again before saving.
   ''' </summary>
   Private Sub txtPrice_LostFocus(sender As Object, e As System.EventArgs) Handles txtPrice.LostFocus
      ChkNum(txtPrice)
   End Sub

   Private Sub txtHP_LostFocus(sender As Object, e As System.EventArgs) Handles txtHP.LostFocus
      ChkNum(txtHP)
   End Sub

   Private Sub txtMaxHP_LostFocus(sender As Object, e As System.EventArgs) Handles txtMaxHP.LostFocus
      ChkNum(txtMaxHP)
   End Sub

   Private Sub txtMP_LostFocus(sender As Object, e As System.EventArgs) Handles txtMP.LostFocus
      ChkNum(txtMP)
   End Sub

   Private Sub txtMaxMP_LostFocus(sender As Object, e As System.EventArgs) Handles txtMaxMP.LostFocus
      ChkNum(txtMaxMP)
   End Sub

   Private Sub txtPowor_LostFocus(sender As Object, e As System.EventArgs) Handles txtPowor.LostFocus
      ChkNum(txtPowor)
   End Sub

   Private Sub txtMagicPowor_LostFocus(sender As Object, e As System.EventArgs) Handles txtMagicPowor.LostFocus
      ChkNum(txtMagicPowor)
   End Sub

   Private Sub txtGuard_LostFocus(sender As Object, e As System.EventArgs) Handles txtGuard.LostFocus
      ChkNum(txtGuard)
   End Sub

   Private Sub txtMagicGuard_LostFocus(sender As Object, e As System.EventArgs) Handles txtMagicGuard.LostFocus
      ChkNum(txtMagicGuard)
   End Sub

   Private Sub txtInstantaneous_LostFocus(sender As Object, e As System.EventArgs) Handles txtInstantaneous.LostFocus
      ChkNum(txtInstantaneous)
   End Sub

   Private Sub txtTecnic_LostFocus(sender As Object, e As System.EventArgs) Handles txtTecnic.LostFocus
      ChkNum(txtTecnic)
   End Sub

   Private Sub txtReflexes_LostFocus(sender As Object, e As System.EventArgs) Handles txtReflexes.LostFocus
      ChkNum(txtReflexes)
   End Sub

   Private Sub txtCharm_LostFocus(sender As Object, e As System.EventArgs) Handles txtCharm.LostFocus
      ChkNum(txtCharm)
   End Sub

   Private Sub txtMovingRange_LostFocus(sender As Object, e As System.EventArgs) Handles txtMovingRange.LostFocus
      ChkNum(txtMovingRange)
   End Sub

   Private Sub txtMaxRound_LostFocus(sender As Object, e As System.EventArgs) Handles txtMaxRound.LostFocus
      ChkNum(txtMaxRound)
   End Sub

   Private Sub txtMinRange_LostFocus(sender As Object, e As System.EventArgs) Handles txtMinRange.LostFocus
      ChkNum(txtMinRange)
   End Sub

   Private Sub txtMaxRange_LostFocus(sender As Object, e As System.EventArgs) Handles txtMaxRange.LostFocus
      ChkNum(txtMaxRange)
   End Sub

   ''' <summary>
   ''' This is the last of the numeric boxes checked on leaving focus, following the same pattern as
   ''' the price box.
   ''' </summary>
   Private Sub txtAriaOfWeapon_LostFocus(sender As Object, e As System.EventArgs) Handles txtAriaOfWeapon.LostFocus
      ChkNum(txtAriaOfWeapon)
   End Sub


End Class
