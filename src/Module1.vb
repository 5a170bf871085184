' Collects a diagnostic-test problem description through a chain of modal dialogs and writes it as
' keyword lines to an output file named on the command line. main reads a fixed run of positional
' arguments, and the action code chosen from them either sets paths and then collects the
' description, shows an error-message dialog, collects the description, or opens the output-file
' viewer. Module-level fields keep the answers between dialogs, and main serialises them once the
' review dialog is accepted. Every dialog loop ends in Cancel when the user gives up, which writes
' CANCELLED to the output file and ends the process. Helper routines convert between beta moments
' and beta parameters, swap decimal separators to suit the current culture, and compare the
' running version with one published on a changelog page.
Option Explicit On

Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Environment
Imports System.Net
Imports System.Text.RegularExpressions
Imports System.IO

Module Module1

''' <summary>
''' Holds one beta prior as strings. DefinedThroughMoments records whether mu/sigma or alpha/beta
''' were entered; when it is True, alpha and beta are derived from the moments.
''' </summary>
Public Structure BetaParms
  Dim alpha As String
  Dim beta As String
  Dim mu As String
  Dim sigma As String
  Dim DefinedThroughMoments As Boolean
End Structure

''' <summary>
''' Numeric action codes compared with the requestedAction command-line argument. They are filled
''' only by InitializeActionCodes, so that routine must run before any comparison.
''' </summary>
Public Structure ActionStructure
  Dim getProblemDescription As Integer
  Dim promptErrorMsg As Integer
  Dim setPaths As Integer
  Dim viewOutputFiles As Integer
End Structure

Public Structure PkgStructure
  Dim name As String
  Dim CurrentVersion As String

  Dim webpage As String
  Dim ChangeLog As String
End Structure

''' <summary>
''' Paths from the command line: a file listing declined versions, a paths argument, and the main
''' output file that gets the keyword lines or CANCELLED.
''' </summary>
Structure OutfileStructure
  Dim DoNotAskMeAgain As String
  Dim paths2use As String
  Dim VB As String
End Structure

Structure AltTempDirStructure
  Dim needed As Boolean
  Dim location As String
  ''' <summary>
  ''' Set to one less than the numeric argument that follows the AltTempDir.needed flag; it stays 0
  ''' when that argument is not numeric.
  ''' </summary>
  Dim lmax As Integer
End Structure

Structure DiagnosticTest
  Dim sens As BetaParms
  Dim spec As BetaParms
  Dim label As String
  Dim OriginalLabel As Boolean  
End Structure

''' <summary>
''' Starting values for one chain: prev for prevalence, and s and c sized to 3 by main, one slot per
''' test.
''' </summary>
Structure StartingValues
  Dim prev As String
  Dim s As String()
  Dim c As String()
End Structure

Structure PrevalenceStructure
  Dim prev As BetaParms
  Dim label As String
  Dim OriginalLabel As Boolean  
End Structure

''' <summary>
''' Indexed 0 to 2, so up to three tests; slot i holds test i+1.
''' </summary>
Public UsedTest(2) As DiagnosticTest
Public frm1test As New data1
Public frm2tests As New Data2
Public frm3tests As New data3
''' <summary>
''' Declared with indexes 0 to 5, but main sizes s and c only for slots 0 to MaxNChains-1, and only
''' those five slots are shown on the review form.
''' </summary>
Public InitialValues(5) As StartingValues
Public prev As PrevalenceStructure
Public ErrorMsg As New ErrorMsg
Public flag As New Flag
Public gibbs As New gibbs
Public inits As New Inits
Public ask4ntests As New mtests
Public NeedAlternateTempDir As New NeedAlternateTempDir
Public NewVersionAvailable As New NewVersionAvailable
Public frmprev As New Prevalence
Public ReviewParms As New ReviewParms
Public SettingPaths As New SettingPaths
Public test As New Test
Public useinits As New useinits
Public OutputFiles As New ViewOutputFiles
Public warning As New Warning
Public PreviousDiseasesList As String 
Public InstructionsManual As String
Public InstallInstructions As String

Public AnyCommaInNumericEntryMsg As String
Public AnyCommaInNumericEntryMsg4Integers As String

Public DiagTestResultIcon(1) As String
''' <summary>
''' Captured when the module initialises; later ChDir(CWD) calls return to it so relative file paths
''' resolve against the start-up directory and not against whatever directory the dialogs left
''' current.
''' </summary>
Public CWD As String = CurDir()

''' <summary>
''' True when the current culture formats 0.1 with a comma, e.g. "0,1". DecimalStr,
''' ForbiddenDecimalCharacter and the numeric-entry messages all depend on this flag.
''' </summary>
Public ItalianStyle As Boolean = CStr(0.1).IndexOf(",") >= 0
Public RevisitingProblem As Boolean = False
Public AnyPreviousTest As Boolean = False
Public Pkg As PkgStructure
Public Outfile As OutfileStructure
Private Action As ActionStructure
Public WinBUGSGeneratedInits As Boolean
Public AltTempDir As AltTempDirStructure

''' <summary>
''' Upper bound on chains, used to size each chain's s and c arrays in main.
''' </summary>
Const MaxNChains As Integer = 5

''' <summary>
''' Indexed as (test1, test2, test3), where 1 is positive and 0 is negative; the written keys spell
''' the indexes as digits, so CellCount(1, 0, 1) becomes count101. Unused trailing indexes stay 0
''' for one or two tests.
''' </summary>
Public CellCount(1, 1, 1) As String '  Cell counts
Public PageTitle As String = String.Empty
Public NTests, nchains, thinning As Integer
Public NIter, BurnIn As String
Public PageTitleEqOutputFilePath As Boolean
Public TmpDir As String = String.Empty
Public MoreRecentVersionAvailable As Boolean = False
Public MoreRecentVersion As String

Sub InitializeActionCodes()
Action.getProblemDescription = 1
Action.promptErrorMsg = 3
Action.setPaths = 4
Action.viewOutputFiles = 7
End Sub


''' <summary>
''' Entry point. It reads positional arguments, picks an action and, for description collection,
''' runs the dialogs, a review loop, and finally writes the output, disease-list and stealth files
''' before ending the process.
''' </summary>
Sub main()
Dim cmdArgs(), stealthOutfile As String
Dim i, nchainsEntered, ntmptests, OneCmdArg As Integer
Dim requestedAction As Integer

' Index 0 holds the program path, so the real arguments begin at index 1. With no arguments,
' requestedAction stays 0, none of the action branches runs, and main only sets the messages
' before returning.
cmdArgs = Environment.GetCommandLineArgs()
nchainsEntered = 0
OneCmdArg = 0

InitializeActionCodes() 

AltTempDir.location = String.Empty
' Each chain gets three-slot s and c arrays so that PrintInits and the output step can index every
' test without checking.
For i = 0 To MaxNChains - 1
  ReDim InitialValues(i).s(2)
  ReDim InitialValues(i).c(2)
Next i

If cmdArgs.Length > 1 Then

    ' The next thirteen arguments are read in a fixed order, and OneCmdArg is incremented before
    ' each read so that it always points at the argument just consumed.
    OneCmdArg += 1    
    Pkg.name = cmdArgs(OneCmdArg)

    OneCmdArg += 1    
    Pkg.CurrentVersion = cmdArgs(OneCmdArg)

    OneCmdArg += 1    
    Pkg.webpage = cmdArgs(OneCmdArg)
    
    OneCmdArg += 1    
    Pkg.ChangeLog = cmdArgs(OneCmdArg)
    
    OneCmdArg += 1    
    Outfile.DoNotAskMeAgain = cmdArgs(OneCmdArg)

    OneCmdArg += 1    
    DiagTestResultIcon(0) = cmdArgs(OneCmdArg)
    
    OneCmdArg += 1    
    DiagTestResultIcon(1) = cmdArgs(OneCmdArg)
    
    OneCmdArg += 1    
    InstallInstructions = cmdArgs(OneCmdArg)
    
    OneCmdArg += 1
    InstructionsManual = cmdArgs(OneCmdArg)
    
    OneCmdArg += 1
    PreviousDiseasesList = cmdArgs(OneCmdArg)
    
    OneCmdArg += 1
    stealthOutfile = cmdArgs(OneCmdArg)
    
    OneCmdArg += 1
    Outfile.VB = cmdArgs(OneCmdArg)
    
    OneCmdArg += 1
    ' CBool accepts strings such as "True" or "False"; a value it cannot convert throws before any
    ' dialog opens.
    AltTempDir.needed = CBool(cmdArgs(OneCmdArg))

    ' This argument slot is consumed whichever branch runs: it is a length when an alternate temp
    ' directory is needed, and otherwise it is the temp directory itself.
    OneCmdArg += 1
    If AltTempDir.needed Then
      If IsNumeric(cmdArgs(OneCmdArg)) Then
         AltTempDir.lmax = CInt(cmdArgs(OneCmdArg)) - 1
      End If
    Else
      TmpDir = cmdArgs(OneCmdArg)
    End If
    
    ' requestedAction decides which of the branches below runs. Extra arguments after it are read
    ' only by the action that needs them.
    OneCmdArg += 1  
    requestedAction = CInt(cmdArgs(OneCmdArg))
    If requestedAction = Action.setPaths Then
      OneCmdArg += 1    
      Outfile.paths2use = cmdArgs(OneCmdArg)
      OneCmdArg += 1    
      SettingPaths.WinBugs.Text = cmdArgs(OneCmdArg)      
      ' Standard dialog loop used throughout main: the form is shown until it returns OK. Any
      ' other result brings up the warning form until Retry or Cancel is chosen, Retry shows the
      ' form again, and Cancel goes to Cancel, which never returns.
      Do
        SettingPaths.ShowDialog()
        If SettingPaths.DialogResult <> DialogResult.OK Then
          Do
            warning.ShowDialog()
          Loop Until (warning.DialogResult = DialogResult.Retry) Or (warning.DialogResult = DialogResult.Cancel)
          If warning.DialogResult = DialogResult.Cancel Then
            Cancel(Outfile.VB)
          End If
        End If
      Loop Until SettingPaths.DialogResult = DialogResult.OK      
    ElseIf requestedAction = Action.promptErrorMsg Then
      ' The error action takes two more arguments, shows them in the dialog, and ends the process
      ' without writing the output file.
      OneCmdArg += 1    
      ErrorMsg.MainOutputFile.Text = cmdArgs(OneCmdArg)
      OneCmdArg += 1    
      ErrorMsg.logfile.Text = cmdArgs(OneCmdArg)
      ErrorMsg.ShowDialog()
      End
    End If
End If

' Both messages name the separator that would be ambiguous in the current culture: periods when
' the comma is the decimal mark, commas otherwise.
If ItalianStyle Then
  AnyCommaInNumericEntryMsg = _
  "To remove ambiguity, we do not allow periods in numeric input." + vbNewLine + _
  "Please remove or replace with comma as needed."
  AnyCommaInNumericEntryMsg4Integers = _
  "To remove ambiguity, we do not allow periods in numeric input." + vbNewLine + _
  "Please remove."
Else
  AnyCommaInNumericEntryMsg = _
  "To remove ambiguity, we do not allow commas in numeric input." + vbNewLine + _
  "Please remove or replace with decimal point as needed."
  AnyCommaInNumericEntryMsg4Integers = _
  "To remove ambiguity, we do not allow commas in numeric input." + vbNewLine + _
  "Please remove."
End If

' The setPaths action arrives here too, once its paths dialog has returned OK, so choosing paths
' is always followed by collecting a description.
If (requestedAction = Action.getProblemDescription) Or (requestedAction = Action.setPaths) Then
    '--------------------------------------------------------------------------------------
    '  Get the problem description:
    '  (1) prevalence, sensitivity, and specificity parameters for the 1st test,    
    '  (2) # of tests.
  
    CheckPackageMoreRecentVersionAvailability(Pkg.name)
    ' A newer version is offered first. Any result other than Ignore from the dialog cancels the
    ' run.
    If MoreRecentVersionAvailable = True Then    
      NewVersionAvailable.ShowDialog()
      If NewVersionAvailable.DialogResult <> DialogResult.Ignore Then
        Cancel(Outfile.VB)
      End If
    End If

    ' The stealth file holds test definitions saved by earlier runs, and they are loaded as
    ' previous tests that can be reused.
    ChDir(CWD)  
    If IO.File.Exists(stealthOutfile) Then
        FileOpen(5, stealthOutfile, OpenMode.Input)
        ' Format: one line that is skipped, a count line, then for each test a label, a sens flag
        ' with two values, and a spec flag with two values. The two values are alpha/beta when the
        ' flag is False and mu/sigma when it is True.
        If (EOF(5) = False) Then
            LineInput(5)
            ntmptests = CInt(LineInput(5)) 
            test.NPreviousTests = ntmptests
            ' Records are stored from the highest index down, so the first record in the file
            ' lands in slot ntmptests-1. With a count of 0 the loop does not run, but
            ' AnyPreviousTest is still set.
            For i = ntmptests - 1 To 0 Step -1
                test.TmpPreviousTest(i).label = LineInput(5)
                test.TmpPreviousTest(i).sens.DefinedThroughMoments = CBool(LineInput(5))
                If test.TmpPreviousTest(i).sens.DefinedThroughMoments = False Then
                    ' The file stores periods, and DecimalStr with its default local=True turns
                    ' them into commas for comma cultures, so the values suit display and CDbl.
                    test.TmpPreviousTest(i).sens.alpha = DecimalStr(LineInput(5))
                    test.TmpPreviousTest(i).sens.beta = DecimalStr(LineInput(5))
                Else
                    test.TmpPreviousTest(i).sens.mu = DecimalStr(LineInput(5))
                    test.TmpPreviousTest(i).sens.sigma = DecimalStr(LineInput(5))
                    ' Only mu and sigma are stored for a test defined through moments, so alpha
                    ' and beta are rebuilt here.
                    ComputeBetaParms(test.TmpPreviousTest(i).sens.alpha, _
                      test.TmpPreviousTest(i).sens.beta, _
                      test.TmpPreviousTest(i).sens.mu, _
                      test.TmpPreviousTest(i).sens.sigma)
                End If
                test.TmpPreviousTest(i).spec.DefinedThroughMoments = CBool(LineInput(5))
                If test.TmpPreviousTest(i).spec.DefinedThroughMoments = False Then
                    test.TmpPreviousTest(i).spec.alpha = DecimalStr(LineInput(5))
                    test.TmpPreviousTest(i).spec.beta = DecimalStr(LineInput(5))
                Else
                    test.TmpPreviousTest(i).spec.mu = DecimalStr(LineInput(5))
                    test.TmpPreviousTest(i).spec.sigma = DecimalStr(LineInput(5))
                    ComputeBetaParms(test.TmpPreviousTest(i).spec.alpha, _
                      test.TmpPreviousTest(i).spec.beta, _
                      test.TmpPreviousTest(i).spec.mu, _
                      test.TmpPreviousTest(i).spec.sigma)
                End If
            Next i
            AnyPreviousTest = True
        End If
        FileClose(5)
    End If
    
    Do    
        ask4ntests.ShowDialog()
        If ask4ntests.DialogResult <> DialogResult.OK Then
          Do
            warning.ShowDialog()
          Loop Until (warning.DialogResult = DialogResult.Retry) Or (warning.DialogResult = DialogResult.Cancel)
          If warning.DialogResult = DialogResult.Cancel Then
            Cancel(Outfile.VB)
          End If
        End If        
    Loop Until ask4ntests.DialogResult = DialogResult.OK 
    '  # of tests assigned to variable NTests
        
    If RevisitingProblem = False Then
      ' This block runs only for a new problem. When RevisitingProblem is True the entry dialogs
      ' are skipped and the review loop below opens at once.
      Do
        frmprev.ShowDialog()
        If frmprev.DialogResult <> DialogResult.OK Then
          Do
            warning.ShowDialog()
          Loop Until (warning.DialogResult = DialogResult.Retry) Or (warning.DialogResult = DialogResult.Cancel)
          If warning.DialogResult = DialogResult.Cancel Then
            Cancel(Outfile.VB)
          End If
        End If        
      Loop Until frmprev.DialogResult = DialogResult.OK 
      
      test.testno = 1
      Do
        test.ShowDialog()
        If test.DialogResult <> DialogResult.OK Then
          Do
            warning.ShowDialog()
          Loop Until (warning.DialogResult = DialogResult.Retry) Or (warning.DialogResult = DialogResult.Cancel)
          If warning.DialogResult = DialogResult.Cancel Then
            Cancel(Outfile.VB)
          End If
        End If
      Loop Until test.DialogResult = DialogResult.OK
        ' The label of each accepted test is copied into the test form's list, presumably so that
        ' a later test can be checked against it; test.FirstLoad is reset before tests 2 and 3.
        test.UsedTestLabel(0) = UsedTest(0).label
      If NTests > 1 Then
        test.testno = 2
        test.FirstLoad = True
        Do
          test.ShowDialog()
          If test.DialogResult <> DialogResult.OK Then
            Do
              warning.ShowDialog()
            Loop Until (warning.DialogResult = DialogResult.Retry) Or (warning.DialogResult = DialogResult.Cancel)
            If warning.DialogResult = DialogResult.Cancel Then
              Cancel(Outfile.VB)
            End If
          End If
        Loop Until test.DialogResult = DialogResult.OK
        test.UsedTestLabel(1) = UsedTest(1).label
      End If
      If NTests > 2 Then
        test.testno = 3
        test.FirstLoad = True
        Do
          test.ShowDialog()
          If test.DialogResult <> DialogResult.OK Then
            Do
              warning.ShowDialog()
            Loop Until (warning.DialogResult = DialogResult.Retry) Or (warning.DialogResult = DialogResult.Cancel)
            If warning.DialogResult = DialogResult.Cancel Then
              Cancel(Outfile.VB)
            End If
          End If
        Loop Until test.DialogResult = DialogResult.OK
        test.UsedTestLabel(2) = UsedTest(2).label
      End If
      ' The cell-count form that is shown matches the number of tests: 1, 2, or any other value,
      ' which is treated as 3.
      If NTests = 1 Then
        Do
          frm1test.ShowDialog()
          If frm1test.DialogResult <> DialogResult.OK Then
            Do
              warning.ShowDialog()
            Loop Until (warning.DialogResult = DialogResult.Retry) Or (warning.DialogResult = DialogResult.Cancel)
            If warning.DialogResult = DialogResult.Cancel Then
              Cancel(Outfile.VB)
            End If
          End If
        Loop Until frm1test.DialogResult = DialogResult.OK
      ElseIf NTests = 2 Then
        Do
          frm2tests.ShowDialog()
          If frm2tests.DialogResult <> DialogResult.OK Then
            Do
              warning.ShowDialog()
            Loop Until (warning.DialogResult = DialogResult.Retry) Or (warning.DialogResult = DialogResult.Cancel)
            If warning.DialogResult = DialogResult.Cancel Then
              Cancel(Outfile.VB)
            End If
          End If
        Loop Until frm2tests.DialogResult = DialogResult.OK
      Else
        Do
          frm3tests.ShowDialog()
          If frm3tests.DialogResult <> DialogResult.OK Then
            Do
              warning.ShowDialog()
            Loop Until (warning.DialogResult = DialogResult.Retry) Or (warning.DialogResult = DialogResult.Cancel)
            If warning.DialogResult = DialogResult.Cancel Then
              Cancel(Outfile.VB)
            End If
          End If
        Loop Until frm3tests.DialogResult = DialogResult.OK
      End If
      Do
        gibbs.ShowDialog()
        If gibbs.DialogResult <> DialogResult.OK Then
          Do
            warning.ShowDialog()
          Loop Until (warning.DialogResult = DialogResult.Retry) Or (warning.DialogResult = DialogResult.Cancel)
          If warning.DialogResult = DialogResult.Cancel Then
            Cancel(Outfile.VB)
          End If
        End If
      Loop Until gibbs.DialogResult = DialogResult.OK

      Do
        useinits.ShowDialog()
        If useinits.DialogResult <> DialogResult.OK Then
          Do
            warning.ShowDialog()
          Loop Until (warning.DialogResult = DialogResult.Retry) Or (warning.DialogResult = DialogResult.Cancel)
          If warning.DialogResult = DialogResult.Cancel Then
            Cancel(Outfile.VB)
          End If
        End If
      Loop Until useinits.DialogResult = DialogResult.OK

      ' nchainsEntered counts the chains that already have starting values. Later edits prompt only
      ' for chains above it.
      If WinBUGSGeneratedInits = False Then
        ' All chains are marked entered, and the for loop then asks for starting values for chains
        ' 1 to nchains one at a time, with inits.chainno telling the form which chain.
        nchainsEntered = nchains
        For i = 1 To nchains
          inits.chainno = i
          Do
            inits.ShowDialog()
            If inits.DialogResult <> DialogResult.OK Then
              Do
                warning.ShowDialog()
              Loop Until (warning.DialogResult = DialogResult.Retry) Or (warning.DialogResult = DialogResult.Cancel)
              If warning.DialogResult = DialogResult.Cancel Then
                Cancel(Outfile.VB)
              End If
            End If
          Loop Until inits.DialogResult = DialogResult.OK
        Next i
      End If
    
      ' The alternate temp directory prompt appears only when the command-line flag asked for it;
      ' its result is later written as the tempdir line.
      If AltTempDir.needed Then
        Do
          NeedAlternateTempDir.ShowDialog()
          If NeedAlternateTempDir.DialogResult <> DialogResult.OK Then
            Do
              warning.ShowDialog()
            Loop Until (warning.DialogResult = DialogResult.Retry) Or (warning.DialogResult = DialogResult.Cancel)
            If warning.DialogResult = DialogResult.Cancel Then
              Cancel(Outfile.VB)
            End If
          End If
        Loop Until NeedAlternateTempDir.DialogResult = DialogResult.OK
      End If
    ElseIf WinBUGSGeneratedInits = True Then
      ' Revisiting the problem with generated inits means no chain has entered values, so any
      ' chains added in review will be prompted for from chain 1.
      nchainsEntered = 0
    Else
      nchainsEntered = nchains
    End If
    '--------------------------------------------------------------------------------------
    '  Review the "answers" provided in steps 1 and 2:
    frm1test.ReviewingParms = True
    frm2tests.ReviewingParms = True
    frm3tests.ReviewingParms = True
    frmprev.ReviewingParms = True
    test.ReviewingParms = True  
    warning.ReviewingParms = True
    inits.ReviewingParms = True
    useinits.ReviewingParms = True
    gibbs.ReviewingParms = True
    Do
      ' changeparm is reset before each showing, so a negative value after the dialog means no
      ' section was picked for editing. The loop ends only when the dialog returns OK with
      ' changeparm still negative.
      ReviewParms.changeparm = -1    
  
      ' The review form's count boxes are refreshed on every pass so that edits made in the count
      ' forms are shown.
      If NTests = 1 Then
  
        ReviewParms.mp.Text = CellCount(1, 0, 0)
        ReviewParms.mn.Text = CellCount(0, 0, 0)
  
      ElseIf NTests = 2 Then
  
        ReviewParms.mpp.Text = CellCount(1, 1, 0)
        ReviewParms.mpn.Text = CellCount(1, 0, 0)
        ReviewParms.mnp.Text = CellCount(0, 1, 0)
        ReviewParms.mnn.Text = CellCount(0, 0, 0)
  
      Else
  
        ReviewParms.mppp.Text = CellCount(1, 1, 1)
        ReviewParms.mppn.Text = CellCount(1, 1, 0)
        ReviewParms.mpnp.Text = CellCount(1, 0, 1)
        ReviewParms.mpnn.Text = CellCount(1, 0, 0)
        ReviewParms.mnpp.Text = CellCount(0, 1, 1)
        ReviewParms.mnpn.Text = CellCount(0, 1, 0)
        ReviewParms.mnnp.Text = CellCount(0, 0, 1)
        ReviewParms.mnnn.Text = CellCount(0, 0, 0)
  
      End If
  
      ' Each chain's values are shown only when that chain is in use, e.g. with nchains = 2 the
      ' boxes for chains 3 to 5 are cleared, and every value is rounded to 4 places.
      If WinBUGSGeneratedInits = False Then
        PrintInits(ReviewParms.p0ch1.Text, InitialValues(0).prev, True)
        PrintInits(ReviewParms.s10ch1.Text, InitialValues(0).s(0), True)
        PrintInits(ReviewParms.c10ch1.Text, InitialValues(0).c(0), True)
        PrintInits(ReviewParms.s20ch1.Text, InitialValues(0).s(1), True)
        PrintInits(ReviewParms.c20ch1.Text, InitialValues(0).c(1), True)
        PrintInits(ReviewParms.s30ch1.Text, InitialValues(0).s(2), True)
        PrintInits(ReviewParms.c30ch1.Text, InitialValues(0).c(2), True)
  
        PrintInits(ReviewParms.p0ch2.Text, InitialValues(1).prev, (nchains >= 2))
        PrintInits(ReviewParms.s10ch2.Text, InitialValues(1).s(0), (nchains >= 2))
        PrintInits(ReviewParms.c10ch2.Text, InitialValues(1).c(0), (nchains >= 2))
        PrintInits(ReviewParms.s20ch2.Text, InitialValues(1).s(1), (nchains >= 2))
        PrintInits(ReviewParms.c20ch2.Text, InitialValues(1).c(1), (nchains >= 2))
        PrintInits(ReviewParms.s30ch2.Text, InitialValues(1).s(2), (nchains >= 2))
        PrintInits(ReviewParms.c30ch2.Text, InitialValues(1).c(2), (nchains >= 2))
  
        PrintInits(ReviewParms.p0ch3.Text, InitialValues(2).prev, (nchains >= 3))
        PrintInits(ReviewParms.s10ch3.Text, InitialValues(2).s(0), (nchains >= 3))
        PrintInits(ReviewParms.c10ch3.Text, InitialValues(2).c(0), (nchains >= 3))
        PrintInits(ReviewParms.s20ch3.Text, InitialValues(2).s(1), (nchains >= 3))
        PrintInits(ReviewParms.c20ch3.Text, InitialValues(2).c(1), (nchains >= 3))
        PrintInits(ReviewParms.s30ch3.Text, InitialValues(2).s(2), (nchains >= 3))
        PrintInits(ReviewParms.c30ch3.Text, InitialValues(2).c(2), (nchains >= 3))
  
        PrintInits(ReviewParms.p0ch4.Text, InitialValues(3).prev, (nchains >= 4))
        PrintInits(ReviewParms.s10ch4.Text, InitialValues(3).s(0), (nchains >= 4))
        PrintInits(ReviewParms.c10ch4.Text, InitialValues(3).c(0), (nchains >= 4))
        PrintInits(ReviewParms.s20ch4.Text, InitialValues(3).s(1), (nchains >= 4))
        PrintInits(ReviewParms.c20ch4.Text, InitialValues(3).c(1), (nchains >= 4))
        PrintInits(ReviewParms.s30ch4.Text, InitialValues(3).s(2), (nchains >= 4))
        PrintInits(ReviewParms.c30ch4.Text, InitialValues(3).c(2), (nchains >= 4))
  
        PrintInits(ReviewParms.p0ch5.Text, InitialValues(4).prev, (nchains >= 5))
        PrintInits(ReviewParms.s10ch5.Text, InitialValues(4).s(0), (nchains >= 5))
        PrintInits(ReviewParms.c10ch5.Text, InitialValues(4).c(0), (nchains >= 5))
        PrintInits(ReviewParms.s20ch5.Text, InitialValues(4).s(1), (nchains >= 5))
        PrintInits(ReviewParms.c20ch5.Text, InitialValues(4).c(1), (nchains >= 5))
        PrintInits(ReviewParms.s30ch5.Text, InitialValues(4).s(2), (nchains >= 5))
        PrintInits(ReviewParms.c30ch5.Text, InitialValues(4).c(2), (nchains >= 5))
      End If
  
      ReviewParms.ShowDialog()
      ' The warning form is told which section was picked, which may change what it says.
      warning.parm = ReviewParms.changeparm
      If ReviewParms.DialogResult <> DialogResult.OK Then
        Do 
          warning.ShowDialog()
        Loop Until (warning.DialogResult = DialogResult.Retry) Or (warning.DialogResult = DialogResult.Cancel)
        If warning.DialogResult = DialogResult.Cancel Then
          Cancel(Outfile.VB)
        End If      
      End If
      ' changeparm codes: 0 prevalence, 1 to 3 the test with that number, 4 sampler settings, 5
      ' cell counts, 6 switch to generated inits, 201 inits choice, and 301 to 305 the starting
      ' values of chain changeparm-300.
      If ReviewParms.changeparm = 0 Then
        Do
           frmprev.ShowDialog()
           If frmprev.DialogResult <> DialogResult.OK Then
             Do
               warning.ShowDialog()
             Loop Until (warning.DialogResult = DialogResult.Retry) Or (warning.DialogResult = DialogResult.Cancel)
             If warning.DialogResult = DialogResult.Cancel Then
               Cancel(Outfile.VB)
             End If
           End If
        Loop Until frmprev.DialogResult = DialogResult.OK
      
      ElseIf ReviewParms.changeparm >= 1 And ReviewParms.changeparm <= 3 Then
        ' The chosen test number is passed straight to the test form, so code 2 reopens the second
        ' test.
        test.testno = ReviewParms.changeparm
        Do
          test.ShowDialog()
          If test.DialogResult <> DialogResult.OK Then
            Do
              warning.ShowDialog()
            Loop Until (warning.DialogResult = DialogResult.Retry) Or (warning.DialogResult = DialogResult.Cancel)
            If warning.DialogResult = DialogResult.Cancel Then
              Cancel(Outfile.VB)
            End If
          End If
        Loop Until test.DialogResult = DialogResult.OK
  
      ElseIf ReviewParms.changeparm = 4 Then
  
        Do
          gibbs.ShowDialog()
          If gibbs.DialogResult <> DialogResult.OK Then
            Do
              warning.ShowDialog()
            Loop Until (warning.DialogResult = DialogResult.Retry) Or (warning.DialogResult = DialogResult.Cancel)
            If warning.DialogResult = DialogResult.Cancel Then
              Cancel(Outfile.VB)
            End If
          End If
        Loop Until gibbs.DialogResult = DialogResult.OK
        If (WinBUGSGeneratedInits = False) And (nchains > nchainsEntered) Then
          warning.ReviewingParms = False            
          inits.ReviewingParms = False
          ' Only newly added chains are asked for. Values of chains above a reduced nchains stay
          ' in InitialValues, which is why nchainsEntered is never lowered.
          For i = nchainsEntered + 1 To nchains
            inits.chainno = i
            Do
              inits.ShowDialog()
              If inits.DialogResult <> DialogResult.OK Then
                Do
                  warning.ShowDialog()
                Loop Until (warning.DialogResult = DialogResult.Retry) Or (warning.DialogResult = DialogResult.Cancel)
                If warning.DialogResult = DialogResult.Cancel Then
                  Cancel(Outfile.VB)
                End If
              End If
            Loop Until inits.DialogResult = DialogResult.OK
          Next i
          inits.ReviewingParms = True
          warning.ReviewingParms = True
          nchainsEntered = nchains
        End If
            
      ElseIf ReviewParms.changeparm = 5 Then
  
        If NTests = 1 Then
          Do
            frm1test.ShowDialog()
            If frm1test.DialogResult <> DialogResult.OK Then
              Do
                warning.ShowDialog()
              Loop Until (warning.DialogResult = DialogResult.Retry) Or (warning.DialogResult = DialogResult.Cancel)
              If warning.DialogResult = DialogResult.Cancel Then
                Cancel(Outfile.VB)
              End If
            End If
          Loop Until frm1test.DialogResult = DialogResult.OK
  
        ElseIf NTests = 2 Then
          Do
            frm2tests.ShowDialog()
            If frm2tests.DialogResult <> DialogResult.OK Then
              Do
                warning.ShowDialog()
              Loop Until (warning.DialogResult = DialogResult.Retry) Or (warning.DialogResult = DialogResult.Cancel)
              If warning.DialogResult = DialogResult.Cancel Then
                Cancel(Outfile.VB)
              End If
            End If
          Loop Until frm2tests.DialogResult = DialogResult.OK
  
        Else
          Do
            frm3tests.ShowDialog()
            If frm3tests.DialogResult <> DialogResult.OK Then
              Do
                warning.ShowDialog()
              Loop Until (warning.DialogResult = DialogResult.Retry) Or (warning.DialogResult = DialogResult.Cancel)
              If warning.DialogResult = DialogResult.Cancel Then
                Cancel(Outfile.VB)
              End If
            End If
          Loop Until frm3tests.DialogResult = DialogResult.OK
        End If
  
      ElseIf ReviewParms.changeparm = 6 Then
  
        ' The flag is only set here; the next pass stops showing starting values, and the output
        ' gets "inits wb" in place of per-chain values.
        WinBUGSGeneratedInits = True
  
      ElseIf ReviewParms.changeparm = 201 Then
  
        Do
          useinits.ShowDialog()
          If useinits.DialogResult <> DialogResult.OK Then
            Do
              warning.ShowDialog()
            Loop Until (warning.DialogResult = DialogResult.Retry) Or (warning.DialogResult = DialogResult.Cancel)
            If warning.DialogResult = DialogResult.Cancel Then
              Cancel(Outfile.VB)
            End If
          End If
        Loop Until useinits.DialogResult = DialogResult.OK

        If (WinBUGSGeneratedInits = False) And (nchains > nchainsEntered) Then
          warning.ReviewingParms = False
          inits.ReviewingParms = False
          For i = nchainsEntered + 1 To nchains
            inits.chainno = i
            Do
              inits.ShowDialog()
              If inits.DialogResult <> DialogResult.OK Then
                Do
                  warning.ShowDialog()
                Loop Until (warning.DialogResult = DialogResult.Retry) Or (warning.DialogResult = DialogResult.Cancel)
                If warning.DialogResult = DialogResult.Cancel Then
                  Cancel(Outfile.VB)
                End If
              End If
            Loop Until inits.DialogResult = DialogResult.OK
          Next i
          inits.ReviewingParms = True
          warning.ReviewingParms = True
          nchainsEntered = nchains
        End If
  
      ElseIf ReviewParms.changeparm >= 301 And ReviewParms.changeparm <= 305 Then
        ' Example: code 303 reopens the starting values of chain 3.
        inits.chainno = ReviewParms.changeparm - 300      
        Do
          inits.ShowDialog()
          If inits.DialogResult <> DialogResult.OK Then
            Do
              warning.ShowDialog()
            Loop Until (warning.DialogResult = DialogResult.Retry) Or (warning.DialogResult = DialogResult.Cancel)
            If warning.DialogResult = DialogResult.Cancel Then
              Cancel(Outfile.VB)
            End If
          End If
        Loop Until inits.DialogResult = DialogResult.OK      
      End If
  
    Loop Until (ReviewParms.DialogResult = DialogResult.OK) And (ReviewParms.changeparm < 0)    
    
    ' Three files are opened together. The disease list and the stealth file are appended to, so
    ' earlier entries are kept, while the output file is overwritten.
    ChDir(CWD)
    FileOpen(3, PreviousDiseasesList, OpenMode.Append)
    FileOpen(10, Outfile.VB, OpenMode.Output)
    FileOpen(11, stealthOutfile, OpenMode.Append)      
    ' The first line records the culture flag, and every number after it is written with
    ' DecimalStr(..., False), which forces periods whatever the culture.
    PrintLine(10, ItalianStyle)
    ' The chosen save path gets an .odc extension added when it lacks one.
    PrintLine(10, "output " + ForcedHtmlExtension(ReviewParms.SaveFileDialog.FileName, "odc"))
    PrintLine(10, "burnin " + BurnIn)
    PrintLine(10, "niter " + NIter)
    PrintLine(10, "nchains " + CStr(nchains))
    PrintLine(10, "thinning " + CStr(thinning))
    If NTests = 1 Then
      ' Counts go through CInt and then CStr, so "007" is written as 7. A count that CInt cannot
      ' convert throws at this point.
      PrintLine(10, "count1 " + CStr(CInt(CellCount(1, 0, 0))))
      PrintLine(10, "count0 " + CStr(CInt(CellCount(0, 0, 0))))
    ElseIf NTests = 2 Then
      PrintLine(10, "count11 " + CStr(CInt(CellCount(1, 1, 0))))
      PrintLine(10, "count10 " + CStr(CInt(CellCount(1, 0, 0))))
      PrintLine(10, "count01 " + CStr(CInt(CellCount(0, 1, 0))))
      PrintLine(10, "count00 " + CStr(CInt(CellCount(0, 0, 0))))    
    ElseIf NTests = 3 Then
      PrintLine(10, "count111 " + CStr(CInt(CellCount(1, 1, 1))))    
      PrintLine(10, "count110 " + CStr(CInt(CellCount(1, 1, 0))))
      PrintLine(10, "count101 " + CStr(CInt(CellCount(1, 0, 1))))
      PrintLine(10, "count100 " + CStr(CInt(CellCount(1, 0, 0))))
      PrintLine(10, "count011 " + CStr(CInt(CellCount(0, 1, 1))))
      PrintLine(10, "count010 " + CStr(CInt(CellCount(0, 1, 0))))
      PrintLine(10, "count001 " + CStr(CInt(CellCount(0, 0, 1))))
      PrintLine(10, "count000 " + CStr(CInt(CellCount(0, 0, 0))))
    End If  
    
    ' Line form: prev, the flag, alpha and beta, then mu and sigma only when the prior was defined
    ' through moments, e.g. "prev True 12 3 0.8 0.1".
    Dim Field As String = _
      "prev " + CStr(prev.prev.DefinedThroughMoments) + " " + _
      DecimalStr(prev.prev.alpha, False) + " " + _
      DecimalStr(prev.prev.beta, False) 
    If prev.prev.DefinedThroughMoments Then
      Field = Field + " " + _
      DecimalStr(prev.prev.mu, False) + " " + _
      DecimalStr(prev.prev.sigma, False)
    End If
    PrintLine(10, Field)
    ' Only labelled priors go into the disease list: label, flag, then mu/sigma when the flag is
    ' True and alpha/beta otherwise, the same layout that the stealth-file reader expects for each
    ' test.
    If prev.label.Length > 0 Then
      PrintLine(10, "diseaselabel " + prev.label)
      PrintLine(3, prev.label)
      PrintLine(3, prev.prev.DefinedThroughMoments)
      If prev.prev.DefinedThroughMoments = False Then
        PrintLine(3, DecimalStr(prev.prev.alpha, False))
        PrintLine(3, DecimalStr(prev.prev.beta, False))
      Else
        PrintLine(3, DecimalStr(prev.prev.mu, False))
        PrintLine(3, DecimalStr(prev.prev.sigma, False))
      End If
    End If
    For i = 1 To NTests
      ' The keys s, c and label use the zero-based slot, e.g. s0 and c0 for the first test, while
      ' the inits lines below number tests from 1.
      Field = "s" & i - 1 & " " + _
              CStr(UsedTest(i - 1).sens.DefinedThroughMoments) + " " + _
              DecimalStr(UsedTest(i - 1).sens.alpha, False) + " " + _
              DecimalStr(UsedTest(i - 1).sens.beta, False)
      If UsedTest(i - 1).sens.DefinedThroughMoments Then
        Field = Field + " " + _
                DecimalStr(UsedTest(i - 1).sens.mu, False) + " " + _
                DecimalStr(UsedTest(i - 1).sens.sigma, False)
      End If
      PrintLine(10, Field)    
      Field = "c" & i - 1 & " " + _
              CStr(UsedTest(i - 1).spec.DefinedThroughMoments) + " " + _
              DecimalStr(UsedTest(i - 1).spec.alpha, False) + " " + _
              DecimalStr(UsedTest(i - 1).spec.beta, False)
      If UsedTest(i - 1).spec.DefinedThroughMoments Then
        Field = Field + " " + _
                DecimalStr(UsedTest(i - 1).spec.mu, False) + " " + _
                DecimalStr(UsedTest(i - 1).spec.sigma, False)
      End If
      PrintLine(10, Field)
      ' Only labelled tests are appended to the stealth file, in the record layout that is read
      ' back at start-up.
      If UsedTest(i - 1).label.Length > 0 Then
        PrintLine(10, "label" & i - 1 & " " + UsedTest(i - 1).label)
        PrintLine(11, UsedTest(i - 1).label)
        PrintLine(11, UsedTest(i - 1).sens.DefinedThroughMoments)
        If UsedTest(i - 1).sens.DefinedThroughMoments = False Then
          PrintLine(11, DecimalStr(UsedTest(i - 1).sens.alpha, False))
          PrintLine(11, DecimalStr(UsedTest(i - 1).sens.beta, False))
        Else
          PrintLine(11, DecimalStr(UsedTest(i - 1).sens.mu, False))
          PrintLine(11, DecimalStr(UsedTest(i - 1).sens.sigma, False))
        End If
        PrintLine(11, UsedTest(i - 1).spec.DefinedThroughMoments)
        If UsedTest(i - 1).spec.DefinedThroughMoments = False Then
          PrintLine(11, DecimalStr(UsedTest(i - 1).spec.alpha, False))
          PrintLine(11, DecimalStr(UsedTest(i - 1).spec.beta, False))
        Else
          PrintLine(11, DecimalStr(UsedTest(i - 1).spec.mu, False))
          PrintLine(11, DecimalStr(UsedTest(i - 1).spec.sigma, False))
        End If    
      End If
    Next i
    If WinBUGSGeneratedInits = False Then
      For i = 1 To nchains
        ' Example line for chain 2: "inits prev 2 0.3". Lines for sens and spec of tests 2 and 3
        ' appear only when those tests exist.
        PrintLine(10, "inits prev " + CStr(i) + " " + _
          DecimalStr(InitialValues(i - 1).prev, False))
        PrintLine(10, "inits sens 1 " + CStr(i) + " " + _
          DecimalStr(InitialValues(i - 1).s(0), False))
        PrintLine(10, "inits spec 1 " + CStr(i) + " " + _
          DecimalStr(InitialValues(i - 1).c(0), False))
        If NTests >= 2 Then          
          PrintLine(10, "inits sens 2 " + CStr(i) + " " + _
            DecimalStr(InitialValues(i - 1).s(1), False))   
          PrintLine(10, "inits spec 2 " + CStr(i) + " " + _
            DecimalStr(InitialValues(i - 1).c(1), False))            
        End If
        If NTests >= 3 Then
          PrintLine(10, "inits sens 3 " + CStr(i) + " " + _
            DecimalStr(InitialValues(i - 1).s(2), False))   
          PrintLine(10, "inits spec 3 " + CStr(i) + " " + _
            DecimalStr(InitialValues(i - 1).c(2), False))          
        End If
      Next i
    Else
      PrintLine(10, "inits wb")
    End If
    ' When the path box is unchecked a PageTitle line always follows, with an empty title if
    ' NoPageTitle is checked and otherwise the trimmed alternative title.
    PrintLine(10, "PageTitleEqOutputFilePath " + CStr(ReviewParms.OutputFilePath.Checked))
    If Not ReviewParms.OutputFilePath.Checked Then
      Dim optionalPageTitle As String
      If ReviewParms.NoPageTitle.Checked Then
        optionalPageTitle = String.Empty
      Else
        optionalPageTitle = ReviewParms.AltPageTitle.Text.Trim()
      End If
      PrintLine(10, "PageTitle " + optionalPageTitle)
    End If  
    ' The tempdir line needs both the flag and a non-empty location, since location starts empty
    ' and may stay that way.
    If (AltTempDir.needed And (AltTempDir.location.Length > 0)) Then 
            PrintLine(10, "tempdir " + AltTempDir.location)
    End If
    ' The files are closed before End, because End stops the process at once.
    FileClose(10)
    FileClose(11)
    FileClose(3)
    End

ElseIf requestedAction = Action.viewOutputFiles Then
  ' The viewer action takes three more arguments: two paths and a flag read with CBool.
  OneCmdArg += 1
  OutputFiles.odc.Text = cmdArgs(OneCmdArg)
  OneCmdArg += 1
  OutputFiles.mainoutput.Text = cmdArgs(OneCmdArg)
  OneCmdArg += 1
  OutputFiles.ShowTrap060Panel = CBool(cmdArgs(OneCmdArg))
  OutputFiles.ShowDialog()
End If
End Sub

''' <summary>
''' Overwrites the given file with the single line CANCELLED and ends the process, so callers never
''' get control back. ChDir first makes a relative path resolve against the start-up directory.
''' </summary>
Sub Cancel(ByVal outfile As String)
ChDir(CWD)
FileOpen(1, outfile, OpenMode.Output)
PrintLine(1, "CANCELLED")
FileClose(1)
End
End Sub


''' <summary>
''' Turns beta parameters into mean and standard deviation, the inverse of ComputeBetaParms.
''' Example: a=12, b=3 gives m=12/15=0.8 and s=sqrt(36/16)/15=0.1.
''' </summary>
Sub ComputeBetaMoments(ByRef mu As String, ByRef sigma As String, _
  ByVal a As String, ByVal b As String)
Dim x, y, m, s As Double
x = CDbl(a)
y = CDbl(b)
m = x / (x + y)
' Standard deviation of a beta: sqrt(a*b/(a+b+1))/(a+b).
s = Math.Sqrt(x * y / (x + y + 1)) / (x + y)
' CStr and CDbl both follow the current culture, so results come back with the local decimal
' separator.
mu = CStr(m)
sigma = CStr(s)
End Sub

''' <summary>
''' Moment matching for a beta prior. Example: mu=0.8, sigma=0.1 gives a=0.64*0.2/0.01-0.8=12 and
''' b=12*(1/0.8-1)=3, which ComputeBetaMoments maps back to 0.8 and 0.1.
''' </summary>
Sub ComputeBetaParms(ByRef alpha As String, ByRef beta As String, _
  ByVal mu As String, ByVal sigma As String)
Dim x, y, a, b As Double
x = CDbl(mu)
y = CDbl(sigma)
a = x * x * (1 - x) / y / y - x
b = a * (1 / x - 1)
alpha = CStr(a)
beta = CStr(b)
End Sub

''' <summary>
''' Swaps decimal separators. With local True in a comma culture, periods become commas for display;
''' in every other case commas become periods, e.g. "0,25" becomes "0.25", which is the form written
''' to files.
''' </summary>
Function DecimalStr(ByVal x As String, _
  Optional ByVal local As Boolean = True) As String
If local And ItalianStyle Then
DecimalStr = Replace(x, ".", ",")
Else
DecimalStr = Replace(x, ",", ".")
End If
End Function

''' <summary>
''' Returns True when x, or y when y is non-empty, contains the separator the culture does not use
''' as its decimal mark: a comma in period cultures, a period in comma cultures. y is checked only
''' when x passes.
''' </summary>
Function ForbiddenDecimalCharacter(ByVal x As String, _
  Optional ByVal y As String = "") As Boolean
Dim AllIsWellInTheUniverse As Boolean = True
If ((Not ItalianStyle) And Regex.IsMatch(x, ",")) Or _
  (ItalianStyle And Regex.IsMatch(x, "\.")) Then
    AllIsWellInTheUniverse = False
End If
If AllIsWellInTheUniverse And (Len(y) > 0) Then
  If ((Not ItalianStyle) And Regex.IsMatch(y, ",")) Or _
    (ItalianStyle And Regex.IsMatch(y, "\.")) Then
      AllIsWellInTheUniverse = False
  End If      
End If
ForbiddenDecimalCharacter = Not AllIsWellInTheUniverse
End Function

''' <summary>
''' Fills a review box with z rounded to 4 decimals, e.g. 0.123456 becomes 0.1235, or with an empty
''' string when cond is False or z is empty. CDbl reads z in the current culture.
''' </summary>
Private Sub PrintInits(ByRef target As String, ByVal z As String, _
  ByVal cond As Boolean)
If cond And (Len(z) > 0) Then    
  target = CStr(Math.Round(CDbl(z), 4))    
Else
  target = String.Empty
End If
End Sub

''' <summary>
''' True only for numeric text with no fractional part, e.g. "4" or "4.0" in a period culture. "4.5"
''' gives 0.5 from Mod 1 and returns False, and non-numeric text returns False without calling CDbl.
''' </summary>
Function IsIntegerStr(ByVal xtxt As String) As Boolean
Dim qualifies As Boolean = False
If IsNumeric(xtxt) Then
  qualifies = (CDbl(xtxt) Mod 1 = 0)
End If
IsIntegerStr = qualifies
End Function

''' <summary>
''' When a wrong separator was detected, the culture-specific ambiguity message wins over altmsg,
''' and OnlyIntegers picks the variant that does not suggest a replacement. Otherwise altmsg is
''' shown, with the default box title when bartitle is empty.
''' </summary>
Public Sub PopUpErrorMsg(ByVal AnyCommaInNumEntry As Boolean, _
  ByVal altmsg As String, Optional ByVal bartitle As String = "Invalid entry", _
  Optional ByVal OnlyIntegers As Boolean = False)
If AnyCommaInNumEntry Then
  If OnlyIntegers Then
    MsgBox(AnyCommaInNumericEntryMsg4Integers, MsgBoxStyle.Exclamation, "Ambiguous values")
  Else
    MsgBox(AnyCommaInNumericEntryMsg, MsgBoxStyle.Exclamation, "Ambiguous values")
  End If
Else
  If Len(bartitle) > 0 Then
    MsgBox(altmsg, MsgBoxStyle.Exclamation, bartitle)
  Else
    MsgBox(altmsg)
  End If
End If
End Sub


''' <summary>
''' Sets MoreRecentVersionAvailable and MoreRecentVersion from the changelog page. Any download
''' error, an empty page, or a missing version marker leaves the flag False.
''' </summary>
Private Sub CheckPackageMoreRecentVersionAvailability(ByVal pkgname As String)
Dim versionMatch As Match
Dim wwwVersion As String = String.Empty
Dim webClient As New WebClient()
Dim changelog As String = String.Empty
Try  
  ' The URL comes from Pkg.ChangeLog, and the bytes are read as ASCII.
  changelog = System.Text.Encoding.ASCII.GetString(webClient.DownloadData(Pkg.ChangeLog))
Catch e As Exception
  MoreRecentVersionAvailable = False
End Try  
If changelog.Length > 0 Then
  ' The version is taken from an HTML comment such as "<!-- Current version: 2.1 -->", and only
  ' digits and dots are captured.
  versionMatch = Regex.Match(changelog, "<!--\s*Current version:\s*([\d\.]+)\s*-->")
  If versionMatch.Success Then
    wwwVersion = versionMatch.Groups(1).Value
  Else
    MoreRecentVersionAvailable = False
  End If
Else
  MoreRecentVersionAvailable = False
End If  
If (wwwVersion.Length > 0) And VersionOnTheWebIsMoreRecent(wwwVersion) Then
  ' The do-not-ask file lists versions the user chose to skip, one per line. A listed web version
  ' clears the flag, while an unlisted one deletes the file so that the old choices are dropped.
  If File.Exists(Outfile.DoNotAskMeAgain) Then
    MoreRecentVersionAvailable = True
    FileOpen(1, Outfile.DoNotAskMeAgain, OpenMode.Input)
    Do 
      If LineInput(1) = wwwVersion Then
        MoreRecentVersionAvailable = False
        Exit Do
      End If
    Loop While Not EOF(1)
    FileClose(1)
    If MoreRecentVersionAvailable Then
      File.Delete(Outfile.DoNotAskMeAgain)
    End If
  Else
    MoreRecentVersionAvailable = True
  End If
  If MoreRecentVersionAvailable Then 
    MoreRecentVersion = wwwVersion
  End If
End If    
End Sub

''' <summary>
''' True only when wwwVersion ranks above Pkg.CurrentVersion; identical strings return False without
''' comparing parts.
''' </summary>
Function VersionOnTheWebIsMoreRecent(ByVal wwwVersion As String) As Boolean
Dim qualifies As Boolean = False
Dim versionLoop As Boolean = False
Dim dotMatch As Match
Dim tmpVersion As String 
If Not wwwVersion = Pkg.CurrentVersion Then
  tmpVersion = Pkg.CurrentVersion
  ' Dot-separated parts are compared as integers from left to right, and the loop ends at the
  ' first part that differs, or when both have run out. A part that has run out counts as -1. So
  ' "1.10" beats "1.9" (10 > 9), "1.2.0" beats "1.2" (0 > -1), and "1.00" equals "1.0".
  Do While Not versionLoop
    dotMatch = Regex.Match(wwwVersion, "\.")
    Dim wwwMajor As Integer
    If dotMatch.Success Then
       wwwMajor = CInt(wwwVersion.Substring(0, dotMatch.Index))
       wwwVersion = wwwVersion.Substring(dotMatch.Index + 1)
    ElseIf wwwVersion.Length > 0 Then    
       wwwMajor = CInt(wwwVersion)
       wwwVersion = String.Empty       
    Else
       wwwMajor = -1
    End If
    dotMatch = Regex.Match(tmpVersion, "\.")
    Dim tmpMajor As Integer
    If dotMatch.Success Then
      tmpMajor = CInt(tmpVersion.Substring(0, dotMatch.Index))
      tmpVersion = tmpVersion.Substring(dotMatch.Index + 1)
    ElseIf tmpVersion.Length > 0 Then
      tmpMajor = CInt(tmpVersion)
      tmpVersion = String.Empty
    Else
      tmpMajor = -1
    End If
    If wwwMajor <> tmpMajor Then
      qualifies = (wwwMajor > tmpMajor)
      versionLoop = True
    ElseIf wwwMajor = -1 Then
      versionLoop = True
    End If
  Loop
End If    
VersionOnTheWebIsMoreRecent = qualifies
End Function

''' <summary>
''' Shows the flag dialog modally with the given text, so the caller waits until it closes.
''' </summary>
Sub MyFlag(ByVal lbl As String)
  Module1.flag.lbl.Text = lbl
  Module1.flag.ShowDialog()
End Sub

''' <summary>
''' Returns fname unchanged when its extension already matches, "htm" also counting for html, and
''' otherwise appends the forced extension. Any forced extension other than html or odc returns an
''' empty string.
''' </summary>
Function ForcedHtmlExtension(ByVal fname As String, _
  Optional ByVal forcedExtension As String = "html") As String
' The greedy pattern matches up to the last dot, so whatever follows is the extension, lowercased.
Dim regexFname As Regex = New Regex(".*\.")   
Dim matchFname As Match = regexFname.Match(fname)
' Example: "a.b.HTM" gives "htm" and is kept as it is. A name with no dot matches nothing, so the
' whole name is compared, e.g. "results" becomes "results.odc".
Dim FileExtension As String = fname.Substring(matchFname.Length).ToLower
If forcedExtension = "html" Then 
  If (FileExtension = "html") Or (FileExtension = "htm") Then 
    ForcedHtmlExtension = fname
  Else
    ForcedHtmlExtension = fname & "." & forcedExtension   
  End If
ElseIf forcedExtension = "odc" Then
  If FileExtension = "odc" Then
    ForcedHtmlExtension = fname
  Else
    ForcedHtmlExtension = fname & "." & forcedExtension   
  End If
Else
  ForcedHtmlExtension = String.Empty
End If
End Function

End Module
