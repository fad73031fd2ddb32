''' <summary>
''' Keeps a tab-separated file of thirteen-field records in thirteen parallel Hashtables, each keyed
''' by the record's first field, so one ID looks up each field in its own table. The constructor
''' fills the tables from the file, addRecord and delRecord change every table for one ID together,
''' and HashToFile writes them all back over the file. Column order is fixed: ID, ImgFukidasi,
''' ImgName, the two ImgForward values, then voice X, Y, width, height and name X, Y, width, height.
''' Writing to a single public table directly breaks the parallel layout that HashToFile relies on.
''' </summary>
Public Class clsMasterConfVoice2
    Public ConfVoiceID As Hashtable
    Public ImgFukidasi As Hashtable
    Public ImgName As Hashtable
    Public ImgForwardFukidasi As Hashtable
    Public ImgForwardName As Hashtable
    Public LocationVoiceX As Hashtable
    Public LocationVoiceY As Hashtable
    Public VoiceWidth As Hashtable
    Public VoiceHeight As Hashtable
    Public LocationNameX As Hashtable
    Public LocationNameY As Hashtable
    Public NameWidth As Hashtable
    Public NameHeight As Hashtable


    Private FilePath As String
    Public Sub New(ByRef sFilePath As String)
        FilePath = sFilePath
        ConfVoiceID = New Hashtable()
        ImgFukidasi = New Hashtable()
        ImgName = New Hashtable()
        ImgForwardFukidasi = New Hashtable()
        ImgForwardName = New Hashtable()
        LocationVoiceX = New Hashtable()
        LocationVoiceY = New Hashtable()
        VoiceWidth = New Hashtable()
        VoiceHeight = New Hashtable()
        LocationNameX = New Hashtable()
        LocationNameY = New Hashtable()
        NameWidth = New Hashtable()
        NameHeight = New Hashtable()


        ' File number 1 is fixed, not taken from FreeFile, so opening fails if handle 1 is already
        ' in use.
        FileOpen(1, sFilePath, OpenMode.Input)
        Try


            Dim sL() As String
            Dim tmp As String
            ' Each line must split into at least thirteen fields (indexes 0 to 12) or sL(12)
            ' throws; extra fields are ignored. A duplicate first field makes Add throw partway
            ' through a record, and Finally still closes the file.
            While EOF(1) = False
                tmp = LineInput(1)
                sL = Split(tmp, vbTab)
                ' The ID table maps each key to itself, so HashToFile can emit the first column by
                ' lookup like every other column.
                ConfVoiceID.Add(sL(0), sL(0))
                ImgFukidasi.Add(sL(0), sL(1))
                ImgName.Add(sL(0), sL(2))
                ImgForwardFukidasi.Add(sL(0), sL(3))
                ImgForwardName.Add(sL(0), sL(4))
                LocationVoiceX.Add(sL(0), sL(5))
                LocationVoiceY.Add(sL(0), sL(6))
                VoiceWidth.Add(sL(0), sL(7))
                VoiceHeight.Add(sL(0), sL(8))
                LocationNameX.Add(sL(0), sL(9))
                LocationNameY.Add(sL(0), sL(10))
                NameWidth.Add(sL(0), sL(11))
                NameHeight.Add(sL(0), sL(12))

            End While

        Finally
            FileClose(1)
        End Try
    End Sub

    Public Sub addRecord(ByRef pID As String, ByRef pImgFukidasi As String, ByRef pImgName As String, _
           ByRef pImgForwardFukidasi As String, ByRef pImgForwardName As String, _
           ByRef pLocationVoiceX As String, ByRef pLocationVoiceY As String, _
           ByRef pVoiceWidth As String, ByRef pVoiceHeight As String, _
           ByRef pLocationNameX As String, ByRef pLocationNameY As String, _
           ByRef pNameWidth As String, ByRef pNameHeight As String)

        ' Item returns Nothing for an absent key and Trim(Nothing) is "", so only an existing
        ' non-blank ID ends here; e.g. stored "V1" with pID " V1 " exits because Item("V1") is
        ' "V1".
        If Trim(ConfVoiceID.Item(Trim(pID))) <> "" Then Exit Sub
        ' Catches stored keys that match only after trimming, such as a stored " V2" against pID
        ' "V2".
        For Each k As Object In ConfVoiceID.Keys
            If Trim(k) = Trim(pID) Then Exit Sub
        Next

        ' Values are trimmed but the key is pID exactly as passed.
        ConfVoiceID.Add(pID, Trim(pID))
        ImgFukidasi.Add(pID, Trim(pImgFukidasi))
        ImgName.Add(pID, Trim(pImgName))
        ImgForwardFukidasi.Add(pID, Trim(pImgForwardFukidasi))
        ImgForwardName.Add(pID, Trim(pImgForwardName))
        LocationVoiceX.Add(pID, Trim(pLocationVoiceX))
        LocationVoiceY.Add(pID, Trim(pLocationVoiceY))
        VoiceWidth.Add(pID, Trim(pVoiceWidth))
        VoiceHeight.Add(pID, Trim(pVoiceHeight))
        LocationNameX.Add(pID, Trim(pLocationNameX))
        LocationNameY.Add(pID, Trim(pLocationNameY))
        NameWidth.Add(pID, Trim(pNameWidth))
        NameHeight.Add(pID, Trim(pNameHeight))

    End Sub

    Public Sub delRecord(ByRef ID As String)
        ' Hashtable.Remove skips absent keys silently, so deleting an unknown ID changes nothing.
        ConfVoiceID.Remove(ID)
        ImgFukidasi.Remove(ID)
        ImgName.Remove(ID)
        ImgForwardFukidasi.Remove(ID)
        ImgForwardName.Remove(ID)
        LocationVoiceX.Remove(ID)
        LocationVoiceY.Remove(ID)
        VoiceWidth.Remove(ID)
        VoiceHeight.Remove(ID)
        LocationNameX.Remove(ID)
        LocationNameY.Remove(ID)
        NameWidth.Remove(ID)
        NameHeight.Remove(ID)

    End Sub


    Public Sub HashToFile()


        Dim FNo As Integer

        FNo = FreeFile()
        ' OpenMode.Output truncates the file, so a record survives only if its ID is still in
        ' ConfVoiceID.
        FileOpen(FNo, FilePath, OpenMode.Output)

        Dim i As Object
        Dim rec As String

        ' Lines follow Hashtable key order, not the order they were loaded or added.
        For Each i In ConfVoiceID.Keys
            rec = ""
            rec = rec & ConfVoiceID.Item(i) & vbTab
            rec = rec & ImgFukidasi.Item(i) & vbTab
            rec = rec & ImgName.Item(i) & vbTab
            rec = rec & ImgForwardFukidasi.Item(i) & vbTab
            rec = rec & ImgForwardName.Item(i) & vbTab
            rec = rec & LocationVoiceX.Item(i) & vbTab
            rec = rec & LocationVoiceY.Item(i) & vbTab
            rec = rec & VoiceWidth.Item(i) & vbTab
            rec = rec & VoiceHeight.Item(i) & vbTab
            rec = rec & LocationNameX.Item(i) & vbTab
            rec = rec & LocationNameY.Item(i) & vbTab
            rec = rec & NameWidth.Item(i) & vbTab
            rec = rec & NameHeight.Item(i)
            ' Print does not append a line ending, so vbCrLf terminates each record.
            rec = rec & vbCrLf
            Print(FNo, rec)
        Next
        FileClose(FNo)
    End Sub
End Class
