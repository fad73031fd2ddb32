Imports SimuTukuReru
Imports SimuTukuReru.Tests.AppFixture

''' <summary>The Creator's scenario part: the scenario list and the drama, select and camp editors.</summary>
<Collection("App")>
Public Class CreatorScenarioTests

    ''' <summary>
    ''' Each test starts at the Creator menu, opened from the title after Reset.
    ''' </summary>
    Public Sub New()
        Reset()
        Ui(Sub() Forms.frmTitle.btnCreator.PerformClick())
    End Sub

    Private Shared Sub OpenScenario(text As String)
        Ui(Sub()
               ' The typed scenario number is read by btnScenario. The menu closes when the
               ' scenario list opens.
               Forms.C_frmMenu.txtScenario.Text = text
               Forms.C_frmMenu.btnScenario.PerformClick()
           End Sub)
    End Sub

    ''' <summary>Opens a part's editor from the scenario list, as a double click on its row.</summary>
    Private Shared Sub OpenPart(part As String)
        ' Works in scenario 1 and picks the row whose first column is the part code, such as
        ' "DO04" or "CA01".
        OpenScenario("1")
        Ui(Sub()
               Dim lv = Forms.C_frmScenarioMain.lv_List
               lv.Items.Cast(Of ListViewItem).First(Function(i) i.Text = part).Selected = True
               Forms.C_frmScenarioMain.btnEdit.PerformClick()
           End Sub)
    End Sub

    Private Shared Function Fields(relative As String) As String()()
        ' Every line of the script, split on tabs, in file order.
        Return ReadLines(relative).Select(Function(l) l.Split(ControlChars.Tab)).ToArray()
    End Function

    <Fact>
    Public Sub TheMenuOpensAScenarioListingItsPartsAndIgnoresBadInput()
        OpenScenario("abc")
        OpenScenario("100")
        ' Neither "abc" nor 100 opens the list.
        Assert.False(Ui(Function() IsOpen(Of C_frmScenarioMain)()))
        OpenScenario("1")
        Assert.True(Ui(Function() IsOpen(Of C_frmScenarioMain)() AndAlso Not IsOpen(Of C_frmMenu)()))
        Dim rows = Ui(Function() Forms.C_frmScenarioMain.lv_List.Items.Cast(Of ListViewItem).Select(Function(i) i.Text & " " & i.SubItems(1).Text & " " & i.SubItems(2).Text).ToArray())
        ' Ten parts. Column 1 is the script name built from scenario, episode and part
        ' (Scenario01_0001_01_…), and column 2 shows ○ only when that file exists, so DO04 is
        ' blank before its editor runs.
        Assert.Equal(10, rows.Length)
        Assert.Equal("DO01 Scenario01_0001_01_DramaScript.txt ○", rows(0))
        Assert.Equal("CA01 Scenario01_0001_01_CampeScript.txt ○", rows(3))
        Assert.Equal("DO04 Scenario01_0001_04_DramaScript.txt ", rows(6))
        ' Episode 2 renames every row's file to 0002, and none of those files exist.
        Ui(Sub() Forms.C_frmScenarioMain.nudEpisode.Value = 2)
        Assert.Equal("DO01 Scenario01_0002_01_DramaScript.txt ", Ui(Function() Forms.C_frmScenarioMain.lv_List.Items(0).Text & " " & Forms.C_frmScenarioMain.lv_List.Items(0).SubItems(1).Text & " " & Forms.C_frmScenarioMain.lv_List.Items(0).SubItems(2).Text))
        Ui(Sub() Forms.C_frmScenarioMain.Close())
        Assert.True(Ui(Function() IsOpen(Of C_frmMenu)()))
    End Sub

    <Fact>
    Public Sub TheDramaEditorWritesItsLinesAndTheENLineOnClose()
        OpenPart("DO04")
        ' Opening a part's editor creates its script file at once.
        Assert.True(IO.File.Exists(IO.Path.Combine(GameData, "ScriptDrama/Scenario01_0001_04_DramaScript.txt")))
        Ui(Sub()
               With Forms.C_frmDrama
                   .txtName.Text = "アレン"
                   .txtTxt.Text = "一行目" & vbCrLf & "二行目"
                   .btnAddLast.PerformClick()
                   .kbnNA.Checked = True
                   .txtTxt.Text = "ナレーション"
                   .btnAddLast.PerformClick()
                   .kbnTI.Checked = True
                   .btnAddLast.PerformClick()
               End With
           End Sub)
        ' The kbn radio buttons choose each line's kind: VO, then NA, then TI.
        Assert.Equal({"VO", "NA", "TI"}, Ui(Function() Forms.C_frmDrama.lv_List.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text).ToArray()))
        ' Selecting a row previews it in the game's drama screen and makes it the target of update and delete.
        Ui(Sub() Pick(Forms.C_frmDrama.lv_List, 0))
        Assert.Equal("一行目" & vbNewLine & "二行目", Ui(Function() Forms.frmDrama.lblVoice.Text))
        ' A master record picked into the line.
        Ui(Sub() Forms.C_frmDrama.btnConfVoiceID.PerformClick())
        Ui(Sub()
               Pick(Forms.C_frmMasterList.lv_List, 0)
               Forms.C_frmMasterList.Button1.PerformClick()
           End Sub)
        ' The first master row has ID 1, now in the selected line.
        Assert.Equal("1", Ui(Function() Forms.C_frmDrama.lblConfVoiceID.Text))
        Ui(Sub()
               Forms.C_frmDrama.txtTxt.Text = "更新"
               Forms.C_frmDrama.btnUpd.PerformClick()
           End Sub)
        ' Insert writes the file at once; delete too.
        Ui(Sub()
               Forms.C_frmDrama.kbnNA.Checked = True
               Forms.C_frmDrama.txtInsLine.Text = "0"
               Forms.C_frmDrama.btnInsert.PerformClick()
           End Sub)
        ' Insert adds a NA line, so the list has four lines with row 0 still VO.
        Assert.Equal({"VO", "NA", "NA", "TI"}, Ui(Function() Forms.C_frmDrama.lv_List.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text).ToArray()))
        Ui(Sub() Pick(Forms.C_frmDrama.lv_List, 3))
        Ui(Sub() Forms.C_frmDrama.btnDel.PerformClick())
        ' After the TI row is deleted, the next form shown stays DO.
        Assert.Equal("DO", Ui(Function() Forms.C_frmDrama.lblNextForm.Text))
        Ui(Sub() Forms.C_frmDrama.btnClose.PerformClick())

        Dim lines = Fields("ScriptDrama/Scenario01_0001_04_DramaScript.txt")
        Assert.Equal({"VO", "NA", "NA", "EN"}, lines.Select(Function(f) f(0)).ToArray())
        Assert.All(lines, Sub(f) Assert.Equal(52, f.Length))
        Assert.Equal({"アレン", "1", "更新"}, {lines(0)(7), lines(0)(8), lines(0)(12)})
        ' With no other target, the EN line goes on to the following part's drama: DO04 leads to
        ' Scenario01_0001_05_DramaScript.txt.
        Assert.Equal({"DO", "Scenario01_0001_05_DramaScript.txt"}, {lines(3)(13), lines(3)(14)})
        ' Row 6 is DO04, now marked as existing.
        Assert.Equal("○", Ui(Function() Forms.C_frmScenarioMain.lv_List.Items(6).SubItems(2).Text))
    End Sub

    <Fact>
    Public Sub TheDramaEditorWritesAnotherTargetOrTheEndOfTheGame()
        OpenPart("DO05")
        Ui(Sub()
               With Forms.C_frmDrama
                   .btnAddLast.PerformClick()
                   .chkGoOther.Checked = True
                   .cmbGoOther.SelectedIndex = 1
                   .txtGoOtherScenario.Text = "2"
                   .txtGoOtherEpisode.Text = "3"
                   .btnClose.PerformClick()
               End With
           End Sub)
        Dim en = Fields("ScriptDrama/Scenario01_0001_05_DramaScript.txt")(1)
        Assert.Equal({"SE", "Scenario02_0003_01_SelectScript.txt"}, {en(13), en(14)})
        OpenPart("DO05")
        ' Reopening reads the target back, with the scenario shown as two digits.
        Assert.True(Ui(Function() Forms.C_frmDrama.chkGoOther.Checked AndAlso Forms.C_frmDrama.txtGoOtherScenario.Text = "02"))
        Ui(Sub()
               ' End of game writes the EN line with an empty next form and file.
               Forms.C_frmDrama.chkEndGame.Checked = True
               Forms.C_frmDrama.btnClose.PerformClick()
           End Sub)
        en = Fields("ScriptDrama/Scenario01_0001_05_DramaScript.txt")(1)
        Assert.Equal({"EN", "", ""}, {en(0), en(13), en(14)})
    End Sub

    <Fact>
    Public Sub TheSelectEditorWritesItsLinesAndKeepsTheMovieInField12()
        OpenPart("SE02")
        Ui(Sub()
               With Forms.C_frmSelect
                   .kbnFO.Checked = True
                   .lblBGI.Text = "Town.png"
                   .btnAddLast.PerformClick()
                   .kbnNO.Checked = True
                   .txtTxt.Text = "どちらへ？"
                   .btnAddLast.PerformClick()
                   .kbnBU.Checked = True
                   .lblBGI.Text = String.Empty
                   .txtTxt.Text = "別のシナリオ"
                   .lblNextAnime.Text = "Opening.wmv"
                   .RadioButton2.Checked = True
                   .txtNextScenario.Text = "5"
                   ' Setting Text from code raises no LostFocus, so the private handler is invoked
                   ' by reflection. With RadioButton2 checked, scenario 5 becomes DO and
                   ' Scenario05_0001_01_DramaScript.txt on the BU line.
                   .GetType().GetMethod("txtNextScenario_LostFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Forms.C_frmSelect, {Nothing, EventArgs.Empty})
                   .btnAddLast.PerformClick()
               End With
           End Sub)
        ' Preview in the game's select screen.
        Ui(Sub() Forms.C_frmSelect.btnPrev.PerformClick())
        ' btn0 shows the BU line's text.
        Assert.Equal("別のシナリオ", Ui(Function() Forms.frmSelect.btn0.Text))
        Ui(Sub() Forms.C_frmSelect.Close())
        Dim lines = Fields("ScriptSelect/Scenario01_0001_02_SelectScript.txt")
        Assert.Equal({"FO", "NO", "BU"}, lines.Select(Function(f) f(0)).ToArray())
        Assert.Equal({"DO", "Scenario05_0001_01_DramaScript.txt", "Opening.wmv"}, {lines(2)(10), lines(2)(11), lines(2)(12)})

        ' Update, delete and "EN only".
        OpenPart("SE02")
        Ui(Sub()
               Pick(Forms.C_frmSelect.lv_List, 1)
               Forms.C_frmSelect.txtTxt.Text = "変更"
               Forms.C_frmSelect.btnUpd.PerformClick()
               Pick(Forms.C_frmSelect.lv_List, 0)
               Forms.C_frmSelect.btnDel.PerformClick()
           End Sub)
        Assert.Equal({"NO", "BU"}, Fields("ScriptSelect/Scenario01_0001_02_SelectScript.txt").Select(Function(f) f(0)).ToArray())
        Assert.Equal("変更", Fields("ScriptSelect/Scenario01_0001_02_SelectScript.txt")(0)(9))
        Ui(Sub() Forms.C_frmSelect.Close())
        OpenPart("SE02")
        Ui(Sub()
               ' EN only reduces the file to a single EN line that goes on to DO04's drama.
               Forms.C_frmSelect.chkENOnly.Checked = True
               Forms.C_frmSelect.Close()
           End Sub)
        lines = Fields("ScriptSelect/Scenario01_0001_02_SelectScript.txt")
        Assert.Single(lines)
        Assert.Equal({"EN", "DO", "Scenario01_0001_04_DramaScript.txt"}, {lines(0)(0), lines(0)(10), lines(0)(11)})
    End Sub

    <Fact>
    Public Sub AnENOnlySelectPartStaysSoWhenReopenedAndClosed()
        ' A 13-field EN line going to the camp is written directly. Reopening sees it as EN only,
        ' and closing keeps one line.
        Dim en = String.Join(vbTab, {"EN", "", "", "", "", "", "", "", "", "", "CA", "Scenario01_0001_01_CampeScript.txt", ""})
        IO.File.WriteAllLines(IO.Path.Combine(GameData, "ScriptSelect/Scenario01_0001_02_SelectScript.txt"), {en})
        OpenPart("SE02")
        Assert.True(Ui(Function() Forms.C_frmSelect.chkENOnly.Checked))
        Ui(Sub() Forms.C_frmSelect.Close())
        Dim lines = Fields("ScriptSelect/Scenario01_0001_02_SelectScript.txt")
        Assert.Single(lines)
        Assert.Equal("EN", lines(0)(0))
    End Sub

    <Fact>
    Public Sub TheCampEditorClearsTheSortieUnits()
        OpenPart("CA01")
        Ui(Sub()
               ' Row 10 is Campe_CH. The two clear buttons empty field 4 (allowed units) and field
               ' 6 (compulsory units); field 5 keeps 1.
               Pick(Forms.C_frmCampe.lv_List, 10)
               Forms.C_frmCampe.btnClearUnitAbleToSally.PerformClick()
               Forms.C_frmCampe.btnClearUnitCompulsorySally.PerformClick()
               Forms.C_frmCampe.btnUpd.PerformClick()
           End Sub)
        ' The updated row's own fields stay open for the next edit.
        Assert.True(Ui(Function() Forms.C_frmCampe.PanelSally.Enabled))
        Dim row = Fields("ScriptCampe/Scenario01_0001_01_CampeScript.txt")(10)
        Assert.Equal({"Campe_CH", "", "1", ""}, {row(0), row(4), row(5), row(6)})
    End Sub

    <Fact>
    Public Sub TheCampEditorStartsFromTheDefaultRowsAndWritesAnUpdatedRow()
        ' Without the file the editor starts from 35 default rows. After each update the file
        ' holds all 35.
        Ui(Sub() IO.File.Delete(IO.Path.Combine(GameData, "ScriptCampe/Scenario01_0001_01_CampeScript.txt")))
        OpenPart("CA01")
        Assert.Equal(35, Ui(Function() Forms.C_frmCampe.lv_List.Items.Count))
        Ui(Sub()
               Pick(Forms.C_frmCampe.lv_List, 10)
               Forms.C_frmCampe.btnUnitAbleToSally.PerformClick()
               ' Master row 1 is U002, which becomes the only unit allowed, with 2 set as the
               ' most.
               Pick(Forms.C_frmMasterList.lv_List, 1)
               Forms.C_frmMasterList.Button1.PerformClick()
               Forms.C_frmCampe.txtMaxUnitAbleToSally.Text = "2"
               Forms.C_frmCampe.btnUpd.PerformClick()
               Pick(Forms.C_frmCampe.lv_List, 2)
               ' Row 2 is Campe_NE; its text becomes the camp's leave button, and it keeps DO and
               ' the part 03 drama as next.
               Forms.C_frmCampe.txtTxt.Text = "出発"
               Forms.C_frmCampe.btnUpd.PerformClick()
               Forms.C_frmCampe.btnHelp.PerformClick()
           End Sub)
        Assert.True(Ui(Function() IsOpen(Of C_frmCampeHelp)() AndAlso Forms.C_frmCampeHelp.lblHelp.Text.Contains("Campe_CH")))
        Dim lines = Fields("ScriptCampe/Scenario01_0001_01_CampeScript.txt")
        Assert.Equal(35, lines.Length)
        Assert.Equal({"Campe_CH", "U002", "2"}, {lines(10)(0), lines(10)(4), lines(10)(5)})
        Assert.Equal({"Campe_NE", "出発", "DO", "Scenario01_0001_03_DramaScript.txt"}, {lines(2)(0), lines(2)(9), lines(2)(10), lines(2)(11)})
        ' Preview in the game's camp screen.
        Ui(Sub()
               Pick(Forms.C_frmCampe.lv_List, 4)
               Forms.C_frmCampe.btnUpd.PerformClick()
               Pick(Forms.C_frmCampe.lv_List, 5)
               Forms.C_frmCampe.btnUpd.PerformClick()
               ' The game's camp screen shows row 2's text on btnGoNext.
               Forms.C_frmCampe.btnPrev.PerformClick()
           End Sub)
        Assert.Equal("出発", Ui(Function() Forms.frmCampe.btnGoNext.Text))
    End Sub

    <Fact>
    Public Sub ADramaWrittenInTheCreatorPlaysInTheGame()
        OpenPart("DO01")
        Ui(Sub()
               With Forms.C_frmDrama
                   .kbnVO.Checked = True
                   .txtName.Text = "作者"
                   ' Mono's TextBox gives a typed line break as a bare line feed.
                   .txtTxt.Text = "書き足した" & vbLf & "せりふ"
                   .btnAddLast.PerformClick()
                   .btnClose.PerformClick()
               End With
           End Sub)
        Ui(Sub()
               Forms.C_frmScenarioMain.Close()
               Forms.C_frmMenu.Close()
               ' Leaving the Creator and starting a new game plays DO01 as just written.
               Forms.frmTitle.btnNewGame.PerformClick()
           End Sub)
        ' The five advances that used to reach the select screen now stop on the appended line.
        For i As Integer = 1 To 5
            Ui(Sub() Forms.frmDrama.DrawForm2())
        Next
        ' The bare line feed comes back as vbNewLine on screen.
        Assert.Equal("書き足した" & vbNewLine & "せりふ", Ui(Function() Forms.frmDrama.lblVoice.Text))
        Ui(Sub() Forms.frmDrama.DrawForm2())
        ' One more advance leaves the drama for the maximized select screen, whose btn0 text comes
        ' from the select script.
        Assert.True(Ui(Function() Forms.frmSelect.WindowState = FormWindowState.Maximized))
        Assert.Equal("話を聞く", Ui(Function() Forms.frmSelect.btn0.Text))
    End Sub
End Class
