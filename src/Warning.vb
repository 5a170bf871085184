''' <summary>
''' Shows a two-button dialog that closes with Cancel or Retry and, when reviewing parameters,
''' relabels the Continue button with the section chosen by parm, which the caller must set before
''' the form loads.
''' </summary>
Public Class Warning

    Public ReviewingParms As Boolean = False
    ''' <summary>
    ''' Only read when ReviewingParms is True.
    ''' </summary>
    Public parm As Integer

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub Continue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles [Continue].Click
        ' Continue closes the dialog with Retry rather than OK, so callers must test for Retry.
        Me.DialogResult = Windows.Forms.DialogResult.Retry
    End Sub

    Private Sub Warning_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ToWhichBackTitle As String = String.Empty
        If Me.ReviewingParms Then
            If Me.parm < 0 Then
                ToWhichBackTitle = "Problem Description"
            ElseIf Me.parm = 0 Then
                ToWhichBackTitle = "Prevalence"
            ElseIf Me.parm >= 1 And Me.parm <= 3 Then
                ' For example, parm 2 gives "Back to Test # 2 reviewal >>".
                ToWhichBackTitle = "Test # " & Me.parm
            ElseIf Me.parm = 4 Then
                ToWhichBackTitle = "Technical Settings"
            ElseIf Me.parm = 5 Then
                ToWhichBackTitle = "Data"
            ElseIf Me.parm = 201 Or _
                 (Me.parm >= 301 And Me.parm <= 305) Then
                ToWhichBackTitle = "Initial Values"
            End If
            ' Values matching no branch, such as 6, leave the title empty and give "Back to
            ' reviewal >>".
            Me.Continue.Text = "Back to " & ToWhichBackTitle & " reviewal >>"
        End If
    End Sub
End Class
