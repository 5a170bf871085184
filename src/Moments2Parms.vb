' Converts a Beta prior's mean and standard deviation into its alpha and beta parameters, and
' shows existing parameters back as moments. Public fields carry values in and out: Load reads
' alpha, beta, DefinedThroughMoments, LastMu and LastSigma to fill the mu and sigma cells, and Ok
' writes alpha and beta. AnyChange records whether the cells were edited, so that Ok recomputes
' the parameters only when needed.
Imports VB = Microsoft.VisualBasic
Public Class Moments2Parms
    Inherits System.Windows.Forms.Form
    Public alpha As Double
    Public beta As Double
    ''' <summary>
    ''' True when the cells hold user-entered moments. Ok then recomputes alpha and beta; when it is
    ''' False, Ok leaves them untouched.
    ''' </summary>
    Public AnyChange As Boolean
    Public parm As String   'Label for parameter printed in panel.
    Public testno As Integer  'Label is "Test # " & testno


    Public testlabel As String 'Alternatively, can put here a test label

    Public LastMu As String    'Last moments specified by user at this invocation 
    Public LastSigma As String 'of form
    Public DefinedThroughMoments As Boolean 'Indicates previous invocation defined ab
#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

    Private Sub Moments2Parms_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Dim mean, s As Double
    Dim ParmsDefinedByMoments As Boolean
        ParmsDefinedByMoments = False

        ' A test number of 0 shows the bare parameter label; otherwise the test label, or "Test #
        ' n", goes in front.
        If testno = 0 Then
            Me.parmLabel.Text = parm
        Else
            If Len(testlabel) > 0 Then
                Me.parmLabel.Text = testlabel & " " & parm
            Else
                Me.parmLabel.Text = "Test # " & testno & " " & parm
            End If
        End If

        'If Moments to Parameters conversion had been previously performed,
        'fill message with original moment specifications

        If Not DefinedThroughMoments Then
            ' Inverts the Beta moments: mean a/(a+b), s.d. sqrt(ab/(a+b+1))/(a+b). For example,
            ' a=b=12 gives mean 0.5 and s.d. sqrt(144/25)/24 = 0.1.
            If alpha > 0 And beta > 0 Then
                mean = alpha / (alpha + beta)
                s = Math.Sqrt(alpha * beta / (alpha + beta + 1)) / (alpha + beta)
                Me.mu.Text = mean
                Me.sigma.Text = s
            Else
                ' With no valid parameters, the moments typed at the last use of the form are
                ' restored. A non-empty mean marks the cells as user input, so Ok will convert
                ' them again.
                Me.mu.Text = LastMu
                Me.sigma.Text = LastSigma
                If Me.mu.TextLength > 0 Then ParmsDefinedByMoments = True
            End If
        End If


        ' Filling the cells above fires the TextChanged handlers, which set AnyChange. This reset
        ' keeps computed moments from counting as an edit.
        AnyChange = False
        If ParmsDefinedByMoments Then AnyChange = True
    End Sub

    Private Sub mu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mu.TextChanged
        AnyChange = True
    End Sub

    Private Sub Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ok.Click
    Dim ForbiddenChar As Boolean
    Dim ErrorMsg As String
    Dim mu, sigma As Double

        ErrorMsg = String.Empty

        ' Both cells emptied by hand are ignored, as after Clear.
        If Me.mu.TextLength = 0 And Me.sigma.TextLength = 0 Then AnyChange = False
        ' When nothing changed, the form closes and alpha and beta keep their incoming values.
        If Me.AnyChange Then
            If VB.IsNumeric(Me.mu.Text) And VB.IsNumeric(Me.sigma.Text) Then
                ForbiddenChar = ForbiddenDecimalCharacter(Me.mu.Text, Me.sigma.Text)
                If Not ForbiddenChar Then
                    ' Implicit string-to-Double conversion, made only after the IsNumeric and
                    ' decimal-character checks pass.
                    mu = Me.mu.Text
                    sigma = Me.sigma.Text

                    If mu <= 0 Or mu >= 1 Then
                        ErrorMsg = "Prior mean must be between 0 and 1."
                    Else
                        If sigma <= 0 Then
                            ErrorMsg = "Prior s.d. must be strictly positive."
                        Else
                            ' Method of moments: alpha = mu^2(1-mu)/sigma^2 - mu and beta =
                            ' alpha(1/mu - 1). With mu 0.5 and sigma 0.1, alpha = 12.5 - 0.5 = 12
                            ' and beta = 12. With sigma 0.6, alpha is about 0.35 - 0.5, which is
                            ' below zero and is rejected.
                            alpha = mu * mu * (1 - mu) / sigma / sigma - mu
                            beta = alpha * (1 / mu - 1)
                            If alpha <= 0 Or beta <= 0 Then
                                ErrorMsg = "Prior mean and s.d given lead to improper" & vbNewLine & _
                                "alpha and beta values: s.d. is too large" & vbNewLine & _
                                "for the mean specified."
                            Else
                                ' The form closes only for a valid pair. On any error it stays
                                ' open so the entry can be corrected.
                                Me.Close()
                            End If
                        End If
                    End If
                End If
            Else
                ErrorMsg = "Both prior mean and s.d. must be numeric."
            End If
        Else
            Me.Close()
        End If

        If ForbiddenChar Or VB.Len(ErrorMsg) > 0 Then
                PopUpErrorMsg(ForbiddenChar, ErrorMsg, "Invalid entry", False)
        End If

    End Sub

    Private Sub Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clear.Click
        Me.mu.Text = String.Empty
        Me.sigma.Text = String.Empty
        ' Emptied cells count as no change, so Ok keeps the incoming alpha and beta.
        AnyChange = False

    End Sub

    Private Sub sigma_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sigma.TextChanged

        AnyChange = True

    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        System.Diagnostics.Process.Start(InstructionsManual)
    End Sub

End Class
