<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewVersionAvailable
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

    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Notice As System.Windows.Forms.Label
    Friend WithEvents webpage As System.Windows.Forms.LinkLabel
    Friend WithEvents DoNotAskAgain As System.Windows.Forms.CheckBox
    Friend WithEvents Quit As System.Windows.Forms.Button
    Friend WithEvents GoOn As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label6 = New System.Windows.Forms.Label
        Me.Notice = New System.Windows.Forms.Label
        Me.webpage = New System.Windows.Forms.LinkLabel
        Me.DoNotAskAgain = New System.Windows.Forms.CheckBox
        Me.Quit = New System.Windows.Forms.Button
        Me.GoOn = New System.Windows.Forms.Button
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
        Me.Label6.Size = New System.Drawing.Size(360, 24)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "A new version is available"
        '
        'Notice
        '
        Me.Notice.Location = New System.Drawing.Point(32, 48)
        Me.Notice.Name = "Notice"
        Me.Notice.Size = New System.Drawing.Size(360, 32)
        Me.Notice.TabIndex = 5
        '
        'webpage
        '
        Me.webpage.Location = New System.Drawing.Point(32, 88)
        Me.webpage.Name = "webpage"
        Me.webpage.Size = New System.Drawing.Size(360, 32)
        Me.webpage.TabIndex = 0
        '
        'DoNotAskAgain
        '
        Me.DoNotAskAgain.Location = New System.Drawing.Point(32, 128)
        Me.DoNotAskAgain.Name = "DoNotAskAgain"
        Me.DoNotAskAgain.Size = New System.Drawing.Size(360, 24)
        Me.DoNotAskAgain.TabIndex = 1
        Me.DoNotAskAgain.Text = "Do not tell me about this version again"
        '
        'Quit
        '
        Me.Quit.BackColor = System.Drawing.Color.Red
        Me.Quit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Quit.Location = New System.Drawing.Point(32, 168)
        Me.Quit.Name = "Quit"
        Me.Quit.Size = New System.Drawing.Size(112, 48)
        Me.Quit.TabIndex = 3
        Me.Quit.Text = "Quit"
        Me.Quit.UseVisualStyleBackColor = False
        '
        'GoOn
        '
        Me.GoOn.BackColor = System.Drawing.SystemColors.Desktop
        Me.GoOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GoOn.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.GoOn.Location = New System.Drawing.Point(240, 168)
        Me.GoOn.Name = "GoOn"
        Me.GoOn.Size = New System.Drawing.Size(152, 48)
        Me.GoOn.TabIndex = 2
        Me.GoOn.Text = "Go on with the version in use >>"
        Me.GoOn.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Cornsilk
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Notice)
        Me.Panel1.Controls.Add(Me.webpage)
        Me.Panel1.Controls.Add(Me.DoNotAskAgain)
        Me.Panel1.Controls.Add(Me.Quit)
        Me.Panel1.Controls.Add(Me.GoOn)
        Me.Panel1.Location = New System.Drawing.Point(40, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(424, 240)
        Me.Panel1.TabIndex = 6
        '
        'NewVersionAvailable
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(504, 321)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "NewVersionAvailable"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "New version available"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
