Imports System.IO
Imports SimuTukuReru
Imports SimuTukuReru.Tests.AppFixture

''' <summary>The camp of the sample scenario: units, equipment, shop, save and load, leaving.</summary>
<Collection("App")>
Public Class CampTests

    ''' <summary>
    ''' xUnit builds a new instance of this class for every test, so each test starts from the same
    ''' point: Reset, New Game, five advances of the opening drama, then the select screen's btn1.
    ''' That leaves the game on the camp screen, which each test's first click or assertion relies
    ''' on.
    ''' </summary>
    Public Sub New()
        Reset()
        Ui(Sub() Forms.frmTitle.btnNewGame.PerformClick())
        ' Five DrawForm2 calls run through the opening drama as shipped.
        ' ADramaWrittenInTheCreatorPlaysInTheGame appends one line to that drama, and there the
        ' same five calls stop on the new line, so a sixth is needed.
        For i As Integer = 1 To 5
            Ui(Sub() Forms.frmDrama.DrawForm2())
        Next
        Ui(Sub() Forms.frmSelect.btn1.PerformClick())
    End Sub

    ''' <summary>
    ''' Returns the unit's row in the player's unit table, which every clsUnitPlayres property used
    ''' below is indexed by. SavingToASlotWritesTheSlotAndLoadingItBringsItBack treats a result of 0
    ''' or more as the unit being present.
    ''' </summary>
    Private Shared Function Unit(id As String) As Integer
        Return clsUnitPlayres.getIndexFromID(id)
    End Function

    ''' <summary>Clicks a control whose click shows frmMsg, and returns the message after closing it
    ''' and after the click's handler has ended.</summary>
    Private Shared Function ClickForMessage(click As Action) As String
        ' The click is started without waiting. Its handler stays inside the modal frmMsg until
        ' that form closes, so a blocking call here would never return.
        Dim clicked As IAsyncResult = UiAsync(click)
        Dim msg As Form = WaitForModal("frmMsg")
        ' The label's text is copied before ClickOn, because clicking the label is what closes the
        ' message.
        Dim text As String = Ui(Function()
                                    Dim shownText As String = CType(msg, frmMsg).lblMsg.Text
                                    ClickOn(CType(msg, frmMsg).lblMsg)
                                    Return shownText
                                End Function)
        ' Waits up to 30 seconds for the click's handler to end. Whatever it does after the
        ' message, such as opening frmUnit or leaving money unchanged, is then finished before the
        ' caller asserts.
        clicked.AsyncWaitHandle.WaitOne(30000)
        Return text
    End Function

    <Fact>
    Public Sub EnteringTheCampAutosavesAndShowsItsScript()
        ' Entering the camp writes the autosave, so FileSavedAuto can be read straight after the
        ' constructor.
        Assert.True(Ui(Function() Shown(Forms.frmCampe)))
        Assert.Equal("出発", Ui(Function() Forms.frmCampe.btnGoNext.Text))
        Assert.Equal("キャンプです。" & vbCrLf & "準備をしよう。", Ui(Function() Forms.frmCampe.lblNote.Text))
        ' SystemStatus.txt is one tab-separated line: field 4 holds the part code ("CA" for the
        ' camp) and field 5 the script to resume. UnitPlayres.txt has one line per unit, keyed by
        ' ID. U002 is absent from FileStartGame, so finding it here shows the autosave holds the
        ' party as it is at the camp.
        Dim status = ReadLines("FileSavedAuto/SystemStatus.txt")(0).Split(ControlChars.Tab)
        Assert.Equal("CA", status(4))
        Assert.Equal("scenario01_0001_01_campescript.txt", status(5))
        Assert.Contains(ReadLines("FileSavedAuto/UnitPlayres.txt"), Function(l) l.StartsWith("U002" & vbTab))
    End Sub

    <Fact>
    Public Sub TheUnitScreenShowsThePartyTotalsTicksAndSkills()
        Ui(Sub() Forms.frmCampe.btnUnit.PerformClick())
        ' The list shows U003 before U002, so it is not sorted by ID.
        Assert.Equal({"U001", "U003", "U002"}, Ui(Function() Forms.frmUnit.lv_UnitList.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray()))
        Ui(Sub() Pick(Forms.frmUnit.lv_UnitList, "U001"))
        Assert.Equal("アレン", Ui(Function() Forms.frmUnit.lblName.Text))
        ' Powor 10, raised by 2 in the drama, and 5 from the equipped sword.
        Assert.Contains("17", Ui(Function() Forms.frmUnit.lblStatus2.Text))
        ' Row 2 is U002. The tick is written to the unit table by the list's private mouse-leave
        ' handler. Setting Checked from code moves no pointer, so the handler is invoked by
        ' reflection with a null sender.
        Ui(Sub()
               Forms.frmUnit.lv_UnitList.Items(2).Checked = True
               Forms.frmUnit.GetType().GetMethod("lv_UnitList_MouseLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Forms.frmUnit, {Nothing, EventArgs.Empty})
           End Sub)
        Assert.Equal("1", Ui(Function() clsUnitPlayres.Sally(Unit("U002"))))
        ' Each skill button fills lv_Magic with the selected unit's skills of that button's kind:
        ' MatterAttack for U001, then MagicAttack and MagicRecovery for U002.
        Ui(Sub() Forms.frmUnit.btnMatterAttack.PerformClick())
        Assert.Equal("強打", Ui(Function() Forms.frmUnit.lv_Magic.Items(0).Text))
        Ui(Sub() Pick(Forms.frmUnit.lv_UnitList, "U002"))
        Ui(Sub() Forms.frmUnit.btnMagicAttack.PerformClick())
        Assert.Equal("ファイア", Ui(Function() Forms.frmUnit.lv_Magic.Items(0).Text))
        Ui(Sub() Forms.frmUnit.btnMagicRecovery.PerformClick())
        Assert.Equal("ヒール", Ui(Function() Forms.frmUnit.lv_Magic.Items(0).Text))
    End Sub

    <Fact>
    Public Sub EquipmentIsEquippedChangedRemovedAndShown()
        Ui(Sub() Forms.frmCampe.btnUnit.PerformClick())
        Ui(Sub() Pick(Forms.frmUnit.lv_UnitList, "U001"))
        ' The right-hand button opens frmEquipment for that slot. It shows the worn item's ID
        ' (E001) and the stock in lv_ItemList.
        Ui(Sub() Forms.frmUnit.btnEquipmentRight.PerformClick())
        Assert.True(Ui(Function() Shown(Forms.frmEquipment)))
        Assert.Equal("E001", Ui(Function() Forms.frmEquipment.lblEquippedItemID.Text))
        ' The equipped item's name shows that item's details.
        Ui(Sub() ClickOn(Forms.frmEquipment.lblNameEquipped))
        Assert.Equal("ブロンズソード", Ui(Function() Forms.frmEquipment.lblName.Text))
        ' The worn bronze sword's details list a single status row.
        Assert.Equal(1, Ui(Function() Forms.frmEquipment.lv_Status.Items.Count))
        ' Change to the great sword from the stock.
        Ui(Sub() Pick(Forms.frmEquipment.lv_ItemList, "E003"))
        Ui(Sub() Forms.frmEquipment.btnChange.PerformClick())
        ' Power is 24 = 10 base + 2 from the drama + 12 from the great sword, against 5 from the
        ' bronze sword. The change returns E001 to stock (amount 1) and takes E003 out (amount 0),
        ' so stock follows each equip.
        Assert.Equal("E003", Ui(Function() clsUnitPlayres.EquipmentRight(Unit("U001"))))
        Assert.Equal("24", Ui(Function() clsUnitPlayres.Sum_Powor(Unit("U001"))))
        Assert.Equal("1", Ui(Function() CStr(clsItemEPlayres.Amount(clsItemEPlayres.getIndexFromID("E001")))))
        Assert.Equal("0", Ui(Function() CStr(clsItemEPlayres.Amount(clsItemEPlayres.getIndexFromID("E003")))))
        ' Remove it.
        Ui(Sub() Forms.frmEquipment.btnRemove.PerformClick())
        ' Removing leaves the slot as an empty string, drops power to 12 (10 + 2) and puts E003
        ' back in stock.
        Assert.Equal("", Ui(Function() clsUnitPlayres.EquipmentRight(Unit("U001"))))
        Assert.Equal("12", Ui(Function() clsUnitPlayres.Sum_Powor(Unit("U001"))))
        Assert.Equal("1", Ui(Function() CStr(clsItemEPlayres.Amount(clsItemEPlayres.getIndexFromID("E003")))))
        ' Equip the armour on the body.
        Ui(Sub() Forms.frmEquipment.btnClose.PerformClick())
        Ui(Sub() Forms.frmUnit.btnEquipmentBody.PerformClick())
        Ui(Sub() Pick(Forms.frmEquipment.lv_ItemList, "E002"))
        Ui(Sub() Forms.frmEquipment.btnChange.PerformClick())
        ' btnChange writes to whichever slot frmEquipment was opened for, here the body.
        Assert.Equal("E002", Ui(Function() clsUnitPlayres.EquipmentBody(Unit("U001"))))
        Assert.Equal("11", Ui(Function() clsUnitPlayres.Sum_Guard(Unit("U001"))))
        ' A candidate's preview keeps the other slots' gear and takes off only this slot's item:
        ' the great sword against the worn bronze sword, with the armour still on the body.
        Ui(Sub() Forms.frmEquipment.btnClose.PerformClick())
        Ui(Sub() Forms.frmUnit.btnEquipmentRight.PerformClick())
        ' The bronze sword goes back on first, so the preview below has a worn item to compare the
        ' candidate against.
        Ui(Sub() Pick(Forms.frmEquipment.lv_ItemList, "E001"))
        Ui(Sub() Forms.frmEquipment.btnChange.PerformClick())
        Ui(Sub() Pick(Forms.frmEquipment.lv_ItemList, "E003"))
        ' Column 1 is the power change: the great sword's 12 minus the bronze sword's 5 gives up
        ' 7.
        Assert.Equal("up 7", Ui(Function() Forms.frmEquipment.lv_Status.Items(0).SubItems(1).Text))
        Assert.Equal("", Ui(Function() Forms.frmEquipment.lv_Status.Items(0).SubItems(3).Text))
    End Sub

    <Fact>
    Public Sub ATwoHandedItemPutsTheLeftHandItemBackInStock()
        Ui(Sub() Forms.frmCampe.btnUnit.PerformClick())
        Ui(Sub() Pick(Forms.frmUnit.lv_UnitList, "U001"))
        Ui(Sub() Forms.frmUnit.btnEquipmentLeft.PerformClick())
        Ui(Sub() Pick(Forms.frmEquipment.lv_ItemList, "E004"))
        Ui(Sub() Forms.frmEquipment.btnChange.PerformClick())
        ' The shield E004 in the left hand raises guard to 10.
        Assert.Equal("10", Ui(Function() clsUnitPlayres.Sum_Guard(Unit("U001"))))
        Ui(Sub() Forms.frmEquipment.btnClose.PerformClick())
        Ui(Sub() Forms.frmUnit.btnEquipmentRight.PerformClick())
        Ui(Sub() Pick(Forms.frmEquipment.lv_ItemList, "E003"))
        Ui(Sub() Forms.frmEquipment.btnChange.PerformClick())
        ' Changing the right hand to E003 clears the left slot. E004 goes back to stock (1) and
        ' out of the equipped table (0), and guard falls from 10 to 8, so E004 had given 2.
        Assert.Equal("", Ui(Function() clsUnitPlayres.EquipmentLeft(Unit("U001"))))
        Assert.Equal("1", Ui(Function() CStr(clsItemEPlayres.Amount(clsItemEPlayres.getIndexFromID("E004")))))
        Assert.Equal("0", Ui(Function() CStr(clsItemEquippedPlayres.Amount(clsItemEquippedPlayres.getIndexFromID("E004")))))
        Assert.Equal("8", Ui(Function() clsUnitPlayres.Sum_Guard(Unit("U001"))))
    End Sub

    <Fact>
    Public Sub TheShopBuysAndSellsAndRefusesWithoutMoney()
        ' A currency symbol stands before the price shown; trades still take the price itself.
        Ui(Sub() clsMasterConvertTerms.Data("frmShop_SymbolCurrency") = "G")
        ' C-prefixed items come from the consumable master and E-prefixed ones from the equipment
        ' master. Each shop button opens frmShop on one of the two lists, to buy or to sell.
        Ui(Sub() Forms.frmCampe.btnShopCBuy.PerformClick())
        Ui(Sub() Pick(Forms.frmShop.lv_ItemList, "C001"))
        Assert.Equal("G50", Ui(Function() Forms.frmShop.lblPrice.Text))
        Ui(Sub() Forms.frmShop.btnBuy.PerformClick())
        ' Money at the camp is 600, as LoadingTheAutosaveReturnsToTheCampWithItsTables reads back.
        ' C001 costs 50, so 600 − 50 = 550, and its stock goes from 5 to 6.
        Assert.Equal(550L, Ui(Function() clsMoneyPlayres.Money))
        Assert.Equal("6", Ui(Function() CStr(clsItemCPlayres.Amount(clsItemCPlayres.getIndexFromID("C001")))))
        Ui(Sub() Forms.frmShop.btnClose.PerformClick())

        Ui(Sub() Forms.frmCampe.btnShopEBuy.PerformClick())
        Ui(Sub() Pick(Forms.frmShop.lv_ItemList, "E002"))
        Ui(Sub() Forms.frmShop.btnBuy.PerformClick())
        ' E002 costs 150: 550 − 150 = 400, and its stock goes from 1 to 2.
        Assert.Equal(400L, Ui(Function() clsMoneyPlayres.Money))
        Assert.Equal("2", Ui(Function() CStr(clsItemEPlayres.Amount(clsItemEPlayres.getIndexFromID("E002")))))
        ' With 100 the same E002 at 150 is refused. The message is shown and money stays at 100,
        ' so a failed buy changes nothing.
        Ui(Sub() clsMoneyPlayres.Money = 100)
        Assert.Equal("お金が足りません。", ClickForMessage(Sub() Forms.frmShop.btnBuy.PerformClick()))
        Assert.Equal(100L, Ui(Function() clsMoneyPlayres.Money))
        Ui(Sub() Forms.frmShop.btnClose.PerformClick())

        Ui(Sub() Forms.frmCampe.btnShopCSell.PerformClick())
        Ui(Sub() Pick(Forms.frmShop.lv_ItemList, "C001"))
        Ui(Sub() Forms.frmShop.btnSell.PerformClick())
        ' Selling C001 pays its full price of 50: 100 → 150, with stock going from 6 to 5.
        Assert.Equal(150L, Ui(Function() clsMoneyPlayres.Money))
        Assert.Equal("5", Ui(Function() CStr(clsItemCPlayres.Amount(clsItemCPlayres.getIndexFromID("C001")))))
        Ui(Sub() Forms.frmShop.btnClose.PerformClick())

        Ui(Sub() Forms.frmCampe.btnShopESell.PerformClick())
        Ui(Sub() Pick(Forms.frmShop.lv_ItemList, "E002"))
        Ui(Sub() Forms.frmShop.btnSell.PerformClick())
        ' E002 also sells at its price of 150: 150 → 300, with stock back to 1.
        Assert.Equal(300L, Ui(Function() clsMoneyPlayres.Money))
        Assert.Equal("1", Ui(Function() CStr(clsItemEPlayres.Amount(clsItemEPlayres.getIndexFromID("E002")))))
    End Sub

    Private Shared Sub OpenSaveLoad(save As Boolean)
        ' frmSaveLoad is reached from the camp for saving and from the title for loading. The wait
        ' on Visible comes before any row is picked.
        If save Then Ui(Sub() Forms.frmCampe.btnSaveLoad.PerformClick()) Else Ui(Sub() Forms.frmTitle.btnLoad.PerformClick())
        WaitUntil(Function() Forms.frmSaveLoad.Visible)
    End Sub

    <Fact>
    Public Sub SavingToASlotWritesTheSlotAndLoadingItBringsItBack()
        ' 1234 is distinct from the camp's 600 and the new game's 500, so both the slot's
        ' Money.txt and the later load can be told apart from them.
        Ui(Sub() clsMoneyPlayres.Money = 1234)
        ' The slot's play time goes on from what it holds: 30 seconds and 30 more make a minute.
        File.WriteAllText(Path.Combine(GameData, "FileSaved03/SystemStatus.txt"), "00:00:30" & vbTab & vbTab & vbTab & vbTab & "CA" & vbTab & vbCrLf)
        OpenSaveLoad(True)
        Ui(Sub()
               Pick(Forms.frmSaveLoad.lv_SavedSystemStatusList, "3")
               ' The saved play time is the slot's stored time plus the time since datetimeStart:
               ' 30 s + 30 s = 00:01:00. Only the minute prefix is asserted, since seconds may
               ' tick over.
               modCom.datetimeStart = Now.AddSeconds(-30)
           End Sub)
        Assert.Equal("セーブしました。", ClickForMessage(Sub() Forms.frmSaveLoad.btnSave.PerformClick()))
        Assert.StartsWith("00:01:", ReadLines("FileSaved03/SystemStatus.txt")(0))
        Assert.Equal("1234", ReadLines("FileSaved03/Money.txt")(0))
        ' Three unit lines: U001, U002 and U003.
        Assert.Equal(3, ReadLines("FileSaved03/UnitPlayres.txt").Length)
        Assert.Equal("CA", ReadLines("FileSaved03/SystemStatus.txt")(0).Split(ControlChars.Tab)(4))
        ' Saving copies the live tables to the slot alone; FileStartGame, the new game's tables,
        ' still has no U002.
        Assert.DoesNotContain(ReadLines("FileStartGame/UnitPlayres.txt"), Function(l) l.StartsWith("U002"))

        ' Back to the title with the new game's tables, then load slot 3.
        Ui(Sub()
               ' These three calls return to the title with the new game's tables loaded, so money
               ' reads 500 before the load. A load that did nothing would then fail the 1234
               ' check.
               modComCopyOfFile.FileToHash()
               modCom.CloseFrm(Forms.frmCampe)
               Forms.frmTitle.FormLoad2()
           End Sub)
        Assert.Equal(500L, Ui(Function() clsMoneyPlayres.Money))
        OpenSaveLoad(False)
        Ui(Sub() Pick(Forms.frmSaveLoad.lv_SavedSystemStatusList, "3"))
        Ui(Sub() Forms.frmSaveLoad.btnLoad.PerformClick())
        ' Loading closes the title and opens the camp; the wait covers both before the loaded
        ' tables are read.
        WaitUntil(Function() Shown(Forms.frmCampe) AndAlso Not Shown(Forms.frmTitle))
        Assert.Equal(1234L, Ui(Function() clsMoneyPlayres.Money))
        Assert.True(Ui(Function() Unit("U002") >= 0))
        ' The slot's C001 count is 5, the count at the camp before any shopping.
        Assert.Equal("5", Ui(Function() CStr(clsItemCPlayres.Amount(clsItemCPlayres.getIndexFromID("C001")))))
    End Sub

    <Fact>
    Public Sub LoadingAnEmptySlotIsRefused()
        OpenSaveLoad(True)
        ' Slot 5 holds no save, so loading is refused with the message and frmSaveLoad stays open.
        Ui(Sub() Pick(Forms.frmSaveLoad.lv_SavedSystemStatusList, "5"))
        Assert.Equal("ロードできません。", ClickForMessage(Sub() Forms.frmSaveLoad.btnLoad.PerformClick()))
        Assert.True(Ui(Function() Forms.frmSaveLoad.Visible))
        Ui(Sub() Forms.frmSaveLoad.btnClose.PerformClick())
    End Sub

    <Fact>
    Public Sub LoadingTheAutosaveReturnsToTheCampWithItsTables()
        ' 7 differs from the autosave's 600, so the assertion below shows the autosave written on
        ' entering the camp was read back over the live tables.
        Ui(Sub() clsMoneyPlayres.Money = 7)
        OpenSaveLoad(True)
        Ui(Sub() Forms.frmSaveLoad.btnLoadFileAuto.PerformClick())
        Assert.True(Ui(Function() Shown(Forms.frmCampe)))
        Assert.Equal(600L, Ui(Function() clsMoneyPlayres.Money))
    End Sub

    <Fact>
    Public Sub LeavingTheCampChecksTheSortieThenGoesOn()
        ' Too many: two ticked, one allowed at most.
        Ui(Sub() clsUnitPlayres.Sally(Unit("U002")) = "1")
        ' The head-count check comes first. After its message, frmUnit opens so the party can be
        ' changed.
        Assert.Equal("出撃できる人数を超えています。", ClickForMessage(Sub() Forms.frmCampe.btnGoNext.PerformClick()))
        WaitUntil(Function() Shown(Forms.frmUnit))
        ' A unit the script does not allow.
        Ui(Sub()
               clsUnitPlayres.Sally(Unit("U002")) = "0"
               clsUnitPlayres.Sally(Unit("U003")) = "1"
           End Sub)
        ' The refused unit's name (U003's) leads the message.
        Assert.Equal("ゴードン出撃できないユニットがいます。", ClickForMessage(Sub() Forms.frmCampe.btnGoNext.PerformClick()))
        ' Nor is one whose ID is only a part of an allowed ID.
        Ui(Sub() Forms.frmCampe.GetType().GetField("sUnitAbleToSally", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(Forms.frmCampe, "U001 U0030"))
        Assert.Equal("ゴードン出撃できないユニットがいます。", ClickForMessage(Sub() Forms.frmCampe.btnGoNext.PerformClick()))
        ' The compulsory unit left behind.
        Ui(Sub()
               clsUnitPlayres.Sally(Unit("U003")) = "0"
               clsUnitPlayres.Sally(Unit("U001")) = "0"
           End Sub)
        ' U001 is the compulsory unit. With nobody ticked, its name leads the compulsory-unit
        ' message.
        Assert.Equal("アレン出撃しなければならないユニットがいます。", ClickForMessage(Sub() Forms.frmCampe.btnGoNext.PerformClick()))
        ' A right party goes on to Campe_NE's drama.
        Ui(Sub() clsUnitPlayres.Sally(Unit("U001")) = "1")
        ' With only U001 ticked, every check passes and leaving follows the Campe_NE row to the
        ' part 02 drama.
        Ui(Sub() Forms.frmCampe.btnGoNext.PerformClick())
        Assert.True(Ui(Function() Shown(Forms.frmDrama)))
        Assert.Equal("Scenario01_0001_02_DramaScript.txt", Ui(Function() modCom.sNextScriptFile))
    End Sub
End Class
