<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mtests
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mtests))
        Me.Label1 = New System.Windows.Forms.Label
        Me.onetest = New System.Windows.Forms.RadioButton
        Me.twotests = New System.Windows.Forms.RadioButton
        Me.threetests = New System.Windows.Forms.RadioButton
        Me.enterdata = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuRepeat = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.ViewTmpDir = New System.Windows.Forms.MenuItem
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AllowDrop = True
        Me.Label1.Location = New System.Drawing.Point(32, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(224, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Please enter the number of diagnostic tests used in your study"
        '
        'onetest
        '
        Me.onetest.Location = New System.Drawing.Point(24, 16)
        Me.onetest.Name = "onetest"
        Me.onetest.Size = New System.Drawing.Size(48, 24)
        Me.onetest.TabIndex = 1
        Me.onetest.TabStop = True
        Me.onetest.Text = "One"
        '
        'twotests
        '
        Me.twotests.Location = New System.Drawing.Point(24, 40)
        Me.twotests.Name = "twotests"
        Me.twotests.Size = New System.Drawing.Size(48, 24)
        Me.twotests.TabIndex = 2
        Me.twotests.TabStop = True
        Me.twotests.Text = "Two"
        '
        'threetests
        '
        Me.threetests.Location = New System.Drawing.Point(24, 64)
        Me.threetests.Name = "threetests"
        Me.threetests.Size = New System.Drawing.Size(56, 24)
        Me.threetests.TabIndex = 3
        Me.threetests.TabStop = True
        Me.threetests.Text = "Three"
        '
        'enterdata
        '
        Me.enterdata.BackColor = System.Drawing.SystemColors.Desktop
        Me.enterdata.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.enterdata.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.enterdata.Location = New System.Drawing.Point(136, 224)
        Me.enterdata.Name = "enterdata"
        Me.enterdata.Size = New System.Drawing.Size(120, 40)
        Me.enterdata.TabIndex = 4
        Me.enterdata.Text = "Enter prior information >>"
        Me.enterdata.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.onetest)
        Me.GroupBox1.Controls.Add(Me.twotests)
        Me.GroupBox1.Controls.Add(Me.threetests)
        Me.GroupBox1.Location = New System.Drawing.Point(32, 88)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(224, 104)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Number of diagnostic tests used"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuRepeat, Me.MenuItem3})
        '
        'MenuRepeat
        '
        Me.MenuRepeat.Index = 0
        Me.MenuRepeat.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2})
        Me.MenuRepeat.Text = "Repeat former analysis"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.Text = "From file..."
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 1
        Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem4, Me.ViewTmpDir})
        Me.MenuItem3.Text = "Help"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 0
        Me.MenuItem4.Text = "View Instructions (.pdf)"
        '
        'ViewTmpDir
        '
        Me.ViewTmpDir.Index = 1
        Me.ViewTmpDir.Text = "Where are temporary files saved?"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Cornsilk
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.enterdata)
        Me.Panel1.Location = New System.Drawing.Point(40, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(288, 304)
        Me.Panel1.TabIndex = 6
        '
        'mtests
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(368, 393)
        Me.Controls.Add(Me.Panel1)
        Me.Location = New System.Drawing.Point(50, 50)
        Me.Menu = Me.MainMenu1
        Me.Name = "mtests"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Number of diagnostic tests used"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents onetest As System.Windows.Forms.RadioButton
    Friend WithEvents twotests As System.Windows.Forms.RadioButton
    Friend WithEvents threetests As System.Windows.Forms.RadioButton
    Friend WithEvents enterdata As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents MenuRepeat As System.Windows.Forms.MenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ViewTmpDir As System.Windows.Forms.MenuItem
End Class
