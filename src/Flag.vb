''' <summary>
''' Message dialog whose Ok button closes it with a result of OK.
''' </summary>
Public Class Flag

    Private Sub Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ok.Click
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
