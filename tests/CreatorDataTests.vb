Imports System.IO
Imports SimuTukuReru
Imports SimuTukuReru.Tests.AppFixture

''' <summary>The Creator's data screens, from the title's Creator button, and what the game reads of them.</summary>
<Collection("App")>
Public Class CreatorDataTests

    ''' <summary>
    ''' Each test starts at the Creator menu, opened from the title after Reset.
    ''' </summary>
    Public Sub New()
        Reset()
        Ui(Sub() Forms.frmTitle.btnCreator.PerformClick())
    End Sub

    ''' <summary>Picks a record in the shared master list that a picker button opened.</summary>
    Private Shared Sub PickFromList(text As String)
        Pick(Forms.C_frmMasterList.lv_List, text)
        ' Button1 confirms the pick and hands the record's ID back to the editor whose picker
        ' opened the list.
        Forms.C_frmMasterList.Button1.PerformClick()
    End Sub

    Private Shared Function Record(relative As String, id As String) As String()
        ' Splits every line on tabs and returns the fields of the first line whose field 0 equals
        ' the ID. FirstOrDefault gives Nothing when none matches, which the delete checks test
        ' with Assert.Null.
        Return ReadLines(relative).Select(Function(l) l.Split(ControlChars.Tab)).FirstOrDefault(Function(f) f(0) = id)
    End Function

    <Fact>
    Public Sub TheTitleEditorWritesTheTitleScriptThatTheGameShows()
        Ui(Sub()
               ' Prev applies the typed text to the game's title screen without saving. Button1
               ' then writes TitleScript.txt and returns to the menu.
               Forms.C_frmMenu.btnTitle.PerformClick()
               Forms.C_frmTitle.txtTextNewGame.Text = "はじめる"
               Forms.C_frmTitle.btnPrev.PerformClick()
           End Sub)
        Assert.Equal("はじめる", Ui(Function() Forms.frmTitle.btnNewGame.Text))
        Ui(Sub() Forms.C_frmTitle.Button1.PerformClick())
        Assert.Equal("はじめる", Record("ScriptTitle/TitleScript.txt", "TextNewGame")(1))
        ' The TextLoad key was not edited and keeps "Load".
        Assert.Equal("Load", Record("ScriptTitle/TitleScript.txt", "TextLoad")(1))
        Assert.True(Ui(Function() IsOpen(Of C_frmMenu)() AndAlso Not IsOpen(Of C_frmTitle)()))
    End Sub

    <Fact>
    Public Sub TheSaveLoadEditorUpdatesARowAndPreviews()
        Ui(Sub()
               Forms.C_frmMenu.btnSaveLoad.PerformClick()
               ' Update before any row is picked does nothing.
               Forms.C_frmSaveLoad.btnUpd.PerformClick()
               ' Row 2 of the list is the ButtonSave line, the file's third line, hence index 2 in
               ' ReadLines below.
               Pick(Forms.C_frmSaveLoad.lv_List, "2")
               Forms.C_frmSaveLoad.txtTxt.Text = "保存する"
               Forms.C_frmSaveLoad.btnBGMStop.PerformClick()
               Forms.C_frmSaveLoad.btnUpd.PerformClick()
               Forms.C_frmSaveLoad.btnPrev.PerformClick()
           End Sub)
        Dim row = ReadLines("ScriptSaveLoad/SaveLoadScript.txt")(2).Split(ControlChars.Tab)
        ' Field 4 holds the BGM that btnBGMStop set ("stop") and field 9 the button text; the row
        ' stays at 11 fields.
        Assert.Equal({"ButtonSave", "stop", "保存する"}, {row(0), row(4), row(9)})
        Assert.Equal(11, row.Length)
        Assert.True(Ui(Function() Forms.frmSaveLoad.Visible AndAlso Forms.frmSaveLoad.btnSave.Text = "保存する"))
    End Sub

    <Fact>
    Public Sub TheSettingsWriteTheChosenFontAsTheDefault()
        Ui(Sub()
               Forms.C_frmMenu.btnFrmConf.PerformClick()
               ' The dialog's Font is set before it opens, so pressing OK hands back DejaVu Sans
               ' 16.
               Forms.C_frmMenu.fd.Font = New Drawing.Font("DejaVu Sans", 16)
           End Sub)
        ' btnFont shows a modal font dialog, so it is clicked without waiting and the dialog is
        ' found by its form type name. Setting DialogResult on a modal form closes it with that
        ' result.
        UiAsync(Sub() Forms.C_frmConf.btnFont.PerformClick())
        Dim dialog As Form = WaitForModal("DialogForm")
        Ui(Sub() dialog.DialogResult = DialogResult.OK)
        ' lblFont changes only after the dialog returns, so waiting on it puts the file checks
        ' after the handler's writes.
        WaitUntil(Function() Forms.C_frmConf.lblFont.Text = "DejaVu Sans")
        Assert.Equal({"DejaVu Sans", "16"}, {Record("MasterFile/SystemInit.txt", "Font")(1), Record("MasterFile/SystemInit.txt", "FontSize")(1)})
        Assert.Equal(16.0F, Ui(Function() modFont.getDefaulFont().Size))
    End Sub

    <Fact>
    Public Sub TheBubbleEditorAddsSelectsAndDeletesAVoiceRecord()
        Ui(Sub()
               Forms.C_frmMenu.btnFrmFukidasi.PerformClick()
               With Forms.C_frmFukidasi
                   ' ID 2 with an image set: the two direction buttons leave -1 in field 6 and 1
                   ' in field 9, the voice width goes to field 7, and the record has 13 fields.
                   .txtID.Text = "2"
                   .lblImgFukidasi.Text = "Fukidasi01.png"
                   .btnTextUp.PerformClick()
                   .btnNameRight.PerformClick()
                   .txtVoiceWidth.Text = "600"
                   .btnAdd.PerformClick()
               End With
           End Sub)
        Dim row = Record("MasterFile/MasterConfVoice.txt", "2")
        Assert.Equal(13, row.Length)
        Assert.Equal({"Fukidasi01.png", "-1", "600", "1"}, {row(1), row(6), row(7), row(9)})
        Ui(Sub() Pick(Forms.C_frmFukidasi.lv_List, "2"))
        ' Picking the row loads its fields back into the boxes.
        Assert.Equal("600", Ui(Function() Forms.C_frmFukidasi.txtVoiceWidth.Text))
        Ui(Sub() Forms.C_frmFukidasi.btnDel.PerformClick())
        Assert.Null(Record("MasterFile/MasterConfVoice.txt", "2"))
        ' Only the picked record is removed; record 1 stays.
        Assert.NotNull(Record("MasterFile/MasterConfVoice.txt", "1"))
    End Sub

    <Fact>
    Public Sub TheNoteAndNarrationEditorsWriteTheirOwnFiles()
        Ui(Sub()
               Forms.C_frmMenu.btnNote.PerformClick()
               Forms.C_frmNoteNarration.txtID.Text = "2"
               Forms.C_frmNoteNarration.btnAdd.PerformClick()
           End Sub)
        ' The Where keeps field 0 and fields 5 on. Three results mean the record has 7 fields,
        ' with 400 and 250 written from the untouched defaults.
        Assert.Equal({"2", "400", "250"}, Record("MasterFile/MasterConfNote.txt", "2").Where(Function(f, i) i = 0 OrElse i >= 5).ToArray())
        Ui(Sub()
               Pick(Forms.C_frmNoteNarration.lv_List, "2")
               Forms.C_frmNoteNarration.btnDel.PerformClick()
               ' The same form edits notes or narrations depending on the menu button that opened
               ' it, so it is closed before reopening from btnNarration.
               Forms.C_frmNoteNarration.Close()
           End Sub)
        Assert.Null(Record("MasterFile/MasterConfNote.txt", "2"))
        Ui(Sub()
               Forms.C_frmMenu.btnNarration.PerformClick()
               Forms.C_frmNoteNarration.txtID.Text = "3"
               Forms.C_frmNoteNarration.btnAdd.PerformClick()
               Pick(Forms.C_frmNoteNarration.lv_List, "3")
               ' The second add for ID 3 carries the 1 that btnRight set into field 3; field 5
               ' gets 516 without input.
               Forms.C_frmNoteNarration.btnRight.PerformClick()
               Forms.C_frmNoteNarration.btnAdd.PerformClick()
           End Sub)
        Assert.True(Ui(Function() IsOpen(Of C_frmNarration)()))
        Dim row = Record("MasterFile/MasterConfNarration.txt", "3")
        Assert.Equal({"1", "516"}, {row(3), row(5)})
        ' The narration goes to MasterConfNarration.txt only, never to the note file.
        Assert.Null(Record("MasterFile/MasterConfNote.txt", "3"))
    End Sub

    <Fact>
    Public Sub TheMasterEditorAddsAndDeletesJobsSexesAndRenamesPositions()
        Ui(Sub()
               Forms.C_frmMenu.btnMaster.PerformClick()
               With Forms.C_frmMaster
                   ' Job 3 and sex 3 are added from typed ID and data, and sex 1 is deleted by
                   ' typing its ID. Position 6 is picked and renamed by adding again under the
                   ' same ID.
                   .txtJobID.Text = "3"
                   .txtJobData.Text = "僧侶"
                   .btnJobAdd.PerformClick()
                   .txtSexID.Text = "3"
                   .txtSexData.Text = "その他"
                   .btnSexAdd.PerformClick()
                   .txtSexID.Text = "1"
                   .btnSexDel.PerformClick()
                   Pick(.lv_Equ, "6")
                   .txtEquData.Text = "装飾品"
                   .btnEquAdd.PerformClick()
               End With
           End Sub)
        Assert.Equal("僧侶", Record("MasterFile/MasterJob.txt", "3")(1))
        Assert.Equal("その他", Record("MasterFile/MasterSex.txt", "3")(1))
        Assert.Null(Record("MasterFile/MasterSex.txt", "1"))
        Assert.Equal("装飾品", Record("MasterFile/MasterEquipmentPosition.txt", "6")(1))
    End Sub

    <Fact>
    Public Sub TheItemAndUnitEditorsWriteRecordsThatTheGameReads()
        Ui(Sub()
               Forms.C_frmMenu.btnFrmItemC.PerformClick()
               With Forms.C_frmItemC
                   .txtID.Text = "C003"
                   .txtName.Text = "毒消し"
                   ' The line feed in the note is stored as <BR>, keeping the record on one line.
                   ' The job picked from the list lands in field 8, and the record has 32 fields.
                   .txtNote.Text = "毒を" & vbLf & "治す"
                   .txtPrice.Text = "30"
                   .btnJob.PerformClick()
                   PickFromList("2")
                   .btnAdd.PerformClick()
                   Pick(.lv_List, "C001")
                   .btnDel.PerformClick()
               End With
           End Sub)
        Dim c = Record("MasterFile/ItemConsumableMaster.txt", "C003")
        Assert.Equal(32, c.Length)
        Assert.Equal({"毒消し", "毒を<BR>治す", "30", "2"}, {c(1), c(3), c(6), c(8)})
        Assert.Null(Record("MasterFile/ItemConsumableMaster.txt", "C001"))
        ' clsItemC, the game's class, finds the new record, so the file stays readable by the
        ' game.
        Dim items As New clsItemC(Path.Combine(GameData, "MasterFile/ItemConsumableMaster.txt"))
        Assert.Equal("毒消し", items.Name(items.getIndexFromID("C003")))

        Ui(Sub()
               Forms.C_frmItemC.Close()
               Forms.C_frmMenu.btnFrmItemE.PerformClick()
               With Forms.C_frmItemE
                   .txtID.Text = "E005"
                   .txtName.Text = "鉄の盾"
                   .txtPowor.Text = "0"
                   .txtAriaOfWeapon.Text = "0"
                   .btnEquipmentPlace.PerformClick()
                   ' The place picker puts the picked ID 2 into field 33 of a 39-field record.
                   PickFromList("2")
                   .btnAdd.PerformClick()
               End With
           End Sub)
        Dim e = Record("MasterFile/ItemEquipmentMaster.txt", "E005")
        Assert.Equal(39, e.Length)
        Assert.Equal({"鉄の盾", "2"}, {e(1), e(33)})

        Ui(Sub()
               Forms.C_frmItemE.Close()
               Forms.C_frmMenu.btnFrmUnit.PerformClick()
               With Forms.C_frmUnit
                   .txtID.Text = "U004"
                   .txtName.Text = "ミラ"
                   .txtPowor.Text = "7"
                   .btnAdd.PerformClick()
               End With
           End Sub)
        Dim u = Record("MasterFile/UnitMaster.txt", "U004")
        Assert.Equal(48, u.Length)
        ' clsUnit3 reads U004, and Sum_Powor gives the typed 7 with nothing equipped.
        Dim units As New clsUnit3(Path.Combine(GameData, "MasterFile/UnitMaster.txt"))
        Assert.Equal("7", units.Sum_Powor(units.getIndexFromID("U004")))
    End Sub

    <Fact>
    Public Sub EachMagicKindWritesItsOwnMasterAndKeepsAMultiLineNote()
        Dim files = {"MatterAttackMaster.txt", "MagicAttackMaster.txt", "MagicRecoveryMaster.txt"}
        ' Each button opens the same C_frmMagic for one kind; files(k) is the master that
        ' buttons(k) writes.
        Dim buttons As Func(Of Button)() = {Function() Forms.C_frmMenu.btnMagic1, Function() Forms.C_frmMenu.btnMagic2, Function() Forms.C_frmMenu.btnMagic3}
        For k As Integer = 0 To 2
            Dim button = buttons(k)
            Ui(Sub()
                   button().PerformClick()
                   Forms.C_frmMagic.txtID.Text = "X" & k
                   Forms.C_frmMagic.txtName.Text = "新技"
                   Forms.C_frmMagic.txtNote.Text = "一行目" & vbCrLf & "二行目"
                   Forms.C_frmMagic.btnAdd.PerformClick()
                   Forms.C_frmMagic.Close()
               End Sub)
            ' After round k, file j holds X_j exactly when j ≤ k, and X_k only in file k. For
            ' example, after k = 1 the MatterAttack file has X0, the MagicAttack file has X1, and
            ' the MagicRecovery file has neither.
            For j As Integer = 0 To 2
                Assert.Equal(j <= k, Record("MasterFile/" & files(j), "X" & j) IsNot Nothing)
                Assert.Equal(j = k, Record("MasterFile/" & files(j), "X" & k) IsNot Nothing)
            Next
        Next
        Dim reloaded As New clsMagic2(Path.Combine(GameData, "MasterFile/MagicAttackMaster.txt"))
        Assert.Equal("新技", reloaded.Name(reloaded.getIndexFromID("X1")))
        Ui(Sub()
               Forms.C_frmMenu.btnMagic2.PerformClick()
               Pick(Forms.C_frmMagic.lv_List, "X1")
           End Sub)
        ' A CrLf note comes back unchanged after being written and read again.
        Assert.Equal("一行目" & vbCrLf & "二行目", Ui(Function() Forms.C_frmMagic.txtNote.Text))
        ' An ID typed with a space is saved twice as one record.
        Ui(Sub()
               Forms.C_frmMagic.txtID.Text = "X9 "
               Forms.C_frmMagic.btnAdd.PerformClick()
               Forms.C_frmMagic.txtID.Text = "X9 "
               Forms.C_frmMagic.btnAdd.PerformClick()
           End Sub)
        Assert.Single(ReadLines("MasterFile/MagicAttackMaster.txt"), Function(l) l.StartsWith("X9"))
    End Sub

    <Fact>
    Public Sub DeletingTheSaveDataTouchesOnlyTheSlotsAndTheAutosave()
        ' A file outside GameData must survive, and FileStartGame/Money.txt must too. Deletion
        ' reaches only FileSaved01 to FileSaved10 and FileSavedAuto.
        Dim other As String = Path.Combine(Environment.CurrentDirectory, "other.txt")
        File.WriteAllText(other, "kept")
        File.WriteAllText(Path.Combine(GameData, "FileSaved01", "SystemStatus.txt"), "00:00:01")
        File.WriteAllText(Path.Combine(GameData, "FileSaved10", "Money.txt"), "1")
        File.WriteAllText(Path.Combine(GameData, "FileSavedAuto", "Money.txt"), "1")
        Try
            ' The handler shows two message boxes, each answered OK, before the slot folders are
            ' emptied.
            UiAsync(Sub() Forms.C_frmMenu.btnDelSaveData.PerformClick())
            AnswerMsgBox(DialogResult.OK)
            AnswerMsgBox(DialogResult.OK)
            Assert.Empty(Directory.GetFiles(Path.Combine(GameData, "FileSaved01")))
            Assert.Empty(Directory.GetFiles(Path.Combine(GameData, "FileSaved10")))
            Assert.Empty(Directory.GetFiles(Path.Combine(GameData, "FileSavedAuto")))
            Assert.True(File.Exists(other))
            Assert.True(File.Exists(Path.Combine(GameData, "FileStartGame", "Money.txt")))
        Finally
            File.Delete(other)
        End Try
    End Sub

    <Fact>
    Public Sub DeleteAllEmptiesTheAssetAndScriptFoldersOnlyAfterOK()
        UiAsync(Sub() Forms.C_frmMenu.btnDelAll.PerformClick())
        ' Cancel at the first box leaves every folder as it was. The wait lets the handler finish
        ' before ScriptDrama is checked.
        AnswerMsgBox(DialogResult.Cancel)
        WaitUntil(Function() Not IsOpen(Of Form)() OrElse Not Application.OpenForms.Cast(Of Form).Any(Function(f) f.Modal))
        Assert.NotEmpty(Directory.GetFiles(Path.Combine(GameData, "ScriptDrama")))
        UiAsync(Sub() Forms.C_frmMenu.btnDelAll.PerformClick())
        AnswerMsgBox(DialogResult.OK)
        AnswerMsgBox(DialogResult.OK)
        ' After two OKs each listed asset and script folder is empty, while MasterFile keeps its
        ' files.
        For Each folder In {"ImgBackGround", "ImgFace", "ImgButton", "SoundBGM", "ScriptDrama", "ScriptSelect", "ScriptCampe", "Video"}
            Assert.Empty(Directory.GetFiles(Path.Combine(GameData, folder)))
        Next
        Assert.NotEmpty(Directory.GetFiles(Path.Combine(GameData, "MasterFile")))
    End Sub
End Class
