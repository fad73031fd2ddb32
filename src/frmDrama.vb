' Plays a tab-separated scenario script on a maximized form, one script line per click. FormLoad2
' either reads the script from the file named by sNextScriptFile or takes a supplied object,
' stores it in oScriptFile and draws the first line. After that, a click on the form or on any of
' its display controls calls DrawForm2. DrawForm2 reads the line at oScriptFile.inx, advances inx,
' applies the line's sound, party, skill, money and item effects, then shows a title image, a
' voice line or a narration according to the first field. An EN line stores the next script name
' in sNextScriptFile and hands control to another form, so a later FormLoad2 with no object reads
' that file.
Imports SimuTukuReru.ModFont
Imports SimuTukuReru.ModCom
Imports SimuTukuReru.ModComPath
Imports SimuTukuReru.ModComCopyOfFile
Public Class frmDrama
    ''' <summary>
    ''' Trimmed name of the background now on the form, compared with field 1 of each line so an
    ''' unchanged background is not loaded again.
    ''' </summary>
    Private sCurrentBGI As String
    ''' <summary>
    ''' The loaded script: inx is the index of the next line DrawForm2 will read, and LastIndex is
    ''' the last readable index.
    ''' </summary>
    Private oScriptFile As Structure_ScriptFile
    ''' <remarks>
    ''' 引数がnullの場合は、PATH_DRAMA_SCRIPT\sNextScriptFileの名前のファイルを読み込む。
    ''' 以外の場合はoSFを使用して描画処理を行う。
    ''' </remarks>
    Public Sub FormLoad2(ByRef oSF As Object)
        Me.WindowState = FormWindowState.Maximized

        ' With no object, the script is read from the drama script folder under the name left in
        ' sNextScriptFile, for example by an earlier EN line, up to MAX_LINE_ON_DRAMA_SCRIPT_FILE
        ' lines.
        If oSF Is Nothing Then
            oScriptFile = ReadScriptFile(PATH_DRAMA_SCRIPT & sNextScriptFile, oScriptFile, MAX_LINE_ON_DRAMA_SCRIPT_FILE)
        Else
            oScriptFile = oSF
        End If
        ' The first line is drawn before the loading form closes, so the first scene is already in
        ' place when that form goes away.
        DrawForm2()
        frmLoadingData.CloseFrm()
    End Sub

    Private Sub frmDrama_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Me.btnKaihatu1.Visible = False
        Me.btnShowFrmDebug.Visible = False

        Me.ControlBox = False
        ConIni(Me)

        Me.lblFowordImg.BackColor = Color.Transparent
        Me.lblNarrationBase.BackColor = Color.Transparent
        Me.picFace.BackColor = Color.MidnightBlue
        Me.lblFukidasi.BackColor = Color.MidnightBlue
        Me.lblName.BackColor = Color.MidnightBlue
        Me.lblNameBase.BackColor = Color.MidnightBlue

        Me.lblFowordImg.ImageAlign = ContentAlignment.BottomCenter
        Me.lblFukidasi.TextAlign = ContentAlignment.MiddleCenter
        Me.lblVoice.TextAlign = ContentAlignment.TopLeft
        subVolume(lblVolume)

        ' The save/load label is shown only when SIMU_TAK_NOVEL is set.
        If SIMU_TAK_NOVEL Then
            Me.lblSaveLoad.Visible = True
        Else
            Me.lblSaveLoad.Visible = False
        End If

        Me.lblNarration.TextAlign = ContentAlignment.TopLeft
    End Sub

    Public Sub DrawForm2()
        ' Once every line has been read, further clicks change nothing.
        If oScriptFile.inx > oScriptFile.LastIndex Then
            Exit Sub
        End If
        Dim k As Integer, h As Integer
        Dim s() As String
        ReDim s(52)
        For k = 0 To 51 Step 2
            s(k) = ""
        Next
        ' This returns before inx is advanced, so every click handler lands on this same line
        ' again and returns here at once.
        If Trim(oScriptFile.Line(oScriptFile.inx)) = "" Then
            Exit Sub
        End If
        ' Fields are read at indexes up to 51, so each non-blank line needs at least 52
        ' tab-separated fields.
        s = Split(oScriptFile.Line(oScriptFile.inx), vbTab) 'シナリオファイルから一行読み込む
        ' inx moves on before any effect is applied, so the next call reads the next line even
        ' when this one ends in the EN branch or the error message.
        oScriptFile.inx += 1
        ' Sound fields 3, 4 and 5 are passed on every line, whatever its division.
        Lib_frmBGM.PlayBGM(s(3))
        PlaySE(s(4))
        PlaySoundVoice(s(5))

        Dim u As clsUnit3
        k = clsUnitPlayres.getIndexFromID(s(16))
        ' If field 16 names a known unit, fields 17 to 23, 38 and 39 replace its values outright,
        ' and fields 24 to 37 are added as increments: a unit at LV 5 with field 24 set to "2"
        ' ends at LV 7.
        If k >= 0 Then
            u = clsUnitPlayres
            u.Job(k) = s(22)
            u.Health(k) = s(23)

            u.UnitType(k) = s(38)

            'データベースを上書き
            u.Name(k) = s(17)
            u.Position(k) = s(18)
            u.Note(k) = s(19)
            u.Img(k) = s(20)
            u.Sex(k) = s(21)

            u.ImgPiece(k) = s(39)

            'ステータスを加算
            u.LV(k) += Lib_mod.toNum(s(24))
            u.Experience(k) += Lib_mod.toNum(s(25))
            u.MaxHP(k) += Lib_mod.toNum(s(26))
            u.MaxMP(k) += Lib_mod.toNum(s(27))
            u.Powor(k) += Lib_mod.toNum(s(28))
            u.MagicPowor(k) += Lib_mod.toNum(s(29))
            u.Guard(k) += Lib_mod.toNum(s(30))
            u.MagicGuard(k) += Lib_mod.toNum(s(31))
            u.Instantaneous(k) += Lib_mod.toNum(s(32))
            u.Tecnic(k) += Lib_mod.toNum(s(33))
            u.Reflexes(k) += Lib_mod.toNum(s(34))
            u.Charm(k) += Lib_mod.toNum(s(35))
            u.MovingRange(k) += Lib_mod.toNum(s(36))
            u.MaxRound(k) += Lib_mod.toNum(s(37))

            ' This runs after all the additions, so it sees the updated values.
            u.SumStatus1(k)

            u = Nothing
        End If

        ' Fields 40/41, 42/43 and 44/45 are ID and AbleToUse pairs for matter attacks, magic
        ' attacks and recovery magic; an ID that is not found (index below 0) leaves that list
        ' untouched.
        h = clsMatterAttack.getIndexFromID(s(40))
        If h >= 0 Then
            clsMatterAttack.AbleToUse(h) = s(41)
        End If

        h = clsMagicAttack.getIndexFromID(s(42))
        If h >= 0 Then
            clsMagicAttack.AbleToUse(h) = s(43)
        End If

        h = clsMagicRecovery.getIndexFromID(s(44))
        If h >= 0 Then
            clsMagicRecovery.AbleToUse(h) = s(45)
        End If
        ' Money, item C (ID 47, amount 48), item E (ID 49, amount 50) and the record in field 51
        ' are applied only when their first field is non-empty.
        If s(46) <> "" Then
            clsMoneyPlayres.Money = clsMoneyPlayres.Money + Lib_mod.toNum(s(46))
        End If
        If s(47) <> "" Then
            clsItemCPlayres.AddAmount(s(47), s(48))
        End If
        If s(49) <> "" Then
            clsItemEPlayres.AddAmount(s(49), s(50))
        End If
        If s(51) <> "" Then
            clsUnitPlayres.AddRecord(s(51))
        End If

        ' Both sides are trimmed before comparing, so names that differ only by spaces count as
        ' the same background.
        If Trim(sCurrentBGI) <> Trim(s(1)) Then
            SetBGI(Me, modComPath.PATH_BGI, s(1))
            sCurrentBGI = s(1)
        End If

        Select Case s(0)
            ' TI shows only the image from field 2 over the background and hides every dialogue
            ' control.
            Case "TI"
                SetBGI(Me.lblFowordImg, modComPath.PATH_FOWORD_IMG, s(2))
                Me.lblFowordImg.Show()

                Me.lblVoice.Hide()
                Me.picFace.Hide()
                Me.lblNarration.Hide()
                Me.lblNarrationBase.Hide()
                Me.lblName.Hide()
                Me.lblFukidasi.Hide()

                Me.lblNameBase.Hide()
            ' VO takes the face from field 6 and the speaker name from field 7. Field 8 is the ID
            ' looked up in clsMasterConfVoice for the bubble and name images and for the positions
            ' and sizes of the voice and name labels.
            Case "VO"
                SetBGI(Me.lblFowordImg, PATH_FOWORD_IMG, s(2))
                SetBGI(Me.picFace, PATH_FACE, s(6))

                With clsMasterConfVoice
                    Dim id As String = s(8)
                    SetBGI(Me.lblFukidasi, PATH_FUKIDASI, .ImgFukidasi(id))
                    SetBGI(Me.lblName, PATH_IMG_NAME, .ImgForwardName(id))
                    SetBGI(Me.lblVoice, PATH_FUKIDASI, .ImgForwardFukidasi(id))
                    SetBGI(Me.lblNameBase, PATH_IMG_NAME, .ImgName(id))
                    setLocation(Me.lblVoice, DEFAULT_LOCATION_VOICE_X, DEFAULT_LOCATION_VOICE_Y, .LocationVoiceX(id), .LocationVoiceY(id))
                    setSize(Me.lblVoice, DEFAULT_VOICE_WIDTH, DEFAULT_VOICE_HEIGHT, .VoiceWidth(id), .VoiceHeight(id))

                    setLocation(Me.lblName, DEFAULT_LOCATION_NAME_X, DEFAULT_LOCATION_NAME_Y, .LocationNameX(id), .LocationNameY(id))
                    setSize(Me.lblName, DEFAULT_NAME_WIDTH, DEFAULT_NAME_HEIGHT, .NameWidth(id), .NameHeight(id))
                End With

                Me.lblName.Text = s(7)
                ' When field 11 is "MC", the text from field 12 goes into the bubble label itself
                ' and lblVoice is emptied and hidden. Otherwise the text goes into lblVoice over
                ' the bubble and the bubble text is cleared. In both cases "<BR>" becomes a line
                ' break and field 10 picks the font.
                If Trim(s(11)) = "MC" Then
                    Me.lblFukidasi.Font = ModFont.getFont(s(10))
                    Me.lblFukidasi.Text = Replace(s(12), "<BR>", vbNewLine)
                    Me.lblVoice.Text = ""
                    Me.lblVoice.Hide()
                Else
                    Me.lblVoice.Font = ModFont.getFont(s(10))
                    Me.lblVoice.Text = Replace(s(12), "<BR>", vbNewLine)
                    Me.lblFukidasi.Text = ""
                    Me.lblVoice.Show()
                End If
                Me.lblNarration.Hide()
                Me.lblNarrationBase.Hide()

                Me.picFace.Show()
                Me.lblName.Show()
                Me.lblFukidasi.Show()

                Me.lblFowordImg.Show()
                Me.lblNameBase.Show()
            Case "NA"
                ' An empty narration text hides both narration labels but still hides the dialogue
                ' controls below.
                If Trim(s(12)) = "" Then
                    Me.lblNarration.Hide()
                    Me.lblNarrationBase.Hide()
                Else
                    Me.lblNarration.Font = ModFont.getFont(s(10))
                    Me.lblNarration.Text = Replace(s(12), "<BR>", vbNewLine)

                    With clsMasterConfNarration
                        ' Field 9 is the ID looked up in clsMasterConfNarration for the narration
                        ' images, position and size.
                        Dim id As String = s(9)
                        SetBGI(Me.lblNarration, PATH_NARRATION, .ImgForward(id))
                        SetBGI(Me.lblNarrationBase, PATH_NARRATION, .Img(id))
                        setLocation(Me.lblNarration, DEFAULT_LOCATION_NARRATION_X, DEFAULT_LOCATION_NARRATION_Y, .LocationX(id), .LocationY(id))
                        setSize(Me.lblNarration, DEFAULT_NARRATION_WIDTH, DEFAULT_NARRATION_HEIGHT, .Width(id), .Height(id))

                    End With
                    ' The base label's height is set to its image height, but only when an image
                    ' was loaded.
                    If Me.lblNarrationBase.Image IsNot Nothing Then
                        Me.lblNarrationBase.Height = Me.lblNarrationBase.Image.Height
                    End If
                    Me.lblNarration.Show()
                    Me.lblNarrationBase.Show()
                End If
                Me.lblVoice.Hide()
                Me.picFace.Hide()
                Me.lblName.Hide()
                Me.lblFukidasi.Hide()
                Me.lblFowordImg.Hide()
                Me.lblNameBase.Hide()
            Case "EN"
                ' When EndGame returns True, the script name and the form switch are both skipped.
                If EndGame(s(13), s(14), Me) Then
                    Exit Sub
                End If
                ' Field 14 is stored trimmed, so the next FormLoad2 called with no object reads
                ' that script.
                sNextScriptFile = Trim(s(14))
                ChangeFrm(s(13), Me, s(15))
            Case Else
                ' Because inx has already advanced, the next click moves past the line with the
                ' unknown division.
                ErrMsg("division in ScriptFile is wrong. division：" & s(0), sNextScriptFile)
                Exit Sub
        End Select
    End Sub
    ''' <remarks>oConのTextが""の場合に隠す</remarks>
    Private Sub _Hide(ByRef oCon As Control)
        If oCon.Text = "" Then
            oCon.Hide()
        End If
    End Sub
    ''' <summary>
    ''' Every visible control below forwards its click here as well, so a click anywhere on the
    ''' scene advances one line.
    ''' </summary>
    Private Sub frmDrama_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        DrawForm2()
    End Sub
    Private Sub lblNarration_Click(sender As System.Object, e As System.EventArgs) Handles lblNarration.Click
        DrawForm2()
    End Sub
    Private Sub lblVoice_Click(sender As System.Object, e As System.EventArgs) Handles lblVoice.Click
        DrawForm2()
    End Sub
    Private Sub picFace_Click(sender As System.Object, e As System.EventArgs) Handles picFace.Click
        DrawForm2()
    End Sub
    Private Sub lblName_Click(sender As System.Object, e As System.EventArgs) Handles lblName.Click
        DrawForm2()
    End Sub
    Private Sub lblFukidasi_Click(sender As System.Object, e As System.EventArgs) Handles lblFukidasi.Click
        DrawForm2()
    End Sub
    Private Sub lblFowordImg_Click(sender As System.Object, e As System.EventArgs) Handles lblFowordImg.Click
        DrawForm2()
    End Sub

    Private Sub lblNarrationBase_Click(sender As System.Object, e As System.EventArgs) Handles lblNarrationBase.Click
        DrawForm2()
    End Sub
    Private Sub lblNameBase_Click(sender As System.Object, e As System.EventArgs) Handles lblNameBase.Click
        DrawForm2()
    End Sub
    Private Sub btnKaihatu1_Click(sender As System.Object, e As System.EventArgs) Handles btnKaihatu1.Click
        ' DrawForm2 does not advance inx on a blank line, so blank lines are stepped over here.
        ' Every remaining line's effects are applied, including the final EN.
        Do Until oScriptFile.inx > oScriptFile.LastIndex
            If Trim(oScriptFile.Line(oScriptFile.inx)) = "" Then
                oScriptFile.inx += 1
            Else
                DrawForm2()
            End If
        Loop
    End Sub

    Private Sub btnShowFrmDebug_Click(sender As System.Object, e As System.EventArgs) Handles btnShowFrmDebug.Click
        frmDebug.Show()
    End Sub

    Private Sub lblVolume_Click(sender As System.Object, e As System.EventArgs) Handles lblVolume.Click
        frmVolume.Show()
    End Sub

    Private Sub lblSaveLoad_Click(sender As Object, e As System.EventArgs) Handles lblSaveLoad.Click
        ' The save button flag and the next-form code "DO" are set before frmSaveLoad is shown.
        frmSaveLoad.parameterShowBtnSave = True
        frmSaveLoad.parameterNextForm = "DO"
        frmSaveLoad.Show()
    End Sub
End Class
