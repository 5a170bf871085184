''' <summary>
''' Dialog with two link labels, for the main output file and the log file. Clicking a link passes
''' that label's own text to Process.Start, so the path the caller puts in the label is what opens.
''' Ok closes the dialog with OK.
''' </summary>
Public Class ErrorMsg

    Private Sub MainOutputFile_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles MainOutputFile.LinkClicked
        Process.Start(MainOutputFile.Text)
    End Sub

    Private Sub logfile_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles logfile.LinkClicked
        Process.Start(logfile.Text)
    End Sub

    Private Sub Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ok.Click
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
