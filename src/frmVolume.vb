''' <summary>
''' Dialog that shows and edits four volume levels: BGM, sound effects, voice and video. On load
''' each slider is set from its source's getVolume, and every MouseUp or Scroll writes the slider
''' back through the matching setVolume. The BGM, SE and voice sources hold ten times the slider
''' value (slider 0–100, stored 0–1000), while the video volume is used unchanged.
''' </summary>
Public Class frmVolume



    Private Sub frmVolume_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ボタンの無効化
        Me.MaximizeBox = False
        Me.MinimizeBox = False

        modCom.ConIni(Me)

        'BGMの音量
        tb_BGM.Minimum = 0
        tb_BGM.Maximum = 100
        ' One arrow-key or page step moves 10 slider units, which is 100 units of the stored
        ' volume.
        tb_BGM.SmallChange = 10
        tb_BGM.LargeChange = 10
        ' The division gives a Double that is rounded when stored in the Integer Value, so a
        ' stored 505 becomes 50.5 and then 50; a stored value below 0 or above 1000 lands outside
        ' 0–100, and setting Value then throws.
        tb_BGM.Value = Lib_frmBGM.getVolume / 10

        'SEの音量
        tb_SE.Minimum = 0
        tb_SE.Maximum = 100
        tb_SE.SmallChange = 10
        tb_SE.LargeChange = 10
        tb_SE.Value = modSoundSE.getVolume / 10

        '声の音量
        tb_Voice.Minimum = 0
        tb_Voice.Maximum = 100
        tb_Voice.SmallChange = 10
        tb_Voice.LargeChange = 10
        tb_Voice.Value = modSoundVoice.getVolume / 10

        'アニメの音量
        tb_Anime.Minimum = 0
        tb_Anime.Maximum = 100
        tb_Anime.SmallChange = 10
        tb_Anime.LargeChange = 10
        ' No division here, since the video form keeps its volume on the same 0–100 scale as the
        ' slider.
        tb_Anime.Value = frmVideo2.getVolume
    End Sub

    ''' <summary>
    ''' A new volume is applied when the mouse is released and whenever the user scrolls the
    ''' slider by keyboard, mouse wheel or drag.
    ''' </summary>
    Private Sub tb_BGM_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles tb_BGM.MouseUp
        ' Slider 37 is sent as 370, restoring the tenfold scale divided out on load.
        Lib_frmBGM.setVolume(tb_BGM.Value * 10)
    End Sub

    Private Sub tb_SE_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles tb_SE.MouseUp
        modSoundSE.setVolume(tb_SE.Value * 10)
    End Sub

    Private Sub tb_Voice_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles tb_Voice.MouseUp
        modSoundVoice.setVolume(tb_Voice.Value * 10)
    End Sub

    Private Sub tb_Anime_MouseUp1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
     Handles tb_Anime.MouseUp
        ' Passed unscaled, matching the load step for this slider.
        frmVideo2.setVolume(tb_Anime.Value)
    End Sub

    Private Sub tb_BGM_Scroll(sender As Object, e As System.EventArgs) Handles tb_BGM.Scroll
        Lib_frmBGM.setVolume(tb_BGM.Value * 10)
    End Sub

    Private Sub tb_SE_Scroll(sender As Object, e As System.EventArgs) Handles tb_SE.Scroll
        modSoundSE.setVolume(tb_SE.Value * 10)
    End Sub

    Private Sub tb_Voice_Scroll(sender As Object, e As System.EventArgs) Handles tb_Voice.Scroll
        modSoundVoice.setVolume(tb_Voice.Value * 10)
    End Sub

    Private Sub tb_Anime_Scroll(sender As Object, e As System.EventArgs) Handles tb_Anime.Scroll
        frmVideo2.setVolume(tb_Anime.Value)
    End Sub
End Class
