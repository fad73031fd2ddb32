''' <summary>
''' Keeps trimmed key-to-value pairs read from the first two tab-separated fields of each file line.
''' It adds a key only when it is absent, removes keys, and writes every pair back to the same file
''' as one tab-joined line each.
''' </summary>
Public Class clsMaster
    Public Data As Hashtable = New Hashtable
    Private FilePath As String

    Public Sub New(ByRef sFilePath As String)
        Dim sLine() As String

        FileOpen(1, sFilePath, OpenMode.Input)
        Try
            While EOF(1) = False
                sLine = Split(LineInput(1), vbTab)
                Data.Add(Trim(sLine(0)), Trim(sLine(1)))
            End While
        Finally
            FileClose(1)
        End Try

        FilePath = sFilePath
    End Sub

    Public Sub AddRecord(ByRef pID As String, pData As String)
        If Trim(Data(Trim(pID))) <> "" Then
            Exit Sub
        End If
        For Each sKey As Object In Data.Keys
            If Trim(sKey) = Trim(pID) Then
                Exit Sub
            End If
        Next sKey

        Call Data.Add(Trim(pID), Trim(pData))
    End Sub

    Public Sub DelRecord(ByRef ID As String)
        Call Data.Remove(Trim(ID))
    End Sub

    Public Sub HashToFile()
        Dim FNo As Integer
        Dim MasterKey As Object

        FNo = FreeFile()
        FileOpen(FNo, FilePath, OpenMode.Output)
        For Each MasterKey In Data.Keys
            ' Hashtable enumeration does not follow insertion order, so the rewritten file's line
            ' order can differ from the loaded one.
            Print(FNo, MasterKey & vbTab & Data(MasterKey) & vbCrLf)
        Next MasterKey
        FileClose(FNo)
    End Sub

End Class
