''' <summary>
''' Edits one tab-separated script file, chosen by the "CA" prefix and the scenario, episode and
''' number that the caller passes in, one row per screen element kind. Load builds the path, creates
''' the file if it is missing, reads it into oScriptFile and, if it holds no lines, seeds 35 default
''' rows in memory. Selecting a list row copies its fields into the detail controls, and the kind in
''' lblKbn decides which panels are enabled. Update rebuilds the selected row with MakeLine, writes
''' the whole of oScriptFile back to sPathFile and redraws the list, and closing the form reloads
''' the main scenario form.
''' </summary>
Public Class C_frmCampe
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These three must be set before the form loads, because Load passes them through Lib_mod.Pad0
    ''' into the labels that build the file names.
    ''' </summary>
    Public parameterScenario As String
    Public parameterEpisode As String
    Public parameterNo As String

    '----------------------------------------------
    'モジュール変数
    '----------------------------------------------
    Dim oScriptFile As Structure_ScriptFile
    ''' <summary>
    ''' Set once in Load and used again by btnUpd_Click, so every save goes back to the same file
    ''' that was read.
    ''' </summary>
    Dim sPathFile As String
    '----------------------------------------------

    Private Sub C_frmCampe_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Runs however the form is closed, including through Button1, so the main scenario form is
        ' reloaded each time.
        C_frmScenarioMain.subLoad()
    End Sub

    Private Sub C_frmCampe_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        '----------------------------------------------
        '変数宣言
        '----------------------------------------------
        Dim file As Integer = 0
        ' Grows to exactly 11 tab characters in the seeding loop and is appended to every default
        ' row.
        Dim tmpSpace As String = ""
        Dim LoopCnt As Integer
        '----------------------------------------------

        '----------------------------------------------
        '初期設定
        '----------------------------------------------
        lblScenario.Text = Lib_mod.Pad0(parameterScenario, 2)
        lblEpisode.Text = Lib_mod.Pad0(parameterEpisode, 4)
        lblNo.Text = Lib_mod.Pad0(parameterNo, 2)

        ' The padded label texts, not the raw parameters, go into the name, so the file name,
        ' DrowNext and btnPrev_Click all use the same padded values.
        sPathFile = modComPath.PATH_CAMPE_SCRIPT & MakeScriptFileName("CA", lblScenario.Text, lblEpisode.Text, lblNo.Text)


        '----------------------------------------------
        '一覧初期設定
        '----------------------------------------------
        lv_List.View = View.Details          '表示スタイル
        lv_List.HideSelection = True          '選択アイテムのハイライト表示
        lv_List.FullRowSelect = True          '一行選択
        lv_List.CheckBoxes = False            'チェックボックス表示
        lv_List.HeaderStyle = ColumnHeaderStyle.Nonclickable   '列ヘッダをクリックできない
        ' Four columns; DrowList fills the first with the row index and the other three with
        ' fields 0, 1 and 9 of each line.
        lv_List.Columns.Add("行番号", 50, HorizontalAlignment.Left)
        lv_List.Columns.Add("KBN", 150, HorizontalAlignment.Left)
        lv_List.Columns.Add("BGI", 170, HorizontalAlignment.Left)
        lv_List.Columns.Add("txt", 400, HorizontalAlignment.Left)
        '----------------------------------------------

        '----------------------------------------------
        'ファイル生成(無い場合)
        '----------------------------------------------
        If Dir(sPathFile) = "" Then
            ' Dir returns an empty string when nothing matches. The file is created so that the
            ' read below finds something, and nothing is printed into it.
            file = FreeFile()
            FileOpen(file, sPathFile, OpenMode.Output)
            Print(file, "")
            FileClose(file)
        End If
        '----------------------------------------------

        '----------------------------------------------
        'ファイル読込
        '----------------------------------------------
        oScriptFile = ReadScriptFile(sPathFile, oScriptFile, 10009)
        '----------------------------------------------

        '----------------------------------------------
        'ファイルの中身が0の場合新規作成
        '----------------------------------------------
        If oScriptFile.LastIndex < 0 Then
            ' Eleven tabs give each seeded row 12 fields. For example, "Campe_FO" followed by 11
            ' tabs splits into "Campe_FO" and 11 empty strings, so indexes 0 to 11 exist for
            ' DrowList and the selection handler.
            For LoopCnt = 1 To 11
                tmpSpace = tmpSpace & vbTab
            Next
            oScriptFile.Line(0) = "Campe_FO" & tmpSpace
            oScriptFile.Line(1) = "Campe_NO" & tmpSpace
            oScriptFile.Line(2) = "Campe_NE" & tmpSpace
            oScriptFile.Line(3) = "Campe_UN" & tmpSpace
            oScriptFile.Line(4) = "Campe_ShopCBuy" & tmpSpace
            oScriptFile.Line(5) = "Campe_ShopEBuy" & tmpSpace
            oScriptFile.Line(6) = "Campe_ShopCSell" & tmpSpace
            oScriptFile.Line(7) = "Campe_ShopESell" & tmpSpace
            oScriptFile.Line(8) = "Campe_SL" & tmpSpace
            oScriptFile.Line(9) = "Campe_SD" & tmpSpace
            oScriptFile.Line(10) = "Campe_CH" & tmpSpace
            oScriptFile.Line(11) = "Unit_FO" & tmpSpace
            oScriptFile.Line(12) = "Unit_LI" & tmpSpace
            oScriptFile.Line(13) = "Unit_ST" & tmpSpace
            oScriptFile.Line(14) = "Unit_STDetail" & tmpSpace
            oScriptFile.Line(15) = "Unit_BU" & tmpSpace
            oScriptFile.Line(16) = "Unit_BtnMatterAttack" & tmpSpace
            oScriptFile.Line(17) = "Unit_BtnMagicAttack" & tmpSpace
            oScriptFile.Line(18) = "Unit_BtnMagicRecovery" & tmpSpace
            oScriptFile.Line(19) = "Unit_BtnClose" & tmpSpace
            oScriptFile.Line(20) = "Unit_MagicList" & tmpSpace
            oScriptFile.Line(21) = "Shop_FO" & tmpSpace
            oScriptFile.Line(22) = "Shop_LI" & tmpSpace
            oScriptFile.Line(23) = "Shop_ST" & tmpSpace
            oScriptFile.Line(24) = "Shop_BtnBuy" & tmpSpace
            oScriptFile.Line(25) = "Shop_BtnSell" & tmpSpace
            oScriptFile.Line(26) = "Shop_BtnClose" & tmpSpace
            oScriptFile.Line(27) = "Shop_ListStatus" & tmpSpace
            oScriptFile.Line(28) = "Equipment_FO" & tmpSpace
            oScriptFile.Line(29) = "Equipment_LI" & tmpSpace
            oScriptFile.Line(30) = "Equipment_ST" & tmpSpace
            oScriptFile.Line(31) = "Equipment_BtnRemove" & tmpSpace
            oScriptFile.Line(32) = "Equipment_BtnChange" & tmpSpace
            oScriptFile.Line(33) = "Equipment_BtnClose" & tmpSpace
            oScriptFile.Line(34) = "Equipment_ListStatus" & tmpSpace
            ' The 35 seeded rows (0 to 34) exist only in memory until the first Update writes the
            ' file.
            oScriptFile.LastIndex = 34
        End If

        '----------------------------------------------
        '一覧セット
        '----------------------------------------------
        DrowList()
        '----------------------------------------------

        '----------------------------------------------
        '次へ自動計算系
        '----------------------------------------------
        DrowNext()
        '----------------------------------------------


    End Sub

    ''' <summary>
    ''' Rebuilds the list from oScriptFile from scratch, so it can be called again after any edit
    ''' without leaving duplicate rows.
    ''' </summary>
    Private Sub DrowList()

        '----------------------------------------------
        '変数宣言
        '----------------------------------------------
        Dim lvMeisai As System.Windows.Forms.ListViewItem
        Dim tmpArr() As String
        Dim LoopCnt As Integer
        '----------------------------------------------

        '----------------------------------------------
        '一覧クリア
        '----------------------------------------------
        lv_List.Items.Clear()
        '----------------------------------------------

        '----------------------------------------------
        'データ再セット
        '----------------------------------------------
        For LoopCnt = 0 To oScriptFile.LastIndex
            ' Each line needs at least 10 tab-separated fields, because index 9 is read below.
            ' Seeded rows have 12 and rows from MakeLine have 13.
            tmpArr = Split(oScriptFile.Line(LoopCnt), vbTab)
            lvMeisai = New System.Windows.Forms.ListViewItem()

            '行番号
            lvMeisai.Text = LoopCnt
            ' Fields 0, 1 and 9 match the KBN, BGI and txt column headers added in Load.
            lvMeisai.SubItems.Add(tmpArr(0))
            lvMeisai.SubItems.Add(tmpArr(1))
            lvMeisai.SubItems.Add(tmpArr(9))

            ' The item text is the line index, which lv_List_SelectedIndexChanged reads back to
            ' find the line.
            lv_List.Items.Add(lvMeisai)
        Next
        '----------------------------------------------

    End Sub

    ''' <summary>
    ''' Fills the next-form labels that MakeLine writes into fields 10 and 11 of the Campe_NE row.
    ''' The next script always uses "DO", the current scenario and episode, and the fixed number
    ''' "03".
    ''' </summary>
    Private Sub DrowNext()

        lblNextForm.Text = "DO"
        lblNextScriptFile.Text = MakeScriptFileName(lblNextForm.Text, lblScenario.Text, lblEpisode.Text, "03")


    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

        '----------------------------------------------
        'プレビューフォームから参照するシナリオ選択ファイル
        'を塗り替える
        '※現在は後続画面にパラメータを渡していない為シナリオ
        '　選択でのプレビュー後戻りは選択情報が初期化されている
        '----------------------------------------------
        sNextScriptFile = MakeScriptFileName("CA", lblScenario.Text, lblEpisode.Text, lblNo.Text)

        ' Called only after sNextScriptFile has been set above, because the comment above says the
        ' preview reads that value.
        frmCampe.FormLoad2(False)

        '----------------------------------------------

    End Sub

    Private Sub lv_List_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lv_List.SelectedIndexChanged
        Dim select_index As Integer
        Dim tmpArr() As String


        ' The event can fire while nothing has focus, for example when the selection is cleared,
        ' so there is no index to read.
        If lv_List.FocusedItem Is Nothing Then Exit Sub

        ' DrowList set the item text to the array index, so this maps straight back to
        ' oScriptFile.Line.
        select_index = CInt(lv_List.FocusedItem.Text)

        tmpArr = Split(oScriptFile.Line(select_index), vbTab)

        lblLineNo.Text = select_index
        ' Setting lblKbn raises lblKbn_TextChanged only when the text actually changes, and that
        ' handler sets which panels are enabled for this kind.
        lblKbn.Text = tmpArr(0)
        lblBGI.Text = tmpArr(1)
        lblBGM.Text = tmpArr(2)
        lblSE.Text = tmpArr(3)
        lblUnitAbleToSallyID.Text = tmpArr(4)
        txtMaxUnitAbleToSally.Text = tmpArr(5)
        lblUnitCompulsorySallyID.Text = tmpArr(6)
        txtFontSize.Text = tmpArr(7)
        lblConfNoteID.Text = tmpArr(8)
        ' Field 9 stores line breaks as "<BR>", and MakeLine turns them back when saving.
        txtTxt.Text = Replace(tmpArr(9), "<BR>", vbCrLf)

    End Sub

    Private Sub btnUpd_Click(sender As System.Object, e As System.EventArgs) Handles btnUpd.Click

        ' lblLineNo stays empty until a row has been selected, so Update does nothing before that.
        If lblLineNo.Text = "" Then Exit Sub

        ' The whole line is replaced. Any field that MakeLine does not write for this kind is
        ' saved as empty, whatever it held before.
        oScriptFile.Line(CInt(lblLineNo.Text)) = MakeLine()

        ' MakeLine leaves the panels at its defaults, so set them again for the current kind.
        lblKbn_TextChanged(lblKbn, EventArgs.Empty)

        ' Writes every line of oScriptFile, so the seeded default rows reach the disk on the first
        ' update.
        WriteScriptFile(sPathFile, oScriptFile)

        ' Redrawing clears the list, but the detail controls keep their values, so another Update
        ' would write the same row again.
        Call DrowList()

    End Sub

    ''' <summary>
    ''' Builds one tab-separated row from the detail controls, choosing its fields by the kind in
    ''' lblKbn. Every branch gives 13 fields (indexes 0 to 12), with no tab after the last one.
    ''' </summary>
    Private Function MakeLine() As String


        Dim tmpLine As String

        ' Sets the panels to the same defaults as the start of lblKbn_TextChanged, and
        ' btnUpd_Click then calls that handler to apply the right panels again.
        PanelBGI.Enabled = True
        PanelBGM.Enabled = False
        PanelSE.Enabled = True
        PanelSally.Enabled = False
        PanelFontSize.Enabled = True
        PanelConfNoteID.Enabled = False
        PanelTxt.Enabled = True

        Select Case lblKbn.Text
            ' Only these kinds store BGM. For example, kind "Campe_FO", BGI "a", BGM "b" and SE
            ' "c" give "Campe_FO", "a", "b", "c" and then 9 empty fields.
            Case "Campe_FO", "Unit_FO", "Shop_FO", "Equipment_FO"

                tmpLine = ""
                tmpLine = tmpLine & lblKbn.Text & vbTab
                tmpLine = tmpLine & lblBGI.Text & vbTab
                tmpLine = tmpLine & lblBGM.Text & vbTab
                tmpLine = tmpLine & lblSE.Text & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & ""


            ' Stores only the font size, the note ID and the text, in fields 7, 8 and 9.
            Case "Campe_NO"

                tmpLine = ""
                tmpLine = tmpLine & lblKbn.Text & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & txtFontSize.Text & vbTab
                tmpLine = tmpLine & lblConfNoteID.Text & vbTab
                ' CRLF is replaced before a lone LF so that each line break becomes exactly one
                ' "<BR>". For example, "x" CRLF "y" becomes "x<BR>y" and not "x" CR "<BR>y".
                tmpLine = tmpLine & Replace(Replace(txtTxt.Text, vbCrLf, "<BR>"), vbLf, "<BR>") & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & ""

            ' Stores the sally unit ID, the maximum count and the compulsory unit ID in fields 4,
            ' 5 and 6.
            Case "Campe_CH"

                tmpLine = ""
                tmpLine = tmpLine & lblKbn.Text & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & lblUnitAbleToSallyID.Text & vbTab
                tmpLine = tmpLine & txtMaxUnitAbleToSally.Text & vbTab
                tmpLine = tmpLine & lblUnitCompulsorySallyID.Text & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & ""

            ' Stores BGI, SE and font size in fields 1, 3 and 7. BGM and the text are written
            ' empty even if their controls hold values.
            Case "Unit_LI", "Shop_LI", "Equipment_LI", "Unit_MagicList", "Shop_ListStatus", "Equipment_ListStatus"

                tmpLine = ""
                tmpLine = tmpLine & lblKbn.Text & vbTab
                tmpLine = tmpLine & lblBGI.Text & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & lblSE.Text & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & txtFontSize.Text & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & ""

            ' Produces exactly the same layout as the list kinds above.
            Case "Unit_ST", "Unit_STDetail", "Shop_ST", "Equipment_ST"

                tmpLine = ""
                tmpLine = tmpLine & lblKbn.Text & vbTab
                tmpLine = tmpLine & lblBGI.Text & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & lblSE.Text & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & txtFontSize.Text & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & ""

            ' Covers every other kind, both the seeded ones and any unknown one: BGI, SE, font
            ' size and text in fields 1, 3, 7 and 9, and then fields 10 to 12 depending on the
            ' kind.
            Case Else

                tmpLine = ""
                tmpLine = tmpLine & lblKbn.Text & vbTab
                tmpLine = tmpLine & lblBGI.Text & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & lblSE.Text & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & txtFontSize.Text & vbTab
                tmpLine = tmpLine & vbTab
                tmpLine = tmpLine & Replace(Replace(txtTxt.Text, vbCrLf, "<BR>"), vbLf, "<BR>") & vbTab
                Select Case lblKbn.Text
                    ' Writes the labels filled by DrowNext into fields 10 to 12, so a Campe_NE row
                    ' always points at the "DO" script for this scenario and episode.
                    Case "Campe_NE"

                        tmpLine = tmpLine & lblNextForm.Text & vbTab
                        tmpLine = tmpLine & lblNextScriptFile.Text & vbTab
                        tmpLine = tmpLine & lblNextAnime.Text

                    ' The two shop-buy kinds store a fixed script file name in field 11 and leave
                    ' fields 10 and 12 empty.
                    Case "Campe_ShopCBuy"

                        tmpLine = tmpLine & vbTab
                        tmpLine = tmpLine & "ShopConsumableScript01_0001_01.txt" & vbTab
                        tmpLine = tmpLine & ""

                    Case "Campe_ShopEBuy"

                        tmpLine = tmpLine & vbTab
                        tmpLine = tmpLine & "ShopEquipmentScript01_0001_01.txt" & vbTab
                        tmpLine = tmpLine & ""

                    ' Fields 10 to 12 are written empty.
                    Case Else

                        tmpLine = tmpLine & vbTab
                        tmpLine = tmpLine & vbTab
                        tmpLine = tmpLine & ""

                End Select
        End Select

        MakeLine = tmpLine

    End Function

    ''' <summary>
    ''' Closing fires FormClosing, which reloads the main scenario form.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub btnImportBGI_Click(sender As System.Object, e As System.EventArgs) Handles btnImportBGI.Click
        ' Each import button passes the same folder browser from C_frmMenu, together with the
        ' target folder for that media type.
        ImportFile(C_frmMenu.fbd, PATH_BGI, Me)
    End Sub

    Private Sub btnImportBGM_Click(sender As System.Object, e As System.EventArgs) Handles btnImportBGM.Click
        ImportFile(C_frmMenu.fbd, PATH_BGM, Me)
    End Sub

    Private Sub btnImportSE_Click(sender As System.Object, e As System.EventArgs) Handles btnImportSE.Click
        ImportFile(C_frmMenu.fbd, PATH_SE, Me)
    End Sub

    Private Sub btnBGI_Click(sender As System.Object, e As System.EventArgs) Handles btnBGI.Click

        Dim tmp_path As String

        ' Most kinds take their image from the button folder. Only the fade, list and status kinds
        ' below use the BGI folder.
        tmp_path = PATH_BUTTON

        Select Case lblKbn.Text

            Case "Campe_FO", "Unit_FO", "Shop_FO", "Equipment_FO", "Unit_LI", _
                 "Unit_ST", "Unit_STDetail", "Unit_MagicList", "Shop_LI", "Shop_ST", "Shop_ListStatus", "Equipment_LI", "Equipment_ST", "Equipment_ListStatus"

                tmp_path = PATH_BGI

        End Select

        ' subFile gets both the folder and the label, so the folder chosen above decides where the
        ' BGI file is picked from.
        subFile(tmp_path, lblBGI)

    End Sub

    Private Sub btnBGM_Click(sender As System.Object, e As System.EventArgs) Handles btnBGM.Click
        subFile(PATH_BGM, lblBGM)
    End Sub
    Private Sub btnSE_Click(sender As System.Object, e As System.EventArgs) Handles btnSE.Click
        subFile(PATH_SE, lblSE)
    End Sub

    Private Sub btnConfNoteID_Click(sender As System.Object, e As System.EventArgs) Handles btnConfNoteID.Click
        ' The master list form is given the target ID and name labels before Show, so these
        ' assignments must stay ahead of it.
        C_frmMasterList.parameterClsMaster = clsMasterConfNote
        C_frmMasterList.parameterObjID = lblConfNoteID
        C_frmMasterList.parameterObjData = lblConfNoteName
        C_frmMasterList.Show()
    End Sub

    Private Sub btnClearBGI_Click(sender As System.Object, e As System.EventArgs) Handles btnClearBGI.Click
        lblBGI.Text = ""
    End Sub
    Private Sub btnClearBGM_Click(sender As System.Object, e As System.EventArgs) Handles btnClearBGM.Click
        lblBGM.Text = ""
    End Sub
    Private Sub btnClearSE_Click(sender As System.Object, e As System.EventArgs) Handles btnClearSE.Click
        lblSE.Text = ""
    End Sub
    Private Sub btnClearConfNote_Click(sender As System.Object, e As System.EventArgs) Handles btnClearConfNote.Click
        lblConfNoteID.Text = ""
        lblConfNoteName.Text = ""
    End Sub

    ''' <summary>
    ''' The panels enabled for each kind match the fields MakeLine writes for that kind, so the two
    ''' Select Case blocks must be changed together. The defaults here apply to every kind that has
    ''' no case of its own.
    ''' </summary>
    Private Sub lblKbn_TextChanged(sender As System.Object, e As System.EventArgs) Handles lblKbn.TextChanged

        PanelBGI.Enabled = True
        PanelBGM.Enabled = False
        PanelSE.Enabled = True
        PanelSally.Enabled = False
        PanelFontSize.Enabled = True
        PanelConfNoteID.Enabled = False
        PanelTxt.Enabled = True

        ' For example, Campe_NE has no case, so it keeps the defaults: BGI, SE, font size and text
        ' are enabled.
        Select Case lblKbn.Text

            Case "Campe_FO", "Unit_FO", "Shop_FO", "Equipment_FO"

                PanelBGI.Enabled = True
                PanelBGM.Enabled = True
                PanelSE.Enabled = True
                PanelSally.Enabled = False
                PanelFontSize.Enabled = False
                PanelConfNoteID.Enabled = False
                PanelTxt.Enabled = False

            Case "Campe_NO"

                PanelBGI.Enabled = False
                PanelBGM.Enabled = False
                PanelSE.Enabled = False
                PanelSally.Enabled = False
                PanelFontSize.Enabled = True
                PanelConfNoteID.Enabled = True
                PanelTxt.Enabled = True

            Case "Campe_CH"

                PanelBGI.Enabled = False
                PanelBGM.Enabled = False
                PanelSE.Enabled = False
                PanelSally.Enabled = True
                PanelFontSize.Enabled = False
                PanelConfNoteID.Enabled = False
                PanelTxt.Enabled = False

            Case "Unit_LI", "Shop_LI", "Equipment_LI", "Unit_MagicList", "Shop_ListStatus", "Equipment_ListStatus"
                PanelBGI.Enabled = True
                PanelBGM.Enabled = False
                PanelSE.Enabled = True
                PanelSally.Enabled = False
                PanelFontSize.Enabled = True
                PanelConfNoteID.Enabled = False
                PanelTxt.Enabled = False

            Case "Unit_ST", "Unit_STDetail", "Shop_ST", "Equipment_ST"
                PanelBGI.Enabled = True
                PanelBGM.Enabled = False
                PanelSE.Enabled = True
                PanelSally.Enabled = False
                PanelFontSize.Enabled = True
                PanelConfNoteID.Enabled = False
                PanelTxt.Enabled = False

        End Select

    End Sub

    ''' <summary>
    ''' Uses the unit master table and gives it the able-to-sally ID and name labels to fill.
    ''' </summary>
    Private Sub btnUnitAbleToSally_Click(sender As System.Object, e As System.EventArgs) Handles btnUnitAbleToSally.Click
        C_frmMasterList.parameterClsMaster = clsUnitMaster
        C_frmMasterList.parameterObjID = lblUnitAbleToSallyID
        C_frmMasterList.parameterObjData = lblUnitAbleToSallyName
        C_frmMasterList.Show()
    End Sub

    ''' <summary>
    ''' Uses the same unit master table as above, but with the compulsory-sally ID label and the
    ''' UnitCompulsorySallyName control.
    ''' </summary>
    Private Sub btnUnitCompulsorySally_Click(sender As System.Object, e As System.EventArgs) Handles btnUnitCompulsorySally.Click
        C_frmMasterList.parameterClsMaster = clsUnitMaster
        C_frmMasterList.parameterObjID = lblUnitCompulsorySallyID
        C_frmMasterList.parameterObjData = UnitCompulsorySallyName
        C_frmMasterList.Show()
    End Sub

    Private Sub btnClearUnitAbleToSally_Click(sender As System.Object, e As System.EventArgs) Handles btnClearUnitAbleToSally.Click
        lblUnitAbleToSallyID.Text = ""
        lblUnitAbleToSallyName.Text = ""
    End Sub

    Private Sub btnClearUnitCompulsorySally_Click(sender As System.Object, e As System.EventArgs) Handles btnClearUnitCompulsorySally.Click
        lblUnitCompulsorySallyID.Text = ""
        UnitCompulsorySallyName.Text = ""
    End Sub

    Private Sub btnBGMStop_Click(sender As System.Object, e As System.EventArgs) Handles btnBGMStop.Click
        ' "stop" is stored as an ordinary BGM value, and MakeLine saves it only for the fade
        ' kinds.
        lblBGM.Text = "stop"
    End Sub

    Private Sub txtFontSize_LostFocus(sender As System.Object, e As System.EventArgs) Handles txtFontSize.LostFocus
        ' The font size is checked only when the text box loses focus, so an Update can be clicked
        ' while the box still has focus.
        ChkNum(txtFontSize)
    End Sub

    Private Sub txtTxt_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtTxt.KeyDown
        'テキストボックスのコントロール及びALL処理
        CtrlA(txtTxt, e)
    End Sub

    Private Sub btnHelp_Click(sender As System.Object, e As System.EventArgs) Handles btnHelp.Click
        C_frmCampeHelp.Show()
    End Sub
End Class
