''' <summary>
''' Shows ten save slots plus an auto slot, lets the player save the current game into a slot or
''' load one back, and styles itself from a tab-separated layout script. On load, AddItem reads each
''' slot's status file into a list row and fills two hashtables, keyed by the slot number text, with
''' the stored next form and script path. DrawForm then applies each layout line. Save and Load act
''' on the focused row only after a mouse click on the list has set lvSelected. SaveFiles writes the
''' status line and the player tables, and subLoad resets the play-time clock held in datetimeStart.
''' </summary>
Public Class frmSaveLoad

    ''' <summary>
    ''' Must be set by the caller before the form loads, because the Load handler copies it into
    ''' btnSave.Enabled; false gives a load-only screen.
    ''' </summary>
    Public parameterShowBtnSave As Boolean
    ''' <summary>
    ''' Form key written to column 4 of a slot's status line on save; SaveFiles maps "CA" and "BA"
    ''' to a place caption and any other value to an empty one.
    ''' </summary>
    Public parameterNextForm As String

    Dim oScriptFile As Structure_ScriptFile

    ''' <summary>
    ''' Sound effect names are taken from column 3 of the matching layout lines in DrawForm; each
    ''' stays empty if the script has no such line.
    ''' </summary>
    Dim sListSE As String
    Dim sBtnSaveSE As String
    Dim sBtnLoadSE As String
    Dim sBtnLoadFileAutoSE As String
    Dim sBtnCloseSE As String

    ''' <summary>
    ''' Both tables are keyed by the slot number as text ("1" to "10"), matching the list row text
    ''' that the click handlers read back.
    ''' </summary>
    Dim hashNextForm As Hashtable
    Dim hashNextScriptFile As Hashtable
    ''' <summary>
    ''' Script path from column 5 of the auto slot's status file, or empty when that file can't be
    ''' read, which makes subLoad refuse the auto load.
    ''' </summary>
    Dim auto_NextScriptFile As String
    Dim iIndexLatest As Integer

    ''' <summary>
    ''' Set only by a mouse-up on the list and cleared by subLoad; Save and Load ignore clicks while
    ''' it is false, so the row preselected in Load doesn't count until it is clicked.
    ''' </summary>
    Dim lvSelected = False
    '-------------------------------------------------------------------------------
    'ロード時
    '-------------------------------------------------------------------------------
    Private Sub frmSaveLoad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim aryLINE() As String
        Dim dblHNum As Integer
        Dim inx As Integer
        Dim blBuf As String
        Dim ex As Exception

        Me.BackgroundImageLayout = ImageLayout.Center
        Me.Text = "SimuTak"
        MaximizeBox = False
        MinimizeBox = False

        ConIni(Me)
        lv_SavedSystemStatusList.View = View.Details
        lv_SavedSystemStatusList.FullRowSelect = True
        lv_SavedSystemStatusList.HideSelection = True

        lv_SavedSystemStatusList.Columns.Add("", 50, HorizontalAlignment.Left)
        lv_SavedSystemStatusList.Columns.Add(clsMasterConvertTerms.Data("frmSaveLoad_PlayTime"), 160, HorizontalAlignment.Left)
        lv_SavedSystemStatusList.Columns.Add(clsMasterConvertTerms.Data("frmSaveLoad_PlaceSaved"), 200, HorizontalAlignment.Left)

        hashNextForm = New Hashtable
        hashNextScriptFile = New Hashtable

        '      Saved      *******************************
        lv_SavedSystemStatusList.HeaderStyle = ColumnHeaderStyle.Nonclickable

        ' Slots 1 to 10 are added in order, so row index 0 is slot 1; aryPATH_FILE_SAVED is
        ' indexed from 1 here.
        For inx = 1 To 10
            AddItem(aryPATH_FILE_SAVED(inx), inx)
        Next
        oScriptFile = ReadScriptFile(FILE_SAVE_LOAD_SCRIPT, oScriptFile, MAX_LINE_ON_SAVE_LOAD_FILE)
        ' The loop variable is the script structure's own inx field, which DrawForm reads to pick
        ' the current line.
        For oScriptFile.inx = 0 To oScriptFile.LastIndex
            Call DrawForm()
        Next

        If parameterShowBtnSave = True Then
            btnSave.Enabled = True
        Else
            btnSave.Enabled = False
        End If
        ' Relies on the list having at least one row, which the ten AddItem calls above provide.
        lv_SavedSystemStatusList.Items(0).Selected = True
        '
        '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
        'Auto　ファイルが存在するかを見てる
        '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
        'FILE_PATH FILE_SYSTEM_STATUSの
        '５カラム目が次の画面
        dblHNum = FreeFile()
        ' Any failure here, such as a missing file or a line without a sixth column, falls into
        ' the Catch and leaves the auto script path empty.
        Try
            FileOpen(dblHNum, PATH_FILE_SAVED_AUTO & FILE_SYSTEM_STATUS, OpenMode.Input)
            blBuf = LineInput(dblHNum)
            aryLINE = Split(blBuf, vbTab)
            auto_NextScriptFile = aryLINE(5)
        Catch ex
            auto_NextScriptFile = ""
        End Try
        ' Runs after both branches, so the file number is released whether or not the open
        ' succeeded.
        FileClose(dblHNum)

        '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
        Timer1.Enabled = True

    End Sub
    '-------------------------------------------------------------------------------
    Private Sub DrawForm()
        Dim lngINX As Integer
        Dim aryRead(12) As String

        For lngINX = 0 To 11 Step 1
            aryRead(lngINX) = ""
            lngINX = lngINX + 1
        Next lngINX

        ' Blank layout lines are skipped before splitting.
        If Trim(oScriptFile.Line(oScriptFile.inx)) = "" Then
            Exit Sub
        End If

        aryRead = Split(oScriptFile.Line(oScriptFile.inx), vbTab)

        ' The first tab field picks the control; column 1 is its image name, column 3 its sound
        ' effect and, for buttons, column 9 its caption. Lines with an unknown key are ignored.
        Select Case aryRead(0)
            ' The FO line plays its sound at once, while the other keys only store theirs for
            ' later events.
            Case "FO"
                Call SetBGI(Me, PATH_BGI, aryRead(1))
                Call PlaySE(aryRead(3))
            Case "LI"
                Call SetBGI(lv_SavedSystemStatusList, PATH_BGI, aryRead(1))
                sListSE = aryRead(3)
            Case "ButtonSave"
                Call SetBGI(btnSave, PATH_BUTTON, aryRead(1))
                sBtnSaveSE = aryRead(3)
                btnSave.Text = aryRead(9)
            Case "ButtonLoad"
                Call SetBGI(btnLoad, PATH_BUTTON, aryRead(1))
                sBtnLoadSE = aryRead(3)
                btnLoad.Text = aryRead(9)
            Case "ButtonLoadFileAuto"
                Call SetBGI(btnLoadFileAuto, PATH_BUTTON, aryRead(1))
                sBtnLoadFileAutoSE = aryRead(3)
                btnLoadFileAuto.Text = aryRead(9)
            Case "ButtonClose"
                Call SetBGI(btnClose, PATH_BUTTON, aryRead(1))
                sBtnCloseSE = aryRead(3)
                btnClose.Text = aryRead(9)
        End Select

    End Sub
    '-------------------------------------------------------------------------------
    'listview add
    '-------------------------------------------------------------------------------
    Private Sub AddItem(ByVal path As String, ByVal inx As Integer)
        Dim aryRead() As String
        Dim hako As New ListViewItem
        Dim dblHNum As Integer
        Dim blBuf As String
        Dim ex As Exception
        'Read PATH_FILE_SAVED_() with FILE_SYSTEM_STATUS
        dblHNum = FreeFile()
        ' The status line columns used here are 0 play time, 3 place, 4 next form and 5 script
        ' path, as SaveFiles writes them.
        Try
            FileOpen(dblHNum, path & FILE_SYSTEM_STATUS, OpenMode.Input)
            blBuf = LineInput(dblHNum)
            aryRead = Split(blBuf, vbTab)
            ' Assigning the Integer converts it to text, so the hashtable key for slot 3 is "3".
            hako.Text = inx
            hako.SubItems.Add(aryRead(0))
            hako.SubItems.Add(aryRead(3))
            hashNextForm.Add(hako.Text, aryRead(4))
            hashNextScriptFile.Add(hako.Text, aryRead(5))
        Catch ex
            hako.Text = inx
            hako.SubItems.Add("未使用")
            hako.SubItems.Add("")
            hashNextForm.Add(hako.Text, "")
            hashNextScriptFile.Add(hako.Text, "")
        End Try
        lv_SavedSystemStatusList.Items.Add(hako)

        FileClose(dblHNum)
    End Sub
    '-------------------------------------------------------------------------------
    'close
    '-------------------------------------------------------------------------------
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Call PlaySE(sBtnCloseSE)
        Me.Close()
    End Sub
    '-------------------------------------------------------------------------------
    'reload　FILE_SYSTEM_STATUS_BAK
    '-------------------------------------------------------------------------------
    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        Dim iret As Integer
        Dim dataIndex As String

        If Not lvSelected Then
            Exit Sub
        End If

        Call PlaySE(sBtnLoadSE)

        ' The row text is the slot number, used both as the hashtable key and, via CInt, as the
        ' index into aryPATH_FILE_SAVED.
        dataIndex = lv_SavedSystemStatusList.FocusedItem.Text
        iret = subLoad(aryPATH_FILE_SAVED(CInt(dataIndex)) _
                       , hashNextScriptFile(dataIndex))
        '0の場合
        '　メッセージはここで表示
        '-1の場合
        '　メッセージは呼び出し元で表示
        If iret <> 1 Then
            Exit Sub
        End If

        'イメージファイル画面時の
        '上書き用に、呼び出し先のファイル名を残しておく
        sNextScriptFile = Trim(hashNextScriptFile(dataIndex))
        '－－－－－－－－－－－－－－－－－－－
        Me.Close()
        ' Once the title form is closed, the form key saved with the slot decides which screen
        ' opens next.
        Call CloseFrm(frmTitle)
        Call ChangeFrm(hashNextForm(dataIndex), Me, "")
    End Sub
    '*******************************************************************************
    'Loadファイル読み込み実行
    '　戻り値
    '　0
    '　　音を鳴らしているだけ
    '　-1
    '　1
    '　　処理に成功
    '*******************************************************************************
    Private Function subLoad(ByRef path As String, ByRef NextScriptFile As String) As Integer
        ' Cleared first, so any later Save or Load needs a new click on the list.
        lvSelected = False
        '選択されていないなら
        If Trim(NextScriptFile) = "" Then
            Call MsgFrm(clsMasterConvertTerms.Data("frmSaveLoad_Msg_Can'tLoad"), Me)
            Return -1
        End If

        ' Restarts the session clock, so the next SaveFiles adds only the time played after this
        ' load.
        datetimeStart = Now

        '****************************
        ' UnitP
        '****************************
        ' The slot's own tables.
        Call PlayresToHash(path)

        Me.Close()
        Return 1

    End Function

    '-------------------------------------------------------------------------------
    'reload　FILE_SYSTEM_STATUS_BAK
    '-------------------------------------------------------------------------------
    Private Sub btnLoadFileAuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadFileAuto.Click
        Dim iret As Integer

        Call PlaySE(sBtnLoadFileAutoSE)

        ' The auto slot skips the lvSelected check and uses the path read in the Load handler.
        iret = subLoad(PATH_FILE_SAVED_AUTO, auto_NextScriptFile)

        '0の場合
        '　メッセージはここで表示
        '-1の場合
        '　メッセージは呼び出し元で表示
        If iret <> 1 Then
            Exit Sub
        End If

        'イメージファイル画面時の
        '上書き用に、呼び出し先のファイル名を残しておく
        sNextScriptFile = auto_NextScriptFile
        '－－－－－－－－－－－－－－－－－－－
        Me.Close()
        Call CloseFrm(frmTitle)
        ' Unlike slot loads, the auto load always continues in frmCampe rather than the form key
        ' stored with the save.
        frmCampe.FormLoad2(False)
    End Sub

    '*******************************************************************************
    'save
    '*******************************************************************************
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim dataIndex As String

        If Not lvSelected Then
            Exit Sub
        End If

        Call PlaySE(sBtnSaveSE)

        dataIndex = lv_SavedSystemStatusList.FocusedItem.Text

        ' Saves the global sNextScriptFile, which the load handlers set, together with the
        ' caller's form key.
        SaveFiles(aryPATH_FILE_SAVED(CInt(dataIndex)) _
                  , parameterNextForm _
                  , sNextScriptFile)

        Call MsgFrm(clsMasterConvertTerms.Data("frmSaveLoad_Msg_Saved"), Me)

        Me.Close()

    End Sub
    '*******************************************************************************
    'Saveファイル書き込み実行
    '*******************************************************************************
    Public Sub SaveFiles(ByRef path As String, ByVal NextForm As String, ByRef NextScriptFile As String)
        Dim aryRead() As String
        Dim dblHNum As Integer
        Dim blBuf As String
        Dim blBuf2 As String
        Dim ex As Exception

        '========
        Dim blRef As String
        Dim blPlace As String
        '
        'Read PATH_FILE_SAVED_() with FILE_SYSTEM_STATUS
        dblHNum = FreeFile()
        ' An existing slot's play time is carried forward; if its status file can't be read,
        ' counting starts from "00:00:00".
        Try
            FileOpen(dblHNum, path & FILE_SYSTEM_STATUS, OpenMode.Input)
            blBuf = LineInput(dblHNum)
            aryRead = Split(blBuf, vbTab)
            blRef = aryRead(0)
            FileClose(dblHNum)
        Catch ex
            blRef = "00:00:00"
        End Try


        ' Adds the time elapsed since datetimeStart, which subLoad and the end of this method
        ' reset.
        blRef = AddHMS(blRef, DiffHMS(datetimeStart, Now))

        '========
        'Placeセット
        Select Case NextForm
            Case Is = "CA"
                blPlace = clsMasterConvertTerms.Data("frmSaveLoad_Campe")
            Case Is = "BA"
                blPlace = clsMasterConvertTerms.Data("frmSaveLoad_Battle")
            Case Else
                blPlace = ""
        End Select

        ' Stores the script path relative to the program folder and in lower case: with startup
        ' path C:\Game, "C:\Game\Script\A.txt" becomes "\script\a.txt".
        blBuf2 = Replace(LCase(NextScriptFile), LCase(Application.StartupPath), "")

        '========
        'FILE_PATH FILE_SYSTEM_STATUSへ次のform名を書き込む
        blBuf = ""
        'play time
        blBuf = blBuf & blRef & vbTab

        '再出撃ターン情報
        '１．ターン数
        blBuf = blBuf & "" & vbTab
        '２．イニシアチブタイプ
        blBuf = blBuf & "" & vbTab

        'place
        blBuf = blBuf & blPlace & vbTab
        '次の呼び出された場所情報
        blBuf = blBuf & NextForm & vbTab
        ' The six tab-separated fields are play time, two empty placeholders, place, form key and
        ' script path, matching the columns that AddItem and the Load handler read.
        blBuf = blBuf & blBuf2 & vbCrLf
        dblHNum = FreeFile()
        ' Output mode replaces the slot's previous status line.
        FileOpen(dblHNum, path & FILE_SYSTEM_STATUS, OpenMode.Output)
        Print(dblHNum, blBuf)
        FileClose(dblHNum)

        '****************************
        ' UnitP
        '****************************
        clsUnitPlayres.HashToFile(path & FILE_UNIT_PLAYRES)
        ' Each player table is written to its own file under the slot path.
        clsItemCPlayres.HashToFile(path & FILE_ITEM_C_PLAYRES)
        clsItemEPlayres.HashToFile(path & FILE_ITEM_E_PLAYRES)
        clsItemEquippedPlayres.HashToFile(path & FILE_ITEM_EQUIPPED_PLAYRES)
        clsMoneyPlayres.HashToFile(path & FILE_MONEY)
        clsMatterAttack.HashToFile(path & FILE_MATTER_ATTACK_PLAYRES)
        clsMagicAttack.HashToFile(path & FILE_MAGIC_ATTACK_PLAYRES)
        clsMagicRecovery.HashToFile(path & FILE_MAGIC_RECOVERY_PLAYRES)

        ' Resetting here means that saving twice in one session doesn't count the same time twice.
        datetimeStart = Now

    End Sub

    Private Sub lv_SavedSystemStatusList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lv_SavedSystemStatusList.KeyDown
        ' Key presses go through NoShiftKey before the list handles them.
        Call NoShiftKey(e)
    End Sub
    Private Sub lv_SavedSystemStatusList_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lv_SavedSystemStatusList.MouseUp
        ' Keyboard navigation doesn't set this flag; only a mouse release on the list does.
        lvSelected = True
    End Sub
    Private Sub lv_SavedSystemStatusList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_SavedSystemStatusList.SelectedIndexChanged
        ' Plays the list sound that DrawForm stored from the LI line each time the selection
        ' changes.
        Call PlaySE(sListSE)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Works as a one-shot: the first tick disables the timer and moves focus to the close
        ' button once the form is up.
        Timer1.Enabled = False
        btnClose.Focus()
    End Sub
End Class
