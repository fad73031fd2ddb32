''' <summary>
''' Edits the title-screen settings held in clsTitleScript.Data. On load it copies the stored string
''' values into text boxes and labels, and FileSave copies all of them back and then calls
''' HashToFile. Text boxes hold the font size and the button captions. Labels hold the chosen image,
''' music and sound-effect names: the pick buttons fill them through subFile, and the clear buttons
''' blank them out. The form saves on every close and before moving back, and closing returns
''' control to C_frmMenu, so clsTitleScript is the state this form shares with the rest of the
''' program.
''' </summary>
Public Class C_frmTitle

#Region "フォーム処理"

    ''' <summary>
    ''' Any close, whether from Button1 or the window frame, saves first, so edits are not dropped
    ''' by closing. The menu is shown only after that save.
    ''' </summary>
    Private Sub C_frmTitle_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        '常に保存する
        Call Me.FileSave()

        'メニューを開く
        C_frmMenu.Show()

    End Sub

    ''' <summary>
    ''' Fills a control only when its key exists in Data. A missing key leaves the control's
    ''' designer text in place, and keys not listed here are ignored.
    ''' </summary>
    Private Sub C_frmTitle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        With clsTitleScript
            ' These key strings are repeated in FileSave. Changing one in only one place would
            ' make that value load but not save, or save but not load.
            Const S_FONTSIZE As String = "FontSize"
            Const S_BGIFORM As String = "BGIForm"
            Const S_TEXTNEWGAME As String = "TextNewGame"
            Const S_TEXTLOAD As String = "TextLoad"
            Const S_TEXTSHUTDOWN As String = "TextShutDown"
            Const S_BGIMGNEWGAME As String = "ImgNewGame"
            Const S_BGIMGLOAD As String = "ImgLoad"
            Const S_BGIMGSHUTDOWN As String = "ImgShutDown"
            Const S_BGMFORM As String = "BGMForm"
            Const S_SOUNDEFECTFORM As String = "SoundEfectForm"
            Const S_SOUNDEFECTNEWGAME As String = "SoundEfectNewGame"
            Const S_SOUNDEFECTLOAD As String = "SoundEfectLoad"
            Const S_SOUNDEFECTSHUTDOWN As String = "SoundEfectShutDown"

            ' Loops over the stored keys rather than over the constants, so the order of entries
            ' in Data does not matter.
            For Each Key As Object In .Data.Keys
                ' Key is an Object compared with String constants, so a key matches only when its
                ' text equals a constant. Under the default binary text comparison, for example, a
                ' stored "fontsize" would not fill txtFontSize.
                Select Case Key
                    Case S_FONTSIZE
                        Me.txtFontSize.Text = .Data(Key)
                    Case S_BGIFORM
                        Me.lblBGIForm.Text = .Data(Key)
                    Case S_TEXTNEWGAME
                        Me.txtTextNewGame.Text = .Data(Key)
                    Case S_TEXTLOAD
                        Me.txtTextLoad.Text = .Data(Key)
                    Case S_TEXTSHUTDOWN
                        Me.txtTextShutDown.Text = .Data(Key)
                    Case S_BGIMGNEWGAME
                        Me.lblImgNewGame.Text = .Data(Key)
                    Case S_BGIMGLOAD
                        Me.lblImgLoad.Text = .Data(Key)
                    Case S_BGIMGSHUTDOWN
                        Me.lblImgShutDown.Text = .Data(Key)
                    Case S_BGMFORM
                        Me.lblBGMForm.Text = .Data(Key)
                    Case S_SOUNDEFECTFORM
                        Me.lblSoundEfectForm.Text = .Data(Key)
                    Case S_SOUNDEFECTNEWGAME
                        Me.lblSoundEfectNewGame.Text = .Data(Key)
                    Case S_SOUNDEFECTLOAD
                        Me.lblSoundEfectLoad.Text = .Data(Key)
                    Case S_SOUNDEFECTSHUTDOWN
                        Me.lblSoundEfectShutDown.Text = .Data(Key)
                End Select
            Next Key

        End With
    End Sub

#End Region

#Region "コントロール処理"

    ''' <summary>
    ''' Each import button passes the shared C_frmMenu.fbd and the folder constant for its media
    ''' kind. The three button-image imports share PATH_BUTTON and the four sound-effect imports
    ''' share PATH_SE, so within a group the calls are identical.
    ''' </summary>
    Private Sub btnImportBGI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportBGI.Click
        Call ImportFile(C_frmMenu.fbd, PATH_BGI, Me)
    End Sub
    Private Sub btnImportImgNewGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportImgNewGame.Click
        Call ImportFile(C_frmMenu.fbd, PATH_BUTTON, Me)
    End Sub
    Private Sub btnImportImgLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportImgLoad.Click
        Call ImportFile(C_frmMenu.fbd, PATH_BUTTON, Me)
    End Sub
    Private Sub btnImportImgShutDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportImgShutDown.Click
        Call ImportFile(C_frmMenu.fbd, PATH_BUTTON, Me)
    End Sub
    Private Sub btnImportBGMForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportBGMForm.Click
        Call ImportFile(C_frmMenu.fbd, PATH_BGM, Me)
    End Sub
    Private Sub btnImportSoundEfectForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportSoundEfectForm.Click
        Call ImportFile(C_frmMenu.fbd, PATH_SE, Me)
    End Sub
    Private Sub btnImportSoundEfectNewGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportSoundEfectNewGame.Click
        Call ImportFile(C_frmMenu.fbd, PATH_SE, Me)
    End Sub
    Private Sub btnImportSoundEfectLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportSoundEfectLoad.Click
        Call ImportFile(C_frmMenu.fbd, PATH_SE, Me)
    End Sub
    Private Sub btnImportSoundEfectShutDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportSoundEfectShutDown.Click
        Call ImportFile(C_frmMenu.fbd, PATH_SE, Me)
    End Sub


    ''' <summary>
    ''' Each pick button pairs a folder constant with the label that will hold the choice. That
    ''' label's text, not a text box, is the value FileSave later stores.
    ''' </summary>
    Private Sub btnBGI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBGI.Click
        Call subFile(PATH_BGI, Me.lblBGIForm)
    End Sub
    Private Sub btnImgNewGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImgNewGame.Click
        Call subFile(PATH_BUTTON, Me.lblImgNewGame)
    End Sub
    Private Sub btnImgLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImgLoad.Click
        Call subFile(PATH_BUTTON, Me.lblImgLoad)
    End Sub
    Private Sub btnImgShutDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImgShutDown.Click
        Call subFile(PATH_BUTTON, Me.lblImgShutDown)
    End Sub
    Private Sub btnBGMForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBGMForm.Click
        Call subFile(PATH_BGM, Me.lblBGMForm)
    End Sub
    Private Sub btnSoundEfectForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSoundEfectForm.Click
        Call subFile(PATH_SE, Me.lblSoundEfectForm)
    End Sub
    Private Sub btnSoundEfectNewGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSoundEfectNewGame.Click
        Call subFile(PATH_SE, Me.lblSoundEfectNewGame)
    End Sub
    Private Sub btnSoundEfectLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSoundEfectLoad.Click
        Call subFile(PATH_SE, Me.lblSoundEfectLoad)
    End Sub
    Private Sub btnSoundEfectShutDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSoundEfectShutDown.Click
        Call subFile(PATH_SE, Me.lblSoundEfectShutDown)
    End Sub

    ''' <summary>
    ''' The font size is checked through ChkNum when focus leaves the box, rather than on each
    ''' keystroke.
    ''' </summary>
    Private Sub txtFontSize_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFontSize.LostFocus
        Call ChkNum(Me.txtFontSize)
    End Sub

    ''' <summary>
    ''' Clearing leaves an empty string in the label. FileSave then writes that empty string under
    ''' the key rather than removing the key.
    ''' </summary>
    Private Sub btnClearBGI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearBGI.Click
        Me.lblBGIForm.Text = ""
    End Sub
    Private Sub btnClearImgNewGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearImgNewGame.Click
        Me.lblImgNewGame.Text = ""
    End Sub
    Private Sub btnClearImgLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearImgLoad.Click
        Me.lblImgLoad.Text = ""
    End Sub
    Private Sub btnClearImgShutDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearImgShutDown.Click
        Me.lblImgShutDown.Text = ""
    End Sub
    Private Sub btnClearBGMForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearBGMForm.Click
        Me.lblBGMForm.Text = ""
    End Sub
    Private Sub btnClearSoundEfectForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearSoundEfectForm.Click
        Me.lblSoundEfectForm.Text = ""
    End Sub
    Private Sub btnClearSoundEfectNewGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearSoundEfectNewGame.Click
        Me.lblSoundEfectNewGame.Text = ""
    End Sub
    Private Sub btnClearSoundEfectLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearSoundEfectLoad.Click
        Me.lblSoundEfectLoad.Text = ""
    End Sub
    Private Sub btnClearSoundEfectShutDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearSoundEfectShutDown.Click
        Me.lblSoundEfectShutDown.Text = ""
    End Sub


    ''' <summary>
    ''' Close raises FormClosing, which saves and shows the menu, so nothing else is needed here.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The save runs before frmTitle.FormLoad2, so clsTitleScript already holds this form's current
    ''' values when that call is made.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        'ファイル保存
        Call Me.FileSave()

        frmTitle.FormLoad2()
    End Sub

#End Region

#Region "ファイル出力"

    ''' <summary>
    ''' Assigns all thirteen keys on every call, whatever Load found, and then writes the collection
    ''' out. The values are the raw control text, so the font size is stored exactly as it stands in
    ''' the box.
    ''' </summary>
    Private Sub FileSave()
        With clsTitleScript

            Const S_FONTSIZE As String = "FontSize"
            Const S_BGIFORM As String = "BGIForm"
            Const S_TEXTNEWGAME As String = "TextNewGame"
            Const S_TEXTLOAD As String = "TextLoad"
            Const S_TEXTSHUTDOWN As String = "TextShutDown"
            Const S_BGIMGNEWGAME As String = "ImgNewGame"
            Const S_BGIMGLOAD As String = "ImgLoad"
            Const S_BGIMGSHUTDOWN As String = "ImgShutDown"
            Const S_BGMFORM As String = "BGMForm"
            Const S_SOUNDEFECTFORM As String = "SoundEfectForm"
            Const S_SOUNDEFECTNEWGAME As String = "SoundEfectNewGame"
            Const S_SOUNDEFECTLOAD As String = "SoundEfectLoad"
            Const S_SOUNDEFECTSHUTDOWN As String = "SoundEfectShutDown"

            .Data(S_FONTSIZE) = Me.txtFontSize.Text
            .Data(S_BGIFORM) = Me.lblBGIForm.Text
            .Data(S_TEXTNEWGAME) = Me.txtTextNewGame.Text
            .Data(S_TEXTLOAD) = Me.txtTextLoad.Text
            .Data(S_TEXTSHUTDOWN) = Me.txtTextShutDown.Text
            .Data(S_BGIMGNEWGAME) = Me.lblImgNewGame.Text
            .Data(S_BGIMGLOAD) = Me.lblImgLoad.Text
            .Data(S_BGIMGSHUTDOWN) = Me.lblImgShutDown.Text
            .Data(S_BGMFORM) = Me.lblBGMForm.Text
            .Data(S_SOUNDEFECTFORM) = Me.lblSoundEfectForm.Text
            .Data(S_SOUNDEFECTNEWGAME) = Me.lblSoundEfectNewGame.Text
            .Data(S_SOUNDEFECTLOAD) = Me.lblSoundEfectLoad.Text
            .Data(S_SOUNDEFECTSHUTDOWN) = Me.lblSoundEfectShutDown.Text

            ' HashToFile comes after every assignment, so one write carries all the updated
            ' values. Calling it earlier would write the previous ones.
            .HashToFile()

        End With
    End Sub


#End Region

End Class
