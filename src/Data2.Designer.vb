<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Data2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents EnterPriors As System.Windows.Forms.Button
    Friend WithEvents TestsLabels As System.Windows.Forms.GroupBox
    Friend WithEvents labels As System.Windows.Forms.Label
    Friend WithEvents tpp As System.Windows.Forms.TextBox
    Friend WithEvents tpn As System.Windows.Forms.TextBox
    Friend WithEvents tnn As System.Windows.Forms.TextBox
    Friend WithEvents tnp As System.Windows.Forms.TextBox
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Data2))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.tpp = New System.Windows.Forms.TextBox
        Me.tpn = New System.Windows.Forms.TextBox
        Me.tnn = New System.Windows.Forms.TextBox
        Me.tnp = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.EnterPriors = New System.Windows.Forms.Button
        Me.TestsLabels = New System.Windows.Forms.GroupBox
        Me.labels = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TestsLabels.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(160, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "positive"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Crimson
        Me.Label2.Location = New System.Drawing.Point(216, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "negative"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.OliveDrab
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label5.Location = New System.Drawing.Point(160, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 32)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Test 2"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Green
        Me.Label3.Location = New System.Drawing.Point(96, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 32)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "positive"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Crimson
        Me.Label4.Location = New System.Drawing.Point(96, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 32)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "negative"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.OliveDrab
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label6.Location = New System.Drawing.Point(56, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 64)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Test 1"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tpp
        '
        Me.tpp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tpp.Location = New System.Drawing.Point(160, 120)
        Me.tpp.Name = "tpp"
        Me.tpp.Size = New System.Drawing.Size(48, 20)
        Me.tpp.TabIndex = 1
        Me.tpp.Text = ""
        Me.tpp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tpn
        '
        Me.tpn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tpn.Location = New System.Drawing.Point(216, 120)
        Me.tpn.Name = "tpn"
        Me.tpn.Size = New System.Drawing.Size(48, 20)
        Me.tpn.TabIndex = 2
        Me.tpn.Text = ""
        Me.tpn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tnn
        '
        Me.tnn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tnn.Location = New System.Drawing.Point(216, 152)
        Me.tnn.Name = "tnn"
        Me.tnn.Size = New System.Drawing.Size(48, 20)
        Me.tnn.TabIndex = 4
        Me.tnn.Text = ""
        Me.tnn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tnp
        '
        Me.tnp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tnp.Location = New System.Drawing.Point(160, 152)
        Me.tnp.Name = "tnp"
        Me.tnp.Size = New System.Drawing.Size(48, 20)
        Me.tnp.TabIndex = 3
        Me.tnp.Text = ""
        Me.tnp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Georgia", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(32, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 72)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Enter the number of patients with each combination of tests' results"
        '
        'EnterPriors
        '
        Me.EnterPriors.BackColor = System.Drawing.SystemColors.Desktop
        Me.EnterPriors.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnterPriors.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.EnterPriors.Location = New System.Drawing.Point(32, 272)
        Me.EnterPriors.Name = "EnterPriors"
        Me.EnterPriors.Size = New System.Drawing.Size(248, 40)
        Me.EnterPriors.TabIndex = 5
        Me.EnterPriors.Text = "Gibbs sampler specifications >>"
        '
        'TestsLabels
        '
        Me.TestsLabels.Controls.Add(Me.labels)
        Me.TestsLabels.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestsLabels.Location = New System.Drawing.Point(32, 192)
        Me.TestsLabels.Name = "TestsLabels"
        Me.TestsLabels.Size = New System.Drawing.Size(248, 56)
        Me.TestsLabels.TabIndex = 13
        Me.TestsLabels.TabStop = False
        Me.TestsLabels.Text = "Tests labels"
        Me.TestsLabels.Visible = False
        '
        'labels
        '
        Me.labels.Location = New System.Drawing.Point(8, 16)
        Me.labels.Name = "labels"
        Me.labels.Size = New System.Drawing.Size(232, 32)
        Me.labels.TabIndex = 0
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2})
        Me.MenuItem1.Text = "Help"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.Shortcut = System.Windows.Forms.Shortcut.CtrlH
        Me.MenuItem2.Text = "View Instructions (.pdf)"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Cornsilk
        Me.Panel1.Controls.Add(Me.tnp)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.EnterPriors)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.tpp)
        Me.Panel1.Controls.Add(Me.tpn)
        Me.Panel1.Controls.Add(Me.tnn)
        Me.Panel1.Controls.Add(Me.TestsLabels)
        Me.Panel1.Location = New System.Drawing.Point(40, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(312, 344)
        Me.Panel1.TabIndex = 14
        '
        'Data2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(392, 449)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Georgia", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(50, 50)
        Me.Menu = Me.MainMenu1
        Me.Name = "Data2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Observed data"
        Me.TestsLabels.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
