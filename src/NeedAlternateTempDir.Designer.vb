<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NeedAlternateTempDir
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TmpFolder As System.Windows.Forms.TextBox
    Friend WithEvents Browse As System.Windows.Forms.Button
    Friend WithEvents Ok As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TmpFolder = New System.Windows.Forms.TextBox
        Me.Browse = New System.Windows.Forms.Button
        Me.Ok = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Century Gothic", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkRed
        Me.Label6.Location = New System.Drawing.Point(32, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(464, 24)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Temporary files need another folder"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(32, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(464, 32)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "The folder now used for temporary files has too long a path. Please enter, or browse to, an existing folder with a shorter path."
        '
        'TmpFolder
        '
        Me.TmpFolder.Location = New System.Drawing.Point(32, 88)
        Me.TmpFolder.Name = "TmpFolder"
        Me.TmpFolder.Size = New System.Drawing.Size(344, 20)
        Me.TmpFolder.TabIndex = 1
        '
        'Browse
        '
        Me.Browse.BackColor = System.Drawing.Color.DarkKhaki
        Me.Browse.Location = New System.Drawing.Point(392, 84)
        Me.Browse.Name = "Browse"
        Me.Browse.Size = New System.Drawing.Size(104, 28)
        Me.Browse.TabIndex = 2
        Me.Browse.Text = "Browse..."
        Me.Browse.UseVisualStyleBackColor = False
        '
        'Ok
        '
        Me.Ok.BackColor = System.Drawing.SystemColors.Desktop
        Me.Ok.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ok.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Ok.Location = New System.Drawing.Point(384, 136)
        Me.Ok.Name = "Ok"
        Me.Ok.Size = New System.Drawing.Size(112, 48)
        Me.Ok.TabIndex = 3
        Me.Ok.Text = "Ok >>"
        Me.Ok.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Cornsilk
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TmpFolder)
        Me.Panel1.Controls.Add(Me.Browse)
        Me.Panel1.Controls.Add(Me.Ok)
        Me.Panel1.Location = New System.Drawing.Point(40, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(528, 208)
        Me.Panel1.TabIndex = 6
        '
        'NeedAlternateTempDir
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(608, 289)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "NeedAlternateTempDir"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Folder for temporary files"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
