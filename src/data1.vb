''' <summary>
''' A dialog form that collects two non-negative integer counts from the tp and tn boxes and writes
''' them into CellCount(1,0,0) and CellCount(0,0,0). It closes with OK only after both values pass
''' validation. On load it reads the label of UsedTest(0) and relabels the button when
''' ReviewingParms is set. On the first load only, when RevisitingProblem is set, it refills the
''' boxes from CellCount.
''' </summary>
Public Class data1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public ReviewingParms As Boolean = False
    Public FirstLoad As Boolean = True
    Public testlabel As String

    ''' <summary>
    ''' When validation fails, DialogResult stays unset, so the form remains open for correction.
    ''' </summary>
    Private Sub EnterPriors_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnterPriors.Click

        If ValidatedData() = True Then
            CellCount(1, 0, 0) = tp.Text
            CellCount(0, 0, 0) = tn.Text
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If

    End Sub

    Private Sub data1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'intialize the data1 form

        testlabel = UsedTest(0).label

        If ReviewingParms = True Then
            EnterPriors.Text = "Back to problem description >>"
        End If

        ' FirstLoad makes the refill from CellCount happen once per instance, so showing the form
        ' again keeps what the user typed.
        If FirstLoad = True Then
            If RevisitingProblem = True Then
                tp.Text = CellCount(1, 0, 0)
                tn.Text = CellCount(0, 0, 0)
            End If
            FirstLoad = False
        End If

    End Sub

    ''' <summary>
    ''' Checks tn, then tp, and stops at the first bad cell. For example, "3.5" is numeric but not
    ''' an integer, while "-2" fails the sign check.
    ''' </summary>
    Private Function ValidatedData() As Boolean
        'This function verifies that the given data input into data1 form is
        'valid so that the calculations will work properly.

        Dim Cell(1) As String
        Dim i As Integer, Valid As Boolean = True, ErrorMsg As String = String.Empty, PopUp As Boolean = False



        Cell(0) = tn.Text
        Cell(1) = tp.Text


        For i = 0 To UBound(Cell)
            If IsNumeric(Cell(i)) = True Then
                If ForbiddenDecimalCharacter(Cell(i), "") = True Then
                    PopUp = True
                    Valid = False
                Else
                    If IsIntegerStr(Cell(i)) Then
                        If CInt(Cell(i)) < 0 Then
                            Valid = False
                        End If
                    Else
                        Valid = False
                        ErrorMsg = "Each cell must be integer."
                    End If
                End If
            Else
                Valid = False
            End If
            If Valid = False Then
                Exit For
            End If
        Next i

        If Not Valid Then
            ' Only the non-integer case sets its own message; every other failure uses this
            ' default.
            If ErrorMsg.Length = 0 Then
                ErrorMsg = "Each cell must be given a numeric (and positive) value."
            End If
            PopUpErrorMsg(PopUp, ErrorMsg, "Invalid entry", True)
        End If
        Return Valid
    End Function

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Process.Start(InstructionsManual)
    End Sub
End Class
