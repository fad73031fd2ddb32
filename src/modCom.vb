' Shared settings, layout defaults and helper routines used by the game's forms: image assignment
' by control type, control setup, numeric input checks, form switching and script-file reading and
' writing. Script text flows through Structure_ScriptFile: ReadScriptFile fills it with the kept
' lines and resets its cursor, callers walk it with inx, and WriteScriptFile or WriteScriptFile2
' write it back with blank lines dropped. Form transitions go through ChangeFrm or EndGame, which
' first call CloseFrm to show the loading form and minimize the old form, then start the next form
' through its FormLoad2. KeyCodePrev carries state between CtrlA calls, and BORDER_STYLE is shared
' by ConIni and subVolume.
Option Explicit On

Module modCom

    '
    'クラス内でのpublic変数【基本的に名前はすべて大文字でする】
    '

    Public Const DEBUG As Boolean = False

    Public sNextScriptFile As String
    Public datetimeStart As DateTime

    '
    'クラス内でのconst変数【基本的に名前はすべて大文字でする】
    '
    'ウィンドウのタイトル
    Public Const WINDOW_TITLE = "SimuTak"
    'ウィンドウの幅
    Public Const WINDOW_WIDTH = 1024
    'ウィンドウの高さ
    Public Const WINDOW_HEIGHT = 900
    'テキストボックスの改行コード
    Public Const KAIGYO_CODE = "<BR>"

    'デフォル　ト表示座標（ボイス）X軸
    Public DEFAULT_LOCATION_VOICE_X As Integer
    'デフォル　ト表示座標　（ボイス）Y軸
    Public DEFAULT_LOCATION_VOICE_Y As Integer

    'デフォル　ト表示サイズ（ボイス）幅
    Public DEFAULT_VOICE_WIDTH As Integer
    'デフォルト表示サイズ（ボイス）高さ
    Public DEFAULT_VOICE_HEIGHT As Integer

    'デフォル　ト表示座標（名前）X軸
    Public DEFAULT_LOCATION_NAME_X As Integer
    'デフォル　ト表示座標　（名前）Y軸
    Public DEFAULT_LOCATION_NAME_Y As Integer
    'デフォル　ト表示サイズ（名前）幅
    Public DEFAULT_NAME_WIDTH As Integer
    'デフォル　ト表示サイズ（名前）高さ
    Public DEFAULT_NAME_HEIGHT As Integer

    'デフォル　ト表示座標（ナレーション）X軸
    Public DEFAULT_LOCATION_NARRATION_X As Integer
    'デフォル　ト表示座標　（ナレーション）Y軸
    Public DEFAULT_LOCATION_NARRATION_Y As Integer
    'デフォル　ト表示サイズ（ナレーション）幅
    Public DEFAULT_NARRATION_WIDTH As Integer
    'デフォル　ト表示サイズ（ナレーション）高さ
    Public DEFAULT_NARRATION_HEIGHT As Integer

    'デフォル　ト表示座標（ノート）X軸
    Public DEFAULT_LOCATION_NOTE_X As Integer
    'デフォル　ト表示座標　（ノート）Y軸
    Public DEFAULT_LOCATION_NOTE_Y As Integer
    'デフォル　ト表示サイズ（ノート）幅
    Public DEFAULT_NOTE_WIDTH As Integer
    'デフォル　ト表示サイズ（ノート）高さ
    Public DEFAULT_NOTE_HEIGHT As Integer

    'スクリプトファイルの最大行数
    Public Const MAX_LINE_ON_DRAMA_SCRIPT_FILE = 10009
    ''' <summary>
    ''' Used as iMaxLine in ReadScriptFile, a value such as 17 would give 18 slots (indices 0 to
    ''' 17), because ReDim takes an upper bound rather than a count.
    ''' </summary>
    Public Const MAX_LINE_ON_SELECT_SCRIPT_FILE = 17
    Public Const MAX_LINE_ON_CAMPE_SCRIPT_FILE = 52
    Public Const MAX_LINE_ON_SAVE_LOAD_FILE = 15

    Public Const MAX_MAGIC As Integer = 9999
    Public Const MAX_ITEM As Integer = 9999

    'モジュールバリアブル
    'CTRL+A全選択のため
    Private KeyCodePrev As Integer

    '
    'クラス内での構造体定義
    '
    'スクリプトファイル用
    Structure Structure_ScriptFile
        ''' <summary>
        ''' Line holds the kept script lines, inx is the read cursor, and LastIndex is the index of
        ''' the last filled slot, or -1 when nothing was kept.
        ''' </summary>
        Dim Line() As String
        Dim inx As Integer
        Dim LastIndex As Integer
    End Structure

    ''' <summary>
    ''' These fields are declared without a type, so they hold Object values and are late-bound
    ''' wherever they are read.
    ''' </summary>
    Public SYSTEM_LANGUAGE = "jpn"
    ''' <summary>
    ''' Read by subVolume and ConIni, so changing it alters the border of every label, picture box
    ''' and list view they set up.
    ''' </summary>
    Public BORDER_STYLE = BorderStyle.None
    Public SIMU_TAK_NOVEL = False
    Public PLAYER = False
    Public FIRST_SCRIPT_FILE = "Scenario01_0001_01_DramaScript.txt"

    'C_frmNoteNarrationの区分
    Enum FORM_NARRAITON_NOTE
        NOTE = 1
        NARAITON = 2
    End Enum

    'C_frmMagicの区分
    Enum FORM_MAGIC
        WAZA = 1
        ATTACK = 2
        RECOVER = 3
    End Enum

    ''' <summary>
    ''' commonエラーメッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Sub ErrMsg(ByRef txt As String, ByRef path As String)
        ' The text and the path appear on separate lines of one message box.
        MsgBox(txt & vbCrLf & path)
    End Sub

    ''' <summary>
    ''' テキストボックスでCTRL+Aで全選択
    ''' </summary>
    ''' <param name="txt"></param>
    ''' <remarks></remarks>
    Public Sub CtrlA(ByRef txt As System.Windows.Forms.TextBox, ByRef e As System.Windows.Forms.KeyEventArgs)
        'CTRL+Aで全選択
        If KeyCodePrev = Keys.ControlKey And e.KeyCode = Keys.A Then
            ' Relies on the key stored by the previous call: Ctrl raises ControlKey first, then A
            ' arrives with Ctrl still held, so any other key pressed in between breaks the pair.
            txt.SelectAll()
        End If
        ' Stored after the check, so the next call compares against this key.
        KeyCodePrev = e.KeyCode
    End Sub

    ''' <summary>
    ''' BGIを設定する　【注意】DBパスを設定してから呼び出してください
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetBGI(ByRef oIn As Object, ByRef sP1 As String, ByRef sP2 As String)

        Dim Filename As String
        Dim Kbn As String

        ' sP1 and sP2 are joined with no separator, so sP1 must end with a path separator.
        ' Image.FromFile takes only the platform's own separator.
        Filename = Replace(Trim(sP1) & Trim(sP2), "\", IO.Path.DirectorySeparatorChar)
        ' The first three letters of the runtime class name pick the property, e.g. "Label" gives
        ' "Lab" and "Form1" gives "For"; any prefix not listed is left untouched without an error.
        Kbn = Trim(oIn.GetType.Name)
        Kbn = Left(Kbn, 3)

        Try
            Select Case Kbn
                Case "frm", "Lis", "MDI"
                    ' A blank file argument clears the image instead of loading one.
                    If Trim(sP2) = "" Then
                        oIn.BackgroundImage = Nothing
                    Else
                        ' The second argument turns off the embedded color-management data when
                        ' the image loads.
                        oIn.BackgroundImage = Image.FromFile(Filename, False)
                    End If
                Case "But", "Lab", "Pic"
                    If Trim(sP2) = "" Then
                        oIn.Image = Nothing
                    Else
                        oIn.Image = Image.FromFile(Filename)
                    End If
            End Select
        Catch ex As Exception
            ' Any failure, whether a missing file or a late-bound property the object lacks, is
            ' reported with the path and not rethrown.
            ErrMsg("image file not found.", Filename)
        End Try

    End Sub

    ''' <summary>
    ''' ボリューム用のスケルトンラベルを設置する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub subVolume(ByRef lbl As Label)

        ' Makes the label a blank transparent frame, so only the volume image shows.
        lbl.BackColor = Color.Transparent
        lbl.ImageAlign = ContentAlignment.MiddleCenter
        lbl.Text = ""
        lbl.AutoSize = False
        lbl.BorderStyle = BORDER_STYLE

        ' As the SetBGI note says, the button path must be set before this runs, or the image load
        ' fails and ErrMsg appears.
        SetBGI(lbl, PATH_BUTTON, FILE_VOLUME)

    End Sub

    ''' <summary>
    ''' シフトキーを禁止する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub NoShiftKey(ByVal e As KeyEventArgs)

        'シフト要素を禁止する
        If e.KeyCode = Keys.ShiftKey Then
            ' Only warns; e.Handled is not set, so the key still reaches the control.
            MsgBox("No shift key!")
        End If

    End Sub


    ''' <summary>
    ''' 数字チェック
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ChkNum(ByRef txt As TextBox)

        '数字チェック
        If (txt.Text <> "" And Not Lib_mod.isNum(txt.Text)) Then
            ' Empty text passes. Because And does not short-circuit, isNum is still called on
            ' empty text. Non-numeric text is cleared and focus returns so the user must retype.
            MsgBox("数値を入力してください。")
            txt.Text = ""
            txt.Focus()
        End If
    End Sub


    ''' <summary>
    ''' Zero-pads and joins the parts by file kind: "DO", "1", "1", "1" gives
    ''' Scenario01_0001_01_DramaScript.txt, the same as FIRST_SCRIPT_FILE. Any other kind code
    ''' returns an empty string.
    ''' </summary>
    Public Function MakeScriptFileName(ByRef Kbn As String, ByRef Scenario As String, ByRef Episode As String, ByRef No As String) As String

        Dim filename As String
        Dim c_Scenario As String
        Dim c_Episode As String
        Dim c_No As String

        'ゼロパディング
        c_Scenario = Lib_mod.Pad0(Scenario, 2)
        c_Episode = Lib_mod.Pad0(Episode, 4)
        c_No = Lib_mod.Pad0(No, 2)

        'ファイル名生成
        Select Case Kbn
            Case "DO"
                filename = "Scenario" & c_Scenario & "_" & c_Episode & "_" & c_No & "_DramaScript.txt"
            Case "SE"
                filename = "Scenario" & c_Scenario & "_" & c_Episode & "_" & c_No & "_SelectScript.txt"
            Case "CA"
                filename = "Scenario" & c_Scenario & "_" & c_Episode & "_" & c_No & "_CampeScript.txt"
            Case "BA"
                filename = "Scenario" & c_Scenario & "_" & c_Episode & "_" & c_No & "_BattleScript.txt"
            Case Else
                filename = ""
        End Select
        Return filename

    End Function


    ''' <summary>
    ''' 指定ラベルの表示座標
    ''' </summary>
    ''' <param name="oLbl">オブジェクト</param>
    ''' <param name="defaultX">デフォルトX座標</param>
    ''' <param name="defaultY">デフォルトY座標</param>
    ''' <param name="offsetX">横軸オフセット</param>
    ''' <param name="offsetY">縦軸オフセット</param>
    ''' <remarks></remarks>
    Public Sub setLocation(ByRef oLbl As Control, ByVal defaultX As Integer, ByVal defaultY As Integer, ByVal OffsetX As String, ByVal OffsetY As String)
        ' Offsets arrive as strings and are applied only when isNum accepts them. CInt rounds half
        ' to even: default 100 with offset "-12.5" gives 87.5, which becomes 88.
        Dim iLocation As Point

        iLocation.X = defaultX
        iLocation.Y = defaultY
        If CBool(isNum(OffsetX)) Then
            iLocation.X = CInt(defaultX + CDbl(OffsetX))
        End If
        If CBool(isNum(OffsetY)) Then
            iLocation.Y = CInt(defaultY + CDbl(OffsetY))
        End If
        oLbl.Location = iLocation

    End Sub

    ''' <summary>
    ''' 指定ラベルの表示サイズ
    ''' </summary>
    ''' <param name="oLbl">オブジェクト</param>
    ''' <param name="defaultWidth">デフォルト幅</param>
    ''' <param name="defaultHeight">デフォルト高さ</param>
    ''' <param name="Width">幅</param>
    ''' <param name="Height">高さ</param>
    ''' <remarks></remarks>
    Public Sub setSize(ByRef oLbl As Control, ByVal defaultWidth As Integer, ByVal defaultHeight As Integer, ByVal Width As String, ByVal Height As String)
        ' Unlike setLocation, numeric values replace the defaults rather than offset them: "300"
        ' gives 300, and a blank keeps the default. "12.5" rounds to 12.
        Dim iSize As Size

        iSize.Width = defaultWidth
        iSize.Height = defaultHeight
        If CBool(isNum(Width)) Then
            iSize.Width = CInt(Width)
        End If
        If CBool(isNum(Height)) Then
            iSize.Height = CInt(Height)
        End If
        oLbl.Size = iSize

    End Sub

    ''' <summary>
    ''' メッセージフォームの構成
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub MsgFrm(ByRef sMsg As String, ByRef FrmOwner As Form)
        ' <BR> markers from script text become real line breaks. ShowDialog blocks the caller
        ' until the message form closes.
        frmMsg.parameterMsg = Replace(sMsg, KAIGYO_CODE, vbCrLf)
        frmMsg.Owner = FrmOwner
        frmMsg.ShowDialog()
    End Sub

    ''' <summary>
    ''' ゲーム終了処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Function EndGame(ByRef NextForm As String, ByRef NextScriptFile As String, ByRef oFrmClosing As Form) As Boolean
        ' Either value empty means the story has ended: the current form closes, the title form
        ' reloads, and True tells the caller to stop. False lets the caller continue to the next
        ' form.
        If (NextForm = "" Or NextScriptFile = "") Then 'オワリ
            CloseFrm(oFrmClosing)
            frmTitle.FormLoad2()
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' コントロールの初期設定
    ''' </summary>
    ''' <param name="oFrm"></param>
    ''' <remarks></remarks>
    Public Sub ConIni(ByRef oFrm As Form)

        'メニューフォームのコントロールを一元管理する
        Dim ctr As Object
        Dim oFont As Font
        Dim Kbn As String

        ' Walks only the form's direct Controls, so controls inside panels or group boxes are not
        ' reached. Matching uses the exact class name, so derived control classes are skipped.
        oFont = modFont.getDefaulFont()
        For Each ctr In oFrm.Controls
            Kbn = Trim(ctr.GetType.Name)
            Select Case Kbn
                Case "Label"
                    'ボーダー
                    ctr.BorderStyle = BORDER_STYLE
                    ctr.AutoSize = False
                    ctr.Font = oFont
                    ' Designer text on labels and buttons is wiped here, so callers must fill the
                    ' text after this runs.
                    ctr.Text = ""
                    ctr.TextAlign = ContentAlignment.MiddleLeft
                    ctr.ImageAlign = ContentAlignment.MiddleCenter
                Case "PictureBox"
                    'ボーダー
                    ctr.BorderStyle = BORDER_STYLE
                    ctr.SizeMode = PictureBoxSizeMode.CenterImage
                    ctr.BackgroundImageLayout = ImageLayout.Center
                Case "ListView"
                    ctr.Font = oFont
                    ctr.BorderStyle = BORDER_STYLE
                Case "Button"
                    ctr.Font = oFont
                    ctr.AutoSize = False
                    ctr.Text = ""
                    ctr.TextAlign = ContentAlignment.MiddleCenter
                    ctr.ImageAlign = ContentAlignment.MiddleCenter
            End Select
        Next

    End Sub

    ''' <summary>
    ''' ファイルオープン
    ''' </summary>
    ''' <param name="path">開始フォルダ</param>
    ''' <remarks></remarks>
    Public Sub subFile(ByRef path As String, ByRef con As Control)

        ' Uses the menu form's dialog. FileName is cleared so the previous choice is not
        ' preselected.
        My.Forms.C_frmMenu.ofd.FileName = ""
        My.Forms.C_frmMenu.ofd.InitialDirectory = path
        My.Forms.C_frmMenu.ofd.Filter = "すべてのファイル(*.*)|*.*"
        My.Forms.C_frmMenu.ofd.Title = "画像ファイルを選択してください"
        My.Forms.C_frmMenu.ofd.CheckFileExists = True
        If My.Forms.C_frmMenu.ofd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Only the part after the last backslash is shown, so the folder is dropped and the
            ' control keeps just the file name.
            Dim tmp() As String = Split(My.Forms.C_frmMenu.ofd.FileName, "\")
            con.Text = tmp(UBound(tmp))
        End If

    End Sub

    ''' <summary>
    ''' ファイルインポート
    ''' </summary>
    ''' <param name="fbd">ダイヤログクラス</param>
    ''' <param name="path">対象フォルダ</param>
    ''' <remarks></remarks>
    Public Sub ImportFile(ByRef fbd As FolderBrowserDialog, ByRef path As String, ByRef frm As Form)

        'ダイヤログ表示
        Dim result As DialogResult = fbd.ShowDialog()

        'OKボタンがクリックされたとき、選択されたパスを表示する
        If result = DialogResult.OK Then
            ' The third argument of CopyDirectory overwrites same-named files already in the
            ' target folder.
            If MsgBox("選択されたフォルダのすべてのファイルをSimuTakCreatorに取り込みます。", vbOKCancel) = vbOK Then
                Try
                    'コピーする
                    FileIO.FileSystem.CopyDirectory(fbd.SelectedPath, path, True)
                Catch ex As Exception
                    MsgBox("ファイルの取り込みに失敗しました。以下のフォルダにファイルをコピーしちゃってください。" & vbCrLf & path)
                End Try
                ' Shown after both success and failure, so a failed copy produces two messages.
                MsgBox("取り込みました。" & vbCrLf & "※もし取り込めていない場合は、以下のフォルダにファイルをコピーしちゃってください。" & vbCrLf & path)
            End If
        End If

    End Sub

    ''' <summary>
    ''' フォント選択
    ''' </summary>
    ''' <param name="fd">フォントダイヤログ</param>
    ''' <param name="lblTxt">フォント名を表示するラベル</param>
    ''' <param name="lblSize">サイズを表示するラベル</param>
    ''' <remarks></remarks>
    Public Function SelectFont(ByRef fd As FontDialog, ByRef lblTxt As Control, ByRef lblSize As Control) As DialogResult

        Dim ret As DialogResult

        fd.FontMustExist = True '    デフォルト値であることの確認
        fd.AllowVerticalFonts = True '縦書きフォントを選択可能
        fd.ShowColor = False '        色を指定する機能をなくす
        fd.ShowEffects = False '        打ち消し線,下線等を指定するための機能をなくす

        ret = fd.ShowDialog()
        ' Any result except Cancel counts as accepted. The result is returned so the caller can
        ' decide whether to store the font.
        If ret <> System.Windows.Forms.DialogResult.Cancel Then
            'フォントの設定
            lblTxt.Text = fd.Font.Name
            ' The size is shown as its string form, e.g. 9.75 gives "9.75".
            lblSize.Text = CStr(fd.Font.Size)
        End If
        Return ret

    End Function

    ''' <summary>
    ''' フォームをクローズする
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub CloseFrm(ByRef Frm As Form)
        ' The loading form is placed over MDIParent1 before the old form is minimized. Frm may be
        ' Nothing, in which case only the loading form appears.
        frmLoadingData.Location = MDIParent1.Location
        frmLoadingData.Show()
        If Frm Is Nothing = False Then
            Frm.WindowState = FormWindowState.Minimized
        End If
    End Sub

    ''' <summary>
    ''' フォームをオープンする
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub OpenFrm(ByRef Frm As Form)
        ' Counterpart of CloseFrm: forms are hidden by minimizing and shown again by maximizing.
        Frm.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' フォームを変える
    ''' </summary>
    ''' <param name="sFrmOpening">オープニングするフォーム</param>
    ''' <param name="oFrmClosing">クローズするフォーム</param>
    ''' <remarks></remarks>
    Public Sub ChangeFrm(ByVal sFrmOpening As String, ByRef oFrmClosing As Form, ByRef PathAnime As String)
        ' The old form is closed first in every case. With no animation path the code maps
        ' directly to a form's FormLoad2. With a path, BGM stops and frmVideo2 gets both the code
        ' and the path to open the form afterwards. Codes other than the four listed, such as
        ' "BA", reach ErrMsg after the old form is already minimized.
        CloseFrm(oFrmClosing)
        If Trim(PathAnime) = "" Then
            Select Case Trim(sFrmOpening)
                Case "MA"
                    frmTitle.FormLoad2()
                Case "DO"
                    frmDrama.FormLoad2(Nothing)
                Case "SE"
                    frmSelect.FormLoad2()
                Case "CA"
                    frmCampe.FormLoad2(True)
                Case Else
                    ErrMsg("division error. ChangeFrm at modCom.vb", "division:" & sFrmOpening)
            End Select
        Else
            My.Forms.Lib_frmBGM.StopBGM()
            frmVideo2.FormLoad2(sFrmOpening, PathAnime)
        End If
    End Sub

    ''' <summary>
    ''' スクリプトファイル読み込み
    ''' </summary>
    ''' <param name="sPath">パス</param>
    ''' <param name="oScriptFile">変数</param>
    ''' <param name="iMaxLine">最大行数</param>
    ''' <remarks></remarks>
    Public Function ReadScriptFile(ByRef sPath As String, ByRef oScriptFile As Structure_ScriptFile, _
                                    ByVal iMaxLine As Integer) As Structure_ScriptFile

        Dim inLine As String

        ' ReDim discards any earlier content and gives iMaxLine + 1 slots. More kept lines than
        ' that raise an index error.
        ReDim oScriptFile.Line(iMaxLine)

        FileOpen(1, sPath, OpenMode.Input)
        Try

            oScriptFile.inx = 0
            Do While (Not EOF(1))

                inLine = LineInput(1)
                ' Blank lines and lines whose first non-blank character is an apostrophe are
                ' skipped. Kept lines are stored untrimmed.
                If (Trim(inLine) = "") Then 'データの改行と拡張用の改行を削除する
                    GoTo NextLp
                End If
                If Left(Trim(inLine), 1) = "'" Then
                    GoTo NextLp
                End If
                oScriptFile.Line(oScriptFile.inx) = inLine
                oScriptFile.inx += 1
NextLp:
            Loop

            ' Three kept lines leave inx at 3, so LastIndex is 2. An empty file gives -1. inx is
            ' reset so reading starts at the first line.
            oScriptFile.LastIndex = oScriptFile.inx - 1
            oScriptFile.inx = 0

        Finally
            ' Finally closes the file even when a read fails. The error still propagates to the
            ' caller.
            FileClose(1)
        End Try
        ' The filled structure is both returned and left in the ByRef argument.
        Return oScriptFile

    End Function

    ''' <summary>
    ''' スクリプトファイル書き込み
    ''' </summary>
    ''' <param name="sPath">パス</param>
    ''' <param name="oScriptFile">変数</param>
    ''' <remarks></remarks>
    Public Sub WriteScriptFile(ByRef sPath As String, ByRef oScriptFile As Structure_ScriptFile)

        Dim fno As Integer
        Dim i As Integer

        ' Output mode truncates the file, and every slot from 0 to LastIndex is written except
        ' blank ones, so any blank line left by an edit disappears.
        fno = FreeFile()
        FileOpen(fno, sPath, OpenMode.Output)
        For i = 0 To oScriptFile.LastIndex 'データの改行と拡張用の改行を削除する
            If Trim(oScriptFile.Line(i)) <> "" Then
                Print(fno, oScriptFile.Line(i) & vbCrLf)
            End If
        Next
        FileClose(fno)
    End Sub

    ''' <summary>
    ''' スクリプトファイル書き込み
    ''' </summary>
    ''' <param name="sPath">パス</param>
    ''' <param name="oScriptFile">変数</param>
    ''' <remarks></remarks>
    Public Sub WriteScriptFile2(ByRef sPath As String, ByRef oScriptFile As Structure_ScriptFile, ByVal InxIns As Integer, ByRef sLine As String)

        Dim fno As Integer
        Dim i As Integer

        fno = FreeFile()
        ' Inserts sLine after index InxIns. -1 puts it at the top, and LastIndex appends it. An
        ' out-of-range index leaves the file untouched.
        If InxIns > oScriptFile.LastIndex Then
            Exit Sub
        End If
        If InxIns < -1 Then
            Exit Sub
        End If

        FileOpen(fno, sPath, OpenMode.Output)
        For i = 0 To InxIns 'データの改行と拡張用の改行を削除する
            If Trim(oScriptFile.Line(i)) <> "" Then
                Print(fno, oScriptFile.Line(i) & vbCrLf)
            End If
        Next
        ' Written even when blank. For lines A, B, C with InxIns 0, the file becomes A, sLine, B,
        ' C. The in-memory structure is not changed.
        Print(fno, sLine & vbCrLf)
        For i = InxIns + 1 To oScriptFile.LastIndex
            If Trim(oScriptFile.Line(i)) <> "" Then
                Print(fno, oScriptFile.Line(i) & vbCrLf)
            End If
        Next
        FileClose(fno)
    End Sub

End Module
