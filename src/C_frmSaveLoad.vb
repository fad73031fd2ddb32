' Edits a tab-separated script file one line at a time. On load, the form creates the file if it
' is missing, reads it into oScriptFile and lists every line. Selecting a row copies that line's
' fields into labels and a text box. The picker, clear and stop buttons change only those
' controls. Nothing reaches the file until btnUpd rebuilds the line through MakeLine, passes the
' whole object to WriteScriptFile and redraws the list.
Imports SimuTukuReru.modCom

Public Class C_frmSaveLoad

    '*****************************************************************************
    'Form変数
    '*****************************************************************************
    Private oScriptFile As Structure_ScriptFile

    '*****************************************************************************
    'フォームイベント
    '*****************************************************************************
    Private Sub C_frmSaveLoad_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Both Button1 and the window's close box end up here, so either way the menu form is
        ' shown again.
        C_frmMenu.Show()
    End Sub

    Private Sub C_frmSaveLoad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'listview
        lv_List.View = View.Details
        lv_List.HideSelection = True
        lv_List.FullRowSelect = True
        lv_List.CheckBoxes = False
        lv_List.HeaderStyle = ColumnHeaderStyle.Nonclickable
        ' The four columns are the line index and split fields 0, 1 and 9; fields 3 and 4 appear
        ' only in the detail labels.
        lv_List.Columns.Add("行番号", 50, HorizontalAlignment.Left)
        lv_List.Columns.Add("KBN", 150, HorizontalAlignment.Left)
        lv_List.Columns.Add("背景", 200, HorizontalAlignment.Left)
        lv_List.Columns.Add("txt", 400, HorizontalAlignment.Left)

        '初期設定
        '...Save_LoadScriptファイルが存在しなければ新規作成する
        Dim f As Integer
        ' Dir returns an empty string for a missing path, so a new file is created holding one
        ' printed empty line before it is read.
        If Dir(FILE_SAVE_LOAD_SCRIPT) = "" Then
            f = FreeFile()
            FileOpen(f, FILE_SAVE_LOAD_SCRIPT, OpenMode.Output)
            Print(f, "")
            FileClose(f)
        End If

        '...Save_LoadScriptファイルからオブジェクトに配置する
        oScriptFile = ReadScriptFile(FILE_SAVE_LOAD_SCRIPT, Me.oScriptFile, 10009)

        '...オブジェクトの情報をもとにlstViewに描画する
        DrowList()

    End Sub


    '*****************************************************************************
    'プロシージャ
    '*****************************************************************************
    Private Sub DrowList()

        'クリア
        lv_List.Items.Clear()

        'オブジェクトデータをもとにlstviewに描画する
        Dim i As Integer
        Dim sLine_Ary() As String
        Dim lvi As ListViewItem
        ' The loop runs to LastIndex inclusive, and every line must split into at least ten fields
        ' because index 9 is read; for example, "FO" & vbTab & "a.png" splits into only two parts.
        For i = 0 To oScriptFile.LastIndex
            sLine_Ary = Split(oScriptFile.Line(i), vbTab, , CompareMethod.Binary)

            lvi = New ListViewItem
            ' The row text stores the line index so that the selection handler can turn it back
            ' into a lookup key.
            lvi.Text = i
            lvi.SubItems.Add(sLine_Ary(0))
            lvi.SubItems.Add(sLine_Ary(1))
            lvi.SubItems.Add(sLine_Ary(9))

            lv_List.Items.Add(lvi)

        Next


    End Sub


    '*****************************************************************************
    'ボタンイベント
    '*****************************************************************************
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        ' Two parameters are set on frmSaveLoad before it is shown, and this form stays open
        ' behind it.
        frmSaveLoad.parameterShowBtnSave = True
        frmSaveLoad.parameterNextForm = ""
        frmSaveLoad.Show()
    End Sub


    '*****************************************************************************
    'ListView
    '*****************************************************************************
    Private Sub lv_List_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_List.SelectedIndexChanged
        If lv_List.FocusedItem Is Nothing Then Exit Sub
        ' This depends on the first column holding the index written by DrowList, so it parses
        ' cleanly as an Integer.
        Dim lineno As Integer = lv_List.FocusedItem.Text
        ' Fields 3 and 4 are read here but never listed, so the labels are the only place they are
        ' visible.
        Dim sLine_Ary() As String = Split(oScriptFile.Line(lineno), vbTab, , CompareMethod.Binary)

        '行番号
        lblLineNo.Text = lineno

        '区分
        lblKbn.Text = sLine_Ary(0)

        '背景画像
        lblBGI.Text = sLine_Ary(1)

        '効果音
        lblSE.Text = sLine_Ary(3)

        'BGM
        lblBGM.Text = sLine_Ary(4)

        'txt
        txtTxt.Text = sLine_Ary(9)

    End Sub


    Private Sub btnUpd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpd.Click
        Dim lineno As String
        lineno = lblLineNo.Text
        ' The label stays empty until a row has been selected, so pressing update before any
        ' selection does nothing.
        If lineno = "" Then Exit Sub

        '更新
        oScriptFile.Line(lineno) = MakeLine()

        'ファイルに反映する
        WriteScriptFile(FILE_SAVE_LOAD_SCRIPT, Me.oScriptFile)

        '再描画
        DrowList()

    End Sub

    ''' <summary>
    ''' Builds one script line of eleven tab-separated fields in fixed order: 0 kind, 1 image, 2
    ''' foreground, 3 sound effect, 4 BGM, 5 to 8 region corners, 9 text, 10 next page. Fields 2, 5
    ''' to 8 and 10 are kept from the stored line.
    ''' </summary>
    Private Function MakeLine() As String
        Dim result As String = ""
        ' sOld needs at least nine parts because index 8 is read. For a ten-part line ending at
        ' the text, sOld.Length is 10, so the next-page field is written empty.
        Dim sOld() As String = Split(oScriptFile.Line(lblLineNo.Text), vbTab, , CompareMethod.Binary)

        '区分
        result += lblKbn.Text & vbTab

        '背景画像
        result += lblBGI.Text & vbTab

        '前景画像
        result += sOld(2) & vbTab

        '効果音
        result += lblSE.Text & vbTab

        'BGM
        result += lblBGM.Text & vbTab

        '領域左上赤
        result += sOld(5) & vbTab

        '領域左上青
        result += sOld(6) & vbTab

        '領域左上緑
        result += sOld(7) & vbTab

        '領域左上黄
        result += sOld(8) & vbTab

        '文字列
        result += txtTxt.Text
        ' This tab keeps the next-page field, so every line splits into exactly eleven
        ' parts.
        result += vbTab

        '次ページ
        result += If(sOld.Length > 10, sOld(10), "")


        Return result
    End Function


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub btnImportBGI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportBGI.Click
        ' The three import buttons differ only in the destination path constant they pass.
        ImportFile(C_frmMenu.fbd, PATH_BGI, Me)
    End Sub

    Private Sub btnImportBGM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportBGM.Click
        ImportFile(C_frmMenu.fbd, PATH_BGM, Me)
    End Sub

    Private Sub btnImportSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportSE.Click
        ImportFile(C_frmMenu.fbd, PATH_SE, Me)
    End Sub

    Private Sub btnBGI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBGI.Click
        Dim sPath As String
        ' The path depends on the line kind: "FO" or "LI" picks PATH_BGI, "BU" picks PATH_BUTTON,
        ' and any other kind passes an empty path.
        Select Case lblKbn.Text
            Case "FO", "LI"
                sPath = PATH_BGI
            Case "BU"
                sPath = PATH_BUTTON
            Case Else
                sPath = ""
        End Select
        ' The result lands in lblBGI only and is stored when btnUpd rebuilds the line.
        subFile(sPath, Me.lblBGI)
    End Sub

    Private Sub btnBGM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBGM.Click
        subFile(PATH_BGM, Me.lblBGM)
    End Sub

    Private Sub btnSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSE.Click
        subFile(PATH_SE, Me.lblSE)
    End Sub


    '*****************************************************************************
    'Clear
    '*****************************************************************************
    Private Sub btnClearBGI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearBGI.Click
        ' Clearing leaves an empty field 1, which is saved on the next update.
        lblBGI.Text = ""
    End Sub

    Private Sub btnClearBGM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearBGM.Click
        lblBGM.Text = ""
    End Sub

    Private Sub btnClearSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearSE.Click
        lblSE.Text = ""
    End Sub


    '*****************************************************************************
    '音声停止ボタン
    '*****************************************************************************
    Private Sub btnBGMStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBGMStop.Click
        ' This writes the literal word "stop" into the BGM label instead of clearing it, so the
        ' saved field 4 holds "stop" after an update.
        lblBGM.Text = "stop"
    End Sub

End Class
