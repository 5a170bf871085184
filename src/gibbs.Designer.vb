Partial Class gibbs
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Inits As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents lblThinning As System.Windows.Forms.Label
    Friend WithEvents nchains1 As System.Windows.Forms.RadioButton
    Friend WithEvents nchains2 As System.Windows.Forms.RadioButton
    Friend WithEvents nchains3 As System.Windows.Forms.RadioButton
    Friend WithEvents nchains4 As System.Windows.Forms.RadioButton
    Friend WithEvents nchains5 As System.Windows.Forms.RadioButton
    Friend WithEvents thinninglist As System.Windows.Forms.ComboBox
    Friend WithEvents monitored As System.Windows.Forms.TextBox
    Friend WithEvents dropped As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(gibbs))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Inits = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dropped = New System.Windows.Forms.TextBox()
        Me.monitored = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.lblThinning = New System.Windows.Forms.Label()
        Me.thinninglist = New System.Windows.Forms.ComboBox()
        Me.nchains1 = New System.Windows.Forms.RadioButton()
        Me.nchains2 = New System.Windows.Forms.RadioButton()
        Me.nchains3 = New System.Windows.Forms.RadioButton()
        Me.nchains4 = New System.Windows.Forms.RadioButton()
        Me.nchains5 = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(32, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(208, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Specify number of burn-in iterations, monitored iterations and Markov chains"
        '
        'Inits
        '
        Me.Inits.BackColor = System.Drawing.SystemColors.Desktop
        Me.Inits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inits.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Inits.Location = New System.Drawing.Point(32, 304)
        Me.Inits.Name = "Inits"
        Me.Inits.Size = New System.Drawing.Size(296, 48)
        Me.Inits.TabIndex = 5
        Me.Inits.Text = "Enter initial values >>"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(32, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Burn-in iterations"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(32, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 23)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Monitored iterations"
        '
        'dropped
        '
        Me.dropped.Location = New System.Drawing.Point(144, 88)
        Me.dropped.Name = "dropped"
        Me.dropped.Size = New System.Drawing.Size(48, 20)
        Me.dropped.TabIndex = 1
        Me.dropped.Text = "500"
        Me.dropped.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'monitored
        '
        Me.monitored.Location = New System.Drawing.Point(144, 120)
        Me.monitored.Name = "monitored"
        Me.monitored.Size = New System.Drawing.Size(48, 20)
        Me.monitored.TabIndex = 2
        Me.monitored.Text = "20000"
        Me.monitored.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(32, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(168, 16)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Number of Markov chains to run"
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
        'lblThinning
        '
        Me.lblThinning.Location = New System.Drawing.Point(248, 224)
        Me.lblThinning.Name = "lblThinning"
        Me.lblThinning.Size = New System.Drawing.Size(56, 16)
        Me.lblThinning.TabIndex = 6
        Me.lblThinning.Text = "Thinning"
        Me.lblThinning.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'thinninglist
        '
        Me.thinninglist.DisplayMember = "10,25,50,100,250"
        Me.thinninglist.Location = New System.Drawing.Point(248, 240)
        Me.thinninglist.Name = "thinninglist"
        Me.thinninglist.Size = New System.Drawing.Size(80, 21)
        Me.thinninglist.TabIndex = 4
        Me.thinninglist.Text = "25"
        '
        'nchains1
        '
        Me.nchains1.Checked = True
        Me.nchains1.Location = New System.Drawing.Point(48, 184)
        Me.nchains1.Name = "nchains1"
        Me.nchains1.Size = New System.Drawing.Size(32, 16)
        Me.nchains1.TabIndex = 3
        Me.nchains1.TabStop = True
        Me.nchains1.Text = "1"
        '
        'nchains2
        '
        Me.nchains2.Location = New System.Drawing.Point(48, 200)
        Me.nchains2.Name = "nchains2"
        Me.nchains2.Size = New System.Drawing.Size(32, 16)
        Me.nchains2.TabIndex = 3
        Me.nchains2.Text = "2"
        '
        'nchains3
        '
        Me.nchains3.Location = New System.Drawing.Point(48, 216)
        Me.nchains3.Name = "nchains3"
        Me.nchains3.Size = New System.Drawing.Size(40, 16)
        Me.nchains3.TabIndex = 3
        Me.nchains3.Text = "3"
        '
        'nchains4
        '
        Me.nchains4.Location = New System.Drawing.Point(48, 232)
        Me.nchains4.Name = "nchains4"
        Me.nchains4.Size = New System.Drawing.Size(32, 16)
        Me.nchains4.TabIndex = 3
        Me.nchains4.Text = "4"
        '
        'nchains5
        '
        Me.nchains5.Location = New System.Drawing.Point(48, 248)
        Me.nchains5.Name = "nchains5"
        Me.nchains5.Size = New System.Drawing.Size(32, 16)
        Me.nchains5.TabIndex = 3
        Me.nchains5.Text = "5"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Cornsilk
        Me.Panel1.Controls.Add(Me.nchains1)
        Me.Panel1.Controls.Add(Me.nchains2)
        Me.Panel1.Controls.Add(Me.nchains3)
        Me.Panel1.Controls.Add(Me.nchains4)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lblThinning)
        Me.Panel1.Controls.Add(Me.thinninglist)
        Me.Panel1.Controls.Add(Me.Inits)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.monitored)
        Me.Panel1.Controls.Add(Me.nchains5)
        Me.Panel1.Controls.Add(Me.dropped)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(64, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(360, 392)
        Me.Panel1.TabIndex = 7
        '
        'gibbs
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(488, 529)
        Me.Controls.Add(Me.Panel1)
        Me.Location = New System.Drawing.Point(50, 50)
        Me.Menu = Me.MainMenu1
        Me.Name = "gibbs"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gibbs sampler specifications"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
