''' <summary>
''' Summarises a problem's settings: the prevalence prior and each test's sensitivity and
''' specificity beta priors, showing both the parameters and the mean and standard deviation, plus
''' the data grid, the Gibbs sampler settings and where starting values come from. Load reads shared
''' values such as NTests, nchains, UsedTest and WinBUGSGeneratedInits, hides rows for absent tests
''' and chains, and moves group boxes to close the gaps. Each Change button stores a code in
''' changeparm and sets DialogResult to OK, so the code showing the form can tell which part to
''' edit. Ok sets OK only after an output file has been chosen through SaveAs.
''' </summary>
Public Class ReviewParms

    ''' <summary>
    ''' Holds the code of the part the user asked to edit: 0 is prevalence, 1 to 3 a test, 4
    ''' technical settings, 5 data, 6 the WinBUGS-inits switch, 201 the inits source and 301 to 305
    ''' one chain. Ok leaves it unchanged, so after Ok it still holds 1 on a fresh form.
    ''' </summary>
    Public changeparm As Integer = 1
    ''' <summary>
    ''' Cleared at the end of Load, so the page-title radio buttons are restored from saved settings
    ''' only on the first load.
    ''' </summary>
    Public FirstLoad As Boolean = True

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub ReviewParms_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' These are character limits for shortened labels: 50 for row titles, 34 when the data
        ' grid has a single test column and 21 when it has several.
        Dim colw1 As Integer = 21
        Dim colw2 As Integer = 34
        Dim labelw As Integer = 50
        Dim initsX As Integer = 16
        Const dataX As Integer = 16
        ' The default position and height fit three tests; the branches below shrink them for
        ' fewer tests.
        Dim initsY As Integer = 528
        Dim techX As Integer = 376
        Dim techY As Integer = 584
        Dim dataY As Integer = 248
        Dim initsW As Integer = 344
        Dim initsH As Integer = 192
        Dim ch1X As Integer = 88
        Dim ch1Y As Integer = 16

        'diseaseLabel
        DefineLabel(lblTPrev.Text, prev.label, "Prevalence", labelw)


        ' test 1
        DefineLabel(lblTTest1.Text, UsedTest(0).label, "Test 1", labelw)
        ' Each beta prior is shown as "( a=..., b=...);  m=..., s=...", built by VerbatimBetaParms
        ' from whichever pair defined it.
        VPrev.Text = VerbatimBetaParms(prev.prev.DefinedThroughMoments, prev.prev.mu, prev.prev.sigma, prev.prev.alpha, prev.prev.beta)
        VSens1.Text = VerbatimBetaParms(UsedTest(0).sens.DefinedThroughMoments, UsedTest(0).sens.mu, UsedTest(0).sens.sigma, UsedTest(0).sens.alpha, UsedTest(0).sens.beta)
        VSpec1.Text = VerbatimBetaParms(UsedTest(0).spec.DefinedThroughMoments, UsedTest(0).spec.mu, UsedTest(0).spec.sigma, UsedTest(0).spec.alpha, UsedTest(0).spec.beta)

        ' test 2
        If NTests >= 2 Then
            DefineLabel(lblTTest2.Text, UsedTest(1).label, "Test 2", labelw)
            VSens2.Text = VerbatimBetaParms(UsedTest(1).sens.DefinedThroughMoments, UsedTest(1).sens.mu, UsedTest(1).sens.sigma, UsedTest(1).sens.alpha, UsedTest(1).sens.beta)
            VSpec2.Text = VerbatimBetaParms(UsedTest(1).spec.DefinedThroughMoments, UsedTest(1).spec.mu, UsedTest(1).spec.sigma, UsedTest(1).spec.alpha, UsedTest(1).spec.beta)
        Else
            ' With fewer than two tests, every control tied to test 2 is hidden, including its
            ' starting-value cells for all five chains.
            lblSens2.Visible = False
            lblSpec2.Visible = False
            lbl0Test2.Visible = False
            lblTTest2.Visible = False
            lblSens2Beta.Visible = False
            lblSpec2Beta.Visible = False
            VSens2.Visible = False
            VSpec2.Visible = False
            ChangeTest2.Visible = False
            s20ch1.Visible = False
            c20ch1.Visible = False
            s20ch2.Visible = False
            c20ch2.Visible = False
            s20ch3.Visible = False
            c20ch3.Visible = False
            s20ch4.Visible = False
            c20ch4.Visible = False
            s20ch5.Visible = False
            c20ch5.Visible = False
        End If

        'test 3
        If NTests >= 3 Then
            DefineLabel(lblTTest3.Text, UsedTest(2).label, "Test 3", labelw)
            VSens3.Text = VerbatimBetaParms(UsedTest(2).sens.DefinedThroughMoments, UsedTest(2).sens.mu, UsedTest(2).sens.sigma, UsedTest(2).sens.alpha, UsedTest(2).sens.beta)
            VSpec3.Text = VerbatimBetaParms(UsedTest(2).spec.DefinedThroughMoments, UsedTest(2).spec.mu, UsedTest(2).spec.sigma, UsedTest(2).spec.alpha, UsedTest(2).spec.beta)
        Else
            lblSens3.Visible = False
            lblSpec3.Visible = False
            lbl0Test3.Visible = False
            lblTTest3.Visible = False
            lblSens3Beta.Visible = False
            lblSpec3Beta.Visible = False
            VSens3.Visible = False
            VSpec3.Visible = False
            ChangeTest3.Visible = False
            s30ch1.Visible = False
            c30ch1.Visible = False
            s30ch2.Visible = False
            c30ch2.Visible = False
            s30ch3.Visible = False
            c30ch3.Visible = False
            s30ch4.Visible = False
            c30ch4.Visible = False
            s30ch5.Visible = False
            c30ch5.Visible = False
        End If

        '           param  grids -----------------------
        If NTests = 1 Then
            ' With one test the initial-values box moves up 136 to y=392 and is 128 high; with two
            ' tests it moves up 120 to y=408 and is 160 high. Three tests keep y=528 and height
            ' 192.
            initsY -= 136
            techY = 288
            initsH = 128
        ElseIf NTests = 2 Then
            initsY -= 120
            techY = 376
            initsH = 160

        End If

        '                -------------------   data
        If NTests = 1 Then
            ' Only one of the three data grids is shown, chosen by the test count; any count other
            ' than 1 or 2 falls through to the three-test grid.
            data1.Location = New Drawing.Point(dataX, dataY)
            data1.Visible = True
            DefineLabel(lbl1_1.Text, UsedTest(0).label, "Test 1", colw2)
        ElseIf NTests = 2 Then
            data2.Location = New Drawing.Point(dataX, dataY)
            data2.Visible = True
            DefineLabel(lbl1_2.Text, UsedTest(0).label, "Test 1", colw1)
            DefineLabel(lbl2_2.Text, UsedTest(1).label, "Test 2", colw1)
        Else
            data3.Location = New Drawing.Point(dataX, dataY)
            data3.Visible = True
            DefineLabel(lbl1a_3.Text, UsedTest(0).label, "Test 1", colw1)
            DefineLabel(lbl2a_3.Text, UsedTest(1).label, "Test 2", colw1)
            DefineLabel(lbl3a_3.Text, UsedTest(2).label, "Test 3", colw1)
            ' The three-test grid has a second row of column headers, which reuses the first row's
            ' shortened titles.
            lbl1b_3.Text = lbl1a_3.Text
            lbl2b_3.Text = lbl2a_3.Text
            lbl3b_3.Text = lbl3a_3.Text
        End If

        ' gibbs Settings

        If Not WinBUGSGeneratedInits Then
            ' The starting-value grids for tests 2 and 3 are needed only when the user supplies
            ' starting values, not when WinBUGS generates them.
            If NTests >= 2 Then
                s20.Visible = True
                c20.Visible = True
                If NTests >= 3 Then
                    s30.Visible = True
                    c30.Visible = True
                End If
            End If
        End If

        ' For nchains outside 1 to 5 no branch matches, and the label's current text becomes the
        ' start of the sentence.
        If nchains = 1 Then
            lblGibbs.Text = "One chain run for"
        ElseIf nchains = 2 Then
            lblGibbs.Text = "Two chains run for"
        ElseIf nchains = 3 Then
            lblGibbs.Text = "Three chains run for"
        ElseIf nchains = 4 Then
            lblGibbs.Text = "Four chains run for"
        ElseIf nchains = 5 Then
            lblGibbs.Text = "Five chains run for"
        End If
        ' Example: two chains, NIter 5000 and BurnIn 1000 give "Two chains run for 5000 iterations
        ' each after a burn-in of 1000 iterations".
        lblGibbs.Text = lblGibbs.Text & " " & NIter & " iterations"
        If nchains > 1 Then lblGibbs.Text = lblGibbs.Text & " each"
        lblGibbs.Text = lblGibbs.Text & " after a burn-in of " & BurnIn & " iterations"

        ' Zero or a negative value is shown as no thinning.
        If thinning > 0 Then
            lblThinning.Text = "Thinning: " & thinning
        Else
            lblThinning.Text = "No thinning"
        End If
        ' The group sits at y = 288, 376 or 584 for one, two or three tests.
        TechnicalSettings.Location = New Drawing.Point(techX, techY)

        ' starting values

        If Not WinBUGSGeneratedInits Then
            ' There is one Change button per chain in use; ChangeCh1 is handled apart because it
            ' also moves.
            ChangeCh2.Visible = (nchains >= 2)
            ChangeCh3.Visible = (nchains >= 3)
            ChangeCh4.Visible = (nchains >= 4)
            ChangeCh5.Visible = (nchains >= 5)
            If nchains = 1 Then
                ch1X = 288
                If NTests = 1 Then
                    ch1Y = 104
                ElseIf NTests = 2 Then
                    ch1Y = 136
                ElseIf NTests = 3 Then
                    ch1Y = 168
                End If
            End If
            ' With one chain the button moves to x=288, at y=104, 136 or 168 for one, two or three
            ' tests. Otherwise it stays at (88, 16).
            ChangeCh1.Location = New Drawing.Point(ch1X, ch1Y)
        End If

        If Not WinBUGSGeneratedInits Then
            ' A single chain gets no chain1 heading; from two chains on, a heading is shown for
            ' each chain in use.
            chain1.Visible = (nchains > 1)
            chain2.Visible = (nchains >= 2)
            chain3.Visible = (nchains >= 3)
            chain4.Visible = (nchains >= 4)
            chain5.Visible = (nchains >= 5)
        End If


        If Not WinBUGSGeneratedInits Then
            InitialValues.Visible = True
            InitialValues.Location = New Drawing.Point(initsX, initsY)
            InitialValues.Size = New Drawing.Size(initsW, initsH)
            WinBUGSGeneratedInitsGrp.Visible = False

            ' Shows the same headings and buttons as above for two or more chains, now after the
            ' initial-values box is made visible.
            If nchains > 1 Then
                chain1.Visible = True
                chain2.Visible = True
                ChangeCh2.Visible = True
                If nchains >= 3 Then chain3.Visible = True : ChangeCh3.Visible = True
                If nchains >= 4 Then chain4.Visible = True : ChangeCh4.Visible = True
                If nchains >= 5 Then chain5.Visible = True : ChangeCh5.Visible = True
            End If
        Else
            ' When WinBUGS makes the starting values, its notice group takes the initial-values
            ' box's place and size slot.
            WinBUGSGeneratedInitsGrp.Visible = True
            WinBUGSGeneratedInitsGrp.Location = New Drawing.Point(initsX, initsY)
            InitialValues.Visible = False
        End If
        ' PageTitleEqOutputFilePath wins over a stored title; an empty PageTitle selects the
        ' no-title option.
        If RevisitingProblem And FirstLoad Then
            If PageTitleEqOutputFilePath Then
                OutputFilePath.Checked = True
            ElseIf PageTitle.Length <> 0 Then
                YourPageTitle.Checked = True
                AltPageTitle.Text = PageTitle
            Else
                NoPageTitle.Checked = True
            End If
        End If
        FirstLoad = False

    End Sub


    Private Sub Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ok.Click
        ' The file name is set only through SaveAs, so Ok stays blocked until a location has been
        ' chosen there.
        If Len(SaveFileDialog.FileName) = 0 Then
            MsgBox("Please select output location (through top menu).")
        Else
            ' When the form is shown with ShowDialog, setting DialogResult closes it and returns
            ' OK to the caller.
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

    ''' <summary>
    ''' m and s are used only when the prior was defined through its moments; otherwise both are
    ''' derived from alpha and beta. All four values are rounded to four decimals.
    ''' </summary>
    Private Function VerbatimBetaParms(ByVal DefinedThroughMoments As Boolean, ByVal m As String, ByVal s As String, ByVal a As String, ByVal b As String) As String
        Dim Dalpha As Double = CDbl(a)
        Dim Dbeta As Double = CDbl(b)
        Dim m2, s2 As Double
        Dim dg As Integer = 4

        If Not DefinedThroughMoments Then
            ' Example: a=2, b=8 give m=2/10=0.2 and s=sqrt(16/11)/10, about 0.1206, so the text is
            ' "( a=2, b=8);  m=0.2, s=0.1206".
            m2 = Dalpha / (Dalpha + Dbeta)
            s2 = Math.Sqrt(Dalpha * Dbeta / (Dalpha + Dbeta + 1)) / (Dalpha + Dbeta)
        Else
            m2 = CDbl(m)
            s2 = CDbl(s)
        End If

        Return "( a=" & Math.Round(Dalpha, dg) & ", b=" & Math.Round(Dbeta, dg) & ");  m=" & Math.Round(m2, dg) & ", s=" & Math.Round(s2, dg)
    End Function

    ''' <summary>
    ''' Text longer than maxl is cut to maxl-3 characters, trailing spaces removed, and "..."
    ''' appended, so the result is at most maxl long. Example: a 60-character title with maxl 50
    ''' keeps 47 characters plus "...".
    ''' </summary>
    Private Function ShortTxt(ByVal txt As String, ByVal maxl As Integer) As String
        If Len(txt) > maxl Then
            Return RTrim(Mid(txt, 1, maxl - 3)) & "..."
        Else : Return txt
        End If
    End Function

    Private Sub ChangePrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangePrev.Click
        ' Every Change button closes the form with OK in the same way; only the stored code
        ' differs.
        changeparm = 0
        Me.DialogResult = DialogResult.OK

    End Sub

    Private Sub ChangeTest1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeTest1.Click
        changeparm = 1
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub ChangeTest2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeTest2.Click
        changeparm = 2
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub ChangeTest3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeTest3.Click
        changeparm = 3
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub ChangeTech_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeTech.Click
        changeparm = 4
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub ChangeData1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeData1.Click
        ' All three data buttons share code 5, because only one of the three grids is visible at a
        ' time.
        changeparm = 5
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub ChangeData2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeData2.Click
        changeparm = 5
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub ChangeData3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeData3.Click
        changeparm = 5
        Me.DialogResult = DialogResult.OK
    End Sub


    Private Sub UseWBInstead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UseWBInstead.Click
        changeparm = 6
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub ChangeInitsSrc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeInitsSrc.Click
        changeparm = 201
        Me.DialogResult = DialogResult.OK
    End Sub


    Private Sub ChangeCh1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeCh1.Click
        changeparm = 301
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub ChangeCh2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeCh2.Click
        changeparm = 302
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub ChangeCh3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeCh3.Click
        changeparm = 303
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub ChangeCh4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeCh4.Click
        changeparm = 304
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub ChangeCh5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeCh5.Click
        changeparm = 305
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' An empty test label falls back to the generic name, such as "Test 2", which is never
    ''' shortened.
    ''' </summary>
    Private Sub DefineLabel(ByRef target As String, ByVal testlabel As String, ByVal defaultlabel As String, ByVal maxl As Integer)
        If testlabel.Length > 0 Then
            target = ShortTxt(testlabel, maxl)
        Else
            target = defaultlabel
        End If
    End Sub

    Private Sub SaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAs.Click
        ' open file name dialog and ask for output file
        SaveFileDialog.Filter = "ODC file [WinBugs output] (*.odc)|*.odc"
        SaveFileDialog.ShowDialog()
        ' The save dialog can change the process's current directory; this puts it back to CWD so
        ' later relative paths still resolve.
        ChDir(CWD)
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        ' Opens the manual path with the shell, so whatever program is registered for that file
        ' type opens it.
        System.Diagnostics.Process.Start(InstructionsManual)
    End Sub

    Private Sub PageTitle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Reveals the title box and moves focus to it so a title can be typed at once.
        AltPageTitle.Visible = True
        AltPageTitle.Focus()
    End Sub

    Private Sub YourTitle_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles YourPageTitle.CheckedChanged
        ' The title box is editable only while the own-title option is checked; grey marks it as
        ' unused.
        AltPageTitle.Enabled = YourPageTitle.Checked
        If YourPageTitle.Checked Then
            AltPageTitle.BackColor = Color.White
        Else
            AltPageTitle.BackColor = Color.LightGray
        End If
    End Sub

End Class
