<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Test
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents TestLabel As System.Windows.Forms.Label
	Friend WithEvents SensAlpha As System.Windows.Forms.TextBox
	Friend WithEvents NextTest As System.Windows.Forms.Button
	Friend WithEvents momentstoparmsSens As System.Windows.Forms.Button
	Friend WithEvents momentstoparmsSpec As System.Windows.Forms.Button
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents DiagnosticTestLabel As System.Windows.Forms.TextBox
	Friend WithEvents SensBeta As System.Windows.Forms.TextBox
	Friend WithEvents SpecAlpha As System.Windows.Forms.TextBox
	Friend WithEvents SpecBeta As System.Windows.Forms.TextBox
	Friend WithEvents PreviousTests As System.Windows.Forms.ListBox
	Friend WithEvents lblPreviousTests As System.Windows.Forms.Label
	Friend WithEvents instructions As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
	Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuValues As System.Windows.Forms.MenuItem
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Test))
		Me.instructions = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.TestLabel = New System.Windows.Forms.Label
		Me.DiagnosticTestLabel = New System.Windows.Forms.TextBox
		Me.SensAlpha = New System.Windows.Forms.TextBox
		Me.SensBeta = New System.Windows.Forms.TextBox
		Me.SpecAlpha = New System.Windows.Forms.TextBox
		Me.SpecBeta = New System.Windows.Forms.TextBox
		Me.NextTest = New System.Windows.Forms.Button
		Me.momentstoparmsSens = New System.Windows.Forms.Button
		Me.momentstoparmsSpec = New System.Windows.Forms.Button
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.PreviousTests = New System.Windows.Forms.ListBox
		Me.lblPreviousTests = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.MainMenu1 = New System.Windows.Forms.MainMenu
		Me.MenuValues = New System.Windows.Forms.MenuItem
		Me.MenuItem4 = New System.Windows.Forms.MenuItem
		Me.MenuItem5 = New System.Windows.Forms.MenuItem
		Me.MenuItem3 = New System.Windows.Forms.MenuItem
		Me.MenuItem2 = New System.Windows.Forms.MenuItem
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.Panel1.SuspendLayout()
		Me.SuspendLayout()
		'
		'instructions
		'
		Me.instructions.Location = New System.Drawing.Point(32, 32)
		Me.instructions.Name = "instructions"
		Me.instructions.Size = New System.Drawing.Size(248, 24)
		Me.instructions.TabIndex = 1
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(32, 88)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(144, 24)
		Me.Label1.TabIndex = 2
		Me.Label1.Text = "Sensitivity beta parameters"
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(32, 136)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(144, 24)
		Me.Label2.TabIndex = 3
		Me.Label2.Text = "Specificity beta parameters"
		'
		'TestLabel
		'
		Me.TestLabel.Location = New System.Drawing.Point(32, 176)
		Me.TestLabel.Name = "TestLabel"
		Me.TestLabel.Size = New System.Drawing.Size(112, 24)
		Me.TestLabel.TabIndex = 4
		Me.TestLabel.Text = "Test label (optional)"
		'
		'DiagnosticTestLabel
		'
		Me.DiagnosticTestLabel.Location = New System.Drawing.Point(152, 184)
		Me.DiagnosticTestLabel.Name = "DiagnosticTestLabel"
		Me.DiagnosticTestLabel.Size = New System.Drawing.Size(304, 20)
		Me.DiagnosticTestLabel.TabIndex = 5
		Me.DiagnosticTestLabel.Text = ""
		'
		'SensAlpha
		'
		Me.SensAlpha.Location = New System.Drawing.Point(192, 96)
		Me.SensAlpha.Name = "SensAlpha"
		Me.SensAlpha.Size = New System.Drawing.Size(72, 20)
		Me.SensAlpha.TabIndex = 1
		Me.SensAlpha.Text = ""
		'
		'SensBeta
		'
		Me.SensBeta.Location = New System.Drawing.Point(280, 96)
		Me.SensBeta.Name = "SensBeta"
		Me.SensBeta.Size = New System.Drawing.Size(72, 20)
		Me.SensBeta.TabIndex = 2
		Me.SensBeta.Text = ""
		'
		'SpecAlpha
		'
		Me.SpecAlpha.Location = New System.Drawing.Point(192, 144)
		Me.SpecAlpha.Name = "SpecAlpha"
		Me.SpecAlpha.Size = New System.Drawing.Size(72, 20)
		Me.SpecAlpha.TabIndex = 3
		Me.SpecAlpha.Text = ""
		'
		'SpecBeta
		'
		Me.SpecBeta.Location = New System.Drawing.Point(280, 144)
		Me.SpecBeta.Name = "SpecBeta"
		Me.SpecBeta.Size = New System.Drawing.Size(72, 20)
		Me.SpecBeta.TabIndex = 4
		Me.SpecBeta.Text = ""
		'
		'NextTest
		'
		Me.NextTest.BackColor = System.Drawing.SystemColors.Desktop
		Me.NextTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.NextTest.ForeColor = System.Drawing.SystemColors.HighlightText
		Me.NextTest.Location = New System.Drawing.Point(264, 224)
		Me.NextTest.Name = "NextTest"
		Me.NextTest.Size = New System.Drawing.Size(192, 32)
		Me.NextTest.TabIndex = 6
		Me.NextTest.Text = "Describe 2nd test >>"
		'
		'momentstoparmsSens
		'
		Me.momentstoparmsSens.BackColor = System.Drawing.Color.SandyBrown
		Me.momentstoparmsSens.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
		Me.momentstoparmsSens.Location = New System.Drawing.Point(368, 88)
		Me.momentstoparmsSens.Name = "momentstoparmsSens"
		Me.momentstoparmsSens.Size = New System.Drawing.Size(88, 24)
		Me.momentstoparmsSens.TabIndex = 11
		Me.momentstoparmsSens.TabStop = False
		Me.momentstoparmsSens.Text = "(m,s) <-> (a,b)"
		'
		'momentstoparmsSpec
		'
		Me.momentstoparmsSpec.BackColor = System.Drawing.Color.SandyBrown
		Me.momentstoparmsSpec.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
		Me.momentstoparmsSpec.Location = New System.Drawing.Point(368, 136)
		Me.momentstoparmsSpec.Name = "momentstoparmsSpec"
		Me.momentstoparmsSpec.Size = New System.Drawing.Size(88, 24)
		Me.momentstoparmsSpec.TabIndex = 12
		Me.momentstoparmsSpec.TabStop = False
		Me.momentstoparmsSpec.Text = "(m,s) <-> (a,b)"
		'
		'Label4
		'
		Me.Label4.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
		Me.Label4.Location = New System.Drawing.Point(240, 120)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(24, 16)
		Me.Label4.TabIndex = 14
		Me.Label4.Text = "a"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label6
		'
		Me.Label6.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
		Me.Label6.Location = New System.Drawing.Point(328, 120)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(24, 16)
		Me.Label6.TabIndex = 16
		Me.Label6.Text = "b"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'PreviousTests
		'
		Me.PreviousTests.Location = New System.Drawing.Point(32, 232)
		Me.PreviousTests.Name = "PreviousTests"
		Me.PreviousTests.Size = New System.Drawing.Size(208, 69)
		Me.PreviousTests.TabIndex = 17
		Me.PreviousTests.TabStop = False
		Me.PreviousTests.Visible = False
		'
		'lblPreviousTests
		'
		Me.lblPreviousTests.Location = New System.Drawing.Point(32, 208)
		Me.lblPreviousTests.Name = "lblPreviousTests"
		Me.lblPreviousTests.Size = New System.Drawing.Size(208, 16)
		Me.lblPreviousTests.TabIndex = 18
		Me.lblPreviousTests.Text = "Tests previously used:"
		Me.lblPreviousTests.Visible = False
		'
		'Label3
		'
		Me.Label3.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
		Me.Label3.Location = New System.Drawing.Point(240, 72)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(24, 16)
		Me.Label3.TabIndex = 19
		Me.Label3.Text = "a"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label5
		'
		Me.Label5.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
		Me.Label5.Location = New System.Drawing.Point(328, 72)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(24, 16)
		Me.Label5.TabIndex = 20
		Me.Label5.Text = "b"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'MainMenu1
		'
		Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuValues, Me.MenuItem3})
		'
		'MenuValues
		'
		Me.MenuValues.Index = 0
		Me.MenuValues.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem4, Me.MenuItem5})
		Me.MenuValues.Text = "Values"
		'
		'MenuItem4
		'
		Me.MenuItem4.Index = 0
		Me.MenuItem4.Text = "Reset"
		'
		'MenuItem5
		'
		Me.MenuItem5.Index = 1
		Me.MenuItem5.Text = "Clear all"
		'
		'MenuItem3
		'
		Me.MenuItem3.Index = 1
		Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2})
		Me.MenuItem3.Text = "Help"
		'
		'MenuItem2
		'
		Me.MenuItem2.Index = 0
		Me.MenuItem2.Text = "View Instructions (.pdf)"
		'
		'Panel1
		'
		Me.Panel1.BackColor = System.Drawing.Color.Cornsilk
		Me.Panel1.Controls.Add(Me.Label5)
		Me.Panel1.Controls.Add(Me.Label3)
		Me.Panel1.Controls.Add(Me.lblPreviousTests)
		Me.Panel1.Controls.Add(Me.PreviousTests)
		Me.Panel1.Controls.Add(Me.Label6)
		Me.Panel1.Controls.Add(Me.Label4)
		Me.Panel1.Controls.Add(Me.momentstoparmsSpec)
		Me.Panel1.Controls.Add(Me.momentstoparmsSens)
		Me.Panel1.Controls.Add(Me.NextTest)
		Me.Panel1.Controls.Add(Me.SpecBeta)
		Me.Panel1.Controls.Add(Me.SpecAlpha)
		Me.Panel1.Controls.Add(Me.SensBeta)
		Me.Panel1.Controls.Add(Me.SensAlpha)
		Me.Panel1.Controls.Add(Me.DiagnosticTestLabel)
		Me.Panel1.Controls.Add(Me.TestLabel)
		Me.Panel1.Controls.Add(Me.Label2)
		Me.Panel1.Controls.Add(Me.Label1)
		Me.Panel1.Controls.Add(Me.instructions)
		Me.Panel1.Location = New System.Drawing.Point(48, 40)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(488, 368)
		Me.Panel1.TabIndex = 21
		'
		'Test
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
		Me.ClientSize = New System.Drawing.Size(584, 481)
		Me.Controls.Add(Me.Panel1)
		Me.Location = New System.Drawing.Point(50, 50)
		Me.Menu = Me.MainMenu1
		Me.Name = "Test"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Diagnostic test description"
		Me.Panel1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

End Class
