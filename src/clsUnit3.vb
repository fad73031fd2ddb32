''' <summary>
''' Keeps a table of unit records in parallel arrays, one slot per unit, and adds equipment,
''' level-up, sortie and summed-status columns to the columns inherited from clsBase01. FileToHash
''' reads a tab-separated file of 48 columns into the arrays and into ID_Index. HashToFile writes
''' the same columns back in the same order. AddRecord copies a row from clsUnitMaster, and
''' AddOrUpdateRecord writes a row from its arguments; both first grow every array by one with ReDim
''' Preserve, so all columns stay LastIndex + 1 long. After any row or equipment change, SumStatus1
''' rebuilds the Sum_ columns from the row's own stats plus the stats of each item found in
''' clsItemEquippedPlayres.
''' </summary>
Public Class clsUnit3
    Inherits clsBase01

	''' <summary>
	''' Each array below uses the same row number as the inherited columns. The 9999 bound gives
	''' 10000 slots; FileToHash resets them before loading and trims them to LastIndex afterwards.
	''' </summary>
	Public TwoHanded(9999) As String        'Two-handed sword
	Public UnitType(9999) As String        '班
	Public ImgPiece(9999) As String        '駒画像
	Public Anime(9999) As String            'アニメ
    Public EquipmentRight(9999) As String '装備・右手
    Public EquipmentLeft(9999) As String '装備・左手
    Public EquipmentHead(9999) As String '装備・頭
    Public EquipmentBody(9999) As String '装備・体
    Public EquipmentFoot(9999) As String '装備・足
    Public EquipmentAccessories(9999) As String '装備・アクセサリー
    ''' <summary>
    ''' The level-up columns are only loaded, copied and saved here; no method in this class reads
    ''' them for a calculation.
    ''' </summary>
    Public LVUPHP(9999) As String     'LVUP時のHP増減
    Public LVUMP(9999) As String      'LVUP時のMP増減
    Public LVUPPowor(9999) As String  'LVUP時の破壊力増減 
    Public LVUPGuard(9999) As String  'LVUP時の防御力増減
    Public LVUPMagicGuard(9999) As String   'LVUP時の魔術防御力増減
    Public LVUPInstantaneous(9999) As String    'LVUP時の瞬発力増減
    Public LVUPTecnic(9999) As String       'LVUP時の技術増減
    Public LVUPReflexes(9999) As String     'LVUP時の反応速度増減
    Public LVUPCharm(9999) As String        'LVUP時の魅力増減
    ''' <summary>
    ''' CountSallyUnit counts a row only when this value is 1.
    ''' </summary>
    Public Sally(9999) As String        '出撃個体のリスト

    ''' <summary>
    ''' The Sum_ columns are derived and are never read from or written to the file. SumStatus1
    ''' fills each with the row's own stat plus the matching stat of every equipped item, so they
    ''' must be rebuilt whenever a stat or equipment column changes.
    ''' </summary>
    Public Sum_HP(9999) As String 'ステータス（生データの集計）・HP 
    Public Sum_MaxHP(9999) As String 'ステータス（生データの集計）・MaxHP
    Public Sum_MP(9999) As String 'ステータス（生データの集計）・MP
    Public Sum_MaxMP(9999) As String 'ステータス（生データの集計）・MaxMP
    Public Sum_Powor(9999) As String 'ステータス（生データの集計）・破壊力
    Public Sum_MagicPowor(9999) As String 'ステータス（生データの集計）・魔力
    Public Sum_Guard(9999) As String 'ステータス（生データの集計）・防御力 
    Public Sum_MagicGuard(9999) As String 'ステータス（生データの集計）・魔術防御力
    Public Sum_Instantaneous(9999) As String 'ステータス（生データの集計）・瞬発力 
    Public Sum_Tecnic(9999) As String 'ステータス（生データの集計）・技術 
    Public Sum_Reflexes(9999) As String 'ステータス（生データの集計）・反応速度
    Public Sum_Charm(9999) As String 'ステータス（生データの集計）・魅力 
    Public Sum_MovingRange(9999) As String 'ステータス（生データの集計）・移動距離
    Public Sum_Round(9999) As String 'ステータス（生データの集計）・ラウンド
    Public Sum_MaxRound(9999) As String 'ステータス（生データの集計）・MaxRound

    ''' <summary>
    ''' Set once by the constructor; FileToHash reads from this path and the parameterless
    ''' HashToFile writes back to it.
    ''' </summary>
    Dim FilePath As String										'配置ファイルパス
	''' <summary>
	''' ID_Index must exist before FileToHash runs, because loading adds each row's ID to it; any
	''' error raised while reading the file leaves the constructor.
	''' </summary>
	Sub New(ByRef sFilePath As String)
		FilePath = sFilePath
		ID_Index = New Hashtable
		FileToHash()
    End Sub
	''' <summary>
	''' Rebuilds every column from the file. ReDim without Preserve discards earlier contents and
	''' gives this class's arrays 10000 empty slots, so a file with more lines than that fails with
	''' an index error during the read.
	''' </summary>
	Sub FileToHash()					'ファイル→ハッシュ		1行ずつ読込み
        Call subReDim()
        ReDim TwoHanded(9999)
        ReDim UnitType(9999)
        ReDim ImgPiece(9999)
        ReDim Anime(9999)
        ReDim EquipmentRight(9999)
        ReDim EquipmentLeft(9999)
        ReDim EquipmentHead(9999)
        ReDim EquipmentBody(9999)
        ReDim EquipmentFoot(9999)
        ReDim EquipmentAccessories(9999)
        ReDim LVUPHP(9999)
        ReDim LVUMP(9999)
        ReDim LVUPPowor(9999)
        ReDim LVUPGuard(9999)
        ReDim LVUPMagicGuard(9999)
        ReDim LVUPInstantaneous(9999)
        ReDim LVUPTecnic(9999)
        ReDim LVUPReflexes(9999)
        ReDim LVUPCharm(9999)
        ReDim Sally(9999)
        ReDim Sum_HP(9999)
        ReDim Sum_MaxHP(9999)
        ReDim Sum_MP(9999)
        ReDim Sum_MaxMP(9999)
        ReDim Sum_Powor(9999)
        ReDim Sum_MagicPowor(9999)
        ReDim Sum_Guard(9999)
        ReDim Sum_MagicGuard(9999)
        ReDim Sum_Instantaneous(9999)
        ReDim Sum_Tecnic(9999)
        ReDim Sum_Reflexes(9999)
        ReDim Sum_Charm(9999)
        ReDim Sum_MovingRange(9999)
        ReDim Sum_Round(9999)
        ReDim Sum_MaxRound(9999)
        ' -1 marks an empty table. If the file has no lines it stays -1, the trim step below is
        ' skipped and the arrays keep their 10000 slots.
        LastIndex = -1
        Dim Inx As Integer = 0
        ' FreeFile returns an unused file number, so this handle does not clash with other files
        ' already open.
        Dim Pc As Integer = FreeFile()
        Dim a() As String
        Dim ID2 As String
        Dim Input1Line As String

        FileOpen(Pc, FilePath, OpenMode.Input)
        Try
            Do Until EOF(Pc)
                Input1Line = LineInput(Pc)
                ' Each line needs at least 48 tab-separated fields, indices 0 to 47. A shorter
                ' line throws when a missing index is read, and the Finally block still closes the
                ' file.
                a = Split(Input1Line, vbTab)
                ID2 = a(0)
                ' Hashtable.Add throws on a key it already holds, so two lines with the same first
                ' field stop the load; the stored value is the row number used for every column
                ' below.
                ID_Index.Add(ID2, Inx)
                ' The raw line is kept next to its split fields.
                Lines(Inx) = Input1Line
                ID(Inx) = a(0)
                Name(Inx) = a(1)
                Position(Inx) = a(2)
                Note(Inx) = a(3)
                Img(Inx) = a(4)
                Sex(Inx) = a(5)
                Price(Inx) = a(6)
                Amount(Inx) = a(7)
                Job(Inx) = a(8)
                Health(Inx) = a(9)

                ' Fields 13 to 27 are the base stats that SumStatus1 later reads into the Sum_
                ' columns.
                UnitID(Inx) = a(10)
                LV(Inx) = a(11)
                Experience(Inx) = a(12)
                HP(Inx) = a(13)
                MaxHP(Inx) = a(14)
                MP(Inx) = a(15)
                MaxMP(Inx) = a(16)
                Powor(Inx) = a(17)
                MagicPowor(Inx) = a(18)
                Guard(Inx) = a(19)
                MagicGuard(Inx) = a(20)
                Instantaneous(Inx) = a(21)
                Tecnic(Inx) = a(22)
                Reflexes(Inx) = a(23)
                Charm(Inx) = a(24)
                MovingRange(Inx) = a(25)
                Round(Inx) = a(26)
                MaxRound(Inx) = a(27)
                TwoHanded(Inx) = a(28)
                UnitType(Inx) = a(29)
                ImgPiece(Inx) = a(30)
                Anime(Inx) = a(31)
                ' Fields 32 to 37 hold item IDs that are looked up in clsItemEquippedPlayres when
                ' sums are computed; a blank field means an empty slot.
                EquipmentRight(Inx) = a(32)
                EquipmentLeft(Inx) = a(33)
                EquipmentHead(Inx) = a(34)
                EquipmentBody(Inx) = a(35)
                EquipmentFoot(Inx) = a(36)
                EquipmentAccessories(Inx) = a(37)

                LVUPHP(Inx) = a(38)
                LVUMP(Inx) = a(39)
                LVUPPowor(Inx) = a(40)
                LVUPGuard(Inx) = a(41)
                LVUPMagicGuard(Inx) = a(42)
                LVUPInstantaneous(Inx) = a(43)
                LVUPTecnic(Inx) = a(44)
                LVUPReflexes(Inx) = a(45)
                LVUPCharm(Inx) = a(46)
                Sally(Inx) = a(47) '出撃個体のリスト 
                ' Sums are computed as each row is read, so clsItemEquippedPlayres must already be
                ' set when any row names equipment.
                Call SumStatus1(Inx)

                ' LastIndex advances only after a row is fully stored, so after a failing line it
                ' still points at the last complete row.
                LastIndex = Inx
                Inx = Inx + 1
            Loop
        Finally
            ' Runs even when a line fails to parse, so the file number is released before the
            ' exception leaves.
            FileClose(Pc)
        End Try
        ' Shrinks every column to exactly LastIndex + 1 entries and keeps the loaded values. For
        ' example, a 3-line file leaves LastIndex at 2 and arrays of length 3; AddRecord and
        ' AddOrUpdateRecord later grow that length by one.
        If LastIndex >= 0 Then
            Call subReDimPreserve()
            ReDim Preserve TwoHanded(LastIndex) 'Two-handed sword
            ReDim Preserve UnitType(LastIndex) '班
            ReDim Preserve ImgPiece(LastIndex) '駒画像
            ReDim Preserve Anime(LastIndex) 'アニメ
            ReDim Preserve EquipmentRight(LastIndex) '装備・右手
            ReDim Preserve EquipmentLeft(LastIndex) '装備・左手
            ReDim Preserve EquipmentHead(LastIndex) '装備・頭
            ReDim Preserve EquipmentBody(LastIndex) '装備・体
            ReDim Preserve EquipmentFoot(LastIndex) '装備・足
            ReDim Preserve EquipmentAccessories(LastIndex) '装備・アクセサリー

            ReDim Preserve LVUPHP(LastIndex) 'LVUP時のHP増減
            ReDim Preserve LVUMP(LastIndex) 'LVUP時のMP増減
            ReDim Preserve LVUPPowor(LastIndex) 'LVUP時の破壊力増減 
            ReDim Preserve LVUPGuard(LastIndex) 'LVUP時の防御力増減
            ReDim Preserve LVUPMagicGuard(LastIndex) 'LVUP時の魔術防御力増減
            ReDim Preserve LVUPInstantaneous(LastIndex) 'LVUP時の瞬発力増減
            ReDim Preserve LVUPTecnic(LastIndex) 'LVUP時の技術増減
            ReDim Preserve LVUPReflexes(LastIndex) 'LVUP時の反応速度増減
            ReDim Preserve LVUPCharm(LastIndex) 'LVUP時の魅力増減
            ReDim Preserve Sally(LastIndex) '出撃個体のリスト 

            ReDim Preserve Sum_HP(LastIndex) ' ステータス（生データの集計）・HP 
            ReDim Preserve Sum_MaxHP(LastIndex) ' ステータス（生データの集計）・MaxHP
            ReDim Preserve Sum_MP(LastIndex) ' ステータス（生データの集計）・MP
            ReDim Preserve Sum_MaxMP(LastIndex) ' ステータス（生データの集計）・MaxMP
            ReDim Preserve Sum_Powor(LastIndex) ' ステータス（生データの集計）・破壊力
            ReDim Preserve Sum_MagicPowor(LastIndex) ' ステータス（生データの集計）・魔力
            ReDim Preserve Sum_Guard(LastIndex) ' ステータス（生データの集計）・防御力 
            ReDim Preserve Sum_MagicGuard(LastIndex) ' ステータス（生データの集計）・魔術防御力
            ReDim Preserve Sum_Instantaneous(LastIndex) ' ステータス（生データの集計）・瞬発力 
            ReDim Preserve Sum_Tecnic(LastIndex) ' ステータス（生データの集計）・技術 
            ReDim Preserve Sum_Reflexes(LastIndex) ' ステータス（生データの集計）・反応速度
            ReDim Preserve Sum_Charm(LastIndex) ' ステータス（生データの集計）・魅力 
            ReDim Preserve Sum_MovingRange(LastIndex) ' ステータス（生データの集計）・移動距離
            ReDim Preserve Sum_Round(LastIndex) ' ステータス（生データの集計）・ラウンド
            ReDim Preserve Sum_MaxRound(LastIndex) ' ステータス（生データの集計）・MaxRound
        End If

    End Sub
	''' <summary>
	''' Overwrites the file the table was loaded from.
	''' </summary>
	Public Sub HashToFile()				'ハッシュ→ファイル		ファイルを新しく作成
        _HashToFile(FilePath)
    End Sub

    ''' <summary>
    ''' Writes to another path and leaves FilePath unchanged, so later saves without an argument
    ''' still go to the original file.
    ''' </summary>
    Public Sub HashToFile(ByRef sFilePath As String)
        _HashToFile(sFilePath)
    End Sub

    ''' <summary>
    ''' OpenMode.Output creates the file or empties an existing one. Each row is written as one line
    ''' whose 48 fields follow the order FileToHash reads, so the two field lists must be changed
    ''' together.
    ''' </summary>
    Private Sub _HashToFile(ByRef sFP As String)
        Dim Pc As Integer = FreeFile()
        FileOpen(Pc, sFP, OpenMode.Output)
        Dim f As String
        For i As Integer = 0 To LastIndex
            ' A row whose ID is blank or only spaces is left out of the file, so clearing a row's
            ' ID drops it on the next save while its slot stays in memory.
            If Trim(ID(i)) <> "" Then
                f = ""
                f = f & ID(i) & vbTab
                f = f & Name(i) & vbTab
                f = f & Position(i) & vbTab
                f = f & Note(i) & vbTab
                f = f & Img(i) & vbTab
                f = f & Sex(i) & vbTab
                f = f & Price(i) & vbTab
                f = f & Amount(i) & vbTab
                f = f & Job(i) & vbTab
                f = f & Health(i) & vbTab

                f = f & UnitID(i) & vbTab
                f = f & LV(i) & vbTab
                f = f & Experience(i) & vbTab
                f = f & HP(i) & vbTab
                f = f & MaxHP(i) & vbTab
                f = f & MP(i) & vbTab
                f = f & MaxMP(i) & vbTab
                f = f & Powor(i) & vbTab
                f = f & MagicPowor(i) & vbTab
                f = f & Guard(i) & vbTab
                f = f & MagicGuard(i) & vbTab
                f = f & Instantaneous(i) & vbTab
                f = f & Tecnic(i) & vbTab
                f = f & Reflexes(i) & vbTab
                f = f & Charm(i) & vbTab
                f = f & MovingRange(i) & vbTab
                f = f & Round(i) & vbTab
                f = f & MaxRound(i) & vbTab
                f = f & TwoHanded(i) & vbTab
                f = f & UnitType(i) & vbTab
                f = f & ImgPiece(i) & vbTab
                f = f & Anime(i) & vbTab
                f = f & EquipmentRight(i) & vbTab
                f = f & EquipmentLeft(i) & vbTab
                f = f & EquipmentHead(i) & vbTab
                f = f & EquipmentBody(i) & vbTab
                f = f & EquipmentFoot(i) & vbTab
                f = f & EquipmentAccessories(i) & vbTab

                f = f & LVUPHP(i) & vbTab
                f = f & LVUMP(i) & vbTab
                f = f & LVUPPowor(i) & vbTab
                f = f & LVUPGuard(i) & vbTab
                f = f & LVUPMagicGuard(i) & vbTab
                f = f & LVUPInstantaneous(i) & vbTab
                f = f & LVUPTecnic(i) & vbTab
                f = f & LVUPReflexes(i) & vbTab
                f = f & LVUPCharm(i) & vbTab
                ' The last field gets no trailing tab, so a saved line splits back into exactly 48
                ' fields.
                f = f & Sally(i) '出撃個体のリスト 
                f = f & vbCrLf
                Print(Pc, f)
            End If
        Next
        FileClose(Pc)
    End Sub
    ''' <summary>
    ''' Counts rows whose Sally value is 1. For Sally values "1", "", "0", "1" the result is 2.
    ''' </summary>
    Public Function CountSallyUnit()
        Dim C As Integer = 0
        Dim i As Integer
        For i = 0 To LastIndex
            ' The blank check comes first and AndAlso short-circuits, so an empty entry is never
            ' compared with the number.
            If Trim(Sally(i)) <> "" AndAlso Sally(i) = 1 Then C = C + 1
        Next
        CountSallyUnit = C
    End Function
    ''' <summary>
    ''' Add1NewLine
    ''' </summary>
    Public Sub AddRecord(ByVal pUnitID As String)
        ' The unit must exist in clsUnitMaster; an ID not found there (index below 0) makes the
        ' call do nothing.
        Dim pIndex As Integer = clsUnitMaster.getIndexFromID(pUnitID)
        If pIndex < 0 Then Exit Sub
        ' An ID already in this table is not added again, so repeated calls leave one row and keep
        ' its current values.
        If getIndexFromID(pUnitID) >= 0 Then Exit Sub
        ' Every column is grown to the new LastIndex before any value is written at that index; if
        ' one ReDim were skipped, the matching assignment below would go out of range.
        LastIndex = LastIndex + 1      '配列の広さを１つ広くする
        Call subReDimPreserve()        '配列の拡張
        ReDim Preserve TwoHanded(LastIndex) 'Two-handed sword
        ReDim Preserve UnitType(LastIndex) '班
        ReDim Preserve ImgPiece(LastIndex) '駒画像
        ReDim Preserve Anime(LastIndex) 'アニメ
        ReDim Preserve EquipmentRight(LastIndex) '装備・右手
        ReDim Preserve EquipmentLeft(LastIndex) '装備・左手
        ReDim Preserve EquipmentHead(LastIndex) '装備・頭
        ReDim Preserve EquipmentBody(LastIndex) '装備・体
        ReDim Preserve EquipmentFoot(LastIndex) '装備・足
        ReDim Preserve EquipmentAccessories(LastIndex) '装備・アクセサリー
        ReDim Preserve LVUPHP(LastIndex) 'LVUP時のHP増減
        ReDim Preserve LVUMP(LastIndex) 'LVUP時のMP増減
        ReDim Preserve LVUPPowor(LastIndex) 'LVUP時の破壊力増減 
        ReDim Preserve LVUPGuard(LastIndex) 'LVUP時の防御力増減
        ReDim Preserve LVUPMagicGuard(LastIndex) 'LVUP時の魔術防御力増減
        ReDim Preserve LVUPInstantaneous(LastIndex) 'LVUP時の瞬発力増減
        ReDim Preserve LVUPTecnic(LastIndex) 'LVUP時の技術増減
        ReDim Preserve LVUPReflexes(LastIndex) 'LVUP時の反応速度増減
        ReDim Preserve LVUPCharm(LastIndex) 'LVUP時の魅力増減
        ReDim Preserve Sally(LastIndex) '出撃個体のリスト 
        ReDim Preserve Sum_HP(LastIndex) ' ステータス（生データの集計）・HP 
        ReDim Preserve Sum_MaxHP(LastIndex) ' ステータス（生データの集計）・MaxHP
        ReDim Preserve Sum_MP(LastIndex) ' ステータス（生データの集計）・MP
        ReDim Preserve Sum_MaxMP(LastIndex) ' ステータス（生データの集計）・MaxMP
        ReDim Preserve Sum_Powor(LastIndex) ' ステータス（生データの集計）・破壊力
        ReDim Preserve Sum_MagicPowor(LastIndex) ' ステータス（生データの集計）・魔力
        ReDim Preserve Sum_Guard(LastIndex) ' ステータス（生データの集計）・防御力 
        ReDim Preserve Sum_MagicGuard(LastIndex) ' ステータス（生データの集計）・魔術防御力
        ReDim Preserve Sum_Instantaneous(LastIndex) ' ステータス（生データの集計）・瞬発力 
        ReDim Preserve Sum_Tecnic(LastIndex) ' ステータス（生データの集計）・技術 
        ReDim Preserve Sum_Reflexes(LastIndex) ' ステータス（生データの集計）・反応速度
        ReDim Preserve Sum_Charm(LastIndex) ' ステータス（生データの集計）・魅力 
        ReDim Preserve Sum_MovingRange(LastIndex) ' ステータス（生データの集計）・移動距離
        ReDim Preserve Sum_Round(LastIndex) ' ステータス（生データの集計）・ラウンド
        ReDim Preserve Sum_MaxRound(LastIndex) ' ステータス（生データの集計）・MaxRound
        With clsUnitMaster
            ' The key is the master row's ID as stored there, without Trim, while
            ' AddOrUpdateRecord trims its key.
            ID_Index.Add(.ID(pIndex), LastIndex)
            ID(LastIndex) = .ID(pIndex)
            Name(LastIndex) = .Name(pIndex)
            Position(LastIndex) = .Position(pIndex)
            Note(LastIndex) = .Note(pIndex)
            Img(LastIndex) = .Img(pIndex)
            Sex(LastIndex) = .Sex(pIndex)
            Price(LastIndex) = .Price(pIndex)
            Amount(LastIndex) = .Amount(pIndex)
            Job(LastIndex) = .Job(pIndex)
            Health(LastIndex) = .Health(pIndex)

            UnitID(LastIndex) = .UnitID(pIndex)
            LV(LastIndex) = .LV(pIndex)
            Experience(LastIndex) = .Experience(pIndex)
            HP(LastIndex) = .HP(pIndex)
            MaxHP(LastIndex) = .MaxHP(pIndex)
            MP(LastIndex) = .MP(pIndex)
            MaxMP(LastIndex) = .MaxMP(pIndex)
            Powor(LastIndex) = .Powor(pIndex)
            MagicPowor(LastIndex) = .MagicPowor(pIndex)
            Guard(LastIndex) = .Guard(pIndex)
            MagicGuard(LastIndex) = .MagicGuard(pIndex)
            Instantaneous(LastIndex) = .Instantaneous(pIndex)
            Tecnic(LastIndex) = .Tecnic(pIndex)
            Reflexes(LastIndex) = .Reflexes(pIndex)
            Charm(LastIndex) = .Charm(pIndex)
            MovingRange(LastIndex) = .MovingRange(pIndex)
            Round(LastIndex) = .Round(pIndex)
            MaxRound(LastIndex) = .MaxRound(pIndex)
            TwoHanded(LastIndex) = .TwoHanded(pIndex)
            UnitType(LastIndex) = .UnitType(pIndex)
            ImgPiece(LastIndex) = .ImgPiece(pIndex)
            Anime(LastIndex) = .Anime(pIndex)
            EquipmentRight(LastIndex) = .EquipmentRight(pIndex)
            EquipmentLeft(LastIndex) = .EquipmentLeft(pIndex)
            EquipmentHead(LastIndex) = .EquipmentHead(pIndex)
            EquipmentBody(LastIndex) = .EquipmentBody(pIndex)
            EquipmentFoot(LastIndex) = .EquipmentFoot(pIndex)
            EquipmentAccessories(LastIndex) = .EquipmentAccessories(pIndex)
            LVUPHP(LastIndex) = .LVUPHP(pIndex)
            LVUMP(LastIndex) = .LVUMP(pIndex)
            LVUPPowor(LastIndex) = .LVUPPowor(pIndex)
            LVUPGuard(LastIndex) = .LVUPGuard(pIndex)
            LVUPMagicGuard(LastIndex) = .LVUPMagicGuard(pIndex)
            LVUPInstantaneous(LastIndex) = .LVUPInstantaneous(pIndex)
            LVUPTecnic(LastIndex) = .LVUPTecnic(pIndex)
            LVUPReflexes(LastIndex) = .LVUPReflexes(pIndex)
            LVUPCharm(LastIndex) = .LVUPCharm(pIndex)
            Sally(LastIndex) = .Sally(pIndex)
            ' Sums use the copied values, so equipment listed in the master row counts at once.
            Call SumStatus1(LastIndex)
        End With
    End Sub
    ''' <summary>
    ''' Add1NewLine
    ''' </summary>
    Public Sub AddOrUpdateRecord(
             ByRef pID As String _
            , ByRef pName As String _
            , ByRef pPosition As String _
            , ByRef pNote As String _
            , ByRef pImg As String _
            , ByRef pSex As String _
            , ByRef pPrice As String _
            , ByRef pAmount As String _
            , ByRef pJob As String _
            , ByRef pHealth As String _
            , ByRef pUnitID As String _
            , ByRef pLV As String _
            , ByRef pExperience As String _
            , ByRef pHP As String _
            , ByRef pMaxHP As String _
            , ByRef pMP As String _
            , ByRef pMaxMP As String _
            , ByRef pPowor As String _
            , ByRef pMagicPowor As String _
            , ByRef pGuard As String _
            , ByRef pMagicGuard As String _
            , ByRef pInstantaneous As String _
            , ByRef pTecnic As String _
            , ByRef pReflexes As String _
            , ByRef pCharm As String _
            , ByRef pMovingRange As String _
            , ByRef pRound As String _
            , ByRef pMaxRound As String _
            , ByRef pTwoHanded As String _
            , ByRef pUnitType As String _
            , ByRef pImgPiece As String _
            , ByRef pAnime As String _
            , ByRef pEquipmentRight As String _
            , ByRef pEquipmentLeft As String _
            , ByRef pEquipmentHead As String _
            , ByRef pEquipmentBody As String _
            , ByRef pEquipmentFoot As String _
            , ByRef pEquipmentAccessories As String _
            , ByRef pLVUPHP As String _
            , ByRef pLVUMP As String _
            , ByRef pLVUPPowor As String _
            , ByRef pLVUPGuard As String _
            , ByRef pLVUPMagicGuard As String _
            , ByRef pLVUPInstantaneous As String _
            , ByRef pLVUPTecnic As String _
            , ByRef pLVUPReflexes As String _
            , ByRef pLVUPCharm As String _
            , ByRef pSally As String _
    )

        Dim I As Integer
        If getIndexFromID(pID) < 0 Then
            LastIndex = LastIndex + 1      '配列の広さを１つ広くする

            Call subReDimPreserve()        '配列の拡張
            ReDim Preserve TwoHanded(LastIndex) 'Two-handed sword
            ReDim Preserve UnitType(LastIndex) '班
            ReDim Preserve ImgPiece(LastIndex) '駒画像
            ReDim Preserve Anime(LastIndex) 'アニメ
            ReDim Preserve EquipmentRight(LastIndex) '装備・右手
            ReDim Preserve EquipmentLeft(LastIndex) '装備・左手
            ReDim Preserve EquipmentHead(LastIndex) '装備・頭
            ReDim Preserve EquipmentBody(LastIndex) '装備・体
            ReDim Preserve EquipmentFoot(LastIndex) '装備・足
            ReDim Preserve EquipmentAccessories(LastIndex) '装備・アクセサリー
            ReDim Preserve LVUPHP(LastIndex) 'LVUP時のHP増減
            ReDim Preserve LVUMP(LastIndex) 'LVUP時のMP増減
            ReDim Preserve LVUPPowor(LastIndex) 'LVUP時の破壊力増減 
            ReDim Preserve LVUPGuard(LastIndex) 'LVUP時の防御力増減
            ReDim Preserve LVUPMagicGuard(LastIndex) 'LVUP時の魔術防御力増減
            ReDim Preserve LVUPInstantaneous(LastIndex) 'LVUP時の瞬発力増減
            ReDim Preserve LVUPTecnic(LastIndex) 'LVUP時の技術増減
            ReDim Preserve LVUPReflexes(LastIndex) 'LVUP時の反応速度増減
            ReDim Preserve LVUPCharm(LastIndex) 'LVUP時の魅力増減
            ReDim Preserve Sally(LastIndex) '出撃個体のリスト 

            ReDim Preserve Sum_HP(LastIndex) ' ステータス（生データの集計）・HP 
            ReDim Preserve Sum_MaxHP(LastIndex) ' ステータス（生データの集計）・MaxHP
            ReDim Preserve Sum_MP(LastIndex) ' ステータス（生データの集計）・MP
            ReDim Preserve Sum_MaxMP(LastIndex) ' ステータス（生データの集計）・MaxMP
            ReDim Preserve Sum_Powor(LastIndex) ' ステータス（生データの集計）・破壊力
            ReDim Preserve Sum_MagicPowor(LastIndex) ' ステータス（生データの集計）・魔力
            ReDim Preserve Sum_Guard(LastIndex) ' ステータス（生データの集計）・防御力 
            ReDim Preserve Sum_MagicGuard(LastIndex) ' ステータス（生データの集計）・魔術防御力
            ReDim Preserve Sum_Instantaneous(LastIndex) ' ステータス（生データの集計）・瞬発力 
            ReDim Preserve Sum_Tecnic(LastIndex) ' ステータス（生データの集計）・技術 
            ReDim Preserve Sum_Reflexes(LastIndex) ' ステータス（生データの集計）・反応速度
            ReDim Preserve Sum_Charm(LastIndex) ' ステータス（生データの集計）・魅力 
            ReDim Preserve Sum_MovingRange(LastIndex) ' ステータス（生データの集計）・移動距離
            ReDim Preserve Sum_Round(LastIndex) ' ステータス（生データの集計）・ラウンド
            ReDim Preserve Sum_MaxRound(LastIndex) ' ステータス（生データの集計）・MaxRound

            ' The hash key is the trimmed ID, while ID(I) below stores pID exactly as passed.
            ID_Index.Add(Trim(pID), LastIndex)
            I = LastIndex
        Else
            ' An existing row keeps its position. All 48 columns are overwritten below, so a
            ' caller changing one field must pass the current values of the others.
            I = getIndexFromID(pID)
        End If
        ID(I) = pID
        Name(I) = pName
        Position(I) = pPosition
        Note(I) = pNote
        Img(I) = pImg
        Sex(I) = pSex
        Price(I) = pPrice
        Amount(I) = pAmount
        Job(I) = pJob
        Health(I) = pHealth

        UnitID(I) = pUnitID
        LV(I) = pLV
        Experience(I) = pExperience
        HP(I) = pHP
        MaxHP(I) = pMaxHP
        MP(I) = pMP
        MaxMP(I) = pMaxMP
        Powor(I) = pPowor
        MagicPowor(I) = pMagicPowor
        Guard(I) = pGuard
        MagicGuard(I) = pMagicGuard
        Instantaneous(I) = pInstantaneous
        Tecnic(I) = pTecnic
        Reflexes(I) = pReflexes
        Charm(I) = pCharm
        MovingRange(I) = pMovingRange
        Round(I) = pRound
        MaxRound(I) = pMaxRound
        TwoHanded(I) = pTwoHanded
        UnitType(I) = pUnitType
        ImgPiece(I) = pImgPiece
        Anime(I) = pAnime
        EquipmentRight(I) = pEquipmentRight
        EquipmentLeft(I) = pEquipmentLeft
        EquipmentHead(I) = pEquipmentHead
        EquipmentBody(I) = pEquipmentBody
        EquipmentFoot(I) = pEquipmentFoot
        EquipmentAccessories(I) = pEquipmentAccessories
        LVUPHP(I) = pLVUPHP
        LVUMP(I) = pLVUMP
        LVUPPowor(I) = pLVUPPowor
        LVUPGuard(I) = pLVUPGuard
        LVUPMagicGuard(I) = pLVUPMagicGuard
        LVUPInstantaneous(I) = pLVUPInstantaneous
        LVUPTecnic(I) = pLVUPTecnic
        LVUPReflexes(I) = pLVUPReflexes
        LVUPCharm(I) = pLVUPCharm
        Sally(I) = pSally
        ' Recomputes the Sum_ columns so they match the values just written.
        Call SumStatus1(I)
    End Sub

    ''' <summary>
    ''' Order matters here. Every Sum_ value is first reset to the row's own stat, then each of the
    ''' six equipment slots adds its bonus, so calling this again recomputes the sums instead of
    ''' adding bonuses twice.
    ''' </summary>
    Public Sub SumStatus1(inx As Integer)

        ' Example: HP "30" with a right-hand item of HP "5" and the other slots blank gives a
        ' Sum_HP of 35, given that toNum turns those strings into 30 and 5.
        Sum_HP(inx) = Lib_mod.toNum(HP(inx))
        Sum_MaxHP(inx) = Lib_mod.toNum(MaxHP(inx))
        Sum_MP(inx) = Lib_mod.toNum(MP(inx))
        Sum_MaxMP(inx) = Lib_mod.toNum(MaxMP(inx))
        Sum_Powor(inx) = Lib_mod.toNum(Powor(inx))
        Sum_MagicPowor(inx) = Lib_mod.toNum(MagicPowor(inx))
        Sum_Guard(inx) = Lib_mod.toNum(Guard(inx))
        Sum_MagicGuard(inx) = Lib_mod.toNum(MagicGuard(inx))
        Sum_Instantaneous(inx) = Lib_mod.toNum(Instantaneous(inx))
        Sum_Tecnic(inx) = Lib_mod.toNum(Tecnic(inx))
        Sum_Reflexes(inx) = Lib_mod.toNum(Reflexes(inx))
        Sum_Charm(inx) = Lib_mod.toNum(Charm(inx))
        Sum_MovingRange(inx) = Lib_mod.toNum(MovingRange(inx))
        Sum_Round(inx) = Lib_mod.toNum(Round(inx))
        Sum_MaxRound(inx) = Lib_mod.toNum(MaxRound(inx))

        ' Each slot is summed on its own, so the same item ID in two slots is counted twice.
        subSumEqu(EquipmentRight(inx), inx)
        subSumEqu(EquipmentLeft(inx), inx)
        subSumEqu(EquipmentHead(inx), inx)
        subSumEqu(EquipmentBody(inx), inx)
        subSumEqu(EquipmentFoot(inx), inx)
        subSumEqu(EquipmentAccessories(inx), inx)

    End Sub
    ''' <summary>
    ''' Adds one equipped item's stats to row inx. A blank slot or an ID not found in
    ''' clsItemEquippedPlayres adds nothing; clsItemEquippedPlayres must not be Nothing when a slot
    ''' is filled.
    ''' </summary>
    Private Sub subSumEqu(ItemID As String, inx As Integer)
        If Trim(ItemID) = "" Then Exit Sub
        Dim tItemE As clsItemE = clsItemEquippedPlayres
        Dim ItemEIndex As Integer
        ItemEIndex = tItemE.getIndexFromID(ItemID)
        If ItemEIndex < 0 Then Exit Sub


        If ItemEIndex >= 0 Then
            Sum_HP(inx) = Sum_HP(inx) + toNum(tItemE.HP(ItemEIndex))
            Sum_MaxHP(inx) = Sum_MaxHP(inx) + toNum(tItemE.MaxHP(ItemEIndex))
            Sum_MP(inx) = Sum_MP(inx) + toNum(tItemE.MP(ItemEIndex))
            Sum_MaxMP(inx) = Sum_MaxMP(inx) + toNum(tItemE.MaxMP(ItemEIndex))
            Sum_Powor(inx) = Sum_Powor(inx) + toNum(tItemE.Powor(ItemEIndex))
            Sum_MagicPowor(inx) = Sum_MagicPowor(inx) + toNum(tItemE.MagicPowor(ItemEIndex))
            Sum_Guard(inx) = Sum_Guard(inx) + toNum(tItemE.Guard(ItemEIndex))
            Sum_MagicGuard(inx) = Sum_MagicGuard(inx) + toNum(tItemE.MagicGuard(ItemEIndex))
            Sum_Instantaneous(inx) = Sum_Instantaneous(inx) + toNum(tItemE.Instantaneous(ItemEIndex))
            Sum_Tecnic(inx) = Sum_Tecnic(inx) + toNum(tItemE.Tecnic(ItemEIndex))
            Sum_Reflexes(inx) = Sum_Reflexes(inx) + toNum(tItemE.Reflexes(ItemEIndex))
            Sum_Charm(inx) = Sum_Charm(inx) + toNum(tItemE.Charm(ItemEIndex))
            Sum_MovingRange(inx) = Sum_MovingRange(inx) + toNum(tItemE.MovingRange(ItemEIndex))
            Sum_Round(inx) = Sum_Round(inx) + toNum(tItemE.Round(ItemEIndex))
            Sum_MaxRound(inx) = Sum_MaxRound(inx) + toNum(tItemE.MaxRound(ItemEIndex))
        End If
        ' Only the local reference is cleared; the shared item table is left as it is.
        tItemE = Nothing

    End Sub

    ''' <summary>
    ''' The get functions return the raw item ID stored in a slot, with no range check; inx must be
    ''' between 0 and LastIndex.
    ''' </summary>
    Public Function getEquipmentRight(inx As Integer) As String
        Dim r As String
        r = EquipmentRight(inx)
        getEquipmentRight = r
    End Function
    Public Function getEquipmentLeft(inx As Integer) As String
        Dim r As String
        r = EquipmentLeft(inx)
        getEquipmentLeft = r
    End Function
    Public Function getEquipmentHead(inx As Integer) As String
        Dim r As String
        r = EquipmentHead(inx)
        getEquipmentHead = r
    End Function
    Public Function getEquipmentBody(inx As Integer) As String
        Dim r As String
        r = EquipmentBody(inx)
        getEquipmentBody = r
    End Function
    Public Function getEquipmentFoot(inx As Integer) As String
        Dim r As String
        r = EquipmentFoot(inx)
        getEquipmentFoot = r
    End Function
    Public Function getEquipmentAccessories(inx As Integer) As String
        Dim r As String
        r = EquipmentAccessories(inx)
        getEquipmentAccessories = r
    End Function
    ''' <summary>
    ''' Each setter stores the new item ID and then recomputes the whole row's Sum_ columns. Writing
    ''' to the equipment arrays directly would leave the sums stale until SumStatus1 is called.
    ''' </summary>
    Public Sub setEquipmentRight(inx As Integer, str As String)
        EquipmentRight(inx) = str
        SumStatus1(inx)
    End Sub
    Public Sub setEquipmentLeft(inx As Integer, str As String)
        EquipmentLeft(inx) = str
        SumStatus1(inx)
    End Sub
    Public Sub setEquipmentHead(inx As Integer, str As String)
        EquipmentHead(inx) = str
        SumStatus1(inx)
    End Sub
    Public Sub setEquipmentBody(inx As Integer, str As String)
        EquipmentBody(inx) = str
        SumStatus1(inx)
    End Sub
    Public Sub setEquipmentFoot(inx As Integer, str As String)
        EquipmentFoot(inx) = str
        SumStatus1(inx)
    End Sub
    Public Sub setEquipmentAccessories(inx As Integer, str As String)
        EquipmentAccessories(inx) = str
        SumStatus1(inx)
    End Sub

End Class
