<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class useinits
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

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UserEntered As System.Windows.Forms.RadioButton
    Friend WithEvents WBGenerated As System.Windows.Forms.RadioButton
    Friend WithEvents Go As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.UserEntered = New System.Windows.Forms.RadioButton
        Me.WBGenerated = New System.Windows.Forms.RadioButton
        Me.Go = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(32, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(264, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "How should the initial values of the Markov chains be set?"
        '
        'UserEntered
        '
        Me.UserEntered.Location = New System.Drawing.Point(48, 80)
        Me.UserEntered.Name = "UserEntered"
        Me.UserEntered.Size = New System.Drawing.Size(248, 24)
        Me.UserEntered.TabIndex = 1
        Me.UserEntered.TabStop = True
        Me.UserEntered.Text = "Enter the initial values myself"
        '
        'WBGenerated
        '
        Me.WBGenerated.Location = New System.Drawing.Point(48, 112)
        Me.WBGenerated.Name = "WBGenerated"
        Me.WBGenerated.Size = New System.Drawing.Size(248, 24)
        Me.WBGenerated.TabIndex = 2
        Me.WBGenerated.Text = "Let WinBUGS generate the initial values"
        '
        'Go
        '
        Me.Go.BackColor = System.Drawing.SystemColors.Desktop
        Me.Go.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Go.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Go.Location = New System.Drawing.Point(32, 168)
        Me.Go.Name = "Go"
        Me.Go.Size = New System.Drawing.Size(264, 40)
        Me.Go.TabIndex = 3
        Me.Go.Text = "Next >>"
        Me.Go.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Cornsilk
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.UserEntered)
        Me.Panel1.Controls.Add(Me.WBGenerated)
        Me.Panel1.Controls.Add(Me.Go)
        Me.Panel1.Location = New System.Drawing.Point(40, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(328, 240)
        Me.Panel1.TabIndex = 4
        '
        'useinits
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(408, 305)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "useinits"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Initial values"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
