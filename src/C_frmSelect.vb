''' <summary>
''' Edits one select-script file for a given scenario, episode and number. Each row is a
''' tab-separated line: field 0 is the kind (FO, NO or BU), fields 1–3 hold image and sound, 7–9
''' hold font size, note ID and text, and 10–12 hold the next target. Load reads the file into
''' oScriptFile and lists it. Picking a row copies its fields into the editing controls, and
''' MakeLine turns those controls back into a line. Add changes only the in-memory rows; insert,
''' delete and update write the file, and SaveFile writes it again on close and on btnPrev.
''' </summary>
Public Class C_frmSelect
    ''' <summary>
    ''' These three values must be set before the form is shown, because Load pads them into the
    ''' labels that MakeFileNm and the next-target defaults are built from.
    ''' </summary>
    Public parameterScenario As String
    Public parameterEpisode As String
    Public parameterNo As String

    ''' <summary>
    ''' Holds rows 0 to LastIndex; a LastIndex of -1 means there are no rows, so DrowList shows
    ''' nothing.
    ''' </summary>
    Private oScriptFile As modCom.Structure_ScriptFile
    Private sPathFile As String

    ''' <summary>
    ''' The file is saved before C_frmScenarioMain.subLoad runs, so the main form reloads from what
    ''' was just written.
    ''' </summary>
    Private Sub C_frmSelect_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        SaveFile()
        C_frmScenarioMain.subLoad()
    End Sub
    ''' <summary>
    ''' When chkENOnly is checked, every row is replaced by a single EN line of 13 tab-terminated
    ''' fields, where only fields 10 and 11 (next form and next script file) are filled. Otherwise
    ''' the rows are written as they stand.
    ''' </summary>
    Private Sub SaveFile()
        If chkENOnly.Checked Then
            Dim sLine As String = ""
            sLine += "EN" & vbTab
            sLine += "" & vbTab
            sLine += "" & vbTab
            sLine += "" & vbTab
            sLine += "" & vbTab
            sLine += "" & vbTab
            sLine += "" & vbTab
            sLine += "" & vbTab
            sLine += "" & vbTab
            sLine += "" & vbTab
            sLine += lblNextForm.Text & vbTab
            sLine += lblNextScriptFile.Text & vbTab
            sLine += "" & vbTab
            ' Setting LastIndex to 0 drops any other rows from what gets written.
            oScriptFile.LastIndex = 0
            oScriptFile.Line(0) = sLine
        End If

        Call modCom.WriteScriptFile(sPathFile, oScriptFile)
    End Sub

    Private Sub C_frmSelect_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblScenario.Text = Pad0(parameterScenario, 2)
        lblEpisode.Text = Pad0(parameterEpisode, 4)
        lblNo.Text = Pad0(parameterNo, 2)

        ' With labels "01", "0003" and "02", the file is PATH_SELECT_SCRIPT &
        ' "Scenario01_0003_02_SelectScript.txt".
        sPathFile = PATH_SELECT_SCRIPT & MakeFileNm()

        lv_List.View = View.Details
        lv_List.HideSelection = True
        lv_List.FullRowSelect = True
        lv_List.CheckBoxes = False
        lv_List.HeaderStyle = ColumnHeaderStyle.Nonclickable
        lv_List.Columns.Add("行番号", 50, HorizontalAlignment.Left)
        lv_List.Columns.Add("KBN", 40, HorizontalAlignment.Left)
        lv_List.Columns.Add("Note部設定ID", 100, HorizontalAlignment.Left)
        lv_List.Columns.Add("txt", 400, HorizontalAlignment.Left)


        ' A missing file is created empty first, so ReadScriptFile always has a file to open.
        If Dir(sPathFile) = "" Then
            Dim fno As Integer
            fno = FreeFile() '空いているファイル番号を取得する
            FileOpen(fno, sPathFile, OpenMode.Output)
            Print(fno, "")
            FileClose(fno)
        End If
        oScriptFile = ReadScriptFile(sPathFile, oScriptFile, 10009)
        ' A file holding only the EN line is shown as an empty list, so the EN marker never
        ' appears as an editable row. chkENOnly is checked so that closing writes the EN line again.
        If oScriptFile.LastIndex = 0 And Mid(oScriptFile.Line(0), 1, 2) = "EN" Then
            oScriptFile.LastIndex = -1
            chkENOnly.Checked = True
        End If
        Call DrowList()
        Call DrowNext()
    End Sub
    ''' <summary>
    ''' Default next target for this file's number: No 01 leads to DO number 02, 02 to 04, and 03 to
    ''' 06, all in the same scenario and episode. Any other number leaves the labels as they were.
    ''' Example: scenario 01, episode 0003, No 02 gives MakeScriptFileName("DO", "01", "0003",
    ''' "04").
    ''' </summary>
    Private Sub DrowNext()
        Select Case lblNo.Text

            Case "01"
                lblNextForm.Text = "DO"
                lblNextScriptFile.Text = MakeScriptFileName("DO", lblScenario.Text, lblEpisode.Text, "02")

            Case "02"
                lblNextForm.Text = "DO"
                lblNextScriptFile.Text = MakeScriptFileName("DO", lblScenario.Text, lblEpisode.Text, "04")

            Case "03"
                lblNextForm.Text = "DO"
                lblNextScriptFile.Text = MakeScriptFileName("DO", lblScenario.Text, lblEpisode.Text, "06")

        End Select
    End Sub
    ''' <summary>
    ''' Column 0 holds the row index, which lv_List_SelectedIndexChanged reads back to find the
    ''' line. Each line must split into at least 10 fields, because fields 8 and 9 are read.
    ''' </summary>
    Private Sub DrowList()
        Dim lvItem As ListViewItem
        Dim sw As String()
        Dim iNo As Integer
        lv_List.Items.Clear()
        For iNo = 0 To oScriptFile.LastIndex
            sw = Split(oScriptFile.Line(iNo), vbTab)
            lvItem = New ListViewItem
            lvItem.Text = iNo
            lvItem.SubItems.Add(sw(0))
            lvItem.SubItems.Add(sw(8))
            lvItem.SubItems.Add(sw(9))
            lv_List.Items.Add(lvItem)
        Next
    End Sub
    Private Function MakeFileNm() As String

        Return "Scenario" & lblScenario.Text & "_" & lblEpisode.Text & "_" & lblNo.Text & "_SelectScript.txt"
    End Function
    ''' <summary>
    ''' Saves the current rows, then hands this file's name through sNextScriptFile to
    ''' frmSelect.FormLoad2.
    ''' </summary>
    Private Sub btnPrev_Click(sender As Object, e As EventArgs) Handles btnPrev.Click

        Call SaveFile()
        sNextScriptFile = MakeFileNm()
        Call frmSelect.FormLoad2()
    End Sub


    Private Sub lv_List_KeyDown(sender As Object, e As KeyEventArgs) Handles lv_List.KeyDown
        Call modCom.NoShiftKey(e)
    End Sub

    Private Sub lv_List_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lv_List.SelectedIndexChanged

        Dim iNo As Integer

        If lv_List.FocusedItem Is Nothing Then Exit Sub
        ' The item text is the row index written by DrowList, converted implicitly to an integer.
        iNo = lv_List.FocusedItem.Text
        Dim sw As String() = Split(oScriptFile.Line(iNo), vbTab)
        lblKbn.Text = sw(0)
        lblBGI.Text = sw(1)
        lblBGM.Text = sw(2)
        lblSE.Text = sw(3)
        txtFontSize.Text = sw(7)
        lblConfNoteID.Text = sw(8)
        ' <BR> markers written by MakeLine are turned back into line breaks for editing.
        txtTxt.Text = Replace(sw(9), "<BR>", vbCrLf)
        lblNextForm.Text = sw(10)
        lblNextScriptFile.Text = sw(11)
        lblNextAnime.Text = sw(12)
        lblUpdLine.Text = iNo
        lblDelLine.Text = iNo

        ' The first 10 characters ("Scenario" plus two digits) decide same or other scenario.
        ' Example: "Scenario03..." while lblScenario is "01" checks RadioButton2 and puts "03" in
        ' txtNextScenario. A non-empty name shorter than 10 characters would make Substring throw.
        If lblNextScriptFile.Text <> "" Then
            Dim sw2 As String = lblNextScriptFile.Text.Substring(0, Len("Scenario00"))
            If sw2 = "Scenario" & lblScenario.Text Then '同一シナリオの場合
                ' If RadioButton1 was unchecked, checking it here raises its CheckedChanged
                ' handler, which reruns DrowNext and can replace the next-target labels just
                ' loaded from the row.
                RadioButton1.Checked = True
            Else
                RadioButton2.Checked = True
                txtNextScenario.Text = sw2.Substring(Len("Scenario"), 2)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds a 13-field, tab-terminated line in the same field order that
    ''' lv_List_SelectedIndexChanged reads. Each kind writes only its own fields, and an unknown
    ''' kind returns an empty string.
    ''' </summary>
    Private Function MakeLine() As String
        Dim sLine As String
        Select Case lblKbn.Text
            Case "FO"
                sLine = ""
                sLine += lblKbn.Text & vbTab
                sLine += lblBGI.Text & vbTab
                sLine += lblBGM.Text & vbTab
                sLine += lblSE.Text & vbTab
                sLine += "" & vbTab
                sLine += "" & vbTab
                sLine += "" & vbTab
                sLine += "" & vbTab
                sLine += "" & vbTab
                sLine += "" & vbTab
                sLine += "" & vbTab
                sLine += "" & vbTab
                sLine += "" & vbTab

            Case "NO"
                sLine = ""
                sLine += lblKbn.Text & vbTab
                sLine += "" & vbTab
                sLine += "" & vbTab
                sLine += "" & vbTab
                sLine += "" & vbTab
                sLine += "" & vbTab
                sLine += "" & vbTab
                sLine += txtFontSize.Text & vbTab
                sLine += lblConfNoteID.Text & vbTab
                ' CRLF is replaced before bare LF, so a Windows line break becomes one <BR> rather
                ' than two.
                sLine += Replace(Replace(txtTxt.Text, vbCrLf, "<BR>"), vbLf, "<BR>") & vbTab
                sLine += "" & vbTab
                sLine += "" & vbTab
                sLine += "" & vbTab

            Case "BU"
                sLine = ""
                sLine += lblKbn.Text & vbTab
                sLine += lblBGI.Text & vbTab
                sLine += "" & vbTab
                sLine += lblSE.Text & vbTab
                sLine += "" & vbTab
                sLine += "" & vbTab
                sLine += "" & vbTab
                sLine += txtFontSize.Text & vbTab
                sLine += "" & vbTab
                sLine += Replace(Replace(txtTxt.Text, vbCrLf, "<BR>"), vbLf, "<BR>") & vbTab
                sLine += lblNextForm.Text & vbTab
                sLine += lblNextScriptFile.Text & vbTab
                sLine += lblNextAnime.Text & vbTab

            Case Else
                sLine = ""
        End Select
        Return sLine
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Call Me.Close()
    End Sub

    Private Sub btnAddLast_Click(sender As Object, e As EventArgs) Handles btnAddLast.Click

        If isErrNextScenario() Then Exit Sub
        ' Rows are indexed 0 to 6, so this button stops adding once seven rows exist (LastIndex
        ' 6).
        If oScriptFile.LastIndex >= 6 Then Exit Sub

        ' The new row lives only in memory until SaveFile runs on close or on btnPrev.
        oScriptFile.LastIndex = oScriptFile.LastIndex + 1
        oScriptFile.Line(oScriptFile.LastIndex) = MakeLine()
        Call DrowList()
        lblUpdLine.Text = ""
        lblDelLine.Text = ""
    End Sub

    Private Sub btnInsert_Click(sender As Object, e As EventArgs) Handles btnInsert.Click

        If isErrNextScenario() Then Exit Sub
        ' The insert position must be numeric and between -1 and LastIndex; the comparisons
        ' convert the text implicitly.
        If Not isNum(txtInsLine.Text) Then Exit Sub
        If txtInsLine.Text > oScriptFile.LastIndex Then Exit Sub
        If txtInsLine.Text < -1 Then Exit Sub

        Call modCom.WriteScriptFile2(sPathFile, oScriptFile, txtInsLine.Text, MakeLine)
        ' The file is read back so oScriptFile matches what WriteScriptFile2 stored.
        oScriptFile = ReadScriptFile(sPathFile, oScriptFile, 10009)
        Call DrowList()
    End Sub

    Private Sub btnDel_Click(sender As Object, e As EventArgs) Handles btnDel.Click

        Dim rtn As String = ""
        ' lblDelLine is filled only by selecting a row, and is cleared after add and delete, so a
        ' stale index cannot be reused.
        If Not isNum(lblDelLine.Text) Then
            MsgBox("削除対象を一覧で選択してください。")
            Exit Sub
        End If
        If toNum(lblDelLine.Text) > oScriptFile.LastIndex Then Exit Sub
        If toNum(lblDelLine.Text) < 0 Then Exit Sub

        ' The row is blanked in memory, then the file is written and read back, so the list shows
        ' what was actually stored.
        oScriptFile.Line(lblDelLine.Text) = ""

        Call modCom.WriteScriptFile(sPathFile, oScriptFile)
        oScriptFile = ReadScriptFile(sPathFile, oScriptFile, 10009)
        Call DrowList()

        lblUpdLine.Text = ""
        txtInsLine.Text = ""
        lblDelLine.Text = ""
    End Sub

    Private Sub kbnFO_CheckedChanged(sender As Object, e As EventArgs) Handles kbnFO.CheckedChanged
        lblKbn.Text = "FO"
    End Sub

    Private Sub kbnNO_CheckedChanged(sender As Object, e As EventArgs) Handles kbnNO.CheckedChanged
        lblKbn.Text = "NO"
    End Sub

    Private Sub kbnBU_CheckedChanged(sender As Object, e As EventArgs) Handles kbnBU.CheckedChanged
        lblKbn.Text = "BU"
    End Sub


    Private Sub txtFontSize_LostFocus(sender As Object, e As EventArgs) Handles txtFontSize.LostFocus
        Call modCom.ChkNum(txtFontSize)
    End Sub

    ''' <summary>
    ''' The enabled panels match the fields MakeLine writes for each kind: FO uses image and sound,
    ''' NO uses font size, note ID and text, and BU uses image, SE, font size, text and the next
    ''' target. Any other text leaves the panels as they were.
    ''' </summary>
    Private Sub lblKbn_TextChanged(sender As Object, e As EventArgs) Handles lblKbn.TextChanged
        Select Case lblKbn.Text
            Case "FO"
                PanelBGI.Enabled = True
                PanelBGM.Enabled = True
                PanelSE.Enabled = True

                PanelFontSize.Enabled = False
                PanelConfNoteID.Enabled = False
                PanelTxt.Enabled = False

                GB_Next.Enabled = False

            Case "NO"
                PanelBGI.Enabled = False
                PanelBGM.Enabled = False
                PanelSE.Enabled = False

                PanelFontSize.Enabled = True
                PanelConfNoteID.Enabled = True
                PanelTxt.Enabled = True

                GB_Next.Enabled = False

            Case "BU"
                PanelBGI.Enabled = True
                PanelBGM.Enabled = False
                PanelSE.Enabled = True

                PanelFontSize.Enabled = True
                PanelConfNoteID.Enabled = False
                PanelTxt.Enabled = True

                GB_Next.Enabled = True

            Case Else
        End Select

    End Sub
    '-----------------------------------------------------------------------------
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ' This acts only when the button becomes checked, restoring the same-scenario default and
        ' clearing the other-scenario number.
        If RadioButton1.Checked Then
            Call DrowNext()
            txtNextScenario.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Runs only for another scenario with a non-empty number, and points the next target at that
    ''' scenario's first file. Example: "05" gives MakeScriptFileName("DO", "05", "0001", "01").
    ''' </summary>
    Private Sub txtNextScenario_LostFocus(sender As Object, e As EventArgs) Handles txtNextScenario.LostFocus
        Call modCom.ChkNum(txtNextScenario)

        If txtNextScenario.Text = "" Then Exit Sub
        If RadioButton2.Checked = False Then Exit Sub

        lblNextForm.Text = "DO"
        lblNextScriptFile.Text = MakeScriptFileName("DO", txtNextScenario.Text, "0001", "01")
    End Sub
    '-----------------------------------------------------------------------------
    Private Sub btnImportBGI_Click_1(sender As Object, e As EventArgs) Handles btnImportBGI.Click
        Call modCom.ImportFile(C_frmMenu.fbd, PATH_BGI, Me)
    End Sub
    Private Sub btnImportBGM_Click_1(sender As Object, e As EventArgs) Handles btnImportBGM.Click
        Call modCom.ImportFile(C_frmMenu.fbd, PATH_BGM, Me)
    End Sub
    Private Sub btnImportSE_Click_1(sender As Object, e As EventArgs) Handles btnImportSE.Click
        Call modCom.ImportFile(C_frmMenu.fbd, PATH_SE, Me)
    End Sub
    Private Sub btnBGI_Click_1(sender As Object, e As EventArgs) Handles btnBGI.Click
        Dim sPath As String
        ' A BU row's image is chosen from PATH_BUTTON, FO and NO rows use PATH_BGI, and an unknown
        ' kind passes an empty path.
        Select Case lblKbn.Text
            Case "FO", "NO"
                sPath = PATH_BGI
            Case "BU"
                sPath = PATH_BUTTON
            Case Else
                sPath = ""
        End Select
        Call modCom.subFile(sPath, lblBGI)
    End Sub

    Private Sub btnBGM_Click_1(sender As Object, e As EventArgs) Handles btnBGM.Click
        Call modCom.subFile(PATH_BGM, lblBGM)
    End Sub
    Private Sub btnSE_Click_1(sender As Object, e As EventArgs) Handles btnSE.Click
        Call modCom.subFile(PATH_SE, lblSE)
    End Sub
    Private Sub btnConfNoteID_Click_1(sender As Object, e As EventArgs) Handles btnConfNoteID.Click

        ' The two label controls themselves are handed over, and the list is shown modelessly, so
        ' this form stays usable while it is open.
        With C_frmMasterList
            .parameterClsMaster = clsMasterConfNote
            .parameterObjID = lblConfNoteID
            .parameterObjData = lblConfNoteName
            .Show()
        End With

    End Sub
    Private Sub btnClearBGI_Click_1(sender As Object, e As EventArgs) Handles btnClearBGI.Click
        lblBGI.Text = ""
    End Sub

    Private Sub btnClearBGM_Click_1(sender As Object, e As EventArgs) Handles btnClearBGM.Click
        lblBGM.Text = ""
    End Sub
    Private Sub btnClearSE_Click_1(sender As Object, e As EventArgs) Handles btnClearSE.Click
        lblSE.Text = ""
    End Sub

    Private Sub btnClearConfNote_Click_1(sender As Object, e As EventArgs) Handles btnClearConfNote.Click
        lblConfNoteID.Text = ""
        lblConfNoteName.Text = ""
    End Sub

    Private Sub btnBGMStop_Click_1(sender As Object, e As EventArgs) Handles btnBGMStop.Click
        ' The literal "stop" is stored in the BGM field in place of a file name.
        lblBGM.Text = "stop"
    End Sub

    Private Sub txtTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles txtTxt.KeyDown
        Call modCom.CtrlA(txtTxt, e)
    End Sub

    ''' <summary>
    ''' Blocks saving a BU row that has no next form, and blocks choosing another scenario without
    ''' entering its number. It shows the message and moves focus to txtNextScenario.
    ''' </summary>
    Private Function isErrNextScenario() As Boolean
        Dim isErr As Boolean
        If lblKbn.Text = "BU" And lblNextForm.Text = "" Then
            isErr = True
        End If
        If RadioButton2.Checked And txtNextScenario.Text = "" Then
            isErr = True
        End If

        If isErr Then
            MsgBox("遷移先シナリオを入力してください。")
            Call txtNextScenario.Focus()
            Return True
        End If

        Return False
    End Function


    ''' <summary>
    ''' Unlike insert and delete, this writes the file without reading it back; the in-memory rows
    ''' are already current.
    ''' </summary>
    Private Sub btnUpd_Click(sender As Object, e As EventArgs) Handles btnUpd.Click

        If isErrNextScenario() Then Exit Sub
        Dim iNo As String = lblUpdLine.Text
        If Not isNum(iNo) Then
            MsgBox("更新対象を一覧で選択してください。")
            Exit Sub
        End If

        If toNum(iNo) > oScriptFile.LastIndex Then Exit Sub
        If toNum(iNo) < 0 Then Exit Sub

        ' iNo is a string and is converted implicitly when used as the array index.
        oScriptFile.Line(iNo) = MakeLine()

        Call modCom.WriteScriptFile(sPathFile, oScriptFile)
        Call DrowList()
    End Sub
End Class
