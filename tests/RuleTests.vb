''' <summary>
''' The rules and error paths that the jobs rest on: each screen refuses a wrong entry with its
''' message, stays open and keeps what was stored before; and the module's own conversions.
''' </summary>
<TestFixture> Public Class RuleTests

    ''' <summary>
    ''' The same reset as in JobTests, before every test.
    ''' </summary>
    <SetUp> Public Sub Clean()
        ResetState()
    End Sub

    <Test> Public Sub CountScreensRefuseBadCells()
        ' The comma message is set here so that the three-count case is checked against a known
        ' text.
        AnyCommaInNumericEntryMsg4Integers = "No commas, please."
        ' A value stored beforehand must survive the refused entry.
        CellCount(1, 0, 0) = "7"
        Dim one As New data1
        ' Abort is expected from a screen that refused its last entry and stayed open; 2.5 breaks
        ' the integer rule.
        Assert.AreEqual(DialogResult.Abort, Run(one, Sub()
                                                        one.tn.Text = "63"
                                                        one.tp.Text = "2.5"
                                                        one.EnterPriors.PerformClick()
                                                    End Sub))
        Assert.AreEqual({"Each cell must be integer."}, Messages)
        Assert.AreEqual("7", CellCount(1, 0, 0))

        Dim two As New Data2
        Run(two, Sub()
                     ' -2 is numeric but not positive.
                     two.tpp.Text = "1" : two.tpn.Text = "-2" : two.tnp.Text = "3" : two.tnn.Text = "4"
                     two.EnterPriors.PerformClick()
                 End Sub)
        Assert.AreEqual({"Each cell must be given a numeric (and positive) value."}, Messages)

        DiagTestResultIcon(0) = Repo("stubs/negative.png")
        DiagTestResultIcon(1) = Repo("stubs/positive.png")
        Dim three As New data3
        Run(three, Sub()
                       ' Only one box is filled; 1,5 gives the comma message alone, even though
                       ' the other cells are empty.
                       three.tppp.Text = "1,5"
                       three.EnterPriors.PerformClick()
                   End Sub)
        Assert.AreEqual({"No commas, please."}, Messages)
    End Sub

    <Test> Public Sub PriorScreensRefuseNonPositiveOrMissingParameters()
        prev.prev.alpha = "3"
        Dim p As New Prevalence
        ' Alpha 0 is refused and the stored alpha 3 is kept.
        Assert.AreEqual(DialogResult.Abort, Run(p, Sub()
                                                      p.alpha.Text = "0"
                                                      p.beta.Text = "18"
                                                      p.proceed.PerformClick()
                                                  End Sub))
        Assert.AreEqual({"Prevalence beta parameters must both be positive."}, Messages)
        Assert.AreEqual("3", prev.prev.alpha)

        NTests = 1
        Dim t As New Test With {.testno = 1}
        ' In the first step sensitivity alpha is missing; in the second sensitivity is complete
        ' but specificity beta is -1, and each gives one message.
        Run(t, Sub()
                   t.SensBeta.Text = "5"
                   t.NextTest.PerformClick()
               End Sub,
               Sub()
                   t.SensAlpha.Text = "45"
                   t.SpecAlpha.Text = "90"
                   t.SpecBeta.Text = "-1"
                   t.NextTest.PerformClick()
               End Sub)
        Assert.AreEqual({"Sensitivity beta parameters must both be positive.", "Specificity beta parameters must both be positive."}, Messages)
    End Sub

    <Test> Public Sub SamplerScreenRefusesBadIterationsAndThinning()
        NIter = "100"
        Dim f As New gibbs
        ' Monitored 0 is refused first; then thinning typed as -5 and as every both give the
        ' thinning message, and NIter keeps 100.
        Assert.AreEqual(DialogResult.Abort, Run(f, Sub()
                                                      f.monitored.Text = "0"
                                                      f.Inits.PerformClick()
                                                  End Sub,
                                                  Sub()
                                                      f.monitored.Text = "2000"
                                                      f.thinninglist.Text = "-5"
                                                      f.Inits.PerformClick()
                                                  End Sub,
                                                  Sub()
                                                      f.thinninglist.Text = "every"
                                                      f.Inits.PerformClick()
                                                  End Sub))
        Assert.AreEqual({"Both number of burn-in and monitored iterations must be positive integers.",
                         "Thinning must be a positive integer (or null).",
                         "Thinning must be a positive integer (or null)."}, Messages)
        Assert.AreEqual("100", NIter)
    End Sub

    <Test> Public Sub InitialValuesOutsideZeroToOneAreRefused()
        NTests = 2
        ' Chain 1 with two tests: s2 of 1.5 is out of range, so nothing is written to
        ' InitialValues(0).
        Dim f As New Inits With {.chainno = 1}
        Assert.AreEqual(DialogResult.Abort, Run(f, Sub()
                                                      f.prev.Text = "0.1" : f.s1.Text = "0.9" : f.c1.Text = "0.8"
                                                      f.s2.Text = "1.5" : f.c2.Text = "0.7"
                                                      f.Go2Gibbs.PerformClick()
                                                  End Sub))
        Assert.AreEqual({"All initial values must be in [0, 1]."}, Messages)
        Assert.IsNull(InitialValues(0).prev)
    End Sub

    <Test> Public Sub MeanAndSdThatGiveNoProperPriorAreRefused()
        Dim f As New Moments2Parms With {.parm = "prevalence"}
        ' Each pair breaks one rule, in the order of the expected messages: mean 0.5 with s.d. 0.6
        ' gives alpha + beta = 0.25 / 0.36 − 1 ≈ −0.31, which is improper; 1.2 is not a
        ' proportion; s.d. 0 is not positive; half is not numeric.
        Dim entries()() As String = {New String() {"0.5", "0.6"}, New String() {"1.2", "0.1"}, New String() {"0.5", "0"}, New String() {"half", "0.1"}}
        Dim steps As New List(Of Action)
        For Each pair As String() In entries
            ' Each lambda captures the pair of its own pass, so every step enters its own values.
            steps.Add(Sub()
                          f.mu.Text = pair(0)
                          f.sigma.Text = pair(1)
                          f.Ok.PerformClick()
                      End Sub)
        Next
        Assert.AreEqual(DialogResult.Abort, Run(f, steps.ToArray()))
        Assert.AreEqual({"Prior mean and s.d given lead to improper" & vbNewLine & "alpha and beta values: s.d. is too large" & vbNewLine & "for the mean specified.",
                         "Prior mean must be between 0 and 1.", "Prior s.d. must be strictly positive.",
                         "Both prior mean and s.d. must be numeric."}, Messages)
    End Sub

    <Test> Public Sub ReviewRefusesToCloseWithoutAnOutputFile()
        JobTests.SetUpThreeTestProblem()
        Dim f As New ReviewParms
        ' Ok before an output file is chosen is refused; once SaveFileDialog holds a name, Ok
        ' closes with OK and leaves changeparm 1.
        Dim result As DialogResult = Run(f, Sub() f.Ok.PerformClick(),
                                         Sub()
                                             f.SaveFileDialog.FileName = "/tmp/result.odc"
                                             f.Ok.PerformClick()
                                         End Sub)
        Assert.AreEqual(DialogResult.OK, result)
        Assert.AreEqual({"Please select output location (through top menu)."}, Messages)
        Assert.AreEqual(1, f.changeparm)
    End Sub

    <Test> Public Sub FileWithoutTheFormerAnalysisBlockIsRefused()
        Dim f As New mtests
        ' The change log stub has no former-analysis block, so the drop is refused and
        ' RevisitingProblem stays false.
        Assert.AreEqual(DialogResult.Abort, Run(f, Sub() JobTests.DropFile(f.Label1, Repo("stubs/changelog.html"))))
        Assert.AreEqual({Repo("stubs/changelog.html") & ": not a valid BayesDiagnosticTests output file."}, Messages)
        Assert.IsFalse(RevisitingProblem)
    End Sub

    <Test> Public Sub BetaParametersAndMomentsConvertBothWays()
        Dim a As String = Nothing, b As String = Nothing, m As String = Nothing, s As String = Nothing
        ' Mean 0.5 and s.d. 0.1: 0.25 / 0.01 − 1 = 24, split 12 and 12.
        ComputeBetaParms(a, b, "0.5", "0.1")
        Assert.AreEqual(12.0, CDbl(a), 0.000001)
        Assert.AreEqual(12.0, CDbl(b), 0.000001)
        ComputeBetaMoments(m, s, "2", "8")
        Assert.AreEqual(0.2, CDbl(m), 0.000001)
        ' Alpha 2 and beta 8 give mean 0.2 and variance 16 / (100 × 11), so s.d. = √(16/11) / 10 ≈
        ' 0.1206.
        Assert.AreEqual(Math.Sqrt(16 / 11) / 10, CDbl(s), 0.000001)
    End Sub

    <Test> Public Sub DecimalSeparatorFollowsTheCulture()
        ' With False the result uses a dot whatever the style; a value is forbidden when it
        ' carries the other style's separator, and one such value among several is enough.
        Assert.AreEqual("0.25", DecimalStr("0,25", False))
        Assert.IsTrue(ForbiddenDecimalCharacter("1,5"))
        Assert.IsTrue(ForbiddenDecimalCharacter("1.5", "2,5"))
        Assert.IsFalse(ForbiddenDecimalCharacter("1.5", "2.5"))
        ' Italian style makes the comma the separator; it is restored in Finally so that later
        ' tests see the default.
        ItalianStyle = True
        Try
            Assert.AreEqual("0,25", DecimalStr("0.25"))
            Assert.AreEqual("0.25", DecimalStr("0,25", False))
            Assert.IsTrue(ForbiddenDecimalCharacter("1.5"))
            Assert.IsFalse(ForbiddenDecimalCharacter("1,5"))
        Finally
            ItalianStyle = False
        End Try
    End Sub

    <Test> Public Sub IntegerTextHasNoFractionalPart()
        ' A value whose fraction is zero counts as an integer and so does a negative one, while
        ' text that is not a number does not.
        Assert.AreEqual({True, False, False, True}, {IsIntegerStr("3.0"), IsIntegerStr("2.5"), IsIntegerStr("abc"), IsIntegerStr("-4")})
    End Sub

    <Test, Timeout(10000)> Public Sub WebVersionIsComparedPartByPart()
        ' Each row is current version, web version, expected result; parts are compared as
        ' numbers, so 1.10 is newer than 1.9 and 1.00 equals 1.0, and an extra trailing part makes
        ' the web version newer, so 1.2.0 beats 1.2.
        Dim cases(,) As Object = {{"1.9", "1.10", True}, {"1.10", "1.9", False}, {"1.9", "1.9", False},
                                  {"1.2", "1.2.0", True}, {"1.2.1", "1.2", False}, {"2.0", "10.0", True},
                                  {"1.0", "1.00", False}}
        For i As Integer = 0 To cases.GetUpperBound(0)
            Pkg.CurrentVersion = CStr(cases(i, 0))
            Assert.AreEqual(cases(i, 2), VersionOnTheWebIsMoreRecent(CStr(cases(i, 1))), cases(i, 0) & " vs " & cases(i, 1))
        Next
    End Sub

    <Test> Public Sub OutputNamesGetTheForcedExtension()
        ' An existing extension is kept whatever its case, and otherwise .html or the given
        ' extension is appended: x.txt becomes x.txt.html and results becomes results.odc.
        Assert.AreEqual({"report.HTM", "x.txt.html", "results.odc", "a.ODC", ""},
                        {ForcedHtmlExtension("report.HTM"), ForcedHtmlExtension("x.txt"), ForcedHtmlExtension("results", "odc"),
                         ForcedHtmlExtension("a.ODC", "odc"), ForcedHtmlExtension("x", "pdf")})
    End Sub

End Class
