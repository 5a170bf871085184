Partial Class Prevalence
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents alpha As System.Windows.Forms.TextBox
    Friend WithEvents beta As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents proceed As System.Windows.Forms.Button
    Friend WithEvents momentstoparms As System.Windows.Forms.Button
    Friend WithEvents PreviousDiseases As System.Windows.Forms.ListBox
    Friend WithEvents lblPreviousDiseases As System.Windows.Forms.Label
    Friend WithEvents DiseaseLabel As System.Windows.Forms.TextBox
    Friend WithEvents lbldiseaselabel As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuValues As System.Windows.Forms.MenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Prevalence))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DiseaseLabel = New System.Windows.Forms.TextBox
        Me.lbldiseaselabel = New System.Windows.Forms.Label
        Me.momentstoparms = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.beta = New System.Windows.Forms.TextBox
        Me.alpha = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.proceed = New System.Windows.Forms.Button
        Me.PreviousDiseases = New System.Windows.Forms.ListBox
        Me.lblPreviousDiseases = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuValues = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DiseaseLabel)
        Me.GroupBox1.Controls.Add(Me.lbldiseaselabel)
        Me.GroupBox1.Controls.Add(Me.momentstoparms)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.beta)
        Me.GroupBox1.Controls.Add(Me.alpha)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(360, 104)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Prevalence"
        '
        'DiseaseLabel
        '
        Me.DiseaseLabel.Location = New System.Drawing.Point(136, 72)
        Me.DiseaseLabel.Name = "DiseaseLabel"
        Me.DiseaseLabel.Size = New System.Drawing.Size(168, 20)
        Me.DiseaseLabel.TabIndex = 3
        Me.DiseaseLabel.Text = ""
        '
        'lbldiseaselabel
        '
        Me.lbldiseaselabel.Location = New System.Drawing.Point(8, 72)
        Me.lbldiseaselabel.Name = "lbldiseaselabel"
        Me.lbldiseaselabel.Size = New System.Drawing.Size(136, 24)
        Me.lbldiseaselabel.TabIndex = 6
        Me.lbldiseaselabel.Text = "Disease name (optional)"
        '
        'momentstoparms
        '
        Me.momentstoparms.BackColor = System.Drawing.Color.SandyBrown
        Me.momentstoparms.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.momentstoparms.Location = New System.Drawing.Point(312, 24)
        Me.momentstoparms.Name = "momentstoparms"
        Me.momentstoparms.Size = New System.Drawing.Size(40, 56)
        Me.momentstoparms.TabIndex = 5
        Me.momentstoparms.TabStop = False
        Me.momentstoparms.Text = "(m,s) <-> (a,b)"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label3.Location = New System.Drawing.Point(280, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "b"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'beta
        '
        Me.beta.Location = New System.Drawing.Point(240, 40)
        Me.beta.Name = "beta"
        Me.beta.Size = New System.Drawing.Size(64, 20)
        Me.beta.TabIndex = 2
        Me.beta.Text = ""
        '
        'alpha
        '
        Me.alpha.Location = New System.Drawing.Point(160, 40)
        Me.alpha.Name = "alpha"
        Me.alpha.Size = New System.Drawing.Size(64, 20)
        Me.alpha.TabIndex = 1
        Me.alpha.Text = ""
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label2.Location = New System.Drawing.Point(184, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "a"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Prior beta parameters"
        '
        'proceed
        '
        Me.proceed.BackColor = System.Drawing.SystemColors.Desktop
        Me.proceed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.proceed.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.proceed.Location = New System.Drawing.Point(296, 152)
        Me.proceed.Name = "proceed"
        Me.proceed.Size = New System.Drawing.Size(88, 32)
        Me.proceed.TabIndex = 4
        Me.proceed.Text = "Next >>"
        '
        'PreviousDiseases
        '
        Me.PreviousDiseases.Location = New System.Drawing.Point(32, 160)
        Me.PreviousDiseases.Name = "PreviousDiseases"
        Me.PreviousDiseases.Size = New System.Drawing.Size(256, 69)
        Me.PreviousDiseases.TabIndex = 2
        Me.PreviousDiseases.TabStop = False
        Me.PreviousDiseases.Visible = False
        '
        'lblPreviousDiseases
        '
        Me.lblPreviousDiseases.Location = New System.Drawing.Point(24, 136)
        Me.lblPreviousDiseases.Name = "lblPreviousDiseases"
        Me.lblPreviousDiseases.Size = New System.Drawing.Size(256, 16)
        Me.lblPreviousDiseases.TabIndex = 3
        Me.lblPreviousDiseases.Text = "Previous diseases studied:"
        Me.lblPreviousDiseases.Visible = False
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
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.lblPreviousDiseases)
        Me.Panel1.Controls.Add(Me.PreviousDiseases)
        Me.Panel1.Controls.Add(Me.proceed)
        Me.Panel1.Location = New System.Drawing.Point(40, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(408, 280)
        Me.Panel1.TabIndex = 5
        '
        'Prevalence
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(488, 385)
        Me.Controls.Add(Me.Panel1)
        Me.Location = New System.Drawing.Point(50, 50)
        Me.Menu = Me.MainMenu1
        Me.Name = "Prevalence"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prior information on prevalence"
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
