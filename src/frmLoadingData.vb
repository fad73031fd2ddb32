Public Class frmLoadingData

    ''' <summary>
    ''' 「少々お待ちください」画面を閉じる。次に Show したときは新しいインスタンスになる
    ''' </summary>
    Public Sub CloseFrm()
        Me.Close()
    End Sub

End Class
