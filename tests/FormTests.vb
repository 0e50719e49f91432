<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test shows the real Form1 from the test program's folder, which is Application.StartupPath
' and holds skin\tvid, as the program's own folder does. Those that are not about the server set
' m_ServerCanRun to False before the form loads.

Public Class WriteResultsTests

    ''' <summary>
    ''' xUnit makes a new class instance for each test, so each test gets its own unused temporary
    ''' path from a fresh GUID.
    ''' </summary>
    Private ReadOnly Path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")

    ''' <summary>
    ''' Shows a form with the server kept off, fills two of the remote-name boxes, then clicks
    ''' Button1. The click opens a modal dialog, and it only returns once answer, run from
    ''' Answering's timer, has closed that dialog.
    ''' </summary>
    Private Sub SaveThrough(ByVal answer As Action(Of Form))
        Dim f As New Form1 With {.m_ServerCanRun = False}
        f.Show()
        f.play_remote.Text = "PLAY"
        f.keya_remote.Text = "RED A"
        Modals.Answering(answer, Sub() f.Button1.PerformClick())
        f.Close()
    End Sub

    <Fact>
    Public Sub WritesTheRemoteNamesInTheCodesOrder()
        SaveThrough(Modals.TypeIn(Path, True))
        ' Every code is written as name=text in this fixed order. Boxes left blank still get a
        ' line with nothing after the equals sign, and only play and key_a were filled.
        Assert.Equal({"play=PLAY", "stop=", "esc=", "zoom=", "pgup=", "pgdn=", "repeat=", "green=", "red=", "blue=",
                      "yellow=", "mute=", "backspace=", "home=", "photo=", "music=", "movie=", "key_a=RED A", "key_b=",
                      "key_c=", "help=", "setup=", "del=", "back="}, File.ReadAllLines(Path))
        File.Delete(Path)
    End Sub

    <Fact>
    Public Sub CancelWritesNothing()
        ' The path did not exist before this test, so its absence shows that pressing Cancel wrote
        ' nothing.
        SaveThrough(Modals.TypeIn(Path, False))
        Assert.False(File.Exists(Path))
    End Sub

End Class

Public Class TestTvidTests

    Private Const Prompt As String = "Refresh page with your remote before continuing, then look for the matching remote button until success page is displayed."
    Private ReadOnly Skin As String = Path.Combine(Application.StartupPath, "skin", "tvid")
    Private ReadOnly Page As String = Path.Combine(Skin, "head.html")

    <Fact>
    Public Sub TheLastTestedTvidIsOnThePage()
        Dim f As New Form1 With {.m_ServerCanRun = False}
        f.Show()
        ' Each test click shows exactly one prompt, which closing answers.
        Assert.Equal({Prompt}, Modals.Answering(AddressOf Modals.CloseIt, Sub() f.play_test.PerformClick()))
        Assert.Equal({Prompt}, Modals.Answering(AddressOf Modals.CloseIt, Sub() f.keya_test.PerformClick()))
        f.Close()

        ' The page is rewritten by each test rather than added to, so after play and then key_a,
        ' only key_a appears and play leaves no trace.
        Dim Html As String = File.ReadAllText(Page)
        Assert.Contains("Testing TVID : key_a<br>", Html)
        ' The address marker stays in the file as written, and the server puts its own address
        ' there when it serves the page.
        Assert.Contains("<a href=""http://<!--WIZD_INSERT_SERVER_ADDRESS-->/success.html"" tvid=""key_a"">", Html)
        Assert.DoesNotContain("play", Html)
    End Sub

    <Fact>
    Public Sub AMissingSkinFolderShowsTheErrorAndTheNextTestWorks()
        Dim f As New Form1 With {.m_ServerCanRun = False}
        f.Show()
        ' With the page gone and the folder moved away, the click has nowhere to write. The
        ' Finally puts the folder back even if the click throws.
        File.Delete(Page)
        Directory.Move(Skin, Skin & ".away")
        Dim Seen As List(Of String)
        Try
            Seen = Modals.Answering(AddressOf Modals.CloseIt, Sub() f.play_test.PerformClick())
        Finally
            Directory.Move(Skin & ".away", Skin)
        End Try
        ' Instead of the prompt, one message that mentions a path is shown, and no page is
        ' created.
        Assert.Single(Seen)
        Assert.Contains("path", Seen(0))
        Assert.False(File.Exists(Page))

        ' Once the folder is back, the next test writes its page, so the failure blocks nothing
        ' later.
        Assert.Equal({Prompt}, Modals.Answering(AddressOf Modals.CloseIt, Sub() f.stop_test.PerformClick()))
        f.Close()
        Assert.Contains("tvid=""stop""", File.ReadAllText(Page))
    End Sub

End Class

Public Class AboutAndExitTests

    <Fact>
    Public Sub AboutShowsTheNameAndVersion()
        Dim f As New Form1 With {.m_ServerCanRun = False}
        f.Show()
        Assert.Equal({"TVID Testing by Alex Moreau. Version 1.0"}, Modals.Answering(AddressOf Modals.CloseIt, Sub() f.Button15.PerformClick()))
        f.Close()
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        Dim f As New Form1 With {.m_ServerCanRun = False}
        f.Show()
        f.Button16.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

End Class

Public Class ServerTests

    Private ReadOnly Wizd As String = Path.Combine(Application.StartupPath, "wizd.exe")

    <Fact>
    Public Sub StartRunsWizdAndExitEndsIt()
        Assert.True(File.Exists(Wizd), "wizd.exe is built beside the tests by the README's test command")
        ' m_ServerCanRun is left unset, so loading the form tries to start the server.
        Dim f As New Form1
        f.Show()
        Assert.True(f.m_ServerOn)
        Assert.NotEmpty(Process.GetProcessesByName("wizd"))

        f.Button16.PerformClick()
        ' The process may take time to exit after Exit, so this polls every 100 ms for up to 10
        ' seconds.
        Dim Waited As Stopwatch = Stopwatch.StartNew()
        Do While Process.GetProcessesByName("wizd").Length > 0 AndAlso Waited.ElapsedMilliseconds < 10000
            Threading.Thread.Sleep(100)
        Loop
        Assert.Empty(Process.GetProcessesByName("wizd"))
    End Sub

    <Fact>
    Public Sub WithoutWizdNoServerStarts()
        Dim Away As String = Wizd & ".away"
        ' The Finally moves the file back, so later tests still find it.
        If File.Exists(Wizd) Then File.Move(Wizd, Away)
        Try
            Dim f As New Form1
            f.Show()
            Assert.False(f.m_ServerOn)
            Assert.Empty(Process.GetProcessesByName("wizd"))
            f.Close()
        Finally
            If File.Exists(Away) Then File.Move(Away, Wizd)
        End Try
    End Sub

End Class
