Public Class C_frmMaster

    Private Sub C_frmMaster_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Runs for both the Close button and the window's own close box, so the menu comes back
        ' however this screen is closed.
        C_frmMenu.Show()

    End Sub

    Private Sub C_frmMaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '現在のマスタを読み取り、リストに表示
        subLV(lv_Job, clsMasterJob)
        subLV(lv_Equ, clsMasterEquipmentPosition)
        subLV(lv_Sex, clsMasterSex)

    End Sub

    ''' <summary>
    ''' リストビューの初期化
    ''' </summary>
    ''' <param name="lv">リストビュー</param>
    ''' <param name="clsMaster">対応したマスタのクラス</param>
    ''' <remarks></remarks>
    Private Sub subLV(ByRef lv As ListView, ByRef clsMaster As clsMaster)

        Dim lvItem As ListViewItem  '値取得用 1行のデータ
        Dim key As Object           '値取得用 キー

        lv.Items.Clear()                                            'クリア
        ' Columns are cleared before being added, because this runs again after every change and
        ' would otherwise stack duplicate ID/Data columns.
        lv.Columns.Clear()                                          'カラムクリア
        lv.View = View.Details                                      'view
        lv.CheckBoxes = False                                       'チェックボックス
        lv.FullRowSelect = True                                     '行選択
        lv.HideSelection = True                                     'フォーカスを失うと選択表示を隠す
        lv.Columns.Add("ID", 50, HorizontalAlignment.Left)         'カラム追加(名前, 幅, 表示位置)
        lv.Columns.Add("Data", 200, HorizontalAlignment.Left)      'カラム追加(名前, 幅, 表示位置)
        lv.HeaderStyle = ColumnHeaderStyle.Nonclickable             'ヘッダのクリックをしても動きは無い

        'マスタのキーの分だけ値を追加していく
        For Each key In clsMaster.Data.Keys
            '値
            lvItem = New ListViewItem
            ' Item text is the key converted to a string, so the ascending sort is by text: "10"
            ' sorts before "2".
            lvItem.Text = key
            lvItem.SubItems.Add(clsMaster.Data(key))
            lv.Items.Add(lvItem)
        Next

        '並び順指定
        lv.Sorting = SortOrder.Ascending

    End Sub

    ''' <summary>
    ''' リストビューの変更
    ''' </summary>
    ''' <param name="lv">リストビュー</param>
    ''' <param name="txtID"></param>
    ''' <param name="txtData"></param>
    ''' <remarks></remarks>
    Private Sub subLVChanged(ByRef lv As ListView, ByRef txtID As Control, ByRef txtData As Control)

        ' An empty list, or one with no focused row, has no row to copy into the boxes.
        If lv.Items.Count <= 0 OrElse lv.FocusedItem Is Nothing Then
            Exit Sub
        End If
        ' Copying the clicked row into the boxes is what lets the add button update that entry
        ' rather than a new one.
        txtID.Text = lv.FocusedItem.Text              'テキストボックスに表示
        txtData.Text = lv.FocusedItem.SubItems(1).Text

    End Sub

    ''' <summary>
    ''' マスタデータの追加ボタン
    ''' </summary>
    ''' <param name="clsMaster">対象のマスタクラス</param>
    ''' <param name="lv">対象のマスタのリストビュー</param>
    ''' <param name="txtID">対象のマスタのID入力テキスト</param>
    ''' <param name="txtData">対象のマスタのデータ入力テキスト</param>
    ''' <remarks></remarks>
    Private Sub subBtnAdd(ByRef clsMaster As clsMaster, ByRef lv As Control, ByRef txtID As Control, ByRef txtData As Control)

        If txtID.Text = "" Then             '未入力
            MsgBox("IDを入力してください。")
            txtID.Focus()
            Exit Sub
        End If

        ' The button serves both to register and to update: the entry under the typed ID gets the
        ' new text.
        clsMaster.Data.Item(txtID.Text) = txtData.Text      '内容更新
        ' The file is written on every change, so each button press is saved at once and nothing
        ' is held back until the screen closes.
        clsMaster.HashToFile()                              'マスタファイル書き込み
        ' Rebuilt from the master after the file is written, so the list shows what was saved. The
        ' cast requires a ListView to be passed as lv.
        subLV(CType(lv, ListView), clsMaster)               'リスト更新
        ' Boxes are cleared only after the list rebuild, leaving no entry selected in the boxes.
        txtData.Text = ""                                   'テキストクリア
        txtID.Text = ""

    End Sub
    ''' <summary>
    ''' マスタデータの更新ボタン
    ''' </summary>
    ''' <param name="clsMaster">対象のマスタクラス</param>
    ''' <param name="lv">対象のマスタのリストビュー</param>
    ''' <param name="txtID">対象のマスタのID入力テキスト</param>
    ''' <param name="txtData">対象のマスタのデータ入力テキスト</param>
    ''' <remarks></remarks>
    Private Sub subBtnAdd2(ByRef clsMaster As clsMaster, ByRef lv As Control, ByRef txtID As Control, ByRef txtData As Control)

        If txtID.Text = "" Then             '未入力
            MsgBox("IDを入力してください。")
            txtID.Focus()
            Exit Sub
        End If

        ' The equipment ID box is read-only, so this can only change the text of an ID picked from
        ' the list; there is no delete for this table.
        clsMaster.Data.Item(txtID.Text) = txtData.Text      '内容更新
        clsMaster.HashToFile()                              'マスタファイル書き込み
        subLV(CType(lv, ListView), clsMaster)               'リスト更新
        txtData.Text = ""                                   'テキストクリア
        txtID.Text = ""

    End Sub

    ''' <summary>
    ''' データの削除
    ''' </summary>
    ''' <param name="clsMaster">対象のマスタクラス</param>
    ''' <param name="lv">対象のマスタのリストビュー</param>
    ''' <param name="txtID">対象のマスタのID入力テキスト</param>
    ''' <param name="txtData">対象のマスタのデータ入力テキスト</param>
    ''' <remarks></remarks>
    Private Sub subBtnDel(ByRef clsMaster As clsMaster, ByRef lv As Control, ByRef txtID As Control, ByRef txtData As Control)

        ' Removes by the ID in the text box, which may differ from the row selected in the list.
        clsMaster.DelRecord(txtID.Text)                 '消す
        clsMaster.HashToFile()                          'マスタファイル書き込み
        subLV(CType(lv, ListView), clsMaster)           'リスト更新
        txtData.Text = ""                               'テキストクリア
        txtID.Text = ""

    End Sub

    ''' <summary>
    ''' リストビューのキーを許可しない
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>KeyPreviewをfalseにしておいてください</remarks>
    Private Sub lv_Job_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lv_Job.KeyDown
        NoShiftKey(e)
    End Sub

    ''' <summary>
    ''' リストビュークリック時の動作(Job)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lv_Job_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_Job.SelectedIndexChanged
        subLVChanged(lv_Job, txtJobID, txtJobData)
    End Sub

    ''' <summary>
    ''' 更新・登録ボタンを押した時の動作(Job)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnJobAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJobAdd.Click
        subBtnAdd(clsMasterJob, lv_Job, txtJobID, txtJobData)
    End Sub

    ''' <summary>
    ''' 削除ボタンを押した時の動作(Job)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnJobDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJobDel.Click
        subBtnDel(clsMasterJob, lv_Job, txtJobID, txtJobData)
    End Sub

    ''' <summary>
    ''' リストビューのキーを許可しない
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>KeyPreviewをfalseにしておいてください</remarks>
    Private Sub lv_Equ_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lv_Equ.KeyDown
        NoShiftKey(e)
    End Sub

    ''' <summary>
    ''' リストビュークリック時の動作(装備場所)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lv_Equ_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_Equ.SelectedIndexChanged
        subLVChanged(lv_Equ, txtEquID, txtEquData)
    End Sub

    ''' <summary>
    ''' 更新ボタンを押した時の動作(装備場所)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnEquAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquAdd.Click
        ' Uses the update-only handler because this table's ID cannot be typed in.
        subBtnAdd2(clsMasterEquipmentPosition, lv_Equ, txtEquID, txtEquData)
    End Sub


    ''' <summary>
    ''' リストビューのキーを許可しない
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>KeyPreviewをfalseにしておいてください</remarks>
    Private Sub lv_Sex_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lv_Sex.KeyDown
        Call NoShiftKey(e)
    End Sub

    ''' <summary>
    ''' リストビュークリック時の動作(性別)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lv_Sex_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_Sex.SelectedIndexChanged
        Call subLVChanged(lv_Sex, txtSexID, txtSexData)
    End Sub

    ''' <summary>
    ''' 更新・登録ボタンを押した時の動作(性別)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSexAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSexAdd.Click
        Call subBtnAdd(clsMasterSex, lv_Sex, txtSexID, txtSexData)
    End Sub
    ''' <summary>
    ''' 削除ボタンを押した時の動作(性別)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSexDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSexDel.Click
        Call subBtnDel(clsMasterSex, lv_Sex, txtSexID, txtSexData)
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Close raises FormClosing, which shows the menu again.
        Me.Close()
    End Sub

End Class
