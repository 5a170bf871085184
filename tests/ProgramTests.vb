''' <summary>
''' Runs the built program as the calling package starts it (action 1), on the display that the
''' test command provides, and works its screens with xdotool as a user would.
''' </summary>
<TestFixture> Public Class ProgramTests
    ''' <summary>
    ''' A folder for each test, holding the settings, paths and test list files the program is
    ''' given; it is created in Start.
    ''' </summary>
    Private work As String
    Private program As Process

    <SetUp> Public Sub Start()
        ' A GUID in N format gives every test its own folder under the temp path, so one run's
        ' settings.txt is never read by another.
        work = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "bdt-" & Guid.NewGuid().ToString("N"))).FullName
        ' tests.txt starts as a copy of the stub, so the program has previous tests to list.
        IO.File.Copy(Repo("stubs/tests.txt"), IO.Path.Combine(work, "tests.txt"))
        ' There are fifteen arguments: the change log stub is passed twice as a file URI, the
        ' result files go into work, and the last one, 1, is the action.
        Dim args() As String = {"BayesDiagnosticTests", "1.0", "file://" & Repo("stubs/changelog.html"), "file://" & Repo("stubs/changelog.html"),
            IO.Path.Combine(work, "dnaa.txt"), Repo("stubs/negative.png"), Repo("stubs/positive.png"), "install.html", "manual.pdf",
            IO.Path.Combine(work, "diseases.txt"), IO.Path.Combine(work, "tests.txt"), IO.Path.Combine(work, "settings.txt"), "False", work, "1"}
        Dim exe As String = IO.Path.Combine(TestContext.CurrentContext.TestDirectory, "BayesDiagnosticTests.exe")
        ' Each argument is wrapped in double quotes so that paths with spaces stay whole; the
        ' program runs under mono with work as its current directory.
        program = Process.Start(New ProcessStartInfo("mono", """" & exe & """ """ & String.Join(""" """, args) & """") With {.UseShellExecute = False, .WorkingDirectory = work})
    End Sub

    <TearDown> Public Sub [Stop]()
        ' Kills the program only when a test has left it running, for example after a failed Find.
        If Not program.HasExited Then program.Kill()
    End Sub

    <Test> Public Sub OneTestProblemIsDescribedIntoTheSettingsFile()
        Click("One")
        Click("Enter prior information >>")
        TypeInto("Next >>", "2", "18")
        Click("Next >>")
        TypeInto("Enter data >>", "45", "5", "90", "10", "MyTest")
        Click("Enter data >>")
        TypeInto("Gibbs sampler specifications >>", "37", "63")
        Click("Gibbs sampler specifications >>")
        Click("Enter initial values >>")
        Click("Next >>")
        TypeInto("Next >>", "0.1", "0.9", "0.8")
        Click("Next >>")
        SaveAndProceed()
        ' The sampler screen was left as it opened, so burn-in 500, 20000 iterations, 1 chain and
        ' thinning 25 are its starting values; the output name typed as result gets the .odc
        ' extension.
        Assert.AreEqual({"False", "output " & IO.Path.Combine(work, "result.odc"), "burnin 500", "niter 20000", "nchains 1", "thinning 25",
                         "count1 37", "count0 63", "prev False 2 18", "s0 False 45 5", "c0 False 90 10", "label0 MyTest",
                         "inits prev 1 0.1", "inits sens 1 1 0.9", "inits spec 1 1 0.8", "PageTitleEqOutputFilePath True"},
                        IO.File.ReadAllLines(IO.Path.Combine(work, "settings.txt")))
        Assert.AreEqual({"MyTest", "False", "45", "5", "False", "90", "10"}, IO.File.ReadAllLines(IO.Path.Combine(work, "tests.txt")).Skip(16))
    End Sub

    ''' <summary>
    ''' PCR, the second of ELISA and PCR in the previous tests, is picked for test 1; the last of
    ''' the test 2 list is then ELISA, as PCR is left out of it.
    ''' </summary>
    <Test> Public Sub TwoTestProblemLeavesTheFirstTestOutOfTheSecondList()
        Click("Two")
        Click("Enter prior information >>")
        TypeInto("Next >>", "2", "18")
        Click("Next >>")
        ' The click at 10, 50 in the list lands on its second entry, PCR; naming the Describe 2nd
        ' test screen makes it wait for that screen first.
        Click("Tests previously used:", 10, 50, "Describe 2nd test >>")
        Click("Describe 2nd test >>")
        Click("Tests previously used:", 10, 35, "Enter data >>")
        ' End moves the selection to the last entry of the list, ELISA.
        Xdo("key End")
        Click("Enter data >>")
        TypeInto("Gibbs sampler specifications >>", "12", "5", "3", "80")
        Click("Gibbs sampler specifications >>")
        Click("Enter initial values >>")
        Click("Let WinBUGS generate the initial values")
        Click("Next >>")
        SaveAndProceed()
        Dim settings() As String = IO.File.ReadAllLines(IO.Path.Combine(work, "settings.txt"))
        Assert.That(settings, Has.Member("label0 PCR").And.Member("label1 ELISA").And.Member("inits wb").And.Member("count00 80"))
    End Sub

    Private Sub SaveAndProceed()
        ' Opens the menu of the review screen and clicks the first popup entry; the save dialog is
        ' then given the path without an extension.
        Click("Problem description", 25, 10)
        Click("Menu PopUp", 20, 12)
        TypeInto("Save", IO.Path.Combine(work, "result"))
        Click("Save")
        Click("It's all fine. Proceed to Gibbs sampling >>")
        ' The program is expected to end within 20 seconds once sampling is asked for.
        Assert.IsTrue(program.WaitForExit(20000))
    End Sub

    <Test> Public Sub ClosingTheFirstScreenAndCancellingWritesCancelled()
        ' Waits for the first screen before the close request is sent to it.
        Find("Enter prior information >>")
        AskToClose(Find("Number of diagnostic tests used"))
        Click("Cancel submission")
        Assert.IsTrue(program.WaitForExit(20000))
        ' A cancelled submission leaves settings.txt holding the single line CANCELLED.
        Assert.AreEqual({"CANCELLED"}, IO.File.ReadAllLines(IO.Path.Combine(work, "settings.txt")))
    End Sub

    ''' <summary>
    ''' Clicks at x, y within the control or window named text, once the screen holding the control
    ''' named screen is up.
    ''' </summary>
    Private Sub Click(ByVal text As String, Optional ByVal x As Integer = 5, Optional ByVal y As Integer = 5, Optional ByVal screen As String = Nothing)
        ' The screen lookup only waits; its window id is not used.
        If screen IsNot Nothing Then Find(screen)
        ' xdotool chains the move and a left-button click, with x and y relative to the found
        ' window.
        Xdo("mousemove --window " & Find(text) & " " & x & " " & y & " click 1")
    End Sub

    ''' <summary>Waits for the screen holding the control named control, then types the values into its boxes in tab order.</summary>
    Private Sub TypeInto(ByVal control As String, ByVal ParamArray values() As String)
        Find(control)
        ' Typing goes to whichever box has focus, so the values fill boxes in tab order from the
        ' focused one.
        Threading.Thread.Sleep(300)
        For Each v As String In values
            Xdo("type --delay 20 """ & v & """")
            Xdo("key Tab")
        Next
    End Sub

    Private Function Find(ByVal name As String) As String
        ' Matches the whole name; only dots are escaped, which covers names such as It's all fine.
        ' Proceed to Gibbs sampling >>.
        Dim pattern As String = "^" & name.Replace(".", "\.") & "$"
        ' Tries for about ten seconds, 100 searches 100 ms apart, before failing.
        For attempt As Integer = 1 To 100
            Dim ids As String = Xdo("search --onlyvisible --name """ & pattern & """")
            ' xdotool prints one window id per line; the first match is used.
            If ids.Length > 0 Then Return ids.Split(ControlChars.Lf)(0)
            Threading.Thread.Sleep(100)
        Next
        Throw New Exception("No window named " & name)
    End Function

    Private Function Xdo(ByVal args As String) As String
        Dim p As Process = Process.Start(New ProcessStartInfo("xdotool", args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' The output is read to the end before waiting, so a full pipe cannot hold xdotool up.
        Dim output As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return output.Trim()
    End Function

    ' A window manager's close box sends WM_DELETE_WINDOW; Xvfb has none, so the test sends it.
    Private Declare Function XOpenDisplay Lib "libX11.so.6" (ByVal name As IntPtr) As IntPtr
    Private Declare Ansi Function XInternAtom Lib "libX11.so.6" (ByVal display As IntPtr, ByVal name As String, ByVal onlyIfExists As Integer) As IntPtr
    Private Declare Function XSendEvent Lib "libX11.so.6" (ByVal display As IntPtr, ByVal window As IntPtr, ByVal propagate As Integer, ByVal mask As IntPtr, ByVal xevent() As Long) As Integer
    Private Declare Function XCloseDisplay Lib "libX11.so.6" (ByVal display As IntPtr) As Integer

    Private Sub AskToClose(ByVal window As String)
        Dim display As IntPtr = XOpenDisplay(IntPtr.Zero)
        ' 24 longs match the size of an XEvent on a 64-bit build; the indices follow the
        ' XClientMessageEvent layout there: 0 type, 3 display, 4 window, 5 message type, 6 format,
        ' 7 first data long.
        Dim xevent(23) As Long
        xevent(0) = 33 ' ClientMessage
        xevent(3) = display.ToInt64()
        xevent(4) = CLng(window)
        xevent(5) = XInternAtom(display, "WM_PROTOCOLS", 0).ToInt64()
        ' Format 32 means the data holds longs, the first being the WM_DELETE_WINDOW atom.
        xevent(6) = 32
        xevent(7) = XInternAtom(display, "WM_DELETE_WINDOW", 0).ToInt64()
        ' With propagate off and an empty mask, the event goes to the client that created the
        ' window, that is, the program under test.
        XSendEvent(display, New IntPtr(CLng(window)), 0, IntPtr.Zero, xevent)
        XCloseDisplay(display)
    End Sub

End Class
