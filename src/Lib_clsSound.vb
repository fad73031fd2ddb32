' サウンドライブラリ
Public Class Lib_clsSound


    ''' <summary>
    ''' MCI command-string entry point; every command below addresses the device only through
    ''' sALIAS, and Status is the only caller that reads the returned text.
    ''' </summary>
    Private Declare Function mciSendString Lib "winmm.dll" Alias "mciSendStringA" (ByVal lpstrCommand As String, ByVal lpstrReturnString As String, ByVal uReturnLength As Integer, ByVal hwndCallback As Integer) As Integer

    ''' <summary>
    ''' Built once in New and reused by each open, play, stop, close and status command, so one
    ''' instance drives one MCI device at a time.
    ''' </summary>
    Private sALIAS As String
    Public Const PLAYING As Integer = 1
    Public Const STOPPED As Integer = 2
    ''' <summary>
    ''' Starts at 500 and is re-sent by _play after every play command, so a volume set while
    ''' nothing is open still applies to the next track.
    ''' </summary>
    Private iVolume = 500

    Public Sub Play(ByVal Path As String)
        If Path = "" Then Exit Sub

        ' 再生
        If LCase(Trim(Path)) = "stop" Then
            Me.Close()
        Else
            Me.Close()
            Me._open(Path)
            Me._play()
        End If
    End Sub

    Public Sub Close()
        Me._stop()
        Me._close()
    End Sub

    Public Function Status() As Integer
        Dim sRetrunString As String
        Dim iReturn As Integer

        ' MCI writes the mode word into this buffer, so it must be pre-sized; its 20 characters
        ' are passed as the buffer length.
        sRetrunString = Space(20)
        Call mciSendString("status " & sALIAS & " mode", sRetrunString, Len(sRetrunString), 0)

        ' -1 means the reply held neither word, for example a paused device or nothing open under
        ' the alias.
        iReturn = -1
        If sRetrunString.Contains("playing") Then
            iReturn = PLAYING
        End If
        If sRetrunString.Contains("stopped") Then
            iReturn = STOPPED
        End If
        Status = iReturn

    End Function
    Public Sub setVolume(Vol As Integer)
        iVolume = Vol
        Call mciSendString("setaudio " & sALIAS & " volume to " & Vol & "", "", 0, 0)
    End Sub
    Public Function getVolume() As Integer
        getVolume = iVolume
    End Function

    'Constructer
    Public Sub New()
        Dim TmpTime As Date

        TmpTime = Now
        ' Mixing the instance hash code with the time down to milliseconds makes aliases of
        ' separately created instances differ, so several instances can keep devices open
        ' together.
        sALIAS = "VB2010SimuTak" & GetHashCode() & TmpTime.Hour & TmpTime.Minute & TmpTime.Second _
                 & TmpTime.Millisecond
    End Sub

    ' 再生（サブ)
    Private Sub _open(ByVal Path As String)
        ' The path is quoted so a name with spaces stays one MCI argument.
        Call mciSendString("open """ & Trim(Path) & """ alias " & sALIAS, "", 0, 0)
    End Sub

    Private Sub _play()
        Call mciSendString("play " & sALIAS, "", 0, 0)
        ' Volume is set after play, once the device is open, from the stored value.
        Call mciSendString("setaudio " & sALIAS & " volume to " & iVolume, "", 0, 0)
    End Sub

    Private Sub _stop()
        Call mciSendString("stop " & sALIAS, "", 0, 0)
    End Sub

    Private Sub _close()
        Call mciSendString("close " & sALIAS, "", 0, 0)
    End Sub


End Class
