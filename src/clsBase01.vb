''' <summary>
''' Keeps a table of records as parallel string arrays: row n of every array belongs to one record,
''' and ID_Index maps each record's ID to that row. A subclass creates ID_Index, calls subReDim
''' before loading, fills rows from 0 upward while advancing LastIndex, then calls subReDimPreserve
''' to trim the arrays. Lookups go through getIndexFromID, which getNameFromID and _AddAmount build
''' on. Numeric values are held as text too.
''' </summary>
Public Class clsBase01

    ''' <summary>
    ''' Maps an ID to its row. It is not created here, so a subclass must assign it before subReDim
    ''' or any lookup runs.
    ''' </summary>
    Protected ID_Index As Collections.Hashtable
    ''' <summary>
    ''' Each array starts with 10000 slots (0 to 9999), which caps how many rows a load can fill.
    ''' </summary>
    Public Lines(9999) As String
    Public ID(9999) As String
    Public Name(9999) As String
    Public Position(9999) As String
    Public Note(9999) As String
    Public Img(9999) As String
    Public Sex(9999) As String
    Public Price(9999) As String
    Public Amount(9999) As String
    Public Job(9999) As String
    Public Health(9999) As String
    Public UnitID(9999) As String
    Public LV(9999) As String
    Public Experience(9999) As String
    Public HP(9999) As String
    Public MaxHP(9999) As String
    Public MP(9999) As String
    Public MaxMP(9999) As String
    Public Powor(9999) As String
    Public MagicPowor(9999) As String
    Public Guard(9999) As String
    Public MagicGuard(9999) As String
    Public Instantaneous(9999) As String
    Public Tecnic(9999) As String
    Public Reflexes(9999) As String
    Public Charm(9999) As String
    Public MovingRange(9999) As String
    Public Round(9999) As String
    Public MaxRound(9999) As String

    ''' <summary>
    ''' Holds the index of the last filled row; -1 means the table is empty.
    ''' </summary>
    Protected LastIndex As Integer

    ''' <summary>
    ''' Empties the ID map and resets every array to 10000 blank slots. LastIndex is left for the
    ''' caller to reset.
    ''' </summary>
    Protected Sub subReDim()
        'ハッシュをクリア
        ID_Index.Clear()

        'デフォルトにRedim
        ReDim Lines(9999)
        ReDim ID(9999)
        ReDim Name(9999)
        ReDim Position(9999)
        ReDim Note(9999)
        ReDim Img(9999)
        ReDim Sex(9999)
        ReDim Price(9999)
        ReDim Amount(9999)
        ReDim Job(9999)
        ReDim Health(9999)
        ReDim UnitID(9999)
        ReDim LV(9999)
        ReDim Experience(9999)
        ReDim HP(9999)
        ReDim MaxHP(9999)
        ReDim MP(9999)
        ReDim MaxMP(9999)
        ReDim Powor(9999)
        ReDim MagicPowor(9999)
        ReDim Guard(9999)
        ReDim MagicGuard(9999)
        ReDim Instantaneous(9999)
        ReDim Tecnic(9999)
        ReDim Reflexes(9999)
        ReDim Charm(9999)
        ReDim MovingRange(9999)
        ReDim Round(9999)
        ReDim MaxRound(9999)
    End Sub

    ''' <summary>
    ''' Resizes every array to LastIndex + 1 slots and keeps rows 0 to LastIndex. It is used both to
    ''' trim after a load and to grow by one row on an append.
    ''' </summary>
    Protected Sub subReDimPreserve()
        If (LastIndex < 0) Then Exit Sub
        'Preserveでデータをいじる場合の通常処理
        ReDim Preserve Lines(LastIndex)
        ReDim Preserve ID(LastIndex)
        ReDim Preserve Name(LastIndex)
        ReDim Preserve Position(LastIndex)
        ReDim Preserve Note(LastIndex)
        ReDim Preserve Img(LastIndex)
        ReDim Preserve Sex(LastIndex)
        ReDim Preserve Price(LastIndex)
        ReDim Preserve Amount(LastIndex)
        ReDim Preserve Job(LastIndex)
        ReDim Preserve Health(LastIndex)
        ReDim Preserve UnitID(LastIndex)
        ReDim Preserve LV(LastIndex)
        ReDim Preserve Experience(LastIndex)
        ReDim Preserve HP(LastIndex)
        ReDim Preserve MaxHP(LastIndex)
        ReDim Preserve MP(LastIndex)
        ReDim Preserve MaxMP(LastIndex)
        ReDim Preserve Powor(LastIndex)
        ReDim Preserve MagicPowor(LastIndex)
        ReDim Preserve Guard(LastIndex)
        ReDim Preserve MagicGuard(LastIndex)
        ReDim Preserve Instantaneous(LastIndex)
        ReDim Preserve Tecnic(LastIndex)
        ReDim Preserve Reflexes(LastIndex)
        ReDim Preserve Charm(LastIndex)
        ReDim Preserve MovingRange(LastIndex)
        ReDim Preserve Round(LastIndex)
        ReDim Preserve MaxRound(LastIndex)

    End Sub

    ''' <summary>
    ''' Returns -1 when the trimmed ID is blank or not mapped. A missing key gives Nothing, which
    ''' Trim turns into "". Example: " A01 " finds a row stored under "A01", but not one stored
    ''' under " A01 ".
    ''' </summary>
    Public Function getIndexFromID(ByRef ID As String) As Integer
        Dim o As Object

        o = ID_Index.Item(Trim(ID))
        If Trim(ID) = "" Or Trim(CType(o, String)) = "" Then
            Return -1
        Else
            Return CType(o, Integer)
        End If
    End Function

    Public Function getLastIndex() As Integer
        Return LastIndex
    End Function

    ''' <summary>
    ''' Returns "" for an unknown ID, the same as for a record whose name is blank.
    ''' </summary>
    Public Function getNameFromID(ByVal pId As Object) As String
        With Me
            Dim i As Integer = .getIndexFromID(Trim(pId))
            If i < 0 Then
                getNameFromID = "" : Exit Function
            Else
                getNameFromID = .Name(i)
            End If
        End With
    End Function

    ''' <summary>
    ''' Returns -1 and changes nothing when ItemId is "" or has no row, so the caller can decide
    ''' whether to create the record. Otherwise it returns 1. Amount must be text that CDbl can
    ''' read. The result is floored at zero: Amount "3" with pAmount -5 gives -2, which is replaced
    ''' by 0.
    ''' </summary>
    Protected Function _AddAmount(ByRef ItemId As String, pAmount As Integer) As Integer

        Dim rc As Integer = -1

        If (ItemId = "") Then
            Return rc
        End If

        Dim lIdx As Integer = getIndexFromID(ItemId)
        If (lIdx >= 0) Then
            'プレイer のクラス、セーブデータそのものを置き換える
            Amount(lIdx) = CStr(CDbl(Amount(lIdx)) + pAmount)
            If (CDbl(Amount(lIdx)) < 0) Then
                Amount(lIdx) = 0    'マイナスは無いぜ
            End If
            rc = 1
        End If

        Return rc
    End Function

End Class
