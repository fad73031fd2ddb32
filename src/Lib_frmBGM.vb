''' <summary>
''' Plays background music through a Lib_clsSound instance and restarts it whenever it stops.
''' PlayBGM adds PATH_BGM in front of the file name and plays the result only if it differs from
''' PathPlayingFile. It then records that path and starts tmrBGM. Every 700 ms the tick replays the
''' recorded path while clsBGM.Status is 2. StopBGM closes the sound and stops the timer.
''' </summary>
Public Class Lib_frmBGM

    Dim clsBGM
    Dim PathPlayingFile As String
    'DirectSound音源を再生するコンストラクタ
    Sub New()


        clsBGM = New Lib_clsSound
        ' この呼び出しは、Windows フォーム デザイナで必要です。

        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub
    '音楽の再生を監視する
    Private Sub tmrBGM_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrBGM.Tick
        'SEの終了を待つ
        If clsBGM.Status = 2 Then
            '再生中のBGMの再生を再開
            clsBGM.Play(PathPlayingFile)
        End If
    End Sub
    Private Sub frmBGM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tmrBGM.Stop()
        tmrBGM.Interval = 700    'BGM監視間隔
    End Sub
    Sub PlayBGM(ByVal sPath As String)
        '記録されているPathが入っていれば
        If Trim(sPath) = "" Then Exit Sub

        'BGMのディレクトリ+音声ファイル名が不一致なら（再生中でなければ）再生開始
        If Trim(PATH_BGM) & Trim(sPath) <> PathPlayingFile Then
            ' Repeating a request for the recorded track leaves playback alone, because only a
            ' different full path reaches Play.
            clsBGM.Play(Trim(PATH_BGM) & Trim(sPath))
            PathPlayingFile = Trim(PATH_BGM) & Trim(sPath)
            tmrBGM.Start()
        End If
    End Sub
    Sub StopBGM()
        clsBGM.Close()
        tmrBGM.Stop()
    End Sub
    Sub setVolume(ByVal Vol As Integer)
        clsBGM.setVolume(Vol)
    End Sub
    Function getVolume() As Object
        getVolume = clsBGM.getVolume
    End Function

End Class
