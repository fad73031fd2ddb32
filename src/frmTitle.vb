' Title screen: the Load handler sets the form's controls, background and volume label, and hides
' the creator button when PLAYER is set, while FormLoad2 later maximizes the window, dresses the
' three main buttons with images and text from clsTitleScript.Data, starts music and closes
' frmLoadingData. The buttons then branch: new game resets the tables and hands control to
' frmDrama, load opens frmSaveLoad, and shut down closes MDIParent1.
Imports System.Windows.Forms

Public Class frmTitle

	'frmLoadingData_FormClosedのイベント後に真の処理開始
	Public Sub FormLoad2()
		Me.WindowState = FormWindowState.Maximized
		' AutoSize lets each button grow to fit the text set from the script below.
		btnNewGame.AutoSize = True
		btnLoad.AutoSize = True
		btnShutDown.AutoSize = True
		SetBGI(btnNewGame, PATH_BUTTON, clsTitleScript.Data("ImgNewGame"))
		SetBGI(btnLoad, PATH_BUTTON, clsTitleScript.Data("ImgLoad"))
		SetBGI(btnShutDown, PATH_BUTTON, clsTitleScript.Data("ImgShutDown"))
		btnNewGame.Text = clsTitleScript.Data("TextNewGame")
		btnLoad.Text = clsTitleScript.Data("TextLoad")
		btnShutDown.Text = clsTitleScript.Data("TextShutDown")

		Lib_frmBGM.PlayBGM(clsTitleScript.Data("BGMForm"))
		PlaySE(clsTitleScript.Data("SoundEfectForm"))
		frmLoadingData.CloseFrm()
	End Sub

	Private Sub frmTitle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Me.ControlBox = False
		ConIni(Me)
		SetBGI(Me, PATH_BGI, clsTitleScript.Data("BGIForm"))
		subVolume(lblVolume)
		btnCreator.Text = "ゲーム作成画面起動"
		If PLAYER Then
			btnCreator.Visible = False
		End If
	End Sub


	Private Sub btnNewGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewGame.Click
		PlaySE(clsTitleScript.Data("SoundEfectNewGame"))
		' Stamps the start time of this new play.
		datetimeStart = Now
		frmSaveLoad.Hide()
		' A new game starts from FileStartGame's tables, not from those of the last play.
		PlayresToHash(PATH_FILE_START_GAME)
		sNextScriptFile = FIRST_SCRIPT_FILE
		CloseFrm(Me)
		frmDrama.FormLoad2(Nothing)
	End Sub


	Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
		PlaySE(clsTitleScript.Data("SoundEfectLoad"))
		' Set before Show so frmSaveLoad has the flag when it opens.
		frmSaveLoad.parameterShowBtnSave = False
		frmSaveLoad.Show()
	End Sub


	Private Sub btnShutDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShutDown.Click
		PlaySE(clsTitleScript.Data("SoundEfectShutDown"))
		MDIParent1.Close()
	End Sub

	Private Sub lblVolume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblVolume.Click

		frmVolume.Show()
	End Sub

	Private Sub btnCreator_Click(sender As System.Object, e As System.EventArgs) Handles btnCreator.Click
		' The shared BORDER_STYLE changes before C_frmMenu opens, and nothing here resets it.
		BORDER_STYLE = Windows.Forms.BorderStyle.FixedSingle
		C_frmMenu.Show()
	End Sub
End Class
