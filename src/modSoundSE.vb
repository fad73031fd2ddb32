''' <summary>
''' Plays sound effects through one shared Lib_clsSound, joining the given name to the sound-effect
''' folder, and passes volume get and set straight to that same instance.
''' </summary>
Module modSoundSE

    Private clsSE As Object = New Lib_clsSound

    ''' <summary>
    ''' SE
    ''' </summary>
    ''' <param name="path">末尾の .wav は除く パスはシステムパスを参照お願いします</param>
    ''' <remarks></remarks>
    Public Sub PlaySE(ByRef path As String)

        If Trim(path) = "" Then

            Exit Sub

        End If

        'SE
        Call clsSE.Play(Trim(PATH_SE) & Trim(path))

    End Sub

    Public Sub setVolume(ByVal Vol As Integer)
        clsSE.setVolume(Vol)
    End Sub

    Public Function getVolume() As Integer
        getVolume = clsSE.getVolume
    End Function

End Module
