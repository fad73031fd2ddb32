''' <summary>
''' Edits one of two overlay layouts, a note or a narration, chosen by parameterKbn, and previews
''' each entry on a pair of labels: a background image label and a foreground text label. Load
''' points clsC, the image folder, the preview labels and the default geometry at the selected set,
''' and the other handlers use only those fields. Each entry is stored in clsC as seven keyed
''' collections (ID, both images, X, Y, width, height), which DrowListItem lists and the selection
''' handler copies into the edit fields. Any change to an image, position or size calls DrowDetail
''' to redraw the preview, and every add or delete is followed by HashToFile and a list refresh.
''' </summary>
Public Class C_frmNoteNarration

    Public parameterKbn As Integer
    Dim clsC As clsMasterConf2
    Dim path As String
    Dim lblF As Label
    Dim lblB As Label
    Dim DEFAULT_LOCATION_X As Integer
    Dim DEFAULT_LOCATION_Y As Integer
    Dim DEFAULT_WIDTH As Integer
    Dim DEFAULT_HEIGHT As Integer
    Private Sub C_frmNote_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Select case
        Select Case parameterKbn
            ' Note mode previews on this form's own labels.
            Case 1

                lblNote.Visible = True
                lblNoteBase.Visible = True
                clsC = clsMasterConfNote
                path = PATH_NOTE
                lblF = lblNote

                lblB = lblNoteBase

                DEFAULT_LOCATION_X = DEFAULT_LOCATION_NOTE_X
                DEFAULT_LOCATION_Y = DEFAULT_LOCATION_NOTE_Y
                DEFAULT_WIDTH = DEFAULT_NOTE_WIDTH
                DEFAULT_HEIGHT = DEFAULT_NOTE_HEIGHT

            ' Narration mode hides this form's labels and previews on the separate C_frmNarration
            ' form, which FormClosing closes again.
            Case 2
                lblNote.Visible = False
                lblNoteBase.Visible = False

                C_frmNarration.Show()

                clsC = clsMasterConfNarration
                path = PATH_NARRATION
                lblF = C_frmNarration.lblNarration

                lblB = C_frmNarration.lblNarrationBase


                DEFAULT_LOCATION_X = DEFAULT_LOCATION_NARRATION_X
                DEFAULT_LOCATION_Y = DEFAULT_LOCATION_NARRATION_Y
                DEFAULT_WIDTH = DEFAULT_NARRATION_WIDTH
                DEFAULT_HEIGHT = DEFAULT_NARRATION_HEIGHT
        End Select


        lblF.Font = getDefaulFont()
        ' Filler text fills the foreground label so its position and wrapping show in the preview.
        lblF.Text = "Test Data Test Data Test Data Test Data Test Data Test Data Test Data Test Data Test Data Test Data Test Data Test Data Test Data Test Data Test Data Test Data "

        lv_List.View = View.Details
        lv_List.HideSelection = True
        lv_List.FullRowSelect = True
        lv_List.CheckBoxes = False
        lv_List.HeaderStyle = ColumnHeaderStyle.Nonclickable

        lv_List.Columns.Add("ID", 50, HorizontalAlignment.Left)
        lv_List.Columns.Add("背景画像", 110, HorizontalAlignment.Left)
        lv_List.Columns.Add("前景画像", 110, HorizontalAlignment.Left)
        lv_List.Columns.Add("テキストX", 80, HorizontalAlignment.Left)
        lv_List.Columns.Add("テキストY", 80, HorizontalAlignment.Left)
        lv_List.Columns.Add("テキスト幅", 80, HorizontalAlignment.Left)
        lv_List.Columns.Add("テキスト高", 80, HorizontalAlignment.Left)

        ' This runs last because it reads clsC, which the Select Case above assigns.
        DrowListItem()

    End Sub

    ''' <summary>
    ''' Builds one row per key in clsC.ID, with six subitems taken by the same key from the other
    ''' collections, so every collection must hold each ID key.
    ''' </summary>
    Private Sub DrowListItem()
        lv_List.Items.Clear()
        Dim item As ListViewItem
        With clsC
            For Each key As Object In .ID.Keys
                item = New ListViewItem
                item.Text = .ID(key)
                item.SubItems.Add(.Img(key))
                item.SubItems.Add(.ImgForward(key))
                item.SubItems.Add(.LocationX(key))
                item.SubItems.Add(.LocationY(key))
                item.SubItems.Add(.Width(key))
                item.SubItems.Add(.Height(key))
                lv_List.Items.Add(item)
            Next
        End With
        ' Ascending sorting orders the rows by item text, which is the ID.
        lv_List.Sorting = SortOrder.Ascending
    End Sub

    Private Sub DrowDetail()

        Call SetBGI(lblB, path, lblImg.Text)
        Call SetBGI(lblF, path, lblImgForward.Text)

        ' Only the foreground label is moved and resized; the background label keeps its place.
        Call setLocation(lblF, DEFAULT_LOCATION_X, DEFAULT_LOCATION_Y, lblLocationX.Text, lblLocationY.Text)
        Call setSize(lblF, DEFAULT_WIDTH, DEFAULT_HEIGHT, txtWidth.Text, txtHeight.Text)

        'Select case
        Select Case parameterKbn
            Case 1
            Case 2
                ' In narration mode the background label takes its image's height; note mode
                ' leaves it as is.
                If lblB.Image IsNot Nothing Then
                    lblB.Height = lblB.Image.Height
                End If
        End Select


    End Sub

    'イベントハンドラ
    Private Sub btnImport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnImport.Click

        Call ImportFile(C_frmMenu.fbd, path, Me)

    End Sub

    Private Sub C_frmNote_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        C_frmNarration.Close()
        C_frmMenu.Show()
    End Sub
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdd.Click

        Dim id As String = Trim(txtID.Text)

        If id = "" Then
            MsgBox("IDを入力してください。")
            txtID.Focus()
            Exit Sub
        End If

        ' Empty fields get mode-specific defaults: note 400×250, narration 516×334, both at (0,0).
        ' Setting txtWidth or txtHeight here fires TextChanged, which redraws the preview.
        If parameterKbn = 1 Then
            If lblLocationX.Text = "" Then
                lblLocationX.Text = 0
            End If
            If lblLocationY.Text = "" Then
                lblLocationY.Text = 0
            End If
            If txtWidth.Text = "" Then
                txtWidth.Text = 400
            End If
            If txtHeight.Text = "" Then
                txtHeight.Text = 250
            End If
        End If
        If parameterKbn = 2 Then
            If lblLocationX.Text = "" Then
                lblLocationX.Text = 0
            End If
            If lblLocationY.Text = "" Then
                lblLocationY.Text = 0
            End If
            If txtWidth.Text = "" Then
                txtWidth.Text = 516
            End If
            If txtHeight.Text = "" Then
                txtHeight.Text = 334
            End If
        End If


        ' The same ID is the key in all seven collections, which keeps them aligned for
        ' DrowListItem and the selection handler.
        With clsC
            .ID(id) = id
            .Img(id) = lblImg.Text
            .ImgForward(id) = lblImgForward.Text
            .LocationX(id) = lblLocationX.Text
            .LocationY(id) = lblLocationY.Text
            .Width(id) = txtWidth.Text
            .Height(id) = txtHeight.Text

            .HashToFile()
        End With
        DrowListItem()

        ' Only the ID box is cleared; the other fields keep their values, ready for the next
        ' entry.
        txtID.Text = ""

    End Sub

    ''' <summary>
    ''' An empty ID does nothing. Each of the seven collections has the key removed, and the edit
    ''' fields are left filled.
    ''' </summary>
    Private Sub btnDel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDel.Click

        Dim id As String = Trim(txtID.Text)

        If id = "" Then
            Exit Sub
        End If

        With clsC
            .ID.Remove(id)
            .Img.Remove(id)
            .ImgForward.Remove(id)

            .LocationX.Remove(id)
            .LocationY.Remove(id)
            .Width.Remove(id)
            .Height.Remove(id)

            .HashToFile()
        End With
        DrowListItem()
    End Sub

    Private Sub btnUp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUp.Click
        ' The label text is converted to a number and back, so "12" becomes 11. Lower Y moves the
        ' text up the screen.
        lblLocationY.Text = lblLocationY.Text - 1
        Call DrowDetail()
    End Sub

    Private Sub btnDown_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDown.Click
        lblLocationY.Text = lblLocationY.Text + 1
        Call DrowDetail()
    End Sub

    Private Sub btnLeft_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLeft.Click
        ' Same pattern on X: "12" becomes 11, which moves the text one pixel left.
        lblLocationX.Text = lblLocationX.Text - 1
        Call DrowDetail()
    End Sub

    Private Sub btnRight_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRight.Click
        lblLocationX.Text = lblLocationX.Text + 1
        Call DrowDetail()
    End Sub

    Private Sub btnImg_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnImg.Click
        ' subFile writes the chosen file name into lblImg. The redraw then loads it from the
        ' current path.
        Call subFile(path, lblImg)
        Call DrowDetail()
    End Sub

    Private Sub btnImgForward_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnImgForward.Click
        Call subFile(path, lblImgForward)
        Call DrowDetail()
    End Sub

    Private Sub txtWidth_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtWidth.LostFocus
        ' ChkNum runs only when focus leaves the box, while TextChanged redraws on every
        ' keystroke.
        Call ChkNum(txtWidth)
    End Sub
    Private Sub txtWidth_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtWidth.TextChanged
        Call DrowDetail()
    End Sub
    Private Sub txtHeight_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtHeight.LostFocus
        Call ChkNum(txtHeight)
    End Sub
    Private Sub txtHeight_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtHeight.TextChanged
        Call DrowDetail()
    End Sub

    Private Sub lv_List_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles lv_List.KeyDown
        Call NoShiftKey(e)
    End Sub

    Private Sub lv_List_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lv_List.SelectedIndexChanged

        ' The guard stops the handler when there are no rows or no focused row.
        If lv_List.Items.Count <= 0 OrElse lv_List.FocusedItem Is Nothing Then
            Exit Sub
        End If

        ' FocusedItem is read rather than the selection.
        Dim id As String = lv_List.FocusedItem.Text

        ' Setting txtWidth and txtHeight each fire TextChanged and redraw early. The final
        ' DrowDetail call draws with all seven fields loaded.
        With clsC
            txtID.Text = .ID(id)
            lblImg.Text = .Img(id)
            lblImgForward.Text = .ImgForward(id)
            lblLocationX.Text = .LocationX(id)
            lblLocationY.Text = .LocationY(id)
            txtWidth.Text = .Width(id)
            txtHeight.Text = .Height(id)
        End With
        Call DrowDetail()
    End Sub

    Private Sub btnClearImg_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClearImg.Click
        ' Only the stored name is cleared; the preview keeps the old image until the next
        ' DrowDetail.
        lblImg.Text = ""
    End Sub

    Private Sub btnClearImgForward_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClearImgForward.Click
        lblImgForward.Text = ""
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closing goes through FormClosing, which closes C_frmNarration and shows C_frmMenu again.
        Me.Close()
    End Sub
End Class
