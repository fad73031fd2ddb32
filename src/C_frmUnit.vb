''' <summary>
''' Maintains the unit records held in the shared clsUnitMaster object. The list shows each record's
''' ID and name; picking a row copies every field into this form, and Add sends the form's values
''' back through AddOrUpdateRecord, saves with HashToFile and redraws the list. Sex, job, unit type
''' and the six equipment slots are not typed in. Their buttons pass C_frmMasterList a master object
''' and the ID and display labels for that slot, then show it. The stat text boxes are passed to
''' ChkNum when they lose focus, and closing this form shows C_frmMenu again and closes
''' C_frmMasterList.
''' </summary>
Public Class C_frmUnit

    ''' <summary>
    ''' Closing this form also closes C_frmMasterList, which may still hold references to this
    ''' form's labels from the last picker button that was pressed.
    ''' </summary>
    Private Sub C_frmUnit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        C_frmMenu.Show()
        C_frmMasterList.Close()
    End Sub

    Private Sub C_frmUnit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '-------------------
        ' リストの書式設定
        '-------------------
        lv_List.View = View.Details
        ' HideSelection hides the highlight while the list is not focused, and FullRowSelect lets
        ' a click on the name column select the row too. Headers are not clickable, so the only
        ' ordering is the ascending sort that DrowList sets.
        lv_List.HideSelection = True
        lv_List.FullRowSelect = True
        lv_List.CheckBoxes = False
        lv_List.HeaderStyle = ColumnHeaderStyle.Nonclickable
        ' Column 0 is the item's own Text and column 1 is its first subitem. DrowList fills them
        ' in that order, and the selection handler reads the ID back from the item's Text.
        lv_List.Columns.Add("ID", 45, HorizontalAlignment.Left)
        lv_List.Columns.Add("名前", 170, HorizontalAlignment.Left)

        DrowList()

    End Sub

    ''' <summary>
    ''' Rebuilds the list from scratch on each call from the current contents of clsUnitMaster. It
    ''' must run after any change to the master, which is why Add and Delete both call it after
    ''' saving.
    ''' </summary>
    Private Sub DrowList()

        'ListView初期化
        Me.lv_List.Items.Clear()

        Dim i As Integer
        Dim lvitem As ListViewItem

        Dim w_cls As clsUnit3 = clsUnitMaster

        ' getLastIndex is inclusive. If it returns -1, the loop runs zero times and the list stays
        ' empty.
        For i = 0 To w_cls.getLastIndex
            lvitem = New ListViewItem
            lvitem.Text = w_cls.ID(i)
            lvitem.SubItems.Add(w_cls.Name(i))
            lv_List.Items.Add(lvitem)
        Next

        ' Clearing the local variable drops only this method's reference; clsUnitMaster itself
        ' still holds the master.
        w_cls = Nothing

        ' The sort compares the item Text, that is the ID, as a string, so ID "10" is placed
        ' before ID "9". Row positions therefore do not match master indexes.
        lv_List.Sorting = System.Windows.Forms.SortOrder.Ascending

    End Sub

    Private Sub btnImg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImg.Click
        ' subFile is given lblImg, and SetBGI then reads lblImg.Text, so the face preview shows
        ' whatever name subFile leaves in that label.
        subFile(PATH_FACE, lblImg)
        SetBGI(picFace, PATH_FACE, lblImg.Text)
    End Sub

    Private Sub btnImgPiece_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImgPiece.Click
        ' The piece image has only its label and no preview box, so no SetBGI call follows here.
        subFile(PATH_PIECE, lblImgPiece)
    End Sub

    '-----------------------
    ' マスターの呼び出し関係
    '-----------------------
    Private Sub btnSex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSex.Click
        ' マスターへのポインタ設定
        C_frmMasterList.parameterClsMaster = clsMasterSex

        ' 選択ラベルへのポインタ設定
        C_frmMasterList.parameterObjID = lblSexID
        ' The picker receives the label controls themselves, not their text. It can therefore
        ' write a chosen ID and name straight onto this form.
        C_frmMasterList.parameterObjData = lblSexData

        ' Show is modeless, so this handler returns at once. Any choice made in the picker reaches
        ' this form through the labels set above, not through a return value.
        C_frmMasterList.Show()
    End Sub

    Private Sub btnJob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJob.Click
        ' マスターへのポインタ設定
        C_frmMasterList.parameterClsMaster = clsMasterJob

        ' 選択ラベルへのポインタ設定
        C_frmMasterList.parameterObjID = lblJobID
        C_frmMasterList.parameterObjData = lblJobData

        C_frmMasterList.Show()
    End Sub

    Private Sub btnUnitType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnitType.Click
        ' マスターへのポインタ設定
        C_frmMasterList.parameterClsMaster = clsMasterUnitType

        ' 選択ラベルへのポインタ設定
        C_frmMasterList.parameterObjID = lblUnitTypeID
        C_frmMasterList.parameterObjData = lblUnitTypeData

        C_frmMasterList.Show()
    End Sub

    ''' <summary>
    ''' All six equipment buttons use the same equipment master and differ only in their labels and
    ''' parameterEquipmentPosition: right "1", left "2", head "3", body "4", foot "5", accessories
    ''' "6". The sex, job and unit-type handlers leave parameterEquipmentPosition untouched.
    ''' </summary>
    Private Sub btnEquipmentRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquipmentRight.Click
        ' マスターへのポインタ設定
        C_frmMasterList.parameterClsMaster = clsItemEquipmentMaster

        ' 選択ラベルへのポインタ設定
        C_frmMasterList.parameterObjID = lblEquipmentRightID
        C_frmMasterList.parameterObjData = lblEquipmentRightData

        ' 装備品種別設定
        C_frmMasterList.parameterEquipmentPosition = "1"

        ' Same picker flow as the sex and job buttons, with the slot code set just before showing.
        C_frmMasterList.Show()
    End Sub
    Private Sub btnEquipmentLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquipmentLeft.Click
        ' マスターへのポインタ設定
        C_frmMasterList.parameterClsMaster = clsItemEquipmentMaster

        ' 選択ラベルへのポインタ設定
        C_frmMasterList.parameterObjID = lblEquipmentLeftID
        C_frmMasterList.parameterObjData = lblEquipmentLeftData

        ' 装備品種別設定
        C_frmMasterList.parameterEquipmentPosition = "2"

        C_frmMasterList.Show()
    End Sub
    Private Sub btnEquipmentHead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquipmentHead.Click
        ' マスターへのポインタ設定
        C_frmMasterList.parameterClsMaster = clsItemEquipmentMaster

        ' 選択ラベルへのポインタ設定
        C_frmMasterList.parameterObjID = lblEquipmentHeadID
        C_frmMasterList.parameterObjData = lblEquipmentHeadData

        ' 装備品種別設定
        C_frmMasterList.parameterEquipmentPosition = "3"

        C_frmMasterList.Show()
    End Sub
    Private Sub btnEquipmentBody_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquipmentBody.Click
        ' マスターへのポインタ設定
        C_frmMasterList.parameterClsMaster = clsItemEquipmentMaster

        ' 選択ラベルへのポインタ設定
        C_frmMasterList.parameterObjID = lblEquipmentBodyID
        C_frmMasterList.parameterObjData = lblEquipmentBodyData

        ' 装備品種別設定
        C_frmMasterList.parameterEquipmentPosition = "4"

        C_frmMasterList.Show()
    End Sub
    Private Sub btnEquipmentFoot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquipmentFoot.Click
        ' マスターへのポインタ設定
        C_frmMasterList.parameterClsMaster = clsItemEquipmentMaster

        ' 選択ラベルへのポインタ設定
        C_frmMasterList.parameterObjID = lblEquipmentFootID
        C_frmMasterList.parameterObjData = lblEquipmentFootData

        ' 装備品種別設定
        C_frmMasterList.parameterEquipmentPosition = "5"

        C_frmMasterList.Show()
    End Sub
    Private Sub btnEquipmentAccessories_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquipmentAccessories.Click
        ' マスターへのポインタ設定
        C_frmMasterList.parameterClsMaster = clsItemEquipmentMaster

        ' 選択ラベルへのポインタ設定
        C_frmMasterList.parameterObjID = lblEquipmentAccessoriesID
        C_frmMasterList.parameterObjData = lblEquipmentAccessoriesData

        ' 装備品種別設定
        C_frmMasterList.parameterEquipmentPosition = "6"

        C_frmMasterList.Show()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        'IDチェック
        If Trim(txtID.Text) = "" Then
            MsgBox("IDを入力してください。")
            txtID.Focus()
            Exit Sub
        End If

        ' The arguments are positional and must follow AddOrUpdateRecord's parameter order. The
        ' selection handler reads the same fields back, so a new field has to be added in both
        ' places. Line breaks in the note are stored as "<BR>", and CRLF is replaced before bare
        ' LF: "a" CRLF "b" becomes "a<BR>b", not "a" CR "<BR>b". The quoted constants go in as
        ' fixed values, not form input. The order is fixed too: update in memory, then write with
        ' HashToFile, then let DrowList redraw from the updated master.
        Dim w_cls As clsUnit3 = clsUnitMaster

        '追加処理
        w_cls.AddOrUpdateRecord(txtID.Text, txtName.Text, txtPosition.Text, Replace(Replace(txtNote.Text, vbCrLf, "<BR>"), vbLf, "<BR>"), lblImg.Text, _
                                lblSexID.Text, "0", "0", _
                                lblJobID.Text, "0", "", _
                                txtLV.Text, txtExperience.Text, txtHP.Text, txtMaxHP.Text, txtMP.Text, txtMaxMP.Text, _
                                txtPowor.Text, txtMagicPowor.Text, txtGuard.Text, txtMagicGuard.Text, _
                                txtInstantaneous.Text, txtTecnic.Text, txtReflexes.Text, txtCharm.Text, txtMovingRange.Text, _
                                txtRound.Text, txtMaxRound.Text, "", _
                                lblUnitTypeID.Text, lblImgPiece.Text, "", _
                                lblEquipmentRightID.Text, lblEquipmentLeftID.Text, lblEquipmentHeadID.Text, _
                                lblEquipmentBodyID.Text, lblEquipmentFootID.Text, lblEquipmentAccessoriesID.Text, _
                                txtLVUPHP.Text, txtLVUMP.Text, txtLVUPPowor.Text, txtLVUPGuard.Text, txtLVUPMagicGuard.Text, _
                                txtLVUPInstantaneous.Text, txtLVUPTecnic.Text, txtLVUPReflexes.Text, txtLVUPCharm.Text, "1")

        '書き込み処理
        w_cls.HashToFile()

        ' 一覧再表示処理
        DrowList()

        w_cls = Nothing

        ' Only the ID box is cleared, and every other field keeps its value. Pressing Add again
        ' without typing an ID stops at the empty-ID check above.
        txtID.Text = ""

    End Sub

    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click

        ' 選択している要素の取得
        Dim index As Integer
        Dim w_cls As clsUnit3 = clsUnitMaster
        ' The record is located by the trimmed ID in the text box, not by the selected row.
        ' Deleting therefore works on whatever ID is typed, even if nothing is selected.
        index = w_cls.getIndexFromID(Trim(txtID.Text))

        'feetchしてもレコードがない場合
        ' =　一覧にいない要素を参照していた場合（マスターの更新中に操作）
        If index < 0 Then
            ' An ID that is not in the master leaves the method silently, with no message and no
            ' file write.
            Exit Sub
        End If

        '削除処理
        w_cls.ID(index) = ""

        ' 書き込み処理
        w_cls.HashToFile()

        ' 読み込み処理
        w_cls.FileToHash()

        ' 一覧再表示処理
        DrowList()

        ' Deletion blanks the record's ID instead of removing the record. The master is then
        ' written, read back with FileToHash, and redrawn. The form's fields still show the
        ' deleted record's values afterwards.
        w_cls = Nothing

    End Sub

    Private Sub lv_List_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lv_List.KeyDown
        ' All key handling for the list is passed to NoShiftKey together with the event args.
        NoShiftKey(e)
    End Sub

    Private Sub lv_List_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_List.SelectedIndexChanged

        ' 一覧が空なら実行しない
        If lv_List.Items.Count <= 0 OrElse lv_List.FocusedItem Is Nothing Then
            ' This event also fires when Items.Clear in DrowList empties the list or when the
            ' selection is dropped. The guard skips those cases, where there is no focused row to
            ' read.
            Exit Sub
        End If

        ' 選択している要素の取得
        Dim index As Integer
        Dim w_cls As clsUnit3 = clsUnitMaster
        ' The row's ID is mapped back to a master index through getIndexFromID rather than through
        ' the row position, because the sorted list order differs from master order.
        index = w_cls.getIndexFromID(lv_List.FocusedItem.Text)

        txtID.Text = w_cls.ID(index)
        txtName.Text = w_cls.Name(index)
        txtPosition.Text = w_cls.Position(index)
        ' This reverses the conversion done in Add, turning "<BR>" back into CRLF. A note typed
        ' with bare LF line breaks comes back with CRLF.
        txtNote.Text = Replace(w_cls.Note(index), "<BR>", vbCrLf)
        lblImg.Text = w_cls.Img(index)

        lblSexID.Text = w_cls.Sex(index)
        ' Only the ID is stored on the unit; each display label is looked up again from its master
        ' by that ID every time a row is selected.
        lblSexData.Text = clsMasterSex.Data(w_cls.Sex(index))
        lblJobID.Text = w_cls.Job(index)
        lblJobData.Text = clsMasterJob.Data(w_cls.Job(index))

        txtLV.Text = w_cls.LV(index)
        txtExperience.Text = w_cls.Experience(index)
        txtHP.Text = w_cls.HP(index)
        txtMaxHP.Text = w_cls.MaxHP(index)
        txtMP.Text = w_cls.MP(index)
        txtMaxMP.Text = w_cls.MaxMP(index)
        txtPowor.Text = w_cls.Powor(index)
        txtMagicPowor.Text = w_cls.MagicPowor(index)
        txtGuard.Text = w_cls.Guard(index)
        txtMagicGuard.Text = w_cls.MagicGuard(index)
        txtInstantaneous.Text = w_cls.Instantaneous(index)
        txtTecnic.Text = w_cls.Tecnic(index)
        txtReflexes.Text = w_cls.Reflexes(index)
        txtCharm.Text = w_cls.Charm(index)
        txtMovingRange.Text = w_cls.MovingRange(index)
        txtRound.Text = w_cls.Round(index)
        txtMaxRound.Text = w_cls.MaxRound(index)

        lblUnitTypeID.Text = w_cls.UnitType(index)
        lblUnitTypeData.Text = clsMasterUnitType.Data(w_cls.UnitType(index))
        lblImgPiece.Text = w_cls.ImgPiece(index)

        ' Equipment names come from getNameFromID on the equipment master, not from Data as for
        ' sex, job and unit type.
        lblEquipmentRightID.Text = w_cls.getEquipmentRight(index)
        lblEquipmentRightData.Text = clsItemEquipmentMaster.getNameFromID(w_cls.getEquipmentRight(index))
        lblEquipmentLeftID.Text = w_cls.getEquipmentLeft(index)
        lblEquipmentLeftData.Text = clsItemEquipmentMaster.getNameFromID(w_cls.getEquipmentLeft(index))
        lblEquipmentHeadID.Text = w_cls.getEquipmentHead(index)
        lblEquipmentHeadData.Text = clsItemEquipmentMaster.getNameFromID(w_cls.getEquipmentHead(index))
        lblEquipmentBodyID.Text = w_cls.getEquipmentBody(index)
        lblEquipmentBodyData.Text = clsItemEquipmentMaster.getNameFromID(w_cls.getEquipmentBody(index))
        lblEquipmentFootID.Text = w_cls.getEquipmentFoot(index)
        lblEquipmentFootData.Text = clsItemEquipmentMaster.getNameFromID(w_cls.getEquipmentFoot(index))
        lblEquipmentAccessoriesID.Text = w_cls.getEquipmentAccessories(index)
        lblEquipmentAccessoriesData.Text = clsItemEquipmentMaster.getNameFromID(w_cls.getEquipmentAccessories(index))

        txtLVUPHP.Text = w_cls.LVUPHP(index)
        txtLVUMP.Text = w_cls.LVUMP(index)
        txtLVUPPowor.Text = w_cls.LVUPPowor(index)
        txtLVUPGuard.Text = w_cls.LVUPGuard(index)
        txtLVUPMagicGuard.Text = w_cls.LVUPMagicGuard(index)
        txtLVUPInstantaneous.Text = w_cls.LVUPInstantaneous(index)
        txtLVUPTecnic.Text = w_cls.LVUPTecnic(index)
        txtLVUPReflexes.Text = w_cls.LVUPReflexes(index)
        txtLVUPCharm.Text = w_cls.LVUPCharm(index)

        w_cls = Nothing

        ' The face preview is refreshed last, after lblImg.Text has been set from the selected
        ' record.
        SetBGI(picFace, PATH_FACE, lblImg.Text)
    End Sub

    Private Sub btnClearImg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearImg.Click
        ' Clearing the file name and calling SetBGI with it resets the face preview together with
        ' the label.
        lblImg.Text = ""
        SetBGI(picFace, PATH_FACE, lblImg.Text)
    End Sub
    Private Sub btnClearSex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearSex.Click
        ' Each clear button blanks both the ID label and its display label. Add reads only the ID
        ' labels, so a cleared slot is saved as an empty string.
        lblSexID.Text = ""
        lblSexData.Text = ""
    End Sub
    Private Sub btnClearJob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearJob.Click
        lblJobID.Text = ""
        lblJobData.Text = ""
    End Sub
    Private Sub btnClearUnitType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearUnitType.Click
        lblUnitTypeID.Text = ""
        lblUnitTypeData.Text = ""
    End Sub
    Private Sub btnClearImgPiece_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearImgPiece.Click
        ' The piece image has only a file-name label, so only that label is cleared.
        lblImgPiece.Text = ""
    End Sub
    Private Sub btnClearEquipmentRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearEquipmentRight.Click
        lblEquipmentRightID.Text = ""
        lblEquipmentRightData.Text = ""
    End Sub
    Private Sub btnClearEquipmentLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearEquipmentLeft.Click
        lblEquipmentLeftID.Text = ""
        lblEquipmentLeftData.Text = ""
    End Sub
    Private Sub btnClearEquipmentHead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearEquipmentHead.Click
        lblEquipmentHeadID.Text = ""
        lblEquipmentHeadData.Text = ""
    End Sub
    Private Sub btnClearEquipmentBody_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearEquipmentBody.Click
        lblEquipmentBodyID.Text = ""
        lblEquipmentBodyData.Text = ""
    End Sub
    Private Sub btnClearEquipmentFoot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearEquipmentFoot.Click
        lblEquipmentFootID.Text = ""
        lblEquipmentFootData.Text = ""
    End Sub
    Private Sub btnClearEquipmentAccessories_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearEquipmentAccessories.Click
        lblEquipmentAccessoriesID.Text = ""
        lblEquipmentAccessoriesData.Text = ""
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Close raises FormClosing above, which brings C_frmMenu back and closes the picker.
        Me.Close()
    End Sub

    Private Sub btnImportFace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportFace.Click
        ' Face and piece imports share the fbd object owned by C_frmMenu and differ only in the
        ' target path; this form is passed as the third argument.
        ImportFile(C_frmMenu.fbd, PATH_FACE, Me)
    End Sub
    Private Sub btnImportPiece_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportPiece.Click
        ImportFile(C_frmMenu.fbd, PATH_PIECE, Me)
    End Sub

    'チェックメソッド
    Private Sub txtLV_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLV.LostFocus
        ' Each of the 26 stat text boxes passed to AddOrUpdateRecord has a LostFocus handler like
        ' this, passing the box itself to ChkNum. A new stat field needs its own handler added
        ' here.
        ChkNum(txtLV)
    End Sub
    Private Sub txtExperience_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtExperience.LostFocus
        ChkNum(txtExperience)
    End Sub
    Private Sub txtHP_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHP.LostFocus
        ChkNum(txtHP)
    End Sub
    Private Sub txtMaxHP_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMaxHP.LostFocus
        ChkNum(txtMaxHP)
    End Sub
    Private Sub txtMP_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMP.LostFocus
        ChkNum(txtMP)
    End Sub
    Private Sub txtMaxMP_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMaxMP.LostFocus
        ChkNum(txtMaxMP)
    End Sub
    Private Sub txtPowor_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPowor.LostFocus
        ChkNum(txtPowor)
    End Sub
    Private Sub txtMagicPowor_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMagicPowor.LostFocus
        ChkNum(txtMagicPowor)
    End Sub
    Private Sub txtGuard_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGuard.LostFocus
        ChkNum(txtGuard)
    End Sub
    Private Sub txtMagicGuard_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMagicGuard.LostFocus
        ChkNum(txtMagicGuard)
    End Sub
    Private Sub txtInstantaneous_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInstantaneous.LostFocus
        ChkNum(txtInstantaneous)
    End Sub
    Private Sub txtTecnic_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTecnic.LostFocus
        ChkNum(txtTecnic)
    End Sub
    Private Sub txtReflexes_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtReflexes.LostFocus
        ChkNum(txtReflexes)
    End Sub
    Private Sub txtCharm_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCharm.LostFocus
        ChkNum(txtCharm)
    End Sub
    Private Sub txtMovingRange_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMovingRange.LostFocus
        ChkNum(txtMovingRange)
    End Sub
    Private Sub txtRound_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRound.LostFocus
        ChkNum(txtRound)
    End Sub
    Private Sub txtMaxRound_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMaxRound.LostFocus
        ChkNum(txtMaxRound)
    End Sub
    ''' <summary>
    ''' The level-up growth boxes are checked the same way. Their values fill the trailing LVUP
    ''' arguments of AddOrUpdateRecord in the same order as these handlers.
    ''' </summary>
    Private Sub txtLVUPHP_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLVUPHP.LostFocus
        ChkNum(txtLVUPHP)
    End Sub
    Private Sub txtLVUMP_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLVUMP.LostFocus
        ChkNum(txtLVUMP)
    End Sub
    Private Sub txtLVUPPowor_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLVUPPowor.LostFocus
        ChkNum(txtLVUPPowor)
    End Sub
    Private Sub txtLVUPGuard_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLVUPGuard.LostFocus
        ChkNum(txtLVUPGuard)
    End Sub
    Private Sub txtLVUPMagicGuard_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLVUPMagicGuard.LostFocus
        ChkNum(txtLVUPMagicGuard)
    End Sub
    Private Sub txtLVUPInstantaneous_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLVUPInstantaneous.LostFocus
        ChkNum(txtLVUPInstantaneous)
    End Sub
    Private Sub txtLVUPTecnic_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLVUPTecnic.LostFocus
        ChkNum(txtLVUPTecnic)
    End Sub
    Private Sub txtLVUPReflexes_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLVUPReflexes.LostFocus
        ChkNum(txtLVUPReflexes)
    End Sub
    Private Sub txtLVUPCharm_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLVUPCharm.LostFocus
        ' The last of the level-up checks; txtLVUPCharm is also the last form value passed to
        ' AddOrUpdateRecord before the fixed "1".
        ChkNum(txtLVUPCharm)
    End Sub

End Class
