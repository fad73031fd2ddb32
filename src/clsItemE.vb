' Keeps a tab-separated table of records in parallel arrays, one slot per row, with ID_Index
' mapping each ID to its row, and syncs that table with a file. The constructor loads the file
' through FileToHash, and HashToFile writes the rows back in the same 39-column order.
' AddOrUpdateRecord fills a whole row from its arguments, while AddRecord and AddAmount copy a row
' from another instance of this class. Whenever the row count changes, LastIndex moves first and
' the base arrays and the eleven arrays declared here are then resized to it.
Option Compare Binary
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
''' <summary>
''' Adds columns 28 to 38 of each record to the columns 0 to 27 that are stored in members inherited
''' from clsBase01.
''' </summary>
Public Class clsItemE
    Inherits clsBase01

    ''' <summary>
    ''' Columns 28 to 34 of each row, one string per row. They are declared with 10000 slots, cut to
    ''' LastIndex + 1 after a load, and grown by one for each appended row.
    ''' </summary>
    Public MinRange(9999) As String
    Public MaxRange(9999) As String
    Public AriaOfWeapon(9999) As String
    Public SoundEfect(9999) As String
    Public IFF(9999) As String
    Public EquipmentPlace(9999) As String
    Public EquipmentBothHands(9999) As String

    ''' <summary>
    ''' Columns 35 to 38, the last four fields of a row. The final field is written without a
    ''' trailing tab.
    ''' </summary>
    Public AttributionMatterAttack(9999) As String
    Public AttributionMatterGuard(9999) As String
    Public AttributionMagicAttack(9999) As String
    Public AttributionMagicGuard(9999) As String

    ''' <summary>
    ''' Path given to the constructor. FileToHash reads from it and the parameterless HashToFile
    ''' writes to it.
    ''' </summary>
    Private FilePath As String
    ''' <summary>
    ''' ID_Index is created before FileToHash because the load adds to it. The file is read during
    ''' construction, so a missing file or a malformed line makes New throw.
    ''' </summary>
    Public Sub New(ByRef sFilePath As String)
        MyBase.New()
        FilePath = sFilePath
        ID_Index = New Hashtable
        FileToHash()
    End Sub
    Public Sub FileToHash()
        Dim TmpCols() As String
        Dim FN As Integer
        Dim InputBuf As String
        Dim TmpID As String
        Dim TmpIndex As Integer

        ' Resets every column to 10000 empty slots before reading. A file longer than 10000 lines
        ' fails with an index error at row 10000.
        subReDim()
        ReDim MinRange(9999)
        ReDim MaxRange(9999)
        ReDim AriaOfWeapon(9999)
        ReDim SoundEfect(9999)
        ReDim IFF(9999)
        ReDim EquipmentPlace(9999)
        ReDim EquipmentBothHands(9999)

        ReDim AttributionMatterAttack(9999)
        ReDim AttributionMatterGuard(9999)
        ReDim AttributionMagicAttack(9999)
        ReDim AttributionMagicGuard(9999)

        ' A value of -1 marks an empty table. If the file has no lines it stays -1, the trim below
        ' is skipped, and the arrays keep their 10000 slots.
        LastIndex = -1

        TmpIndex = 0
        FN = FreeFile()
        FileOpen(FN, FilePath, OpenMode.Input, OpenAccess.Default, OpenShare.Default)
        Try
            Do Until EOF(FN)
                InputBuf = LineInput(FN)
                ' A line needs at least 39 tab-separated fields, or reading TmpCols(38) throws,
                ' and the Finally still closes the file. Any fields after the 39th are ignored.
                TmpCols = Split(InputBuf, vbTab)
                TmpID = TmpCols(0)
                ' The first field is the key and is kept exactly as read. A repeated ID makes
                ' Hashtable.Add throw ArgumentException, which ends the load with the earlier rows
                ' already stored.
                ID_Index.Add(TmpID, TmpIndex)

                ' The raw line is kept alongside the split fields.
                Lines(TmpIndex) = InputBuf
                ID(TmpIndex) = TmpCols(0)
                Name(TmpIndex) = TmpCols(1)
                Position(TmpIndex) = TmpCols(2)
                Note(TmpIndex) = TmpCols(3)
                Img(TmpIndex) = TmpCols(4)
                Sex(TmpIndex) = TmpCols(5)
                Price(TmpIndex) = TmpCols(6)
                Amount(TmpIndex) = TmpCols(7)
                Job(TmpIndex) = TmpCols(8)
                Health(TmpIndex) = TmpCols(9)
                UnitID(TmpIndex) = TmpCols(10)
                LV(TmpIndex) = TmpCols(11)
                Experience(TmpIndex) = TmpCols(12)
                HP(TmpIndex) = TmpCols(13)
                MaxHP(TmpIndex) = TmpCols(14)
                MP(TmpIndex) = TmpCols(15)
                MaxMP(TmpIndex) = TmpCols(16)
                Powor(TmpIndex) = TmpCols(17)
                MagicPowor(TmpIndex) = TmpCols(18)
                Guard(TmpIndex) = TmpCols(19)
                MagicGuard(TmpIndex) = TmpCols(20)
                Instantaneous(TmpIndex) = TmpCols(21)
                Tecnic(TmpIndex) = TmpCols(22)
                Reflexes(TmpIndex) = TmpCols(23)
                Charm(TmpIndex) = TmpCols(24)
                MovingRange(TmpIndex) = TmpCols(25)
                Round(TmpIndex) = TmpCols(26)
                MaxRound(TmpIndex) = TmpCols(27)
                MinRange(TmpIndex) = TmpCols(28)
                MaxRange(TmpIndex) = TmpCols(29)
                AriaOfWeapon(TmpIndex) = TmpCols(30)
                SoundEfect(TmpIndex) = TmpCols(31)
                IFF(TmpIndex) = TmpCols(32)
                EquipmentPlace(TmpIndex) = TmpCols(33)
                EquipmentBothHands(TmpIndex) = TmpCols(34)

                AttributionMatterAttack(TmpIndex) = TmpCols(35)
                AttributionMatterGuard(TmpIndex) = TmpCols(36)
                AttributionMagicAttack(TmpIndex) = TmpCols(37)
                AttributionMagicGuard(TmpIndex) = TmpCols(38)

                ' LastIndex always names the last row filled. After three lines it is 2 and
                ' TmpIndex is 3.
                LastIndex = TmpIndex
                TmpIndex = TmpIndex + 1
            Loop
        Finally
            FileClose(FN)
        End Try

        ' Only runs when at least one row was read.
        If LastIndex >= 0 Then

            subReDimPreserve()

            ' Cuts each array so its upper bound equals the last row, keeping the values. Three
            ' lines give arrays of three elements, 0 to 2.
            ReDim Preserve MinRange(LastIndex)
            ReDim Preserve MaxRange(LastIndex)
            ReDim Preserve AriaOfWeapon(LastIndex)
            ReDim Preserve SoundEfect(LastIndex)
            ReDim Preserve IFF(LastIndex)
            ReDim Preserve EquipmentPlace(LastIndex)
            ReDim Preserve EquipmentBothHands(LastIndex)

            ReDim Preserve AttributionMatterAttack(LastIndex)
            ReDim Preserve AttributionMatterGuard(LastIndex)
            ReDim Preserve AttributionMagicAttack(LastIndex)
            ReDim Preserve AttributionMagicGuard(LastIndex)

        End If
    End Sub

    Public Sub HashToFile()
        ' Saves to the path the table was loaded from.
        _HashToFile(FilePath)
    End Sub
    ''' <summary>
    ''' Saves to another path; FilePath is left unchanged.
    ''' </summary>
    Public Sub HashToFile(ByRef sFilePath As String)
        _HashToFile(sFilePath)
    End Sub
    ''' <summary>
    ''' Output mode replaces the file's contents. Rows 0 to LastIndex are written in the same column
    ''' order FileToHash reads, so a saved file loads back to the same fields. Lines is not used, so
    ''' each line is rebuilt from the current column values.
    ''' </summary>
    Private Sub _HashToFile(ByRef sFP As String)
        Dim FN As Integer
        Dim i As Integer

        FN = FreeFile()
        FileOpen(FN, sFP, OpenMode.Output, OpenAccess.Default, OpenShare.Default)

        For i = 0 To LastIndex
            ' Rows whose ID is blank or only spaces are left out of the file.
            If Trim(ID(i)) = "" Then Continue For
            Dim OutputBuf As String = ""

            OutputBuf = OutputBuf & ID(i) & vbTab
            OutputBuf = OutputBuf & Name(i) & vbTab
            OutputBuf = OutputBuf & Position(i) & vbTab
            OutputBuf = OutputBuf & Note(i) & vbTab
            OutputBuf = OutputBuf & Img(i) & vbTab
            OutputBuf = OutputBuf & Sex(i) & vbTab
            OutputBuf = OutputBuf & Price(i) & vbTab
            OutputBuf = OutputBuf & Amount(i) & vbTab
            OutputBuf = OutputBuf & Job(i) & vbTab
            OutputBuf = OutputBuf & Health(i) & vbTab
            OutputBuf = OutputBuf & UnitID(i) & vbTab
            OutputBuf = OutputBuf & LV(i) & vbTab
            OutputBuf = OutputBuf & Experience(i) & vbTab
            OutputBuf = OutputBuf & HP(i) & vbTab
            OutputBuf = OutputBuf & MaxHP(i) & vbTab
            OutputBuf = OutputBuf & MP(i) & vbTab
            OutputBuf = OutputBuf & MaxMP(i) & vbTab
            OutputBuf = OutputBuf & Powor(i) & vbTab
            OutputBuf = OutputBuf & MagicPowor(i) & vbTab
            OutputBuf = OutputBuf & Guard(i) & vbTab
            OutputBuf = OutputBuf & MagicGuard(i) & vbTab
            OutputBuf = OutputBuf & Instantaneous(i) & vbTab
            OutputBuf = OutputBuf & Tecnic(i) & vbTab
            OutputBuf = OutputBuf & Reflexes(i) & vbTab
            OutputBuf = OutputBuf & Charm(i) & vbTab
            OutputBuf = OutputBuf & MovingRange(i) & vbTab
            OutputBuf = OutputBuf & Round(i) & vbTab
            OutputBuf = OutputBuf & MaxRound(i) & vbTab
            OutputBuf = OutputBuf & MinRange(i) & vbTab
            OutputBuf = OutputBuf & MaxRange(i) & vbTab
            OutputBuf = OutputBuf & AriaOfWeapon(i) & vbTab
            OutputBuf = OutputBuf & SoundEfect(i) & vbTab
            OutputBuf = OutputBuf & IFF(i) & vbTab
            OutputBuf = OutputBuf & EquipmentPlace(i) & vbTab
            OutputBuf = OutputBuf & EquipmentBothHands(i) & vbTab

            OutputBuf = OutputBuf & AttributionMatterAttack(i) & vbTab
            OutputBuf = OutputBuf & AttributionMatterGuard(i) & vbTab
            OutputBuf = OutputBuf & AttributionMagicAttack(i) & vbTab
            OutputBuf = OutputBuf & AttributionMagicGuard(i)

            ' Print adds no line end of its own, so vbCrLf ends each row. With no tab after the
            ' last column, each row has exactly 39 fields.
            OutputBuf = OutputBuf & vbCrLf
            Print(FN, OutputBuf)
        Next i
        FileClose(FN)
    End Sub

    ''' <summary>
    ''' Copies the row for ItemID from cls into a new last row here, with pAmount in place of the
    ''' source amount.
    ''' </summary>
    Public Sub AddRecord(ByRef cls As clsItemE, ByVal ItemID As String, ByVal pAmount As Integer)
        Dim TmpIndex1 As Integer
        Dim TmpIndex2 As Integer

        TmpIndex2 = cls.getIndexFromID(ItemID)
        ' Does nothing if cls has no row with this ID.
        If TmpIndex2 < 0 Then Exit Sub
        TmpIndex1 = getIndexFromID(ItemID)
        ' Also does nothing if this table already has the ID; the existing row is left as is and
        ' pAmount is dropped.
        If TmpIndex1 >= 0 Then Exit Sub

        ' LastIndex moves before the resize so the new row fits. With rows 0 to 2, LastIndex
        ' becomes 3 and each array grows to four elements, keeping the old values.
        LastIndex = LastIndex + 1

        subReDimPreserve()

        ReDim Preserve MinRange(LastIndex)
        ReDim Preserve MaxRange(LastIndex)
        ReDim Preserve AriaOfWeapon(LastIndex)
        ReDim Preserve SoundEfect(LastIndex)
        ReDim Preserve IFF(LastIndex)
        ReDim Preserve EquipmentPlace(LastIndex)
        ReDim Preserve EquipmentBothHands(LastIndex)

        ReDim Preserve AttributionMatterAttack(LastIndex)
        ReDim Preserve AttributionMatterGuard(LastIndex)
        ReDim Preserve AttributionMagicAttack(LastIndex)
        ReDim Preserve AttributionMagicGuard(LastIndex)

        ' The key is the ID as stored in cls. Every column below is copied from the source row
        ' except Amount.
        ID_Index.Add(cls.ID(TmpIndex2), LastIndex)
        ID(LastIndex) = cls.ID(TmpIndex2)
        Name(LastIndex) = cls.Name(TmpIndex2)
        Position(LastIndex) = cls.Position(TmpIndex2)
        Note(LastIndex) = cls.Note(TmpIndex2)
        Img(LastIndex) = cls.Img(TmpIndex2)
        Sex(LastIndex) = cls.Sex(TmpIndex2)
        Price(LastIndex) = cls.Price(TmpIndex2)
        ' Amount takes the caller's value, not the amount in the source row.
        Amount(LastIndex) = pAmount
        Job(LastIndex) = cls.Job(TmpIndex2)
        Health(LastIndex) = cls.Health(TmpIndex2)
        UnitID(LastIndex) = cls.UnitID(TmpIndex2)
        LV(LastIndex) = cls.LV(TmpIndex2)
        Experience(LastIndex) = cls.Experience(TmpIndex2)
        HP(LastIndex) = cls.HP(TmpIndex2)
        MaxHP(LastIndex) = cls.MaxHP(TmpIndex2)
        MP(LastIndex) = cls.MP(TmpIndex2)
        MaxMP(LastIndex) = cls.MaxMP(TmpIndex2)
        Powor(LastIndex) = cls.Powor(TmpIndex2)
        MagicPowor(LastIndex) = cls.MagicPowor(TmpIndex2)
        Guard(LastIndex) = cls.Guard(TmpIndex2)
        MagicGuard(LastIndex) = cls.MagicGuard(TmpIndex2)
        Instantaneous(LastIndex) = cls.Instantaneous(TmpIndex2)
        Tecnic(LastIndex) = cls.Tecnic(TmpIndex2)
        Reflexes(LastIndex) = cls.Reflexes(TmpIndex2)
        Charm(LastIndex) = cls.Charm(TmpIndex2)
        MovingRange(LastIndex) = cls.MovingRange(TmpIndex2)
        Round(LastIndex) = cls.Round(TmpIndex2)
        MaxRound(LastIndex) = cls.MaxRound(TmpIndex2)
        MinRange(LastIndex) = cls.MinRange(TmpIndex2)
        MaxRange(LastIndex) = cls.MaxRange(TmpIndex2)
        AriaOfWeapon(LastIndex) = cls.AriaOfWeapon(TmpIndex2)
        SoundEfect(LastIndex) = cls.SoundEfect(TmpIndex2)
        IFF(LastIndex) = cls.IFF(TmpIndex2)
        EquipmentPlace(LastIndex) = cls.EquipmentPlace(TmpIndex2)
        EquipmentBothHands(LastIndex) = cls.EquipmentBothHands(TmpIndex2)

        AttributionMatterAttack(LastIndex) = cls.AttributionMatterAttack(TmpIndex2)
        AttributionMatterGuard(LastIndex) = cls.AttributionMatterGuard(TmpIndex2)
        AttributionMagicAttack(LastIndex) = cls.AttributionMagicAttack(TmpIndex2)
        AttributionMagicGuard(LastIndex) = cls.AttributionMagicGuard(TmpIndex2)
    End Sub

    ''' <summary>
    ''' Writes all 39 columns of the row for pID, appending a new row when the ID is not yet known.
    ''' The ByRef parameters are only read, never assigned.
    ''' </summary>
    Public Sub AddOrUpdateRecord(
        ByRef pID As String, ByRef pName As String, ByRef pPosition As String, ByRef pNote As String, ByRef pImg As String, ByRef pSex As String,
        ByRef pPrice As String, ByRef pAmount As String, ByRef pJob As String, ByRef pHealth As String, ByRef pUnitID As String, ByRef pLV As String,
        ByRef pExperience As String, ByRef pHP As String, ByRef pMaxHP As String, ByRef pMP As String, ByRef pMaxMP As String, ByRef pPowor As String,
        ByRef pMagicPowor As String, ByRef pGuard As String, ByRef pMagicGuard As String, ByRef pInstantaneous As String, ByRef pTecnic As String,
        ByRef pReflexes As String, ByRef pCharm As String, ByRef pMovingRange As String, ByRef pRound As String, ByRef pMaxRound As String,
        ByRef pMinRange As String, ByRef pMaxRange As String, ByRef pAriaOfWeapon As String, ByRef pSoundEfect As String, ByRef pIFF As String,
        ByRef pEquipmentPlace As String, ByRef pEquipmentBothHands As String,
        ByRef pAttributionMatterAttack As String, ByRef pAttributionMatterGuard As String, ByRef pAttributionMagicAttack As String, ByRef pAttributionMagicGuard As String
    )

        Dim TmpIndex As Integer
        ' No match, so a new last row is appended the same way AddRecord does it.
        If getIndexFromID(pID) < 0 Then
            LastIndex = LastIndex + 1

            subReDimPreserve()

            ReDim Preserve MinRange(LastIndex)
            ReDim Preserve MaxRange(LastIndex)
            ReDim Preserve AriaOfWeapon(LastIndex)
            ReDim Preserve SoundEfect(LastIndex)
            ReDim Preserve IFF(LastIndex)
            ReDim Preserve EquipmentPlace(LastIndex)
            ReDim Preserve EquipmentBothHands(LastIndex)

            ReDim Preserve AttributionMatterAttack(LastIndex)
            ReDim Preserve AttributionMatterGuard(LastIndex)
            ReDim Preserve AttributionMagicAttack(LastIndex)
            ReDim Preserve AttributionMagicGuard(LastIndex)

            ' The key is stored trimmed, while ID(TmpIndex) below stores pID as given.
            ID_Index.Add(Trim(pID), LastIndex)
            TmpIndex = LastIndex
        Else
            ' Existing row, so every column is overwritten, Amount included.
            TmpIndex = getIndexFromID(pID)
        End If
        ID(TmpIndex) = pID
        Name(TmpIndex) = pName
        Position(TmpIndex) = pPosition
        Note(TmpIndex) = pNote
        Img(TmpIndex) = pImg
        Sex(TmpIndex) = pSex
        Price(TmpIndex) = pPrice
        Amount(TmpIndex) = pAmount
        Job(TmpIndex) = pJob
        Health(TmpIndex) = pHealth
        UnitID(TmpIndex) = pUnitID
        LV(TmpIndex) = pLV
        Experience(TmpIndex) = pExperience
        HP(TmpIndex) = pHP
        MaxHP(TmpIndex) = pMaxHP
        MP(TmpIndex) = pMP
        MaxMP(TmpIndex) = pMaxMP
        Powor(TmpIndex) = pPowor
        MagicPowor(TmpIndex) = pMagicPowor
        Guard(TmpIndex) = pGuard
        MagicGuard(TmpIndex) = pMagicGuard
        Instantaneous(TmpIndex) = pInstantaneous
        Tecnic(TmpIndex) = pTecnic
        Reflexes(TmpIndex) = pReflexes
        Charm(TmpIndex) = pCharm
        MovingRange(TmpIndex) = pMovingRange
        Round(TmpIndex) = pRound
        MaxRound(TmpIndex) = pMaxRound
        MinRange(TmpIndex) = pMinRange
        MaxRange(TmpIndex) = pMaxRange
        AriaOfWeapon(TmpIndex) = pAriaOfWeapon
        SoundEfect(TmpIndex) = pSoundEfect
        IFF(TmpIndex) = pIFF
        EquipmentPlace(TmpIndex) = pEquipmentPlace
        EquipmentBothHands(TmpIndex) = pEquipmentBothHands

        AttributionMatterAttack(TmpIndex) = pAttributionMatterAttack
        AttributionMatterGuard(TmpIndex) = pAttributionMatterGuard
        AttributionMagicAttack(TmpIndex) = pAttributionMagicAttack
        AttributionMagicGuard(TmpIndex) = pAttributionMagicGuard
    End Sub
    ''' <summary>
    ''' When _AddAmount returns -1, the item is copied in from clsItemEquipmentMaster with pAmount
    ''' as its amount. AddRecord does nothing if that instance has no row with this ID.
    ''' </summary>
    Public Sub AddAmount(ByRef ItemId As String, ByVal pAmount As Integer)
        If _AddAmount(ItemId, pAmount) = -1 Then
            AddRecord(clsItemEquipmentMaster, ItemId, pAmount)
        End If
    End Sub

End Class
