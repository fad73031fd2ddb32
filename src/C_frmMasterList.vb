''' <summary>
''' A pick-list dialog that fills a two-column details list (ID, Data) from whatever object the
''' caller put in parameterClsMaster, choosing how to fill it by the object's runtime type. Focusing
''' a row caches its two texts, and the button writes them into the caller's two controls and closes
''' the form. The caller must set parameterClsMaster, parameterObjID and parameterObjData before
''' showing the form, and must also set parameterEquipmentPosition for clsItemE.
''' </summary>
Public Class C_frmMasterList
    Public parameterClsMaster As Object
    Public parameterObjID As Control
    Public parameterObjData As Control
    Public parameterEquipmentPosition As String

    ''' <summary>
    ''' These fields carry the focused row's ID and data text from the selection event to the button
    ''' click.
    ''' </summary>
    Private sID As String
    Private sData As String

    Private Sub C_frmMasterList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lv_List.View = View.Details
        lv_List.HideSelection = True
        lv_List.FullRowSelect = True
        lv_List.CheckBoxes = False
        lv_List.HeaderStyle = ColumnHeaderStyle.Nonclickable
        lv_List.Columns.Add("ID", 50, HorizontalAlignment.Left)
        lv_List.Columns.Add("Data", 250, HorizontalAlignment.Left)


        lv_List.Items.Clear()

        Dim Item As System.Windows.Forms.ListViewItem
        Dim i As Integer
        Dim key As Object
        Dim idKey As Object
        Dim nameKey As Object

        'clsMaster用
        If TypeOf parameterClsMaster Is clsMaster Then
            ' parameterClsMaster is typed Object, so these member calls are late-bound. Each key
            ' becomes the ID column and its stored value becomes the data column.
            For Each key In parameterClsMaster.Data.Keys
                Item = New ListViewItem
                Item.Text = key
                Item.SubItems.Add(parameterClsMaster.Data(key))
                lv_List.Items.Add(Item)
            Next
        End If

        If TypeOf parameterClsMaster Is clsItemE Then


            ' getLastIndex is an inclusive upper bound. An entry is listed only when its trimmed
            ' EquipmentPlace equals the trimmed parameterEquipmentPosition, so "A " matches "A".
            For i = 0 To parameterClsMaster.getLastIndex

                'Eタブに表示する画像以外は除外
                If Trim(parameterEquipmentPosition) <> Trim(parameterClsMaster.EquipmentPlace(i)) Then
                    Continue For
                End If
                Item = New ListViewItem
                Item.Text = parameterClsMaster.ID(i)
                Item.SubItems.Add(parameterClsMaster.Name(i))
                lv_List.Items.Add(Item)
            Next
        End If


        'idあり
        If TypeOf parameterClsMaster Is clsUnit3 Or TypeOf parameterClsMaster Is clsMagic2 Or _
        TypeOf parameterClsMaster Is clsItemC Then

            ' This uses the same index-based fill as clsItemE but without position filtering.
            For i = 0 To parameterClsMaster.getLastIndex
                Item = New ListViewItem
                Item.Text = parameterClsMaster.ID(i)
                Item.SubItems.Add(parameterClsMaster.Name(i))
                lv_List.Items.Add(Item)
            Next
        End If

        If TypeOf parameterClsMaster Is clsMasterConfVoice2 Then
            ' The dictionary's value, not its key, is shown as the ID. The same key looks up the
            ' data column in ImgFukidasi.
            For Each idKey In parameterClsMaster.ConfVoiceID.Keys
                Item = New ListViewItem
                Item.Text = parameterClsMaster.ConfVoiceID(idKey)
                Item.SubItems.Add(parameterClsMaster.ImgFukidasi(idKey))
                lv_List.Items.Add(Item)
            Next
        End If

        If TypeOf parameterClsMaster Is clsMasterConf2 Then
            For Each nameKey In parameterClsMaster.ID.Keys
                Item = New ListViewItem
                Item.Text = parameterClsMaster.ID(nameKey)
                Item.SubItems.Add(parameterClsMaster.Img(nameKey))
                lv_List.Items.Add(Item)
            Next
        End If


        ' Ascending sorting compares the first column's text as strings, so "10" sorts before "9".
        lv_List.Sorting = SortOrder.Ascending
    End Sub

    Private Sub lv_List_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lv_List.KeyDown
        NoShiftKey(e)
    End Sub
    Private Sub lv_List_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_List.SelectedIndexChanged
        ' Without this guard, FocusedItem would be Nothing on an empty list.
        If lv_List.Items.Count <= 0 Then Exit Sub
        sID = lv_List.FocusedItem.Text
        sData = lv_List.FocusedItem.SubItems(1).Text


    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The cached values are copied, which may be a row other than the last clicked one if
        ' focus moved without a new selection.
        parameterObjID.Text = sID
        parameterObjData.Text = sData
        Me.Close()
    End Sub


End Class
