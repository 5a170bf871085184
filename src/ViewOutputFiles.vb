''' <summary>
''' Lists the run's output files as links, each opened by passing its label text to Process.Start.
''' The Trap060 panel is shown only when ShowTrap060Panel is set, and Ok closes the dialog with OK.
''' </summary>
Public Class ViewOutputFiles

    ''' <summary>
    ''' Read only in Load, so it must be set before the form is shown; later changes leave the panel
    ''' as it is.
    ''' </summary>
    Public ShowTrap060Panel As Boolean = False

    Private Sub ViewOutputFiles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Trap060.Visible = ShowTrap060Panel
    End Sub

    Private Sub odc_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles odc.LinkClicked
        Process.Start(odc.Text)
    End Sub

    Private Sub mainoutput_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles mainoutput.LinkClicked
        Process.Start(mainoutput.Text)
    End Sub

    Private Sub Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ok.Click
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
