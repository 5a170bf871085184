''' <summary>
''' Tells the user that version MoreRecentVersion of the package is out and links to the package web
''' page. Go on closes it with Ignore and Quit closes it with Cancel. Going on with the box ticked
''' appends that version to the Outfile.DoNotAskMeAgain file.
''' </summary>
Public Class NewVersionAvailable

    Private Sub NewVersionAvailable_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Notice.Text = "Version " & MoreRecentVersion & " of " & Pkg.name & " is now available." & vbNewLine & _
            "You are using version " & Pkg.CurrentVersion & "."
        Me.webpage.Text = Pkg.webpage
    End Sub

    Private Sub webpage_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles webpage.LinkClicked
        Process.Start(Pkg.webpage)
    End Sub

    Private Sub GoOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoOn.Click
        ' The version check reads this file and skips the notice for any version listed in it.
        If Me.DoNotAskAgain.Checked Then
            ' Append keeps the versions refused earlier, one per line.
            FileOpen(1, Outfile.DoNotAskMeAgain, OpenMode.Append)
            PrintLine(1, MoreRecentVersion)
            FileClose(1)
        End If
        Me.DialogResult = DialogResult.Ignore
    End Sub

    Private Sub Quit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Quit.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

End Class
