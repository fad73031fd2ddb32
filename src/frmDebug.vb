''' <summary>
''' Dumps three kinds of indexed game data into the rtbData rich text box as tab-separated text, one
''' row per index and one column per attribute, for inspection. Each button handler clears the box,
''' walks indexes 0 through getLastIndex inclusive, builds a row string field by field and appends
''' it with a line break. The three attack and recovery buttons share OutAllMagic, which reads the
''' same 33 attributes from whichever object it is given. The two player handlers read the global
''' clsUnitPlayres and clsItemCPlayres directly with their own column sets, so nothing in the form
''' keeps state between clicks except the box's text.
''' </summary>
Public Class frmDebug

    Private Sub btnUnitPlayers_Click(sender As Object, e As EventArgs) Handles btnUnitPlayers.Click
        ' Clearing first makes each click replace the previous dump rather than stacking a second
        ' copy underneath it.
        rtbData.Text = ""
        ' The upper bound is inclusive, so a getLastIndex of 2 gives three rows (0, 1, 2), and a
        ' value of -1 runs the loop zero times and leaves the box empty.
        For i As Integer = 0 To clsUnitPlayres.getLastIndex
            ' The row starts empty for each index, so fields from one unit never carry into the
            ' next row.
            Dim strRowData As String = ""
            ' The & operator turns each value into text, and a Nothing value becomes an empty
            ' string, so an empty attribute still leaves its tab and the columns stay aligned.
            strRowData &= clsUnitPlayres.ID(i) & vbTab
            strRowData &= clsUnitPlayres.Name(i) & vbTab
            strRowData &= clsUnitPlayres.Position(i) & vbTab
            strRowData &= clsUnitPlayres.Note(i) & vbTab
            strRowData &= clsUnitPlayres.Img(i) & vbTab
            strRowData &= clsUnitPlayres.Sex(i) & vbTab
            strRowData &= clsUnitPlayres.Price(i) & vbTab
            strRowData &= clsUnitPlayres.Amount(i) & vbTab
            strRowData &= clsUnitPlayres.Job(i) & vbTab
            strRowData &= clsUnitPlayres.Health(i) & vbTab
            strRowData &= clsUnitPlayres.UnitID(i) & vbTab
            strRowData &= clsUnitPlayres.LV(i) & vbTab
            strRowData &= clsUnitPlayres.Experience(i) & vbTab
            strRowData &= clsUnitPlayres.HP(i) & vbTab
            strRowData &= clsUnitPlayres.MaxHP(i) & vbTab
            strRowData &= clsUnitPlayres.MP(i) & vbTab
            strRowData &= clsUnitPlayres.MaxMP(i) & vbTab
            strRowData &= clsUnitPlayres.Powor(i) & vbTab
            strRowData &= clsUnitPlayres.MagicPowor(i) & vbTab
            strRowData &= clsUnitPlayres.Guard(i) & vbTab
            strRowData &= clsUnitPlayres.MagicGuard(i) & vbTab
            strRowData &= clsUnitPlayres.Instantaneous(i) & vbTab
            strRowData &= clsUnitPlayres.Tecnic(i) & vbTab
            strRowData &= clsUnitPlayres.Reflexes(i) & vbTab
            strRowData &= clsUnitPlayres.Charm(i) & vbTab
            strRowData &= clsUnitPlayres.MovingRange(i) & vbTab
            strRowData &= clsUnitPlayres.Round(i) & vbTab
            strRowData &= clsUnitPlayres.MaxRound(i) & vbTab
            strRowData &= clsUnitPlayres.TwoHanded(i) & vbTab
            strRowData &= clsUnitPlayres.UnitType(i) & vbTab
            strRowData &= clsUnitPlayres.ImgPiece(i) & vbTab
            strRowData &= clsUnitPlayres.Anime(i) & vbTab
            ' The six equipment slots come from getter methods rather than indexed properties, but
            ' they are written into the row the same way as every other column.
            strRowData &= clsUnitPlayres.getEquipmentRight(i) & vbTab
            strRowData &= clsUnitPlayres.getEquipmentLeft(i) & vbTab
            strRowData &= clsUnitPlayres.getEquipmentHead(i) & vbTab
            strRowData &= clsUnitPlayres.getEquipmentBody(i) & vbTab
            strRowData &= clsUnitPlayres.getEquipmentFoot(i) & vbTab
            strRowData &= clsUnitPlayres.getEquipmentAccessories(i) & vbTab
            strRowData &= clsUnitPlayres.LVUPHP(i) & vbTab
            strRowData &= clsUnitPlayres.LVUMP(i) & vbTab
            strRowData &= clsUnitPlayres.LVUPPowor(i) & vbTab
            strRowData &= clsUnitPlayres.LVUPGuard(i) & vbTab
            strRowData &= clsUnitPlayres.LVUPMagicGuard(i) & vbTab
            strRowData &= clsUnitPlayres.LVUPInstantaneous(i) & vbTab
            strRowData &= clsUnitPlayres.LVUPTecnic(i) & vbTab
            strRowData &= clsUnitPlayres.LVUPReflexes(i) & vbTab
            strRowData &= clsUnitPlayres.LVUPCharm(i) & vbTab
            ' The last field has no trailing tab, so this row has 48 columns separated by 47 tabs.
            strRowData &= clsUnitPlayres.Sally(i)
            ' Reassigning Text rebuilds the whole box contents on every row, so the cost of a dump
            ' grows with the number of rows already written.
            rtbData.Text &= strRowData & vbNewLine
        Next
    End Sub

    ''' <summary>
    ''' All three attack and recovery buttons differ only in which global data object they hand to
    ''' OutAllMagic.
    ''' </summary>
    Private Sub btnMatterAtack_Click(sender As Object, e As EventArgs) Handles btnMatterAtack.Click
        OutAllMagic(clsMatterAttack)
    End Sub

    Private Sub btnMagicAtack_Click(sender As Object, e As EventArgs) Handles btnMagicAtack.Click
        OutAllMagic(clsMagicAttack)
    End Sub

    Private Sub btnMagicRecovery_Click(sender As Object, e As EventArgs) Handles btnMagicRecovery.Click
        OutAllMagic(clsMagicRecovery)
    End Sub

    ''' <summary>
    ''' obj is typed As Object, so every member below is resolved by late binding at run time, and
    ''' an object that lacks one of them raises MissingMemberException partway through the loop,
    ''' after some rows may already be written.
    ''' </summary>
    Private Sub OutAllMagic(ByRef obj As Object)
        rtbData.Text = ""
        ' The loop variable has no declared type, so its type is inferred from the bounds, while
        ' the count comes from the passed object's own getLastIndex.
        For i = 0 To obj.getLastIndex
            Dim strRowData As String = ""
            strRowData &= obj.ID(i) & vbTab
            strRowData &= obj.Name(i) & vbTab
            strRowData &= obj.Note(i) & vbTab
            strRowData &= obj.PoworCorrectionValue(i) & vbTab
            strRowData &= obj.MagicPoworCorrectionValue(i) & vbTab
            strRowData &= obj.MPConsumption(i) & vbTab
            strRowData &= obj.Job(i) & vbTab
            strRowData &= obj.LV(i) & vbTab
            strRowData &= obj.Sex(i) & vbTab
            strRowData &= obj.AbleToUse(i) & vbTab
            strRowData &= obj.UnitID(i) & vbTab
            strRowData &= obj.Price(i) & vbTab
            strRowData &= obj.SoundEfect(i) & vbTab
            strRowData &= obj.Anime(i) & vbTab
            strRowData &= obj.MinRange(i) & vbTab
            strRowData &= obj.MaxRange(i) & vbTab
            strRowData &= obj.AriaOfWeapon(i) & vbTab
            strRowData &= obj.IFF(i) & vbTab
            strRowData &= obj.Health(i) & vbTab
            strRowData &= obj.HP(i) & vbTab
            strRowData &= obj.Powor(i) & vbTab
            strRowData &= obj.MagicPowor(i) & vbTab
            strRowData &= obj.Guard(i) & vbTab
            strRowData &= obj.MagicGuard(i) & vbTab
            strRowData &= obj.Instantaneous(i) & vbTab
            strRowData &= obj.Tecnic(i) & vbTab
            strRowData &= obj.Reflexes(i) & vbTab
            strRowData &= obj.Charm(i) & vbTab
            strRowData &= obj.MovingRange(i) & vbTab
            strRowData &= obj.AttributionMatterAttack(i) & vbTab
            strRowData &= obj.AttributionMatterGuard(i) & vbTab
            strRowData &= obj.AttributionMagicAttack(i) & vbTab
            ' The last of the 33 columns ends without a tab, matching the row format of the other
            ' dumps.
            strRowData &= obj.AttributionMagicGuard(i)
            rtbData.Text &= strRowData & vbNewLine
        Next
    End Sub

    ''' <summary>
    ''' Same row-building pattern as the unit players dump, but it reads clsItemCPlayres and writes
    ''' a different column set that has range and sound columns instead of the equipment and
    ''' level-up columns.
    ''' </summary>
    Private Sub btnItemCPlayers_Click(sender As Object, e As EventArgs) Handles btnItemCPlayers.Click
        rtbData.Text = ""
        For i As Integer = 0 To clsItemCPlayres.getLastIndex
            Dim strRowData As String = ""
            strRowData &= clsItemCPlayres.ID(i) & vbTab
            strRowData &= clsItemCPlayres.Name(i) & vbTab
            strRowData &= clsItemCPlayres.Position(i) & vbTab
            strRowData &= clsItemCPlayres.Note(i) & vbTab
            strRowData &= clsItemCPlayres.Img(i) & vbTab
            strRowData &= clsItemCPlayres.Sex(i) & vbTab
            strRowData &= clsItemCPlayres.Price(i) & vbTab
            strRowData &= clsItemCPlayres.Amount(i) & vbTab
            strRowData &= clsItemCPlayres.Job(i) & vbTab
            strRowData &= clsItemCPlayres.Health(i) & vbTab
            strRowData &= clsItemCPlayres.UnitID(i) & vbTab
            strRowData &= clsItemCPlayres.LV(i) & vbTab
            strRowData &= clsItemCPlayres.Experience(i) & vbTab
            strRowData &= clsItemCPlayres.HP(i) & vbTab
            strRowData &= clsItemCPlayres.MaxHP(i) & vbTab
            strRowData &= clsItemCPlayres.MP(i) & vbTab
            strRowData &= clsItemCPlayres.MaxMP(i) & vbTab
            strRowData &= clsItemCPlayres.Powor(i) & vbTab
            strRowData &= clsItemCPlayres.MagicPowor(i) & vbTab
            strRowData &= clsItemCPlayres.Guard(i) & vbTab
            strRowData &= clsItemCPlayres.MagicGuard(i) & vbTab
            strRowData &= clsItemCPlayres.Instantaneous(i) & vbTab
            strRowData &= clsItemCPlayres.Tecnic(i) & vbTab
            strRowData &= clsItemCPlayres.Reflexes(i) & vbTab
            strRowData &= clsItemCPlayres.Charm(i) & vbTab
            strRowData &= clsItemCPlayres.MovingRange(i) & vbTab
            strRowData &= clsItemCPlayres.Round(i) & vbTab
            strRowData &= clsItemCPlayres.MaxRound(i) & vbTab
            ' The range, area and sound columns here are the same attribute names that OutAllMagic
            ' reads, but they are read from clsItemCPlayres rather than from an object passed in.
            strRowData &= clsItemCPlayres.MinRange(i) & vbTab
            strRowData &= clsItemCPlayres.MaxRange(i) & vbTab
            strRowData &= clsItemCPlayres.AriaOfWeapon(i) & vbTab
            ' The 32nd and final column has no trailing tab, so each row in this dump has 31 tabs.
            strRowData &= clsItemCPlayres.SoundEfect(i)
            rtbData.Text &= strRowData & vbNewLine
        Next
    End Sub
End Class
