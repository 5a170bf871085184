''' <summary>
''' One test a job of the problem description: each fills a screen as a user would, fires the
''' screen's own button and checks the module state that main reads next.
''' </summary>
<TestFixture> Public Class JobTests

    ''' <summary>
    ''' Called before every test; each test then sets only the module values its screen needs, such
    ''' as NTests or nchains, and takes the rest as ResetState leaves them.
    ''' </summary>
    <SetUp> Public Sub Clean()
        ResetState()
    End Sub

    ''' <summary>
    ''' The first click comes with no count chosen and is expected to be refused with one message,
    ''' leaving the screen open; the second, with twotests checked, closes it with OK and stores 2
    ''' in NTests.
    ''' </summary>
    <Test> Public Sub NumberOfTestsIsAskedUntilOneIsChosen()
        Dim f As New mtests
        Dim result As DialogResult = Run(f, Sub() f.enterdata.PerformClick(),
                                         Sub()
                                             f.twotests.Checked = True
                                             f.enterdata.PerformClick()
                                         End Sub)
        Assert.AreEqual(DialogResult.OK, result)
        Assert.AreEqual({"Please indicate the number of diagnostic tests used."}, Messages)
        Assert.AreEqual(2, NTests)
    End Sub

    <Test> Public Sub PrevalencePriorIsStored()
        Dim f As New Prevalence
        Run(f, Sub()
                   f.alpha.Text = "2"
                   f.beta.Text = "18"
                   f.DiseaseLabel.Text = "Flu"
                   f.proceed.PerformClick()
               End Sub)
        ' Entries are stored as the typed strings, not as numbers, and typing alpha and beta
        ' directly leaves DefinedThroughMoments false.
        Assert.AreEqual({"2", "18", "Flu"}, {prev.prev.alpha, prev.prev.beta, prev.label})
        Assert.IsFalse(prev.prev.DefinedThroughMoments)
    End Sub

    <Test> Public Sub TestPriorIsStoredWithItsMeanAndSd()
        NTests = 1
        ' The Test screen uses NTests and its own testno, so both are set before it is shown;
        ' testno 1 writes UsedTest(0).
        Dim f As New Test With {.testno = 1}
        Run(f, Sub()
                   f.SensAlpha.Text = "2"
                   f.SensBeta.Text = "8"
                   f.SpecAlpha.Text = "90"
                   f.SpecBeta.Text = "10"
                   ' Opens the mean and s.d. converter for specificity; the second step works that
                   ' converter and the third returns to the Test screen.
                   f.momentstoparmsSpec.PerformClick()
               End Sub,
               Sub()
                   ' Top gives the converter form now in front; Clear and then Ok leave it without
                   ' a mean and s.d. entered.
                   Dim m As Moments2Parms = Top(Of Moments2Parms)()
                   m.Clear.PerformClick()
                   m.Ok.PerformClick()
               End Sub,
               Sub()
                   f.DiagnosticTestLabel.Text = "PCR"
                   f.NextTest.PerformClick()
               End Sub)
        Assert.AreEqual({"2", "8", "PCR"}, {UsedTest(0).sens.alpha, UsedTest(0).sens.beta, UsedTest(0).label})
        ' The mean and s.d. are derived from alpha 2 and beta 8: mean 2 / (2 + 8) = 0.2, variance
        ' 2 × 8 / (10² × 11) ≈ 0.01455, s.d. ≈ 0.1206.
        Assert.AreEqual(0.2, CDbl(UsedTest(0).sens.mu), 0.000001)
        Assert.AreEqual(0.1206, CDbl(UsedTest(0).sens.sigma), 0.0001)
        ' The specificity converter left with Clear and Ok changes nothing.
        Assert.IsFalse(UsedTest(0).spec.DefinedThroughMoments)
        ' The specificity mean is still derived from alpha 90 and beta 10: 90 / 100 = 0.9.
        Assert.AreEqual(0.9, CDbl(UsedTest(0).spec.mu), 0.000001)
    End Sub

    <Test> Public Sub OneTestCountsAreStored()
        Dim f As New data1
        Assert.AreEqual(DialogResult.OK, Run(f, Sub()
                                                    f.tp.Text = "37"
                                                    f.tn.Text = "63"
                                                    f.EnterPriors.PerformClick()
                                                End Sub))
        ' With one test each count goes to CellCount(result, 0, 0): the tp box to index 1, the tn
        ' box to index 0, and the unused indices stay 0.
        Assert.AreEqual({"37", "63"}, {CellCount(1, 0, 0), CellCount(0, 0, 0)})
    End Sub

    <Test> Public Sub TwoTestCountsAreStored()
        Dim f As New Data2
        Run(f, Sub()
                   f.tpp.Text = "1"
                   f.tpn.Text = "2"
                   f.tnp.Text = "3"
                   f.tnn.Text = "4"
                   f.EnterPriors.PerformClick()
               End Sub)
        ' The four boxes fill (1,1), (1,0), (0,1) and (0,0) of the first two indices in box order;
        ' with two tests the third index stays 0.
        Assert.AreEqual({"1", "2", "3", "4"}, {CellCount(1, 1, 0), CellCount(1, 0, 0), CellCount(0, 1, 0), CellCount(0, 0, 0)})
    End Sub

    <Test> Public Sub ThreeTestCountsAreStored()
        ' data3 is only created after both result icon paths point at stub images, as in the rule
        ' tests.
        DiagTestResultIcon(0) = Repo("stubs/negative.png")
        DiagTestResultIcon(1) = Repo("stubs/positive.png")
        Dim f As New data3
        ' Box i gets the text of i + 1, so each expected value gives its box's position in this
        ' array.
        Dim boxes() As TextBox = {f.tppp, f.tppn, f.tpnp, f.tpnn, f.tnpp, f.tnpn, f.tnnp, f.tnnn}
        Run(f, Sub()
                   For i As Integer = 0 To 7
                       boxes(i).Text = CStr(i + 1)
                   Next
                   f.EnterPriors.PerformClick()
               End Sub)
        ' Box order walks the three indices from (1,1,1) down to (0,0,0), with the last index
        ' changing fastest.
        Assert.AreEqual({"1", "2", "3", "4", "5", "6", "7", "8"},
                        {CellCount(1, 1, 1), CellCount(1, 1, 0), CellCount(1, 0, 1), CellCount(1, 0, 0),
                         CellCount(0, 1, 1), CellCount(0, 1, 0), CellCount(0, 0, 1), CellCount(0, 0, 0)})
    End Sub

    <Test> Public Sub SamplerSettingsAreStored()
        Dim f As New gibbs
        Run(f, Sub()
                   f.dropped.Text = "1000"
                   f.monitored.Text = "5000"
                   f.thinninglist.SelectedIndex = 0
                   f.nchains3.Checked = True
                   f.Inits.PerformClick()
               End Sub)
        Assert.AreEqual({"1000", "5000"}, {BurnIn, NIter})
        ' List index 0 is expected to store thinning 0 and the nchains3 choice 3 chains, while
        ' burn-in and iterations stay the typed strings.
        Assert.AreEqual({0, 3}, {thinning, nchains})
    End Sub

    <Test> Public Sub ChainInitialValuesAreStored()
        NTests = 1
        nchains = 2
        ' chainno is 1-based, so chain 2 writes InitialValues(1); nchains is 2 so a second chain
        ' exists, and chain 1's entry is expected to stay Nothing.
        Dim f As New Inits With {.chainno = 2}
        Run(f, Sub()
                   f.prev.Text = "0.1"
                   f.s1.Text = "0.9"
                   f.c1.Text = "0.8"
                   f.Go2Gibbs.PerformClick()
               End Sub)
        Assert.AreEqual({"0.1", "0.9", "0.8"}, {InitialValues(1).prev, InitialValues(1).s(0), InitialValues(1).c(0)})
        Assert.IsNull(InitialValues(0).prev)
    End Sub

    <Test> Public Sub MeanAndSdGiveAlphaAndBetaOnThePrevalenceScreen()
        Dim f As New Prevalence
        Run(f, Sub() f.momentstoparms.PerformClick(),
               Sub()
                   Dim m As Moments2Parms = Top(Of Moments2Parms)()
                   m.mu.Text = "0.5"
                   m.sigma.Text = "0.1"
                   m.Ok.PerformClick()
               End Sub,
               Sub() f.proceed.PerformClick())
        ' Mean 0.5 and s.d. 0.1 give alpha + beta = 0.5 × 0.5 / 0.01 − 1 = 24, split by the mean
        ' into 12 and 12; the mean and s.d. are kept alongside.
        Assert.AreEqual({"12", "12", "0.5", "0.1"}, {prev.prev.alpha, prev.prev.beta, prev.prev.mu, prev.prev.sigma})
        Assert.IsTrue(prev.prev.DefinedThroughMoments)

        ' Back on the screen, a label typed and then alpha edited by hand: the values are no
        ' longer the moments'.
        Run(f, Sub()
                   f.DiseaseLabel.Text = "Flu"
                   f.alpha.Text = "3"
                   f.proceed.PerformClick()
               End Sub)
        Assert.AreEqual({"3", "12", "Flu"}, {prev.prev.alpha, prev.prev.beta, prev.label})
        ' Editing alpha by hand after a conversion clears DefinedThroughMoments, while beta keeps
        ' the converted 12.
        Assert.IsFalse(prev.prev.DefinedThroughMoments)
    End Sub

    <Test> Public Sub PreviousDiseaseIsPickedFromTheList()
        ' Points the screen at a stub list; its items are read at the start of the step, before a
        ' selection is made.
        PreviousDiseasesList = Repo("stubs/diseases.txt")
        Dim f As New Prevalence
        Dim listed As New List(Of Object)
        Run(f, Sub()
                   listed.AddRange(f.PreviousDiseases.Items.Cast(Of Object))
                   f.PreviousDiseases.SelectedIndex = 0
                   f.proceed.PerformClick()
               End Sub)
        ' The stub's entries appear in file order.
        Assert.AreEqual({"Brucellosis", "Tuberculosis"}, listed)
        Assert.AreEqual("Brucellosis", prev.label)
        Assert.IsTrue(prev.prev.DefinedThroughMoments)
        ' Alpha 6 and beta 14 are the pair for mean 0.3 and s.d. 0.1: 0.3 × 0.7 / 0.01 − 1 = 20,
        ' split 6 and 14 by the mean.
        Assert.AreEqual(6.0, CDbl(prev.prev.alpha), 0.000001)
        Assert.AreEqual(14.0, CDbl(prev.prev.beta), 0.000001)
    End Sub

    ''' <summary>
    ''' Main shows one Test screen for each test, and its list of previous tests leaves out those
    ''' already described: PCR and ELISA are listed for test 1, ELISA alone for test 2, none for 3.
    ''' </summary>
    <Test> Public Sub PreviousTestIsPickedAndLeftOutOfTheNextTestsList()
        NTests = 3
        ' Set with NPreviousTests and TmpPreviousTest so the screen has two earlier tests to offer
        ' without reading a file.
        AnyPreviousTest = True
        Dim f As New Test With {.NPreviousTests = 2}
        ' Index 1 holds PCR and index 0 ELISA, and the first list is expected as ELISA,PCR, so the
        ' list follows array index order.
        f.TmpPreviousTest(1) = New Test.DiagnosticTest With {.label = "PCR",
            .sens = New Test.BetaParms With {.alpha = "45", .beta = "5"},
            .spec = New Test.BetaParms With {.alpha = "90", .beta = "10"}}
        f.TmpPreviousTest(0) = New Test.DiagnosticTest With {.label = "ELISA",
            .sens = New Test.BetaParms With {.alpha = "12", .beta = "3"},
            .spec = New Test.BetaParms With {.alpha = "80", .beta = "20"}}
        Dim listed(2) As String
        Dim visible(2) As Boolean
        ' The same form object is shown three times, once per test number; each pass picks the
        ' last listed test if there is one, and otherwise types 1 for every alpha and beta.
        For testno As Integer = 1 To 3
            f.testno = testno
            Run(f, Sub()
                       listed(testno - 1) = String.Join(",", f.PreviousTests.Items.Cast(Of String))
                       visible(testno - 1) = f.PreviousTests.Visible
                       If f.PreviousTests.Items.Count > 0 Then
                           f.PreviousTests.SelectedIndex = f.PreviousTests.Items.Count - 1
                       Else
                           f.SensAlpha.Text = "1" : f.SensBeta.Text = "1" : f.SpecAlpha.Text = "1" : f.SpecBeta.Text = "1"
                       End If
                       f.NextTest.PerformClick()
                   End Sub)
            ' As main does after each test.
            f.UsedTestLabel(testno - 1) = UsedTest(testno - 1).label
            ' Set back before the next pass, since the same form is reused for the next test
            ' number.
            f.FirstLoad = True
        Next
        ' Test 1 lists both and takes PCR; test 2 lists only ELISA once PCR is in UsedTestLabel
        ' and takes it; test 3 has nothing left, so the list is hidden and the test is saved with
        ' an empty label.
        Assert.AreEqual({"ELISA,PCR", "ELISA", ""}, listed)
        Assert.AreEqual({True, True, False}, visible)
        Assert.AreEqual({"PCR", "ELISA", ""}, {UsedTest(0).label, UsedTest(1).label, UsedTest(2).label})
        ' Sensitivity alpha comes from the picked entry: 45 from PCR, 12 from ELISA.
        Assert.AreEqual({"45", "12"}, {UsedTest(0).sens.alpha, UsedTest(1).sens.alpha})
    End Sub

    <Test> Public Sub FormerAnalysisDroppedOnTheLabelGoesStraightToReview()
        Dim malformed As String = IO.Path.GetTempFileName()
        ' Starts with the former-analysis marker but has only a few fields after it, so it is
        ' expected to be refused with the not-valid message, unlike the full stub dropped next.
        IO.File.WriteAllText(malformed, "<!-- BayesDiagnosticTests Revisiting Parms" & vbLf & "2" & vbLf & "2" & vbLf & "TB" & vbLf & "True 2" & vbLf)
        Dim f As New mtests
        ' Both drops go to Label1 of the first screen; the first must leave the screen open for
        ' the second.
        Dim result As DialogResult = Run(f, Sub() DropFile(f.Label1, malformed),
                                         Sub() DropFile(f.Label1, Repo("stubs/former-analysis.html")))
        Assert.AreEqual({malformed & ": not a valid BayesDiagnosticTests output file."}, Messages)
        Assert.AreEqual(DialogResult.OK, result)
        Assert.IsTrue(RevisitingProblem)
        Assert.AreEqual(2, NTests)
        ' Every part of the problem is expected back from the stub: prevalence, both tests, the
        ' two-test counts, the sampler settings and both chains' initial values.
        Assert.AreEqual({"Tuberculosis", "2", "18"}, {prev.label, prev.prev.alpha, prev.prev.beta})
        Assert.AreEqual({"PCR", "ELISA"}, {UsedTest(0).label, UsedTest(1).label})
        Assert.AreEqual({"0.95", "0.02", "12", "0.8"}, {UsedTest(0).spec.mu, UsedTest(0).spec.sigma, UsedTest(1).sens.alpha, UsedTest(1).sens.mu})
        Assert.AreEqual({"12", "5", "3", "80"}, {CellCount(1, 1, 0), CellCount(1, 0, 0), CellCount(0, 1, 0), CellCount(0, 0, 0)})
        Assert.AreEqual({"1000", "10000"}, {BurnIn, NIter})
        Assert.AreEqual({50, 2}, {thinning, nchains})
        Assert.IsFalse(WinBUGSGeneratedInits)
        Assert.AreEqual({"0.1", "0.85", "0.2", "0.9"}, {InitialValues(0).prev, InitialValues(0).c(1), InitialValues(1).prev, InitialValues(1).c(1)})
        ' The page title is restored too and is not tied to the output file path.
        Assert.IsFalse(PageTitleEqOutputFilePath)
        Assert.AreEqual("Revisited problem", PageTitle)
    End Sub

    ''' <summary>
    ''' Simulates dropping one file on a control, so that the control's DragDrop handlers run as
    ''' they would for a real drop; it is shared so the rule tests can use it.
    ''' </summary>
    Friend Shared Sub DropFile(ByVal target As Control, ByVal path As String)
        Dim data As New DataObject(DataFormats.FileDrop, New String() {path})
        ' Position and key state are 0 and every effect is allowed; only the data carries the
        ' path.
        Dim drop As New DragEventArgs(data, 0, 0, 0, DragDropEffects.All, DragDropEffects.All)
        ' OnDragDrop is protected, so it is found on Control by reflection and invoked on the
        ' target, which raises the target's DragDrop event.
        GetType(Control).GetMethod("OnDragDrop", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {drop})
    End Sub

    <Test> Public Sub ReviewChangeButtonsNameTheScreenToReopen()
        SetUpThreeTestProblem()
        Dim f As New ReviewParms
        ' Each button is clicked on the same form in turn and the code it leaves in changeparm is
        ' recorded; in order the codes are prevalence 0, test 3 gives 3, technical settings 4,
        ' data 5, switching to WinBUGS values 6, chain 2's initial values 302.
        Dim buttons() As Button = {f.ChangePrev, f.ChangeTest3, f.ChangeTech, f.ChangeData3, f.UseWBInstead, f.ChangeCh2}
        Dim codes As New List(Of Integer)
        For Each b As Button In buttons
            Run(f, Sub() b.PerformClick())
            codes.Add(f.changeparm)
        Next
        ' The initial values source button is tried on a second form built after the flag is set;
        ' it is expected to close with OK and leave code 201.
        WinBUGSGeneratedInits = True
        Dim g As New ReviewParms
        Assert.AreEqual(DialogResult.OK, Run(g, Sub() g.ChangeInitsSrc.PerformClick()))
        codes.Add(g.changeparm)
        Assert.AreEqual({0, 3, 4, 5, 6, 302, 201}, codes)
    End Sub

    ''' <summary>
    ''' Puts module state in place for a three-test, two-chain problem: prevalence Beta(2,18), mean
    ''' 0.1; tests T0 to T2, each with sensitivity Beta(9,1), mean 0.9, and specificity Beta(8,2),
    ''' mean 0.8.
    ''' </summary>
    Friend Shared Sub SetUpThreeTestProblem()
        NTests = 3
        nchains = 2
        NIter = "5000"
        BurnIn = "500"
        prev.prev = New BetaParms With {.alpha = "2", .beta = "18"}
        For i As Integer = 0 To 2
            UsedTest(i) = New DiagnosticTest With {.label = "T" & i,
                .sens = New BetaParms With {.alpha = "9", .beta = "1"},
                .spec = New BetaParms With {.alpha = "8", .beta = "2"}}
        Next
    End Sub

    <Test> Public Sub WinBUGSPathIsWrittenToThePathsFile()
        ' GetTempFileName creates the file empty, so the one-line assertion below shows exactly
        ' what the screen wrote.
        Outfile.paths2use = IO.Path.GetTempFileName()
        Dim f As New SettingPaths
        ' The first Ok, with no WinBUGS path, is refused with a message; the second, after the
        ' path is typed, closes with OK.
        Dim result As DialogResult = Run(f, Sub() f.Ok.PerformClick(),
                                         Sub()
                                             f.WinBugs.Text = "C:\WinBUGS14\WinBUGS14.exe"
                                             f.Ok.PerformClick()
                                         End Sub)
        Assert.AreEqual(DialogResult.OK, result)
        Assert.AreEqual({"Path to WinBUGS must be specified"}, Messages)
        Assert.AreEqual({"C:\WinBUGS14\WinBUGS14.exe"}, IO.File.ReadAllLines(Outfile.paths2use))
    End Sub

    <Test> Public Sub WarningContinueNamesTheReviewScreenItGoesBackTo()
        Dim titles As New List(Of String)
        ' Each review code is paired with the caption of Continue: -1 problem description, 0
        ' prevalence, 2 test #2, 4 technical settings, 5 data, 303 initial values; each Continue
        ' click is expected to close with Retry.
        For Each code As Integer In {-1, 0, 2, 4, 5, 303}
            Dim w As New Warning With {.ReviewingParms = True, .parm = code}
            Assert.AreEqual(DialogResult.Retry, Run(w, Sub()
                                                           titles.Add(w.Continue.Text)
                                                           w.Continue.PerformClick()
                                                       End Sub))
        Next
        Assert.AreEqual({"Back to Problem Description reviewal >>", "Back to Prevalence reviewal >>",
                         "Back to Test # 2 reviewal >>", "Back to Technical Settings reviewal >>",
                         "Back to Data reviewal >>", "Back to Initial Values reviewal >>"}, titles)
        ' A Warning with its default ReviewingParms and parm, closed through Cancel, gives Cancel.
        Dim c As New Warning
        Assert.AreEqual(DialogResult.Cancel, Run(c, Sub() c.Cancel.PerformClick()))
    End Sub

    <Test> Public Sub InitialValuesSourceIsChosen()
        ' ReviewingParms is set by the initializer before Load, so Go gets the back-to-review
        ' caption; WinBUGSGeneratedInits starts false, so UserEntered is expected checked on load.
        Dim f As New useinits With {.ReviewingParms = True}
        Dim checkedOnLoad As Boolean
        Dim caption As String = Nothing
        Dim result As DialogResult = Run(f, Sub()
                                                checkedOnLoad = f.UserEntered.Checked
                                                caption = f.Go.Text
                                                f.WBGenerated.Checked = True
                                                f.Go.PerformClick()
                                            End Sub)
        Assert.AreEqual(DialogResult.OK, result)
        Assert.IsTrue(checkedOnLoad)
        Assert.AreEqual("Back to problem description reviewal >>", caption)
        Assert.IsTrue(WinBUGSGeneratedInits)
    End Sub

    <Test> Public Sub AlternateTempFolderIsCheckedThenKept()
        ' lmax is lowered to 20 so that a real folder can exceed it: the name
        ' a-folder-with-a-long-name alone is 25 characters.
        AltTempDir.lmax = 20
        Dim longFolder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "a-folder-with-a-long-name")).FullName
        Dim f As New NeedAlternateTempDir
        ' The four attempts follow the order of the checks: empty text, a missing folder, an
        ' existing but too long path, and then /tmp, 4 characters long, which is kept.
        Dim result As DialogResult = Run(f, Sub() f.Ok.PerformClick(),
                                         Sub()
                                             f.TmpFolder.Text = "/no/such/folder"
                                             f.Ok.PerformClick()
                                         End Sub,
                                         Sub()
                                             f.TmpFolder.Text = longFolder
                                             f.Ok.PerformClick()
                                         End Sub,
                                         Sub()
                                             f.TmpFolder.Text = "/tmp"
                                             f.Ok.PerformClick()
                                         End Sub)
        Assert.AreEqual(DialogResult.OK, result)
        Assert.AreEqual({"Please specify a folder for temporary files.", "Folder /no/such/folder does not exist.",
                         "The folder path must not be longer than 20 characters."}, Messages)
        Assert.AreEqual("/tmp", AltTempDir.location)
    End Sub

    ''' <summary>
    ''' The change log names version 2.0 while 1.0 is in use: the notice is due, and once the user
    ''' asks not to be told about 2.0 again, the next check finds nothing to tell.
    ''' </summary>
    <Test> Public Sub NewerVersionIsToldUntilTheUserAsksNotToBe()
        Dim changelog As String = IO.Path.GetTempFileName()
        ' A local change log whose version comment gives 2.0, reached through a file URI in
        ' Pkg.ChangeLog.
        IO.File.WriteAllText(changelog, "<p>news</p>" & vbLf & "<!-- Current version: 2.0 -->")
        Pkg.ChangeLog = New Uri(changelog).AbsoluteUri
        Pkg.CurrentVersion = "1.0"
        Outfile.DoNotAskMeAgain = IO.Path.GetTempFileName()
        ' Only a fresh path is wanted; the file is deleted so that no version starts out refused.
        IO.File.Delete(Outfile.DoNotAskMeAgain)
        CheckVersion()
        Assert.IsTrue(MoreRecentVersionAvailable)
        Assert.AreEqual("2.0", MoreRecentVersion)
        Dim f As New NewVersionAvailable
        Assert.AreEqual(DialogResult.Ignore, Run(f, Sub()
                                                        f.DoNotAskAgain.Checked = True
                                                        f.GoOn.PerformClick()
                                                    End Sub))
        ' Cleared by hand so that the second check's result stands on its own; after the refusal
        ' it is expected to stay false.
        MoreRecentVersionAvailable = False
        CheckVersion()
        Assert.IsFalse(MoreRecentVersionAvailable)
        Dim q As New NewVersionAvailable
        Assert.AreEqual(DialogResult.Cancel, Run(q, Sub() q.Quit.PerformClick()))
    End Sub

    ''' <summary>
    ''' The checking routine is a private shared member of Module1, reached by reflection and called
    ''' with the package name as its one argument.
    ''' </summary>
    Private Shared Sub CheckVersion()
        GetType(Module1).GetMethod("CheckPackageMoreRecentVersionAvailability", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).Invoke(Nothing, {Pkg.name})
    End Sub

    <Test> Public Sub RunErrorDialogShowsTheFilesAndCloses()
        Dim f As New ErrorMsg
        ' Paths are put in the links but never clicked, since a click would pass them to
        ' Process.Start.
        f.MainOutputFile.Text = "/runs/out.html"
        f.logfile.Text = "/runs/log.txt"
        Assert.AreEqual(DialogResult.OK, Run(f, Sub() f.Ok.PerformClick()))
    End Sub

    <Test> Public Sub OutputFilesDialogShowsTheTrap060NoteOnlyWhenAsked()
        Dim shown As New List(Of Boolean)
        For Each trap As Boolean In {True, False}
            ' Set by the initializer, so the value is in place when Load reads it; there is one
            ' pass with each value.
            Dim f As New ViewOutputFiles With {.ShowTrap060Panel = trap}
            Assert.AreEqual(DialogResult.OK, Run(f, Sub()
                                                        shown.Add(f.Trap060.Visible)
                                                        f.Ok.PerformClick()
                                                    End Sub))
        Next
        Assert.AreEqual({True, False}, shown)
    End Sub

    <Test> Public Sub FlagShowsItsText()
        Dim text As String = Nothing
        ' MyFlag shows the shared Module1.flag form; the second step reads its label and closes
        ' it, and the dialog result stays on the form once it is closed.
        Play(Sub() MyFlag("Chains are ready"), Sub()
                                                   text = Module1.flag.lbl.Text
                                                   Module1.flag.Ok.PerformClick()
                                               End Sub)
        Assert.AreEqual("Chains are ready", text)
        Assert.AreEqual(DialogResult.OK, Module1.flag.DialogResult)
    End Sub

End Class
