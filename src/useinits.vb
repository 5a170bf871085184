''' <summary>
''' Chooses between WinBUGS-generated and user-entered initial values through the shared
''' WinBUGSGeneratedInits flag. Load checks the button that matches the flag, and Go stores the
''' choice and closes with OK.
''' </summary>
Public Class useinits

    ''' <summary>
    ''' Set before showing; it only changes the caption of Go.
    ''' </summary>
    Public ReviewingParms As Boolean = False

    Private Sub useinits_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The choice on record is shown checked, so reopening from review keeps it.
        If WinBUGSGeneratedInits Then
            WBGenerated.Checked = True
        Else
            UserEntered.Checked = True
        End If
        If ReviewingParms Then
            Me.Go.Text = "Back to problem description reviewal >>"
        Else
            Me.Go.Text = "Next >>"
        End If
    End Sub

    Private Sub Go_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Go.Click
        WinBUGSGeneratedInits = WBGenerated.Checked
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
