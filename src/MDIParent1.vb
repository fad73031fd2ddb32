' Starts the main MDI window. Startup stops if the GameData folder is missing or another copy is
' running. Otherwise it shows a loading form and runs SetPath and FileToHash. It then copies the
' font and text-area layout defaults from clsSystemInit into globals and attaches each game form
' as a minimized MDI child. Timer1 fires once after loading to call frmTitle.FormLoad2.
' SizeChanged keeps the window from growing past WINDOW_WIDTH by WINDOW_HEIGHT.
Imports Microsoft.VisualBasic.FileSystem

Public Class MDIParent1

    Private Sub MDIParent1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'GameDataディレクトリが無ければプログラム終了
        If Dir(Application.StartupPath & "\GameData", vbDirectory) = "" Then
            MsgBox("GameDataフォルダがありません。GameDataフォルダとStartGame.exeを同じフォルダにおいてください。")
            ' Exit Sub keeps the rest of the startup from running on a form that is closing.
            Me.Close()
            Exit Sub
        End If

        '二重起動している場合はアプリケーションを終了する
        If Lib_mod.PrevInstance Then
            MsgBox("SimuTak is still running. You can't run more than one instance of SimuTak.")
            Me.Close()
            Exit Sub
        End If

        '起動中は「少々お待ちください」の画面を表示しておく
        frmLoadingData.Location = Me.Location 'MDI親フォームの座標にする
        frmLoadingData.Show()

        'フォルダ等のパスを設定
        Call SetPath()
        'フォルダ等の情報をハッシュテーブルに読み込む
        Call FileToHash()
        'デフォルトフォントを変数に設定する
        SetDefaulFont(clsSystemInit.Data("Font"), clsSystemInit.Data("FontSize"))
        'デフォルト表示座標を設定する
        'showLocationAllの中を見るとわかるが
        'ここで設定するLocationはプロパティウインドウで設定したLocationではない
        'showLocationAllを実行した時のLocationのDefaultとして
        '設定するという意味である。
        'ゲームの座標
        DEFAULT_LOCATION_VOICE_X = clsSystemInit.Data("LocationVoiceX")
        DEFAULT_LOCATION_VOICE_Y = clsSystemInit.Data("LocationVoiceY")
        DEFAULT_VOICE_WIDTH = clsSystemInit.Data("VoiceWidth")
        DEFAULT_VOICE_HEIGHT = clsSystemInit.Data("VoiceHeight")
        DEFAULT_LOCATION_NAME_X = clsSystemInit.Data("LocationNameX")
        DEFAULT_LOCATION_NAME_Y = clsSystemInit.Data("LocationNameY")
        DEFAULT_NAME_WIDTH = clsSystemInit.Data("NameWidth")
        DEFAULT_NAME_HEIGHT = clsSystemInit.Data("NameHeight")
        DEFAULT_LOCATION_NARRATION_X = clsSystemInit.Data("LocationNarrationX")
        DEFAULT_LOCATION_NARRATION_Y = clsSystemInit.Data("LocationNarrationY")
        DEFAULT_NARRATION_WIDTH = clsSystemInit.Data("NarrationWidth")
        DEFAULT_NARRATION_HEIGHT = clsSystemInit.Data("NarrationHeight")
        DEFAULT_LOCATION_NOTE_X = clsSystemInit.Data("LocationNoteX")
        DEFAULT_LOCATION_NOTE_Y = clsSystemInit.Data("LocationNoteY")
        DEFAULT_NOTE_WIDTH = clsSystemInit.Data("NoteWidth")
        DEFAULT_NOTE_HEIGHT = clsSystemInit.Data("NoteHeight")
        'フォームを貼り付けるで貼る
        Call IniFrm(frmTitle)
        ' The tick can only run after this handler returns, so FormLoad2 runs after all the child
        ' forms below have been attached.
        Timer1.Enabled = True
        Call IniFrm(frmCampe)
        Call IniFrm(frmDrama)
        Call IniFrm(frmEquipment)
        Call IniFrm(frmSelect)
        Call IniFrm(frmShop)
        Call IniFrm(frmUnit)
        Call IniFrm(frmVideo2)

        Me.Width = WINDOW_WIDTH
        Me.Height = WINDOW_HEIGHT
        Me.Text = "SimuTak"
        MaximizeBox = False

        Lib_frmBGM.tmrBGM.Enabled = True
    End Sub

    ''' <summary>
    ''' Each form is shown and then minimized, so it exists as a child inside this window without
    ''' covering the others.
    ''' </summary>
    Private Sub IniFrm(ByRef oFrm As Form)
        With oFrm
            .MdiParent = Me
            .BackgroundImageLayout = ImageLayout.Center


            .Text = "SimuTak"

            .BackColor = Color.White

            .Show()
            .WindowState = FormWindowState.Minimized
        End With
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disabling the timer first makes it fire once, so FormLoad2 runs a single time.
        Timer1.Enabled = False

        frmTitle.FormLoad2()
    End Sub

    '最大化を禁止する
    Private Sub MDIParent1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        Dim newFSize As Size
        ' Or checks both sides. If either side is over its limit, both are reset to the fixed
        ' size, so maximizing snaps back to WINDOW_WIDTH by WINDOW_HEIGHT. Smaller sizes are left
        ' alone.
        If Me.Height > WINDOW_HEIGHT Or Me.Width > WINDOW_WIDTH Then
            With newFSize
                .Width = WINDOW_WIDTH
                .Height = WINDOW_HEIGHT
            End With
            Me.Size = newFSize
        End If
    End Sub
End Class
