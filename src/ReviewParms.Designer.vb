Partial Class ReviewParms
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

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
    Friend WithEvents ChangeTest1 As System.Windows.Forms.Button
    Friend WithEvents lblSens1 As System.Windows.Forms.Label
    Friend WithEvents lblSpec1 As System.Windows.Forms.Label
    Friend WithEvents lbl0Test2 As System.Windows.Forms.Label
    Friend WithEvents lbl0Test3 As System.Windows.Forms.Label
    Friend WithEvents lblTTest2 As System.Windows.Forms.Label
    Friend WithEvents lblTTest3 As System.Windows.Forms.Label
    Friend WithEvents ChangeTest2 As System.Windows.Forms.Button
    Friend WithEvents ChangeTest3 As System.Windows.Forms.Button
    Friend WithEvents lblSens2 As System.Windows.Forms.Label
    Friend WithEvents lblSens3 As System.Windows.Forms.Label
    Friend WithEvents lblSpec2 As System.Windows.Forms.Label
    Friend WithEvents lblSpec3 As System.Windows.Forms.Label
    Friend WithEvents VSens1 As System.Windows.Forms.Label
    Friend WithEvents VSpec1 As System.Windows.Forms.Label
    Friend WithEvents VSens2 As System.Windows.Forms.Label
    Friend WithEvents VSpec2 As System.Windows.Forms.Label
    Friend WithEvents VSens3 As System.Windows.Forms.Label
    Friend WithEvents VSpec3 As System.Windows.Forms.Label
    Friend WithEvents Ok As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ChangeTech As System.Windows.Forms.Button
    Friend WithEvents lblSens1Beta As System.Windows.Forms.Label
    Friend WithEvents lblSpec1Beta As System.Windows.Forms.Label
    Friend WithEvents lblSens2Beta As System.Windows.Forms.Label
    Friend WithEvents lblSpec2Beta As System.Windows.Forms.Label
    Friend WithEvents lblSens3Beta As System.Windows.Forms.Label
    Friend WithEvents lblSpec3Beta As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblTPrev As System.Windows.Forms.Label
    Friend WithEvents VPrev As System.Windows.Forms.Label
    Friend WithEvents lbl0Test1 As System.Windows.Forms.Label
    Friend WithEvents ChangePrev As System.Windows.Forms.Button
    Friend WithEvents lbl0Prev As System.Windows.Forms.Label
    Friend WithEvents lblTTest1 As System.Windows.Forms.Label
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents SaveAs As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu As System.Windows.Forms.MainMenu
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents data3 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl3a_3 As System.Windows.Forms.Label
    Friend WithEvents lbl2a_3 As System.Windows.Forms.Label
    Friend WithEvents lbl1a_3 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents lbl1b_3 As System.Windows.Forms.Label
    Friend WithEvents lbl2b_3 As System.Windows.Forms.Label
    Friend WithEvents lbl3b_3 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents data1 As System.Windows.Forms.GroupBox
    Friend WithEvents ChangeData1 As System.Windows.Forms.Button
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents mn As System.Windows.Forms.Label
    Friend WithEvents mp As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents lbl1_1 As System.Windows.Forms.Label
    Friend WithEvents mnnn As System.Windows.Forms.Label
    Friend WithEvents mnnp As System.Windows.Forms.Label
    Friend WithEvents mnpn As System.Windows.Forms.Label
    Friend WithEvents mnpp As System.Windows.Forms.Label
    Friend WithEvents mpnn As System.Windows.Forms.Label
    Friend WithEvents mpnp As System.Windows.Forms.Label
    Friend WithEvents mppn As System.Windows.Forms.Label
    Friend WithEvents mppp As System.Windows.Forms.Label
    Friend WithEvents prev0 As System.Windows.Forms.Label
    Friend WithEvents s10 As System.Windows.Forms.Label
    Friend WithEvents c10 As System.Windows.Forms.Label
    Friend WithEvents s20 As System.Windows.Forms.Label
    Friend WithEvents c20 As System.Windows.Forms.Label
    Friend WithEvents s30 As System.Windows.Forms.Label
    Friend WithEvents c30 As System.Windows.Forms.Label
    Friend WithEvents chain1 As System.Windows.Forms.Label
    Friend WithEvents chain2 As System.Windows.Forms.Label
    Friend WithEvents chain3 As System.Windows.Forms.Label
    Friend WithEvents chain4 As System.Windows.Forms.Label
    Friend WithEvents chain5 As System.Windows.Forms.Label
    Friend WithEvents InitialValues As System.Windows.Forms.GroupBox
    Friend WithEvents lbl2_2 As System.Windows.Forms.Label
    Friend WithEvents lbl1_2 As System.Windows.Forms.Label
    Friend WithEvents ChangeData2 As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents mnn As System.Windows.Forms.Label
    Friend WithEvents mnp As System.Windows.Forms.Label
    Friend WithEvents mpn As System.Windows.Forms.Label
    Friend WithEvents mpp As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents data2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents p0ch1 As System.Windows.Forms.Label
    Friend WithEvents p0ch2 As System.Windows.Forms.Label
    Friend WithEvents p0ch4 As System.Windows.Forms.Label
    Friend WithEvents p0ch3 As System.Windows.Forms.Label
    Friend WithEvents p0ch5 As System.Windows.Forms.Label
    Friend WithEvents s10ch1 As System.Windows.Forms.Label
    Friend WithEvents s10ch2 As System.Windows.Forms.Label
    Friend WithEvents s10ch3 As System.Windows.Forms.Label
    Friend WithEvents s10ch4 As System.Windows.Forms.Label
    Friend WithEvents s10ch5 As System.Windows.Forms.Label
    Friend WithEvents c10ch1 As System.Windows.Forms.Label
    Friend WithEvents c10ch2 As System.Windows.Forms.Label
    Friend WithEvents c10ch3 As System.Windows.Forms.Label
    Friend WithEvents c10ch4 As System.Windows.Forms.Label
    Friend WithEvents c10ch5 As System.Windows.Forms.Label
    Friend WithEvents s20ch1 As System.Windows.Forms.Label
    Friend WithEvents s20ch2 As System.Windows.Forms.Label
    Friend WithEvents s20ch3 As System.Windows.Forms.Label
    Friend WithEvents s20ch4 As System.Windows.Forms.Label
    Friend WithEvents s20ch5 As System.Windows.Forms.Label
    Friend WithEvents c20ch1 As System.Windows.Forms.Label
    Friend WithEvents c20ch2 As System.Windows.Forms.Label
    Friend WithEvents c20ch3 As System.Windows.Forms.Label
    Friend WithEvents c20ch4 As System.Windows.Forms.Label
    Friend WithEvents c20ch5 As System.Windows.Forms.Label
    Friend WithEvents s30ch1 As System.Windows.Forms.Label
    Friend WithEvents c30ch1 As System.Windows.Forms.Label
    Friend WithEvents s30ch2 As System.Windows.Forms.Label
    Friend WithEvents c30ch2 As System.Windows.Forms.Label
    Friend WithEvents s30ch3 As System.Windows.Forms.Label
    Friend WithEvents c30ch3 As System.Windows.Forms.Label
    Friend WithEvents s30ch4 As System.Windows.Forms.Label
    Friend WithEvents s30ch5 As System.Windows.Forms.Label
    Friend WithEvents c30ch4 As System.Windows.Forms.Label
    Friend WithEvents c30ch5 As System.Windows.Forms.Label
    Friend WithEvents ChangeCh1 As System.Windows.Forms.Button
    Friend WithEvents ChangeCh2 As System.Windows.Forms.Button
    Friend WithEvents ChangeCh3 As System.Windows.Forms.Button
    Friend WithEvents ChangeCh4 As System.Windows.Forms.Button
    Friend WithEvents ChangeCh5 As System.Windows.Forms.Button
    Friend WithEvents lblGibbs As System.Windows.Forms.Label
    Friend WithEvents ChangeInitsSrc As System.Windows.Forms.Button
    Friend WithEvents TechnicalSettings As System.Windows.Forms.GroupBox
    Friend WithEvents ChangeData3 As System.Windows.Forms.Button
    Friend WithEvents UseWBInstead As System.Windows.Forms.Button
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents lblThinning As System.Windows.Forms.Label
    Friend WithEvents WinBUGSGeneratedInitsGrp As System.Windows.Forms.GroupBox
    Friend WithEvents AltPageTitle As System.Windows.Forms.TextBox
    Friend WithEvents PageTitleBox As System.Windows.Forms.GroupBox
    Friend WithEvents OutputFilePath As System.Windows.Forms.RadioButton
    Friend WithEvents NoPageTitle As System.Windows.Forms.RadioButton
    Friend WithEvents YourPageTitle As System.Windows.Forms.RadioButton
    Friend WithEvents panel As System.Windows.Forms.Panel
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ReviewParms))
        Me.ChangeTest1 = New System.Windows.Forms.Button
        Me.lblSens1 = New System.Windows.Forms.Label
        Me.lblSpec1 = New System.Windows.Forms.Label
        Me.lbl0Test2 = New System.Windows.Forms.Label
        Me.lbl0Test3 = New System.Windows.Forms.Label
        Me.lblTTest2 = New System.Windows.Forms.Label
        Me.lblTTest3 = New System.Windows.Forms.Label
        Me.ChangeTest2 = New System.Windows.Forms.Button
        Me.ChangeTest3 = New System.Windows.Forms.Button
        Me.lblSens2 = New System.Windows.Forms.Label
        Me.lblSens3 = New System.Windows.Forms.Label
        Me.lblSpec2 = New System.Windows.Forms.Label
        Me.lblSpec3 = New System.Windows.Forms.Label
        Me.VSens1 = New System.Windows.Forms.Label
        Me.VSpec1 = New System.Windows.Forms.Label
        Me.VSens2 = New System.Windows.Forms.Label
        Me.VSpec2 = New System.Windows.Forms.Label
        Me.VSens3 = New System.Windows.Forms.Label
        Me.VSpec3 = New System.Windows.Forms.Label
        Me.Ok = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.TechnicalSettings = New System.Windows.Forms.GroupBox
        Me.lblThinning = New System.Windows.Forms.Label
        Me.ChangeTech = New System.Windows.Forms.Button
        Me.lblGibbs = New System.Windows.Forms.Label
        Me.lblSens1Beta = New System.Windows.Forms.Label
        Me.lblSpec1Beta = New System.Windows.Forms.Label
        Me.lblSens2Beta = New System.Windows.Forms.Label
        Me.lblSpec2Beta = New System.Windows.Forms.Label
        Me.lblSens3Beta = New System.Windows.Forms.Label
        Me.lblSpec3Beta = New System.Windows.Forms.Label
        Me.lblTPrev = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.VPrev = New System.Windows.Forms.Label
        Me.lbl0Test1 = New System.Windows.Forms.Label
        Me.ChangePrev = New System.Windows.Forms.Button
        Me.lbl0Prev = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblTTest1 = New System.Windows.Forms.Label
        Me.MainMenu = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.SaveAs = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.InitialValues = New System.Windows.Forms.GroupBox
        Me.UseWBInstead = New System.Windows.Forms.Button
        Me.ChangeCh5 = New System.Windows.Forms.Button
        Me.ChangeCh4 = New System.Windows.Forms.Button
        Me.ChangeCh3 = New System.Windows.Forms.Button
        Me.ChangeCh2 = New System.Windows.Forms.Button
        Me.ChangeCh1 = New System.Windows.Forms.Button
        Me.c30ch5 = New System.Windows.Forms.Label
        Me.c30ch4 = New System.Windows.Forms.Label
        Me.s30ch5 = New System.Windows.Forms.Label
        Me.s30ch4 = New System.Windows.Forms.Label
        Me.c30ch3 = New System.Windows.Forms.Label
        Me.s30ch3 = New System.Windows.Forms.Label
        Me.c30ch2 = New System.Windows.Forms.Label
        Me.s30ch2 = New System.Windows.Forms.Label
        Me.c30ch1 = New System.Windows.Forms.Label
        Me.s30ch1 = New System.Windows.Forms.Label
        Me.c20ch5 = New System.Windows.Forms.Label
        Me.c20ch4 = New System.Windows.Forms.Label
        Me.c20ch3 = New System.Windows.Forms.Label
        Me.c20ch2 = New System.Windows.Forms.Label
        Me.c20ch1 = New System.Windows.Forms.Label
        Me.s20ch5 = New System.Windows.Forms.Label
        Me.s20ch4 = New System.Windows.Forms.Label
        Me.s20ch3 = New System.Windows.Forms.Label
        Me.s20ch2 = New System.Windows.Forms.Label
        Me.s20ch1 = New System.Windows.Forms.Label
        Me.c10ch5 = New System.Windows.Forms.Label
        Me.c10ch4 = New System.Windows.Forms.Label
        Me.c10ch3 = New System.Windows.Forms.Label
        Me.c10ch2 = New System.Windows.Forms.Label
        Me.c10ch1 = New System.Windows.Forms.Label
        Me.s10ch5 = New System.Windows.Forms.Label
        Me.s10ch4 = New System.Windows.Forms.Label
        Me.s10ch3 = New System.Windows.Forms.Label
        Me.s10ch2 = New System.Windows.Forms.Label
        Me.s10ch1 = New System.Windows.Forms.Label
        Me.p0ch5 = New System.Windows.Forms.Label
        Me.p0ch3 = New System.Windows.Forms.Label
        Me.p0ch4 = New System.Windows.Forms.Label
        Me.p0ch2 = New System.Windows.Forms.Label
        Me.p0ch1 = New System.Windows.Forms.Label
        Me.chain5 = New System.Windows.Forms.Label
        Me.chain4 = New System.Windows.Forms.Label
        Me.chain3 = New System.Windows.Forms.Label
        Me.chain2 = New System.Windows.Forms.Label
        Me.chain1 = New System.Windows.Forms.Label
        Me.c30 = New System.Windows.Forms.Label
        Me.s30 = New System.Windows.Forms.Label
        Me.c20 = New System.Windows.Forms.Label
        Me.s20 = New System.Windows.Forms.Label
        Me.c10 = New System.Windows.Forms.Label
        Me.s10 = New System.Windows.Forms.Label
        Me.prev0 = New System.Windows.Forms.Label
        Me.data3 = New System.Windows.Forms.GroupBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.lbl3b_3 = New System.Windows.Forms.Label
        Me.lbl2b_3 = New System.Windows.Forms.Label
        Me.lbl1b_3 = New System.Windows.Forms.Label
        Me.lbl3a_3 = New System.Windows.Forms.Label
        Me.lbl2a_3 = New System.Windows.Forms.Label
        Me.lbl1a_3 = New System.Windows.Forms.Label
        Me.ChangeData3 = New System.Windows.Forms.Button
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.mnnn = New System.Windows.Forms.Label
        Me.mnnp = New System.Windows.Forms.Label
        Me.mnpn = New System.Windows.Forms.Label
        Me.mnpp = New System.Windows.Forms.Label
        Me.mpnn = New System.Windows.Forms.Label
        Me.mpnp = New System.Windows.Forms.Label
        Me.mppn = New System.Windows.Forms.Label
        Me.mppp = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.data1 = New System.Windows.Forms.GroupBox
        Me.lbl1_1 = New System.Windows.Forms.Label
        Me.ChangeData1 = New System.Windows.Forms.Button
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.mn = New System.Windows.Forms.Label
        Me.mp = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.ChangeInitsSrc = New System.Windows.Forms.Button
        Me.WinBUGSGeneratedInitsGrp = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lbl2_2 = New System.Windows.Forms.Label
        Me.lbl1_2 = New System.Windows.Forms.Label
        Me.ChangeData2 = New System.Windows.Forms.Button
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.mnn = New System.Windows.Forms.Label
        Me.mnp = New System.Windows.Forms.Label
        Me.mpn = New System.Windows.Forms.Label
        Me.mpp = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.data2 = New System.Windows.Forms.GroupBox
        Me.PageTitleBox = New System.Windows.Forms.GroupBox
        Me.YourPageTitle = New System.Windows.Forms.RadioButton
        Me.NoPageTitle = New System.Windows.Forms.RadioButton
        Me.OutputFilePath = New System.Windows.Forms.RadioButton
        Me.AltPageTitle = New System.Windows.Forms.TextBox
        Me.panel = New System.Windows.Forms.Panel
        Me.TechnicalSettings.SuspendLayout()
        Me.InitialValues.SuspendLayout()
        Me.data3.SuspendLayout()
        Me.data1.SuspendLayout()
        Me.WinBUGSGeneratedInitsGrp.SuspendLayout()
        Me.data2.SuspendLayout()
        Me.PageTitleBox.SuspendLayout()
        Me.panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ChangeTest1
        '
        Me.ChangeTest1.BackColor = System.Drawing.Color.SeaGreen
        Me.ChangeTest1.Cursor = System.Windows.Forms.Cursors.PanWest
        Me.ChangeTest1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeTest1.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ChangeTest1.Location = New System.Drawing.Point(792, 224)
        Me.ChangeTest1.Name = "ChangeTest1"
        Me.ChangeTest1.Size = New System.Drawing.Size(64, 44)
        Me.ChangeTest1.TabIndex = 8
        Me.ChangeTest1.Text = "< Change"
        '
        'lblSens1
        '
        Me.lblSens1.ForeColor = System.Drawing.Color.Maroon
        Me.lblSens1.Location = New System.Drawing.Point(448, 224)
        Me.lblSens1.Name = "lblSens1"
        Me.lblSens1.Size = New System.Drawing.Size(32, 20)
        Me.lblSens1.TabIndex = 7
        Me.lblSens1.Text = "sens"
        '
        'lblSpec1
        '
        Me.lblSpec1.ForeColor = System.Drawing.Color.Maroon
        Me.lblSpec1.Location = New System.Drawing.Point(448, 248)
        Me.lblSpec1.Name = "lblSpec1"
        Me.lblSpec1.Size = New System.Drawing.Size(32, 20)
        Me.lblSpec1.TabIndex = 8
        Me.lblSpec1.Text = "spec"
        '
        'lbl0Test2
        '
        Me.lbl0Test2.BackColor = System.Drawing.Color.SteelBlue
        Me.lbl0Test2.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lbl0Test2.Location = New System.Drawing.Point(376, 288)
        Me.lbl0Test2.Name = "lbl0Test2"
        Me.lbl0Test2.Size = New System.Drawing.Size(64, 68)
        Me.lbl0Test2.TabIndex = 9
        Me.lbl0Test2.Text = "Test 2"
        Me.lbl0Test2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl0Test3
        '
        Me.lbl0Test3.BackColor = System.Drawing.Color.SteelBlue
        Me.lbl0Test3.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lbl0Test3.Location = New System.Drawing.Point(376, 376)
        Me.lbl0Test3.Name = "lbl0Test3"
        Me.lbl0Test3.Size = New System.Drawing.Size(64, 68)
        Me.lbl0Test3.TabIndex = 10
        Me.lbl0Test3.Text = "Test 3"
        Me.lbl0Test3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTTest2
        '
        Me.lblTTest2.BackColor = System.Drawing.Color.SteelBlue
        Me.lblTTest2.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lblTTest2.Location = New System.Drawing.Point(440, 288)
        Me.lblTTest2.Name = "lblTTest2"
        Me.lblTTest2.Size = New System.Drawing.Size(416, 20)
        Me.lblTTest2.TabIndex = 11
        Me.lblTTest2.Text = "Test 2"
        Me.lblTTest2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTTest3
        '
        Me.lblTTest3.BackColor = System.Drawing.Color.SteelBlue
        Me.lblTTest3.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lblTTest3.Location = New System.Drawing.Point(440, 376)
        Me.lblTTest3.Name = "lblTTest3"
        Me.lblTTest3.Size = New System.Drawing.Size(416, 20)
        Me.lblTTest3.TabIndex = 12
        Me.lblTTest3.Text = "Test 3"
        Me.lblTTest3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ChangeTest2
        '
        Me.ChangeTest2.BackColor = System.Drawing.Color.SeaGreen
        Me.ChangeTest2.Cursor = System.Windows.Forms.Cursors.PanWest
        Me.ChangeTest2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeTest2.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ChangeTest2.Location = New System.Drawing.Point(792, 312)
        Me.ChangeTest2.Name = "ChangeTest2"
        Me.ChangeTest2.Size = New System.Drawing.Size(64, 44)
        Me.ChangeTest2.TabIndex = 9
        Me.ChangeTest2.Text = "< Change"
        '
        'ChangeTest3
        '
        Me.ChangeTest3.BackColor = System.Drawing.Color.SeaGreen
        Me.ChangeTest3.Cursor = System.Windows.Forms.Cursors.PanWest
        Me.ChangeTest3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeTest3.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ChangeTest3.Location = New System.Drawing.Point(792, 400)
        Me.ChangeTest3.Name = "ChangeTest3"
        Me.ChangeTest3.Size = New System.Drawing.Size(64, 44)
        Me.ChangeTest3.TabIndex = 10
        Me.ChangeTest3.Text = "< Change"
        '
        'lblSens2
        '
        Me.lblSens2.ForeColor = System.Drawing.Color.Maroon
        Me.lblSens2.Location = New System.Drawing.Point(448, 312)
        Me.lblSens2.Name = "lblSens2"
        Me.lblSens2.Size = New System.Drawing.Size(32, 20)
        Me.lblSens2.TabIndex = 15
        Me.lblSens2.Text = "sens"
        '
        'lblSens3
        '
        Me.lblSens3.ForeColor = System.Drawing.Color.Maroon
        Me.lblSens3.Location = New System.Drawing.Point(448, 400)
        Me.lblSens3.Name = "lblSens3"
        Me.lblSens3.Size = New System.Drawing.Size(32, 20)
        Me.lblSens3.TabIndex = 16
        Me.lblSens3.Text = "sens"
        '
        'lblSpec2
        '
        Me.lblSpec2.ForeColor = System.Drawing.Color.Maroon
        Me.lblSpec2.Location = New System.Drawing.Point(448, 336)
        Me.lblSpec2.Name = "lblSpec2"
        Me.lblSpec2.Size = New System.Drawing.Size(32, 20)
        Me.lblSpec2.TabIndex = 17
        Me.lblSpec2.Text = "spec"
        '
        'lblSpec3
        '
        Me.lblSpec3.ForeColor = System.Drawing.Color.Maroon
        Me.lblSpec3.Location = New System.Drawing.Point(448, 424)
        Me.lblSpec3.Name = "lblSpec3"
        Me.lblSpec3.Size = New System.Drawing.Size(32, 20)
        Me.lblSpec3.TabIndex = 18
        Me.lblSpec3.Text = "spec"
        '
        'VSens1
        '
        Me.VSens1.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.VSens1.Location = New System.Drawing.Point(512, 224)
        Me.VSens1.Name = "VSens1"
        Me.VSens1.Size = New System.Drawing.Size(272, 20)
        Me.VSens1.TabIndex = 20
        '
        'VSpec1
        '
        Me.VSpec1.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.VSpec1.Location = New System.Drawing.Point(512, 248)
        Me.VSpec1.Name = "VSpec1"
        Me.VSpec1.Size = New System.Drawing.Size(272, 20)
        Me.VSpec1.TabIndex = 21
        '
        'VSens2
        '
        Me.VSens2.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.VSens2.Location = New System.Drawing.Point(512, 312)
        Me.VSens2.Name = "VSens2"
        Me.VSens2.Size = New System.Drawing.Size(272, 20)
        Me.VSens2.TabIndex = 22
        '
        'VSpec2
        '
        Me.VSpec2.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.VSpec2.Location = New System.Drawing.Point(512, 336)
        Me.VSpec2.Name = "VSpec2"
        Me.VSpec2.Size = New System.Drawing.Size(272, 20)
        Me.VSpec2.TabIndex = 23
        '
        'VSens3
        '
        Me.VSens3.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.VSens3.Location = New System.Drawing.Point(512, 400)
        Me.VSens3.Name = "VSens3"
        Me.VSens3.Size = New System.Drawing.Size(272, 20)
        Me.VSens3.TabIndex = 24
        '
        'VSpec3
        '
        Me.VSpec3.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.VSpec3.Location = New System.Drawing.Point(512, 424)
        Me.VSpec3.Name = "VSpec3"
        Me.VSpec3.Size = New System.Drawing.Size(272, 20)
        Me.VSpec3.TabIndex = 25
        '
        'Ok
        '
        Me.Ok.BackColor = System.Drawing.SystemColors.Desktop
        Me.Ok.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ok.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Ok.Location = New System.Drawing.Point(592, 24)
        Me.Ok.Name = "Ok"
        Me.Ok.Size = New System.Drawing.Size(264, 64)
        Me.Ok.TabIndex = 1
        Me.Ok.Text = "It's all fine. Proceed to Gibbs sampling >>"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(40, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(464, 64)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "This page summarizes all of the information you have entered.  Please check all i" & _
            "nformation and labels carefully.  If all is correct, start Gibbs sampling by cli" & _
            "cking on the ""It's all fine.  Proceed to Gibbs sampling"" button." & _
            "  If you want to change any of the inputs you have provided, click on the appropri" & _
            "ate ""Change"" button, which will bring you back to that parameters input screen. P" & _
            "lease also select main output file location through the top menu."
        '
        'TechnicalSettings
        '
        Me.TechnicalSettings.Controls.Add(Me.lblThinning)
        Me.TechnicalSettings.Controls.Add(Me.ChangeTech)
        Me.TechnicalSettings.Controls.Add(Me.lblGibbs)
        Me.TechnicalSettings.Location = New System.Drawing.Point(376, 456)
        Me.TechnicalSettings.Name = "TechnicalSettings"
        Me.TechnicalSettings.Size = New System.Drawing.Size(480, 88)
        Me.TechnicalSettings.TabIndex = 11
        Me.TechnicalSettings.TabStop = False
        Me.TechnicalSettings.Text = "Technical settings"
        '
        'lblThinning
        '
        Me.lblThinning.Location = New System.Drawing.Point(16, 64)
        Me.lblThinning.Name = "lblThinning"
        Me.lblThinning.Size = New System.Drawing.Size(256, 16)
        Me.lblThinning.TabIndex = 2
        Me.lblThinning.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ChangeTech
        '
        Me.ChangeTech.BackColor = System.Drawing.Color.SeaGreen
        Me.ChangeTech.Cursor = System.Windows.Forms.Cursors.PanWest
        Me.ChangeTech.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeTech.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ChangeTech.Location = New System.Drawing.Point(416, 56)
        Me.ChangeTech.Name = "ChangeTech"
        Me.ChangeTech.Size = New System.Drawing.Size(56, 20)
        Me.ChangeTech.TabIndex = 1
        Me.ChangeTech.Text = "Change"
        '
        'lblGibbs
        '
        Me.lblGibbs.Location = New System.Drawing.Point(16, 32)
        Me.lblGibbs.Name = "lblGibbs"
        Me.lblGibbs.Size = New System.Drawing.Size(256, 32)
        Me.lblGibbs.TabIndex = 0
        '
        'lblSens1Beta
        '
        Me.lblSens1Beta.Location = New System.Drawing.Point(480, 224)
        Me.lblSens1Beta.Name = "lblSens1Beta"
        Me.lblSens1Beta.Size = New System.Drawing.Size(32, 16)
        Me.lblSens1Beta.TabIndex = 36
        Me.lblSens1Beta.Text = "Beta"
        '
        'lblSpec1Beta
        '
        Me.lblSpec1Beta.Location = New System.Drawing.Point(480, 248)
        Me.lblSpec1Beta.Name = "lblSpec1Beta"
        Me.lblSpec1Beta.Size = New System.Drawing.Size(32, 16)
        Me.lblSpec1Beta.TabIndex = 37
        Me.lblSpec1Beta.Text = "Beta"
        '
        'lblSens2Beta
        '
        Me.lblSens2Beta.Location = New System.Drawing.Point(480, 312)
        Me.lblSens2Beta.Name = "lblSens2Beta"
        Me.lblSens2Beta.Size = New System.Drawing.Size(32, 16)
        Me.lblSens2Beta.TabIndex = 38
        Me.lblSens2Beta.Text = "Beta"
        '
        'lblSpec2Beta
        '
        Me.lblSpec2Beta.Location = New System.Drawing.Point(480, 336)
        Me.lblSpec2Beta.Name = "lblSpec2Beta"
        Me.lblSpec2Beta.Size = New System.Drawing.Size(32, 16)
        Me.lblSpec2Beta.TabIndex = 39
        Me.lblSpec2Beta.Text = "Beta"
        '
        'lblSens3Beta
        '
        Me.lblSens3Beta.Location = New System.Drawing.Point(480, 400)
        Me.lblSens3Beta.Name = "lblSens3Beta"
        Me.lblSens3Beta.Size = New System.Drawing.Size(32, 16)
        Me.lblSens3Beta.TabIndex = 40
        Me.lblSens3Beta.Text = "Beta"
        '
        'lblSpec3Beta
        '
        Me.lblSpec3Beta.Location = New System.Drawing.Point(480, 424)
        Me.lblSpec3Beta.Name = "lblSpec3Beta"
        Me.lblSpec3Beta.Size = New System.Drawing.Size(32, 16)
        Me.lblSpec3Beta.TabIndex = 41
        Me.lblSpec3Beta.Text = "Beta"
        '
        'lblTPrev
        '
        Me.lblTPrev.BackColor = System.Drawing.Color.SteelBlue
        Me.lblTPrev.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lblTPrev.Location = New System.Drawing.Point(440, 120)
        Me.lblTPrev.Name = "lblTPrev"
        Me.lblTPrev.Size = New System.Drawing.Size(416, 20)
        Me.lblTPrev.TabIndex = 2
        Me.lblTPrev.Text = "Disease label"
        Me.lblTPrev.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(448, 152)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 20)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "prev"
        '
        'VPrev
        '
        Me.VPrev.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.VPrev.Location = New System.Drawing.Point(512, 152)
        Me.VPrev.Name = "VPrev"
        Me.VPrev.Size = New System.Drawing.Size(272, 20)
        Me.VPrev.TabIndex = 19
        '
        'lbl0Test1
        '
        Me.lbl0Test1.BackColor = System.Drawing.Color.SteelBlue
        Me.lbl0Test1.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lbl0Test1.Location = New System.Drawing.Point(376, 200)
        Me.lbl0Test1.Name = "lbl0Test1"
        Me.lbl0Test1.Size = New System.Drawing.Size(64, 68)
        Me.lbl0Test1.TabIndex = 4
        Me.lbl0Test1.Text = "Test 1"
        Me.lbl0Test1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ChangePrev
        '
        Me.ChangePrev.BackColor = System.Drawing.Color.SeaGreen
        Me.ChangePrev.Cursor = System.Windows.Forms.Cursors.PanWest
        Me.ChangePrev.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangePrev.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ChangePrev.Location = New System.Drawing.Point(792, 144)
        Me.ChangePrev.Name = "ChangePrev"
        Me.ChangePrev.Size = New System.Drawing.Size(64, 36)
        Me.ChangePrev.TabIndex = 7
        Me.ChangePrev.Text = "< Change"
        '
        'lbl0Prev
        '
        Me.lbl0Prev.BackColor = System.Drawing.Color.SteelBlue
        Me.lbl0Prev.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lbl0Prev.Location = New System.Drawing.Point(376, 120)
        Me.lbl0Prev.Name = "lbl0Prev"
        Me.lbl0Prev.Size = New System.Drawing.Size(64, 60)
        Me.lbl0Prev.TabIndex = 1
        Me.lbl0Prev.Text = "Prevalence"
        Me.lbl0Prev.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(480, 152)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 16)
        Me.Label9.TabIndex = 35
        Me.Label9.Text = "Beta"
        '
        'lblTTest1
        '
        Me.lblTTest1.BackColor = System.Drawing.Color.SteelBlue
        Me.lblTTest1.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lblTTest1.Location = New System.Drawing.Point(440, 200)
        Me.lblTTest1.Name = "lblTTest1"
        Me.lblTTest1.Size = New System.Drawing.Size(416, 20)
        Me.lblTTest1.TabIndex = 5
        Me.lblTTest1.Text = "Test 1"
        Me.lblTTest1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainMenu
        '
        Me.MainMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SaveAs})
        Me.MenuItem1.Text = "&Output"
        '
        'SaveAs
        '
        Me.SaveAs.Index = 0
        Me.SaveAs.Text = "&Save as..."
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem3})
        Me.MenuItem2.Text = "Help"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 0
        Me.MenuItem3.Shortcut = System.Windows.Forms.Shortcut.CtrlH
        Me.MenuItem3.Text = "View Instructions (.pdf)"
        '
        'InitialValues
        '
        Me.InitialValues.Controls.Add(Me.UseWBInstead)
        Me.InitialValues.Controls.Add(Me.ChangeCh5)
        Me.InitialValues.Controls.Add(Me.ChangeCh4)
        Me.InitialValues.Controls.Add(Me.ChangeCh3)
        Me.InitialValues.Controls.Add(Me.ChangeCh2)
        Me.InitialValues.Controls.Add(Me.ChangeCh1)
        Me.InitialValues.Controls.Add(Me.c30ch5)
        Me.InitialValues.Controls.Add(Me.c30ch4)
        Me.InitialValues.Controls.Add(Me.s30ch5)
        Me.InitialValues.Controls.Add(Me.s30ch4)
        Me.InitialValues.Controls.Add(Me.c30ch3)
        Me.InitialValues.Controls.Add(Me.s30ch3)
        Me.InitialValues.Controls.Add(Me.c30ch2)
        Me.InitialValues.Controls.Add(Me.s30ch2)
        Me.InitialValues.Controls.Add(Me.c30ch1)
        Me.InitialValues.Controls.Add(Me.s30ch1)
        Me.InitialValues.Controls.Add(Me.c20ch5)
        Me.InitialValues.Controls.Add(Me.c20ch4)
        Me.InitialValues.Controls.Add(Me.c20ch3)
        Me.InitialValues.Controls.Add(Me.c20ch2)
        Me.InitialValues.Controls.Add(Me.c20ch1)
        Me.InitialValues.Controls.Add(Me.s20ch5)
        Me.InitialValues.Controls.Add(Me.s20ch4)
        Me.InitialValues.Controls.Add(Me.s20ch3)
        Me.InitialValues.Controls.Add(Me.s20ch2)
        Me.InitialValues.Controls.Add(Me.s20ch1)
        Me.InitialValues.Controls.Add(Me.c10ch5)
        Me.InitialValues.Controls.Add(Me.c10ch4)
        Me.InitialValues.Controls.Add(Me.c10ch3)
        Me.InitialValues.Controls.Add(Me.c10ch2)
        Me.InitialValues.Controls.Add(Me.c10ch1)
        Me.InitialValues.Controls.Add(Me.s10ch5)
        Me.InitialValues.Controls.Add(Me.s10ch4)
        Me.InitialValues.Controls.Add(Me.s10ch3)
        Me.InitialValues.Controls.Add(Me.s10ch2)
        Me.InitialValues.Controls.Add(Me.s10ch1)
        Me.InitialValues.Controls.Add(Me.p0ch5)
        Me.InitialValues.Controls.Add(Me.p0ch3)
        Me.InitialValues.Controls.Add(Me.p0ch4)
        Me.InitialValues.Controls.Add(Me.p0ch2)
        Me.InitialValues.Controls.Add(Me.p0ch1)
        Me.InitialValues.Controls.Add(Me.chain5)
        Me.InitialValues.Controls.Add(Me.chain4)
        Me.InitialValues.Controls.Add(Me.chain3)
        Me.InitialValues.Controls.Add(Me.chain2)
        Me.InitialValues.Controls.Add(Me.chain1)
        Me.InitialValues.Controls.Add(Me.c30)
        Me.InitialValues.Controls.Add(Me.s30)
        Me.InitialValues.Controls.Add(Me.c20)
        Me.InitialValues.Controls.Add(Me.s20)
        Me.InitialValues.Controls.Add(Me.c10)
        Me.InitialValues.Controls.Add(Me.s10)
        Me.InitialValues.Controls.Add(Me.prev0)
        Me.InitialValues.Location = New System.Drawing.Point(16, 528)
        Me.InitialValues.Name = "InitialValues"
        Me.InitialValues.Size = New System.Drawing.Size(344, 192)
        Me.InitialValues.TabIndex = 5
        Me.InitialValues.TabStop = False
        Me.InitialValues.Text = "Initial Values"
        Me.InitialValues.Visible = False
        '
        'UseWBInstead
        '
        Me.UseWBInstead.BackColor = System.Drawing.Color.SeaGreen
        Me.UseWBInstead.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UseWBInstead.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UseWBInstead.Location = New System.Drawing.Point(8, 16)
        Me.UseWBInstead.Name = "UseWBInstead"
        Me.UseWBInstead.Size = New System.Drawing.Size(72, 48)
        Me.UseWBInstead.TabIndex = 6
        Me.UseWBInstead.Text = "Use WinBUGS-generated inits instead >>"
        '
        'ChangeCh5
        '
        Me.ChangeCh5.BackColor = System.Drawing.Color.SeaGreen
        Me.ChangeCh5.Cursor = System.Windows.Forms.Cursors.PanSouth
        Me.ChangeCh5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeCh5.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ChangeCh5.Location = New System.Drawing.Point(280, 16)
        Me.ChangeCh5.Name = "ChangeCh5"
        Me.ChangeCh5.Size = New System.Drawing.Size(48, 20)
        Me.ChangeCh5.TabIndex = 5
        Me.ChangeCh5.Text = "Change"
        Me.ChangeCh5.Visible = False
        '
        'ChangeCh4
        '
        Me.ChangeCh4.BackColor = System.Drawing.Color.SeaGreen
        Me.ChangeCh4.Cursor = System.Windows.Forms.Cursors.PanSouth
        Me.ChangeCh4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeCh4.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ChangeCh4.Location = New System.Drawing.Point(232, 16)
        Me.ChangeCh4.Name = "ChangeCh4"
        Me.ChangeCh4.Size = New System.Drawing.Size(48, 20)
        Me.ChangeCh4.TabIndex = 4
        Me.ChangeCh4.Text = "Change"
        Me.ChangeCh4.Visible = False
        '
        'ChangeCh3
        '
        Me.ChangeCh3.BackColor = System.Drawing.Color.SeaGreen
        Me.ChangeCh3.Cursor = System.Windows.Forms.Cursors.PanSouth
        Me.ChangeCh3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeCh3.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ChangeCh3.Location = New System.Drawing.Point(184, 16)
        Me.ChangeCh3.Name = "ChangeCh3"
        Me.ChangeCh3.Size = New System.Drawing.Size(48, 20)
        Me.ChangeCh3.TabIndex = 3
        Me.ChangeCh3.Text = "Change"
        Me.ChangeCh3.Visible = False
        '
        'ChangeCh2
        '
        Me.ChangeCh2.BackColor = System.Drawing.Color.SeaGreen
        Me.ChangeCh2.Cursor = System.Windows.Forms.Cursors.PanSouth
        Me.ChangeCh2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeCh2.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ChangeCh2.Location = New System.Drawing.Point(136, 16)
        Me.ChangeCh2.Name = "ChangeCh2"
        Me.ChangeCh2.Size = New System.Drawing.Size(48, 20)
        Me.ChangeCh2.TabIndex = 2
        Me.ChangeCh2.Text = "Change"
        Me.ChangeCh2.Visible = False
        '
        'ChangeCh1
        '
        Me.ChangeCh1.BackColor = System.Drawing.Color.SeaGreen
        Me.ChangeCh1.Cursor = System.Windows.Forms.Cursors.PanNW
        Me.ChangeCh1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeCh1.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ChangeCh1.Location = New System.Drawing.Point(288, 168)
        Me.ChangeCh1.Name = "ChangeCh1"
        Me.ChangeCh1.Size = New System.Drawing.Size(48, 20)
        Me.ChangeCh1.TabIndex = 1
        Me.ChangeCh1.Text = "Change"
        '
        'c30ch5
        '
        Me.c30ch5.Location = New System.Drawing.Point(288, 160)
        Me.c30ch5.Name = "c30ch5"
        Me.c30ch5.Size = New System.Drawing.Size(40, 16)
        Me.c30ch5.TabIndex = 47
        Me.c30ch5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'c30ch4
        '
        Me.c30ch4.Location = New System.Drawing.Point(240, 160)
        Me.c30ch4.Name = "c30ch4"
        Me.c30ch4.Size = New System.Drawing.Size(40, 16)
        Me.c30ch4.TabIndex = 46
        Me.c30ch4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        's30ch5
        '
        Me.s30ch5.Location = New System.Drawing.Point(288, 144)
        Me.s30ch5.Name = "s30ch5"
        Me.s30ch5.Size = New System.Drawing.Size(40, 16)
        Me.s30ch5.TabIndex = 45
        Me.s30ch5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        's30ch4
        '
        Me.s30ch4.Location = New System.Drawing.Point(240, 144)
        Me.s30ch4.Name = "s30ch4"
        Me.s30ch4.Size = New System.Drawing.Size(40, 16)
        Me.s30ch4.TabIndex = 44
        Me.s30ch4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'c30ch3
        '
        Me.c30ch3.Location = New System.Drawing.Point(192, 160)
        Me.c30ch3.Name = "c30ch3"
        Me.c30ch3.Size = New System.Drawing.Size(40, 16)
        Me.c30ch3.TabIndex = 43
        Me.c30ch3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        's30ch3
        '
        Me.s30ch3.Location = New System.Drawing.Point(192, 144)
        Me.s30ch3.Name = "s30ch3"
        Me.s30ch3.Size = New System.Drawing.Size(40, 16)
        Me.s30ch3.TabIndex = 42
        Me.s30ch3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'c30ch2
        '
        Me.c30ch2.Location = New System.Drawing.Point(144, 160)
        Me.c30ch2.Name = "c30ch2"
        Me.c30ch2.Size = New System.Drawing.Size(40, 16)
        Me.c30ch2.TabIndex = 41
        Me.c30ch2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        's30ch2
        '
        Me.s30ch2.Location = New System.Drawing.Point(144, 144)
        Me.s30ch2.Name = "s30ch2"
        Me.s30ch2.Size = New System.Drawing.Size(40, 16)
        Me.s30ch2.TabIndex = 40
        Me.s30ch2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'c30ch1
        '
        Me.c30ch1.Location = New System.Drawing.Point(96, 160)
        Me.c30ch1.Name = "c30ch1"
        Me.c30ch1.Size = New System.Drawing.Size(40, 16)
        Me.c30ch1.TabIndex = 39
        Me.c30ch1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        's30ch1
        '
        Me.s30ch1.Location = New System.Drawing.Point(96, 144)
        Me.s30ch1.Name = "s30ch1"
        Me.s30ch1.Size = New System.Drawing.Size(40, 16)
        Me.s30ch1.TabIndex = 38
        Me.s30ch1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'c20ch5
        '
        Me.c20ch5.Location = New System.Drawing.Point(288, 128)
        Me.c20ch5.Name = "c20ch5"
        Me.c20ch5.Size = New System.Drawing.Size(40, 16)
        Me.c20ch5.TabIndex = 37
        Me.c20ch5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'c20ch4
        '
        Me.c20ch4.Location = New System.Drawing.Point(240, 128)
        Me.c20ch4.Name = "c20ch4"
        Me.c20ch4.Size = New System.Drawing.Size(40, 16)
        Me.c20ch4.TabIndex = 36
        Me.c20ch4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'c20ch3
        '
        Me.c20ch3.Location = New System.Drawing.Point(192, 128)
        Me.c20ch3.Name = "c20ch3"
        Me.c20ch3.Size = New System.Drawing.Size(40, 16)
        Me.c20ch3.TabIndex = 35
        Me.c20ch3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'c20ch2
        '
        Me.c20ch2.Location = New System.Drawing.Point(144, 128)
        Me.c20ch2.Name = "c20ch2"
        Me.c20ch2.Size = New System.Drawing.Size(40, 16)
        Me.c20ch2.TabIndex = 34
        Me.c20ch2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'c20ch1
        '
        Me.c20ch1.Location = New System.Drawing.Point(96, 128)
        Me.c20ch1.Name = "c20ch1"
        Me.c20ch1.Size = New System.Drawing.Size(40, 16)
        Me.c20ch1.TabIndex = 33
        Me.c20ch1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        's20ch5
        '
        Me.s20ch5.Location = New System.Drawing.Point(288, 112)
        Me.s20ch5.Name = "s20ch5"
        Me.s20ch5.Size = New System.Drawing.Size(40, 16)
        Me.s20ch5.TabIndex = 32
        Me.s20ch5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        's20ch4
        '
        Me.s20ch4.Location = New System.Drawing.Point(240, 112)
        Me.s20ch4.Name = "s20ch4"
        Me.s20ch4.Size = New System.Drawing.Size(40, 16)
        Me.s20ch4.TabIndex = 31
        Me.s20ch4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        's20ch3
        '
        Me.s20ch3.Location = New System.Drawing.Point(192, 112)
        Me.s20ch3.Name = "s20ch3"
        Me.s20ch3.Size = New System.Drawing.Size(40, 16)
        Me.s20ch3.TabIndex = 30
        Me.s20ch3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        's20ch2
        '
        Me.s20ch2.Location = New System.Drawing.Point(144, 112)
        Me.s20ch2.Name = "s20ch2"
        Me.s20ch2.Size = New System.Drawing.Size(40, 16)
        Me.s20ch2.TabIndex = 29
        Me.s20ch2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        's20ch1
        '
        Me.s20ch1.Location = New System.Drawing.Point(96, 112)
        Me.s20ch1.Name = "s20ch1"
        Me.s20ch1.Size = New System.Drawing.Size(40, 16)
        Me.s20ch1.TabIndex = 28
        Me.s20ch1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'c10ch5
        '
        Me.c10ch5.Location = New System.Drawing.Point(288, 96)
        Me.c10ch5.Name = "c10ch5"
        Me.c10ch5.Size = New System.Drawing.Size(40, 16)
        Me.c10ch5.TabIndex = 27
        Me.c10ch5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'c10ch4
        '
        Me.c10ch4.Location = New System.Drawing.Point(240, 96)
        Me.c10ch4.Name = "c10ch4"
        Me.c10ch4.Size = New System.Drawing.Size(40, 16)
        Me.c10ch4.TabIndex = 26
        Me.c10ch4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'c10ch3
        '
        Me.c10ch3.Location = New System.Drawing.Point(192, 96)
        Me.c10ch3.Name = "c10ch3"
        Me.c10ch3.Size = New System.Drawing.Size(40, 16)
        Me.c10ch3.TabIndex = 25
        Me.c10ch3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'c10ch2
        '
        Me.c10ch2.Location = New System.Drawing.Point(144, 96)
        Me.c10ch2.Name = "c10ch2"
        Me.c10ch2.Size = New System.Drawing.Size(40, 16)
        Me.c10ch2.TabIndex = 24
        Me.c10ch2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'c10ch1
        '
        Me.c10ch1.Location = New System.Drawing.Point(96, 96)
        Me.c10ch1.Name = "c10ch1"
        Me.c10ch1.Size = New System.Drawing.Size(40, 16)
        Me.c10ch1.TabIndex = 23
        Me.c10ch1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        's10ch5
        '
        Me.s10ch5.Location = New System.Drawing.Point(288, 80)
        Me.s10ch5.Name = "s10ch5"
        Me.s10ch5.Size = New System.Drawing.Size(40, 16)
        Me.s10ch5.TabIndex = 22
        Me.s10ch5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        's10ch4
        '
        Me.s10ch4.Location = New System.Drawing.Point(240, 80)
        Me.s10ch4.Name = "s10ch4"
        Me.s10ch4.Size = New System.Drawing.Size(40, 16)
        Me.s10ch4.TabIndex = 21
        Me.s10ch4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        's10ch3
        '
        Me.s10ch3.Location = New System.Drawing.Point(192, 80)
        Me.s10ch3.Name = "s10ch3"
        Me.s10ch3.Size = New System.Drawing.Size(40, 16)
        Me.s10ch3.TabIndex = 20
        Me.s10ch3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        's10ch2
        '
        Me.s10ch2.Location = New System.Drawing.Point(144, 80)
        Me.s10ch2.Name = "s10ch2"
        Me.s10ch2.Size = New System.Drawing.Size(40, 16)
        Me.s10ch2.TabIndex = 19
        Me.s10ch2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        's10ch1
        '
        Me.s10ch1.Location = New System.Drawing.Point(96, 80)
        Me.s10ch1.Name = "s10ch1"
        Me.s10ch1.Size = New System.Drawing.Size(40, 16)
        Me.s10ch1.TabIndex = 18
        Me.s10ch1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'p0ch5
        '
        Me.p0ch5.Location = New System.Drawing.Point(288, 64)
        Me.p0ch5.Name = "p0ch5"
        Me.p0ch5.Size = New System.Drawing.Size(40, 16)
        Me.p0ch5.TabIndex = 17
        Me.p0ch5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'p0ch3
        '
        Me.p0ch3.Location = New System.Drawing.Point(192, 64)
        Me.p0ch3.Name = "p0ch3"
        Me.p0ch3.Size = New System.Drawing.Size(40, 16)
        Me.p0ch3.TabIndex = 16
        Me.p0ch3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'p0ch4
        '
        Me.p0ch4.Location = New System.Drawing.Point(240, 64)
        Me.p0ch4.Name = "p0ch4"
        Me.p0ch4.Size = New System.Drawing.Size(40, 16)
        Me.p0ch4.TabIndex = 15
        Me.p0ch4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'p0ch2
        '
        Me.p0ch2.Location = New System.Drawing.Point(144, 64)
        Me.p0ch2.Name = "p0ch2"
        Me.p0ch2.Size = New System.Drawing.Size(40, 16)
        Me.p0ch2.TabIndex = 14
        Me.p0ch2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'p0ch1
        '
        Me.p0ch1.Location = New System.Drawing.Point(96, 64)
        Me.p0ch1.Name = "p0ch1"
        Me.p0ch1.Size = New System.Drawing.Size(40, 16)
        Me.p0ch1.TabIndex = 13
        Me.p0ch1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chain5
        '
        Me.chain5.Location = New System.Drawing.Point(288, 40)
        Me.chain5.Name = "chain5"
        Me.chain5.Size = New System.Drawing.Size(48, 16)
        Me.chain5.TabIndex = 12
        Me.chain5.Text = "Chain 5"
        Me.chain5.Visible = False
        '
        'chain4
        '
        Me.chain4.Location = New System.Drawing.Point(240, 40)
        Me.chain4.Name = "chain4"
        Me.chain4.Size = New System.Drawing.Size(48, 16)
        Me.chain4.TabIndex = 11
        Me.chain4.Text = "Chain 4"
        Me.chain4.Visible = False
        '
        'chain3
        '
        Me.chain3.Location = New System.Drawing.Point(192, 40)
        Me.chain3.Name = "chain3"
        Me.chain3.Size = New System.Drawing.Size(48, 16)
        Me.chain3.TabIndex = 10
        Me.chain3.Text = "Chain 3"
        Me.chain3.Visible = False
        '
        'chain2
        '
        Me.chain2.Location = New System.Drawing.Point(144, 40)
        Me.chain2.Name = "chain2"
        Me.chain2.Size = New System.Drawing.Size(48, 16)
        Me.chain2.TabIndex = 9
        Me.chain2.Text = "Chain 2"
        Me.chain2.Visible = False
        '
        'chain1
        '
        Me.chain1.Location = New System.Drawing.Point(96, 40)
        Me.chain1.Name = "chain1"
        Me.chain1.Size = New System.Drawing.Size(48, 16)
        Me.chain1.TabIndex = 8
        Me.chain1.Text = "Chain 1"
        Me.chain1.Visible = False
        '
        'c30
        '
        Me.c30.Location = New System.Drawing.Point(8, 160)
        Me.c30.Name = "c30"
        Me.c30.Size = New System.Drawing.Size(88, 16)
        Me.c30.TabIndex = 6
        Me.c30.Text = "           specificity"
        Me.c30.Visible = False
        '
        's30
        '
        Me.s30.Location = New System.Drawing.Point(8, 144)
        Me.s30.Name = "s30"
        Me.s30.Size = New System.Drawing.Size(88, 16)
        Me.s30.TabIndex = 5
        Me.s30.Text = "Test 3 sensitivity"
        Me.s30.Visible = False
        '
        'c20
        '
        Me.c20.Location = New System.Drawing.Point(8, 128)
        Me.c20.Name = "c20"
        Me.c20.Size = New System.Drawing.Size(88, 16)
        Me.c20.TabIndex = 4
        Me.c20.Text = "           specificity"
        Me.c20.Visible = False
        '
        's20
        '
        Me.s20.Location = New System.Drawing.Point(8, 112)
        Me.s20.Name = "s20"
        Me.s20.Size = New System.Drawing.Size(88, 16)
        Me.s20.TabIndex = 3
        Me.s20.Text = "Test 2 sensitivity"
        Me.s20.Visible = False
        '
        'c10
        '
        Me.c10.Location = New System.Drawing.Point(8, 96)
        Me.c10.Name = "c10"
        Me.c10.Size = New System.Drawing.Size(88, 16)
        Me.c10.TabIndex = 2
        Me.c10.Text = "           specificity"
        '
        's10
        '
        Me.s10.Location = New System.Drawing.Point(8, 80)
        Me.s10.Name = "s10"
        Me.s10.Size = New System.Drawing.Size(88, 16)
        Me.s10.TabIndex = 1
        Me.s10.Text = "Test 1 sensitivity"
        '
        'prev0
        '
        Me.prev0.Location = New System.Drawing.Point(8, 64)
        Me.prev0.Name = "prev0"
        Me.prev0.Size = New System.Drawing.Size(64, 16)
        Me.prev0.TabIndex = 0
        Me.prev0.Text = "Prevalence"
        '
        'data3
        '
        Me.data3.BackColor = System.Drawing.Color.Transparent
        Me.data3.Controls.Add(Me.Label81)
        Me.data3.Controls.Add(Me.lbl3b_3)
        Me.data3.Controls.Add(Me.lbl2b_3)
        Me.data3.Controls.Add(Me.lbl1b_3)
        Me.data3.Controls.Add(Me.lbl3a_3)
        Me.data3.Controls.Add(Me.lbl2a_3)
        Me.data3.Controls.Add(Me.lbl1a_3)
        Me.data3.Controls.Add(Me.ChangeData3)
        Me.data3.Controls.Add(Me.Label35)
        Me.data3.Controls.Add(Me.Label36)
        Me.data3.Controls.Add(Me.mnnn)
        Me.data3.Controls.Add(Me.mnnp)
        Me.data3.Controls.Add(Me.mnpn)
        Me.data3.Controls.Add(Me.mnpp)
        Me.data3.Controls.Add(Me.mpnn)
        Me.data3.Controls.Add(Me.mpnp)
        Me.data3.Controls.Add(Me.mppn)
        Me.data3.Controls.Add(Me.mppp)
        Me.data3.Controls.Add(Me.Label51)
        Me.data3.Controls.Add(Me.Label52)
        Me.data3.Controls.Add(Me.Label53)
        Me.data3.Controls.Add(Me.Label54)
        Me.data3.Controls.Add(Me.Label55)
        Me.data3.Controls.Add(Me.Label56)
        Me.data3.Controls.Add(Me.Label57)
        Me.data3.Controls.Add(Me.Label58)
        Me.data3.Controls.Add(Me.Label59)
        Me.data3.Controls.Add(Me.Label60)
        Me.data3.Controls.Add(Me.Label62)
        Me.data3.Controls.Add(Me.Label65)
        Me.data3.Controls.Add(Me.Label66)
        Me.data3.Controls.Add(Me.Label67)
        Me.data3.Controls.Add(Me.Label68)
        Me.data3.Controls.Add(Me.Label69)
        Me.data3.Controls.Add(Me.Label70)
        Me.data3.Controls.Add(Me.Label71)
        Me.data3.Controls.Add(Me.Label72)
        Me.data3.Controls.Add(Me.Label73)
        Me.data3.Controls.Add(Me.Label74)
        Me.data3.Controls.Add(Me.Label75)
        Me.data3.Controls.Add(Me.Label76)
        Me.data3.Controls.Add(Me.Label77)
        Me.data3.Location = New System.Drawing.Point(16, 248)
        Me.data3.Name = "data3"
        Me.data3.Size = New System.Drawing.Size(344, 264)
        Me.data3.TabIndex = 2
        Me.data3.TabStop = False
        Me.data3.Text = "Data"
        Me.data3.Visible = False
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(184, 208)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(64, 16)
        Me.Label81.TabIndex = 52
        Me.Label81.Text = "Cell counts"
        '
        'lbl3b_3
        '
        Me.lbl3b_3.Location = New System.Drawing.Point(184, 184)
        Me.lbl3b_3.Name = "lbl3b_3"
        Me.lbl3b_3.Size = New System.Drawing.Size(136, 16)
        Me.lbl3b_3.TabIndex = 51
        '
        'lbl2b_3
        '
        Me.lbl2b_3.Location = New System.Drawing.Point(184, 168)
        Me.lbl2b_3.Name = "lbl2b_3"
        Me.lbl2b_3.Size = New System.Drawing.Size(136, 16)
        Me.lbl2b_3.TabIndex = 50
        '
        'lbl1b_3
        '
        Me.lbl1b_3.Location = New System.Drawing.Point(184, 152)
        Me.lbl1b_3.Name = "lbl1b_3"
        Me.lbl1b_3.Size = New System.Drawing.Size(136, 16)
        Me.lbl1b_3.TabIndex = 49
        '
        'lbl3a_3
        '
        Me.lbl3a_3.Location = New System.Drawing.Point(184, 80)
        Me.lbl3a_3.Name = "lbl3a_3"
        Me.lbl3a_3.Size = New System.Drawing.Size(136, 16)
        Me.lbl3a_3.TabIndex = 48
        '
        'lbl2a_3
        '
        Me.lbl2a_3.Location = New System.Drawing.Point(184, 64)
        Me.lbl2a_3.Name = "lbl2a_3"
        Me.lbl2a_3.Size = New System.Drawing.Size(136, 16)
        Me.lbl2a_3.TabIndex = 47
        '
        'lbl1a_3
        '
        Me.lbl1a_3.Location = New System.Drawing.Point(184, 48)
        Me.lbl1a_3.Name = "lbl1a_3"
        Me.lbl1a_3.Size = New System.Drawing.Size(136, 16)
        Me.lbl1a_3.TabIndex = 46
        '
        'ChangeData3
        '
        Me.ChangeData3.BackColor = System.Drawing.Color.SeaGreen
        Me.ChangeData3.Cursor = System.Windows.Forms.Cursors.PanNW
        Me.ChangeData3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeData3.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ChangeData3.Location = New System.Drawing.Point(280, 240)
        Me.ChangeData3.Name = "ChangeData3"
        Me.ChangeData3.Size = New System.Drawing.Size(56, 20)
        Me.ChangeData3.TabIndex = 1
        Me.ChangeData3.Text = "Change"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(24, 24)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(96, 16)
        Me.Label35.TabIndex = 44
        Me.Label35.Text = "Tests Results"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(184, 104)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(64, 16)
        Me.Label36.TabIndex = 43
        Me.Label36.Text = "Cell counts"
        '
        'mnnn
        '
        Me.mnnn.Location = New System.Drawing.Point(136, 208)
        Me.mnnn.Name = "mnnn"
        Me.mnnn.Size = New System.Drawing.Size(32, 24)
        Me.mnnn.TabIndex = 42
        Me.mnnn.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'mnnp
        '
        Me.mnnp.Location = New System.Drawing.Point(96, 208)
        Me.mnnp.Name = "mnnp"
        Me.mnnp.Size = New System.Drawing.Size(32, 24)
        Me.mnnp.TabIndex = 41
        Me.mnnp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'mnpn
        '
        Me.mnpn.Location = New System.Drawing.Point(56, 208)
        Me.mnpn.Name = "mnpn"
        Me.mnpn.Size = New System.Drawing.Size(32, 24)
        Me.mnpn.TabIndex = 40
        Me.mnpn.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'mnpp
        '
        Me.mnpp.Location = New System.Drawing.Point(16, 208)
        Me.mnpp.Name = "mnpp"
        Me.mnpp.Size = New System.Drawing.Size(32, 24)
        Me.mnpp.TabIndex = 38
        Me.mnpp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'mpnn
        '
        Me.mpnn.Location = New System.Drawing.Point(136, 104)
        Me.mpnn.Name = "mpnn"
        Me.mpnn.Size = New System.Drawing.Size(32, 24)
        Me.mpnn.TabIndex = 37
        Me.mpnn.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'mpnp
        '
        Me.mpnp.Location = New System.Drawing.Point(96, 104)
        Me.mpnp.Name = "mpnp"
        Me.mpnp.Size = New System.Drawing.Size(32, 24)
        Me.mpnp.TabIndex = 36
        Me.mpnp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'mppn
        '
        Me.mppn.Location = New System.Drawing.Point(56, 104)
        Me.mppn.Name = "mppn"
        Me.mppn.Size = New System.Drawing.Size(32, 24)
        Me.mppn.TabIndex = 35
        Me.mppn.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'mppp
        '
        Me.mppp.Location = New System.Drawing.Point(16, 104)
        Me.mppp.Name = "mppp"
        Me.mppp.Size = New System.Drawing.Size(32, 24)
        Me.mppp.TabIndex = 34
        Me.mppp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Crimson
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label51.Location = New System.Drawing.Point(144, 152)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(24, 16)
        Me.Label51.TabIndex = 33
        Me.Label51.Text = "-"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Crimson
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label52.Location = New System.Drawing.Point(144, 168)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(24, 16)
        Me.Label52.TabIndex = 32
        Me.Label52.Text = "-"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Crimson
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label53.Location = New System.Drawing.Point(104, 152)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(24, 16)
        Me.Label53.TabIndex = 31
        Me.Label53.Text = "-"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Crimson
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label54.Location = New System.Drawing.Point(104, 168)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(24, 16)
        Me.Label54.TabIndex = 30
        Me.Label54.Text = "-"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Crimson
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label55.Location = New System.Drawing.Point(64, 152)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(24, 16)
        Me.Label55.TabIndex = 29
        Me.Label55.Text = "-"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Crimson
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label56.Location = New System.Drawing.Point(144, 64)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(24, 16)
        Me.Label56.TabIndex = 28
        Me.Label56.Text = "-"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Crimson
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label57.Location = New System.Drawing.Point(104, 64)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(24, 16)
        Me.Label57.TabIndex = 27
        Me.Label57.Text = "-"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Green
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label58.Location = New System.Drawing.Point(104, 184)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(24, 16)
        Me.Label58.TabIndex = 26
        Me.Label58.Text = "+"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Green
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label59.Location = New System.Drawing.Point(104, 80)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(24, 16)
        Me.Label59.TabIndex = 25
        Me.Label59.Text = "+"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Crimson
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label60.Location = New System.Drawing.Point(24, 152)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(24, 16)
        Me.Label60.TabIndex = 24
        Me.Label60.Text = "-"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Crimson
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label62.Location = New System.Drawing.Point(144, 184)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(24, 16)
        Me.Label62.TabIndex = 23
        Me.Label62.Text = "-"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Crimson
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label65.Location = New System.Drawing.Point(64, 184)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(24, 16)
        Me.Label65.TabIndex = 17
        Me.Label65.Text = "-"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Green
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label66.Location = New System.Drawing.Point(64, 168)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(24, 16)
        Me.Label66.TabIndex = 16
        Me.Label66.Text = "+"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Green
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label67.Location = New System.Drawing.Point(24, 184)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(24, 16)
        Me.Label67.TabIndex = 14
        Me.Label67.Text = "+"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.Green
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label68.Location = New System.Drawing.Point(24, 168)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(24, 16)
        Me.Label68.TabIndex = 13
        Me.Label68.Text = "+"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Crimson
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label69.Location = New System.Drawing.Point(144, 80)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(24, 16)
        Me.Label69.TabIndex = 11
        Me.Label69.Text = "-"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Green
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label70.Location = New System.Drawing.Point(144, 48)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(24, 16)
        Me.Label70.TabIndex = 9
        Me.Label70.Text = "+"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Green
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label71.Location = New System.Drawing.Point(104, 48)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(24, 16)
        Me.Label71.TabIndex = 6
        Me.Label71.Text = "+"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Crimson
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label72.Location = New System.Drawing.Point(64, 80)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(24, 16)
        Me.Label72.TabIndex = 5
        Me.Label72.Text = "-"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Green
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label73.Location = New System.Drawing.Point(64, 64)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(24, 16)
        Me.Label73.TabIndex = 4
        Me.Label73.Text = "+"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Green
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label74.Location = New System.Drawing.Point(64, 48)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(24, 16)
        Me.Label74.TabIndex = 3
        Me.Label74.Text = "+"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Green
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label75.Location = New System.Drawing.Point(24, 80)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(24, 16)
        Me.Label75.TabIndex = 2
        Me.Label75.Text = "+"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Green
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label76.Location = New System.Drawing.Point(24, 64)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(24, 16)
        Me.Label76.TabIndex = 1
        Me.Label76.Text = "+"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Green
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label77.Location = New System.Drawing.Point(24, 48)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(24, 16)
        Me.Label77.TabIndex = 0
        Me.Label77.Text = "+"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'data1
        '
        Me.data1.BackColor = System.Drawing.Color.Transparent
        Me.data1.Controls.Add(Me.lbl1_1)
        Me.data1.Controls.Add(Me.ChangeData1)
        Me.data1.Controls.Add(Me.Label38)
        Me.data1.Controls.Add(Me.Label39)
        Me.data1.Controls.Add(Me.mn)
        Me.data1.Controls.Add(Me.mp)
        Me.data1.Controls.Add(Me.Label45)
        Me.data1.Controls.Add(Me.Label48)
        Me.data1.Location = New System.Drawing.Point(232, 576)
        Me.data1.Name = "data1"
        Me.data1.Size = New System.Drawing.Size(344, 128)
        Me.data1.TabIndex = 4
        Me.data1.TabStop = False
        Me.data1.Text = "Data"
        Me.data1.Visible = False
        '
        'lbl1_1
        '
        Me.lbl1_1.Location = New System.Drawing.Point(96, 48)
        Me.lbl1_1.Name = "lbl1_1"
        Me.lbl1_1.Size = New System.Drawing.Size(224, 16)
        Me.lbl1_1.TabIndex = 50
        '
        'ChangeData1
        '
        Me.ChangeData1.BackColor = System.Drawing.Color.SeaGreen
        Me.ChangeData1.Cursor = System.Windows.Forms.Cursors.PanNW
        Me.ChangeData1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeData1.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ChangeData1.Location = New System.Drawing.Point(280, 104)
        Me.ChangeData1.Name = "ChangeData1"
        Me.ChangeData1.Size = New System.Drawing.Size(56, 20)
        Me.ChangeData1.TabIndex = 1
        Me.ChangeData1.Text = "Change"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(24, 24)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(96, 16)
        Me.Label38.TabIndex = 44
        Me.Label38.Text = "Test Results"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(96, 80)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(64, 16)
        Me.Label39.TabIndex = 43
        Me.Label39.Text = "Cell counts"
        '
        'mn
        '
        Me.mn.Location = New System.Drawing.Point(56, 80)
        Me.mn.Name = "mn"
        Me.mn.Size = New System.Drawing.Size(32, 24)
        Me.mn.TabIndex = 35
        Me.mn.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'mp
        '
        Me.mp.Location = New System.Drawing.Point(16, 80)
        Me.mp.Name = "mp"
        Me.mp.Size = New System.Drawing.Size(32, 24)
        Me.mp.TabIndex = 34
        Me.mp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Crimson
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label45.Location = New System.Drawing.Point(64, 48)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(24, 16)
        Me.Label45.TabIndex = 27
        Me.Label45.Text = "-"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Green
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label48.Location = New System.Drawing.Point(24, 48)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(24, 16)
        Me.Label48.TabIndex = 3
        Me.Label48.Text = "+"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ChangeInitsSrc
        '
        Me.ChangeInitsSrc.BackColor = System.Drawing.Color.SeaGreen
        Me.ChangeInitsSrc.Cursor = System.Windows.Forms.Cursors.PanWest
        Me.ChangeInitsSrc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeInitsSrc.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ChangeInitsSrc.Location = New System.Drawing.Point(280, 48)
        Me.ChangeInitsSrc.Name = "ChangeInitsSrc"
        Me.ChangeInitsSrc.Size = New System.Drawing.Size(56, 20)
        Me.ChangeInitsSrc.TabIndex = 1
        Me.ChangeInitsSrc.Text = "Change"
        '
        'WinBUGSGeneratedInitsGrp
        '
        Me.WinBUGSGeneratedInitsGrp.Controls.Add(Me.Label2)
        Me.WinBUGSGeneratedInitsGrp.Controls.Add(Me.ChangeInitsSrc)
        Me.WinBUGSGeneratedInitsGrp.Location = New System.Drawing.Point(464, 560)
        Me.WinBUGSGeneratedInitsGrp.Name = "WinBUGSGeneratedInitsGrp"
        Me.WinBUGSGeneratedInitsGrp.Size = New System.Drawing.Size(344, 72)
        Me.WinBUGSGeneratedInitsGrp.TabIndex = 6
        Me.WinBUGSGeneratedInitsGrp.TabStop = False
        Me.WinBUGSGeneratedInitsGrp.Text = "Initial Values"
        Me.WinBUGSGeneratedInitsGrp.Visible = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(264, 16)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Initial values will be WinBUGS-generated"
        '
        'lbl2_2
        '
        Me.lbl2_2.Location = New System.Drawing.Point(184, 64)
        Me.lbl2_2.Name = "lbl2_2"
        Me.lbl2_2.Size = New System.Drawing.Size(136, 16)
        Me.lbl2_2.TabIndex = 51
        '
        'lbl1_2
        '
        Me.lbl1_2.Location = New System.Drawing.Point(184, 48)
        Me.lbl1_2.Name = "lbl1_2"
        Me.lbl1_2.Size = New System.Drawing.Size(136, 16)
        Me.lbl1_2.TabIndex = 50
        '
        'ChangeData2
        '
        Me.ChangeData2.BackColor = System.Drawing.Color.SeaGreen
        Me.ChangeData2.Cursor = System.Windows.Forms.Cursors.PanNW
        Me.ChangeData2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeData2.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ChangeData2.Location = New System.Drawing.Point(280, 120)
        Me.ChangeData2.Name = "ChangeData2"
        Me.ChangeData2.Size = New System.Drawing.Size(56, 20)
        Me.ChangeData2.TabIndex = 1
        Me.ChangeData2.Text = "Change"
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Green
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label34.Location = New System.Drawing.Point(104, 64)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(24, 16)
        Me.Label34.TabIndex = 47
        Me.Label34.Text = "+"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Crimson
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label32.Location = New System.Drawing.Point(144, 48)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(24, 16)
        Me.Label32.TabIndex = 46
        Me.Label32.Text = "-"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Crimson
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label31.Location = New System.Drawing.Point(64, 64)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(24, 16)
        Me.Label31.TabIndex = 45
        Me.Label31.Text = "-"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(24, 24)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(96, 16)
        Me.Label28.TabIndex = 44
        Me.Label28.Text = "Tests Results"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(176, 88)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(72, 16)
        Me.Label30.TabIndex = 43
        Me.Label30.Text = "Cell counts"
        '
        'mnn
        '
        Me.mnn.Location = New System.Drawing.Point(136, 88)
        Me.mnn.Name = "mnn"
        Me.mnn.Size = New System.Drawing.Size(32, 24)
        Me.mnn.TabIndex = 37
        Me.mnn.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'mnp
        '
        Me.mnp.Location = New System.Drawing.Point(96, 88)
        Me.mnp.Name = "mnp"
        Me.mnp.Size = New System.Drawing.Size(32, 24)
        Me.mnp.TabIndex = 36
        Me.mnp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'mpn
        '
        Me.mpn.Location = New System.Drawing.Point(56, 88)
        Me.mpn.Name = "mpn"
        Me.mpn.Size = New System.Drawing.Size(32, 24)
        Me.mpn.TabIndex = 35
        Me.mpn.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'mpp
        '
        Me.mpp.Location = New System.Drawing.Point(16, 88)
        Me.mpp.Name = "mpp"
        Me.mpp.Size = New System.Drawing.Size(32, 24)
        Me.mpp.TabIndex = 34
        Me.mpp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Crimson
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label46.Location = New System.Drawing.Point(144, 64)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(24, 16)
        Me.Label46.TabIndex = 28
        Me.Label46.Text = "-"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Crimson
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label47.Location = New System.Drawing.Point(104, 48)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(24, 16)
        Me.Label47.TabIndex = 27
        Me.Label47.Text = "-"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Green
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label61.Location = New System.Drawing.Point(64, 48)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(24, 16)
        Me.Label61.TabIndex = 3
        Me.Label61.Text = "+"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Green
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label63.Location = New System.Drawing.Point(24, 64)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(24, 16)
        Me.Label63.TabIndex = 1
        Me.Label63.Text = "+"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Green
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label64.Location = New System.Drawing.Point(24, 48)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(24, 16)
        Me.Label64.TabIndex = 0
        Me.Label64.Text = "+"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'data2
        '
        Me.data2.BackColor = System.Drawing.Color.Transparent
        Me.data2.Controls.Add(Me.lbl2_2)
        Me.data2.Controls.Add(Me.lbl1_2)
        Me.data2.Controls.Add(Me.Label34)
        Me.data2.Controls.Add(Me.Label32)
        Me.data2.Controls.Add(Me.Label31)
        Me.data2.Controls.Add(Me.Label28)
        Me.data2.Controls.Add(Me.Label30)
        Me.data2.Controls.Add(Me.mnn)
        Me.data2.Controls.Add(Me.mnp)
        Me.data2.Controls.Add(Me.mpn)
        Me.data2.Controls.Add(Me.mpp)
        Me.data2.Controls.Add(Me.Label46)
        Me.data2.Controls.Add(Me.Label47)
        Me.data2.Controls.Add(Me.Label61)
        Me.data2.Controls.Add(Me.Label63)
        Me.data2.Controls.Add(Me.Label64)
        Me.data2.Controls.Add(Me.ChangeData2)
        Me.data2.Location = New System.Drawing.Point(528, 584)
        Me.data2.Name = "data2"
        Me.data2.Size = New System.Drawing.Size(344, 144)
        Me.data2.TabIndex = 3
        Me.data2.TabStop = False
        Me.data2.Text = "Data"
        Me.data2.Visible = False
        '
        'PageTitleBox
        '
        Me.PageTitleBox.Controls.Add(Me.YourPageTitle)
        Me.PageTitleBox.Controls.Add(Me.NoPageTitle)
        Me.PageTitleBox.Controls.Add(Me.OutputFilePath)
        Me.PageTitleBox.Controls.Add(Me.AltPageTitle)
        Me.PageTitleBox.Location = New System.Drawing.Point(16, 112)
        Me.PageTitleBox.Name = "PageTitleBox"
        Me.PageTitleBox.Size = New System.Drawing.Size(344, 120)
        Me.PageTitleBox.TabIndex = 42
        Me.PageTitleBox.TabStop = False
        Me.PageTitleBox.Text = "Analysis/Output page Title"
        '
        'YourPageTitle
        '
        Me.YourPageTitle.Location = New System.Drawing.Point(16, 72)
        Me.YourPageTitle.Name = "YourPageTitle"
        Me.YourPageTitle.Size = New System.Drawing.Size(16, 24)
        Me.YourPageTitle.TabIndex = 5
        '
        'NoPageTitle
        '
        Me.NoPageTitle.Location = New System.Drawing.Point(16, 48)
        Me.NoPageTitle.Name = "NoPageTitle"
        Me.NoPageTitle.Size = New System.Drawing.Size(168, 24)
        Me.NoPageTitle.TabIndex = 4
        Me.NoPageTitle.Text = "[no title]"
        '
        'OutputFilePath
        '
        Me.OutputFilePath.Checked = True
        Me.OutputFilePath.Location = New System.Drawing.Point(16, 24)
        Me.OutputFilePath.Name = "OutputFilePath"
        Me.OutputFilePath.Size = New System.Drawing.Size(168, 24)
        Me.OutputFilePath.TabIndex = 3
        Me.OutputFilePath.TabStop = True
        Me.OutputFilePath.Text = "[output file path]"
        '
        'AltPageTitle
        '
        Me.AltPageTitle.BackColor = System.Drawing.SystemColors.HighlightText
        Me.AltPageTitle.Enabled = False
        Me.AltPageTitle.Location = New System.Drawing.Point(32, 72)
        Me.AltPageTitle.Name = "AltPageTitle"
        Me.AltPageTitle.Size = New System.Drawing.Size(232, 20)
        Me.AltPageTitle.TabIndex = 2
        Me.AltPageTitle.Text = ""
        '
        'panel
        '
        Me.panel.BackColor = System.Drawing.Color.Cornsilk
        Me.panel.Controls.Add(Me.InitialValues)
        Me.panel.Controls.Add(Me.lblSpec1Beta)
        Me.panel.Controls.Add(Me.data2)
        Me.panel.Controls.Add(Me.data3)
        Me.panel.Controls.Add(Me.lblSpec2)
        Me.panel.Controls.Add(Me.lblSens3)
        Me.panel.Controls.Add(Me.lblSens2)
        Me.panel.Controls.Add(Me.ChangeTest3)
        Me.panel.Controls.Add(Me.ChangeTest2)
        Me.panel.Controls.Add(Me.lblTTest3)
        Me.panel.Controls.Add(Me.lblTTest2)
        Me.panel.Controls.Add(Me.lbl0Test3)
        Me.panel.Controls.Add(Me.lbl0Test2)
        Me.panel.Controls.Add(Me.lblSpec1)
        Me.panel.Controls.Add(Me.lblSens1)
        Me.panel.Controls.Add(Me.lblSpec3)
        Me.panel.Controls.Add(Me.ChangeTest1)
        Me.panel.Controls.Add(Me.VSens1)
        Me.panel.Controls.Add(Me.VSpec1)
        Me.panel.Controls.Add(Me.VSens2)
        Me.panel.Controls.Add(Me.VSpec2)
        Me.panel.Controls.Add(Me.VSens3)
        Me.panel.Controls.Add(Me.VSpec3)
        Me.panel.Controls.Add(Me.Ok)
        Me.panel.Controls.Add(Me.Label1)
        Me.panel.Controls.Add(Me.TechnicalSettings)
        Me.panel.Controls.Add(Me.lblSens1Beta)
        Me.panel.Controls.Add(Me.PageTitleBox)
        Me.panel.Controls.Add(Me.lblSens2Beta)
        Me.panel.Controls.Add(Me.lblSpec2Beta)
        Me.panel.Controls.Add(Me.lblSens3Beta)
        Me.panel.Controls.Add(Me.lblSpec3Beta)
        Me.panel.Controls.Add(Me.lblTPrev)
        Me.panel.Controls.Add(Me.Label5)
        Me.panel.Controls.Add(Me.VPrev)
        Me.panel.Controls.Add(Me.lbl0Test1)
        Me.panel.Controls.Add(Me.ChangePrev)
        Me.panel.Controls.Add(Me.lbl0Prev)
        Me.panel.Controls.Add(Me.Label9)
        Me.panel.Controls.Add(Me.lblTTest1)
        Me.panel.Controls.Add(Me.data1)
        Me.panel.Controls.Add(Me.WinBUGSGeneratedInitsGrp)
        Me.panel.Location = New System.Drawing.Point(40, 40)
        Me.panel.Name = "panel"
        Me.panel.Size = New System.Drawing.Size(880, 760)
        Me.panel.TabIndex = 43
        '
        'ReviewParms
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(960, 857)
        Me.Controls.Add(Me.panel)
        Me.Menu = Me.MainMenu
        Me.Name = "ReviewParms"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Problem description"
        Me.TechnicalSettings.ResumeLayout(False)
        Me.InitialValues.ResumeLayout(False)
        Me.data3.ResumeLayout(False)
        Me.data1.ResumeLayout(False)
        Me.WinBUGSGeneratedInitsGrp.ResumeLayout(False)
        Me.data2.ResumeLayout(False)
        Me.PageTitleBox.ResumeLayout(False)
        Me.panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
