Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports SimuTukuReru

''' <summary>
''' Runs the program as it starts itself (My.MyApplication, whose main form is MDIParent1) on a UI
''' thread of its own, on the GameData shipped beside it. Every test begins with that GameData as
''' it was shipped and with the title screen shown.
''' </summary>
Public Class AppFixture
    Implements IDisposable

    Public Shared ReadOnly GameData As String = Path.Combine(Application.StartupPath, "GameData")
    ' The tests are built beside the program in src/bin/Debug: src/GameData is the data as shipped.
    Private Shared ReadOnly Shipped As String = Path.GetFullPath(Path.Combine(Application.StartupPath, "..", "..", "GameData"))
    ' The folders of the built GameData, the empty ones that the build makes among them.
    Private Shared Folders As String()
    ' SetPath prefixes these once a start; a restart begins from the values before it.
    Private Shared ReadOnly InitialPaths As New Dictionary(Of FieldInfo, Object)
    ' A control of the UI thread, through which the tests run their steps there.
    Private Shared invoker As Control
    Private Shared uiThread As Thread

    Public Sub New()
        Folders = Directory.GetDirectories(GameData, "*", SearchOption.AllDirectories).Select(Function(d) d.Substring(GameData.Length)).ToArray()
        RestoreGameData()
        For Each f As FieldInfo In GetType(modComPath).GetFields()
            InitialPaths(f) = f.GetValue(Nothing)
        Next
        Start()
    End Sub

    Public Shared Sub Start()
        For Each kv In InitialPaths
            If Not kv.Key.FieldType.IsArray Then kv.Key.SetValue(Nothing, kv.Value)
        Next
        invoker = Nothing
        uiThread = New Thread(Sub()
                                  Dim c As New Control
                                  c.CreateControl()
                                  invoker = c
                                  Dim app As New SimuTukuReru.My.MyApplication
                                  app.Run(New String() {})
                              End Sub)
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.IsBackground = True
        uiThread.Start()
        Do While invoker Is Nothing
            Thread.Sleep(50)
        Loop
        ' The title is ready once MDIParent1's timer has run frmTitle.FormLoad2 and closed the loading window.
        WaitUntil(Function() Application.OpenForms.OfType(Of frmTitle).Any() AndAlso Forms.frmTitle.btnNewGame.Text <> "" AndAlso
                      Not Application.OpenForms.OfType(Of frmLoadingData).Any(), 60)
    End Sub

    ''' <summary>The program's own forms (My.Forms), as the UI thread sees them.</summary>
    Friend Shared ReadOnly Property Forms As SimuTukuReru.My.MyProject.MyForms
        Get
            Return SimuTukuReru.My.MyProject.Forms
        End Get
    End Property

    Public Shared ReadOnly Property Running As Boolean
        Get
            Return uiThread.IsAlive
        End Get
    End Property

    ''' <summary>Runs a step on the UI thread; a step that does not end (a window left waiting) fails.</summary>
    Public Shared Function Ui(Of T)(f As Func(Of T)) As T
        Dim r As IAsyncResult = invoker.BeginInvoke(f)
        If Not r.AsyncWaitHandle.WaitOne(30000) Then Throw New TimeoutException("the UI thread did not answer")
        Return CType(invoker.EndInvoke(r), T)
    End Function

    Public Shared Sub Ui(a As Action)
        Ui(Function()
               a()
               Return True
           End Function)
    End Sub

    ''' <summary>For a click that opens a modal window: it goes on while the test waits.</summary>
    Public Shared Function UiAsync(a As Action) As IAsyncResult
        Return invoker.BeginInvoke(a)
    End Function

    Public Shared Sub WaitUntil(cond As Func(Of Boolean), Optional seconds As Integer = 20)
        Dim limit As Date = Now.AddSeconds(seconds)
        Do Until Ui(cond)
            If Now > limit Then Throw New TimeoutException("condition not reached")
            Thread.Sleep(100)
        Loop
    End Sub

    ''' <summary>The open modal window of the given type, once it is shown.</summary>
    Public Shared Function WaitForModal(typeName As String) As Form
        Dim found As Form = Nothing
        WaitUntil(Function()
                      found = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Name = typeName AndAlso f.Visible)
                      Return found IsNot Nothing
                  End Function)
        Return found
    End Function

    ''' <summary>Answers the MsgBox that is open with the given button, and returns its text.</summary>
    Public Shared Function AnswerMsgBox(answer As DialogResult) As String
        Dim box As Form = WaitForModal("MessageBoxForm")
        Return Ui(Function()
                      Dim text As String = String.Join(" ", box.Controls.Cast(Of Control).Select(Function(c) c.Text)) & " " & box.Text
                      Dim m = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                      If m IsNot Nothing Then text = CStr(m.GetValue(box))
                      box.DialogResult = answer
                      Return text
                  End Function)
    End Function

    ''' <summary>Puts back the shipped GameData, reloads the tables and shows the title.</summary>
    Public Shared Sub Reset()
        If Not Running Then Start()
        Ui(Sub()
               ' Windows left open by the last test; closing one may show another (the Creator's menu).
               For i As Integer = 1 To 5
                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                       If Not f.IsMdiChild AndAlso Not TypeOf f Is MDIParent1 Then f.Close()
                   Next
               Next
               RestoreGameData()
               modComCopyOfFile.FileToHash()
               modCom.sNextScriptFile = ""
               Forms.frmTitle.FormLoad2()
           End Sub)
    End Sub

    Private Shared Sub RestoreGameData()
        Directory.Delete(GameData, True)
        For Each d As String In Folders
            Directory.CreateDirectory(GameData & d)
        Next
        CopyTree(Shipped, GameData)
    End Sub

    Private Shared Sub CopyTree(src As String, dst As String)
        Directory.CreateDirectory(dst)
        For Each d As String In Directory.GetDirectories(src, "*", SearchOption.AllDirectories)
            Directory.CreateDirectory(dst & d.Substring(src.Length))
        Next
        For Each f As String In Directory.GetFiles(src, "*", SearchOption.AllDirectories)
            File.Copy(f, dst & f.Substring(src.Length), True)
        Next
    End Sub

    Public Shared Function ReadLines(relative As String) As String()
        Return File.ReadAllLines(Path.Combine(GameData, relative))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Running Then Ui(Sub() Forms.MDIParent1.Close())
        RestoreGameData()
    End Sub
End Class

<CollectionDefinition("App")>
Public Class AppCollection
    Implements ICollectionFixture(Of AppFixture)
End Class

Public Module Clicks
    ''' <summary>A user's click on a control that has no PerformClick (a label, a picture).</summary>
    Public Sub ClickOn(c As Control)
        c.GetType().GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>The release of the mouse on a control, as after dragging a slider.</summary>
    Public Sub MouseUpOn(c As Control)
        c.GetType().GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
    End Sub

    ''' <summary>A user's pick of a row in a list: focus, selection and the release of the mouse.</summary>
    Public Sub Pick(lv As ListView, text As String)
        Pick(lv, lv.Items.Cast(Of ListViewItem).First(Function(i) i.Text = text).Index)
    End Sub

    Public Sub Pick(lv As ListView, index As Integer)
        lv.Items(index).Focused = True
        lv.Items(index).Selected = True
        MouseUpOn(lv)
    End Sub

    ''' <summary>A game screen is shown when it is maximized in MDIParent1.</summary>
    Public Function Shown(f As Form) As Boolean
        Return f.WindowState = FormWindowState.Maximized
    End Function

    Public Function IsOpen(Of T As Form)() As Boolean
        Return Application.OpenForms.OfType(Of T).Any()
    End Function
End Module
