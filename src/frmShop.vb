' Runs a shop screen where the player buys and sells items from one catalog passed in by the
' caller. FormLoad9 stores the catalog and the player's owned-item record, fills the item list and
' hides the detail area, while frmShop_Load builds the list columns. Selecting a row calls
' ShowDetail, which fills the labels and buttons, and DrowMagicList, which shows for each player
' unit how the item would change its stats. The buy and sell handlers change clsMoneyPlayres.Money
' and the owned amount, then call ShowDetail again. They rely on lblItemID and lblAmount holding
' what ShowDetail last wrote.
Imports SimuTukuReru.modComCopyOfFile
Imports SimuTukuReru.modCom
Imports SimuTukuReru.Lib_mod
Public Class frmShop
    ''' <summary>
    ''' Catalog passed to FormLoad9. Every lookup in this form goes through its getIndexFromID, and
    ''' whether it is a clsItemC or a clsItemE decides which labels are shown.
    ''' </summary>
    Private parameterItemList As clsBase01
    ''' <summary>
    ''' Player's owned amounts for the catalog's items. It is untyped, so its getIndexFromID, Amount
    ''' and AddRecord calls are late-bound. Buying and selling change it in place.
    ''' </summary>
    Private parameterItemUpDown
    ''' <summary>
    ''' Sound names passed to PlaySE by the list, buy, sell and close handlers. They are public so
    ''' they can be set from outside the form.
    ''' </summary>
    Public SE_ITEM_LIST As String
    Public SE_BTN_BUY As String
    Public SE_BTN_SELL As String
    Public SE_BTN_ClOSE As String
    ''' <summary>
    ''' ID of the row last shown in the detail area, used to skip repeated selection events for the
    ''' same row.
    ''' </summary>
    Dim sFocusedItemText = ""
    ''' <summary>
    ''' Both stored objects must be set before any row is selected, since every handler below reads
    ''' them.
    ''' </summary>
    Public Sub FormLoad9(ByRef ItemList As clsBase01, ByRef ItemUpDown As Object)


        Me.WindowState = FormWindowState.Maximized
        parameterItemList = ItemList
        parameterItemUpDown = ItemUpDown
        Dim i As Integer
        ' The array's upper bound is the catalog's last index, so it holds one slot per item. A
        ' bound of -1 makes an empty array and the loop adds no rows.
        Dim itemx(parameterItemList.getLastIndex) As ListViewItem
        lv_ItemList.Items.Clear()
        For i = 0 To parameterItemList.getLastIndex
            itemx(i) = New ListViewItem
            itemx(i).Text = parameterItemList.ID(i)
            itemx(i).SubItems.Add(parameterItemList.Name(i))
            itemx(i).SubItems.Add(parameterItemList.Price(i))
            lv_ItemList.Items.Add(itemx(i))
        Next i

        ' An empty ID hides the whole detail area and both buttons. Clearing sFocusedItemText
        ' makes the next selection refresh even if it is the row shown before this reload.
        ShowDetail("")
        sFocusedItemText = ""

        lblMoney.Text = clsMoneyPlayres.Money

        ' For a clsItemC catalog the equipped count stays hidden from the start. ShowDetail also
        ' hides it for any catalog that is not a clsItemE.
        If TypeOf parameterItemList Is clsItemC Then
            lblEquAmount.Visible = False
        End If

        ' The loading form is closed only once the list and money are filled.
        frmLoadingData.CloseFrm()
    End Sub

    Private Sub frmShop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Hiding the title-bar buttons leaves btnClose, which also opens frmCampe, as the way out
        ' on the form itself.
        Me.ControlBox = False

        ConIni(Me)

        lblPrice.TextAlign = ContentAlignment.MiddleCenter
        lblMoney.TextAlign = ContentAlignment.MiddleRight

        'Status
        lv_ItemList.View = View.Details
        lv_ItemList.CheckBoxes = False
        lv_ItemList.HideSelection = True
        lv_ItemList.FullRowSelect = True
        ' Header texts come from clsMasterConvertTerms by key. The three columns match the ID,
        ' name and price that FormLoad9 adds to each row.
        lv_ItemList.Columns.Add(clsMasterConvertTerms.Data("frmShop_ItemID"), 65, System.Windows.Forms.HorizontalAlignment.Left)
        lv_ItemList.Columns.Add(clsMasterConvertTerms.Data("frmShop_ItemName"), 230, System.Windows.Forms.HorizontalAlignment.Left)
        lv_ItemList.Columns.Add(clsMasterConvertTerms.Data("frmShop_ItemPrice"), 90, System.Windows.Forms.HorizontalAlignment.Left)
        lv_ItemList.HeaderStyle = ColumnHeaderStyle.Nonclickable

        lblM.Text = clsMasterConvertTerms.Data("frmShop_Money")

        lv_Status.BackgroundImageLayout = ImageLayout.Center
        lv_Status.BackColor = Color.White
        lv_Status.BorderStyle = BORDER_STYLE
        lv_Status.View = View.Details
        lv_Status.CheckBoxes = False
        lv_Status.FullRowSelect = True
        lv_Status.HideSelection = True
        ' Nine columns: the unit name plus eight stat columns that DrowMagicList fills in this
        ' same order with comparison texts.
        lv_Status.Columns.Add(clsMasterConvertTerms.Data("frmShop_UnitName"), 300, System.Windows.Forms.HorizontalAlignment.Left)
        lv_Status.Columns.Add(clsMasterConvertTerms.Data("frmShop_Powor"), 130, System.Windows.Forms.HorizontalAlignment.Left)
        lv_Status.Columns.Add(clsMasterConvertTerms.Data("frmShop_MagicPowor"), 130, System.Windows.Forms.HorizontalAlignment.Left)
        lv_Status.Columns.Add(clsMasterConvertTerms.Data("frmShop_Guard"), 130, System.Windows.Forms.HorizontalAlignment.Left)
        lv_Status.Columns.Add(clsMasterConvertTerms.Data("frmShop_MagicGuard"), 130, System.Windows.Forms.HorizontalAlignment.Left)
        lv_Status.Columns.Add(clsMasterConvertTerms.Data("frmShop_MovingRange"), 130, System.Windows.Forms.HorizontalAlignment.Left)
        lv_Status.Columns.Add(clsMasterConvertTerms.Data("frmShop_MinRange"), 130, System.Windows.Forms.HorizontalAlignment.Left)
        lv_Status.Columns.Add(clsMasterConvertTerms.Data("frmShop_MaxRange"), 130, System.Windows.Forms.HorizontalAlignment.Left)
        lv_Status.Columns.Add(clsMasterConvertTerms.Data("frmShop_AriaOfWeapon"), 130, System.Windows.Forms.HorizontalAlignment.Left)
        lv_Status.HeaderStyle = ColumnHeaderStyle.Nonclickable

        lblNote.TextAlign = ContentAlignment.TopLeft
    End Sub


    Private Sub lv_UnitList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lv_ItemList.KeyDown
        NoShiftKey(e)
    End Sub

    Private Sub ShowDetail(ByRef sItemID As String)
        ' The index is looked up before the blank check, and it is only used on the non-blank path
        ' below.
        Dim index = parameterItemList.getIndexFromID(sItemID), ItemCount As Integer
        If Trim(sItemID) = "" Then
            lblName.Visible = False
            lblNote.Visible = False
            lblItemID.Visible = False
            lblPrice.Visible = False
            lblImg.Visible = False
            lblAmount.Visible = False
            lblEquAmount.Visible = False
            btnBuy.Visible = False
            btnSell.Visible = False
            lblAttribution.Visible = False
            lblArm.Visible = False
            lv_Status.Visible = False
            Exit Sub
        Else
            lblName.Visible = True
            lblNote.Visible = True
            lblItemID.Visible = True
            lblPrice.Visible = True
            lblImg.Visible = True
            lblAmount.Visible = True
            btnBuy.Visible = True
            btnSell.Visible = True
            If TypeOf parameterItemList Is clsItemE Then
                lblAttribution.Visible = True
                lv_Status.Visible = True
                lblEquAmount.Visible = True
                Dim ItemE As clsItemE = parameterItemList
                ' The range text in lblArm only appears when the item's equipment place is "1".
                ' DrowMagicList treats the same value as the right hand.
                If ItemE.EquipmentPlace(index) = "1" Then
                    lblArm.Visible = True
                Else
                    lblArm.Visible = False
                End If
            Else
                lblAttribution.Visible = False
                lv_Status.Visible = False
                lblEquAmount.Visible = False
                lblArm.Visible = False
            End If
        End If


        SetBGI(lblImg, PATH_IMG_ITEM, parameterItemList.Img(index))

        lblName.Text = parameterItemList.Name(index)
        lblNote.Text = parameterItemList.Note(index)
        lblItemID.Text = sItemID
        ' Display only. btnBuy_Click and btnSell_Click take the price from parameterItemList for the
        ' money arithmetic.
        lblPrice.Text = clsMasterConvertTerms.Data("frmShop_SymbolCurrency") & parameterItemList.Price(index)

        If TypeOf parameterItemList Is clsItemE Then
            Dim ItemE As clsItemE = parameterItemList
            Dim sTmp As String = ""

            sTmp = ""
            ' Each attribute code becomes display text through the matter or magic master table,
            ' with one line per attack or guard attribute.
            sTmp = sTmp & clsMasterConvertTerms.Data("frmShop_AttributionMatterAttack") & ":" & clsMasterAttributionMatter.Data(ItemE.AttributionMatterAttack(index)) & vbCrLf
            sTmp = sTmp & clsMasterConvertTerms.Data("frmShop_AttributionMatterGuard") & ":" & clsMasterAttributionMatter.Data(ItemE.AttributionMatterGuard(index)) & vbCrLf
            sTmp = sTmp & clsMasterConvertTerms.Data("frmShop_AttributionMagicAttack") & ":" & clsMasterAttributionMagic.Data(ItemE.AttributionMagicAttack(index)) & vbCrLf
            sTmp = sTmp & clsMasterConvertTerms.Data("frmShop_AttributionMagicGuard") & ":" & clsMasterAttributionMagic.Data(ItemE.AttributionMagicGuard(index)) & vbCrLf
            lblAttribution.Text = sTmp

            sTmp = ""
            sTmp = sTmp & clsMasterConvertTerms.Data("frmShop_MinRange") & ":" & ItemE.MinRange(index) & vbCrLf
            sTmp = sTmp & clsMasterConvertTerms.Data("frmShop_MaxRange") & ":" & ItemE.MaxRange(index) & vbCrLf
            sTmp = sTmp & clsMasterConvertTerms.Data("frmShop_AriaOfWeapon") & ":" & ItemE.AriaOfWeapon(index) & vbCrLf
            If ItemE.EquipmentBothHands(index) = "1" Then
                sTmp = sTmp & clsMasterConvertTerms.Data("frmShop_BothHands") & ":" & vbCrLf
            Else
                sTmp = sTmp & clsMasterConvertTerms.Data("frmShop_NotBothHands") & ":" & vbCrLf
            End If

            lblArm.Text = sTmp
        End If


        ' A negative index means the player owns none of this item, so it is shown as 0.
        ' btnSell_Click later splits this label at ':' and reads the second part as the count, so
        ' the "term:count" format must be kept.
        ItemCount = parameterItemUpDown.getIndexFromID(sItemID)
        If ItemCount < 0 Then
            lblAmount.Text = clsMasterConvertTerms.Data("frmShop_Amount") & ":" & "0"
        Else
            lblAmount.Text = clsMasterConvertTerms.Data("frmShop_Amount") & ":" & parameterItemUpDown.Amount(ItemCount)
        End If

        ' The equipped count comes from clsItemEquippedPlayres, not from parameterItemUpDown. It
        ' is written even while the label is hidden.
        ItemCount = clsItemEquippedPlayres.getIndexFromID(sItemID)
        If ItemCount < 0 Then
            lblEquAmount.Text = clsMasterConvertTerms.Data("frmShop_EquippedAmount") & ":" & "0"
        Else
            lblEquAmount.Text = clsMasterConvertTerms.Data("frmShop_EquippedAmount") & ":" & clsItemEquippedPlayres.Amount(ItemCount)
        End If
    End Sub

    Private Sub btnBuy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuy.Click

        ' Only ShowDetail fills lblItemID, so an empty label means no item is shown.
        If lblItemID.Text = "" Then
            Exit Sub
        End If
        ' The price is read from the catalog, not from lblPrice. With 500 money and a price of 120
        ' the purchase goes through and leaves 380. At a price of 600 the message is shown and
        ' nothing changes.
        If CDbl(parameterItemList.Price(parameterItemList.getIndexFromID(lblItemID.Text))) > clsMoneyPlayres.Money Then
            MsgFrm(clsMasterConvertTerms.Data("frmShop_Msg_NotEnoughMoney"), Me)
            Exit Sub
        End If

        '音
        PlaySE(SE_BTN_BUY)

        clsMoneyPlayres.Money = clsMoneyPlayres.Money - CDbl(parameterItemList.Price(parameterItemList.getIndexFromID(lblItemID.Text)))
        lblMoney.Text = clsMoneyPlayres.Money


        Dim index As Integer
        ' An existing owned record gets one more unit. Otherwise AddRecord creates it from the
        ' catalog with an amount of 1.
        index = parameterItemUpDown.getIndexFromID(lblItemID.Text)
        If index >= 0 Then
            '既にあった場合該当箇所+1
            parameterItemUpDown.Amount(index) = parameterItemUpDown.Amount(index) + 1
        Else
            '初めてかつ だからparamは引数としてはちがーう
            parameterItemUpDown.AddRecord(parameterItemList, lblItemID.Text, 1)
        End If
        ' Refreshes the amount label that btnSell_Click reads its count from.
        ShowDetail(lblItemID.Text)

    End Sub

    Private Sub btnSell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSell.Click

        If lblItemID.Text = "" Then
            Exit Sub
        End If

        ' The count after ':' in lblAmount, as written by ShowDetail, is compared as a number, and
        ' at 0 nothing is sold. A positive count only comes from a found record, so the index
        ' looked up below is not negative.
        If Split(lblAmount.Text, ":")(1) <= 0 Then
            Exit Sub
        End If


        '音
        PlaySE(SE_BTN_SELL)

        ' Selling pays back the full catalog price, the same amount that buying costs.
        clsMoneyPlayres.Money = clsMoneyPlayres.Money + CDbl(parameterItemList.Price(parameterItemList.getIndexFromID(lblItemID.Text)))
        lblMoney.Text = clsMoneyPlayres.Money


        Dim index As Integer
        index = parameterItemUpDown.getIndexFromID(lblItemID.Text)
        parameterItemUpDown.Amount(index) = parameterItemUpDown.Amount(index) - 1

        'すこしトリッキーだけど　あれしてます
        ShowDetail(lblItemID.Text)
    End Sub

    ''' <summary>
    ''' Fills lv_Status with one row per player unit for the given item. Each row gets eight
    ''' subitems, except usable rows of a catalog that is not a clsItemE, which get five.
    ''' </summary>
    Private Sub DrowMagicList(ByRef prmItemID As String)
        lv_Status.Items.Clear()


        With clsUnitPlayres
            For i As Integer = 0 To .getLastIndex
                Dim itemx As New ListViewItem
                itemx.Text = .Name(i)

                Dim equisitped As Boolean = False
                ' A unit that already has this item in any of its six slots shows only the
                ' equipped mark followed by seven blank columns.
                If .getEquipmentRight(i) = prmItemID Then equisitped = True
                If .getEquipmentLeft(i) = prmItemID Then equisitped = True
                If .getEquipmentHead(i) = prmItemID Then equisitped = True
                If .getEquipmentBody(i) = prmItemID Then equisitped = True
                If .getEquipmentFoot(i) = prmItemID Then equisitped = True
                If .getEquipmentAccessories(i) = prmItemID Then equisitped = True
                If equisitped Then
                    itemx.SubItems.Add("装備中")
                    itemx.SubItems.Add("")
                    itemx.SubItems.Add("")
                    itemx.SubItems.Add("")
                    itemx.SubItems.Add("")
                    itemx.SubItems.Add("")
                    itemx.SubItems.Add("")
                    itemx.SubItems.Add("")
                Else
                    Dim Powor, MagicPowor, Guard, MagicGuard, MovingRange As Integer

                    Dim indexItemC As Integer = parameterItemList.getIndexFromID(prmItemID)
                    ' Each new value is the unit's stat plus the item's bonus, with toNum applied
                    ' to the item field first. For example, Powor 10 plus an item value of 5 gives
                    ' 15.
                    Powor = CInt(CDbl(.Powor(i)) + Convert.ToDouble(toNum(parameterItemList.Powor(indexItemC))))
                    MagicPowor = CInt(CDbl(.MagicPowor(i)) + Convert.ToDouble(toNum(parameterItemList.MagicPowor(indexItemC))))
                    Guard = CInt(CDbl(.Guard(i)) + Convert.ToDouble(toNum(parameterItemList.Guard(indexItemC))))
                    MagicGuard = CInt(CDbl(.MagicGuard(i)) + Convert.ToDouble(toNum(parameterItemList.MagicGuard(indexItemC))))
                    MovingRange = CInt(CDbl(.MovingRange(i)) + Convert.ToDouble(toNum(parameterItemList.MovingRange(indexItemC))))


                    Dim can As Boolean = True

                    ' An empty restriction field means no restriction. Otherwise the unit's job,
                    ' sex or ID must occur as a substring of it, or else the row shows "---" in
                    ' every stat column.
                    If parameterItemList.Job(indexItemC) <> "" And InStr(parameterItemList.Job(indexItemC), .Job(i)) <= 0 Then
                        can = False
                    End If
                    If parameterItemList.Sex(indexItemC) <> "" And InStr(parameterItemList.Sex(indexItemC), .Sex(i)) <= 0 Then
                        can = False
                    End If
                    If parameterItemList.UnitID(indexItemC) <> "" And InStr(parameterItemList.UnitID(indexItemC), .ID(i)) <= 0 Then
                        can = False
                    End If

                    If can Then
                        ' Compares each new value with the unit's current total. With a Sum_Powor
                        ' of 12, the 15 above shows as "up 3".
                        SubItemsAdd(itemx, Powor, CInt(.Sum_Powor(i)))
                        SubItemsAdd(itemx, MagicPowor, CInt(.Sum_MagicPowor(i)))
                        SubItemsAdd(itemx, Guard, CInt(.Sum_Guard(i)))
                        SubItemsAdd(itemx, MagicGuard, CInt(.Sum_MagicGuard(i)))
                        SubItemsAdd(itemx, MovingRange, CInt(.Sum_MovingRange(i)))

                        If TypeOf parameterItemList Is clsItemE Then
                            Dim ItemE As clsItemE = parameterItemList
                            If ItemE.EquipmentPlace(indexItemC) = "1" Then '右手
                                ' The range columns compare against the weapon in the unit's right
                                ' slot, looked up in clsItemEquippedPlayres. When nothing is
                                ' found, the current ranges count as 0.
                                Dim indexForR As String = clsItemEquippedPlayres.getIndexFromID(.getEquipmentRight(i))
                                Dim indexForR_E As String = parameterItemList.getIndexFromID(prmItemID)

                                Dim iW As Integer = 0
                                Dim iX As Integer = 0
                                Dim iY As Integer = 0
                                If indexForR < 0 Then   'かりそめ
                                    iW = 0
                                    iX = 0
                                    iY = 0
                                Else
                                    iW = clsItemEquippedPlayres.MinRange(indexForR)
                                    iX = clsItemEquippedPlayres.MaxRange(indexForR)
                                    iY = clsItemEquippedPlayres.AriaOfWeapon(indexForR)
                                End If
                                SubItemsAdd(itemx, ItemE.MinRange(indexForR_E), iW)
                                SubItemsAdd(itemx, ItemE.MaxRange(indexForR_E), iX)
                                SubItemsAdd(itemx, ItemE.AriaOfWeapon(indexForR_E), iY)
                            Else
                                ' Items for any other place keep the three range columns blank.
                                itemx.SubItems.Add("")
                                itemx.SubItems.Add("")
                                itemx.SubItems.Add("")
                            End If

                        End If

                    Else
                        itemx.SubItems.Add("---")
                        itemx.SubItems.Add("---")
                        itemx.SubItems.Add("---")
                        itemx.SubItems.Add("---")
                        itemx.SubItems.Add("---")
                        itemx.SubItems.Add("---")
                        itemx.SubItems.Add("---")
                        itemx.SubItems.Add("---")
                    End If
                End If
                lv_Status.Items.Add(itemx)
            Next
        End With

    End Sub

    ''' <summary>
    ''' Writes the difference from UP to Sum, or a blank when they are equal. Sum 8 and UP 12 give
    ''' "down -4", since the sign of Sum - UP is kept in the text.
    ''' </summary>
    Private Sub SubItemsAdd(ByRef itemx As ListViewItem, ByVal Sum As Integer, ByVal UP As Integer)
        Dim tmp As String
        If Sum > UP Then
            tmp = "up " & Sum - UP
        ElseIf Sum < UP Then
            tmp = "down " & Sum - UP
        Else
            tmp = ""
        End If
        itemx.SubItems.Add(tmp)
    End Sub

    Private Sub lv_Status_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lv_Status.KeyDown
        NoShiftKey(e)
    End Sub

    Private Sub lv_ItemList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_ItemList.SelectedIndexChanged
        ' FocusedItem is read below, so an empty list or one with no focused row exits first.
        If lv_ItemList.Items.Count <= 0 OrElse lv_ItemList.FocusedItem Is Nothing Then
            Exit Sub
        End If

        Dim NEW_ITEM = lv_ItemList.FocusedItem.Text
        If sFocusedItemText <> NEW_ITEM Then
            sFocusedItemText = NEW_ITEM

            '音
            PlaySE(SE_ITEM_LIST)

            ShowDetail(NEW_ITEM)
            DrowMagicList(NEW_ITEM)
        End If

    End Sub

    ''' <summary>
    ''' Closes this form, opens frmCampe, then closes the loading form.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        PlaySE(SE_BTN_ClOSE)

        CloseFrm(Me)
        OpenFrm(frmCampe)

        frmLoadingData.CloseFrm()
    End Sub
End Class
