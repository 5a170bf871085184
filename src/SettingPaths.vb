''' <summary>
''' Collects the path to the WinBUGS executable in the WinBugs text box, either through a file
''' dialog or by dropping a file on the browse button. OK writes that path to the file named by
''' Outfile.paths2use and closes the dialog; with an empty box it only shows a warning. A help menu
''' item opens InstallInstructions.
''' </summary>
Public Class SettingPaths
    Inherits System.Windows.Forms.Form

    Private Sub WinBugsBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinBugsBrowse.Click
        Me.OpenFileDialog2.Filter = "Executable files (*.exe)|*.exe"
        Me.OpenFileDialog2.ShowDialog()
        If Me.OpenFileDialog2.FileName <> String.Empty Then
            Me.WinBugs.Text = Me.OpenFileDialog2.FileName
        End If
        ' Returns to the directory held in CWD, since the file dialog may have changed the working
        ' directory.
        ChDir(CWD)
    End Sub

    Private Sub Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ok.Click
        If Len(Me.WinBugs.Text) > 0 Then
            ' Output mode overwrites any existing file, so it holds only this one path.
            FileOpen(1, Outfile.paths2use, OpenMode.Output)
            PrintLine(1, Me.WinBugs.Text)
            FileClose(1)
            ' Only set when a path exists, so an empty box keeps the form open.
            DialogResult = DialogResult.OK
        Else
            MsgBox("Path to WinBUGS must be specified")
        End If
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        System.Diagnostics.Process.Start(InstallInstructions)
    End Sub

    Private Sub WinBugsBrowse_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles WinBugsBrowse.DragEnter
        ' Without the Copy effect the drop is refused and DragDrop never fires.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub WinBUGSBrowse_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles WinBugsBrowse.DragDrop
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim FilesArray() As String
            FilesArray = e.Data.GetData(DataFormats.FileDrop)
            Dim dataFile As String
            ' Only the first of several dropped files is used.
            dataFile = FilesArray(0)

            If System.IO.Path.GetExtension(dataFile).ToLower = ".lnk" Then
                MsgBox( _
                        "Sorry, shortcuts are not allowed." & vbCrLf & vbCrLf & _
                        "Please drag-and-drop the relevant .exe file onto button or click it to browse to .exe file.", MsgBoxStyle.Exclamation, _
                        "Shortcuts not allowed")
                Exit Sub
            End If

            ' The match ignores case and can fall anywhere in the path, so C:\Apps\WinBugs.exe is
            ' accepted, while a path without that text is ignored with no message.
            If System.Text.RegularExpressions.Regex.Match(dataFile, "winbugs", System.Text.RegularExpressions.RegexOptions.IgnoreCase).Success Then
                Me.WinBugs.Text = dataFile  'put path into text box
            End If
        End If
    End Sub
End Class
