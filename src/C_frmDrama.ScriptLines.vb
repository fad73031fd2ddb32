' Provides the editor for one drama script file: on load it opens or creates the tab-separated
' file named from the scenario, episode and part numbers, then shows its lines in a list. The last
' line of the file is a trailer. Field 14 of that line holds a jump destination, which restores
' the end-game and go-other controls and is then dropped from the editable range. Add, insert,
' update and delete each rebuild a line from the form controls through MakeLine and redraw through
' DrowList. Selecting a row copies its 52 fields back into the controls and sends a one-line copy
' to frmDrama.FormLoad2.
Option Strict Off
Option Explicit On

Imports System.Drawing
Imports VB = Microsoft.VisualBasic

Imports System.Runtime.InteropServices

Partial Public Class C_frmDrama
    Inherits System.Windows.Forms.Form

#Region "frmDrama_Load"
    Private Sub C_frmDrama_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '↓初期表示するラベル表示
        lblScenario.Text = Pad0(parameterScenario, 2)
        ' The labels are built first because the file path below and getNext both read their text,
        ' not the raw parameters.
        lblEpisode.Text = Pad0(parameterEpisode, 4)
        lblNo.Text = Pad0(parameterNo, 2)

        ' Gives a name such as Scenario16_0005_01_DramaScript.txt, the same form that is parsed
        ' below for the jump destination.
        sPathFile = PATH_DRAMA_SCRIPT & "Scenario" & lblScenario.Text & "_" & lblEpisode.Text & "_" _
        & lblNo.Text & "_DramaScript.txt"

        ' Column 0 of the list carries the array index of each line, and the selection handler
        ' uses it to find the line again.
        lv_List.View = View.Details
        lv_List.HideSelection = True
        lv_List.FullRowSelect = True
        lv_List.CheckBoxes = False
        lv_List.HeaderStyle = ColumnHeaderStyle.Nonclickable
        lv_List.Columns.Add("行番号", 50, HorizontalAlignment.Left)
        lv_List.Columns.Add("KBN", 40, HorizontalAlignment.Left)
        lv_List.Columns.Add("Name", 100, HorizontalAlignment.Left)
        lv_List.Columns.Add("txt", 400, HorizontalAlignment.Left)

        '↓コンボボックス値設定
        cmbGoOther.DropDownStyle = ComboBoxStyle.DropDownList

        cmbGoOther.Items.Add("DO01:ドラマパート1")
        cmbGoOther.Items.Add("SE01:ドラマ選択パート1")
        cmbGoOther.Items.Add("DO02:ドラマパート2")
        cmbGoOther.Items.Add("CA01:キャンプパート")
        cmbGoOther.Items.Add("DO03:ドラマパート3")
        cmbGoOther.Items.Add("SE02:ドラマ選択パート2")
        cmbGoOther.Items.Add("DO04:ドラマパート4")
        cmbGoOther.Items.Add("DO05:ドラマパート5")
        cmbGoOther.Items.Add("SE03:ドラマ選択パート3")
        cmbGoOther.Items.Add("DO06:ドラマパート6")

        '↓新DramaScriptファイル作成
        If Dir(sPathFile) = "" Then
            Dim filenum As Integer
            filenum = FreeFile()
            FileOpen(filenum, sPathFile, OpenMode.Output)
            Print(filenum, "")
            FileClose(filenum)
        End If

        '↓Line読込
        oScriptFile = ReadScriptFile(sPathFile, oScriptFile, MAX_LINE_ON_DRAMA_SCRIPT_FILE)

        '↓保存した値を取得
        If 0 <= oScriptFile.LastIndex Then
            Dim sAryLine() As String
            Dim GoOtherString As String
            Dim gScenario, gKbn, gEpisode, gPart As String
            Dim outNextForm As String = "", outNextScriptFile As String = ""

            ' Reads only the final line. Its field 14 is the destination file, a field that
            ' MakeLine always writes empty for ordinary lines.
            sAryLine = VB.Split(oScriptFile.Line(oScriptFile.LastIndex), ControlChars.Tab)

            GoOtherString = sAryLine(14) '行きたい場所
            ' An empty destination is read as the end of the game.
            If GoOtherString = "" Then
                chkEndGame.Checked = True
            End If
            Call getNext(outNextForm, outNextScriptFile)
            ' A destination equal to getNext's default next file is the normal route, so only a
            ' different one ticks go-other. If lblNo is not 01 to 06, outNextScriptFile stays
            ' empty and any destination counts as other.
            If GoOtherString <> "" And GoOtherString <> outNextScriptFile Then
                chkGoOther.Checked = True
                'Scenario16_0005_01_DramaScript.txt
                gScenario = GoOtherString.Substring(Len("Scenario"), 2) '00
                gEpisode = GoOtherString.Substring(Len("Scenario00_"), 4) '0005
                gPart = GoOtherString.Substring(Len("Scenario00_0000_"), 2) '01
                Select Case GoOtherString.Substring(Len("Scenario00_0000_00_"))
                    Case "DramaScript.txt"
                        gKbn = "DO"
                    Case "SelectScript.txt"
                        gKbn = "SE"
                    Case "CampeScript.txt"
                        gKbn = "CA"
                    Case Else
                        gKbn = ""
                End Select
                txtGoOtherScenario.Text = gScenario
                txtGoOtherEpisode.Text = gEpisode
                With cmbGoOther
                    Dim i As Integer
                    ' Each item is split at ":", so "DO01:ドラマパート1" gives "DO01". Kind "DO" plus
                    ' part "01" therefore selects index 0, and an unknown suffix (empty kind)
                    ' matches nothing.
                    For i = 0 To .Items.Count - 1
                        Dim cmbKbn As String
                        cmbKbn = Split(.Items(i), ":")(0)
                        If gKbn & gPart = cmbKbn Then
                            .SelectedIndex = i
                            Exit For
                        End If
                    Next
                    'ドロップダウンは必ず選択させる
                    cmbGoOther.Text = ""
                End With
            End If
            '↓行繰戻し動的配列数
            oScriptFile.LastIndex -= 1
        End If

        '↓一覧に表示
        Call DrowList()

        '↓「VO」選択
        lblKbn.Text = "VO"
        kbnVO.Checked = True

        ' Runs after the list is drawn so the next-screen labels reflect lblNo as set above.
        Call DrowNext()
    End Sub
#End Region

#Region "次画面取得処理"
    ''' <summary>
    ''' Shows the default follow-on screen kind and script file for this part number.
    ''' </summary>
    Private Sub DrowNext()
        Dim outNextForm As String = ""
        Dim outNextScriptFile As String = ""
        Call getNext(outNextForm, outNextScriptFile)
        lblNextForm.Text = outNextForm
        lblNextScriptFile.Text = outNextScriptFile
    End Sub

    ''' <summary>
    ''' The fixed route is 01→SE01, 02→CA01, 03→SE02, 04→DO05, 05→SE03 and 06→DO01. For any other
    ''' lblNo the ByRef outputs keep whatever the caller passed in, which is "" in both callers.
    ''' </summary>
    Private Sub getNext(ByRef outNextForm As String, ByRef outNextScriptFile As String)
        Select Case lblNo.Text
            Case "01"
                outNextForm = "SE"
                outNextScriptFile = MakeScriptFileName("SE", lblScenario.Text, lblEpisode.Text, "01")
            Case "02"
                outNextForm = "CA"
                outNextScriptFile = MakeScriptFileName("CA", lblScenario.Text, lblEpisode.Text, "01")
            Case "03"
                outNextForm = "SE"
                outNextScriptFile = MakeScriptFileName("SE", lblScenario.Text, lblEpisode.Text, "02")
            Case "04"
                outNextForm = "DO"
                outNextScriptFile = MakeScriptFileName("DO", lblScenario.Text, lblEpisode.Text, "05")
            Case "05"
                outNextForm = "SE"
                outNextScriptFile = MakeScriptFileName("SE", lblScenario.Text, lblEpisode.Text, "03")
            Case "06"
                outNextForm = "DO"
                outNextScriptFile = MakeScriptFileName("DO", lblScenario.Text, lblEpisode.Text, "01")
        End Select
    End Sub
#End Region

    ' 一覧へ表示
    Private Sub DrowList()
        ' Rebuilds the whole list from oScriptFile after every edit, so the row text stays equal
        ' to the array index.
        Dim item As ListViewItem
        Dim i As Integer
        Dim AryLine() As String

        lv_List.Items.Clear()

        ' Loops from 0 to LastIndex, so the trailer removed on load is never listed.
        For i = 0 To oScriptFile.LastIndex
            AryLine = VB.Split(oScriptFile.Line(i), ControlChars.Tab)
            item = New ListViewItem
            item.Text = i
            ' Shows only field 0 (kind), field 7 (name) and field 12 (text). The text keeps its
            ' <BR> markers here.
            item.SubItems.Add(AryLine(0))
            item.SubItems.Add(AryLine(7))
            item.SubItems.Add(AryLine(12))
            lv_List.Items.Add(item)
        Next i
    End Sub

    Private Sub btnPrev_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnPrev.Click
        Call subPrev()
    End Sub
    ''' <summary>
    ''' Builds a script structure with a single line, LastIndex 0, made from the current control
    ''' values.
    ''' </summary>
    Private Sub subPrev()
        Dim StructureScriptFile As Structure_ScriptFile
        StructureScriptFile.inx = 0
        StructureScriptFile.LastIndex = 0
        ' ReDim Line(1) allocates slots 0 and 1, but only slot 0 is filled.
        ReDim StructureScriptFile.Line(1)
        StructureScriptFile.Line(0) = MakeLine()
        ' Hands the one-line structure to frmDrama.FormLoad2.
        frmDrama.FormLoad2(StructureScriptFile)
    End Sub

#Region "CSV行数チェック"
    ''' <summary>
    ''' Add and insert ask this before growing the array. With LastIndex 9997 an add is allowed and
    ''' reaches 9998; the next attempt is refused, which caps the editable lines at 9999.
    ''' </summary>
    Private Function isOverMaxLine() As Boolean
        If oScriptFile.LastIndex >= 9998 Then ' 9998→0開始の為csv上は9999行目
            MsgBox("作成可能な行数を超えました。これ以上作成できません。続きは次のパートに作成してください。")
            isOverMaxLine = True
        Else
            isOverMaxLine = False
        End If
    End Function
#End Region

#Region "追加"
    Private Sub btnAddLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddLast.Click
        ' The size check must come first because the next step writes straight into Line(LastIndex
        ' + 1).
        If isOverMaxLine() Then
            Exit Sub
        End If
        '行数をプラス１→ラインを追加
        oScriptFile.LastIndex += 1
        oScriptFile.Line(oScriptFile.LastIndex) = MakeLine()
        Call DrowList()
        ' Clears the update, insert and delete targets so that a stale selection cannot point at a
        ' shifted row.
        lblUpdLine.Text = ""
        txtInsLine.Text = ""
        lblDelLine.Text = ""
        ' EnsureVisible scrolls the list so the appended last row can be seen.
        lv_List.Items.Item(lv_List.Items.Count - 1).EnsureVisible() '追加行が一覧表示される位置まで移動
    End Sub

    'ライン作成
    Private Function MakeLine() As String
        ' Always emits fields 0 to 51 in the order that lv_List_SelectedIndexChanged reads them
        ' back, provided the kind is VO, NA or TI. Any other kind adds no fields in the Select
        ' block, and every later field would land 7 places lower.
        Dim StrTemp As String = ""
        StrTemp = StrTemp & lblKbn.Text & ControlChars.Tab
        StrTemp = StrTemp & lblBGI.Text & ControlChars.Tab
        StrTemp = StrTemp & lblFowordImg.Text & ControlChars.Tab
        StrTemp = StrTemp & lblBGM.Text & ControlChars.Tab
        StrTemp = StrTemp & lblSE.Text & ControlChars.Tab
        StrTemp = StrTemp & lblSV.Text & ControlChars.Tab

        ' Fields 6 to 12 depend on the kind. VO fills the voice ID (8) and alignment (11) and
        ' leaves 9 empty. NA fills the note ID (9) and leaves 8 and 11 empty. TI writes all seven
        ' fields empty.
        Select Case lblKbn.Text
            Case "VO"
                StrTemp = StrTemp & lblFace.Text & ControlChars.Tab
                StrTemp = StrTemp & txtName.Text & ControlChars.Tab
                StrTemp = StrTemp & lblConfVoiceID.Text & ControlChars.Tab
                StrTemp = StrTemp & ControlChars.Tab
                StrTemp = StrTemp & txtFontSize.Text & ControlChars.Tab
                StrTemp = StrTemp & lblTextAlign.Text & ControlChars.Tab
                ' CRLF is replaced before a lone LF, so "a" CRLF "b" becomes "a<BR>b" rather than
                ' two markers. Tabs typed into the text are not replaced.
                StrTemp = StrTemp & VB.Replace(VB.Replace(txtTxt.Text, vbCrLf, "<BR>"), vbLf, "<BR>") & ControlChars.Tab
            Case "NA"
                StrTemp = StrTemp & lblFace.Text & ControlChars.Tab
                StrTemp = StrTemp & txtName.Text & ControlChars.Tab
                StrTemp = StrTemp & ControlChars.Tab
                StrTemp = StrTemp & lblConfNoteID.Text & ControlChars.Tab
                StrTemp = StrTemp & txtFontSize.Text & ControlChars.Tab
                StrTemp = StrTemp & ControlChars.Tab
                StrTemp = StrTemp & VB.Replace(VB.Replace(txtTxt.Text, vbCrLf, "<BR>"), vbLf, "<BR>") & ControlChars.Tab
            Case "TI"
                StrTemp = StrTemp & ControlChars.Tab
                StrTemp = StrTemp & ControlChars.Tab
                StrTemp = StrTemp & ControlChars.Tab
                StrTemp = StrTemp & ControlChars.Tab
                StrTemp = StrTemp & ControlChars.Tab
                StrTemp = StrTemp & ControlChars.Tab
                StrTemp = StrTemp & ControlChars.Tab
        End Select
        ' Fields 13, 14 and 15 are always written empty. Field 14 is where the trailer line keeps
        ' the jump destination, and field 15 is shown in lblNextAnime on selection.
        StrTemp = StrTemp & ControlChars.Tab
        StrTemp = StrTemp & ControlChars.Tab
        StrTemp = StrTemp & ControlChars.Tab
        StrTemp = StrTemp & lblChangeUnitID.Text & ControlChars.Tab
        StrTemp = StrTemp & txtChangeName.Text & ControlChars.Tab
        StrTemp = StrTemp & txtChangePosition.Text & ControlChars.Tab
        StrTemp = StrTemp & VB.Replace(VB.Replace(txtChangeNote.Text, vbCrLf, "<BR>"), vbLf, "<BR>") & ControlChars.Tab
        StrTemp = StrTemp & lblChangeImg.Text & ControlChars.Tab
        StrTemp = StrTemp & lblChangeSexID.Text & ControlChars.Tab
        StrTemp = StrTemp & lblChangeJobID.Text & ControlChars.Tab
        StrTemp = StrTemp & lblChangeHealthID.Text & ControlChars.Tab
        StrTemp = StrTemp & txtChangeLV.Text & ControlChars.Tab
        StrTemp = StrTemp & txtChangeExperience.Text & ControlChars.Tab
        StrTemp = StrTemp & txtChangeMaxHP.Text & ControlChars.Tab
        StrTemp = StrTemp & txtChangeMaxMP.Text & ControlChars.Tab
        StrTemp = StrTemp & txtChangePowor.Text & ControlChars.Tab
        StrTemp = StrTemp & txtChangeMagicPowor.Text & ControlChars.Tab
        StrTemp = StrTemp & txtChangeGuard.Text & ControlChars.Tab
        StrTemp = StrTemp & txtChangeMagicGuard.Text & ControlChars.Tab
        StrTemp = StrTemp & txtChangeInstantaneous.Text & ControlChars.Tab
        StrTemp = StrTemp & txtChangeTecnic.Text & ControlChars.Tab
        StrTemp = StrTemp & txtChangeReflexes.Text & ControlChars.Tab
        StrTemp = StrTemp & txtChangeCharm.Text & ControlChars.Tab
        StrTemp = StrTemp & txtChangeMovingRange.Text & ControlChars.Tab
        StrTemp = StrTemp & txtChangeMaxRound.Text & ControlChars.Tab
        StrTemp = StrTemp & lblChangeUnitTypeID.Text & ControlChars.Tab
        StrTemp = StrTemp & lblChangeImgPiece.Text & ControlChars.Tab
        StrTemp = StrTemp & lblMatterAttackID.Text & ControlChars.Tab
        StrTemp = StrTemp & lblAbleToUse_MatterAttack.Text & ControlChars.Tab
        StrTemp = StrTemp & lblMagicAttackID.Text & ControlChars.Tab
        StrTemp = StrTemp & lblAbleToUse_MagicAttack.Text & ControlChars.Tab
        StrTemp = StrTemp & lblMagicRecoveryID.Text & ControlChars.Tab
        StrTemp = StrTemp & lblAbleToUse_MagicRecovery.Text & ControlChars.Tab
        StrTemp = StrTemp & txtAddMoney.Text & ControlChars.Tab
        StrTemp = StrTemp & lblAddItemCID.Text & ControlChars.Tab
        StrTemp = StrTemp & txtAddItemCAmount.Text & ControlChars.Tab
        StrTemp = StrTemp & lblAddItemEID.Text & ControlChars.Tab
        StrTemp = StrTemp & txtAddItemEAmount.Text & ControlChars.Tab
        ' The last field has no trailing tab, so a full line splits into exactly 52 parts.
        StrTemp = StrTemp & lblAddUnitID.Text
        MakeLine = StrTemp
    End Function
#End Region

#Region "削除"
    Private Sub btnDel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnDel.Click
        Dim LineString As String = ""
        ' The target comes from a list selection. An empty label means nothing is selected, or
        ' that an add, delete or insert has cleared it.
        If lblDelLine.Text = "" Then
            MsgBox("削除対象を一覧で選択してください。")
            Exit Sub
        End If
        ' Range checks keep the index between 0 and LastIndex before the label text is used as an
        ' array index through implicit conversion.
        If toNum(lblDelLine.Text) > oScriptFile.LastIndex Then
            Exit Sub
        End If
        If toNum(lblDelLine.Text) < 0 Then
            Exit Sub
        End If
        ' Blanks the line in memory, saves, then reloads. Per the existing comment, the reload is
        ' what takes the blanked line out and renumbers the rest.
        oScriptFile.Line(lblDelLine.Text) = ""
        Call WriteScriptFile(sPathFile, oScriptFile)
        ' ↑ファイル上には行が残るので、以下の処理で行を削除
        oScriptFile = ReadScriptFile(sPathFile, oScriptFile, MAX_LINE_ON_DRAMA_SCRIPT_FILE)
        ' Redraws after the reload so the row numbers match the renumbered array.
        Call DrowList()
        lblUpdLine.Text = ""
        txtInsLine.Text = ""
        lblDelLine.Text = ""
    End Sub
#End Region

#Region "挿入"
    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        If isOverMaxLine() Then
            Exit Sub
        End If
        ' Must be numeric before the string comparisons below, which convert the text to a number
        ' for comparison with the Integer LastIndex.
        If Not isNum(txtInsLine.Text) Then
            Exit Sub
        End If
        If txtInsLine.Text > oScriptFile.LastIndex Then
            Exit Sub
        End If
        ' Accepts positions from -1 up to LastIndex; -1 is the lowest position passed to
        ' WriteScriptFile2.
        If txtInsLine.Text < -1 Then
            Exit Sub
        End If
        ' WriteScriptFile2 writes the file with the new line, and the reload then brings the array
        ' and LastIndex back in step with it.
        Call WriteScriptFile2(sPathFile, oScriptFile, txtInsLine.Text, MakeLine())
        oScriptFile = ReadScriptFile(sPathFile, oScriptFile, MAX_LINE_ON_DRAMA_SCRIPT_FILE)
        Call DrowList()
        lblUpdLine.Text = ""
        ' txtInsLine is left as it was, so repeated clicks insert again at the same position.
        lblDelLine.Text = ""
    End Sub
#End Region

#Region "種別選択 VO NA TI"
    Private Sub kbnVO_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kbnVO.CheckedChanged
        ' Each radio handler writes only when its own button becomes checked, so the one being
        ' unchecked does not overwrite lblKbn.
        If kbnVO.Checked = True Then
            lblKbn.Text = "VO"
        End If
    End Sub

    Private Sub kbnNA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kbnNA.CheckedChanged
        If kbnNA.Checked = True Then
            lblKbn.Text = "NA"
        End If
    End Sub

    Private Sub kbnTI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kbnTI.CheckedChanged
        If kbnTI.Checked = True Then
            lblKbn.Text = "TI"
        End If
    End Sub
#End Region

#Region "一覧選択"
    Private Sub lv_List_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles lv_List.KeyDown
        ' NoShiftKey receives every key pressed in the list.
        NoShiftKey(e)
    End Sub

    Private Sub lv_List_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lv_List.SelectedIndexChanged
        Dim row As Integer
        Dim sAryLine() As String ' LineValue

        ' FocusedItem is Nothing when the list is empty or has just been cleared by DrowList.
        If lv_List.FocusedItem Is Nothing Then
            Exit Sub
        End If
        ' The row text is the array index written by DrowList, not a position in the file.
        row = lv_List.FocusedItem.Text
        ' Needs a line of 52 fields. A shorter line, such as the empty line in a new file, makes
        ' the indexes below go out of range.
        sAryLine = VB.Split(oScriptFile.Line(row), ControlChars.Tab)
        lblKbn.Text = sAryLine(0)

        lblBGI.Text = sAryLine(1)
        lblFowordImg.Text = sAryLine(2)
        lblBGM.Text = sAryLine(3)
        lblSE.Text = sAryLine(4)
        lblSV.Text = sAryLine(5)
        lblFace.Text = sAryLine(6)
        txtName.Text = sAryLine(7)
        lblConfVoiceID.Text = sAryLine(8)
        lblConfNoteID.Text = sAryLine(9)
        txtFontSize.Text = sAryLine(10)
        lblTextAlign.Text = sAryLine(11)
        ' Reverses MakeLine's marker, so every <BR> becomes CRLF in the edit box.
        txtTxt.Text = VB.Replace(sAryLine(12), "<BR>", vbCrLf)
        ' Fields 13 and 14 are not loaded into any control. Field 15 goes only to a label that
        ' MakeLine does not write back.
        lblNextAnime.Text = sAryLine(15)

        lblChangeUnitID.Text = sAryLine(16)
        txtChangeName.Text = sAryLine(17)
        txtChangePosition.Text = sAryLine(18)
        txtChangeNote.Text = VB.Replace(sAryLine(19), "<BR>", vbCrLf)
        lblChangeImg.Text = sAryLine(20)
        lblChangeSexID.Text = sAryLine(21)
        lblChangeJobID.Text = sAryLine(22)
        lblChangeHealthID.Text = sAryLine(23)
        txtChangeLV.Text = sAryLine(24)
        txtChangeExperience.Text = sAryLine(25)
        txtChangeMaxHP.Text = sAryLine(26)
        txtChangeMaxMP.Text = sAryLine(27)
        txtChangePowor.Text = sAryLine(28)
        txtChangeMagicPowor.Text = sAryLine(29)
        txtChangeGuard.Text = sAryLine(30)
        txtChangeMagicGuard.Text = sAryLine(31)
        txtChangeInstantaneous.Text = sAryLine(32)
        txtChangeTecnic.Text = sAryLine(33)
        txtChangeReflexes.Text = sAryLine(34)
        txtChangeCharm.Text = sAryLine(35)
        txtChangeMovingRange.Text = sAryLine(36)
        txtChangeMaxRound.Text = sAryLine(37)
        lblChangeUnitTypeID.Text = sAryLine(38)
        lblChangeImgPiece.Text = sAryLine(39)
        lblMatterAttackID.Text = sAryLine(40)
        lblAbleToUse_MatterAttack.Text = sAryLine(41)
        lblMagicAttackID.Text = sAryLine(42)
        lblAbleToUse_MagicAttack.Text = sAryLine(43)
        lblMagicRecoveryID.Text = sAryLine(44)
        lblAbleToUse_MagicRecovery.Text = sAryLine(45)
        txtAddMoney.Text = sAryLine(46)
        lblAddItemCID.Text = sAryLine(47)
        txtAddItemCAmount.Text = sAryLine(48)
        lblAddItemEID.Text = sAryLine(49)
        txtAddItemEAmount.Text = sAryLine(50)
        lblAddUnitID.Text = sAryLine(51)

        '↓削除と更新対象Line再選択しないように
        lblDelLine.Text = row
        lblUpdLine.Text = row
        ' Sends the values just loaded, as a one-line structure, to frmDrama.
        Call subPrev()
    End Sub
#End Region

#Region "更新"
    Private Sub btnUpd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpd.Click
        If lblUpdLine.Text = "" Then
            MsgBox("更新対象を一覧で選択してください。")
            Exit Sub
        End If
        If toNum(lblUpdLine.Text) < 0 Then
            Exit Sub
        End If
        ' Replaces the line in memory only. The label text is used as the index through implicit
        ' conversion, and the file is not written here.
        oScriptFile.Line(lblUpdLine.Text) = MakeLine()
        Call DrowList()
    End Sub
#End Region

#Region "ctrl+A"
    Private Sub txtTxt_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtTxt.KeyDown
        ' The same CtrlA handling is attached to both multi-line text boxes.
        CtrlA(txtTxt, eventArgs)
    End Sub

    Private Sub txtChangeNote_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtChangeNote.KeyDown
        CtrlA(txtChangeNote, eventArgs)
    End Sub
#End Region

#Region "資源フォルダ"
    Private Sub btnImportBGI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportBGI.Click
        ' Each import button passes C_frmMenu's folder browser and the asset folder for its field
        ' to ImportFile.
        ImportFile(C_frmMenu.fbd, PATH_BGI, Me)
    End Sub

    Private Sub btnImportFowordImg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportFowordImg.Click
        ImportFile(C_frmMenu.fbd, PATH_FOWORD_IMG, Me)
    End Sub

    Private Sub btnImportBGM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportBGM.Click
        ImportFile(C_frmMenu.fbd, PATH_BGM, Me)
    End Sub

    Private Sub btnImportSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportSE.Click
        ImportFile(C_frmMenu.fbd, PATH_SE, Me)
    End Sub

    Private Sub btnImportSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportSV.Click
        ImportFile(C_frmMenu.fbd, PATH_SOUND_VOICE, Me)
    End Sub

    Private Sub btnImportFace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportFace.Click
        ImportFile(C_frmMenu.fbd, PATH_FACE, Me)
    End Sub

    Private Sub btnBGI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBGI.Click
        ' subFile receives the asset folder and the label that stores that field's value.
        subFile(PATH_BGI, lblBGI)
    End Sub

    Private Sub btnFowordImg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFowordImg.Click
        subFile(PATH_FOWORD_IMG, lblFowordImg)
    End Sub

    Private Sub btnBGM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBGM.Click
        subFile(PATH_BGM, lblBGM)
    End Sub

    Private Sub btnSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSE.Click
        subFile(PATH_SE, lblSE)
    End Sub

    Private Sub btnSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSV.Click
        subFile(PATH_SOUND_VOICE, lblSV)
    End Sub

    Private Sub btnFace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFace.Click
        subFile(PATH_FACE, lblFace)
    End Sub

    Private Sub btnConfVoiceID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfVoiceID.Click
        ' Sets the master class and the two target labels on C_frmMasterList before showing it.
        ' The same form is used for voice, narration and unit choices.
        C_frmMasterList.parameterClsMaster = clsMasterConfVoice
        C_frmMasterList.parameterObjID = lblConfVoiceID
        C_frmMasterList.parameterObjData = lblConfVoiceIDName
        C_frmMasterList.Show()
    End Sub

    Private Sub btnConfNoteID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfNoteID.Click
        C_frmMasterList.parameterClsMaster = clsMasterConfNarration
        C_frmMasterList.parameterObjID = lblConfNoteID
        C_frmMasterList.parameterObjData = lblConfNoteIDName
        C_frmMasterList.Show()
    End Sub
#End Region

#Region "itemクリア"
    Private Sub btnClearBGI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearBGI.Click
        lblBGI.Text = ""
    End Sub

    Private Sub btnClearFowordImg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearFowordImg.Click
        lblFowordImg.Text = ""
    End Sub

    Private Sub btnClearBGM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearBGM.Click
        lblBGM.Text = ""
    End Sub

    Private Sub btnClearSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearSE.Click
        lblSE.Text = ""
    End Sub

    Private Sub btnClearSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearSV.Click
        lblSV.Text = ""
    End Sub

    Private Sub btnClearFace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearFace.Click
        lblFace.Text = ""
    End Sub

    Private Sub btnClearConfVoiceID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearConfVoiceID.Click
        ' Clears the ID and its display name together so the shown name never belongs to a removed
        ' ID.
        lblConfVoiceID.Text = ""
        lblConfVoiceIDName.Text = ""
    End Sub

    Private Sub btnClearConfNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearConfNote.Click
        lblConfNoteID.Text = ""
        lblConfNoteIDName.Text = ""
    End Sub
#End Region

#Region "マスター選択"
    '--テキスト寄せモード
    Private Sub btnTextAlignTL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTextAlignTL.Click
        ' The alignment code is written into field 11 only for VO lines. NA and TI write that
        ' field empty.
        lblTextAlign.Text = "TL"
    End Sub

    Private Sub btnTextAlignMC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTextAlignMC.Click
        lblTextAlign.Text = "MC"
    End Sub

    '--ボタン押下時の動作
    Private Sub btnBGMStop_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles btnBGMStop.Click
        ' Stores the literal "stop" in the BGM field (field 3) in place of a file name.
        lblBGM.Text = "stop"
    End Sub
    '--指定したIDのユニットと入替
    Private Sub btnChangeUnitID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeUnitID.Click
        ' Fills lblChangeUnitID, which MakeLine writes as field 16, and its name label, which is
        ' not saved.
        C_frmMasterList.parameterClsMaster = clsUnitMaster
        C_frmMasterList.parameterObjID = lblChangeUnitID
        C_frmMasterList.parameterObjData = lblChangeUnitName
        C_frmMasterList.Show()
    End Sub
#End Region

End Class
