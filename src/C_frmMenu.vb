''' <summary>
''' A menu form that sends the user to the other editing screens and holds the data-deletion
''' commands. Most buttons copy values into shared parameter fields on the target form, show that
''' form and then close this menu, so anything the next screen needs has to be assigned before Show
''' is called. The two delete buttons run only after the user confirms an OK/Cancel prompt, and
''' errors from the file deletions are ignored. In novel mode, Load hides two panels.
''' </summary>
Public Class C_frmMenu

#Region "Form関連"

    Private Sub btnFrmFukidasi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFrmFukidasi.Click
        C_frmFukidasi.Show()
        Me.Close()
    End Sub

    Private Sub btnFrmNote_Click(sender As Object, e As EventArgs) Handles btnNote.Click
        ' The note and narration buttons open the same form and differ only in this value, so it
        ' is assigned before Show.
        C_frmNoteNarration.parameterKbn = modCom.FORM_NARRAITON_NOTE.NOTE
        C_frmNoteNarration.Show()
        Me.Close()
    End Sub

    Private Sub btnNarration_Click(sender As Object, e As EventArgs) Handles btnNarration.Click
        C_frmNoteNarration.parameterKbn = modCom.FORM_NARRAITON_NOTE.NARAITON
        C_frmNoteNarration.Show()
    End Sub

    Private Sub btnShutDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShutDown.Click
        ' Closes the MDI parent form, which in Windows Forms also closes any MDI child forms it
        ' holds.
        MDIParent1.Close()
    End Sub

    Private Sub C_frmMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Saveファイルに書き込む処理を作っていないため、ノベルモードのときはゲーム時画面の構成やデータは作らない。
        If SIMU_TAK_NOVEL = True Then
            Me.Panel1.Visible = False
            Me.Panel2.Visible = False
        End If
    End Sub

    Private Sub btnSaveLoad_Click(sender As Object, e As EventArgs) Handles btnSaveLoad.Click
        ' The save/load screen is opened with the save button flag set to False and an empty
        ' next-form name.
        frmSaveLoad.parameterShowBtnSave = False
        frmSaveLoad.parameterNextForm = ""
        C_frmSaveLoad.Show()
        Me.Close()
    End Sub

    Private Sub btnFrmConf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFrmConf.Click
        C_frmConf.Show()
        Me.Close()
    End Sub

    Private Sub btnScenario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScenario.Click

        ' For example, "7" passes this check and the range check below, while "0", "100" or "ab"
        ' return silently with no message.
        If Not isNum(Me.txtScenario.Text) Then Exit Sub 'シナリオを数字以外が入力されていたらシナリオ作成ボタンクリック時は何もなし
        If toNum(Me.txtScenario.Text) < 1 Or toNum(Me.txtScenario.Text) > 99 Then Exit Sub 'シナリオが1～99以外ならシナリオ作成ボタンクリック時は何もなし

        ' The padded text is written back into the box and becomes the scenario parameter, and the
        ' episode always starts at "0001".
        Me.txtScenario.Text = Pad0(Me.txtScenario.Text, 2)
        C_frmScenarioMain.parameterScenario = Me.txtScenario.Text
        C_frmScenarioMain.parameterEpisode = "0001"
        C_frmScenarioMain.Show()
        Me.Close()
    End Sub

    Private Sub cmbScenario_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnTitle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTitle.Click
        C_frmTitle.Show()
        Me.Close()
    End Sub

    Private Sub btnDelSaveData_Click(sender As Object, e As EventArgs) Handles btnDelSaveData.Click
        If MsgBox("SaveLoad画面でセーブしたセーブデータを削除します。", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
            subDelSaveData()
            MsgBox("削除しました。")
        End If


    End Sub
    ''' <summary>
    ''' Deletes the .txt files in save slots 1 to 10 of aryPATH_FILE_SAVED and in the auto-save
    ''' folder, and is shared by both delete buttons.
    ''' </summary>
    Private Sub subDelSaveData()

        ' Kill raises an error when no file matches the pattern, so an empty slot would otherwise
        ' stop the loop before the later slots and the auto-save folder are cleared.
        On Error Resume Next

        Dim i As Integer
        ' The save slots 1 through 10.
        For i = 1 To 10
            Kill(aryPATH_FILE_SAVED(i) & "*.txt")
        Next
        Kill(PATH_FILE_SAVED_AUTO & "*.txt")

        ' Turns normal error handling back on so that later errors in the caller are not silently
        ' skipped.
        On Error GoTo 0

    End Sub

    Private Sub btnDelAll_Click(sender As Object, e As EventArgs) Handles btnDelAll.Click
        If MsgBox("すべてのデータを削除します。" & vbCrLf & "削除する前にGameDataフォルダを丸ごとコピペしてバックアップをとっておきましょう。", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then

            'SaveLoadデータを削除する。
            subDelSaveData()

            ' Each folder is cleared independently, so an empty or missing folder does not stop
            ' the rest. Kill removes only files that match "*.*", which leaves subfolders in
            ' place.
            On Error Resume Next
            Kill(PATH_BGI & "*.*")
            Kill(PATH_BGM & "*.*")
            Kill(PATH_BUTTON & "*.*")
            Kill(PATH_CAMPE_SCRIPT & "*.*")
            Kill(PATH_DRAMA_SCRIPT & "*.*")
            Kill(PATH_FACE & "*.*")
            Kill(PATH_FOWORD_IMG & "*.*")
            Kill(PATH_FUKIDASI & "*.*")
            Kill(PATH_IMG_ITEM & "*.*")
            Kill(PATH_IMG_NAME & "*.*")
            Kill(PATH_NARRATION & "*.*")
            Kill(PATH_NOTE & "*.*")
            Kill(PATH_PIECE & "*.*")
            Kill(PATH_SE & "*.*")
            Kill(PATH_SELECT_SCRIPT & "*.*")
            Kill(PATH_SOUND_VOICE & "*.*")
            Kill(PATH_VIDEO & "*.*")
            On Error GoTo 0

            MsgBox("削除しました。")

        End If
    End Sub

    Private Sub btnMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMsg.Click
        MsgBox("メッセージ画面作成機能はまだ作ってません。")
    End Sub

    Private Sub btnMaster_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMaster.Click
        C_frmMaster.Show()
        Me.Close()
    End Sub

    Private Sub btnFrmItemC_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFrmItemC.Click
        C_frmItemC.Show()
        Me.Close()
    End Sub

    Private Sub btnFrmItemE_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFrmItemE.Click
        C_frmItemE.Show()
        Me.Close()
    End Sub

    Private Sub btnFrmUnit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFrmUnit.Click
        C_frmUnit.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The three magic buttons show the same form, and the FORM_MAGIC value (WAZA, ATTACK or
    ''' RECOVER) is the only thing that tells the cases apart here.
    ''' </summary>
    Private Sub btnMagic1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMagic1.Click
        C_frmMagic.parameterKbn = modCom.FORM_MAGIC.WAZA
        C_frmMagic.Show()
        Me.Close()
    End Sub

    Private Sub btnMagic2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMagic2.Click
        C_frmMagic.parameterKbn = modCom.FORM_MAGIC.ATTACK
        C_frmMagic.Show()
        Me.Close()
    End Sub

    Private Sub btnMagic3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMagic3.Click
        C_frmMagic.parameterKbn = modCom.FORM_MAGIC.RECOVER
        C_frmMagic.Show()
        Me.Close()
    End Sub

    Private Sub btnShop_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShop.Click
        MsgBox("ショップ画面作成機能はまだ作ってません。")
    End Sub

    Private Sub btnUnit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnit.Click
        MsgBox("ユニット画面作成機能はまだ作ってません。")
    End Sub

    Private Sub btnTeam_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTeam.Click
        MsgBox("ゲーム開始時部隊編成画面作成機能はまだ作ってません。")
    End Sub

    Private Sub CheckErr_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckErr.Click
        MsgBox("整合性チェック機能はまだ作ってません。")

    End Sub
#End Region

End Class
