''' <summary>
''' Edits a table of speech-bubble layout entries, each keyed by an ID and held in parallel keyed
''' collections on clsMasterConfVoice, and previews the chosen layout on the form. DrowListItem
''' fills the list from those collections, and selecting a row copies one entry into the form's
''' labels and text boxes. The arrow, image and size controls change only those controls and call
''' DrowDetail to redraw the preview. Nothing reaches clsMasterConfVoice until Add or Delete is
''' pressed; both rewrite every collection for the key, call HashToFile and rebuild the list.
''' </summary>
Public Class C_frmFukidasi

    Private Sub C_frmFukidasi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With Me.lv_List
            .View = View.Details
            .HideSelection = True
            .FullRowSelect = True
            .CheckBoxes = False
            .HeaderStyle = ColumnHeaderStyle.Nonclickable

            'ListViewにカラムを追加
            .Columns.Add("ID", 50, HorizontalAlignment.Left)
            .Columns.Add("ふきだし画像", 110, HorizontalAlignment.Left)
            .Columns.Add("名前画像", 110, HorizontalAlignment.Left)
            .Columns.Add("ふきだし前景画像", 110, HorizontalAlignment.Left)
            .Columns.Add("名前前景画像", 110, HorizontalAlignment.Left)
            .Columns.Add("セリフX", 55, HorizontalAlignment.Left)
            .Columns.Add("セリフY", 55, HorizontalAlignment.Left)
            .Columns.Add("セリフ幅", 55, HorizontalAlignment.Left)
            .Columns.Add("セリフ高", 55, HorizontalAlignment.Left)
            .Columns.Add("名前X", 55, HorizontalAlignment.Left)
            .Columns.Add("名前Y", 55, HorizontalAlignment.Left)
            .Columns.Add("名前幅", 55, HorizontalAlignment.Left)
            .Columns.Add("名前高", 55, HorizontalAlignment.Left)

        End With

        ' The list is filled only after its columns exist. The two preview labels then get a
        ' sample name and a long line of sample text so that sizes and positions can be judged by
        ' eye.
        DrowListItem()
        Me.lblName.Font = getDefaulFont()
        Me.lblName.Text = "太郎"


        Me.lblVoice.Font = getDefaulFont()
        Me.lblVoice.Text = "Test Data Test Data Test Data Test Data Test Data Test Data Test Data Test Data Test Data Test Data Test Data Test Data Test Data Test Data Test Data Test Data "

    End Sub

    ''' <summary>
    ''' Rebuilds the list from scratch on every call, so it can run after any add or delete without
    ''' leaving duplicate rows.
    ''' </summary>
    Private Sub DrowListItem()

        Me.lv_List.Items.Clear()

        Dim lvItem As ListViewItem
        Dim key As Object

        With clsMasterConfVoice


            ' Only ConfVoiceID's keys drive the loop, and each of the other twelve collections is
            ' indexed with the same key. Every collection must therefore hold every ID, which
            ' btnAdd and btnDel keep in step by writing or removing all thirteen together.
            For Each key In .ConfVoiceID.Keys

                '・リストビューアイテム設定
                lvItem = New ListViewItem()

                '* アイテム
                lvItem.Text = .ConfVoiceID(key)

                '* サブアイテム
                lvItem.SubItems.Add(.ImgFukidasi(key))
                lvItem.SubItems.Add(.ImgName(key))
                lvItem.SubItems.Add(.ImgForwardFukidasi(key))
                lvItem.SubItems.Add(.ImgForwardName(key))
                lvItem.SubItems.Add(.LocationVoiceX(key))
                lvItem.SubItems.Add(.LocationVoiceY(key))
                lvItem.SubItems.Add(.VoiceWidth(key))
                lvItem.SubItems.Add(.VoiceHeight(key))
                lvItem.SubItems.Add(.LocationNameX(key))
                lvItem.SubItems.Add(.LocationNameY(key))
                lvItem.SubItems.Add(.NameWidth(key))
                lvItem.SubItems.Add(.NameHeight(key))

                Me.lv_List.Items.Add(lvItem)

            Next key
        End With

        ' The ListView sorts rows by their Text as strings, so ID "10" is listed before ID "9".
        Me.lv_List.Sorting = System.Windows.Forms.SortOrder.Ascending
    End Sub

    ''' <summary>
    ''' 吹き出し、前景などを表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DrowDetail()

        ' Each preview label gets its background from the file name held in the matching label,
        ' looked up under one of two folders: bubble images under PATH_FUKIDASI and name images
        ' under PATH_IMG_NAME.
        Call SetBGI(Me.lblFukidasi, PATH_FUKIDASI, Me.lblImgFukidasi.Text)
        Call SetBGI(Me.lblName, PATH_IMG_NAME, Me.lblImgName.Text)
        Call SetBGI(Me.lblVoice, PATH_FUKIDASI, Me.lblImgForwardFukidasi.Text)
        Call SetBGI(Me.lblNameBase, PATH_IMG_NAME, Me.lblImgForwardName.Text)


        ' The stored offsets and sizes are passed alongside the DEFAULT_ constants for the text
        ' and name labels. DrowDetail reads only the form's controls, so the preview can show
        ' unsaved edits.
        Call setLocation(Me.lblVoice, DEFAULT_LOCATION_VOICE_X, DEFAULT_LOCATION_VOICE_Y, Me.lblLocationVoiceX.Text, Me.lblLocationVoiceY.Text)
        Call setSize(Me.lblVoice, DEFAULT_VOICE_WIDTH, DEFAULT_VOICE_HEIGHT, toNum(Me.txtVoiceWidth.Text), toNum(Me.txtVoiceHeight.Text))

        Call setLocation(Me.lblName, DEFAULT_LOCATION_NAME_X, DEFAULT_LOCATION_NAME_Y, toNum(Me.lblLocationNameX.Text), toNum(Me.lblLocationNameY.Text))
        Call setSize(Me.lblName, DEFAULT_NAME_WIDTH, DEFAULT_NAME_HEIGHT, toNum(Me.txtNameWidth.Text), toNum(Me.txtNameHeight.Text))

    End Sub

    Private Sub C_frmFukidasi_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing this form brings the menu form back, so the menu is the place the user returns
        ' to.
        C_frmMenu.Show()
    End Sub

#Region "吹き出し"

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The ID is trimmed, so " A1 " and "A1" are the same key.
        Dim key As String = Trim(Me.txtID.Text)

        If key = "" Then
            MsgBox("IDを入力してください。")
            Me.txtID.Focus()
            Exit Sub
        End If

        ' Empty position fields are saved as 0, and empty sizes as 634 by 176 for the text area
        ' and 634 by 32 for the name area. The numbers become their text form through implicit
        ' conversion.
        If Me.lblLocationVoiceX.Text = "" Then
            Me.lblLocationVoiceX.Text = 0
        End If
        If Me.lblLocationVoiceY.Text = "" Then
            Me.lblLocationVoiceY.Text = 0
        End If
        If Me.lblLocationNameX.Text = "" Then
            Me.lblLocationNameX.Text = 0
        End If
        If Me.lblLocationNameY.Text = "" Then
            Me.lblLocationNameY.Text = 0
        End If

        If Me.txtVoiceWidth.Text = "" Then
            Me.txtVoiceWidth.Text = 634
        End If
        If Me.txtVoiceHeight.Text = "" Then
            Me.txtVoiceHeight.Text = 176
        End If
        If Me.txtNameWidth.Text = "" Then
            Me.txtNameWidth.Text = 634
        End If
        If Me.txtNameHeight.Text = "" Then
            Me.txtNameHeight.Text = 32
        End If

        With clsMasterConfVoice
            'キーでの検索はEntityItemを更新

            .ConfVoiceID.Item(key) = key
            .ImgFukidasi.Item(key) = Me.lblImgFukidasi.Text
            .ImgName.Item(key) = Me.lblImgName.Text
            .ImgForwardFukidasi.Item(key) = Me.lblImgForwardFukidasi.Text
            .ImgForwardName.Item(key) = Me.lblImgForwardName.Text

            .LocationVoiceX.Item(key) = Me.lblLocationVoiceX.Text

            .LocationVoiceY.Item(key) = Me.lblLocationVoiceY.Text
            .VoiceWidth.Item(key) = Me.txtVoiceWidth.Text
            .VoiceHeight.Item(key) = Me.txtVoiceHeight.Text

            .LocationNameX.Item(key) = Me.lblLocationNameX.Text
            .LocationNameY.Item(key) = Me.lblLocationNameY.Text
            .NameWidth.Item(key) = Me.txtNameWidth.Text
            .NameHeight.Item(key) = Me.txtNameHeight.Text
            '*　ファイルに書込み
            .HashToFile()
        End With
        ' The list is rebuilt and the ID box cleared, so the next Add needs a fresh ID.
        Call DrowListItem()

        Me.txtID.Text = ""

    End Sub


    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        Dim key As String = Trim(Me.txtID.Text)

        If key = "" Then
            Exit Sub
        End If


        With clsMasterConfVoice
            '* 削除
            .ConfVoiceID.Remove(key)
            .ImgFukidasi.Remove(key)
            .ImgName.Remove(key)
            .ImgForwardFukidasi.Remove(key)
            .ImgForwardName.Remove(key)

            .LocationVoiceX.Remove(key)

            .LocationVoiceY.Remove(key)
            .VoiceWidth.Remove(key)
            .VoiceHeight.Remove(key)
            .LocationNameX.Remove(key)
            .LocationNameY.Remove(key)
            .NameWidth.Remove(key)
            .NameHeight.Remove(key)

            '*　ファイルに書込み
            .HashToFile()
        End With
        Call DrowListItem()

    End Sub

    Private Sub btnTextUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTextUp.Click
        ' Each arrow press moves the text area by one pixel; moving up subtracts from Y. For
        ' example, with toNum reading "10" as 10, the label becomes "9" and the preview is
        ' redrawn.
        Me.lblLocationVoiceY.Text = toNum(Me.lblLocationVoiceY.Text) - 1
        Call DrowDetail()
    End Sub
    Private Sub btnTextDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTextDown.Click
        Me.lblLocationVoiceY.Text = toNum(Me.lblLocationVoiceY.Text) + 1
        Call DrowDetail()
    End Sub
    Private Sub btnTextLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTextLeft.Click
        Me.lblLocationVoiceX.Text = toNum(Me.lblLocationVoiceX.Text) - 1
        Call DrowDetail()
    End Sub
    Private Sub btnTextRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTextRight.Click
        Me.lblLocationVoiceX.Text = toNum(Me.lblLocationVoiceX.Text) + 1
        Call DrowDetail()
    End Sub

    ''' <summary>
    ''' The name area has the same one-step moves, working on the name X and Y labels.
    ''' </summary>
    Private Sub btnNameUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNameUp.Click
        Me.lblLocationNameY.Text = toNum(Me.lblLocationNameY.Text) - 1
        Call DrowDetail()
    End Sub
    Private Sub btnNameDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNameDown.Click
        Me.lblLocationNameY.Text = toNum(Me.lblLocationNameY.Text) + 1
        Call DrowDetail()
    End Sub
    Private Sub btnNameLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNameLeft.Click
        Me.lblLocationNameX.Text = toNum(Me.lblLocationNameX.Text) - 1
        Call DrowDetail()
    End Sub
    Private Sub btnNameRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNameRight.Click
        Me.lblLocationNameX.Text = toNum(Me.lblLocationNameX.Text) + 1
        Call DrowDetail()
    End Sub

    Private Sub btnFukidasi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFukidasi.Click
        ' subFile is given the folder and the label that holds the chosen file name, and the
        ' preview is redrawn straight after with that name.
        Call subFile(PATH_FUKIDASI, Me.lblImgFukidasi)
        Call DrowDetail()
    End Sub

    Private Sub btnImgForwardFukidasi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImgForwardFukidasi.Click
        Call subFile(PATH_FUKIDASI, Me.lblImgForwardFukidasi)
        Call DrowDetail()
    End Sub

    Private Sub btnlblImgName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlblImgName.Click
        Call subFile(PATH_IMG_NAME, Me.lblImgName)
        Call DrowDetail()
    End Sub
    Private Sub btnlblImgForwardName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlblImgForwardName.Click
        Call subFile(PATH_IMG_NAME, Me.lblImgForwardName)
        Call DrowDetail()
    End Sub

    ''' <summary>
    ''' Leaving a size box runs ChkNum on its text. The TextChanged handlers below already redraw on
    ''' every edit.
    ''' </summary>
    Private Sub txtVoiceWidth_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVoiceWidth.LostFocus
        Call ChkNum(Me.txtVoiceWidth)
        Call DrowDetail()
    End Sub
    Private Sub txtVoiceHeight_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVoiceHeight.LostFocus
        Call ChkNum(Me.txtVoiceHeight)
    End Sub


    Private Sub txtNameWidth_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNameWidth.LostFocus
        Call ChkNum(Me.txtNameWidth)
    End Sub
    Private Sub txtNameHeight_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNameHeight.LostFocus
        Call ChkNum(Me.txtNameHeight)
    End Sub

    Private Sub lv_List_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lv_List.KeyDown

        'KeyDownイベント時にシフトキーが押されていた場合
        NoShiftKey(e)
    End Sub

    Private Sub lv_List_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lv_List.SelectedIndexChanged
        ' With no focused row there is no key to load, so the handler stops early.
        If Me.lv_List.FocusedItem Is Nothing Then Exit Sub
        Dim key As String = Me.lv_List.FocusedItem.Text


        If 0 < Me.lv_List.Items.Count Then
            With clsMasterConfVoice
                ' Setting the size boxes fires their TextChanged handlers, which redraw while
                ' other fields still hold the previous entry. The explicit DrowDetail after all
                ' fields are loaded gives the final preview.
                Me.txtID.Text = .ConfVoiceID(key)
                Me.lblImgFukidasi.Text = .ImgFukidasi(key)
                Me.lblImgName.Text = .ImgName(key)
                Me.lblImgForwardFukidasi.Text = .ImgForwardFukidasi(key)
                Me.lblImgForwardName.Text = .ImgForwardName(key)

                Me.lblLocationVoiceX.Text = .LocationVoiceX(key)
                Me.lblLocationVoiceY.Text = .LocationVoiceY(key)
                Me.txtVoiceWidth.Text = .VoiceWidth(key)
                Me.txtVoiceHeight.Text = .VoiceHeight(key)

                Me.lblLocationNameX.Text = .LocationNameX(key)
                Me.lblLocationNameY.Text = .LocationNameY(key)
                Me.txtNameWidth.Text = .NameWidth(key)
                Me.txtNameHeight.Text = .NameHeight(key)

            End With
            Call DrowDetail()
        End If
    End Sub

    Private Sub btnClearImgFukidasi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearImgFukidasi.Click
        ' Clearing a file name changes only the form. The stored entry keeps its image until Add
        ' is pressed.
        Me.lblImgFukidasi.Text = ""
    End Sub

    Private Sub btnClearImgForwardFukidasi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearImgForwardFukidasi.Click
        Me.lblImgForwardFukidasi.Text = ""
    End Sub

    Private Sub btnClearImgName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearImgName.Click
        Me.lblImgName.Text = ""
    End Sub

    Private Sub btnClearImgForwardName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearImgForwardName.Click
        Me.lblImgForwardName.Text = ""
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closing here runs FormClosing, which shows the menu again.
        Me.Close()
    End Sub

#End Region

    Private Sub btnImportFukidasi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportFukidasi.Click
        ' The menu form's fbd field is passed along with the bubble image folder and this form.
        Call ImportFile(C_frmMenu.fbd, PATH_FUKIDASI, Me)
    End Sub

    Private Sub btnImportName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportName.Click
        ' The same call as the bubble import, but with the name image folder.
        Call ImportFile(C_frmMenu.fbd, PATH_IMG_NAME, Me)
    End Sub

    Private Sub txtVoiceWidth_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVoiceWidth.TextChanged
        ' Redraws on every change to the text, so each typed digit resizes the preview.
        Call DrowDetail()

    End Sub

    Private Sub txtVoiceHeight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVoiceHeight.TextChanged
        Call DrowDetail()

    End Sub

    Private Sub txtNameWidth_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNameWidth.TextChanged
        Call DrowDetail()

    End Sub

    Private Sub txtNameHeight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNameHeight.TextChanged
        Call DrowDetail()

    End Sub
End Class
