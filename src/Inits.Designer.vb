<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Inits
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Go2Gibbs As System.Windows.Forms.Button
    Friend WithEvents toplabel As System.Windows.Forms.Label
    Friend WithEvents s1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents prev As System.Windows.Forms.TextBox
    Friend WithEvents test3label As System.Windows.Forms.Label
    Friend WithEvents test2label As System.Windows.Forms.Label
    Friend WithEvents test1label As System.Windows.Forms.Label
    Friend WithEvents test3 As System.Windows.Forms.Label
    Friend WithEvents test2 As System.Windows.Forms.Label
    Friend WithEvents test1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents c1 As System.Windows.Forms.TextBox
    Friend WithEvents s2 As System.Windows.Forms.TextBox
    Friend WithEvents s3 As System.Windows.Forms.TextBox
    Friend WithEvents c2 As System.Windows.Forms.TextBox
    Friend WithEvents c3 As System.Windows.Forms.TextBox
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Inits))
        Me.toplabel = New System.Windows.Forms.Label()
        Me.Go2Gibbs = New System.Windows.Forms.Button()
        Me.s1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.prev = New System.Windows.Forms.TextBox()
        Me.test3label = New System.Windows.Forms.Label()
        Me.test2label = New System.Windows.Forms.Label()
        Me.test1label = New System.Windows.Forms.Label()
        Me.test3 = New System.Windows.Forms.Label()
        Me.test2 = New System.Windows.Forms.Label()
        Me.test1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.c1 = New System.Windows.Forms.TextBox()
        Me.s2 = New System.Windows.Forms.TextBox()
        Me.s3 = New System.Windows.Forms.TextBox()
        Me.c2 = New System.Windows.Forms.TextBox()
        Me.c3 = New System.Windows.Forms.TextBox()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'toplabel
        '
        Me.toplabel.Location = New System.Drawing.Point(32, 40)
        Me.toplabel.Name = "toplabel"
        Me.toplabel.Size = New System.Drawing.Size(240, 16)
        Me.toplabel.TabIndex = 0
        Me.toplabel.Text = "Enter initial values"
        '
        'Go2Gibbs
        '
        Me.Go2Gibbs.BackColor = System.Drawing.SystemColors.Desktop
        Me.Go2Gibbs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Go2Gibbs.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Go2Gibbs.Location = New System.Drawing.Point(40, 320)
        Me.Go2Gibbs.Name = "Go2Gibbs"
        Me.Go2Gibbs.Size = New System.Drawing.Size(264, 40)
        Me.Go2Gibbs.TabIndex = 8
        Me.Go2Gibbs.Text = "Next >>"
        '
        's1
        '
        Me.s1.BackColor = System.Drawing.SystemColors.Window
        Me.s1.Location = New System.Drawing.Point(128, 152)
        Me.s1.Name = "s1"
        Me.s1.Size = New System.Drawing.Size(72, 20)
        Me.s1.TabIndex = 2
        Me.s1.Text = ""
        Me.s1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(224, 136)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 16)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "specificity"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(128, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 16)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "sensitivity"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'prev
        '
        Me.prev.BackColor = System.Drawing.SystemColors.Window
        Me.prev.Location = New System.Drawing.Point(128, 96)
        Me.prev.Name = "prev"
        Me.prev.Size = New System.Drawing.Size(72, 20)
        Me.prev.TabIndex = 1
        Me.prev.Text = ""
        Me.prev.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'test3label
        '
        Me.test3label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.test3label.Location = New System.Drawing.Point(32, 272)
        Me.test3label.Name = "test3label"
        Me.test3label.Size = New System.Drawing.Size(240, 16)
        Me.test3label.TabIndex = 22
        '
        'test2label
        '
        Me.test2label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.test2label.Location = New System.Drawing.Point(32, 224)
        Me.test2label.Name = "test2label"
        Me.test2label.Size = New System.Drawing.Size(240, 16)
        Me.test2label.TabIndex = 19
        '
        'test1label
        '
        Me.test1label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.test1label.Location = New System.Drawing.Point(32, 176)
        Me.test1label.Name = "test1label"
        Me.test1label.Size = New System.Drawing.Size(240, 16)
        Me.test1label.TabIndex = 17
        '
        'test3
        '
        Me.test3.Location = New System.Drawing.Point(32, 248)
        Me.test3.Name = "test3"
        Me.test3.Size = New System.Drawing.Size(40, 16)
        Me.test3.TabIndex = 15
        Me.test3.Text = "Test 3"
        Me.test3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'test2
        '
        Me.test2.Location = New System.Drawing.Point(32, 200)
        Me.test2.Name = "test2"
        Me.test2.Size = New System.Drawing.Size(40, 16)
        Me.test2.TabIndex = 14
        Me.test2.Text = "Test 2"
        Me.test2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'test1
        '
        Me.test1.Location = New System.Drawing.Point(32, 152)
        Me.test1.Name = "test1"
        Me.test1.Size = New System.Drawing.Size(40, 16)
        Me.test1.TabIndex = 11
        Me.test1.Text = "Test 1"
        Me.test1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(32, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 16)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Prevalence"
        '
        'c1
        '
        Me.c1.Location = New System.Drawing.Point(224, 152)
        Me.c1.Name = "c1"
        Me.c1.Size = New System.Drawing.Size(72, 20)
        Me.c1.TabIndex = 3
        Me.c1.Text = ""
        Me.c1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's2
        '
        Me.s2.BackColor = System.Drawing.SystemColors.Window
        Me.s2.Location = New System.Drawing.Point(128, 200)
        Me.s2.Name = "s2"
        Me.s2.Size = New System.Drawing.Size(72, 20)
        Me.s2.TabIndex = 4
        Me.s2.Text = ""
        Me.s2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's3
        '
        Me.s3.BackColor = System.Drawing.SystemColors.Window
        Me.s3.Location = New System.Drawing.Point(128, 248)
        Me.s3.Name = "s3"
        Me.s3.Size = New System.Drawing.Size(72, 20)
        Me.s3.TabIndex = 6
        Me.s3.Text = ""
        Me.s3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c2
        '
        Me.c2.Location = New System.Drawing.Point(224, 200)
        Me.c2.Name = "c2"
        Me.c2.Size = New System.Drawing.Size(72, 20)
        Me.c2.TabIndex = 5
        Me.c2.Text = ""
        Me.c2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c3
        '
        Me.c3.Location = New System.Drawing.Point(224, 248)
        Me.c3.Name = "c3"
        Me.c3.Size = New System.Drawing.Size(72, 20)
        Me.c3.TabIndex = 7
        Me.c3.Text = ""
        Me.c3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.Panel1.Controls.Add(Me.test3label)
        Me.Panel1.Controls.Add(Me.c3)
        Me.Panel1.Controls.Add(Me.prev)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.c2)
        Me.Panel1.Controls.Add(Me.s1)
        Me.Panel1.Controls.Add(Me.Go2Gibbs)
        Me.Panel1.Controls.Add(Me.s3)
        Me.Panel1.Controls.Add(Me.s2)
        Me.Panel1.Controls.Add(Me.toplabel)
        Me.Panel1.Controls.Add(Me.c1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.test1)
        Me.Panel1.Controls.Add(Me.test2)
        Me.Panel1.Controls.Add(Me.test3)
        Me.Panel1.Controls.Add(Me.test2label)
        Me.Panel1.Controls.Add(Me.test1label)
        Me.Panel1.Location = New System.Drawing.Point(56, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(328, 400)
        Me.Panel1.TabIndex = 26
        '
        'Inits
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(448, 521)
        Me.Controls.Add(Me.Panel1)
        Me.Menu = Me.MainMenu1
        Me.Name = "Inits"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gibbs sampler initial state"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
