''' <summary>
''' A form that collects four counts for a two-by-two table built from two tests, and copies them
''' into the shared CellCount array only after every entry passes validation. On load it reads the
''' test labels from UsedTest. On the first load of a revisited problem it refills the boxes from
''' CellCount. It also shows the labels in shortened form. The enter button validates the entries,
''' stores them and sets DialogResult to OK.
''' </summary>
Public Class Data2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When True before the form loads, the enter button's caption changes to point back to the
    ''' problem review.
    ''' </summary>
    Public ReviewingParms As Boolean = False
    ''' <summary>
    ''' Cleared after the first Load, so CellCount refills the boxes at most once per form instance.
    ''' </summary>
    Public FirstLoad As Boolean = True
    Public testlabel(1) As String


#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub EnterPriors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnterPriors.Click
        If ValidatedData() Then
            ' The box-to-cell mapping must mirror the one in Data2_Load, or revisited problems
            ' would show the counts swapped.
            CellCount(1, 1, 0) = tpp.Text
            CellCount(1, 0, 0) = tpn.Text
            CellCount(0, 1, 0) = tnp.Text
            CellCount(0, 0, 0) = tnn.Text
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub Data2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim msg As String = String.Empty
        Dim ml As Integer = 40
        For i As Integer = 0 To 1
            testlabel(i) = UsedTest(i).label
        Next
        If FirstLoad Then
            If RevisitingProblem Then
                tpp.Text = CellCount(1, 1, 0)
                tpn.Text = CellCount(1, 0, 0)
                tnp.Text = CellCount(0, 1, 0)
                tnn.Text = CellCount(0, 0, 0)
            End If
            FirstLoad = False
        End If
        If ReviewingParms Then Me.EnterPriors.Text = "Back to problem description reviewal >>"
        ' The label panel stays hidden unless at least one test has a label.
        If Len(testlabel(0)) > 0 Or Len(testlabel(1)) > 0 Then
            If Len(testlabel(0)) > 0 Then msg = "Test 1: " & ShortTxt(testlabel(0), ml)
            If Len(testlabel(1)) > 0 Then
                If Len(msg) > 0 Then msg &= vbNewLine
                msg &= "Test 2: " & ShortTxt(testlabel(1), ml)
            End If
            TestsLabels.Visible = True
            labels.Text = msg
        End If
    End Sub

    Private Function ValidatedData() As Boolean
        Dim val(3) As String
        Dim i As Integer
        Dim valid As Boolean = True
        Dim errmsg As String = String.Empty
        Dim decerr As Boolean = False

        val(0) = tpp.Text
        val(1) = tpn.Text
        val(2) = tnp.Text
        val(3) = tnn.Text

        ' Stops at the first bad cell. A value like "2.5" that passes the decimal check fails
        ' IsIntegerStr and gets the integer message. A negative integer falls through to the
        ' generic message.
        For i = 0 To UBound(val)
            If IsNumeric(val(i)) Then
                If ForbiddenDecimalCharacter(val(i), "") Then
                    valid = False
                    decerr = True
                ElseIf IsIntegerStr(val(i)) Then
                    If CInt(val(i)) < 0 Then valid = False
                Else
                    valid = False
                    errmsg = "Each cell must be integer."
                End If
            Else
                valid = False
            End If
            If Not valid Then Exit For
        Next
        If Not valid Then
            If errmsg.Length = 0 Then errmsg = "Each cell must be given a numeric (and positive) value."
            PopUpErrorMsg(decerr, errmsg, "Invalid entry", True)
        End If
        ValidatedData = valid
    End Function
    Private Function ShortTxt(ByVal txt As String, ByVal maxl As Integer) As String
        If Len(txt) > maxl Then
            ' For example, a 50-character label with maxl 40 keeps the first 37 characters,
            ' right-trimmed, plus "...", so the result is at most 40 characters.
            ShortTxt = RTrim(Mid(txt, 1, maxl - 3)) & "..."
        Else
            ShortTxt = txt
        End If
    End Function

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        System.Diagnostics.Process.Start(InstructionsManual)
    End Sub
#End Region

End Class
