''' <summary>
''' Plays voice clips through one shared Lib_clsSound, joining the given name to the voice folder,
''' and passes volume get and set straight to that same instance, separate from sound effects.
''' </summary>
Module modSoundVoice

    Private clsSV As Object = New Lib_clsSound

    ''' <summary>
    ''' Voice
    ''' </summary>
    ''' <param name="path">末尾の .wav は除く パスはシステムパスを参照お願いします</param>
    ''' <remarks></remarks>
    Public Sub PlaySoundVoice(ByRef path As String)

        If Trim(path) = "" Then

            Exit Sub

        End If

        'voice
        Call clsSV.Play(Trim(PATH_SOUND_VOICE) & Trim(path))

    End Sub

    Public Sub setVolume(ByVal Vol As Integer)
        clsSV.setVolume(Vol)
    End Sub

    Public Function getVolume() As Integer
        getVolume = clsSV.getVolume
    End Function



End Module
