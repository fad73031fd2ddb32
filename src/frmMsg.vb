Public Class frmMsg

    Public parameterMsg As String

    ''' <summary>
    ''' Mono では MDI 子フォームがオーナーのダイアログに Shown が来ないことがあるので Load で表示する
    ''' </summary>
    Private Sub frmMsg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblMsg.Font = modFont.getDefaulFont()
        lblMsg.Text = parameterMsg
    End Sub

    'クリックで閉じる
    Private Sub frmMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click, lblMsg.Click
        Me.Close()
    End Sub

End Class
