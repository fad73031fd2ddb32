Imports SimuTukuReru
Imports SimuTukuReru.Tests.AppFixture

''' <summary>The game's story on the shipped sample scenario: title, drama, select, movie, volume, end.</summary>
<Collection("App")>
Public Class StoryTests

    ''' <summary>
    ''' Every test here starts after Reset and a New Game click, so the drama screen is up on the
    ''' first drama script.
    ''' </summary>
    Public Sub New()
        Reset()
        Ui(Sub() Forms.frmTitle.btnNewGame.PerformClick())
    End Sub

    ''' <summary>Clicks the drama screen until the select screen is up.</summary>
    Private Shared Sub ClickThroughFirstDrama()
        ' From the tests below, the fourth advance applies the effects line and the fifth reaches
        ' the EN line. The select screen is waited for rather than asserted at once.
        For i As Integer = 1 To 5
            Ui(Sub() Forms.frmDrama.DrawForm2())
        Next
        WaitUntil(Function() Shown(Forms.frmSelect))
    End Sub

    <Fact>
    Public Sub NewGameShowsTheFirstScriptsLines()
        Assert.True(Ui(Function() Shown(Forms.frmDrama) AndAlso Not Shown(Forms.frmTitle)))
        ' Before the first click only the forward image shows. Clicking it brings up the first
        ' speaker line.
        Assert.True(Ui(Function() Forms.frmDrama.lblFowordImg.Visible AndAlso Not Forms.frmDrama.lblVoice.Visible))
        Ui(Sub() ClickOn(Forms.frmDrama.lblFowordImg))
        Assert.Equal("アレン", Ui(Function() Forms.frmDrama.lblName.Text))
        ' The voice text keeps the line break between its two sentences.
        Assert.Equal("こんにちは。" & vbNewLine & "旅に出よう。", Ui(Function() Forms.frmDrama.lblVoice.Text))
        ' The next click replaces the voice line with the narration line.
        Ui(Sub() ClickOn(Forms.frmDrama.lblVoice))
        Assert.Equal("二人は旅に出た。", Ui(Function() Forms.frmDrama.lblNarration.Text))
        Assert.True(Ui(Function() Forms.frmDrama.lblNarration.Visible AndAlso Not Forms.frmDrama.lblVoice.Visible))
    End Sub

    <Fact>
    Public Sub TheEffectsLineChangesThePlayersTables()
        ' Four advances stop just after the effects line. The money goes from the 500 that a new
        ' game starts with to 600.
        For i As Integer = 1 To 4
            Ui(Sub() Forms.frmDrama.DrawForm2())
        Next
        Assert.Equal(600L, Ui(Function() clsMoneyPlayres.Money))
        ' Item amounts are read back as strings, so they are compared with "5" and "1".
        Assert.Equal("5", Ui(Function() clsItemCPlayres.Amount(clsItemCPlayres.getIndexFromID("C001"))))
        Assert.Equal("1", Ui(Function() clsItemEPlayres.Amount(clsItemEPlayres.getIndexFromID("E003"))))
        ' getIndexFromID gives zero or more for an ID in the table and less than zero for one that
        ' is absent.
        Assert.True(Ui(Function() clsUnitPlayres.getIndexFromID("U002") >= 0))
        ' CDec lets the unit's level be compared as the Decimal 2, whatever type LV returns.
        Assert.Equal(2D, Ui(Function() CDec(clsUnitPlayres.LV(clsUnitPlayres.getIndexFromID("U001")))))
    End Sub

    <Fact>
    Public Sub TheDramasENLineOpensTheSelectScreenWithItsLines()
        ClickThroughFirstDrama()
        Assert.False(Ui(Function() Shown(Forms.frmDrama)))
        Assert.Equal("どうする？", Ui(Function() Forms.frmSelect.lblNote.Text))
        Assert.Equal({"話を聞く", "キャンプへ", "映像を見る"}, Ui(Function() {Forms.frmSelect.btn0.Text, Forms.frmSelect.btn1.Text, Forms.frmSelect.btn2.Text}))
        ' The script names three buttons, so the fourth one stays hidden.
        Assert.False(Ui(Function() Forms.frmSelect.btn3.Visible))
    End Sub

    <Fact>
    Public Sub ALaterSelectScreenShowsOnlyItsOwnButtonsAndNote()
        ' The sample's first button leads to a screen with a blank note and one button, and that to one with a note.
        Dim folder = IO.Path.Combine(GameData, "ScriptSelect")
        Dim first = IO.Path.Combine(folder, "Scenario01_0001_01_SelectScript.txt")
        ' The first select script is rewritten so that its first button opens a new select script
        ' instead of the second drama script.
        IO.File.WriteAllText(first, IO.File.ReadAllText(first).Replace("DO" & vbTab & "Scenario01_0001_02_DramaScript.txt", "SE" & vbTab & "Scenario01_0001_02_SelectScript.txt"))
        ' bu builds a BU line of 13 tab-separated fields. The caption is in the tenth field, the
        ' command in the eleventh and the target script in the twelfth.
        Dim bu = Function(text As String, script As String) String.Join(vbTab, {"BU", "", "", "", "", "", "", "", "", text, "SE", script, ""})
        ' A NO line of 12 tabs is 13 empty fields. This gives the blank note, and the one button
        ' leads on to the third script.
        IO.File.WriteAllLines(IO.Path.Combine(folder, "Scenario01_0001_02_SelectScript.txt"), {"NO" & New String(ControlChars.Tab, 12), bu("次へ", "Scenario01_0001_03_SelectScript.txt")})
        ' Here the ninth field is "1" and the tenth holds the note text, and the button points
        ' back to the second script.
        IO.File.WriteAllLines(IO.Path.Combine(folder, "Scenario01_0001_03_SelectScript.txt"), {String.Join(vbTab, {"NO", "", "", "", "", "", "", "", "1", "着いた", "", "", ""}), bu("戻る", "Scenario01_0001_02_SelectScript.txt")})
        ClickThroughFirstDrama()
        Ui(Sub() Forms.frmSelect.btn0.PerformClick())
        ' On the blank-note screen only btn0 shows and the note label is hidden.
        Assert.Equal({True, False, False, False}, Ui(Function() {Forms.frmSelect.btn0.Visible, Forms.frmSelect.btn1.Visible, Forms.frmSelect.btn2.Visible, Forms.frmSelect.lblNote.Visible}))
        Ui(Sub() Forms.frmSelect.btn0.PerformClick())
        Assert.Equal("戻る", Ui(Function() Forms.frmSelect.btn0.Text))
        Assert.True(Ui(Function() Forms.frmSelect.lblNote.Visible AndAlso Forms.frmSelect.lblNote.Text = "着いた"))
    End Sub

    <Fact>
    Public Sub ASelectButtonOpensTheDramaPartItNames()
        ClickThroughFirstDrama()
        Ui(Sub() Forms.frmSelect.btn0.PerformClick())
        ' The drama screen is waited for, and the file it loaded is read from sNextScriptFile.
        WaitUntil(Function() Shown(Forms.frmDrama))
        Assert.Equal("Scenario01_0001_02_DramaScript.txt", Ui(Function() modCom.sNextScriptFile))
        Assert.Equal("話は以上だ。", Ui(Function() Forms.frmDrama.lblVoice.Text))
    End Sub

    <Fact>
    Public Sub AMoviePlaysAndThenGoesOnByItself()
        ClickThroughFirstDrama()
        Ui(Sub() Forms.frmSelect.btn2.PerformClick())
        ' The third button plays the movie that the select script names.
        Assert.True(Ui(Function() Shown(Forms.frmVideo2) AndAlso Forms.frmVideo2.wmpVideo.URL.EndsWith("Opening.wmv")))
        ' No click follows, so the drama screen must come back when the movie ends. The URL is
        ' then cleared.
        WaitUntil(Function() Shown(Forms.frmDrama))
        Assert.Equal("映像のあと、物語は終わった。", Ui(Function() Forms.frmDrama.lblNarration.Text))
        Assert.Equal("", Ui(Function() Forms.frmVideo2.wmpVideo.URL))
    End Sub

    <Fact>
    Public Sub SkipMovieGoesOnAtOnce()
        ClickThroughFirstDrama()
        Ui(Sub() Forms.frmSelect.btn2.PerformClick())
        ' A skip click returns to the drama at once, so no wait is needed before the asserts.
        Ui(Sub() ClickOn(Forms.frmVideo2.lblSkipMovie))
        Assert.True(Ui(Function() Shown(Forms.frmDrama) AndAlso Not Shown(Forms.frmVideo2)))
        Assert.Equal("映像のあと、物語は終わった。", Ui(Function() Forms.frmDrama.lblNarration.Text))
    End Sub

    <Fact>
    Public Sub TheVolumeSlidersShowAndSetTheVolumes()
        Ui(Sub() ClickOn(Forms.frmDrama.lblVolume))
        ' The four sliders start at 50 each.
        Assert.Equal({50, 50, 50, 50}, Ui(Function() {Forms.frmVolume.tb_BGM.Value, Forms.frmVolume.tb_SE.Value, Forms.frmVolume.tb_Voice.Value, Forms.frmVolume.tb_Anime.Value}))
        Ui(Sub()
               Forms.frmVolume.tb_BGM.Value = 80
               ' The sliders are set in code and then sent a mouse-up, the event this test relies
               ' on for the volumes to take effect.
               MouseUpOn(Forms.frmVolume.tb_BGM)
               Forms.frmVolume.tb_Anime.Value = 30
               MouseUpOn(Forms.frmVolume.tb_Anime)
           End Sub)
        ' A BGM slider of 80 reads back as 800, ten times the slider. The anime slider's 30 reads
        ' back as 30. The untouched SE slider's 50 gives 500.
        Assert.Equal(800, Ui(Function() CInt(Forms.Lib_frmBGM.getVolume())))
        Assert.Equal(30, Ui(Function() CInt(Forms.frmVideo2.getVolume())))
        Assert.Equal(500, Ui(Function() modSoundSE.getVolume()))
        Ui(Sub() Forms.frmVolume.Close())
    End Sub

    <Fact>
    Public Sub AnENLineWithNoTargetEndsTheGameAndNewGameStartsAgainFromTheStartTables()
        ClickThroughFirstDrama()
        Ui(Sub() Forms.frmSelect.btn0.PerformClick())
        ' In the second drama script, two advances reach an EN line with no target, which closes
        ' the drama and returns to the title.
        Ui(Sub() Forms.frmDrama.DrawForm2())
        Ui(Sub() Forms.frmDrama.DrawForm2())
        Assert.True(Ui(Function() Shown(Forms.frmTitle) AndAlso Not Shown(Forms.frmDrama)))
        ' Ending the game keeps the money the played drama gave.
        Assert.Equal(600L, Ui(Function() clsMoneyPlayres.Money))
        ' A new New Game starts again from the first drama script and the start tables. The money
        ' is back to 500 and U002 is absent.
        Ui(Sub() Forms.frmTitle.btnNewGame.PerformClick())
        Assert.True(Ui(Function() Shown(Forms.frmDrama)))
        Assert.Equal("Scenario01_0001_01_DramaScript.txt", Ui(Function() modCom.sNextScriptFile))
        ' The money and the unit that the last play's drama gave are gone.
        Assert.Equal(500L, Ui(Function() clsMoneyPlayres.Money))
        Assert.True(Ui(Function() clsUnitPlayres.getIndexFromID("U002") < 0))
    End Sub
End Class
