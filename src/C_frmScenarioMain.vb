''' <summary>
''' シナリオのパート一覧。各エディタ(C_frmDrama, C_frmSelect, C_frmCampe)を開き、閉じたら subLoad で一覧を更新する
''' </summary>
Public Class C_frmScenarioMain

    ''' <summary>
    ''' Set before the form loads and read by subLoad and btnEdit_Click; nudEpisode_ValueChanged
    ''' rewrites parameterEpisode as a four-character zero-padded string.
    ''' </summary>
    Public parameterScenario As String
    Public parameterEpisode As String

    'エディタがつなぐパートの順番 (getNext, DrowNext, cmbGoOther)
    Private ReadOnly PARTS() As String = {"DO01", "SE01", "DO02", "CA01", "DO03", "SE02", "DO04", "DO05", "SE03", "DO06"}

    Private Sub C_frmScenarioMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lv_List.View = View.Details
        lv_List.FullRowSelect = True
        lv_List.MultiSelect = False
        lv_List.Columns.Add("パート", 60, HorizontalAlignment.Left)
        lv_List.Columns.Add("ファイル", 300, HorizontalAlignment.Left)
        lv_List.Columns.Add("有無", 50, HorizontalAlignment.Left)
        ' If this changes the value, ValueChanged already pads the episode and rebuilds the list;
        ' the subLoad call below covers the case where the value does not change.
        nudEpisode.Value = toNum(parameterEpisode)
        subLoad()
    End Sub

    ''' <summary>
    ''' 一覧を作り直す
    ''' </summary>
    Public Sub subLoad()
        Dim part As String
        Dim sFile As String
        Dim item As ListViewItem

        lblScenario.Text = parameterScenario
        lv_List.Items.Clear()
        For Each part In PARTS
            ' A part splits into a kind and a number, e.g. "CA01" gives "CA" and "01", which are
            ' passed with the scenario and episode.
            sFile = MakeScriptFileName(part.Substring(0, 2), parameterScenario, parameterEpisode, part.Substring(2))
            item = New ListViewItem(part)
            item.SubItems.Add(sFile)
            ' Dir returns an empty string when nothing matches, so ○ appears only when the file
            ' exists in the folder for that part's kind.
            item.SubItems.Add(IIf(Dir(getPath(part) & sFile) = "", "", "○"))
            lv_List.Items.Add(item)
        Next
    End Sub

    ''' <summary>
    ''' Any prefix other than DO or SE falls to the campe folder, the same fallback btnEdit_Click
    ''' uses, so the two Select blocks must stay in step.
    ''' </summary>
    Private Function getPath(ByVal part As String) As String
        Select Case part.Substring(0, 2)
            Case "DO"
                Return PATH_DRAMA_SCRIPT
            Case "SE"
                Return PATH_SELECT_SCRIPT
            Case Else
                Return PATH_CAMPE_SCRIPT
        End Select
    End Function

    Private Sub nudEpisode_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudEpisode.ValueChanged
        parameterEpisode = Pad0(nudEpisode.Value, 4)
        subLoad()
    End Sub

    '選んだパートのエディタを開く
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click, lv_List.DoubleClick
        Dim part As String
        ' Late-bound so one set of assignments serves all three editors; each must expose
        ' parameterScenario, parameterEpisode and parameterNo.
        Dim frm As Object

        If lv_List.SelectedItems.Count = 0 Then Exit Sub
        part = lv_List.SelectedItems(0).Text
        Select Case part.Substring(0, 2)
            Case "DO"
                frm = C_frmDrama
            Case "SE"
                frm = C_frmSelect
            Case Else
                frm = C_frmCampe
        End Select
        frm.parameterScenario = parameterScenario
        frm.parameterEpisode = parameterEpisode
        frm.parameterNo = part.Substring(2)
        frm.Show()
    End Sub

    Private Sub C_frmScenarioMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        C_frmMenu.Show()
    End Sub

End Class
