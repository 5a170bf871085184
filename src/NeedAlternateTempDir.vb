''' <summary>
''' Asks for a folder for temporary files, typed or picked with the folder browser. Ok stores it in
''' AltTempDir.location and closes with OK only once it is non-empty, exists and fits within
''' AltTempDir.lmax characters. On any failed check a message box is shown and the dialog stays
''' open.
''' </summary>
Public Class NeedAlternateTempDir

    Private Sub Browse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Browse.Click
        If Me.FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            Me.TmpFolder.Text = Me.FolderBrowserDialog1.SelectedPath
        End If
        ' The folder dialog can leave the process's current directory changed.
        ChDir(CWD)
    End Sub

    Private Sub Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ok.Click
        Dim folder As String = Me.TmpFolder.Text
        If folder.Length = 0 Then
            MsgBox("Please specify a folder for temporary files.", MsgBoxStyle.Exclamation, "Invalid entry")
        ElseIf Not IO.Directory.Exists(folder) Then
            MsgBox("Folder " & folder & " does not exist.", MsgBoxStyle.Exclamation, "Invalid entry")
        ElseIf folder.Length > AltTempDir.lmax Then
            MsgBox("The folder path must not be longer than " & AltTempDir.lmax & " characters.", MsgBoxStyle.Exclamation, "Invalid entry")
        Else
            AltTempDir.location = folder
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

End Class
