''' <summary>
''' Holds a tab-separated record file in memory as 34 parallel string arrays indexed by row, plus a
''' Hashtable that maps each record's ID text to its row number. The constructor stores the path and
''' calls FileToHash, which clears everything, reads each line, splits it into 33 fields and trims
''' the arrays to the number of rows read. AddOrUpdateRecord either appends a new row or overwrites
''' an existing one, finding it through getIndexFromID. HashToFile writes the rows back, to the
''' loaded path or to a given one. Calling FileToHash again discards any changes not yet saved.
''' </summary>
Public Class clsMagic2
    ''' <summary>
    ''' Every array here shares one row index, so element i of each array belongs to the same
    ''' record, and all of them must be resized together. Only FileToHash fills Lines.
    ''' AddOrUpdateRecord never writes it, and _HashToFile rebuilds each line from the field arrays
    ''' instead.
    ''' </summary>
    Public Lines() As String = New String(9999) {}          '原文ファイルの行をそのまま取り出したもの
    Public ID() As String = New String(9999) {}             'クラスNO
    Public [Name]() As String = New String(9999) {}
    Public Note() As String = New String(9999) {}           'ノート
    Public PoworCorrectionValue() As String = New String(9999) {}             '各種補正値
    Public MagicPoworCorrectionValue() As String = New String(9999) {}
    Public MPConsumption() As String = New String(9999) {}

    Public Job() As String = New String(9999) {}     '職業
    Public LV() As String = New String(9999) {}     'LV
    Public Sex() As String = New String(9999) {}    '性別
    Public AbleToUse() As String = New String(9999) {}  '装備
    Public UnitID() As String = New String(9999) {}     '記憶ID
    Public Price() As String = New String(9999) {}      '価格
    Public SoundEfect() As String = New String(9999) {}  '効果音
    Public Anime() As String = New String(9999) {}      'アニメNO
    Public MinRange() As String = New String(9999) {}   '射程
    Public MaxRange() As String = New String(9999) {}
    Public AriaOfWeapon() As String = New String(9999) {}
    Public IFF() As String = New String(9999) {}        '効果対象
    Public Health() As String = New String(9999) {}     '体力選択
    Public HP() As String = New String(9999) {}         '体力
    Public Powor() As String = New String(9999) {}      '腕力
    Public MagicPowor() As String = New String(9999) {}     '魔力
    Public Guard() As String = New String(9999) {}     '防御力
    Public MagicGuard() As String = New String(9999) {}       '魔防力
    Public Instantaneous() As String = New String(9999) {}     '素早さ
    Public Tecnic() As String = New String(9999) {}       '技
    Public Reflexes() As String = New String(9999) {}     '反射神経
    Public Charm() As String = New String(9999) {}      '魅力
    Public MovingRange() As String = New String(9999) {}     '移動力

    Public AttributionMatterAttack() As String = New String(9999) {}  '物理攻撃相性
    Public AttributionMatterGuard() As String = New String(9999) {}   '物理防御相性
    Public AttributionMagicAttack() As String = New String(9999) {}   '魔法攻撃相性
    Public AttributionMagicGuard() As String = New String(9999) {}    '魔法防御相性

    ''' <summary>
    ''' Maps ID text to its row number. On load the key is the first field exactly as read;
    ''' AddOrUpdateRecord adds keys from trimmed pID.
    ''' </summary>
    Private ID_Index As Hashtable
    ''' <summary>
    ''' Highest filled row, or -1 when there are none. It bounds the save loop and is the base for
    ''' appending a row.
    ''' </summary>
    Private LastIndex As Integer

    Private FilePath As String

    ''' <summary>
    ''' Loading happens here, so a missing file, a short line or a duplicate ID makes construction
    ''' throw. The path is kept for the parameterless HashToFile.
    ''' </summary>
    Public Sub New(ByRef sFilePath As String)
        FilePath = sFilePath
        ID_Index = New Hashtable
        Call FileToHash()
    End Sub

    ''' <summary>
    ''' Rebuilds all state from FilePath. Any rows added or edited since the last save are lost
    ''' unless HashToFile runs first.
    ''' </summary>
    Public Sub FileToHash()
        ID_Index.Clear()
        ' Fresh arrays of 10000 slots (upper bound 9999), so at most 10000 lines can be loaded. A
        ' 10001st line would index past the end of every array.
        Lines = New String(9999) {}         '原文ファイルの行をそのまま取り出したもの
        ID = New String(9999) {}            'クラスNO
        Name = New String(9999) {}
        Note = New String(9999) {}          'ノート
        PoworCorrectionValue = New String(9999) {}            '各種補正値
        MagicPoworCorrectionValue = New String(9999) {}
        MPConsumption = New String(9999) {}

        Job = New String(9999) {}     '職業
        LV = New String(9999) {}      'LV
        Sex = New String(9999) {}     '性別
        AbleToUse = New String(9999) {}  '装備
        UnitID = New String(9999) {}     '記憶ID
        Price = New String(9999) {}      '価格
        SoundEfect = New String(9999) {}  '効果音
        Anime = New String(9999) {}      'アニメNO
        MinRange = New String(9999) {}   '射程
        MaxRange = New String(9999) {}
        AriaOfWeapon = New String(9999) {}
        IFF = New String(9999) {}        '効果対象
        Health = New String(9999) {}     '体力選択
        HP = New String(9999) {}         '体力
        Powor = New String(9999) {}      '腕力
        MagicPowor = New String(9999) {}     '魔力
        Guard = New String(9999) {}     '防御力
        MagicGuard = New String(9999) {}  '魔防力
        Instantaneous = New String(9999) {}    '素早さ
        Tecnic = New String(9999) {}     '技
        Reflexes = New String(9999) {}   '反射神経
        Charm = New String(9999) {}      '魅力
        MovingRange = New String(9999) {} '移動力

        AttributionMatterAttack = New String(9999) {}   '物理攻撃相性
        AttributionMatterGuard = New String(9999) {}    '物理防御相性
        AttributionMagicAttack = New String(9999) {}    '魔法攻撃相性
        AttributionMagicGuard = New String(9999) {}     '魔法防御相性

        ' Reset before reading so that an empty file leaves LastIndex at -1 and the trimming step
        ' below is skipped.
        LastIndex = -1

        Dim TempStr As String
        Dim FNo As Integer
        Dim s() As String
        Dim LNo As Integer = 0
        FNo = FreeFile()
        FileOpen(FNo, FilePath, OpenMode.Input)
        Try
            While EOF(FNo) = False
                TempStr = LineInput(FNo)
                ' Each line needs at least 33 tab-separated fields, s(0) to s(32). A shorter line
                ' throws when the missing field is read, and fields past the 33rd are ignored.
                s = Split(TempStr, vbTab)

                Dim sKey As String = s(0)
                ' Hashtable.Add throws on a key already present, so two lines with the same first
                ' field stop the load at the second one.
                ID_Index.Add(sKey, LNo)

                Lines(LNo) = TempStr
                ID(LNo) = s(0)
                Name(LNo) = s(1)
                Note(LNo) = s(2)
                PoworCorrectionValue(LNo) = s(3)
                MagicPoworCorrectionValue(LNo) = s(4)
                MPConsumption(LNo) = s(5)
                Job(LNo) = s(6)
                LV(LNo) = s(7)
                Sex(LNo) = s(8)
                AbleToUse(LNo) = s(9)
                UnitID(LNo) = s(10)
                Price(LNo) = s(11)
                SoundEfect(LNo) = s(12)
                Anime(LNo) = s(13)
                MinRange(LNo) = s(14)
                MaxRange(LNo) = s(15)
                AriaOfWeapon(LNo) = s(16)
                IFF(LNo) = s(17)
                Health(LNo) = s(18)
                HP(LNo) = s(19)
                Powor(LNo) = s(20)
                MagicPowor(LNo) = s(21)
                Guard(LNo) = s(22)
                MagicGuard(LNo) = s(23)
                Instantaneous(LNo) = s(24)
                Tecnic(LNo) = s(25)
                Reflexes(LNo) = s(26)
                Charm(LNo) = s(27)
                MovingRange(LNo) = s(28)
                AttributionMatterAttack(LNo) = s(29)
                AttributionMatterGuard(LNo) = s(30)
                AttributionMagicAttack(LNo) = s(31)
                AttributionMagicGuard(LNo) = s(32)

                ' Advanced only after every field of the line is stored, so LastIndex always names
                ' the last complete row.
                LastIndex = LNo
                LNo = LNo + 1
            End While
        Finally
            ' The file is closed even if a line throws. The rows parsed before the failure stay in
            ' the arrays, but they are not trimmed because the exception skips the step below.
            FileClose(FNo)
        End Try

        ' Shrinks every array to the row count. For example, 3 lines leave LastIndex at 2, so each
        ' array keeps 3 elements. For an empty file, the arrays keep their 10000 empty slots.
        If LastIndex >= 0 Then

            ReDim Preserve Lines(LastIndex)
            ReDim Preserve ID(LastIndex)
            ReDim Preserve Name(LastIndex)
            ReDim Preserve Note(LastIndex)
            ReDim Preserve PoworCorrectionValue(LastIndex)
            ReDim Preserve MagicPoworCorrectionValue(LastIndex)
            ReDim Preserve MPConsumption(LastIndex)
            ReDim Preserve Job(LastIndex)
            ReDim Preserve LV(LastIndex)
            ReDim Preserve Sex(LastIndex)
            ReDim Preserve AbleToUse(LastIndex)
            ReDim Preserve UnitID(LastIndex)
            ReDim Preserve Price(LastIndex)
            ReDim Preserve SoundEfect(LastIndex)
            ReDim Preserve Anime(LastIndex)
            ReDim Preserve MinRange(LastIndex)
            ReDim Preserve MaxRange(LastIndex)
            ReDim Preserve AriaOfWeapon(LastIndex)
            ReDim Preserve IFF(LastIndex)
            ReDim Preserve Health(LastIndex)
            ReDim Preserve HP(LastIndex)
            ReDim Preserve Powor(LastIndex)
            ReDim Preserve MagicPowor(LastIndex)
            ReDim Preserve Guard(LastIndex)
            ReDim Preserve MagicGuard(LastIndex)
            ReDim Preserve Instantaneous(LastIndex)
            ReDim Preserve Tecnic(LastIndex)
            ReDim Preserve Reflexes(LastIndex)
            ReDim Preserve Charm(LastIndex)
            ReDim Preserve MovingRange(LastIndex)

            ReDim Preserve AttributionMatterAttack(LastIndex)
            ReDim Preserve AttributionMatterGuard(LastIndex)
            ReDim Preserve AttributionMagicAttack(LastIndex)
            ReDim Preserve AttributionMagicGuard(LastIndex)
        End If
    End Sub

    ''' <summary>
    ''' Saves to the path given at construction.
    ''' </summary>
    Public Sub HashToFile()
        Call _HashToFile(FilePath)
    End Sub

    ''' <summary>
    ''' Saves to another file. FilePath is not changed, so a later parameterless save still goes to
    ''' the original path.
    ''' </summary>
    Public Sub HashToFile(ByRef sFilePath As String)
        Call _HashToFile(sFilePath)
    End Sub

    Private Sub _HashToFile(ByRef sFP As String)
        Dim TempStr As String
        Dim FNo As Integer

        FNo = FreeFile()
        ' Output mode replaces any existing contents of the target file.
        FileOpen(FNo, sFP, OpenMode.Output)
        For i As Integer = 0 To LastIndex
            ' Rows whose trimmed ID is blank are left out of the file, so blanking a row's ID
            ' drops that record on the next save.
            If Trim(ID(i)) <> "" Then
                TempStr = ""
                TempStr = TempStr & ID(i) & vbTab
                TempStr = TempStr & Name(i) & vbTab
                TempStr = TempStr & Note(i) & vbTab
                TempStr = TempStr & PoworCorrectionValue(i) & vbTab
                TempStr = TempStr & MagicPoworCorrectionValue(i) & vbTab
                TempStr = TempStr & MPConsumption(i) & vbTab
                TempStr = TempStr & Job(i) & vbTab
                TempStr = TempStr & LV(i) & vbTab
                TempStr = TempStr & Sex(i) & vbTab
                TempStr = TempStr & AbleToUse(i) & vbTab
                TempStr = TempStr & UnitID(i) & vbTab
                TempStr = TempStr & Price(i) & vbTab
                TempStr = TempStr & SoundEfect(i) & vbTab
                TempStr = TempStr & Anime(i) & vbTab
                TempStr = TempStr & MinRange(i) & vbTab
                TempStr = TempStr & MaxRange(i) & vbTab
                TempStr = TempStr & AriaOfWeapon(i) & vbTab
                TempStr = TempStr & IFF(i) & vbTab
                TempStr = TempStr & Health(i) & vbTab
                TempStr = TempStr & HP(i) & vbTab
                TempStr = TempStr & Powor(i) & vbTab
                TempStr = TempStr & MagicPowor(i) & vbTab
                TempStr = TempStr & Guard(i) & vbTab
                TempStr = TempStr & MagicGuard(i) & vbTab
                TempStr = TempStr & Instantaneous(i) & vbTab
                TempStr = TempStr & Tecnic(i) & vbTab
                TempStr = TempStr & Reflexes(i) & vbTab
                TempStr = TempStr & Charm(i) & vbTab
                TempStr = TempStr & MovingRange(i) & vbTab
                TempStr = TempStr & AttributionMatterAttack(i) & vbTab
                TempStr = TempStr & AttributionMatterGuard(i) & vbTab
                TempStr = TempStr & AttributionMagicAttack(i) & vbTab
                ' The last field has no trailing tab, giving 33 fields joined by 32 tabs, which is
                ' the layout FileToHash splits back apart.
                TempStr = TempStr & AttributionMagicGuard(i)
                TempStr = TempStr & vbCrLf
                ' Print adds no line break of its own, so the vbCrLf appended above is what ends
                ' each record.
                Print(FNo, TempStr)
            End If
        Next
        FileClose(FNo)
    End Sub

    ''' <summary>
    ''' Inserts a record, or overwrites the one with the same ID. All 33 fields are replaced
    ''' together, so a caller updating one value must pass the current values of the rest. Lines is
    ''' not touched.
    ''' </summary>
    Public Sub AddOrUpdateRecord( _
        ByRef pID As String, _
        ByRef pName As String, _
        ByRef pNote As String, _
        ByRef pPoworCorrectionValue As String, _
        ByRef pMagicPoworCorrectionValue As String, _
        ByRef pMPConsumption As String, _
        ByRef pJob As String, _
        ByRef pLV As String, _
        ByRef pSex As String, _
        ByRef pAbleToUse As String, _
        ByRef pUnitID As String, _
        ByRef pPrice As String, _
        ByRef pSoundEfect As String, _
        ByRef pAnime As String, _
        ByRef pMinRange As String, _
        ByRef pMaxRange As String, _
        ByRef pAriaOfWeapon As String, _
        ByRef pIFF As String, _
        ByRef pHealth As String, _
        ByRef pHP As String, _
        ByRef pPowor As String, _
        ByRef pMagicPowor As String, _
        ByRef pGuard As String, _
        ByRef pMagicGuard As String, _
        ByRef pInstantaneous As String, _
        ByRef pTecnic As String, _
        ByRef pReflexes As String, _
        ByRef pCharm As String, _
        ByRef pMovingRange As String, _
        ByRef pAttributionMatterAttack As String, _
        ByRef pAttributionMatterGuard As String, _
        ByRef pAttributionMagicAttack As String, _
        ByRef pAttributionMagicGuard As String)

        Dim idx As Integer
        ' getIndexFromID returns -1 both for an unknown ID and for a blank one, so a blank pID
        ' also takes this append path. The resulting row is then skipped when saving.
        If getIndexFromID(pID) < 0 Then
            ' Grows every array by one slot. For example, LastIndex 4 becomes 5 and each array
            ' becomes 6 elements, keeping the existing rows.
            LastIndex = LastIndex + 1
            ReDim Preserve Lines(LastIndex)
            ReDim Preserve ID(LastIndex)
            ReDim Preserve Name(LastIndex)
            ReDim Preserve Note(LastIndex)
            ReDim Preserve PoworCorrectionValue(LastIndex)
            ReDim Preserve MagicPoworCorrectionValue(LastIndex)
            ReDim Preserve MPConsumption(LastIndex)
            ReDim Preserve Job(LastIndex)
            ReDim Preserve LV(LastIndex)
            ReDim Preserve Sex(LastIndex)
            ReDim Preserve AbleToUse(LastIndex)
            ReDim Preserve UnitID(LastIndex)
            ReDim Preserve Price(LastIndex)
            ReDim Preserve SoundEfect(LastIndex)
            ReDim Preserve Anime(LastIndex)
            ReDim Preserve MinRange(LastIndex)
            ReDim Preserve MaxRange(LastIndex)
            ReDim Preserve AriaOfWeapon(LastIndex)
            ReDim Preserve IFF(LastIndex)
            ReDim Preserve Health(LastIndex)
            ReDim Preserve HP(LastIndex)
            ReDim Preserve Powor(LastIndex)
            ReDim Preserve MagicPowor(LastIndex)
            ReDim Preserve Guard(LastIndex)
            ReDim Preserve MagicGuard(LastIndex)
            ReDim Preserve Instantaneous(LastIndex)
            ReDim Preserve Tecnic(LastIndex)
            ReDim Preserve Reflexes(LastIndex)
            ReDim Preserve Charm(LastIndex)
            ReDim Preserve MovingRange(LastIndex)

            ReDim Preserve AttributionMatterAttack(LastIndex)
            ReDim Preserve AttributionMatterGuard(LastIndex)
            ReDim Preserve AttributionMagicAttack(LastIndex)
            ReDim Preserve AttributionMagicGuard(LastIndex)

            ' The new key is pID trimmed, matching the lookup in getIndexFromID.
            ID_Index.Add(Trim(pID), LastIndex)

            idx = LastIndex
        Else
            ' The existing row is overwritten in place, so its position in the saved file does not
            ' change.
            idx = getIndexFromID(pID)
        End If

        ' ID keeps pID exactly as passed, while the index key for a new row is the trimmed form.
        ID(idx) = pID
        Name(idx) = pName
        Note(idx) = pNote
        PoworCorrectionValue(idx) = pPoworCorrectionValue
        MagicPoworCorrectionValue(idx) = pMagicPoworCorrectionValue
        MPConsumption(idx) = pMPConsumption
        Job(idx) = pJob
        LV(idx) = pLV
        Sex(idx) = pSex
        AbleToUse(idx) = pAbleToUse
        UnitID(idx) = pUnitID
        Price(idx) = pPrice
        SoundEfect(idx) = pSoundEfect
        Anime(idx) = pAnime
        MinRange(idx) = pMinRange
        MaxRange(idx) = pMaxRange
        AriaOfWeapon(idx) = pAriaOfWeapon
        IFF(idx) = pIFF
        Health(idx) = pHealth
        HP(idx) = pHP
        Powor(idx) = pPowor
        MagicPowor(idx) = pMagicPowor
        Guard(idx) = pGuard
        MagicGuard(idx) = pMagicGuard
        Instantaneous(idx) = pInstantaneous
        Tecnic(idx) = pTecnic
        Reflexes(idx) = pReflexes
        Charm(idx) = pCharm
        MovingRange(idx) = pMovingRange
        AttributionMatterAttack(idx) = pAttributionMatterAttack
        AttributionMatterGuard(idx) = pAttributionMatterGuard
        AttributionMagicAttack(idx) = pAttributionMagicAttack
        AttributionMagicGuard(idx) = pAttributionMagicGuard
    End Sub


    ''' <summary>
    ''' Looks up the row for an ID after trimming it. For example, "  12 " is looked up as "12", and
    ''' if that key maps to 4 the result is 4. The result is -1 when the ID is blank or not in the
    ''' table.
    ''' </summary>
    Public Function getIndexFromID(ByRef ID As String) As Integer
        Dim objBuff As Object
        Dim TmpIndex As Integer

        ' The Hashtable indexer gives Nothing for a missing key. Trim turns Nothing into "", which
        ' sends that case to -1 below.
        objBuff = ID_Index(Trim(ID))
        If Trim(ID) = "" Or Trim(objBuff) = "" Then
            TmpIndex = -1
        Else
            TmpIndex = CInt(objBuff)
        End If

        Return TmpIndex
    End Function

    ''' <summary>
    ''' Returns -1 when no rows are loaded. Valid rows run from 0 to the returned value.
    ''' </summary>
    Public Function getLastIndex() As Integer
        Dim TmpIndex As Integer
        TmpIndex = LastIndex
        getLastIndex = TmpIndex
    End Function

End Class
