' Runs the dialog where the user enters or reviews beta-distribution priors on one diagnostic
' test's sensitivity and specificity, each given either as an alpha/beta pair or as mu and sigma
' through a Moments2Parms dialog. On load it fills a pick list of earlier tests, leaving out
' labels already used by lower-numbered tests. It then either restores the stored entry for the
' current test number or blanks the form. Text-change handlers mark a side as no longer
' moment-defined whenever its alpha or beta box changes, so code that fills the boxes either turns
' MonitoringAlphaBetaChanges off first or sets the flag again afterwards. NextTest_Click validates
' both sides and writes them into UsedTest at index testno - 1 before closing with OK.
Option Strict On
Option Explicit On 

Public Class Test
    Inherits System.Windows.Forms.Form

	 ''' <summary>
	 ''' Test number, counted from 1: stored entries are read and written at UsedTest(testno - 1),
	 ''' and the first testno - 1 entries of UsedTestLabel count as labels already taken.
	 ''' </summary>
	 Public testno As Integer
    Public what As String
	''' <summary>
	''' Moment text for each side, kept alongside the alpha and beta boxes; emptied when a side is
	''' given directly through alpha and beta.
	''' </summary>
	Public SensMu, SensSigma, SpecMu, SpecSigma As String
	''' <summary>
	''' Values are held as the text that was typed or returned by the moments dialog;
	''' DefinedThroughMoments says whether mu and sigma, not alpha and beta, were the source.
	''' </summary>
	Public Structure BetaParms
		Dim alpha As String
		Dim beta As String
		Dim mu As String
		Dim sigma As String
		Dim DefinedThroughMoments As Boolean
	End Structure
	Public Structure DiagnosticTest
		Dim sens As BetaParms
		Dim spec As BetaParms
		Dim label As String
	End Structure

	''' <summary>
	''' Both arrays hold 21 entries (indexes 0 to 20); TmpPreviousTest is read as the source list of
	''' NPreviousTests entries, and PreviousTest is the filtered copy whose indexes match the pick
	''' list.
	''' </summary>
	Public PreviousTest(20) As DiagnosticTest
	Public TmpPreviousTest(20) As DiagnosticTest
	Public NPreviousTests As Integer
	Public UsedTestLabel(2) As String
	Public ReviewingParms As Boolean = False
	''' <summary>
	''' Moment-source flags for the sensitivity side and the specificity side respectively, as the
	''' handlers below use them.
	''' </summary>
	Public sDefinedThroughMoments, cDefinedThroughMoments As Boolean
	Public CommaUsedInNumericEntry As Boolean
	Public FirstLoad As Boolean = True
	Public OriginalLabel As Boolean = False
	''' <summary>
	''' While False, edits to the alpha and beta boxes neither reset the moment flags nor clear the
	''' original label; turn it off around any code that fills the boxes itself.
	''' </summary>
	Public MonitoringAlphaBetaChanges As Boolean = True

    Private Sub Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim WarnMsg As String = String.Empty
        Dim ResultOK As Boolean
        ResultOK = Me.ValidatedParms(WarnMsg)
        If ResultOK Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Else
            PopUpErrorMsg(CommaUsedInNumericEntry, WarnMsg & " beta parameters must both be positive.", "Invalid entry", False)
        End If
    End Sub

	Private Sub Test_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim TmpNUsedPreviousTests, j, k As Integer
        Dim DuplicatedLabel As Boolean
        Dim TestRoleStr As String

		' The list is built when FirstLoad is set, which main does again for each test number.
		If FirstLoad Then
			' load tests previously used into "PreviousTests" list
			PreviousTests.Items.Clear()

			If AnyPreviousTest Then
				lblPreviousTests.Visible = True
				PreviousTests.Visible = True
				TmpNUsedPreviousTests = 0
				For k = 0 To NPreviousTests - 1
					DuplicatedLabel = False
					' A stored test is skipped if its label matches one used by a lower-numbered
					' test. For example, with testno 3, stored labels A, B, C and UsedTestLabel(0)
					' = "B", the list shows A and C at positions 0 and 1, the same indexes they
					' take in PreviousTest. For testno 1 this loop does not run, so every stored
					' test is listed.
					For j = 0 To testno - 2
						If TmpPreviousTest(k).label = UsedTestLabel(j) Then
							DuplicatedLabel = True
						End If
					Next

					If Not DuplicatedLabel Then
						' Copied field by field into the next free slot, so the list position and
						' the array index stay in step for PreviousTests_SelectedIndexChanged.
						PreviousTest(TmpNUsedPreviousTests).label = TmpPreviousTest(k).label
						PreviousTest(TmpNUsedPreviousTests).sens.DefinedThroughMoments = TmpPreviousTest(k).sens.DefinedThroughMoments
						PreviousTest(TmpNUsedPreviousTests).sens.alpha = TmpPreviousTest(k).sens.alpha
						PreviousTest(TmpNUsedPreviousTests).sens.beta = TmpPreviousTest(k).sens.beta
						PreviousTest(TmpNUsedPreviousTests).sens.mu = TmpPreviousTest(k).sens.mu
						PreviousTest(TmpNUsedPreviousTests).sens.sigma = TmpPreviousTest(k).sens.sigma
						PreviousTest(TmpNUsedPreviousTests).spec.DefinedThroughMoments = TmpPreviousTest(k).spec.DefinedThroughMoments
						PreviousTest(TmpNUsedPreviousTests).spec.alpha = TmpPreviousTest(k).spec.alpha
						PreviousTest(TmpNUsedPreviousTests).spec.beta = TmpPreviousTest(k).spec.beta
						PreviousTest(TmpNUsedPreviousTests).spec.mu = TmpPreviousTest(k).spec.mu
						PreviousTest(TmpNUsedPreviousTests).spec.sigma = TmpPreviousTest(k).spec.sigma
						PreviousTests.Items.Add(PreviousTest(TmpNUsedPreviousTests).label)

						TmpNUsedPreviousTests = TmpNUsedPreviousTests + 1
					End If
				Next
			End If

			' Hides the list also when every stored test was filtered out, not only when
			' AnyPreviousTest is false.
			If PreviousTests.Items.Count = 0 Then
				lblPreviousTests.Visible = False
				PreviousTests.Visible = False
			End If

			FirstLoad = False
		End If

		If Not ReviewingParms Then
			TestRoleStr = "Enter"
		Else
			TestRoleStr = "Review"
		End If
		If NTests = 1 Then
			instructions.Text = TestRoleStr & " available prior information on diagnostic test used"
		Else
			instructions.Text = TestRoleStr & " available prior information on diagnostic test # " & CStr(testno)
		End If

		' Restores the stored entry when revisiting or reviewing; otherwise blanks the boxes with
		' monitoring off, so the blanking does not trigger the change handlers.
		If RevisitingProblem Or ReviewingParms Then
			ResetValues()
		Else
			MonitoringAlphaBetaChanges = False
			SensAlpha.Text = String.Empty
			SensBeta.Text = String.Empty
			SpecAlpha.Text = String.Empty
			SpecBeta.Text = String.Empty
			DiagnosticTestLabel.Text = String.Empty
            SensMu = String.Empty
            SensSigma = String.Empty
            SpecMu = String.Empty
            SpecSigma = String.Empty
            MonitoringAlphaBetaChanges = True
            ' When reviewing, the moment flags already set are kept.
            If Not ReviewingParms Then
				sDefinedThroughMoments = False
				cDefinedThroughMoments = False
			End If
		End If

        ' Review returns to the description; otherwise, with NTests = 3, testno 1 gets the
        ' 2nd-test caption, testno 2 the 3rd-test caption and testno 3 the data-entry caption.
        If ReviewingParms Then
            NextTest.Text = "Back to problem description reviewal >>"
        ElseIf testno < NTests Then
            If testno = 1 Then
                NextTest.Text = "Describe 2nd test >>"
            Else
                NextTest.Text = "Describe 3rd test >>"
            End If
        Else
            NextTest.Text = "Enter data >>"
        End If

        MenuValues.Enabled = RevisitingProblem
    End Sub

    ''' <summary>
    ''' The dialog is seeded with mu and sigma when this side is moment-defined, else with alpha and
    ''' beta if typed, else with the last moment text.
    ''' </summary>
    Private Sub momentstoparmsSens_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles momentstoparmsSens.Click
        Dim Tmp As New Moments2Parms
        ' Empty boxes pass this check, so the dialog can be opened before any value is typed.
        If Me.PreValidatedParms(SensAlpha.Text, SensBeta.Text) Then
            If sDefinedThroughMoments = True Then
                Tmp.mu.Text = SensMu
                Tmp.sigma.Text = SensSigma
            Else
                ' Once either box has text, PreValidatedParms has required both to be numeric, so
                ' both CDbl calls get numeric text.
                If SensAlpha.TextLength > 0 Then
                    Tmp.alpha = CDbl(SensAlpha.Text)
                    Tmp.beta = CDbl(SensBeta.Text)
                Else
                    Tmp.LastMu = SensMu
                    Tmp.LastSigma = SensSigma
                End If
            End If
            Tmp.parm = "sensitivity"
            Tmp.testno = testno
            Tmp.testlabel = DiagnosticTestLabel.Text
            Tmp.DefinedThroughMoments = sDefinedThroughMoments
            ' The form is hidden while the modal dialog is up and shown again after it closes.
            Me.Hide()
            Tmp.ShowDialog()
            Me.Show()
            If Tmp.AnyChange And Tmp.alpha > 0 And Tmp.beta > 0 Then
                SensAlpha.Text = CStr(Tmp.alpha)
                SensBeta.Text = CStr(Tmp.beta)
                ' Must follow the two box assignments: they fire SensAlpha_TextChanged, which sets
                ' the flag False while monitoring is on and also clears the label if OriginalLabel
                ' was set.
                sDefinedThroughMoments = True
                SensMu = Tmp.mu.Text
                SensSigma = Tmp.sigma.Text
            End If
            Tmp.Dispose()
        Else
            PopUpErrorMsg(CommaUsedInNumericEntry, "Both Sensitivity beta parameters must be numeric.", "Invalid entry", False)
        End If
    End Sub

    Private Sub momentstoparmsSpec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles momentstoparmsSpec.Click
        Dim Tmp As New Moments2Parms
        If Me.PreValidatedParms(SpecAlpha.Text, SpecBeta.Text) Then
            If cDefinedThroughMoments = True Then
                Tmp.mu.Text = SpecMu
                Tmp.sigma.Text = SpecSigma
            Else
                If SpecAlpha.TextLength > 0 Then
                    Tmp.alpha = CDbl(SpecAlpha.Text)
                    Tmp.beta = CDbl(SpecBeta.Text)
                Else
                    Tmp.LastMu = SpecMu
                    Tmp.LastSigma = SpecSigma
				End If
			End If
			Tmp.parm = "specificity"
			Tmp.testno = testno
			Tmp.testlabel = DiagnosticTestLabel.Text
			Tmp.DefinedThroughMoments = cDefinedThroughMoments
			Me.Hide()
			Tmp.ShowDialog()
			Me.Show()
			' Results replace the boxes only when the dialog reports a change and both values are
			' positive, as for sensitivity.
			If Tmp.AnyChange And Tmp.alpha > 0 And Tmp.beta > 0 Then
				SpecAlpha.Text = CStr(Tmp.alpha)
				SpecBeta.Text = CStr(Tmp.beta)
				' Set after the boxes are written for the same reason as on the sensitivity side,
				' since SpecAlpha_TextChanged resets it.
				cDefinedThroughMoments = True
				SpecMu = Tmp.mu.Text
				SpecSigma = Tmp.sigma.Text
			End If
			Tmp.Dispose()
        Else
            PopUpErrorMsg(CommaUsedInNumericEntry, "Both Specificity beta parameters must be numeric.", "Invalid entry", False)
        End If
    End Sub

    ''' <summary>
    ''' Checks sensitivity, then specificity, stopping at the first side that fails and leaving
    ''' WarnMsg naming that side. Each value must be numeric, must not contain the decimal character
    ''' ForbiddenDecimalCharacter rejects, and must be above zero. For example, SensAlpha "2" with
    ''' SensBeta "0" returns False with WarnMsg "Sensitivity", and specificity is never checked.
    ''' </summary>
    Public Function ValidatedParms(ByRef WarnMsg As String) As Boolean
        Dim ResultOK As Boolean = False

        ' Reset on each call so the caller's error message reflects only this check.
        CommaUsedInNumericEntry = False
        WarnMsg = "Sensitivity"
        If IsNumeric(SensAlpha.Text) And IsNumeric(SensBeta.Text) Then
            If ForbiddenDecimalCharacter(SensAlpha.Text, SensBeta.Text) Then
                CommaUsedInNumericEntry = True
            Else
                Dim alphaValue, betaValue As Double
                alphaValue = CDbl(SensAlpha.Text)
                betaValue = CDbl(SensBeta.Text)
                If alphaValue > 0 And betaValue > 0 Then
                    ResultOK = True
                End If
            End If
        End If
        If ResultOK Then
            ResultOK = False
            WarnMsg = "Specificity"
            If IsNumeric(SpecAlpha.Text) And IsNumeric(SpecBeta.Text) Then
                If ForbiddenDecimalCharacter(SpecAlpha.Text, SpecBeta.Text) Then
                    CommaUsedInNumericEntry = True
                Else
                    Dim alphaValue, betaValue As Double
                    alphaValue = CDbl(SpecAlpha.Text)
                    betaValue = CDbl(SpecBeta.Text)
                    If alphaValue > 0 And betaValue > 0 Then
                        ResultOK = True
                    End If
                End If
            End If
        End If
        ValidatedParms = ResultOK

    End Function

    ''' <summary>
    ''' Unlike ValidatedParms, accepts two empty strings and does not require positive values; if
    ''' either box has text, both must be numeric. For example, "" with "3" fails because
    ''' IsNumeric("") is False.
    ''' </summary>
    Public Function PreValidatedParms(ByVal Alpha As String, ByVal Beta As String) As Boolean
        Dim ResultOK As Boolean = True
        CommaUsedInNumericEntry = False
        If Len(Alpha) > 0 Or Len(Beta) > 0 Then
            If Not IsNumeric(Alpha) Or Not IsNumeric(Beta) Then
                ResultOK = False
            ElseIf ForbiddenDecimalCharacter(Alpha, Beta) Then
                CommaUsedInNumericEntry = True
                ResultOK = False
            End If
        End If
        PreValidatedParms = ResultOK
    End Function

    Private Sub NextTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextTest.Click
        Dim WarnMsg As String = String.Empty

        If Me.ValidatedParms(WarnMsg) Then
            ' Values are stored as text, exactly as entered.
            UsedTest(testno - 1).sens.alpha = SensAlpha.Text
            UsedTest(testno - 1).sens.beta = SensBeta.Text
            UsedTest(testno - 1).spec.alpha = SpecAlpha.Text
            UsedTest(testno - 1).spec.beta = SpecBeta.Text
            UsedTest(testno - 1).sens.DefinedThroughMoments = sDefinedThroughMoments
            ' For a side that came from the dialog, the moment text is stored as entered;
            ' otherwise ComputeBetaMoments is given the stored mu and sigma fields together with
            ' the alpha and beta text.
            If sDefinedThroughMoments Then
                UsedTest(testno - 1).sens.mu = SensMu
                UsedTest(testno - 1).sens.sigma = SensSigma
            Else
                ComputeBetaMoments(UsedTest(testno - 1).sens.mu, UsedTest(testno - 1).sens.sigma, SensAlpha.Text, SensBeta.Text)
            End If
            UsedTest(testno - 1).spec.DefinedThroughMoments = cDefinedThroughMoments
            If cDefinedThroughMoments Then
                UsedTest(testno - 1).spec.mu = SpecMu
                UsedTest(testno - 1).spec.sigma = SpecSigma
            Else
                ComputeBetaMoments(UsedTest(testno - 1).spec.mu, UsedTest(testno - 1).spec.sigma, SpecAlpha.Text, SpecBeta.Text)
            End If
            UsedTest(testno - 1).label = DiagnosticTestLabel.Text
            ' OriginalLabel is carried into UsedTest only when revisiting a problem, matching
            ' ResetValues, which reads it back only then.
            If RevisitingProblem Then
                UsedTest(testno - 1).OriginalLabel = OriginalLabel
            End If
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Else
            PopUpErrorMsg(CommaUsedInNumericEntry, WarnMsg & " beta parameters must both be positive.", "Invalid entry", False)
        End If
    End Sub

    ''' <summary>
    ''' Relies on each list index pointing to the same PreviousTest slot, as built in Test_Load.
    ''' </summary>
    Private Sub PreviousTests_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviousTests.SelectedIndexChanged
		sDefinedThroughMoments = PreviousTest(PreviousTests.SelectedIndex).sens.DefinedThroughMoments
		If sDefinedThroughMoments Then
			SensMu = PreviousTest(PreviousTests.SelectedIndex).sens.mu
			SensSigma = PreviousTest(PreviousTests.SelectedIndex).sens.sigma
			ComputeBetaParms(SensAlpha.Text, SensBeta.Text, SensMu, SensSigma)
			' Set again because ComputeBetaParms receives the box text, and any change to the
			' boxes fires SensAlpha_TextChanged, which clears the flag.
			sDefinedThroughMoments = True
		Else
			' Writing these boxes fires the change handler, which leaves the flag False and may
			' clear the label; the label is written last, so it survives.
			SensAlpha.Text = PreviousTest(PreviousTests.SelectedIndex).sens.alpha
			SensBeta.Text = PreviousTest(PreviousTests.SelectedIndex).sens.beta
			SensMu = String.Empty
			SensSigma = String.Empty
		End If

		cDefinedThroughMoments = PreviousTest(PreviousTests.SelectedIndex).spec.DefinedThroughMoments
		If cDefinedThroughMoments Then
			SpecMu = PreviousTest(PreviousTests.SelectedIndex).spec.mu
			SpecSigma = PreviousTest(PreviousTests.SelectedIndex).spec.sigma
			ComputeBetaParms(SpecAlpha.Text, SpecBeta.Text, SpecMu, SpecSigma)
			cDefinedThroughMoments = True
		Else
			SpecAlpha.Text = PreviousTest(PreviousTests.SelectedIndex).spec.alpha
			SpecBeta.Text = PreviousTest(PreviousTests.SelectedIndex).spec.beta
			SpecMu = String.Empty
			SpecSigma = String.Empty
		End If

		' Written after all the boxes, so the handlers' label clearing cannot undo it.
		DiagnosticTestLabel.Text = PreviousTest(PreviousTests.SelectedIndex).label

	End Sub

	''' <summary>
	''' Handles both sensitivity boxes: an edit means the side is no longer moment-defined, and a
	''' label restored from a stored entry is dropped.
	''' </summary>
	Private Sub SensAlpha_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SensAlpha.TextChanged, SensBeta.TextChanged
		if MonitoringAlphaBetaChanges then
			sDefinedThroughMoments = False
			If OriginalLabel Then
				OriginalLabel = False
				DiagnosticTestLabel.Clear()
			End If
		End If
	End Sub

	Private Sub SpecAlpha_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecAlpha.TextChanged, SpecBeta.TextChanged
		if MonitoringAlphaBetaChanges then
			cDefinedThroughMoments = False
			If OriginalLabel Then
				OriginalLabel = False
				DiagnosticTestLabel.Clear()
			End If
		End If
	End Sub

	Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
		' Process.Start hands InstructionsManual to the shell to open.
		System.Diagnostics.Process.Start(InstructionsManual)
	End Sub

	''' <summary>
	''' Monitoring is off only while the boxes and label are written, so the stored label and
	''' OriginalLabel stay. The moment flags are copied from UsedTest at the end, where the handlers
	''' can no longer touch them.
	''' </summary>
	Private Sub ResetValues()
		MonitoringAlphaBetaChanges = False
		SensAlpha.Text = UsedTest(testno - 1).sens.alpha
		SensBeta.Text = UsedTest(testno - 1).sens.beta
		SpecAlpha.Text = UsedTest(testno - 1).spec.alpha
		SpecBeta.Text = UsedTest(testno - 1).spec.beta
		DiagnosticTestLabel.Text = UsedTest(testno - 1).label
		If RevisitingProblem Then
			OriginalLabel = UsedTest(testno - 1).OriginalLabel
		End If
		MonitoringAlphaBetaChanges = True

		If UsedTest(testno - 1).sens.DefinedThroughMoments Then
			SensMu = UsedTest(testno - 1).sens.mu
			SensSigma = UsedTest(testno - 1).sens.sigma
		Else
			SensMu = String.Empty
			SensSigma = String.Empty
		End If

		If UsedTest(testno - 1).spec.DefinedThroughMoments Then
			SpecMu = UsedTest(testno - 1).spec.mu
			SpecSigma = UsedTest(testno - 1).spec.sigma
		Else
			SpecMu = String.Empty
			SpecSigma = String.Empty
		End If

		sDefinedThroughMoments = UsedTest(testno - 1).sens.DefinedThroughMoments
		cDefinedThroughMoments = UsedTest(testno - 1).spec.DefinedThroughMoments
	End Sub

	Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
		' Restores the stored entry for this test number, discarding edits.
		ResetValues()
	End Sub

	Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
		' Clears both sides and the label with monitoring off, then resets every flag directly.
		MonitoringAlphaBetaChanges = False
		SensAlpha.Clear()
		SensBeta.Clear()
		SpecAlpha.Clear()
		SpecBeta.Clear()
		DiagnosticTestLabel.Clear()
		OriginalLabel = False
		sDefinedThroughMoments = False
		cDefinedThroughMoments = False
		MonitoringAlphaBetaChanges = True
	End Sub

End Class
