Partial Public Class data3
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
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents EnterPriors As System.Windows.Forms.Button
    Friend WithEvents TestsLabels As System.Windows.Forms.GroupBox
    Friend WithEvents labels As System.Windows.Forms.Label
    Friend WithEvents tpnp As System.Windows.Forms.TextBox
    Friend WithEvents tpnn As System.Windows.Forms.TextBox
    Friend WithEvents tppn As System.Windows.Forms.TextBox
    Friend WithEvents tppp As System.Windows.Forms.TextBox
    Friend WithEvents tnnp As System.Windows.Forms.TextBox
    Friend WithEvents tnnn As System.Windows.Forms.TextBox
    Friend WithEvents tnpn As System.Windows.Forms.TextBox
    Friend WithEvents tnpp As System.Windows.Forms.TextBox
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents img11 As System.Windows.Forms.PictureBox
    Friend WithEvents img23 As System.Windows.Forms.PictureBox
    Friend WithEvents img12 As System.Windows.Forms.PictureBox
    Friend WithEvents img13 As System.Windows.Forms.PictureBox
    Friend WithEvents img22 As System.Windows.Forms.PictureBox
    Friend WithEvents img21 As System.Windows.Forms.PictureBox
    Friend WithEvents img42 As System.Windows.Forms.PictureBox
    Friend WithEvents img41 As System.Windows.Forms.PictureBox
    Friend WithEvents img33 As System.Windows.Forms.PictureBox
    Friend WithEvents img32 As System.Windows.Forms.PictureBox
    Friend WithEvents img43 As System.Windows.Forms.PictureBox
    Friend WithEvents img31 As System.Windows.Forms.PictureBox
    Friend WithEvents img62 As System.Windows.Forms.PictureBox
    Friend WithEvents img61 As System.Windows.Forms.PictureBox
    Friend WithEvents img53 As System.Windows.Forms.PictureBox
    Friend WithEvents img52 As System.Windows.Forms.PictureBox
    Friend WithEvents img63 As System.Windows.Forms.PictureBox
    Friend WithEvents img51 As System.Windows.Forms.PictureBox
    Friend WithEvents img82 As System.Windows.Forms.PictureBox
    Friend WithEvents img81 As System.Windows.Forms.PictureBox
    Friend WithEvents img73 As System.Windows.Forms.PictureBox
    Friend WithEvents img72 As System.Windows.Forms.PictureBox
    Friend WithEvents img83 As System.Windows.Forms.PictureBox
    Friend WithEvents img71 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(data3))
        Me.Label7 = New System.Windows.Forms.Label
        Me.tpnp = New System.Windows.Forms.TextBox
        Me.tpnn = New System.Windows.Forms.TextBox
        Me.tppn = New System.Windows.Forms.TextBox
        Me.tppp = New System.Windows.Forms.TextBox
        Me.tnnp = New System.Windows.Forms.TextBox
        Me.tnnn = New System.Windows.Forms.TextBox
        Me.tnpn = New System.Windows.Forms.TextBox
        Me.tnpp = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.EnterPriors = New System.Windows.Forms.Button
        Me.TestsLabels = New System.Windows.Forms.GroupBox
        Me.labels = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.img11 = New System.Windows.Forms.PictureBox
        Me.img23 = New System.Windows.Forms.PictureBox
        Me.img12 = New System.Windows.Forms.PictureBox
        Me.img13 = New System.Windows.Forms.PictureBox
        Me.img22 = New System.Windows.Forms.PictureBox
        Me.img21 = New System.Windows.Forms.PictureBox
        Me.img42 = New System.Windows.Forms.PictureBox
        Me.img41 = New System.Windows.Forms.PictureBox
        Me.img33 = New System.Windows.Forms.PictureBox
        Me.img32 = New System.Windows.Forms.PictureBox
        Me.img43 = New System.Windows.Forms.PictureBox
        Me.img31 = New System.Windows.Forms.PictureBox
        Me.img62 = New System.Windows.Forms.PictureBox
        Me.img61 = New System.Windows.Forms.PictureBox
        Me.img53 = New System.Windows.Forms.PictureBox
        Me.img52 = New System.Windows.Forms.PictureBox
        Me.img63 = New System.Windows.Forms.PictureBox
        Me.img51 = New System.Windows.Forms.PictureBox
        Me.img82 = New System.Windows.Forms.PictureBox
        Me.img81 = New System.Windows.Forms.PictureBox
        Me.img73 = New System.Windows.Forms.PictureBox
        Me.img72 = New System.Windows.Forms.PictureBox
        Me.img83 = New System.Windows.Forms.PictureBox
        Me.img71 = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TestsLabels.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Georgia", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(32, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(448, 32)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Enter the number of patients with each combination of tests' results"
        '
        'tpnp
        '
        Me.tpnp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tpnp.Location = New System.Drawing.Point(160, 216)
        Me.tpnp.Name = "tpnp"
        Me.tpnp.Size = New System.Drawing.Size(72, 20)
        Me.tpnp.TabIndex = 3
        Me.tpnp.Text = ""
        Me.tpnp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tpnn
        '
        Me.tpnn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tpnn.Location = New System.Drawing.Point(160, 248)
        Me.tpnn.Name = "tpnn"
        Me.tpnn.Size = New System.Drawing.Size(72, 20)
        Me.tpnn.TabIndex = 4
        Me.tpnn.Text = ""
        Me.tpnn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tppn
        '
        Me.tppn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tppn.Location = New System.Drawing.Point(160, 184)
        Me.tppn.Name = "tppn"
        Me.tppn.Size = New System.Drawing.Size(72, 20)
        Me.tppn.TabIndex = 2
        Me.tppn.Text = ""
        Me.tppn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tppp
        '
        Me.tppp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tppp.Location = New System.Drawing.Point(160, 152)
        Me.tppp.Name = "tppp"
        Me.tppp.Size = New System.Drawing.Size(72, 20)
        Me.tppp.TabIndex = 1
        Me.tppp.Text = ""
        Me.tppp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tnnp
        '
        Me.tnnp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tnnp.Location = New System.Drawing.Point(160, 344)
        Me.tnnp.Name = "tnnp"
        Me.tnnp.Size = New System.Drawing.Size(72, 20)
        Me.tnnp.TabIndex = 7
        Me.tnnp.Text = ""
        Me.tnnp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tnnn
        '
        Me.tnnn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tnnn.Location = New System.Drawing.Point(160, 376)
        Me.tnnn.Name = "tnnn"
        Me.tnnn.Size = New System.Drawing.Size(72, 20)
        Me.tnnn.TabIndex = 8
        Me.tnnn.Text = ""
        Me.tnnn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tnpn
        '
        Me.tnpn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tnpn.Location = New System.Drawing.Point(160, 312)
        Me.tnpn.Name = "tnpn"
        Me.tnpn.Size = New System.Drawing.Size(72, 20)
        Me.tnpn.TabIndex = 6
        Me.tnpn.Text = ""
        Me.tnpn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tnpp
        '
        Me.tnpp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tnpp.Location = New System.Drawing.Point(160, 280)
        Me.tnpp.Name = "tnpp"
        Me.tnpp.Size = New System.Drawing.Size(72, 20)
        Me.tnpp.TabIndex = 5
        Me.tnpp.Text = ""
        Me.tnpp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.OliveDrab
        Me.Label14.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label14.Location = New System.Drawing.Point(48, 88)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 24)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = "Tests Results"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EnterPriors
        '
        Me.EnterPriors.BackColor = System.Drawing.SystemColors.Desktop
        Me.EnterPriors.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnterPriors.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.EnterPriors.Location = New System.Drawing.Point(304, 536)
        Me.EnterPriors.Name = "EnterPriors"
        Me.EnterPriors.Size = New System.Drawing.Size(208, 40)
        Me.EnterPriors.TabIndex = 9
        Me.EnterPriors.Text = "Gibbs sampler specifications >>"
        '
        'TestsLabels
        '
        Me.TestsLabels.Controls.Add(Me.labels)
        Me.TestsLabels.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestsLabels.Location = New System.Drawing.Point(48, 424)
        Me.TestsLabels.Name = "TestsLabels"
        Me.TestsLabels.Size = New System.Drawing.Size(464, 88)
        Me.TestsLabels.TabIndex = 37
        Me.TestsLabels.TabStop = False
        Me.TestsLabels.Text = "Tests labels"
        Me.TestsLabels.Visible = False
        '
        'labels
        '
        Me.labels.Location = New System.Drawing.Point(8, 16)
        Me.labels.Name = "labels"
        Me.labels.Size = New System.Drawing.Size(448, 64)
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
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(48, 120)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(32, 24)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "Test 1"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(80, 120)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(32, 24)
        Me.Label18.TabIndex = 39
        Me.Label18.Text = "Test 2"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(112, 120)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(32, 24)
        Me.Label19.TabIndex = 40
        Me.Label19.Text = "Test 3"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.OliveDrab
        Me.Label20.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label20.Location = New System.Drawing.Point(160, 88)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(72, 24)
        Me.Label20.TabIndex = 41
        Me.Label20.Text = "Cell counts"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.OliveDrab
        Me.Label24.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label24.Location = New System.Drawing.Point(48, 104)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(184, 8)
        Me.Label24.TabIndex = 45
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'img11
        '
        Me.img11.Location = New System.Drawing.Point(56, 152)
        Me.img11.Name = "img11"
        Me.img11.Size = New System.Drawing.Size(20, 24)
        Me.img11.TabIndex = 67
        Me.img11.TabStop = False
        '
        'img23
        '
        Me.img23.Location = New System.Drawing.Point(120, 184)
        Me.img23.Name = "img23"
        Me.img23.Size = New System.Drawing.Size(20, 24)
        Me.img23.TabIndex = 68
        Me.img23.TabStop = False
        '
        'img12
        '
        Me.img12.Location = New System.Drawing.Point(88, 152)
        Me.img12.Name = "img12"
        Me.img12.Size = New System.Drawing.Size(20, 24)
        Me.img12.TabIndex = 69
        Me.img12.TabStop = False
        '
        'img13
        '
        Me.img13.Location = New System.Drawing.Point(120, 152)
        Me.img13.Name = "img13"
        Me.img13.Size = New System.Drawing.Size(20, 24)
        Me.img13.TabIndex = 70
        Me.img13.TabStop = False
        '
        'img22
        '
        Me.img22.Location = New System.Drawing.Point(88, 184)
        Me.img22.Name = "img22"
        Me.img22.Size = New System.Drawing.Size(20, 24)
        Me.img22.TabIndex = 72
        Me.img22.TabStop = False
        '
        'img21
        '
        Me.img21.Location = New System.Drawing.Point(56, 184)
        Me.img21.Name = "img21"
        Me.img21.Size = New System.Drawing.Size(20, 24)
        Me.img21.TabIndex = 71
        Me.img21.TabStop = False
        '
        'img42
        '
        Me.img42.Location = New System.Drawing.Point(88, 248)
        Me.img42.Name = "img42"
        Me.img42.Size = New System.Drawing.Size(20, 24)
        Me.img42.TabIndex = 78
        Me.img42.TabStop = False
        '
        'img41
        '
        Me.img41.Location = New System.Drawing.Point(56, 248)
        Me.img41.Name = "img41"
        Me.img41.Size = New System.Drawing.Size(20, 24)
        Me.img41.TabIndex = 77
        Me.img41.TabStop = False
        '
        'img33
        '
        Me.img33.Location = New System.Drawing.Point(120, 216)
        Me.img33.Name = "img33"
        Me.img33.Size = New System.Drawing.Size(20, 24)
        Me.img33.TabIndex = 76
        Me.img33.TabStop = False
        '
        'img32
        '
        Me.img32.Location = New System.Drawing.Point(88, 216)
        Me.img32.Name = "img32"
        Me.img32.Size = New System.Drawing.Size(20, 24)
        Me.img32.TabIndex = 75
        Me.img32.TabStop = False
        '
        'img43
        '
        Me.img43.Location = New System.Drawing.Point(120, 248)
        Me.img43.Name = "img43"
        Me.img43.Size = New System.Drawing.Size(20, 24)
        Me.img43.TabIndex = 74
        Me.img43.TabStop = False
        '
        'img31
        '
        Me.img31.Location = New System.Drawing.Point(56, 216)
        Me.img31.Name = "img31"
        Me.img31.Size = New System.Drawing.Size(20, 24)
        Me.img31.TabIndex = 73
        Me.img31.TabStop = False
        '
        'img62
        '
        Me.img62.Location = New System.Drawing.Point(88, 312)
        Me.img62.Name = "img62"
        Me.img62.Size = New System.Drawing.Size(20, 24)
        Me.img62.TabIndex = 84
        Me.img62.TabStop = False
        '
        'img61
        '
        Me.img61.Location = New System.Drawing.Point(56, 312)
        Me.img61.Name = "img61"
        Me.img61.Size = New System.Drawing.Size(20, 24)
        Me.img61.TabIndex = 83
        Me.img61.TabStop = False
        '
        'img53
        '
        Me.img53.Location = New System.Drawing.Point(120, 280)
        Me.img53.Name = "img53"
        Me.img53.Size = New System.Drawing.Size(20, 24)
        Me.img53.TabIndex = 82
        Me.img53.TabStop = False
        '
        'img52
        '
        Me.img52.Location = New System.Drawing.Point(88, 280)
        Me.img52.Name = "img52"
        Me.img52.Size = New System.Drawing.Size(20, 24)
        Me.img52.TabIndex = 81
        Me.img52.TabStop = False
        '
        'img63
        '
        Me.img63.Location = New System.Drawing.Point(120, 312)
        Me.img63.Name = "img63"
        Me.img63.Size = New System.Drawing.Size(20, 24)
        Me.img63.TabIndex = 80
        Me.img63.TabStop = False
        '
        'img51
        '
        Me.img51.Location = New System.Drawing.Point(56, 280)
        Me.img51.Name = "img51"
        Me.img51.Size = New System.Drawing.Size(20, 24)
        Me.img51.TabIndex = 79
        Me.img51.TabStop = False
        '
        'img82
        '
        Me.img82.Location = New System.Drawing.Point(88, 376)
        Me.img82.Name = "img82"
        Me.img82.Size = New System.Drawing.Size(20, 24)
        Me.img82.TabIndex = 90
        Me.img82.TabStop = False
        '
        'img81
        '
        Me.img81.Location = New System.Drawing.Point(56, 376)
        Me.img81.Name = "img81"
        Me.img81.Size = New System.Drawing.Size(20, 24)
        Me.img81.TabIndex = 89
        Me.img81.TabStop = False
        '
        'img73
        '
        Me.img73.Location = New System.Drawing.Point(120, 344)
        Me.img73.Name = "img73"
        Me.img73.Size = New System.Drawing.Size(20, 24)
        Me.img73.TabIndex = 88
        Me.img73.TabStop = False
        '
        'img72
        '
        Me.img72.Location = New System.Drawing.Point(88, 344)
        Me.img72.Name = "img72"
        Me.img72.Size = New System.Drawing.Size(20, 24)
        Me.img72.TabIndex = 87
        Me.img72.TabStop = False
        '
        'img83
        '
        Me.img83.Location = New System.Drawing.Point(120, 376)
        Me.img83.Name = "img83"
        Me.img83.Size = New System.Drawing.Size(20, 24)
        Me.img83.TabIndex = 86
        Me.img83.TabStop = False
        '
        'img71
        '
        Me.img71.Location = New System.Drawing.Point(56, 344)
        Me.img71.Name = "img71"
        Me.img71.Size = New System.Drawing.Size(20, 24)
        Me.img71.TabIndex = 85
        Me.img71.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Cornsilk
        Me.Panel1.Controls.Add(Me.tnpn)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.tpnp)
        Me.Panel1.Controls.Add(Me.tpnn)
        Me.Panel1.Controls.Add(Me.tppn)
        Me.Panel1.Controls.Add(Me.tppp)
        Me.Panel1.Controls.Add(Me.tnnp)
        Me.Panel1.Controls.Add(Me.img82)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.img83)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.img11)
        Me.Panel1.Controls.Add(Me.img23)
        Me.Panel1.Controls.Add(Me.img12)
        Me.Panel1.Controls.Add(Me.img13)
        Me.Panel1.Controls.Add(Me.img22)
        Me.Panel1.Controls.Add(Me.img21)
        Me.Panel1.Controls.Add(Me.img42)
        Me.Panel1.Controls.Add(Me.img41)
        Me.Panel1.Controls.Add(Me.img33)
        Me.Panel1.Controls.Add(Me.img32)
        Me.Panel1.Controls.Add(Me.img43)
        Me.Panel1.Controls.Add(Me.img31)
        Me.Panel1.Controls.Add(Me.img62)
        Me.Panel1.Controls.Add(Me.img61)
        Me.Panel1.Controls.Add(Me.img53)
        Me.Panel1.Controls.Add(Me.img52)
        Me.Panel1.Controls.Add(Me.img63)
        Me.Panel1.Controls.Add(Me.img51)
        Me.Panel1.Controls.Add(Me.tnpp)
        Me.Panel1.Controls.Add(Me.img81)
        Me.Panel1.Controls.Add(Me.img73)
        Me.Panel1.Controls.Add(Me.img72)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.img71)
        Me.Panel1.Controls.Add(Me.EnterPriors)
        Me.Panel1.Controls.Add(Me.TestsLabels)
        Me.Panel1.Controls.Add(Me.tnnn)
        Me.Panel1.Location = New System.Drawing.Point(64, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(568, 640)
        Me.Panel1.TabIndex = 91
        '
        'data3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(704, 761)
        Me.Controls.Add(Me.Panel1)
        Me.Location = New System.Drawing.Point(50, 50)
        Me.Menu = Me.MainMenu1
        Me.Name = "data3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Observed data"
        Me.TestsLabels.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
