' When the form closes, the code builds one tab-separated record tagged "EN", appends it as a new
' last line of the shared oScriptFile, writes that object to sPathFile and then reloads the main
' scenario form. The record's form and script fields come from one of three sources: blanks when
' the game ends, the jump controls when going elsewhere, or the next-form and next-script labels
' otherwise.
Option Explicit On
Partial Public Class C_frmDrama
    Inherits System.Windows.Forms.Form

    Private Sub C_frmDrama_FormClosing(ByVal sender As Object, _
          ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim selectScript() As String
        Dim nextScenario As String
        Dim nextEpisode As String
        Dim nextPage As String
        Dim num As String

        '----------------------------------------------------------------------
        '次の場所を設定
        '----------------------------------------------------------------------
        If cmbGoOther.SelectedIndex >= 0 Then
            ' Only the text before the first colon is used: its characters 0-1 become the episode
            ' and 2-3 the page, so "AB03:..." gives episode "AB" and page "03". That text needs at
            ' least four characters or Substring throws.
            selectScript = Split(cmbGoOther.Items(cmbGoOther.SelectedIndex), ":")
            nextScenario = selectScript(0)
            nextEpisode = nextScenario.Substring(0, 2)
            nextPage = nextScenario.Substring(2, 2)
        Else
            ' With nothing selected, the episode falls back to "DO" and the page to "1".
            nextEpisode = "DO"
            nextPage = "1"
        End If

        Dim sAnime As String
        Dim nextScenarioForm As String
        Dim nextScenarioFile As String
        num = txtGoOtherScenario.Text
        ' The typed text is kept as-is only if isNum accepts it and it lies from 1 to 99.
        ' Otherwise "1" is used, so "150" or "x" become "1" and "7" stays "7".
        If Not isNum(num) Then
            nextScenarioFile = "1"
        ElseIf toNum(num) < 1 Or _
               toNum(num) > 99 Then
            nextScenarioFile = "1"
        Else
            nextScenarioFile = num
        End If
        ' Same rule for the second box, whose value becomes the form number passed to
        ' MakeScriptFileName.
        num = txtGoOtherEpisode.Text
        If Not isNum(num) Then
            nextScenarioForm = "1"
        ElseIf toNum(num) < 1 Or _
               toNum(num) > 99 Then
            nextScenarioForm = "1"
        Else
            nextScenarioForm = num
        End If

        sAnime = ""
        'EN=エンディング

        sAnime = sAnime & "EN" & vbTab
        ' Twelve blank map fields follow the EN tag. Fields are found by position, so the number
        ' and order of tabs must be kept.
        sAnime = sAnime & "" & vbTab   'マップ
        sAnime = sAnime & "" & vbTab   'マップ
        sAnime = sAnime & "" & vbTab   'マップ
        sAnime = sAnime & "" & vbTab   'マップ
        sAnime = sAnime & "" & vbTab   'マップ
        sAnime = sAnime & "" & vbTab   'マップ
        sAnime = sAnime & "" & vbTab   'マップ
        sAnime = sAnime & "" & vbTab   'マップ
        sAnime = sAnime & "" & vbTab   'マップ
        sAnime = sAnime & "" & vbTab   'マップ
        sAnime = sAnime & "" & vbTab   'マップ
        sAnime = sAnime & "" & vbTab   'マップ
        ' The end-game box is checked first, so it wins when both boxes are ticked.
        If chkEndGame.Checked Then
            sAnime = sAnime & "" & vbTab   'フォーム
            sAnime = sAnime & "" & vbTab   '台本
        ElseIf chkGoOther.Checked Then
            sAnime = sAnime & nextEpisode & vbTab   'フォーム
            ' The arguments are passed as episode, scenario file number, form number, page.
            sAnime = sAnime & MakeScriptFileName(nextEpisode, nextScenarioFile, nextScenarioForm, nextPage) & vbTab   '台本
        Else
            sAnime = sAnime & lblNextForm.Text & vbTab   'フォーム
            sAnime = sAnime & lblNextScriptFile.Text & vbTab   '台本
        End If
        ' The anime label is copied whichever branch above ran.
        sAnime = sAnime & lblNextAnime.Text & vbTab   'アニメ
        sAnime = sAnime & "" & vbTab   '仲間にする人
        sAnime = sAnime & "" & vbTab   '仲間にしない人
        sAnime = sAnime & "" & vbTab   '仲間メンバー全員
        sAnime = sAnime & "" & vbTab   '新メンバー全員
        sAnime = sAnime & "" & vbTab   '仲間にする敵
        sAnime = sAnime & "" & vbTab   '仲間にする敵は最後のみ？
        sAnime = sAnime & "" & vbTab   '仲間にしないユニット全員
        sAnime = sAnime & "" & vbTab   '仲間にしないユニットは最後のみ？
        sAnime = sAnime & "" & vbTab   '消えるユニット全員
        sAnime = sAnime & "" & vbTab   '消える
        sAnime = sAnime & "" & vbTab   '仲間にするアイテム
        sAnime = sAnime & "" & vbTab   '個数
        sAnime = sAnime & "" & vbTab   '仲間にしないアイテム
        sAnime = sAnime & "" & vbTab   '個数
        sAnime = sAnime & "" & vbTab   '無ければ使わない
        sAnime = sAnime & "" & vbTab   '個数
        sAnime = sAnime & "" & vbTab   '全部消す
        sAnime = sAnime & "" & vbTab   '金額
        sAnime = sAnime & "" & vbTab   'システムフラグID
        sAnime = sAnime & "" & vbTab   'システムフラグA
        sAnime = sAnime & "" & vbTab   'システムフラグone
        sAnime = sAnime & "" & vbTab   'システムフラグB
        sAnime = sAnime & "" & vbTab   'システムフラグtwo
        sAnime = sAnime & "" & vbTab   'フラグA
        sAnime = sAnime & "" & vbTab   'フラグone
        sAnime = sAnime & "" & vbTab   'フラグB
        sAnime = sAnime & "" & vbTab   'フラグtwo
        sAnime = sAnime & "" & vbTab   '訓練可能なエリアをセットする
        sAnime = sAnime & "" & vbTab   '訓練可能なキャラをセットする
        sAnime = sAnime & "" & vbTab   '訓練可能なダンジョンをセットする
        sAnime = sAnime & "" & vbTab   '訓練可能なアイテムをセットする
        sAnime = sAnime & "" & vbTab   '訓練可能な魔法をセットする
        sAnime = sAnime & "" & vbTab
        sAnime = sAnime & "" & vbTab
        sAnime = sAnime & "" & vbTab
        ' The final field has no trailing tab.
        sAnime = sAnime & ""
        With oScriptFile
            ' LastIndex is raised before the store, so the record takes a new slot and existing
            ' lines are left as they were.
            .LastIndex = .LastIndex + 1
            .Line(.LastIndex) = sAnime
        End With
        WriteScriptFile(sPathFile, oScriptFile)
        ' This runs after WriteScriptFile, so the reload comes only once the appended record is on
        ' disk.
        C_frmScenarioMain.subLoad()
    End Sub
End Class
