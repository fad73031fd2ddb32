''' <summary>
''' Loads a tab-separated text file into the inherited record arrays plus four extra columns, keeps
''' it in memory, and writes it back in the same 32-field order. The constructor stores the path,
''' creates the ID map and loads at once, and FileToHash can be called again to reload. Records are
''' added in two ways: by copying a row from another instance (AddRecord, which AddAmount uses when
''' an item is absent), or from explicit field values (AddOrUpdateRecord). Each append grows every
''' array by one slot. HashToFile saves to the stored path or to another one.
''' </summary>
Public Class clsItemC
    Inherits clsBase01

    ''' <summary>
    ''' These extra columns keep the same length and row order as the inherited arrays. Every resize
    ''' below repeats them because subReDim and subReDimPreserve do not cover them.
    ''' </summary>
    Public MinRange(9999) As String
    Public MaxRange(9999) As String
    Public AriaOfWeapon(9999) As String
    Public SoundEfect(9999) As String

    Private FilePath As String
    Public Sub New(ByRef sFilePath As String)
        FilePath = sFilePath
        ' The map must exist before FileToHash runs, because its first step clears the map.
        ID_Index = New Collections.Hashtable
        FileToHash()
    End Sub

    Public Sub FileToHash()
        subReDim()

        ReDim MinRange(9999)
        ReDim MaxRange(9999)
        ReDim AriaOfWeapon(9999)
        ReDim SoundEfect(9999)

        ' If the file has no lines, LastIndex stays -1 and the arrays keep their 10000 slots.
        LastIndex = -1

        Dim w() As String
        Dim lLine As String
        Dim n As Integer = 0
        Dim ff As Integer

        ff = FreeFile()
        FileOpen(ff, FilePath, OpenMode.Input)
        Try
            Do Until (EOF(ff))

                lLine = LineInput(ff)
                ' Each line must split into at least 32 fields (0 to 31); a shorter line raises an
                ' index error that ends the load. More than 10000 lines would also run past the
                ' arrays.
                w = Split(lLine, vbTab)
                ' The ID is stored as read, without trimming. A repeated ID makes Hashtable.Add
                ' raise an exception, so the rows after it are not read.
                ID_Index.Add(w(0), n)

                Lines(n) = lLine

                ID(n) = w(0)
                Name(n) = w(1)
                Position(n) = w(2)
                Note(n) = w(3)
                Img(n) = w(4)
                Sex(n) = w(5)
                Price(n) = w(6)
                Amount(n) = w(7)
                Job(n) = w(8)
                Health(n) = w(9)

                UnitID(n) = w(10)
                LV(n) = w(11)
                Experience(n) = w(12)
                HP(n) = w(13)
                MaxHP(n) = w(14)
                MP(n) = w(15)
                MaxMP(n) = w(16)
                Powor(n) = w(17)
                MagicPowor(n) = w(18)
                Guard(n) = w(19)
                MagicGuard(n) = w(20)
                Instantaneous(n) = w(21)
                Tecnic(n) = w(22)
                Reflexes(n) = w(23)
                Charm(n) = w(24)
                MovingRange(n) = w(25)
                Round(n) = w(26)
                MaxRound(n) = w(27)

                MinRange(n) = w(28)
                MaxRange(n) = w(29)
                AriaOfWeapon(n) = w(30)
                SoundEfect(n) = w(31)

                LastIndex = n
                n = n + 1
            Loop
        Finally
            ' Closing in Finally releases the file number even when a bad line stops the loop.
            FileClose(ff)
        End Try

        ' Trims every array to the loaded count; for example, 3 lines leave LastIndex at 2 and
        ' arrays of 3 slots.
        If (LastIndex >= 0) Then
            subReDimPreserve()

            ReDim Preserve MinRange(LastIndex)
            ReDim Preserve MaxRange(LastIndex)
            ReDim Preserve AriaOfWeapon(LastIndex)
            ReDim Preserve SoundEfect(LastIndex)
        End If
    End Sub

    ''' <summary>
    ''' Saves to the path given to the constructor.
    ''' </summary>
    Public Sub HashToFile()
        _HashToFile(FilePath)
    End Sub

    Public Sub HashToFile(ByRef sFilePath As String)
        _HashToFile(sFilePath)
    End Sub

    ''' <summary>
    ''' Rewrites the file from scratch, one line per row from 0 to LastIndex. Fields follow the
    ''' order FileToHash reads them, so a save followed by a load gives back the same rows.
    ''' </summary>
    Private Sub _HashToFile(ByRef sFP As String)
        Dim ff As Integer
        Dim n As Integer
        Dim ss As String

        ff = FreeFile()
        FileOpen(ff, sFP, OpenMode.Output)

        For n = 0 To LastIndex
            ' Rows with a blank ID are not written.
            If (Trim(ID(n)) <> "") Then
                ss = ""
                ss = ss & ID(n) & vbTab
                ss = ss & Name(n) & vbTab
                ss = ss & Position(n) & vbTab
                ss = ss & Note(n) & vbTab
                ss = ss & Img(n) & vbTab
                ss = ss & Sex(n) & vbTab
                ss = ss & Price(n) & vbTab
                ss = ss & Amount(n) & vbTab
                ss = ss & Job(n) & vbTab
                ss = ss & Health(n) & vbTab

                ss = ss & UnitID(n) & vbTab
                ss = ss & LV(n) & vbTab
                ss = ss & Experience(n) & vbTab
                ss = ss & HP(n) & vbTab
                ss = ss & MaxHP(n) & vbTab
                ss = ss & MP(n) & vbTab
                ss = ss & MaxMP(n) & vbTab
                ss = ss & Powor(n) & vbTab
                ss = ss & MagicPowor(n) & vbTab
                ss = ss & Guard(n) & vbTab
                ss = ss & MagicGuard(n) & vbTab
                ss = ss & Instantaneous(n) & vbTab
                ss = ss & Tecnic(n) & vbTab
                ss = ss & Reflexes(n) & vbTab
                ss = ss & Charm(n) & vbTab
                ss = ss & MovingRange(n) & vbTab
                ss = ss & Round(n) & vbTab
                ss = ss & MaxRound(n) & vbTab
                ss = ss & MinRange(n) & vbTab
                ss = ss & MaxRange(n) & vbTab
                ss = ss & AriaOfWeapon(n) & vbTab
                ss = ss & SoundEfect(n)

                ' Print adds no line break of its own, so each record carries vbNewLine.
                ss = ss & vbNewLine

                Print(ff, ss)
            End If
        Next

        FileClose(ff)
    End Sub

    ''' <summary>
    ''' Copies the row for ItemID from cls into a new last row here, with Amount set to pAmount
    ''' instead of the source's value. Nothing happens if cls lacks that ID or this table already
    ''' has it, so an existing record is never duplicated or overwritten.
    ''' </summary>
    Public Sub AddRecord(ByRef cls As clsItemC, ItemID As String, pAmount As Integer)
        Dim lIdx As Integer

        lIdx = cls.getIndexFromID(ItemID)
        If (lIdx < 0) Then Exit Sub

        If (getIndexFromID(ItemID) >= 0) Then Exit Sub
        ' Raising LastIndex first lets subReDimPreserve extend each array by one slot. For
        ' example, with rows 0 to 4 filled, the new record goes to row 5.
        LastIndex = LastIndex + 1
        subReDimPreserve()

        ReDim Preserve MinRange(LastIndex)
        ReDim Preserve MaxRange(LastIndex)
        ReDim Preserve AriaOfWeapon(LastIndex)
        ReDim Preserve SoundEfect(LastIndex)

        ' The map key is the source's stored ID, not trimmed.
        ID_Index.Add(cls.ID(lIdx), LastIndex)
        ID(LastIndex) = cls.ID(lIdx)
        Name(LastIndex) = cls.Name(lIdx)
        Position(LastIndex) = cls.Position(lIdx)
        Note(LastIndex) = cls.Note(lIdx)
        Img(LastIndex) = cls.Img(lIdx)
        Sex(LastIndex) = cls.Sex(lIdx)
        Price(LastIndex) = cls.Price(lIdx)
        Amount(LastIndex) = CStr(pAmount)
        Job(LastIndex) = cls.Job(lIdx)

        Health(LastIndex) = cls.Health(lIdx)
        UnitID(LastIndex) = cls.UnitID(lIdx)

        LV(LastIndex) = cls.LV(lIdx)
        Experience(LastIndex) = cls.Experience(lIdx)
        HP(LastIndex) = cls.HP(lIdx)
        MaxHP(LastIndex) = cls.MaxHP(lIdx)
        MP(LastIndex) = cls.MP(lIdx)
        MaxMP(LastIndex) = cls.MaxMP(lIdx)
        Powor(LastIndex) = cls.Powor(lIdx)
        MagicPowor(LastIndex) = cls.MagicPowor(lIdx)
        Guard(LastIndex) = cls.Guard(lIdx)
        MagicGuard(LastIndex) = cls.MagicGuard(lIdx)
        Instantaneous(LastIndex) = cls.Instantaneous(lIdx)
        Tecnic(LastIndex) = cls.Tecnic(lIdx)
        Reflexes(LastIndex) = cls.Reflexes(lIdx)
        Charm(LastIndex) = cls.Charm(lIdx)
        MovingRange(LastIndex) = cls.MovingRange(lIdx)
        Round(LastIndex) = cls.Round(lIdx)
        MaxRound(LastIndex) = cls.MaxRound(lIdx)

        MinRange(LastIndex) = cls.MinRange(lIdx)
        MaxRange(LastIndex) = cls.MaxRange(lIdx)
        AriaOfWeapon(LastIndex) = cls.AriaOfWeapon(lIdx)
        SoundEfect(LastIndex) = cls.SoundEfect(lIdx)

    End Sub


    ''' <summary>
    ''' Writes every field of the record keyed by pID. It appends a new last row when pID has no row
    ''' and overwrites the existing row otherwise. A blank pID is never found by getIndexFromID, so
    ''' it always takes the append path.
    ''' </summary>
    Public Sub AddOrUpdateRecord(ByRef pID As String, ByRef pName As String, ByRef pPosition As String, ByRef pNote As String, ByRef pImg As String, ByRef pSex As String, ByRef pPrice As String, ByRef pAmount As String, ByRef pJob As String, ByRef pHealth As String, ByRef pUnitID As String, ByRef pLV As String, ByRef pExperience As String, ByRef pHP As String, ByRef pMaxHP As String, ByRef pMP As String, ByRef pMaxMP As String, ByRef pPowor As String, ByRef pMagicPowor As String, ByRef pGuard As String, ByRef pMagicGuard As String, ByRef pInstantaneous As String, ByRef pTecnic As String, ByRef pReflexes As String, ByRef pCharm As String, ByRef pMovingRange As String, ByRef pRound As String, ByRef pMaxRound As String, ByRef pMinRange As String, ByRef pMaxRange As String, ByRef pAriaOfWeapon As String, ByRef pSoundEfect As String)

        Dim idx As Integer
        If (getIndexFromID(pID) < 0) Then
            LastIndex = LastIndex + 1

            subReDimPreserve()

            ReDim Preserve MinRange(LastIndex)
            ReDim Preserve MaxRange(LastIndex)
            ReDim Preserve AriaOfWeapon(LastIndex)
            ReDim Preserve SoundEfect(LastIndex)

            ' The key is trimmed while ID(idx) keeps pID as passed, so later lookups find this row
            ' with or without surrounding spaces.
            ID_Index.Add(Trim(pID), LastIndex)
            idx = LastIndex
        Else
            idx = getIndexFromID(pID)
        End If

        ID(idx) = pID
        Name(idx) = pName
        Position(idx) = pPosition
        Note(idx) = pNote
        Img(idx) = pImg
        Sex(idx) = pSex
        Price(idx) = pPrice
        Amount(idx) = pAmount
        Job(idx) = pJob
        Health(idx) = pHealth
        UnitID(idx) = pUnitID

        LV(idx) = pLV
        Experience(idx) = pExperience
        HP(idx) = pHP
        MaxHP(idx) = pMaxHP
        MP(idx) = pMP
        MaxMP(idx) = pMaxMP
        Powor(idx) = pPowor
        MagicPowor(idx) = pMagicPowor
        Guard(idx) = pGuard
        MagicGuard(idx) = pMagicGuard
        Instantaneous(idx) = pInstantaneous
        Tecnic(idx) = pTecnic
        Reflexes(idx) = pReflexes
        Charm(idx) = pCharm
        MovingRange(idx) = pMovingRange
        Round(idx) = pRound
        MaxRound(idx) = pMaxRound

        MinRange(idx) = pMinRange
        MaxRange(idx) = pMaxRange
        AriaOfWeapon(idx) = pAriaOfWeapon
        SoundEfect(idx) = pSoundEfect

    End Sub

    ''' <summary>
    ''' Adds pAmount to an existing record. When _AddAmount reports -1, the record is copied from
    ''' clsItemConsumableMaster with pAmount as its amount; that new amount is taken as is, without
    ''' the zero floor. If ItemId is "" or missing from that source, AddRecord leaves the table
    ''' unchanged.
    ''' </summary>
    Public Sub AddAmount(ByRef ItemId As String, pAmount As Integer)
        Dim rc As Integer
        rc = _AddAmount(ItemId, pAmount)
        If (rc = -1) Then
            '無ければレコードを追加
            AddRecord(clsItemConsumableMaster, ItemId, pAmount)
        End If
    End Sub

End Class
