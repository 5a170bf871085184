<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ViewOutputFiles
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
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents odc As System.Windows.Forms.LinkLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents mainoutput As System.Windows.Forms.LinkLabel
    Friend WithEvents Trap060 As System.Windows.Forms.Panel
    Friend WithEvents Trap060Note As System.Windows.Forms.Label
    Friend WithEvents Ok As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.odc = New System.Windows.Forms.LinkLabel
        Me.Label3 = New System.Windows.Forms.Label
        Me.mainoutput = New System.Windows.Forms.LinkLabel
        Me.Trap060 = New System.Windows.Forms.Panel
        Me.Trap060Note = New System.Windows.Forms.Label
        Me.Ok = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Trap060.SuspendLayout()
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
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "The WinBUGS run is over: click a file to open it"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(32, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(464, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "WinBUGS output (.odc)"
        '
        'odc
        '
        Me.odc.Location = New System.Drawing.Point(32, 64)
        Me.odc.Name = "odc"
        Me.odc.Size = New System.Drawing.Size(464, 32)
        Me.odc.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(32, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(464, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Main output file"
        '
        'mainoutput
        '
        Me.mainoutput.Location = New System.Drawing.Point(32, 120)
        Me.mainoutput.Name = "mainoutput"
        Me.mainoutput.Size = New System.Drawing.Size(464, 32)
        Me.mainoutput.TabIndex = 1
        '
        'Trap060Note
        '
        Me.Trap060Note.ForeColor = System.Drawing.Color.DarkRed
        Me.Trap060Note.Location = New System.Drawing.Point(8, 8)
        Me.Trap060Note.Name = "Trap060Note"
        Me.Trap060Note.Size = New System.Drawing.Size(448, 32)
        Me.Trap060Note.TabIndex = 0
        Me.Trap060Note.Text = "Note: WinBUGS stopped on a trap 060, so the results may be incomplete."
        '
        'Trap060
        '
        Me.Trap060.BackColor = System.Drawing.Color.MistyRose
        Me.Trap060.Controls.Add(Me.Trap060Note)
        Me.Trap060.Location = New System.Drawing.Point(32, 160)
        Me.Trap060.Name = "Trap060"
        Me.Trap060.Size = New System.Drawing.Size(464, 48)
        Me.Trap060.TabIndex = 6
        '
        'Ok
        '
        Me.Ok.BackColor = System.Drawing.SystemColors.Desktop
        Me.Ok.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ok.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Ok.Location = New System.Drawing.Point(384, 224)
        Me.Ok.Name = "Ok"
        Me.Ok.Size = New System.Drawing.Size(112, 48)
        Me.Ok.TabIndex = 2
        Me.Ok.Text = "Ok"
        Me.Ok.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Cornsilk
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.odc)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.mainoutput)
        Me.Panel1.Controls.Add(Me.Trap060)
        Me.Panel1.Controls.Add(Me.Ok)
        Me.Panel1.Location = New System.Drawing.Point(40, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(528, 296)
        Me.Panel1.TabIndex = 7
        '
        'ViewOutputFiles
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(608, 377)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ViewOutputFiles"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WinBUGS output files"
        Me.TopMost = True
        Me.Trap060.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
