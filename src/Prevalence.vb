' Windows form where the user sets a prevalence as a beta distribution, given either directly as
' alpha and beta or through mu and sigma entered on a Moments2Parms dialog. On first load it reads
' saved entries from PreviousDiseasesList into the PreviousDisease array and a list box whose
' indexes match the array, so picking an entry copies it into the boxes. The shared flags
' DefinedThroughMoments, MonitoringAlphaBetaChanges and OriginalLabel tie the handlers together: a
' typed change to alpha or beta drops the moments flag and any restored label, so code that fills
' the boxes either turns monitoring off or sets the flag again afterwards. Proceed validates the
' pair and copies it, the label and any moments into prev before closing with OK.
Imports System.Resources
Imports System.ComponentModel
Imports Microsoft.VisualBasic.FileSystem


Public Class Prevalence

    ''' <summary>
    ''' Holds indexes 0 to 20; entry x is shown at index x of the PreviousDiseases list box.
    ''' </summary>
    Public PreviousDisease(20) As Disease
    Public ReviewingParms As Boolean = False
    Public DefinedThroughMoments As Boolean = False
    Public mu As String
    Public sigma As String
    Public CommaUsedInNumericEntry As Boolean
    Public FirstLoad As Boolean = True
    Public MonitoringAlphaBetaChanges As Boolean
    Public OriginalLabel As Boolean

    ''' <summary>
    ''' alpha and beta are always kept; mu and sigma matter only when DefinedThroughMoments is True.
    ''' </summary>
    Public Structure BetaParms
        Public alpha As String
        Public beta As String
        Public mu As String
        Public sigma As String
        Public DefinedThroughMoments As Boolean
    End Structure

    Public Structure Disease
        Public prev As BetaParms
        Public label As String
    End Structure

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "my code"

    Private Sub Prevalence_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The file read and the reset run only on the first Load of this instance.
        If FirstLoad Then
            ' Hand edits are tracked from the start, so they drop the moments flag, and a label
            ' typed on a new problem stays. Revisiting restores both below.
            OriginalLabel = False
            MonitoringAlphaBetaChanges = True
            If IO.File.Exists(PreviousDiseasesList) Then

                ' After a skipped first line and a count line, each record is a label, a moments
                ' flag, then either alpha and beta or mu and sigma.
                FileOpen(1, PreviousDiseasesList, OpenMode.Input)
                Dim x As Integer
                Dim LastDisease As Integer
                If Not EOF(1) Then
                    LineInput(1)
                    ' An empty file gives a count of zero, so the loops below do nothing and the
                    ' list stays hidden.
                    LastDisease = CInt(LineInput(1))
                Else
                    LastDisease = 0
                End If

                ' Records are read into descending indexes, so the first record in the file fills
                ' slot LastDisease - 1.
                For x = LastDisease - 1 To 0 Step -1
                    PreviousDisease(x).label = LineInput(1)
                    ' The line text is converted to Boolean by VB's implicit conversion.
                    PreviousDisease(x).prev.DefinedThroughMoments = LineInput(1)
                    If Not PreviousDisease(x).prev.DefinedThroughMoments Then
                        PreviousDisease(x).prev.alpha = DecimalStr(LineInput(1), True)
                        PreviousDisease(x).prev.beta = DecimalStr(LineInput(1), True)
                    Else
                        PreviousDisease(x).prev.mu = DecimalStr(LineInput(1), True)
                        PreviousDisease(x).prev.sigma = DecimalStr(LineInput(1), True)
                        ' No alpha or beta is read for a moments record; mu and sigma are handed
                        ' to ComputeBetaParms with the empty alpha and beta fields.
                        ComputeBetaParms(PreviousDisease(x).prev.alpha, _
                                         PreviousDisease(x).prev.beta, _
                                         PreviousDisease(x).prev.mu, _
                                         PreviousDisease(x).prev.sigma)
                    End If
                Next

                ' Added in ascending order so list index x matches PreviousDisease(x), which
                ' SelectedIndexChanged depends on.
                For x = 0 To LastDisease - 1
                    PreviousDiseases.Items.Add(PreviousDisease(x).label)
                Next

                FileClose(1)

                If LastDisease > 0 Then
                    lblPreviousDiseases.Visible = True
                    PreviousDiseases.Visible = True
                End If
            End If

            If RevisitingProblem Then ResetValues()
            FirstLoad = False
        End If

        If ReviewingParms Then
            Me.proceed.Text = "Back to problem description reviewal >>"
            Me.proceed.Size = New System.Drawing.Size(140, 32)
            Me.proceed.Location = New System.Drawing.Point(252, 152)
            Me.PreviousDiseases.Size = New Size(208, 69)
        End If

        ' The values menu is only usable when a problem is being revisited.
        MenuValues.Enabled = RevisitingProblem

    End Sub


    Private Sub momentstoparms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles momentstoparms.Click
        Dim momentsForm As New Moments2Parms

        ' Both boxes empty passes here, in which case the dialog gets the last mu and sigma
        ' instead of numbers.
        If PreValidatedParms() Then
            If Not Me.DefinedThroughMoments Then
                ' After pre-validation a non-empty alpha means both boxes hold numbers.
                If Me.alpha.TextLength > 0 Then
                    momentsForm.alpha = CDbl(Me.alpha.Text)
                    momentsForm.beta = CDbl(Me.beta.Text)
                Else
                    momentsForm.LastMu = Me.mu
                    momentsForm.LastSigma = Me.sigma
                End If
            Else
                momentsForm.mu.Text = Me.mu
                momentsForm.sigma.Text = Me.sigma
            End If

            momentsForm.parm = "prevalence"
            momentsForm.DefinedThroughMoments = Me.DefinedThroughMoments

            Me.Hide()
            momentsForm.ShowDialog()
            Me.Show()
            ' And evaluates all three tests; the result is taken only when something changed and
            ' both parameters are positive.
            If momentsForm.AnyChange And momentsForm.alpha > 0 And momentsForm.beta > 0 Then
                Me.alpha.Text = CStr(momentsForm.alpha)
                Me.beta.Text = CStr(momentsForm.beta)
                Me.mu = momentsForm.mu.Text
                Me.sigma = momentsForm.sigma.Text
                ' Set after writing the boxes because those writes fire Alpha_TextChanged, which
                ' clears the flag while monitoring is on.
                Me.DefinedThroughMoments = True
            End If
            momentsForm.Dispose()
        Else
            PopUpErrorMsg(Me.CommaUsedInNumericEntry, "Both beta parameters must be numeric (or left undefined).", "Invalid entry", False)
        End If
    End Sub

    ''' <summary>
    ''' Looser check used before the dialog: empty boxes are accepted, but if either has text both
    ''' must be numeric and free of the forbidden decimal character.
    ''' </summary>
    Public Function PreValidatedParms() As Boolean
        Dim Validated As Boolean = True
        CommaUsedInNumericEntry = False

        If Me.alpha.TextLength > 0 Or Me.beta.TextLength > 0 Then
            If Not IsNumeric(Me.alpha.Text) Or Not IsNumeric(Me.beta.Text) Then
                Validated = False
            ElseIf ForbiddenDecimalCharacter(Me.alpha.Text, Me.beta.Text) Then
                Validated = False
                CommaUsedInNumericEntry = True
            End If
        End If

        Return Validated
    End Function

    ''' <summary>
    ''' Strict check for proceeding: both must be numeric, without the forbidden character, and
    ''' above zero; for example alpha 2 and beta 0 fails, as do empty boxes.
    ''' </summary>
    Public Function ValidatedParms() As Boolean
        Dim Validated As Boolean = False
        CommaUsedInNumericEntry = False

        If IsNumeric(Me.alpha.Text) And IsNumeric(Me.beta.Text) Then
            If ForbiddenDecimalCharacter(Me.alpha.Text, Me.beta.Text) Then
                CommaUsedInNumericEntry = True
            Else
                Dim alphaValue As Double = CDbl(Me.alpha.Text)
                Dim betaValue As Double = CDbl(Me.beta.Text)

                If alphaValue > 0 And betaValue > 0 Then Validated = True
            End If
        End If

        Return Validated
    End Function


    Private Sub PreviousDiseases_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviousDiseases.SelectedIndexChanged
        Me.DefinedThroughMoments = PreviousDisease(Me.PreviousDiseases.SelectedIndex).prev.DefinedThroughMoments

        If Me.DefinedThroughMoments Then
            Me.mu = PreviousDisease(Me.PreviousDiseases.SelectedIndex).prev.mu
            Me.sigma = PreviousDisease(Me.PreviousDiseases.SelectedIndex).prev.sigma
            ' If this changes the boxes, Alpha_TextChanged clears the moments flag, so it is set
            ' again on the next line.
            ComputeBetaParms(Me.alpha.Text, Me.beta.Text, Me.mu, Me.sigma)
            Me.DefinedThroughMoments = True
        Else
            Me.alpha.Text = PreviousDisease(Me.PreviousDiseases.SelectedIndex).prev.alpha
            Me.beta.Text = PreviousDisease(Me.PreviousDiseases.SelectedIndex).prev.beta
            Me.mu = String.Empty
            Me.sigma = String.Empty
        End If

        ' The label is written last so a TextChanged that clears a restored label cannot wipe the
        ' newly chosen one.
        DiseaseLabel.Text = PreviousDisease(Me.PreviousDiseases.SelectedIndex).label
    End Sub

    Private Sub proceed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles proceed.Click
        If ValidatedParms() Then

            prev.prev.DefinedThroughMoments = DefinedThroughMoments
            prev.prev.alpha = Me.alpha.Text
            prev.prev.beta = Me.beta.Text

            ' Outside the moments case prev keeps whatever mu and sigma it already had.
            If DefinedThroughMoments Then
                prev.prev.mu = Me.mu
                prev.prev.sigma = Me.sigma
            End If

            prev.label = DiseaseLabel.Text
            If RevisitingProblem Then prev.OriginalLabel = OriginalLabel

            ' Setting DialogResult closes the form when it is shown modally.
            Me.DialogResult = Windows.Forms.DialogResult.OK

        Else
            PopUpErrorMsg(CommaUsedInNumericEntry, "Prevalence beta parameters must both be positive.", "Invalid entry", False)
        End If
    End Sub

    ''' <summary>
    ''' Handles both boxes; with monitoring on, any edit means the values no longer come from
    ''' moments.
    ''' </summary>
    Private Sub Alpha_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles alpha.TextChanged, beta.TextChanged
        If MonitoringAlphaBetaChanges Then
            Me.DefinedThroughMoments = False
            If OriginalLabel Then
                DiseaseLabel.Clear()
                OriginalLabel = False
            End If
        End If
    End Sub

    Private Sub ResetValues()

        ' Monitoring is off while the boxes are filled, so these writes neither clear the moments
        ' flag nor the label.
        MonitoringAlphaBetaChanges = False

        DiseaseLabel.Text = prev.label
        alpha.Text = DecimalStr(prev.prev.alpha, True)
        beta.Text = DecimalStr(prev.prev.beta, True)

        If RevisitingProblem Then
            OriginalLabel = prev.OriginalLabel
            ' When not revisiting, monitoring stays off after the reset.
            MonitoringAlphaBetaChanges = True
        End If

        ' Restored after the text writes so it is not overwritten by a TextChanged event.
        DefinedThroughMoments = prev.prev.DefinedThroughMoments

        If DefinedThroughMoments Then
            mu = DecimalStr(prev.prev.mu, True)
            sigma = DecimalStr(prev.prev.sigma, True)
        End If
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Process.Start(InstructionsManual)
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        ' Monitoring is paused during the clearing and resumed afterwards, leaving an empty,
        ' non-moments entry.
        MonitoringAlphaBetaChanges = False
        DiseaseLabel.Clear()
        alpha.Clear()
        beta.Clear()
        OriginalLabel = False
        DefinedThroughMoments = False
        MonitoringAlphaBetaChanges = True
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        ResetValues()
    End Sub

#End Region

End Class
