''' <summary>
''' Dialog that collects one chain's initial values: a prev value plus an s and c pair for each of
''' up to three tests. On load it hides rows for unused tests and sets labels, then either reloads
''' that chain's stored strings (when ReviewingParms is set) or blanks every field. Clicking
''' Go2Gibbs runs ValidatedInits, copies the text back into InitialValues(chainno - 1) and closes
''' with OK, or shows an error. Callers must set chainno (1-based) and ReviewingParms before showing
''' it; NTests, nchains, InitialValues and UsedTest are shared with the rest of the program.
''' </summary>
Public Class Inits
    Inherits System.Windows.Forms.Form

    'need to access these from elsewhere
    Public nparms As Integer
    ''' <summary>
    ''' 1-based chain number; stored values live at InitialValues(chainno - 1).
    ''' </summary>
    Public chainno As Integer

    Public ReviewingParms As Boolean
    ''' <summary>
    ''' Set by ValidatedInits and passed to PopUpErrorMsg so the error can reflect the
    ''' decimal-character case.
    ''' </summary>
    Public AnyCommaInInits As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub


    Private Sub Inits_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If NTests < 2 Then
            test2.Visible = False
            s2.Visible = False
            c2.Visible = False
            test1.Text = "Test"
        End If

        If NTests < 3 Then
            test3.Visible = False
            s3.Visible = False
            c3.Visible = False
        End If
        ' Fields to validate: prev plus one s and c per test, so NTests = 2 gives 5 (prev, s1, c1,
        ' s2, c2).
        nparms = 2 * NTests + 1
        'label for form and state of buttons
        If ReviewingParms Then
            Me.toplabel.Text = "Reviewing initial values for chain # " & chainno
        ElseIf nchains > 1 Then
            Me.toplabel.Text = "Enter initial values for chain # " & chainno
        Else
            Me.toplabel.Text = "Enter initial values"
        End If

        'set initial inits values
        If ReviewingParms Then
            Me.prev.Text = InitialValues(chainno - 1).prev
            Me.s1.Text = InitialValues(chainno - 1).s(0)
            Me.c1.Text = InitialValues(chainno - 1).c(0)
            Me.s2.Text = InitialValues(chainno - 1).s(1)
            Me.c2.Text = InitialValues(chainno - 1).c(1)
            Me.s3.Text = InitialValues(chainno - 1).s(2)
            Me.c3.Text = InitialValues(chainno - 1).c(2)
            Me.Go2Gibbs.Text = "Back to problem description reviewal >>"
        Else
            Me.prev.Text = String.Empty
            Me.s1.Text = String.Empty
            Me.c1.Text = String.Empty
            Me.s2.Text = String.Empty
            Me.c2.Text = String.Empty
            Me.s3.Text = String.Empty
            Me.c3.Text = String.Empty
            ' Only the last chain's button reads "Next >>".
            If chainno < nchains Then
                Me.Go2Gibbs.Text = "Enter next chain inits >>"
            Else
                Me.Go2Gibbs.Text = "Next >>"
            End If
        End If

        If NTests >= 1 Then
            Me.test1label.Text = UsedTest(0).label
            If NTests >= 2 Then
                Me.test2label.Text = UsedTest(1).label
                If NTests >= 3 Then
                    Me.test3label.Text = UsedTest(2).label
                End If
            End If
        End If
    End Sub


    'validate initial values: all must be entered, all must be in [0,1]
    Function ValidatedInits() As Boolean

        Dim valid As Boolean = True
        ' Index 0 is unused so that indices 1 to 7 match parm.
        Dim Inits(2 * 3 + 1) As String
        Dim Values(2 * 3 + 1) As Double
        Dim parm As Integer = 1

        AnyCommaInInits = False

        Inits(1) = Me.prev.Text
        Inits(2) = Me.s1.Text
        Inits(3) = Me.c1.Text
        Inits(4) = Me.s2.Text
        Inits(5) = Me.c2.Text
        Inits(6) = Me.s3.Text
        Inits(7) = Me.c3.Text


        ' Do...Loop While runs at least once, so prev is always checked; the loop stops at the
        ' first invalid entry.
        Do
            If IsNumeric(Inits(parm)) Then
                ' An entry flagged by ForbiddenDecimalCharacter is rejected without being
                ' converted.
                If ForbiddenDecimalCharacter(Inits(parm), "") Then
                    valid = False
                    AnyCommaInInits = True
                Else
                    Values(parm) = CDbl(Inits(parm))
                    ' Bounds are inclusive: 0 and 1 pass, 1.01 fails.
                    If Values(parm) < 0.0 Or Values(parm) > 1.0 Then
                        valid = False
                    End If
                End If
            Else
                valid = False
            End If
            parm += 1
        Loop While parm <= nparms And valid = True
        Return valid
    End Function

    Private Sub Go2Gibbs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Go2Gibbs.Click
        If ValidatedInits() Then
            ' Raw text is stored, not the parsed doubles, and all seven fields are copied,
            ' including those for hidden tests.
            InitialValues(chainno - 1).prev = Me.prev.Text
            InitialValues(chainno - 1).s(0) = Me.s1.Text
            InitialValues(chainno - 1).c(0) = Me.c1.Text
            InitialValues(chainno - 1).s(1) = Me.s2.Text
            InitialValues(chainno - 1).c(1) = Me.c2.Text
            InitialValues(chainno - 1).s(2) = Me.s3.Text
            InitialValues(chainno - 1).c(2) = Me.c3.Text
            ' Setting DialogResult closes the form when it is shown modally.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Else
            PopUpErrorMsg(AnyCommaInInits, "All initial values must be in [0, 1].", "Invalid entry", False)
        End If
    End Sub


    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        System.Diagnostics.Process.Start(InstructionsManual)
    End Sub

End Class
