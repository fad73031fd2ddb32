''' <summary>
''' Maintains the consumable item master held in clsItemConsumableMaster. A two-column list shows
''' each record's ID and name. Selecting a row copies every field of that record into the text boxes
''' and labels. The add/update button writes the fields back and saves the master to file, and the
''' delete button blanks the record's ID, then saves and reloads. The sex, job, status abnormality
''' and unit IDs are chosen through the shared C_frmMasterList form, which is told which master to
''' show and which two labels to fill before it is shown.
''' </summary>
Public Class C_frmItemC

    '画面が閉じられる際に呼ばれるメソッド
    Private Sub C_frmItemC_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing this screen shows the menu again and also closes the shared picker form, so a
        ' picker opened from one of the lookup buttons does not stay open after this screen is
        ' gone.
        Call C_frmMenu.Show()
        Call C_frmMasterList.Close()
    End Sub

    ''' <summary>
    ''' The list is set up as a details view with ID and name columns before the first DrowList,
    ''' because DrowList adds each item with exactly one subitem and expects these two columns to
    ''' exist.
    ''' </summary>
    Private Sub C_frmItemC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        'リストビュープロパティ設定
        lv_List.View = View.Details
        lv_List.HideSelection = True
        lv_List.FullRowSelect = True
        lv_List.CheckBoxes = False
        lv_List.HeaderStyle = ColumnHeaderStyle.Nonclickable

        'カラムを追加
        lv_List.Columns.Add("ID", 50, HorizontalAlignment.Left)
        lv_List.Columns.Add("名前", 150, HorizontalAlignment.Left)

        '一覧作成
        Call Me.DrowList()

    End Sub

    '一覧描写処理
    Private Sub DrowList()

        ' The list is rebuilt from scratch on each call, so calling it after a save or delete
        ' shows the master's current contents.
        Dim lvItem As ListViewItem
        Dim i As Integer

        'クリア
        lv_List.Items.Clear()

        '値設定
        With clsItemConsumableMaster
            ' The loop includes getLastIndex, so a last index of 2 gives rows 0, 1 and 2, and a
            ' last index of -1 gives no rows at all.
            For i = 0 To .getLastIndex Step 1
                '初期化
                lvItem = New ListViewItem
                ' The row text is the record ID, and the selection handler uses it to find the
                ' record again with getIndexFromID, so rows still map correctly after sorting. The
                ' ascending sort set after filling compares row text as strings, so "10" sorts
                ' before "9".
                lvItem.Text = .ID(i)
                lvItem.SubItems.Add(.Name(i))

                'アイテムリストに追加
                Call lv_List.Items.Add(lvItem)

            Next
        End With

        'ソート設定
        lv_List.Sorting = System.Windows.Forms.SortOrder.Ascending

    End Sub

    '********************
    '* パスCLS職業検索
    '********************
    Private Sub btnImg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImg.Click
        ' SetBGI reads lblImg.Text after subFile has run, so the preview follows whatever the
        ' label holds after the file step.
        Call subFile(PATH_IMG_ITEM, lblImg)
        Call SetBGI(picFace, PATH_IMG_ITEM, lblImg.Text)
    End Sub
    Private Sub btnSex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSex.Click
        ' Each lookup button gives the picker the master to list, plus the label that receives the
        ' chosen ID and the label that receives its display text. All three must be set before
        ' Show, because the same picker form is reused by every button.
        C_frmMasterList.parameterClsMaster = clsMasterSex
        C_frmMasterList.parameterObjID = lblSexID
        C_frmMasterList.parameterObjData = lblSexData
        Call C_frmMasterList.Show()
    End Sub
    Private Sub btnJob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJob.Click
        C_frmMasterList.parameterClsMaster = clsMasterJob
        C_frmMasterList.parameterObjID = lblJobID
        C_frmMasterList.parameterObjData = lblJobData
        Call C_frmMasterList.Show()
    End Sub
    Private Sub btnStatusAbnormality_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStatusAbnormality.Click
        C_frmMasterList.parameterClsMaster = clsMasterStatusAbnormality
        C_frmMasterList.parameterObjID = lblHealthID
        C_frmMasterList.parameterObjData = lblHealthData
        Call C_frmMasterList.Show()
    End Sub

    Private Sub btnUnit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnit.Click
        ' The unit lookup works the same way, but with clsUnitMaster and lblUnitName as the
        ' display label.
        C_frmMasterList.parameterClsMaster = clsUnitMaster
        C_frmMasterList.parameterObjID = lblUnitID
        C_frmMasterList.parameterObjData = lblUnitName
        Call C_frmMasterList.Show()
    End Sub

    '***********
    '* 更新・追加
    '***********
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        ' The ID is the key for both AddOrUpdateRecord and getIndexFromID, so an empty ID is
        ' rejected, and because of Trim an ID of only spaces is rejected too.
        If Trim(txtID.Text) = "" Then
            Call MsgBox("IDを入力してください。")
            Call txtID.Focus()
            Exit Sub
        End If

        '値設定
        With clsItemConsumableMaster
            ' CRLF is replaced before lone LF, so "a" CRLF "b" LF "c" becomes "a<BR>b<BR>c" with
            ' no stray CR left behind. The empty strings and "9999" are fixed values for positions
            ' this form does not edit. The stat boxes are passed as raw text, since numeric checks
            ' run only when each box loses focus.
            Call .AddOrUpdateRecord(txtID.Text, txtName.Text, "", Replace(Replace(txtNote.Text, vbCrLf, "<BR>"), vbLf, "<BR>"), lblImg.Text, lblSexID.Text, txtPrice.Text, "9999", lblJobID.Text, lblHealthID.Text, lblUnitID.Text, _
                                    txtLV.Text, txtExperience.Text, txtHP.Text, txtMaxHP.Text, txtMP.Text, txtMaxMP.Text, txtPowor.Text, txtMagicPowor.Text, txtGuard.Text, txtMagicGuard.Text, txtInstantaneous.Text, txtTecnic.Text, txtReflexes.Text, txtCharm.Text, txtMovingRange.Text, txtRound.Text, txtMaxRound.Text, _
                                    "", "", "", "")
            ' Every add or update is written to file at once, not when the form closes.
            Call .HashToFile()
        End With

        '一覧作成
        Call Me.DrowList()

        '初期化
        txtID.Text = ""
    End Sub

    '*******
    '* 削除
    '*******
    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click

        Dim Index As Integer

        If Trim(txtID.Text) = "" Then
            Call MsgBox("IDを入力してください。")
            Call txtID.Focus()
            Exit Sub
        End If
        ' A negative index means the ID is not in the master, and in that case the delete ends
        ' quietly without a message.
        Index = clsItemConsumableMaster.getIndexFromID(Trim(txtID.Text))
        If Index < 0 Then
            Exit Sub
        End If

        '削除
        With clsItemConsumableMaster
            ' The record is removed by blanking its ID. The master is then written out and read
            ' back, so the indexes DrowList and the selection handler use come from the reloaded
            ' data.
            .ID(Index) = ""
            '保存
            Call .HashToFile()
            '再読込
            Call .FileToHash()
        End With

        '一覧作成
        Call Me.DrowList()
    End Sub

    ''' <summary>
    ''' Every key press in the list passes its event args to NoShiftKey.
    ''' </summary>
    Private Sub lv_List_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lv_List.KeyDown

        'シフトキー押下された場合
        Call NoShiftKey(e)
    End Sub

    '******************
    '* IDクリック時表示
    '******************
    Private Sub lv_List_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_List.SelectedIndexChanged

        Dim idx As Integer

        ' With no rows or no focused row there is nothing to look up.
        If lv_List.Items.Count <= 0 OrElse lv_List.FocusedItem Is Nothing Then
            Exit Sub
        End If

        '選択されたインデックスを取得する
        idx = clsItemConsumableMaster.getIndexFromID(lv_List.FocusedItem.Text)

        '値設定
        With clsItemConsumableMaster
            ' idx is not checked here. This relies on the focused row's text being an ID in the
            ' master, which holds because DrowList builds every row from that master.
            txtID.Text = .ID(idx)
            txtName.Text = .Name(idx)
            ' This reverses the <BR> encoding used on save, so a note typed with lone LF line
            ' breaks comes back with CRLF.
            txtNote.Text = Replace(.Note(idx), "<BR>", vbCrLf)
            lblImg.Text = .Img(idx)
            lblSexID.Text = .Sex(idx)
            txtPrice.Text = .Price(idx)

            '性別名称を表示
            lblSexData.Text = clsMasterSex.Data(.Sex(idx))

            ' The job, health and unit names are looked up from their masters as well.
            lblJobID.Text = .Job(idx)
            lblHealthID.Text = .Health(idx)
            lblUnitID.Text = .UnitID(idx)
            lblHealthData.Text = clsMasterStatusAbnormality.Data(.Health(idx))
            ' The unit name comes from getNameFromID, while sex, health and job names come from
            ' each master's Data looked up by ID.
            lblUnitName.Text = clsUnitMaster.getNameFromID(.UnitID(idx))

            '兵種名称を表示
            lblJobData.Text = clsMasterJob.Data(.Job(idx))

            ' The stats are copied in the same order that btnAdd_Click passes them to
            ' AddOrUpdateRecord, which helps when adding or moving a field in both places.
            txtLV.Text = .LV(idx)
            txtExperience.Text = .Experience(idx)
            txtHP.Text = .HP(idx)
            txtMaxHP.Text = .MaxHP(idx)
            txtMP.Text = .MP(idx)
            txtMaxMP.Text = .MaxMP(idx)
            txtPowor.Text = .Powor(idx)
            txtMagicPowor.Text = .MagicPowor(idx)
            txtGuard.Text = .Guard(idx)
            txtMagicGuard.Text = .MagicGuard(idx)
            txtInstantaneous.Text = .Instantaneous(idx)
            txtTecnic.Text = .Tecnic(idx)
            txtReflexes.Text = .Reflexes(idx)
            txtCharm.Text = .Charm(idx)
            txtMovingRange.Text = .MovingRange(idx)
            txtRound.Text = .Round(idx)
            txtMaxRound.Text = .MaxRound(idx)
        End With

        '画像表示
        Call SetBGI(picFace, PATH_IMG_ITEM, lblImg.Text)
    End Sub

    '併設クリア
    Private Sub btnClearImg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearImg.Click
        '初期化
        lblImg.Text = ""
    End Sub
    ''' <summary>
    ''' Each clear button empties both the ID label and its display label, so the next save writes
    ''' an empty ID for that field.
    ''' </summary>
    Private Sub btnClearSex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearSex.Click
        '初期化
        lblSexID.Text = ""
        lblSexData.Text = ""
    End Sub
    Private Sub btnClearJob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearJob.Click
        '初期化
        lblJobID.Text = ""
        lblJobData.Text = ""
    End Sub
    Private Sub btnClearHealth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearHealth.Click
        '初期化
        lblHealthID.Text = ""
        lblHealthData.Text = ""
    End Sub
    Private Sub btnClearUnit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearUnit.Click
        '初期化
        lblUnitID.Text = ""
        lblUnitName.Text = ""
    End Sub

    '画面を閉じる
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Close raises FormClosing, which is where the menu is shown again.
        Call Me.Close()
    End Sub

    '画像取り込み
    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        ' The import borrows the menu form's fbd dialog and passes this form to ImportFile.
        Call ImportFile(C_frmMenu.fbd, PATH_IMG_ITEM, Me)
    End Sub

    '**************
    '* 数値チェック
    '**************
    Private Sub txtPrice_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrice.LostFocus
        ' Numeric checks run through ChkNum on LostFocus for each stat box, so a value is checked
        ' when the user leaves the box rather than when the record is saved.
        Call ChkNum(txtPrice)
    End Sub
    Private Sub txtLV_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLV.LostFocus
        Call ChkNum(txtLV)
    End Sub
    Private Sub txtExperience_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtExperience.LostFocus
        Call ChkNum(txtExperience)
    End Sub
    Private Sub txtHP_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHP.LostFocus
        Call ChkNum(txtHP)
    End Sub
    Private Sub txtMaxHP_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMaxHP.LostFocus
        Call ChkNum(txtMaxHP)
    End Sub
    Private Sub txtMP_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMP.LostFocus
        Call ChkNum(txtMP)
    End Sub
    Private Sub txtMaxMP_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMaxMP.LostFocus
        Call ChkNum(txtMaxMP)
    End Sub
    Private Sub txtPowor_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPowor.LostFocus
        Call ChkNum(txtPowor)
    End Sub
    Private Sub txtMagicPowor_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMagicPowor.LostFocus
        Call ChkNum(txtMagicPowor)
    End Sub
    Private Sub txtGuard_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGuard.LostFocus
        Call ChkNum(txtGuard)
    End Sub
    Private Sub txtMagicGuard_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMagicGuard.LostFocus
        Call ChkNum(txtMagicGuard)
    End Sub
    Private Sub txtInstantaneous_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInstantaneous.LostFocus
        Call ChkNum(txtInstantaneous)
    End Sub
    Private Sub txtTecnic_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTecnic.LostFocus
        Call ChkNum(txtTecnic)
    End Sub
    Private Sub txtReflexes_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtReflexes.LostFocus
        Call ChkNum(txtReflexes)
    End Sub
    Private Sub txtCharm_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCharm.LostFocus
        Call ChkNum(txtCharm)
    End Sub
    Private Sub txtMovingRange_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMovingRange.LostFocus
        Call ChkNum(txtMovingRange)
    End Sub
    Private Sub txtRound_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRound.LostFocus
        Call ChkNum(txtRound)
    End Sub
    Private Sub txtMaxRound_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMaxRound.LostFocus
        Call ChkNum(txtMaxRound)
    End Sub

End Class
