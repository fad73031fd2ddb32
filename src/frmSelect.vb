''' <summary>
''' Builds a selection screen from a tab-separated script file, then waits for the player to pick
''' one of up to five buttons. FormLoad2 reads the file named by the shared sNextScriptFile,
''' DrawForm applies each line by its first field, and then the loading form is closed. DrawForm
''' needs Buttons.oBtn, which is filled by the Load handler. BU lines fill the buttons in order and
''' store each button's sound, next form, next script and animation in parallel arrays. A click
''' passes its slot to sub_btn_click, which sets sNextScriptFile and changes form, while an EN line
''' changes form without waiting for a click.
''' </summary>
Public Class frmSelect
    ''' <summary>
    ''' Holds the loaded script lines; DrawForm also uses its inx field as the loop counter.
    ''' </summary>
    Private oScriptFile As Structure_ScriptFile

    ''' <summary>
    ''' Parallel arrays indexed by button slot; inx is the next free slot while DrawForm runs and is
    ''' reset to 0 afterwards.
    ''' </summary>
    Private Structure strctur_Buttons
        Public oBtn() As Button
        Public inx As Integer
        Public SE() As String
        Public NextForm() As String
        Public NextScriptFile() As String
        Public NextAnime() As String
    End Structure
    Private Buttons As strctur_Buttons

    ''' <summary>
    ''' The loading form is closed only after DrawForm, so it stays up while the screen is being
    ''' built.
    ''' </summary>
    Sub FormLoad2()
        Me.WindowState = FormWindowState.Maximized
        oScriptFile = ReadScriptFile(PATH_SELECT_SCRIPT & sNextScriptFile, oScriptFile, MAX_LINE_ON_SELECT_SCRIPT_FILE)
        DrawForm()
        '------------------------------------------------
        '　ロードフォームを閉じる
        frmLoadingData.CloseFrm()
    End Sub


    ''' <summary>
    ''' lblNote keeps AutoSize off so that the size set by setSize in DrawForm is not overridden by
    ''' its text.
    ''' </summary>
    Private Sub frmSelect_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.ControlBox = False

        '汎用描画初期化
        ConIni(Me)

        Dim oFont As Font

        lblNoteBase.BackColor = Color.Transparent

        oFont = getDefaulFont()
        btn0.Font = oFont
        btn1.Font = oFont
        btn2.Font = oFont
        btn3.Font = oFont
        btn4.Font = oFont
        lblNote.Font = oFont

        btn0.AutoSize = True
        btn1.AutoSize = True
        btn2.AutoSize = True
        btn3.AutoSize = True
        btn4.AutoSize = True
        lblNote.AutoSize = False

        ' ReDim to 5 gives indices 0 to 5, though only slots 0 to 4 get buttons.
        ReDim Buttons.SE(5)
        ReDim Buttons.NextForm(5)
        ReDim Buttons.NextScriptFile(5)
        ReDim Buttons.NextAnime(5)
        ReDim Buttons.oBtn(5)
        Buttons.oBtn(0) = Me.btn0
        Buttons.oBtn(1) = Me.btn1
        Buttons.oBtn(2) = Me.btn2
        Buttons.oBtn(3) = Me.btn3
        Buttons.oBtn(4) = Me.btn4

        'ボリューム
        subVolume(lblVolume)
    End Sub

    Private Sub DrawForm()
        Dim sLine As String
        Dim sScriptFileLIne() As String
        Dim sNameNext As String
        Dim sDivision As String
        Dim s As String
        sNameNext = ""
        ReDim sScriptFileLIne(13)
        For i As Integer = 0 To 12 Step 2
            sScriptFileLIne(i) = ""
        Next i

        'ボタンずらーと初期化
        For Buttons.inx = 0 To 4
            ' All buttons start hidden on each draw so that only those given by BU records appear.
            Buttons.oBtn(Buttons.inx).Visible = False
        Next Buttons.inx
        Buttons.inx = 0
        For oScriptFile.inx = 0 To oScriptFile.LastIndex
            ' Fields used are 0 kind, 1 image, 2 BGM, 3 SE, 7 font, 8 note layout key, 9 text, 10
            ' next form, 11 next script and 12 animation. Field 2 is read for every line before
            ' the kind is checked, so each line needs at least three fields.
            sScriptFileLIne = Split(oScriptFile.Line(oScriptFile.inx), vbTab)
            'BGM
            Lib_frmBGM.PlayBGM(sScriptFileLIne(2))

            'Start the form.
            '---------------------------------------------------------
            sDivision = sScriptFileLIne(0)
            Select Case sDivision
                ' sNextScriptFile is set before ChangeFrm so the next form can read it; the loop
                ' still continues afterwards.
                Case "EN"
                    'set the name of the next files.
                    sNextScriptFile = Trim(sScriptFileLIne(11))
                    'change form.
                    ChangeFrm(sScriptFileLIne(10), Me, "")

                ' Sets the background image and plays the sound effect.
                Case "FO"
                    SetBGI(Me, PATH_BGI, sScriptFileLIne(1))
                    'play SE
                    PlaySE(sScriptFileLIne(3))

                ' The note is shown if either its text or its image field is non-blank; field 8
                ' selects the base image, position and size from clsMasterConfNote, with defaults
                ' passed alongside.
                Case "NO"
                    'if noteがNULLならば　非表示
                    If Not (Trim(sScriptFileLIne(9)) = "") Or Not (Trim(sScriptFileLIne(1)) = "") Then
                        'フォント
                        lblNote.Font = getFont(sScriptFileLIne(7))
                        'テキスト
                        lblNote.Text = Replace(sScriptFileLIne(9), "<BR>", vbCrLf)
                        lblNote.Show()
                        'Base（ボタンの大きさに合わせている为画像は変わらないが、高さが変わると・・・）
                        SetBGI(lblNote, PATH_NOTE, sScriptFileLIne(1))

                        s = sScriptFileLIne(8)

                        With clsMasterConfNote
                            'base image
                            SetBGI(lblNoteBase, PATH_NOTE, .Img(s))
                            'location
                            setLocation(lblNote, DEFAULT_LOCATION_NOTE_X, DEFAULT_LOCATION_NOTE_Y, _
                                        .LocationX(s), .LocationY(s))
                            'size
                            setSize(lblNote, DEFAULT_NOTE_WIDTH, DEFAULT_NOTE_HEIGHT, _
                                    .Width(s), .Height(s))
                        End With

                        ' If the base image is taller than its label, the label grows upward. With
                        ' height 100 and image height 140, Top moves up by 40 and Height becomes
                        ' 140, so the bottom edge stays where it was.
                        If lblNoteBase.Image IsNot Nothing Then
                            If lblNoteBase.Height < lblNoteBase.Image.Height Then
                                lblNoteBase.Top = lblNoteBase.Top - (lblNoteBase.Image.Height - lblNoteBase.Height)
                                lblNoteBase.Height = lblNoteBase.Image.Height
                            End If
                        End If
                    Else
                        lblNote.Hide()
                    End If


                Case "BU"
                    'check if the number of the button records is over.
                    If Buttons.inx > 4 Then
                        ' A sixth BU line reports an error and stops drawing; the five buttons
                        ' already filled stay shown.
                        ErrMsg("button records on ScriptFile is to meny.", sNextScriptFile) : Exit Sub
                    End If

                    SetBGI(Buttons.oBtn(Buttons.inx), PATH_BUTTON, sScriptFileLIne(1))
                    'font
                    Buttons.oBtn(Buttons.inx).Font = getFont(sScriptFileLIne(7))
                    'text
                    Buttons.oBtn(Buttons.inx).Text = Replace(sScriptFileLIne(9), "<BR>", vbCrLf)
                    'show the command
                    Buttons.oBtn(Buttons.inx).Visible = True

                    'SEをbuttonごとに変える！
                    Buttons.SE(Buttons.inx) = sScriptFileLIne(3)

                    'nextform
                    Buttons.NextForm(Buttons.inx) = sScriptFileLIne(10)
                    '流用する台詞ファイル
                    Buttons.NextScriptFile(Buttons.inx) = sScriptFileLIne(11)
                    'Anime
                    Buttons.NextAnime(Buttons.inx) = sScriptFileLIne(12)

                    ' Buttons are filled in file order, btn0 to btn4. Any slots left unfilled stay
                    ' hidden from the start of DrawForm.
                    Buttons.inx = Buttons.inx + 1

                Case Else
                    ' An unknown kind stops drawing, so later lines are not applied.
                    ErrMsg("division in ScriptFile is wrong. " & vbCrLf & vbCrLf & _
                           oScriptFile.Line(oScriptFile.inx), _
                           sNextScriptFile) : Exit Sub
            End Select
        Next oScriptFile.inx
        ' Resets the slot counter so the next DrawForm starts filling at btn0.
        Buttons.inx = 0
    End Sub


    ''' <summary>
    ''' Uses the values that DrawForm stored for this slot; the next script name is trimmed before
    ''' it is stored in the shared variable.
    ''' </summary>
    Private Sub sub_btn_click(inx As Integer)
        'se
        PlaySE(Buttons.SE(inx))
        'next files
        sNextScriptFile = Trim(Buttons.NextScriptFile(inx))

        'change the form
        ChangeFrm(Buttons.NextForm(inx), Me, Buttons.NextAnime(inx))
    End Sub

    ''' <summary>
    ''' Each button handler passes its own slot number, matching the order used in the Load handler.
    ''' </summary>
    Private Sub btn0_Click(sender As System.Object, e As System.EventArgs) Handles btn0.Click
        sub_btn_click(0)
    End Sub

    Private Sub btn1_Click(sender As System.Object, e As System.EventArgs) Handles btn1.Click
        sub_btn_click(1)
    End Sub

    Private Sub btn2_Click(sender As System.Object, e As System.EventArgs) Handles btn2.Click
        sub_btn_click(2)
    End Sub

    Private Sub btn3_Click(sender As System.Object, e As System.EventArgs) Handles btn3.Click
        sub_btn_click(3)
    End Sub

    Private Sub btn4_Click(sender As System.Object, e As System.EventArgs) Handles btn4.Click
        sub_btn_click(4)
    End Sub

    ''' <summary>
    ''' Clicking the volume label opens the volume form.
    ''' </summary>
    Private Sub lblVolume_Click(sender As System.Object, e As System.EventArgs) Handles lblVolume.Click
        frmVolume.Show()
    End Sub

End Class
