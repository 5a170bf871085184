' Lets the user either pick how many diagnostic tests (one to three) to use, or reload a former
' analysis from an HTML output file, and closes with an OK result in either case. Reloading works
' by menu choice or by dropping a file on Label1, and both routes call ReadBDTOutputFile. That
' method writes its results into shared values such as NTests, UsedTest, CellCount and
' InitialValues rather than returning them. It also sets RevisitingProblem, and each caller reads
' that flag right after the call to decide between closing the form and showing a warning.
Imports System.Math, System.IO, Microsoft.VisualBasic.FileIO, Microsoft.VisualBasic.Strings

Partial Public Class mtests
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Needs one of the three options to be checked; otherwise the form stays open and shows a
    ''' message. The checked option maps to NTests of 1, 2 or 3, and setting DialogResult closes the
    ''' modal form with OK.
    ''' </summary>
    Private Sub enterdata_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles enterdata.Click

        If Not onetest.Checked And Not twotests.Checked And Not threetests.Checked Then
            MsgBox("Please indicate the number of diagnostic tests used.")
        Else
            If onetest.Checked Then
                NTests = 1
            ElseIf twotests.Checked Then
                NTests = 2
            Else
                NTests = 3
            End If
            Me.DialogResult = DialogResult.OK
        End If

    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        ' Hands InstructionsManual to the shell, which opens it with its default handler.
        Process.Start(InstructionsManual)
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        OpenFileDialog1.Filter = "BayesDiagnosticTests Html Output file (*.html)|*.html"
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ReadBDTOutputFile(OpenFileDialog1.FileName)
            ' The flag read here is the outcome of the call just above.
            If RevisitingProblem Then
                Me.DialogResult = DialogResult.OK
            Else
                MsgBox(OpenFileDialog1.FileName + ": not a valid BayesDiagnosticTests html output file.", MsgBoxStyle.Exclamation, "Warning")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reloads a former analysis from the parameter block inside an HTML output file.
    ''' RevisitingProblem becomes True only when the marker line is found and the lines after it
    ''' read, and callers check it after this call. A missing file loads nothing.
    ''' </summary>
    Private Sub ReadBDTOutputFile(ByVal htmlfilename As String)
        Dim rline(6) As String : Dim i, j, m, NCells As Integer
        ' Holds one digit per test as a cell index; three slots are kept so CellCount can always
        ' be given three indices.
        Dim Ntrue(2) As Integer

        If File.Exists(htmlfilename) Then
            ' File number 1 is shared by the EOF, LineInput and FileClose calls below, so it must
            ' not already be open.
            FileOpen(1, htmlfilename, OpenMode.Input)
            Do Until EOF(1)
                ' The marker must match the whole line exactly. Everything read after it is taken
                ' by position, so the order of the reads below is the file format.
                If LineInput(1) = "<!-- BayesDiagnosticTests Revisiting Parms" Then RevisitingProblem = True : Exit Do
            Loop
            If RevisitingProblem Then
                ' A short or malformed line after the marker makes the file invalid; it is closed below.
                Try
                LineInput(1) 'read in NTests: input variable redundant with information in this section
                NTests = LineInput(1)
                prev.label = LineInput(1).Trim
                prev.OriginalLabel = True
                ' A parameter line holds a flag, alpha and beta, and then mu and sigma only when
                ' the flag is true, for example "True 2 3 0.4 0.2".
                rline = LineInput(1).Split
                prev.prev.DefinedThroughMoments = CType(rline(0), Boolean)
                prev.prev.alpha = DecimalStr(rline(1), True)
                prev.prev.beta = DecimalStr(rline(2), True)
                If prev.prev.DefinedThroughMoments Then
                    prev.prev.mu = DecimalStr(rline(3), True)
                    prev.prev.sigma = DecimalStr(rline(4), True)
                End If
                ' Each test has three lines in turn: its label, its sensitivity parameters and its
                ' specificity parameters.
                For i = 0 To NTests - 1
                    UsedTest(i).label = LineInput(1).Trim
                    UsedTest(i).OriginalLabel = True
                    rline = LineInput(1).Split
                    UsedTest(i).sens.DefinedThroughMoments = CType(rline(0), Boolean)
                    UsedTest(i).sens.alpha = DecimalStr(rline(1), True)
                    UsedTest(i).sens.beta = DecimalStr(rline(2), True)
                    If UsedTest(i).sens.DefinedThroughMoments Then
                        UsedTest(i).sens.mu = DecimalStr(rline(3), True)
                        UsedTest(i).sens.sigma = DecimalStr(rline(4), True)
                    End If
                    rline = LineInput(1).Split
                    UsedTest(i).spec.DefinedThroughMoments = CType(rline(0), Boolean)
                    UsedTest(i).spec.alpha = DecimalStr(rline(1), True)
                    UsedTest(i).spec.beta = DecimalStr(rline(2), True)
                    If UsedTest(i).spec.DefinedThroughMoments Then
                        UsedTest(i).spec.mu = DecimalStr(rline(3), True)
                        UsedTest(i).spec.sigma = DecimalStr(rline(4), True)
                    End If
                Next
                ' There is one line per combination of test results, so two tests give 2 ^ 2 = 4
                ' cell lines.
                NCells = 2 ^ NTests
                ' Sets the index slots of absent tests to 0; with NTests = 1 this clears Ntrue(1)
                ' and Ntrue(2), and with NTests = 3 the loop does not run.
                For j = NTests To 2 : Ntrue(j) = 0 : Next
                For i = 1 To NCells
                    rline = LineInput(1).Split
                    ' The first field is a digit pattern with one digit per test. With two tests,
                    ' "10 17" gives Ntrue = (1, 0, 0) and stores 17 in CellCount(1, 0, 0).
                    For j = 0 To NTests - 1 : Ntrue(j) = CType(rline(0).Substring(j, 1), Integer) : Next
                    CellCount(Ntrue(0), Ntrue(1), Ntrue(2)) = rline(1)
                Next

                BurnIn = LineInput(1)
                NIter = LineInput(1)
                thinning = LineInput(1)
                nchains = LineInput(1)
                WinBUGSGeneratedInits = CType(LineInput(1), Boolean)
                ' Each chain then has one line: prev first, then an s and c pair for each test up
                ' to NTests. With two tests, a line has five fields.
                If Not WinBUGSGeneratedInits Then
                    For m = 1 To nchains
                        rline = LineInput(1).Split
                        InitialValues(m - 1).prev = DecimalStr(rline(0), True)
                        InitialValues(m - 1).s(0) = DecimalStr(rline(1), True)
                        InitialValues(m - 1).c(0) = DecimalStr(rline(2), True)
                        If NTests >= 2 Then
                            InitialValues(m - 1).s(1) = DecimalStr(rline(3), True)
                            InitialValues(m - 1).c(1) = DecimalStr(rline(4), True)
                            If NTests >= 3 Then
                                InitialValues(m - 1).s(2) = DecimalStr(rline(5), True)
                                InitialValues(m - 1).c(2) = DecimalStr(rline(6), True)
                            End If
                        End If
                    Next
                End If
                ' This Boolean is the last item, and when it is False the page title follows on
                ' the next line.
                PageTitleEqOutputFilePath = CType(LineInput(1), Boolean)
                If Not PageTitleEqOutputFilePath Then
                    PageTitle = LineInput(1)
                End If
                Catch ex As Exception
                    ' Values assigned before the failing line keep what was read into them. Only
                    ' the flag is cleared, so callers report the file as invalid.
                    RevisitingProblem = False
                End Try
            End If
            FileClose(1)
        End If
        ' Runs whether or not the file existed and puts the working directory back to CWD, since
        ' the file dialog may have changed it.
        ChDir(CWD)
    End Sub

    Private Sub Label1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Label1.DragEnter
        ' Only file drops are accepted; for other data the effect stays unset and the drop is
        ' refused.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.All
    End Sub

    Private Sub Label1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Label1.DragDrop
        Dim FileName() As String

        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            FileName = e.Data.GetData(DataFormats.FileDrop)
            ' When several files are dropped, only the first is read.
            ReadBDTOutputFile(FileName(0))
            If RevisitingProblem Then
                Me.DialogResult = DialogResult.OK
            Else
                MsgBox(FileName(0) + ": not a valid BayesDiagnosticTests output file.", MsgBoxStyle.Exclamation, "Warning")
            End If
        End If
    End Sub

    Private Sub ViewTmpDir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewTmpDir.Click
        ' An empty TmpDir is taken to mean the directory has not been chosen yet.
        If TmpDir.Length > 0 Then
            MsgBox("Temporary files for " + Pkg.name + " are saved to directory" + ControlChars.NewLine + TmpDir, , Pkg.name + " temporary files")
        Else
            MsgBox("Directory location for temporary files storage is not set yet.", , Pkg.name + " temporary files")
        End If
    End Sub

End Class
