''' <summary>
''' Equipment-change screen for one slot of one player unit. FormLoad9 stores the unit ID and a slot
''' code ("1" right, "2" left, "3" head, "4" body, "5" foot, "6" accessories), lists the matching
''' items held in stock (clsItemEPlayres) and shows the item now worn from the equipped table
''' (clsItemEquippedPlayres). Choosing a list row fills the detail panel and a one-row comparison of
''' the unit's totals, and the Change button then moves one copy from stock into the slot. Remove
''' moves one copy the other way. The handlers share the two stored parameters and the IDs held in
''' lblEquippedItemID (worn) and lblItemID (shown in the panel), so FormLoad9 must run before any of
''' them.
''' </summary>
Public Class frmEquipment

    Private parameterUnitID As String
    Private parameterEquipmentPosition As String
    ''' <summary>
    ''' ID of the list row last shown in the detail panel, kept so that repeated
    ''' SelectedIndexChanged events for the same row do not redraw; it is reset to "" wherever the
    ''' next selection must always redraw.
    ''' </summary>
    Private sFocusedItemText As Object = ""

    ''' <summary>
    ''' Sound-effect names passed to PlaySE. This class never assigns them, so they must be set from
    ''' outside before the buttons are used.
    ''' </summary>
    Public SE_ITEM_LIST As String
    Public SE_BTN_REMOVE As String
    Public SE_BTN_CHANGE As String
    Public SE_BTN_ClOSE As String

    ''' <summary>
    ''' The two ByRef arguments are only read here and copied into the fields that every other
    ''' method relies on.
    ''' </summary>
    Public Sub FormLoad9(ByRef UnitID As String, ByRef EquipmentPosition As String)

        Me.WindowState = FormWindowState.Maximized

        Me.parameterUnitID = UnitID
        Me.parameterEquipmentPosition = EquipmentPosition

        ' The item list is drawn from the fields set just above, so those two assignments must
        ' come first.
        Call Me.DrowItemList()

        Dim indexUnit As Integer = clsUnitPlayres.getIndexFromID(Me.parameterUnitID)
        If indexUnit < 0 Then
            ErrMsg("wrong parameter at frmEquipment. parameterUnitID:" & Me.parameterUnitID, "")
            Exit Sub
        End If

        ' Reads the unit's current item ID for this slot. An unknown code reports an error and
        ' leaves the slot treated as empty.
        Select Case Me.parameterEquipmentPosition
            Case "1"
                Me.lblEquippedItemID.Text = clsUnitPlayres.getEquipmentRight(indexUnit)
            Case "2"
                Me.lblEquippedItemID.Text = clsUnitPlayres.getEquipmentLeft(indexUnit)
            Case "3"
                Me.lblEquippedItemID.Text = clsUnitPlayres.getEquipmentHead(indexUnit)
            Case "4"
                Me.lblEquippedItemID.Text = clsUnitPlayres.getEquipmentBody(indexUnit)
            Case "5"
                Me.lblEquippedItemID.Text = clsUnitPlayres.getEquipmentFoot(indexUnit)
            Case "6"
                Me.lblEquippedItemID.Text = clsUnitPlayres.getEquipmentAccessories(indexUnit)
            Case Else
                ErrMsg("wrong parameter at frmEquipment. parameterEquipmentPosition:" & Me.parameterEquipmentPosition, "")
                Me.lblEquippedItemID.Text = ""
        End Select

        ' An empty slot leaves the name blank. A worn ID that is missing from the equipped table
        ' is reported and leaves the old name in place.
        If Trim(Me.lblEquippedItemID.Text) = "" Then
            Me.lblNameEquipped.Text = ""
        Else
            Dim indexItemE As Integer = clsItemEquippedPlayres.getIndexFromID(Me.lblEquippedItemID.Text)
            If indexItemE < 0 Then
                ErrMsg("item not be at clsItemEquippedPlayres. ItemID:" & Me.lblEquippedItemID.Text, "")
            Else
                Me.lblNameEquipped.Text = clsItemEquippedPlayres.Name(indexItemE)
            End If
        End If

        Me.lblNE.Text = clsMasterConvertTerms.Data("frmEquipment_ItemEquipped")

        ' With an empty slot the empty ID hides the whole detail panel, so the screen opens with
        ' only the list and the equipped line.
        Call Me.ShowDetail2(Me.lblEquippedItemID.Text, clsItemEquippedPlayres)

        ' Cleared so that the first click on any list row is always drawn.
        Me.sFocusedItemText = ""

        frmLoadingData.CloseFrm()
    End Sub
    ''' <summary>
    ''' Runs when the form is first shown. It builds the list columns whose order the drawing
    ''' methods depend on.
    ''' </summary>
    Private Sub frmEquipment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.ControlBox = False

        ConIni(Me)

        Me.lblItemID.TextAlign = ContentAlignment.MiddleRight
        Me.lblEquippedItemID.TextAlign = ContentAlignment.MiddleRight

        '-------------------------------
        '  lv_ItemList
        '-------------------------------
        Me.lv_ItemList.View = View.Details
        Me.lv_ItemList.CheckBoxes = False
        Me.lv_ItemList.HideSelection = True
        Me.lv_ItemList.FullRowSelect = True
        ' The three columns (ID, name, price) match the order in which DrowItemList adds Text and
        ' two SubItems.
        Me.lv_ItemList.Columns.Add(clsMasterConvertTerms.Data("frmEquipment_ItemID"), 60, HorizontalAlignment.Left)
        Me.lv_ItemList.Columns.Add(clsMasterConvertTerms.Data("frmEquipment_ItemName"), 230, HorizontalAlignment.Left)
        Me.lv_ItemList.Columns.Add(clsMasterConvertTerms.Data("frmEquipment_ItemPrice"), 90, HorizontalAlignment.Left)
        Me.lv_ItemList.HeaderStyle = ColumnHeaderStyle.Nonclickable

        '-------------------------------
        '  lv_Status
        '-------------------------------
        Me.lv_Status.BackgroundImageLayout = ImageLayout.Center
        Me.lv_Status.BackColor = Color.White
        Me.lv_Status.BorderStyle = BORDER_STYLE
        Me.lv_Status.View = View.Details
        Me.lv_Status.CheckBoxes = False
        Me.lv_Status.FullRowSelect = True
        Me.lv_Status.HideSelection = True
        ' The status list has a name column plus eight value columns. DrowStatusList must add
        ' exactly eight subitems after the name in every branch to fill them.
        Me.lv_Status.Columns.Add(clsMasterConvertTerms.Data("frmEquipment_UnitName"), 300, HorizontalAlignment.Left)
        Me.lv_Status.Columns.Add(clsMasterConvertTerms.Data("frmEquipment_Powor"), 130, HorizontalAlignment.Left)
        Me.lv_Status.Columns.Add(clsMasterConvertTerms.Data("frmEquipment_MagicPowor"), 130, HorizontalAlignment.Left)
        Me.lv_Status.Columns.Add(clsMasterConvertTerms.Data("frmEquipment_Guard"), 130, HorizontalAlignment.Left)
        Me.lv_Status.Columns.Add(clsMasterConvertTerms.Data("frmEquipment_MagicGuard"), 130, HorizontalAlignment.Left)
        Me.lv_Status.Columns.Add(clsMasterConvertTerms.Data("frmEquipment_MovingRange"), 130, HorizontalAlignment.Left)
        Me.lv_Status.Columns.Add(clsMasterConvertTerms.Data("frmEquipment_MinRange"), 130, HorizontalAlignment.Left)
        Me.lv_Status.Columns.Add(clsMasterConvertTerms.Data("frmEquipment_MaxRange"), 130, HorizontalAlignment.Left)
        Me.lv_Status.Columns.Add(clsMasterConvertTerms.Data("frmEquipment_AriaOfWeapon"), 130, HorizontalAlignment.Left)
        Me.lv_Status.HeaderStyle = ColumnHeaderStyle.Nonclickable

        Me.lblNote.TextAlign = ContentAlignment.TopLeft

    End Sub

    ''' <summary>
    ''' Rebuilds the candidate list from the stock table, keeping only items that this unit may wear
    ''' in this slot and that have copies left.
    ''' </summary>
    Private Sub DrowItemList()

        ' The array is sized to the stock table so itemx(i) lines up with stock index i. Rows that
        ' are filtered out stay Nothing.
        Dim itemx(clsItemEPlayres.getLastIndex) As ListViewItem
        Me.lv_ItemList.Items.Clear()

        Dim indexUnit As Integer = clsUnitPlayres.getIndexFromID(Me.parameterUnitID)
        Dim job As String = clsUnitPlayres.Job(indexUnit)
        Dim sex As String = clsUnitPlayres.Sex(indexUnit)

        With clsItemEPlayres
            Dim flg_DrowRecord As Boolean
            For i As Integer = 0 To .getLastIndex
                flg_DrowRecord = True

                ' An empty Job, Sex or UnitID field means no restriction. A filled one passes only
                ' when the unit's value occurs in it as a substring, so a field "AB" admits both
                ' "A" and "B".
                If .Job(i) <> "" And InStr(.Job(i), job) <= 0 Then
                    flg_DrowRecord = False
                End If

                If .Sex(i) <> "" And InStr(.Sex(i), sex) <= 0 Then
                    flg_DrowRecord = False
                End If

                If .UnitID(i) <> "" And InStr(.UnitID(i), Me.parameterUnitID) <= 0 Then
                    flg_DrowRecord = False
                End If

                ' Unlike the fields above, an empty EquipmentPlace has no pass-all rule: InStr
                ' returns 0 and the item is left out.
                If InStr(.EquipmentPlace(i), Me.parameterEquipmentPosition) <= 0 Then
                    flg_DrowRecord = False
                End If

                ' Items with no copies in stock are hidden, so an item whose last copy is worn
                ' drops out of the list.
                If toNum(.Amount(i)) <= 0 Then
                    flg_DrowRecord = False
                End If

                If flg_DrowRecord = True Then
                    itemx(i) = New ListViewItem
                    itemx(i).Text = .ID(i)

                    itemx(i).SubItems.Add(.Name(i))
                    itemx(i).SubItems.Add(.Price(i))
                    Me.lv_ItemList.Items.Add(itemx(i))
                End If
            Next

        End With
    End Sub

    Private Sub lv_UnitList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        NoShiftKey(e)

    End Sub
    Private Sub lv_Status_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        NoShiftKey(e)

    End Sub
    ''' <summary>
    ''' Fills the detail panel for sItemID, reading name, note, image and attributes from clsItem:
    ''' the stock table for a list row, the equipped table for the worn item. An empty ID hides
    ''' every detail control and returns.
    ''' </summary>
    Private Sub ShowDetail2(ByRef sItemID As String, ByRef clsItem As clsItemE)

        If Trim(sItemID) = "" Then
            Me.lblName.Visible = False
            Me.lblNote.Visible = False
            Me.lblItemID.Visible = False
            Me.lblAmount.Visible = False
            Me.lblEquAmount.Visible = False
            Me.lblImg.Visible = False
            Me.btnChange.Visible = False
            Me.lblAttribution.Visible = False
            Me.lblArm.Visible = False
            Me.lv_Status.Visible = False

            Exit Sub
        End If

        Me.lblName.Visible = True
        Me.lblNote.Visible = True
        Me.lblItemID.Visible = True
        Me.lblAmount.Visible = True
        Me.lblEquAmount.Visible = True
        Me.lblImg.Visible = True
        Me.btnChange.Visible = True
        Me.lblAttribution.Visible = True

        ' The weapon-range label is made visible only for slot "1".
        If Me.parameterEquipmentPosition = "1" Then
            Me.lblArm.Visible = True
        End If

        Me.lv_Status.Visible = True

        Dim index As Integer = clsItem.getIndexFromID(sItemID)
        ' An ID missing from clsItem is reported after the controls were made visible, so they
        ' keep whatever text they showed before.
        If index < 0 Then
            ErrMsg("wrong ItemID at ShowDetail. ItemID:" & sItemID, "")
            Exit Sub
        End If

        Call SetBGI(Me.lblImg, PATH_IMG_ITEM, clsItem.Img(index))

        Me.lblName.Text = clsItem.Name(index)
        Me.lblNote.Text = clsItem.Note(index)
        Me.lblItemID.Text = sItemID

        Dim sAttri As String
        sAttri = ""
        ' Attribute fields hold codes that are turned into display text through the two master
        ' attribute tables.
        sAttri = sAttri & clsMasterConvertTerms.Data("frmEquipment_AttributionMatterAttack") & ":" & clsMasterAttributionMatter.Data(clsItem.AttributionMatterAttack(index)) & vbNewLine
        sAttri = sAttri & clsMasterConvertTerms.Data("frmEquipment_AttributionMatterGuard") & ":" & clsMasterAttributionMatter.Data(clsItem.AttributionMatterGuard(index)) & vbNewLine
        sAttri = sAttri & clsMasterConvertTerms.Data("frmEquipment_AttributionMagicAttack") & ":" & clsMasterAttributionMagic.Data(clsItem.AttributionMagicAttack(index)) & vbNewLine
        sAttri = sAttri & clsMasterConvertTerms.Data("frmEquipment_AttributionMagicGuard") & ":" & clsMasterAttributionMagic.Data(clsItem.AttributionMagicGuard(index)) & vbNewLine

        Me.lblAttribution.Text = sAttri

        sAttri = ""
        sAttri = sAttri & clsMasterConvertTerms.Data("frmEquipment_MinRange") & ":" & clsItem.MinRange(index) & vbNewLine
        sAttri = sAttri & clsMasterConvertTerms.Data("frmEquipment_MaxRange") & ":" & clsItem.MaxRange(index) & vbNewLine
        sAttri = sAttri & clsMasterConvertTerms.Data("frmEquipment_AriaOfWeapon") & ":" & clsItem.AriaOfWeapon(index) & vbNewLine
        ' A flag of exactly "1" marks a two-handed item. Any other value shows the one-handed
        ' term.
        If clsItem.EquipmentBothHands(index) = "1" Then
            sAttri = sAttri & clsMasterConvertTerms.Data("frmEquipment_BothHands") & ":" & vbNewLine
        Else
            sAttri = sAttri & clsMasterConvertTerms.Data("frmEquipment_NotBothHands") & ":" & vbNewLine
        End If
        Me.lblArm.Text = sAttri

        ' Stock and equipped counts are always read from those two tables whatever clsItem was
        ' passed. A missing row shows 0.
        index = clsItemEPlayres.getIndexFromID(sItemID)
        If index < 0 Then
            Me.lblAmount.Text = clsMasterConvertTerms.Data("frmEquipment_Amount") & ":" & "0"
        Else
            Me.lblAmount.Text = clsMasterConvertTerms.Data("frmEquipment_Amount") & ":" & clsItemEPlayres.Amount(index)
        End If

        index = clsItemEquippedPlayres.getIndexFromID(sItemID)
        If index < 0 Then
            Me.lblEquAmount.Text = clsMasterConvertTerms.Data("frmEquipment_EquippedAmount") & ":" & "0"
        Else
            Me.lblEquAmount.Text = clsMasterConvertTerms.Data("frmEquipment_EquippedAmount") & ":" & clsItemEquippedPlayres.Amount(index)
        End If
    End Sub
    ''' <summary>
    ''' Builds the one-row comparison for prmItemID: each value column shows how a total would
    ''' change if the candidate replaced the item now in this slot.
    ''' </summary>
    Private Sub DrowStatusList(ByRef prmItemID As String)

        Me.lv_Status.Items.Clear()

        Dim indexUnit As Integer = clsUnitPlayres.getIndexFromID(Me.parameterUnitID)

        With clsUnitPlayres

            ' The candidate's stats always come from the stock table.
            Dim indexItemE As Integer = clsItemEPlayres.getIndexFromID(prmItemID)

            ' Each total is the unit's current Sum_ total with the candidate item in place of the
            ' item now in this slot; the other slots' gear stays. SubItemsAdd then compares it with
            ' Sum_, so Sum_Powor 17 with a worn sword of 5 and a candidate of 12 shows "up 7".
            Dim 総合力 As Integer = .Sum_Powor(indexUnit) + toNum(clsItemEPlayres.Powor(indexItemE))
            Dim 総合魔力 As Integer = .Sum_MagicPowor(indexUnit) + toNum(clsItemEPlayres.MagicPowor(indexItemE))
            Dim 総合防御力 As Integer = .Sum_Guard(indexUnit) + toNum(clsItemEPlayres.Guard(indexItemE))
            Dim 総合魔防 As Integer = .Sum_MagicGuard(indexUnit) + toNum(clsItemEPlayres.MagicGuard(indexItemE))
            Dim 総合移動力 As Integer = .Sum_MovingRange(indexUnit) + toNum(clsItemEPlayres.MovingRange(indexItemE))
            ' The worn item is found through lblEquippedItemID, so that label must hold the
            ' current slot item when this runs. An empty slot subtracts nothing.
            Dim indexWorn As Integer = clsItemEquippedPlayres.getIndexFromID(Me.lblEquippedItemID.Text)
            If indexWorn >= 0 Then
                総合力 -= toNum(clsItemEquippedPlayres.Powor(indexWorn))
                総合魔力 -= toNum(clsItemEquippedPlayres.MagicPowor(indexWorn))
                総合防御力 -= toNum(clsItemEquippedPlayres.Guard(indexWorn))
                総合魔防 -= toNum(clsItemEquippedPlayres.MagicGuard(indexWorn))
                総合移動力 -= toNum(clsItemEquippedPlayres.MovingRange(indexWorn))
            End If

            Dim lvItem1 As New ListViewItem
            lvItem1.Text = .Name(indexUnit)

            ' Set when the candidate is already in any of the unit's six slots, not only this one.
            Dim EquippedFlg As Boolean = False
            If .getEquipmentRight(indexUnit) = prmItemID Then
                EquippedFlg = True
            End If
            If .getEquipmentLeft(indexUnit) = prmItemID Then
                EquippedFlg = True
            End If
            If .getEquipmentHead(indexUnit) = prmItemID Then
                EquippedFlg = True
            End If
            If .getEquipmentBody(indexUnit) = prmItemID Then
                EquippedFlg = True
            End If
            If .getEquipmentFoot(indexUnit) = prmItemID Then
                EquippedFlg = True
            End If
            If .getEquipmentAccessories(indexUnit) = prmItemID Then
                EquippedFlg = True
            End If

            ' An item already worn shows the marker text and seven blanks, keeping the eight value
            ' columns filled.
            If EquippedFlg = True Then
                lvItem1.SubItems.Add("装備中")
                lvItem1.SubItems.Add("")
                lvItem1.SubItems.Add("")
                lvItem1.SubItems.Add("")
                lvItem1.SubItems.Add("")
                lvItem1.SubItems.Add("")
                lvItem1.SubItems.Add("")
                lvItem1.SubItems.Add("")
            Else
                Call Me.SubItemsAdd(lvItem1, 総合力, .Sum_Powor(indexUnit))
                Call Me.SubItemsAdd(lvItem1, 総合魔力, .Sum_MagicPowor(indexUnit))
                Call Me.SubItemsAdd(lvItem1, 総合防御力, .Sum_Guard(indexUnit))
                Call Me.SubItemsAdd(lvItem1, 総合魔防, .Sum_MagicGuard(indexUnit))
                Call Me.SubItemsAdd(lvItem1, 総合移動力, .Sum_MovingRange(indexUnit))

                ' Only slot "1" compares ranges. p1 is the worn right-hand item's index in the
                ' equipped table and p2 the candidate's index in stock. With nothing worn the
                ' baseline is 0, so a candidate MaxRange of 3 shows "up 3", and against a worn
                ' MaxRange of 1 it shows "up 2".
                If Me.parameterEquipmentPosition = "1" Then
                    Dim p1 As String = clsItemEquippedPlayres.getIndexFromID(.getEquipmentRight(indexUnit))
                    Dim p2 As String = clsItemEPlayres.getIndexFromID(prmItemID)
                    Dim p3 As Integer
                    Dim p4 As Integer
                    Dim p5 As Integer
                    If p1 < 0 Then
                        p3 = 0
                        p4 = 0
                        p5 = 0

                    Else
                        p3 = clsItemEquippedPlayres.MinRange(p1)
                        p4 = clsItemEquippedPlayres.MaxRange(p1)
                        p5 = clsItemEquippedPlayres.AriaOfWeapon(p1)
                    End If
                    Call Me.SubItemsAdd(lvItem1, clsItemEPlayres.MinRange(p2), p3)
                    Call Me.SubItemsAdd(lvItem1, clsItemEPlayres.MaxRange(p2), p4)
                    Call Me.SubItemsAdd(lvItem1, clsItemEPlayres.AriaOfWeapon(p2), p5)
                Else
                    ' Other slots get three blank range columns so the row still has eight values.
                    lvItem1.SubItems.Add("")
                    lvItem1.SubItems.Add("")
                    lvItem1.SubItems.Add("")
                End If

            End If

            Me.lv_Status.Items.Add(lvItem1)
        End With
    End Sub

    ''' <summary>
    ''' Adds one column text comparing the new value pSum with the current value pUP. Both go
    ''' through toNum, so text that toNum turns into 0 compares as 0.
    ''' </summary>
    Private Sub SubItemsAdd(ByRef itemx As ListViewItem, pSum As String, pUP As String)

        Dim sum As Integer = toNum(pSum)
        Dim 増減 As String
        Dim up As Integer = toNum(pUP)
        ' The text carries the signed difference: 15 against 12 gives "up 3", 10 against 12 gives
        ' "down -2", and equal values give an empty cell.
        If sum > up Then
            増減 = "up " & sum - up
        ElseIf sum < up Then
            増減 = "down " & sum - up
        Else
            増減 = ""
        End If

        itemx.SubItems.Add(増減)

    End Sub

    Private Sub lv_ItemList_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles lv_ItemList.KeyDown
        NoShiftKey(e)
    End Sub
    ''' <summary>
    ''' Fires for both selection and deselection, so an empty list or a missing FocusedItem is
    ''' ignored.
    ''' </summary>
    Private Sub lv_ItemList_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles lv_ItemList.SelectedIndexChanged
        Dim sItemID As String

        If Me.lv_ItemList.Items.Count <= 0 OrElse Me.lv_ItemList.FocusedItem Is Nothing Then
            'no record
        Else
            Call PlaySE(SE_ITEM_LIST)

            sItemID = Me.lv_ItemList.FocusedItem.Text

            ' Redraws only when the focused row differs from the one last shown, which avoids
            ' repeated work when the event fires more than once for one click.
            If Me.sFocusedItemText <> sItemID Then
                Me.sFocusedItemText = sItemID
                Call PlaySE(SE_ITEM_LIST)
                ' List rows are items in stock, so the panel reads the stock table.
                Call Me.ShowDetail2(sItemID, clsItemEPlayres)
                Call Me.DrowStatusList(sItemID)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the worn item in the panel from the equipped table. Because that item sits in one of
    ''' the unit's slots, the comparison row shows the already-equipped marker.
    ''' </summary>
    Private Sub lblNameEquipped_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblNameEquipped.Click

        If Trim(Me.lblEquippedItemID.Text) = "" Then

        Else
            Call PlaySE(SE_ITEM_LIST)
            Call Me.ShowDetail2(Me.lblEquippedItemID.Text, clsItemEquippedPlayres)
            Call Me.DrowStatusList(Me.lblEquippedItemID.Text)
        End If

    End Sub

    ''' <summary>
    ''' Nothing to remove when the slot is empty.
    ''' </summary>
    Private Sub btnRemove_Click(sender As System.Object, e As System.EventArgs) Handles btnRemove.Click

        If Trim(Me.lblEquippedItemID.Text) = "" Then
            Exit Sub
        End If

        Call PlaySE(SE_BTN_REMOVE)
        ' subRemove reads lblEquippedItemID, so that label may only be cleared after this call.
        Call Me.subRemove()
        Me.sFocusedItemText = ""
        Me.lblNameEquipped.Text = ""
        Call Me.ShowDetail2("", clsItemEquippedPlayres)

        Me.lblEquippedItemID.Text = ""
        ' The list is redrawn so the returned copy appears again with its new stock count.
        Call Me.DrowItemList()
    End Sub
    ''' <summary>
    ''' Empties this slot, takes one copy off the equipped count and adds one to stock. All indexes
    ''' are looked up from lblEquippedItemID before any change is made.
    ''' </summary>
    Private Sub subRemove()

        Dim indexUnit As Integer = clsUnitPlayres.getIndexFromID(Me.parameterUnitID)
        Dim indexItemE As Integer = clsItemEPlayres.getIndexFromID(Me.lblEquippedItemID.Text)
        Dim indexItemEquipped As Integer = clsItemEquippedPlayres.getIndexFromID(Me.lblEquippedItemID.Text)

        With clsUnitPlayres

            ' Each later step is applied as soon as it runs, so an early exit further down leaves
            ' the slot already cleared.
            If indexUnit < 0 Then
                ErrMsg("wrong parameter at frmEquipment. parameterUnitID:" & Me.parameterUnitID, "btnRemove_Click")
                Exit Sub
            End If

            Select Case Me.parameterEquipmentPosition
                Case "1"
                    .setEquipmentRight(indexUnit, "")
                Case "2"
                    .setEquipmentLeft(indexUnit, "")
                Case "3"
                    .setEquipmentHead(indexUnit, "")
                Case "4"
                    .setEquipmentBody(indexUnit, "")
                Case "5"
                    .setEquipmentFoot(indexUnit, "")
                Case "6"
                    .setEquipmentAccessories(indexUnit, "")
                Case Else
                    ErrMsg("wrong parameter at btnRemove_Click on frmEquipment. parameterEquipmentPosition:" & Me.parameterEquipmentPosition, "btnRemove_Click")
            End Select
        End With

        With clsItemEquippedPlayres
            If indexItemEquipped < 0 Then
                ErrMsg("item not be at clsItemEquippedPlayres. EquippedItemID:" & Me.lblEquippedItemID.Text, "btnRemove_Click")
                Exit Sub
            End If

            ' Amounts are read as Double and stored back one lower, so a worn count of 2 becomes
            ' 1.
            Dim equippeditem As Double = .Amount(indexItemEquipped)
            .Amount(indexItemEquipped) = equippeditem - 1

        End With

        With clsItemEPlayres
            If indexItemE < 0 Then
                ErrMsg("item not be at clsItemEPlayres. EquippedItemID:" & Me.lblEquippedItemID.Text, "btnRemove_Click")
                Exit Sub
            End If

            ' The stock copy gets the returned unit, for example 0 becomes 1, which lets
            ' DrowItemList show it again.
            Dim item1 As Double = .Amount(indexItemE)
            .Amount(indexItemE) = item1 + 1

        End With

    End Sub

    ''' <summary>
    ''' Puts the item shown in the detail panel (lblItemID) into this slot, first returning any item
    ''' already worn there to stock.
    ''' </summary>
    Private Sub btnChange_Click(sender As System.Object, e As System.EventArgs) Handles btnChange.Click

        ' Kept in a local because ShowDetail2 near the end rewrites lblItemID.
        Dim sItemID_ForAdd As String = Me.lblItemID.Text


        Dim indexUnit As Integer = clsUnitPlayres.getIndexFromID(Me.parameterUnitID)
        Dim indexItemE As Integer = clsItemEPlayres.getIndexFromID(Me.lblItemID.Text)
        Dim indexItemEquipped As Integer = clsItemEquippedPlayres.getIndexFromID(Me.lblItemID.Text)

        If Trim(Me.lblItemID.Text) = "" Then
            Exit Sub
        End If

        ' Choosing the item already in the slot does nothing.
        If Trim(Me.lblItemID.Text) = Trim(Me.lblEquippedItemID.Text) Then
            Exit Sub
        End If

        Call PlaySE(SE_BTN_CHANGE)

        '既に両手に持っている場合は装着不可
        If Me.parameterEquipmentPosition = "2" And Trim(clsUnitPlayres.getEquipmentRight(indexUnit)) <> "" Then

            ' The left-hand slot is refused while the right hand holds an item flagged "1" as
            ' two-handed. The message comes from the terms table.
            If clsItemEquippedPlayres.EquipmentBothHands(clsItemEquippedPlayres.getIndexFromID(clsUnitPlayres.getEquipmentRight(indexUnit))) = "1" Then
                MsgFrm(clsMasterConvertTerms.Data("frmEquipment_Can'tEquip"), Me)
                Exit Sub
            End If
        End If

        ' The old item goes back to stock before the slot is overwritten, so stock and equipped
        ' counts stay balanced.
        If Trim(Me.lblEquippedItemID.Text) <> "" Then
            Call Me.subRemove()
        End If

        With clsUnitPlayres

            If indexUnit < 0 Then
                ErrMsg("wrong parameter at frmEquipment. parameterUnitID:" & Me.parameterUnitID, "btnChange_Click")
                Exit Sub
            End If

            Select Case Me.parameterEquipmentPosition
                Case "1"
                    .setEquipmentRight(indexUnit, sItemID_ForAdd)
                Case "2"
                    .setEquipmentLeft(indexUnit, sItemID_ForAdd)
                Case "3"
                    .setEquipmentHead(indexUnit, sItemID_ForAdd)
                Case "4"
                    .setEquipmentBody(indexUnit, sItemID_ForAdd)
                Case "5"
                    .setEquipmentFoot(indexUnit, sItemID_ForAdd)
                Case "6"
                    .setEquipmentAccessories(indexUnit, sItemID_ForAdd)
                Case Else
                    ErrMsg("wrong parameter at btnRemove_Click on frmEquipment. parameterEquipmentPosition:" & Me.parameterEquipmentPosition, "btnChange_Click")
            End Select

        End With


        With clsItemEquippedPlayres

            Dim index As Integer
            ' The first worn copy of an item gets a new equipped row built from the stock table,
            ' with its amount set to 1. Later copies only raise the count.
            If indexItemEquipped < 0 Then
                'against record
                Call .AddRecord(clsItemEPlayres, sItemID_ForAdd, 1)
                index = .getIndexFromID(sItemID_ForAdd)
                .Amount(index) = 1
            Else
                'against record
                Dim item1 As Double = .Amount(indexItemEquipped)
                .Amount(indexItemEquipped) = item1 + 1
            End If


        End With
        ' The slot was set before the item was in the equipped table, so the totals are summed again.
        clsUnitPlayres.SumStatus1(indexUnit)


        With clsItemEPlayres
            ' Stock loses the copy now worn. If the item is not in stock the method stops with the
            ' slot and equipped count already changed.
            If indexItemE < 0 Then
                ErrMsg("item not be at clsItemEPlayres. ItemID:" & sItemID_ForAdd, "btnChange_Click")
                Exit Sub
            End If

            Dim item1 As Double = .Amount(indexItemE)
            .Amount(indexItemE) = item1 - 1

        End With

        With clsItemEquippedPlayres
            '2013-08-25 両手持ちが外れる件------------------------------------------------------- START
            If Trim(.EquipmentBothHands(.getIndexFromID(sItemID_ForAdd))) = "1" Then
                ' Placing a two-handed item also empties the left-hand slot, so nothing is held
                ' beside it. The item held there goes back to stock, as subRemove does.
                .AddAmount(clsUnitPlayres.getEquipmentLeft(indexUnit), -1)
                clsItemEPlayres.AddAmount(clsUnitPlayres.getEquipmentLeft(indexUnit), 1)
                ' The left slot is cleared only after both AddAmount calls have read its item ID.
                clsUnitPlayres.setEquipmentLeft(indexUnit, "")
            End If
            '2013-08-25 両手持ちが外れる件------------------------------------------------------- END
        End With


        ' The name is taken from the stock table, which still has a row for the item even when its
        ' count is now 0.
        Me.lblNameEquipped.Text = clsItemEPlayres.Name(clsItemEPlayres.getIndexFromID(sItemID_ForAdd))
        Me.ShowDetail2(sItemID_ForAdd, clsItemEquippedPlayres)
        ' Set after the panel is drawn so later handlers see the new item as worn.
        Me.lblEquippedItemID.Text = sItemID_ForAdd

        ' The comparison row was built against the old slot item, so it is cleared rather than
        ' left showing stale values.
        Me.lv_Status.Items.Clear()
    End Sub

    ''' <summary>
    ''' Plays the close sound, closes this screen and reopens the unit screen for the same unit.
    ''' </summary>
    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Call PlaySE(SE_BTN_ClOSE)
        Call CloseFrm(Me)
        frmUnit.FormLoad9(Me.parameterUnitID, True)
    End Sub

    ''' <summary>
    ''' Key presses in the status list go through the same NoShiftKey filter as the item list.
    ''' </summary>
    Private Sub lv_Status_KeyDown1(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles lv_Status.KeyDown
        NoShiftKey(e)
    End Sub
End Class
