''' <summary>
''' Shows the player's units in a list view, a detail panel for the unit in focus, and a table of
''' the attacks or magic that unit can use. Other code calls FormLoad9 to fill the list from
''' clsUnitPlayres. The Load handler must already have added the columns, because FormLoad9 indexes
''' Columns(0). When the focused row changes, the detail panel is redrawn and the magic table is
''' cleared. When checkboxes are shown, ticking rows updates a count label, and leaving the list
''' with the mouse writes the ticks back to clsUnitPlayres.Sally. lblUnitID.Text holds the ID of the
''' unit on display, and the magic and equipment buttons read it. The equipment and close buttons
''' close this form and open another one.
''' </summary>
Public Class frmUnit

    Private parameterUnitID As String
    Private parameterShowCheckBox As Boolean
    Public sUnitListSE As String
    Public SEChangeEquipment As String
    Public SEMatterAttack As String
    Public SEMagicAttack As String
    Public SEMagicRecovery As String
    Public SE_BTN_ClOSE As String
    ''' <summary>
    ''' Holds the ID of the last unit whose details were shown, so a selection event for the same
    ''' row does not replay the sound or redraw. FormLoad9 resets it to "", so the first selection
    ''' after a load always triggers both.
    ''' </summary>
    Private sFocusedItemText As Object = ""

    ''' <summary>
    ''' These values choose both the clsMagic2 source and the column headings in DrowMagicList. A
    ''' value outside 1 to 3 makes DrowMagicList report an error after it has written the first two
    ''' headings.
    ''' </summary>
    Private Const MATTER_ATTACK As Integer = 1      '開く魔法ファイル区別
    Private Const MAGIC_ATTACK As Integer = 2       '同上
    Private Const MAGIC_RECOVERY As Integer = 3     '同上

    ''' <summary>
    ''' Fills the unit list and shows the details of UnitID. ShowCheckBox switches sally selection
    ''' on or off. The list is rebuilt from scratch on each call, and the focus memory is reset. The
    ''' call ends by closing the loading form.
    ''' </summary>
    Public Sub FormLoad9(ByRef UnitID As String, ByRef ShowCheckBox As Boolean)
        WindowState = FormWindowState.Maximized
        parameterUnitID = UnitID
        parameterShowCheckBox = ShowCheckBox
        Dim iCount As Integer
        ' There is one slot per unit record, indexes 0 to getLastIndex. For example, a last index
        ' of 4 gives five rows.
        Dim item(clsUnitPlayres.getLastIndex) As ListViewItem
        Dim sTmp As String

        If parameterShowCheckBox = False Then
            lblSumUnit.Visible = False
        End If

        lv_UnitList.CheckBoxes = parameterShowCheckBox
        If parameterShowCheckBox = True Then
            sTmp = clsMasterConvertTerms.Data("frmUnit_Sally")
        Else
            sTmp = ""
        End If
        ' The first column header names the sally column only when checkboxes are in use;
        ' otherwise it is blank.
        lv_UnitList.Columns(0).Text = sTmp


        'カーソル位置のみ記憶。選択し直しからスタート
        lv_UnitList.Items.Clear()
        For iCount = 0 To clsUnitPlayres.getLastIndex
            item(iCount) = New ListViewItem
            item(iCount).Text = clsUnitPlayres.ID(iCount)
            item(iCount).SubItems.Add(clsUnitPlayres.LV(iCount))
            item(iCount).SubItems.Add(clsUnitPlayres.Name(iCount))
            item(iCount).SubItems.Add(clsMasterUnitType.Data(clsUnitPlayres.UnitType(iCount)))
            ' 参加チェックセットで表示する
            sTmp = Trim(clsUnitPlayres.Sally(iCount))
            ' Sally "1" ticks the row and "0" clears it. Any other value leaves the new item at
            ' its default state, which is unchecked.
            If sTmp = "1" Then
                item(iCount).Checked = True
            ElseIf sTmp = "0" Then
                item(iCount).Checked = False
            End If
            lv_UnitList.Items.Add(item(iCount))
        Next iCount

        If parameterShowCheckBox = False Then
            lblSumUnit.Visible = False
        End If

        ' If the ID is blank, ShowDetail hides the whole detail panel.
        ShowDetail(parameterUnitID)

        '参加人数を表示する
        subDrowSumUnit()

        sFocusedItemText = ""

        frmLoadingData.CloseFrm()
    End Sub

    ''' <summary>
    ''' Runs when the form loads. It builds the four unit columns and the seven magic columns. Later
    ''' code changes the header texts by index but never adds or removes columns.
    ''' </summary>
    Private Sub frmUnit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim item(clsUnitPlayres.getLastIndex) As ListViewItem

        ControlBox = False

        ConIni(Me)

        lblLV.TextAlign = ContentAlignment.MiddleCenter
        btnMagicAttack.TextAlign = ContentAlignment.MiddleCenter
        btnMagicRecovery.TextAlign = ContentAlignment.MiddleCenter
        btnMatterAttack.TextAlign = ContentAlignment.MiddleCenter
        btnEquipmentRight.TextAlign = ContentAlignment.MiddleCenter
        btnEquipmentLeft.TextAlign = ContentAlignment.MiddleCenter
        btnEquipmentHead.TextAlign = ContentAlignment.MiddleCenter
        btnEquipmentBody.TextAlign = ContentAlignment.MiddleCenter
        btnEquipmentFoot.TextAlign = ContentAlignment.MiddleCenter
        btnClose.TextAlign = ContentAlignment.MiddleCenter

        '
        ' 一覧テーブル作成
        '
        lv_UnitList.View = View.Details
        lv_UnitList.HideSelection = True
        lv_UnitList.FullRowSelect = True
        ' Column 0 holds the unit ID and starts with a blank header; FormLoad9 sets its header
        ' depending on whether checkboxes are shown. The selection handler and the mouse-leave
        ' handler read the ID back from Item.Text.
        lv_UnitList.Columns.Add("", 80, HorizontalAlignment.Left)
        lv_UnitList.Columns.Add(clsMasterConvertTerms.Data("frmUnit_LV"), 40, HorizontalAlignment.Left)
        lv_UnitList.Columns.Add(clsMasterConvertTerms.Data("frmUnit_UnitName"), 290, HorizontalAlignment.Left)
        lv_UnitList.Columns.Add(clsMasterConvertTerms.Data("frmUnit_UnitType"), 100, HorizontalAlignment.Left)
        lv_UnitList.HeaderStyle = ColumnHeaderStyle.Nonclickable

        '
        ' 魔法一覧テーブル作成
        '
        lv_Magic.BorderStyle = BORDER_STYLE
        lv_Magic.View = View.Details
        lv_Magic.FullRowSelect = True
        lv_Magic.HideSelection = True
        ' All headers start blank; DrowMagicList fills them for the chosen list kind, and
        ' ClearMagicList blanks them again.
        lv_Magic.Columns.Add("", 300, HorizontalAlignment.Left)
        lv_Magic.Columns.Add("", 100, HorizontalAlignment.Left)
        lv_Magic.Columns.Add("", 100, HorizontalAlignment.Left)
        lv_Magic.Columns.Add("", 100, HorizontalAlignment.Left)
        lv_Magic.Columns.Add("", 100, HorizontalAlignment.Left)
        lv_Magic.Columns.Add("", 100, HorizontalAlignment.Left)
        lv_Magic.Columns.Add("", 2000, HorizontalAlignment.Left)
        lv_Magic.HeaderStyle = ColumnHeaderStyle.Nonclickable

        lblNote.TextAlign = ContentAlignment.TopLeft

    End Sub
    ''' <summary>
    ''' Counts the ticked rows and shows that count next to the sally limit taken from frmCampe. For
    ''' example, three ticked rows give "&lt;selected term&gt;:3", a line break, then "&lt;max
    ''' term&gt;:" followed by the limit. It only displays the figures; it does not stop the player
    ''' ticking more than the limit.
    ''' </summary>
    Private Sub subDrowSumUnit()
        Dim sumUnitItem As Integer
        Dim Item As ListViewItem

        sumUnitItem = 0
        For Each Item In lv_UnitList.Items
            If Item.Checked Then
                sumUnitItem = sumUnitItem + 1
            End If
        Next Item
        lblSumUnit.Text = clsMasterConvertTerms.Data("frmUnit_SumOfSlected") & ":" & sumUnitItem & vbCrLf & clsMasterConvertTerms.Data("frmUnit_MaxUnitAbleToSally") & ":" & frmCampe.sMaxUnitAbleToSally
    End Sub


    'フォーカスはListView上にあるが、Checkボックスをキーで制御する為
    'キーアップしてから側面ロックする方法をとると、キーアップにListViewのチェック状態が反映されない
    '（キーダウンなら反映されるが）
    'よってキーダウンで側面をロックしてしまう
    Private Sub lv_UnitList_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lv_UnitList.KeyDown
        NoShiftKey(e)       'キーダウンで左右キーを無効にする
    End Sub

    ''' <summary>
    ''' Copies each row's tick back to its unit's Sally value, "1" for ticked and "0" for not. In
    ''' the shown code this is the only place the ticks are saved, so they reach clsUnitPlayres only
    ''' when the pointer leaves the list.
    ''' </summary>
    Private Sub lv_UnitList_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lv_UnitList.MouseLeave
        Dim iID As Integer
        Dim Item As ListViewItem


        'チェック状態をセットする
        For Each Item In lv_UnitList.Items
            iID = clsUnitPlayres.getIndexFromID(Item.Text)
            If iID < 0 Then
                ErrMsg("wrong UnitID at Text in ListView. Text:" & Item.Text, "")
            End If
            If Item.Checked Then
                clsUnitPlayres.Sally(iID) = "1"
            Else
                clsUnitPlayres.Sally(iID) = "0"
            End If
        Next Item

    End Sub

    ''' <summary>
    ''' Uses FocusedItem rather than the selection collection. The event also fires while the
    ''' selection is being cleared, and comparing with sFocusedItemText makes sure only a real
    ''' change of unit plays the sound and redraws.
    ''' </summary>
    Private Sub lv_UnitList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lv_UnitList.SelectedIndexChanged
        Dim sUnitID As String

        If lv_UnitList.Items.Count <= 0 Then
            Return
        End If

        'フォーカスが決まっていない場合は、 何もしない
        If lv_UnitList.FocusedItem Is Nothing Then
            Return
        End If

        'カーソル位置と前のカーソル位置を比較して、
        '変わっている場合は詳細を表示する
        sUnitID = lv_UnitList.FocusedItem.Text
        If sFocusedItemText <> sUnitID Then
            sFocusedItemText = sUnitID
            PlaySE(sUnitListSE)
            ShowDetail(sUnitID)
            ' The magic table belongs to the unit shown before, so it is emptied until one of the
            ' three list buttons is pressed again.
            ClearMagicList()
        End If
    End Sub

    ''' <summary>
    ''' Keeps the count label up to date on every tick or untick. Saving the ticks is left to the
    ''' mouse-leave handler.
    ''' </summary>
    Private Sub lv_UnitList_ItemChecked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles lv_UnitList.ItemChecked
        subDrowSumUnit()
    End Sub

    ''' <summary>
    ''' Fills the detail panel for one unit. A blank ID hides every detail control and returns
    ''' without changing any text. If the ID is not found, an error is shown and the controls stay
    ''' visible with their previous contents. lblUnitID.Text is set here, and the magic and
    ''' equipment buttons later read it back.
    ''' </summary>
    Public Sub ShowDetail(ByRef sUnitID As String)
        Dim iID As Integer
        Dim sTmp As String

        '未選択
        If Trim(sUnitID) = "" Then
            lblName.Visible = False
            lblUnitID.Visible = False
            lblLV.Visible = False
            lblPosition.Visible = False
            lblImg.Visible = False
            lblNote.Visible = False
            lblRound.Visible = False
            lblJob.Visible = False
            lblMovingRange.Visible = False
            lblSex.Visible = False
            lblUnitType.Visible = False
            lblEquipmentRight.Visible = False
            btnEquipmentRight.Visible = False
            lblStatus2.Visible = False
            lblEquipmentLeft.Visible = False
            btnEquipmentLeft.Visible = False
            lblEquipmentHead.Visible = False
            btnEquipmentHead.Visible = False
            lblEquipmentBody.Visible = False
            btnEquipmentBody.Visible = False
            lblEquipmentFoot.Visible = False
            btnEquipmentFoot.Visible = False
            lblEquipmentAccessories.Visible = False
            btnEquipmentAccessories.Visible = False
            lv_Magic.Visible = False
            btnMatterAttack.Visible = False
            btnMagicAttack.Visible = False
            btnMagicRecovery.Visible = False
            Return
        Else
            lblName.Visible = True
            lblUnitID.Visible = True
            lblLV.Visible = True
            lblPosition.Visible = True
            lblImg.Visible = True
            lblNote.Visible = True
            lblRound.Visible = True
            lblJob.Visible = True
            lblMovingRange.Visible = True
            lblSex.Visible = True
            lblUnitType.Visible = True
            lblEquipmentRight.Visible = True
            btnEquipmentRight.Visible = True
            lblStatus2.Visible = True
            lblEquipmentLeft.Visible = True
            btnEquipmentLeft.Visible = True
            lblEquipmentHead.Visible = True
            btnEquipmentHead.Visible = True
            lblEquipmentBody.Visible = True
            btnEquipmentBody.Visible = True
            lblEquipmentFoot.Visible = True
            btnEquipmentFoot.Visible = True
            lblEquipmentAccessories.Visible = True
            btnEquipmentAccessories.Visible = True
            lv_Magic.Visible = True
            btnMatterAttack.Visible = True
            btnMagicAttack.Visible = True
            btnMagicRecovery.Visible = True
        End If

        iID = clsUnitPlayres.getIndexFromID(sUnitID)
        If iID < 0 Then
            ErrMsg("wrong UnitID at ShowUnitDeteil. UnitID:" & sUnitID, "")
            Exit Sub
        End If

        ' This label is the shared state the list buttons and subOpenEqu check; once it is blank,
        ' those buttons do nothing.
        lblUnitID.Text = sUnitID
        lblName.Text = clsUnitPlayres.Name(iID)
        lblPosition.Text = clsUnitPlayres.Position(iID)
        SetBGI(lblImg, PATH_FACE, clsUnitPlayres.Img(iID))
        lblNote.Text = clsUnitPlayres.Note(iID)
        lblJob.Text = clsMasterJob.Data(clsUnitPlayres.Job(iID))
        lblSex.Text = clsMasterSex.Data(clsUnitPlayres.Sex(iID))
        lblUnitType.Text = clsMasterUnitType.Data(clsUnitPlayres.UnitType(iID))
        lblLV.Text = clsMasterConvertTerms.Data("frmUnit_LV") & ":" & clsUnitPlayres.LV(iID)
        lblMovingRange.Text = clsMasterConvertTerms.Data("frmUnit_MovingRange") & ":" & clsUnitPlayres.MovingRange(iID)
        ' Shown as current over maximum; for example, Round 2 with MaxRound 5 gives "<round
        ' term>:2/5".
        lblRound.Text = clsMasterConvertTerms.Data("frmUnit_Round") & ":" & clsUnitPlayres.Round(iID) & "/" & clsUnitPlayres.MaxRound(iID)

        ' Builds six lines of "name:value" pairs separated by three spaces. The HP and MP lines
        ' show the Sum_ values as current over maximum.
        sTmp = ""
        sTmp = sTmp & clsMasterConvertTerms.Data("frmUnit_Experience") & ":" & clsUnitPlayres.Experience(iID) & "   "
        sTmp = sTmp & vbCrLf
        sTmp = sTmp & clsMasterConvertTerms.Data("frmUnit_HP") & ":" & clsUnitPlayres.Sum_HP(iID) & "/" & clsUnitPlayres.Sum_MaxHP(iID) & "   "
        sTmp = sTmp & clsMasterConvertTerms.Data("frmUnit_MP") & ":" & clsUnitPlayres.Sum_MP(iID) & "/" & clsUnitPlayres.Sum_MaxMP(iID) & "   "
        sTmp = sTmp & vbCrLf
        sTmp = sTmp & clsMasterConvertTerms.Data("frmUnit_Powor") & ":" & clsUnitPlayres.Sum_Powor(iID) & "   "
        sTmp = sTmp & clsMasterConvertTerms.Data("frmUnit_MagicPowor") & ":" & clsUnitPlayres.Sum_MagicPowor(iID) & "   "
        sTmp = sTmp & vbCrLf
        sTmp = sTmp & clsMasterConvertTerms.Data("frmUnit_Guard") & ":" & clsUnitPlayres.Sum_Guard(iID) & "   "
        sTmp = sTmp & clsMasterConvertTerms.Data("frmUnit_MagicGuard") & ":" & clsUnitPlayres.Sum_MagicGuard(iID) & "   "
        sTmp = sTmp & vbCrLf
        sTmp = sTmp & clsMasterConvertTerms.Data("frmUnit_Instantaneous") & ":" & clsUnitPlayres.Sum_Instantaneous(iID) & "   "
        sTmp = sTmp & clsMasterConvertTerms.Data("frmUnit_Tecnic") & ":" & clsUnitPlayres.Sum_Tecnic(iID) & "   "
        sTmp = sTmp & vbCrLf
        sTmp = sTmp & clsMasterConvertTerms.Data("frmUnit_Reflexes") & ":" & clsUnitPlayres.Sum_Reflexes(iID) & "   "
        sTmp = sTmp & clsMasterConvertTerms.Data("frmUnit_Charm") & ":" & clsUnitPlayres.Sum_Charm(iID) & "   "
        lblStatus2.Text = sTmp

        ' The keys "1" to "6" are the same position codes the equipment buttons pass to
        ' subOpenEqu. An empty slot shows only the position name, because EquName returns "" for
        ' it.
        lblEquipmentRight.Text = clsMasterEquipmentPosition.Data("1") & EquName(clsUnitPlayres.getEquipmentRight(iID))
        lblEquipmentLeft.Text = clsMasterEquipmentPosition.Data("2") & EquName(clsUnitPlayres.getEquipmentLeft(iID))
        lblEquipmentHead.Text = clsMasterEquipmentPosition.Data("3") & EquName(clsUnitPlayres.getEquipmentHead(iID))
        lblEquipmentBody.Text = clsMasterEquipmentPosition.Data("4") & EquName(clsUnitPlayres.getEquipmentBody(iID))
        lblEquipmentFoot.Text = clsMasterEquipmentPosition.Data("5") & EquName(clsUnitPlayres.getEquipmentFoot(iID))
        lblEquipmentAccessories.Text = clsMasterEquipmentPosition.Data("6") & EquName(clsUnitPlayres.getEquipmentAccessories(iID))

    End Sub

    ''' <summary>
    ''' Returns ":" followed by the equipped item's name, ready to append to a position label. It
    ''' returns "" for a blank ID, and also for an ID not found in clsItemEquippedPlayres, which
    ''' shows an error first.
    ''' </summary>
    Private Function EquName(ByRef ItemID As String) As String
        Dim iID As Integer
        Dim sResult As String

        sResult = ""
        If Trim(ItemID) = "" Then

        Else
            iID = clsItemEquippedPlayres.getIndexFromID(ItemID)
            If iID < 0 Then
                ErrMsg("item not be at clsItemEquippedPlayres. ItemID:" & ItemID, "")
            Else
                sResult = ":" & clsItemEquippedPlayres.Name(iID)
            End If
        End If

        EquName = sResult
    End Function

   
    ''' <summary>
    ''' After the form appears, highlights the row whose trimmed ID matches the one passed to
    ''' FormLoad9, stopping at the first match. It then calls ShowDetail directly instead of relying
    ''' on the selection handler, which returns when no item has focus.
    ''' </summary>
    Private Sub frmUnit_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        If Not (Trim(parameterUnitID) = "") Then
            For Each item As ListViewItem In lv_UnitList.Items
                If Trim(item.Text) = Trim(parameterUnitID) Then
                    item.Selected = True
                    Exit For
                End If
            Next item
            ShowDetail(parameterUnitID)


        End If
    End Sub

    ''' <summary>
    ''' All three list buttons do nothing while no unit is on display. Otherwise each plays its own
    ''' sound and draws the matching list kind for the unit in lblUnitID.
    ''' </summary>
    Private Sub btnShowMatterAttack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMatterAttack.Click
        If Trim(lblUnitID.Text) = "" Then
            Return
        End If

        PlaySE(SEMatterAttack)
        DrowMagicList(lblUnitID.Text, MATTER_ATTACK)
    End Sub
    Private Sub btnShowMagicAttack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMagicAttack.Click
        If Trim(lblUnitID.Text) = "" Then
            Return
        End If

        PlaySE(SEMagicAttack)
        DrowMagicList(lblUnitID.Text, MAGIC_ATTACK)
    End Sub
    Private Sub btnShowMagicRecovery_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMagicRecovery.Click
        If Trim(lblUnitID.Text) = "" Then
            Return
        End If

        PlaySE(SEMagicRecovery)
        DrowMagicList(lblUnitID.Text, MAGIC_RECOVERY)
    End Sub
    ''' <summary>
    ''' Clears and then refills lv_Magic with the entries of one clsMagic2 source that the given
    ''' unit may use. Column 2 changes meaning with the kind: power correction for the two attack
    ''' kinds, HP recovery for the recovery kind.
    ''' </summary>
    Private Sub DrowMagicList(ByRef prmUnitID As String, ByVal prmKbnFile As Integer)

        Dim bJudge As Boolean
        Dim magic As clsMagic2
        Dim iMagic As Integer
        Dim iUnit As Integer
        Dim lstItem As ListViewItem
        Dim sTmp As String

        If Trim(prmUnitID) = "" Then
            Return
        End If

        ClearMagicList()

        'テーブル列を作る
        Select Case prmKbnFile
            Case MATTER_ATTACK
                sTmp = clsMasterConvertTerms.Data("frmUnit_MatterAttack")
            Case MAGIC_ATTACK
                sTmp = clsMasterConvertTerms.Data("frmUnit_MagicAttack")
            Case MAGIC_RECOVERY
                sTmp = clsMasterConvertTerms.Data("frmUnit_MagicRecovery")
            Case Else
                sTmp = ""
        End Select
        lv_Magic.Columns(0).Text = sTmp
        lv_Magic.Columns(1).Text = clsMasterConvertTerms.Data("frmUnit_MPConsumption") 'MP消費
        Select Case prmKbnFile
            Case MATTER_ATTACK, MAGIC_ATTACK
                sTmp = clsMasterConvertTerms.Data("frmUnit_Powor")                      '威力補正
            Case MAGIC_RECOVERY
                sTmp = clsMasterConvertTerms.Data("frmUnit_ValluHPRecovery")            'Valu→HP回復量
            Case Else
                sTmp = ""
        End Select
        lv_Magic.Columns(2).Text = sTmp
        lv_Magic.Columns(3).Text = clsMasterConvertTerms.Data("frmUnit_MinRange")     '最小範囲
        lv_Magic.Columns(4).Text = clsMasterConvertTerms.Data("frmUnit_MaxRange")     '最大範囲
        lv_Magic.Columns(5).Text = clsMasterConvertTerms.Data("frmUnit_AriaOfWeapon")  '効果範囲
        lv_Magic.Columns(6).Text = clsMasterConvertTerms.Data("frmUnit_Note")           'コメント

        Select Case prmKbnFile
            Case MATTER_ATTACK
                magic = clsMatterAttack
            Case MAGIC_ATTACK
                magic = clsMagicAttack
            Case MAGIC_RECOVERY
                magic = clsMagicRecovery
            Case Else
                ErrMsg("prmKbnFile is wrong at frmMagic. prmKbnFile:" & prmKbnFile, "")
                Exit Sub
        End Select

        ' If the ID is not found, an error is reported, but the loop below still runs with the
        ' negative index.
        iUnit = clsUnitPlayres.getIndexFromID(prmUnitID)
        If iUnit < 0 Then
            ErrMsg("wronge UnitID at DrowMagicList. UnitID:" & prmUnitID, "")
        End If
        For iMagic = 0 To magic.getLastIndex
            bJudge = False
            '職業、LVに合致したものだけを取り出す
            '但し該当ユニットに限っては、LV条件無視でリストアップ
            If Trim(magic.Job(iMagic)) = Trim(clsUnitPlayres.Job(iUnit)) And _
               Val(Trim(magic.LV(iMagic))) <= Val(Trim(clsUnitPlayres.LV(iUnit))) Then
                bJudge = True
            End If
            ' An entry tied to this unit's ID is included whatever its job or level.
            If Trim(magic.UnitID(iMagic)) = Trim(prmUnitID) Then
                bJudge = True
            End If

            '使用可能なもの以外は除外する
            'このシステムで使えない魔法は使えないとする
            If Not (Trim(magic.AbleToUse(iMagic)) = "1") Then
                bJudge = False
            End If

            If bJudge = True Then
                lstItem = New ListViewItem
                lstItem.Text = magic.Name(iMagic)
                lstItem.SubItems.Add(magic.MPConsumption(iMagic))
                ' Matter attacks show the physical correction and magic attacks show the magic
                ' correction, while recovery shows the HP value, matching the heading set above.
                Select Case prmKbnFile
                    Case MATTER_ATTACK
                        sTmp = magic.PoworCorrectionValue(iMagic)
                    Case MAGIC_ATTACK
                        sTmp = magic.MagicPoworCorrectionValue(iMagic)
                    Case MAGIC_RECOVERY
                        sTmp = magic.HP(iMagic)
                    Case Else
                        sTmp = ""
                End Select
                lstItem.SubItems.Add(sTmp)
                lstItem.SubItems.Add(magic.MinRange(iMagic))
                lstItem.SubItems.Add(magic.MaxRange(iMagic))
                lstItem.SubItems.Add(magic.AriaOfWeapon(iMagic))
                ' Removes "<BR>" markers from the note so it fits on a single list line.
                lstItem.SubItems.Add(Replace(magic.Note(iMagic), "<BR>", ""))

                lv_Magic.Items.Add(lstItem)
            End If
        Next iMagic
    End Sub

    ''' <summary>
    ''' Blanks all seven headers as well as the rows, so an empty table shows no heading from an
    ''' earlier list.
    ''' </summary>
    Private Sub ClearMagicList()
        lv_Magic.Columns(0).Text = ""
        lv_Magic.Columns(1).Text = ""
        lv_Magic.Columns(2).Text = ""
        lv_Magic.Columns(3).Text = ""
        lv_Magic.Columns(4).Text = ""
        lv_Magic.Columns(5).Text = ""
        lv_Magic.Columns(6).Text = ""
        lv_Magic.Items.Clear()
    End Sub


    ''' <summary>
    ''' Uses the same key filter as the unit list.
    ''' </summary>
    Private Sub lv_Magic_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lv_Magic.KeyDown
        NoShiftKey(e)
    End Sub

    ''' <summary>
    ''' Each equipment button passes its position code, 1 to 6, which is converted to the String
    ''' parameter. These codes match the keys used for the labels in ShowDetail.
    ''' </summary>
    Private Sub btnChangeEquipmentRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquipmentRight.Click
        subOpenEqu(1)
    End Sub

    Private Sub btnEquipmentLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquipmentLeft.Click
        subOpenEqu(2)
    End Sub

    Private Sub btnEquipmentHead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquipmentHead.Click
        subOpenEqu(3)
    End Sub

    Private Sub btnEquipmentBody_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquipmentBody.Click
        subOpenEqu(4)
    End Sub

    Private Sub btnEquipmentFoot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquipmentFoot.Click
        subOpenEqu(5)
    End Sub

    Private Sub btnEquipmentAccessories_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquipmentAccessories.Click
        subOpenEqu(6)
    End Sub

    ''' <summary>
    ''' Plays the close sound, closes this form and goes back to frmCampe. It then closes the
    ''' loading form.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        PlaySE(SE_BTN_ClOSE)
        CloseFrm(Me)
        OpenFrm(frmCampe)
        frmLoadingData.CloseFrm()
    End Sub
    ''' <summary>
    ''' Does nothing while no unit is on display. Otherwise it plays the sound, closes this form and
    ''' opens frmEquipment for the unit in lblUnitID at the given position. Ticks are not saved
    ''' here; they reach clsUnitPlayres only through the mouse-leave handler.
    ''' </summary>
    Private Sub subOpenEqu(ByVal parameterEquipmentPosition As String)
        If Trim(lblUnitID.Text) = "" Then
            Return
        End If

        PlaySE(SEChangeEquipment)
        CloseFrm(Me)
        frmEquipment.FormLoad9(lblUnitID.Text, parameterEquipmentPosition)
    End Sub
End Class
