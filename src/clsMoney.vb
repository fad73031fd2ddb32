''' <summary>
''' Holds a single Long read from the first line of a file and writes it back as one line.
''' </summary>
Public Class clsMoney
    Public Money As Long

    Private FilePath As String
    Public Sub New(ByRef sFilePath As String)
        FilePath = sFilePath
        FileToHash()
    End Sub

    Public Sub FileToHash()
        Dim FNo As Integer
        Dim sL As String
        Dim tmp As String

        ' Reset first so an empty file leaves Money at 0 rather than an earlier value.
        Money = 0

        FNo = FreeFile()
        FileOpen(FNo, FilePath, OpenMode.[Input])

        ' Only the first line is read; later lines are ignored, and Money = tmp converts the
        ' string to Long.
        If EOF(FNo) = False Then
            tmp = LineInput(FNo)
            If Not Convert.ToInt64(isNum(tmp)) Then
                sL = "money must numeric at money file."
                ErrMsg(sL, FilePath)
            End If
            Money = tmp
        End If
        FileClose(FNo)
    End Sub

    Public Sub HashToFile()
        _HashToFile(FilePath)
    End Sub

    ''' <summary>
    ''' Writes to another path without changing FilePath, so the next parameterless HashToFile still
    ''' targets the original file.
    ''' </summary>
    Public Sub HashToFile(ByRef sFilePath As String)
        _HashToFile(sFilePath)
    End Sub

    Private Sub _HashToFile(ByRef sFP As String)

        Dim FNo As Integer

        FNo = FreeFile()
        FileOpen(FNo, sFP, OpenMode.Output)
        Print(FNo, Money & vbCrLf)
        FileClose(FNo)
    End Sub


End Class
