''' <summary>
''' Shows a full-screen video with no player controls and, once it ends or is skipped, hands over to
''' the next form. FormLoad2 must be called to set the clip, volume and target form; because
''' autoStart is on, setting the URL starts playback. A stopped state reported by the player, the
''' skip label and closing the form all go through CloseForm, which stops the player and clears its
''' URL unless modCom.EndGame returns True. The stored volume lets the volume dialog read and change
''' the video volume.
''' </summary>
Public Class frmVideo2
    Private parameterNextForm As String
    ''' <summary>
    ''' On the player's 0–100 scale and passed to it unscaled, unlike the tenfold values of the
    ''' other sound volumes.
    ''' </summary>
    Private iVolume = 50
    ''' <summary>
    ''' Set when the stopped-state handler has already switched forms, so the skip handler can avoid
    ''' switching a second time.
    ''' </summary>
    Private bChangedByStatus As Boolean = False
    Public Sub FormLoad2(ByRef NextForm As String, _
                         ByRef PathAnime As String)

        Me.WindowState = FormWindowState.Maximized
        Me.wmpVideo.uiMode = "none"
        Me.wmpVideo.URL = modComPath.PATH_VIDEO & Trim(PathAnime)
        Me.wmpVideo.settings.volume = iVolume
        parameterNextForm = NextForm

        ' The loading form is closed only after the video source and target form are set.
        frmLoadingData.CloseFrm()
    End Sub

    Private Sub frmVideo2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized

        ' ボタンの無効化
        Me.MinimizeBox = False
        Me.MaximizeBox = False

        Me.wmpVideo.settings.autoStart = True
        Me.lblSkipMovie.AutoSize = True
        Me.lblSkipMovie.ImageAlign = ContentAlignment.MiddleCenter
        Me.lblSkipMovie.Text = "Skip Movie"
        Me.lblSkipMovie.TextAlign = ContentAlignment.MiddleCenter
        Me.lblSkipMovie.BackColor = Color.Transparent
        Me.lblSkipMovie.Font = New Font("Times New Roman", 11)

        modCom.subVolume(lblVolume)

    End Sub

    Private Sub wmpVideo_StatusChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wmpVideo.StatusChange
        If wmpVideo.playState = WMPLib.WMPPlayState.wmppsStopped Then
            Me.CloseForm()
            ' Marks that this path has switched forms; the skip handler checks it once its own
            ' CloseForm call returns.
            bChangedByStatus = True
            modCom.ChangeFrm(parameterNextForm, Me, "")
        End If
    End Sub

    Public Sub setVolume(Vol As Integer)
        iVolume = Vol
        Me.wmpVideo.settings.volume = Vol
    End Sub
    Public Function getVolume()
        getVolume = iVolume
    End Function

    Private Sub lblVolume_Click(sender As System.Object, e As System.EventArgs) Handles lblVolume.Click
        frmVolume.Show()
    End Sub

    Private Sub lblSkipMovie_Click(sender As System.Object, e As System.EventArgs) Handles lblSkipMovie.Click
        ' Cleared first so that only a switch made by the stopped-state handler during CloseForm,
        ' whose stop call can report a stopped state, makes this handler return instead of calling
        ' ChangeFrm again.
        bChangedByStatus = False
        Me.CloseForm()
        If bChangedByStatus Then
            Exit Sub
        End If
        modCom.ChangeFrm(parameterNextForm, Me, "")
    End Sub
    Private Sub frmVideo2_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.CloseForm()
    End Sub
    Private Sub CloseForm()
        Me.wmpVideo.Ctlcontrols.stop()
        ' When EndGame returns True the method returns before the URL is cleared.
        If modCom.EndGame(parameterNextForm, modCom.sNextScriptFile, Me) Then
            Exit Sub
        End If

        Me.wmpVideo.URL = ""

    End Sub

End Class
