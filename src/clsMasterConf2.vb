''' <summary>
''' Loads a tab-separated file into seven Hashtables keyed by each line's first field, lets callers
''' add or drop one record across all seven at once, and rewrites the whole file from the tables.
''' The tables are parallel: HashToFile looks up every ID key in all seven, so each key in ID must
''' also exist in the other six.
''' </summary>
Public Class clsMasterConf2
    Public ID As Hashtable
    Public Img As Hashtable
    Public ImgForward As Hashtable
    Public LocationX As Hashtable
    Public LocationY As Hashtable
    Public Width As Hashtable
    Public Height As Hashtable
    Private FilePath As String
    Public Sub New(ByRef sFilePath As String)

        FilePath = sFilePath

        ID = New Hashtable()
        Img = New Hashtable()
        ImgForward = New Hashtable()
        LocationX = New Hashtable()
        LocationY = New Hashtable()
        Width = New Hashtable()
        Height = New Hashtable()


        ' File number 1 is fixed here rather than taken from FreeFile, so no other handle 1 may be
        ' open when this runs.
        FileOpen(1, sFilePath, OpenMode.Input)
        Try


            Dim sL() As String
            Dim tmp As String
            ' Each line needs at least seven tab fields or sL(6) throws, and a repeated first
            ' field makes Hashtable.Add throw; the Finally block closes the file in both cases.
            While EOF(1) = False
                tmp = LineInput(1)
                sL = Split(tmp, vbTab)
                ID.Add(sL(0), sL(0))
                Img.Add(sL(0), sL(1))
                ImgForward.Add(sL(0), sL(2))

                LocationX.Add(sL(0), sL(3))
                LocationY.Add(sL(0), sL(4))
                Width.Add(sL(0), sL(5))
                Height.Add(sL(0), sL(6))

            End While

        Finally
            FileClose(1)
        End Try
    End Sub

    Public Sub addRecord(ByRef pID As String, ByRef pImg As String, _
           ByRef pImgForward As String, _
           ByRef pLocationX As String, ByRef pLocationY As String, _
           ByRef pWidth As String, ByRef pHeight As String)

        ' An absent key gives Nothing, which Trim turns into "", so only a present, non-blank ID
        ' exits here; the loop then catches stored keys that match only after trimming.
        If Trim(ID.Item(Trim(pID))) <> "" Then Exit Sub
        For Each k As Object In ID.Keys
            If Trim(k) = Trim(pID) Then Exit Sub
        Next

        ' The key keeps pID exactly as passed while the stored value is trimmed, so after
        ' HashToFile and a reload the trimmed value becomes the key.
        ID.Add(pID, Trim(pID))
        Img.Add(pID, Trim(pImg))
        ImgForward.Add(pID, Trim(pImgForward))
        LocationX.Add(pID, Trim(pLocationX))
        LocationY.Add(pID, Trim(pLocationY))
        Width.Add(pID, Trim(pWidth))
        Height.Add(pID, Trim(pHeight))

    End Sub

    Public Sub delRecord(ByRef ID As String)
        ' The parameter shadows the field, hence Me; Hashtable.Remove ignores a missing key.
        Me.ID.Remove(ID)
        Img.Remove(ID)
        ImgForward.Remove(ID)
        LocationX.Remove(ID)
        LocationY.Remove(ID)
        Width.Remove(ID)
        Height.Remove(ID)

    End Sub


    Public Sub HashToFile()
        Dim FNo As Integer

        FNo = FreeFile()
        FileOpen(FNo, FilePath, OpenMode.Output)

        Dim i As Object
        Dim rec As String

        ' Hashtable key order is unspecified, so lines may be written in a different order than
        ' they were read. Print adds no line ending, hence the vbCrLf.
        For Each i In ID.Keys
            rec = ""
            rec = rec & ID.Item(i) & vbTab
            rec = rec & Img.Item(i) & vbTab
            rec = rec & ImgForward.Item(i) & vbTab
            rec = rec & LocationX.Item(i) & vbTab
            rec = rec & LocationY.Item(i) & vbTab
            rec = rec & Width.Item(i) & vbTab
            rec = rec & Height.Item(i)
            rec = rec & vbCrLf
            Print(FNo, rec)
        Next

        FileClose(FNo)

    End Sub
End Class
