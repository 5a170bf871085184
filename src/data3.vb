' Collects eight non-negative integer counts, one for each combination of three binary test
' results, and stores them in the shared CellCount array. On load, the form builds a caption from
' the labels in UsedTest. On its first load only, it sets the result icons and, when
' RevisitingProblem is set, refills the boxes from CellCount. Clicking EnterPriors validates every
' box before any count is written, then closes the form with DialogResult OK. Callers must set
' ReviewingParms and FirstLoad before showing the form, because data3_Load reads them.
Partial Public Class data3

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Only changes the EnterPriors caption in data3_Load, so it has no effect once the form has
    ''' loaded.
    ''' </summary>
    Public ReviewingParms As Boolean = False
    ''' <summary>
    ''' Cleared at the end of the first load, so showing the same instance again keeps its icons and
    ''' whatever the user typed.
    ''' </summary>
    Public FirstLoad As Boolean = True
    Public testlabel(2) As String

    ''' <summary>
    ''' Nothing is written unless all eight boxes pass, so CellCount is never left half-updated.
    ''' </summary>
    Private Sub EnterPriors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnterPriors.Click
        If ValidatedData() Then
            ' Letter k+1 of the box name maps to index k, with p as 1 and n as 0; for example,
            ' tpnp goes to (1,0,1).
            CellCount(1, 1, 1) = tppp.Text
            CellCount(1, 1, 0) = tppn.Text
            CellCount(1, 0, 1) = tpnp.Text
            CellCount(1, 0, 0) = tpnn.Text
            CellCount(0, 1, 1) = tnpp.Text
            CellCount(0, 1, 0) = tnpn.Text
            CellCount(0, 0, 1) = tnnp.Text
            CellCount(0, 0, 0) = tnnn.Text

            ' Setting DialogResult closes a modally shown form and returns OK to the caller.
            DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub data3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim lblstr As String = String.Empty
        Dim maxlbllth As Integer = 75
        Dim tresimg1, tresimg0 As Bitmap

        For i As Integer = 0 To 2
            testlabel(i) = UsedTest(i).label
        Next

        If ReviewingParms Then EnterPriors.Text = "Back to problem description reviewal >>"

        If FirstLoad Then
            ' Row n follows the text boxes from top (tppp) to bottom (tnnn), and column k is test
            ' k. The icon index equals that test's CellCount index for the row. The icons are
            ' read here alone, as later loads keep them.
            tresimg1 = New Bitmap(DiagTestResultIcon(1))
            tresimg0 = New Bitmap(DiagTestResultIcon(0))
            img11.BackgroundImage = tresimg1
            img12.BackgroundImage = tresimg1
            img13.BackgroundImage = tresimg1
            img21.BackgroundImage = tresimg1
            img22.BackgroundImage = tresimg1
            img23.BackgroundImage = tresimg0
            img31.BackgroundImage = tresimg1
            img32.BackgroundImage = tresimg0
            img33.BackgroundImage = tresimg1
            img41.BackgroundImage = tresimg1
            img42.BackgroundImage = tresimg0
            img43.BackgroundImage = tresimg0
            img51.BackgroundImage = tresimg0
            img52.BackgroundImage = tresimg1
            img53.BackgroundImage = tresimg1
            img61.BackgroundImage = tresimg0
            img62.BackgroundImage = tresimg1
            img63.BackgroundImage = tresimg0
            img71.BackgroundImage = tresimg0
            img72.BackgroundImage = tresimg0
            img73.BackgroundImage = tresimg1
            img81.BackgroundImage = tresimg0
            img82.BackgroundImage = tresimg0
            img83.BackgroundImage = tresimg0

            ' Runs only inside the first load, so later loads never overwrite edits with stored
            ' counts.
            If RevisitingProblem Then
                tppp.Text = CellCount(1, 1, 1)
                tppn.Text = CellCount(1, 1, 0)
                tpnp.Text = CellCount(1, 0, 1)
                tpnn.Text = CellCount(1, 0, 0)
                tnpp.Text = CellCount(0, 1, 1)
                tnpn.Text = CellCount(0, 1, 0)
                tnnp.Text = CellCount(0, 0, 1)
                tnnn.Text = CellCount(0, 0, 0)
            End If

            FirstLoad = False

        End If

        ' Lines are joined with vbCrLf only between present labels, so if only labels 2 and 3 are
        ' set, the caption starts with "Test 2:". If every label is empty, TestsLabels is left as
        ' it was.
        If Len(testlabel(0)) > 0 Or Len(testlabel(1)) > 0 Or Len(testlabel(2)) > 0 Then
            If Len(testlabel(0)) > 0 Then lblstr = "Test 1: " & ShortTxt(testlabel(0), maxlbllth)
            If Len(testlabel(1)) > 0 Then
                If Len(lblstr) > 0 Then lblstr = lblstr & vbCrLf
                lblstr = lblstr & "Test 2: " & ShortTxt(testlabel(1), maxlbllth)
            End If
            If Len(testlabel(2)) > 0 Then
                If Len(lblstr) > 0 Then lblstr = lblstr & vbCrLf
                lblstr = lblstr & "Test 3: " & ShortTxt(testlabel(2), maxlbllth)
            End If

            TestsLabels.Visible = True
            labels.Text = lblstr
        End If
    End Sub

    Private Function ValidatedData() As Boolean
        Dim Input(7) As String
        Dim i As Integer
        Dim ok As Boolean = True
        Dim errmsg As String = String.Empty
        Dim UsedDecimalSeparator As Boolean = False

        'Validate all counts

        Input(0) = tppp.Text
        Input(1) = tppn.Text
        Input(2) = tpnp.Text
        Input(3) = tpnn.Text
        Input(4) = tnpp.Text
        Input(5) = tnpn.Text
        Input(6) = tnnp.Text
        Input(7) = tnnn.Text

        ' Boxes are checked from tppp to tnnn, and the loop stops at the first failure, so only
        ' one message appears.
        For i = 0 To UBound(Input)
            If IsNumeric(Input(i)) Then
                ' When this fails, errmsg stays empty, so the generic message is shown, and the
                ' flag is passed to PopUpErrorMsg.
                If ForbiddenDecimalCharacter(Input(i), "") Then
                    ok = False
                    UsedDecimalSeparator = True
                Else
                    If IsIntegerStr(Input(i)) Then
                        ' A negative value fails with the generic message, while zero passes.
                        If CInt(Input(i)) < 0 Then ok = False
                    Else
                        ok = False
                        errmsg = "Each cell must be integer."
                    End If
                End If
            Else
                ok = False
            End If
            If Not ok Then Exit For
        Next

        If Not ok Then
            If errmsg.Length = 0 Then errmsg = "Each cell must be given a numeric (and positive) value."
            PopUpErrorMsg(UsedDecimalSeparator, errmsg, "Invalid entry", True)
        End If

        Return ok

    End Function

    ''' <summary>
    ''' For an 80-character label with maxl 75, this keeps 72 characters, trims trailing spaces and
    ''' adds "...", giving at most 75. A label of exactly 75 characters is returned unchanged.
    ''' </summary>
    Private Function ShortTxt(ByVal txt As String, ByVal maxl As Integer) As String
        If Len(txt) > maxl Then
            Return RTrim(Mid(txt, 1, maxl - 3)) & "..."
        Else
            Return txt
        End If
    End Function

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Opens the InstructionsManual target through the shell.
        Process.Start(InstructionsManual)
    End Sub

End Class
