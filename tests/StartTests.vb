Imports SimuTukuReru
Imports SimuTukuReru.Tests.AppFixture

''' <summary>
''' The App collection makes xUnit run these tests one at a time rather than in parallel with other
''' tests in that collection.
''' </summary>
<Collection("App")>
Public Class StartTests

    ''' <summary>
    ''' xUnit builds a new instance for every test, so Reset runs before each test and no test sees
    ''' another's clicks.
    ''' </summary>
    Public Sub New()
        Reset()
    End Sub

    <Fact>
    Public Sub TheProgramOpensOnTheTitleWithTheTitleScriptTexts()
        ' The three captions are read in one Ui call and compared as an ordered array, so a
        ' swapped caption also fails.
        Dim texts = Ui(Function() {Forms.frmTitle.btnNewGame.Text, Forms.frmTitle.btnLoad.Text, Forms.frmTitle.btnShutDown.Text})
        Assert.Equal({"New Game", "Load", "Shut Down"}, texts)
        Assert.True(Ui(Function() Forms.frmTitle.WindowState = FormWindowState.Maximized AndAlso Forms.frmTitle.btnCreator.Visible))
        ' The pictures that SetBGI loads from GameData: the background and the volume label.
        Assert.True(Ui(Function() Forms.frmTitle.BackgroundImage IsNot Nothing AndAlso Forms.frmTitle.lblVolume.Image IsNot Nothing))
    End Sub

    <Fact>
    Public Sub ShutDownEndsTheProgram()
        Ui(Sub() Forms.frmTitle.btnShutDown.PerformClick())
        ' The program need not end at once, so Running is polled every 100 ms for at most 20
        ' seconds, and the assert below fails if it still runs then.
        Dim limit As Date = Now.AddSeconds(20)
        Do While Running AndAlso Now < limit
            Threading.Thread.Sleep(100)
        Loop
        Assert.False(Running)
    End Sub
End Class
