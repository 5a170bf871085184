''' <summary>
''' A dialog that collects burn-in and monitored iteration counts, a thinning interval and a chain
''' count from one to five. It validates them and, on success, writes them into the shared variables
''' nchains, thinning, NIter and BurnIn, then closes with OK. On load it fills the thinning list
''' once. When RevisitingProblem is set, it also restores the controls from those same shared
''' values. Inits_Click runs ValidatedNIter before ValidatedThinning and passes the
''' AnyCommaInNIterns flag that the first call sets to the error popup.
''' </summary>
Public Class gibbs

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Only changes the button caption during Load.
    ''' </summary>
    Public ReviewingParms As Boolean = False
    Public AnyCommaInNIterns As Boolean
    ''' <summary>
    ''' Keeps the thinning list from gaining duplicate items if Load runs again on this instance.
    ''' </summary>
    Public FirstLoad As Boolean = True


    ''' <summary>
    ''' True only when both texts are integers, burn-in is at least 0 and monitored is above 0: "0"
    ''' and "1000" pass, "500" and "0" fail. The comma flag is reset on each call, so the caller
    ''' never reports a stale value.
    ''' </summary>
    Public Function ValidatedNIter() As Boolean
        Dim result As Boolean = False
        AnyCommaInNIterns = False
        If IsNumeric(dropped.Text) And IsNumeric(monitored.Text) Then
            ' When this check reports true, only the flag is set, the integer test is skipped and
            ' the result stays False.
            If ForbiddenDecimalCharacter(monitored.Text, dropped.Text) Then
                AnyCommaInNIterns = True
            ElseIf IsIntegerStr(dropped.Text) And IsIntegerStr(monitored.Text) Then
                Dim TotBurnIn As Integer = CInt(dropped.Text)
                Dim TotIter As Integer = CInt(monitored.Text)
                If TotBurnIn >= 0 And TotIter > 0 Then
                    result = True
                End If
            End If
        End If
        Return result
    End Function

    ''' <summary>
    ''' A picked list item is accepted without parsing. Typed text must be a non-negative integer,
    ''' so "0" passes. Unlike ValidatedNIter, this shows its own popup on failure.
    ''' </summary>
    Public Function ValidatedThinning() As Boolean
        Dim result As Boolean = False
        Dim AnyCommaInThinning As Boolean = False
        Dim ErrMsg As String = String.Empty
        If thinninglist.SelectedIndex >= 0 Then
            result = True
        Else
            If IsNumeric(thinninglist.Text) Then
                If ForbiddenDecimalCharacter(thinninglist.Text, "") Then
                    AnyCommaInThinning = True
                ElseIf IsIntegerStr(thinninglist.Text) Then
                    If CInt(thinninglist.Text) < 0 Then
                        ErrMsg = "Thinning must be a positive integer (or null)."
                    Else
                        result = True
                    End If
                Else
                    ErrMsg = "Thinning must be a positive integer (or null)."
                End If
            Else
                ErrMsg = "Thinning must be a positive integer (or null)."
            End If
            If Not result Then PopUpErrorMsg(AnyCommaInThinning, ErrMsg, "Invalid entry", True)
        End If
        Return result
    End Function

    Private Sub Inits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Inits.Click
        If Not ValidatedNIter() Then
            PopUpErrorMsg(AnyCommaInNIterns, "Both number of burn-in and monitored iterations must be positive integers.", "Invalid entry", True)
            Exit Sub
        End If
        If ValidatedThinning() Then
            nchains = NumberOfChains(nchains1.Checked, nchains2.Checked, nchains3.Checked, nchains4.Checked, nchains5.Checked)
            ' Thin turns the non-numeric "no thinning" item into 0.
            thinning = Thin(thinninglist.Text)
            NIter = monitored.Text
            BurnIn = dropped.Text
            ' Setting DialogResult closes the form when it is shown modally.
            Me.DialogResult = DialogResult.OK
        End If

    End Sub

    Private Sub gibbs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load
        If Me.FirstLoad Then
            thinninglist.Items.Add("no thinning")
            thinninglist.Items.Add("10")
            thinninglist.Items.Add("25")
            thinninglist.Items.Add("50")
            thinninglist.Items.Add("100")
            thinninglist.Items.Add("250")
            Me.FirstLoad = False
            If RevisitingProblem Then
                monitored.Text = NIter
                dropped.Text = BurnIn
                ' A thinning value of 0 maps back to "no thinning", the reverse of what Thin does.
                If thinning = 0 Then
                    Me.thinninglist.Text = "no thinning"
                Else : Me.thinninglist.Text = CStr(thinning)
                End If
                ' A count outside 1 to 5 leaves the radio buttons in their designed state.
                If nchains = 1 Then
                    Me.nchains1.Checked = True
                ElseIf nchains = 2 Then
                    Me.nchains2.Checked = True
                ElseIf nchains = 3 Then
                    Me.nchains3.Checked = True
                ElseIf nchains = 4 Then
                    Me.nchains4.Checked = True
                ElseIf nchains = 5 Then
                    Me.nchains5.Checked = True
                End If
            End If

        End If
        If Me.ReviewingParms Then
            Me.Inits.Text = "Back to problem description reviewal >>"
        End If
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles MenuItem2.Click
        Process.Start(InstructionsManual)
    End Sub

    ''' <summary>
    ''' Non-numeric text gives 0, and negatives are clamped to 0. For example, "25" gives 25 and "no
    ''' thinning" gives 0.
    ''' </summary>
    Private Function Thin(ByVal thinningTxt As String) As Integer
        If IsNumeric(thinningTxt) Then
            Thin = CInt(thinningTxt)
            If Thin < 0 Then Thin = 0
        Else : Thin = 0
        End If
    End Function

    ''' <summary>
    ''' The first checked box wins. If none is checked, the function returns the Integer default of
    ''' 0.
    ''' </summary>
    Private Function NumberOfChains(ByVal chk1 As Boolean, ByVal chk2 As Boolean, ByVal chk3 As Boolean, _
    ByVal chk4 As Boolean, ByVal chk5 As Boolean) As Integer
        If chk1 Then
            NumberOfChains = 1
        ElseIf chk2 Then
            NumberOfChains = 2
        ElseIf chk3 Then
            NumberOfChains = 3
        ElseIf chk4 Then
            NumberOfChains = 4
        ElseIf chk5 Then
            NumberOfChains = 5
        End If
    End Function
End Class
