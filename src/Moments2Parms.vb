' Converts between the alpha and beta parameters of a beta-distribution prior and that prior's
' mean and standard deviation. The caller sets the public fields before showing the dialog. On
' load, the mean and s.d. boxes are computed from alpha and beta, or filled from LastMu and
' LastSigma when either parameter is empty. Text edits set AnyChange, and OK then turns the
' entered moments back into alpha and beta and writes them to the public fields.
Option Strict On
Public Class Moments2Parms

    Public alpha As String, beta As String
    Public LastMu As String, LastSigma As String
    Public AnyChange As Boolean, parm As String
    Public testno As Integer, testlabel As String = String.Empty, varname As String = String.Empty
    Public DefinedThroughMoments As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub Moments2Parms_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim meanX As Double, sdX As Double, alphaSt As Double, betaSt As Double
        Dim suffix As String = String.Empty
        Dim NotDyn As Boolean = False

        If varname.Length > 0 Then suffix = " [" & varname & "]"
        If testno = 0 Then
            parmLabel.Text = parm
        Else
            If testlabel.Length > 0 Then
                parmLabel.Text = testlabel & " " & parm & suffix
            Else
                parmLabel.Text = "Test # " & CStr(testno) & " " & parm & _
                suffix
            End If
        End If

        If Not DefinedThroughMoments Then
            mu.Text = String.Empty : sigma.Text = String.Empty
            If Len(alpha) > 0 And Len(beta) > 0 Then
                alphaSt = CDbl(alpha) : betaSt = CDbl(beta)
                If alphaSt > 0.0# And betaSt > 0.0# Then
                    ' Beta-distribution moments: for alpha=2, beta=3 the mean is 2/5=0.4 and the
                    ' s.d. is sqrt(6/6)/5=0.2.
                    meanX = alphaSt / (alphaSt + betaSt)
                    sdX = Math.Sqrt(alphaSt * betaSt / (alphaSt + betaSt + 1.0#)) _
                    / (alphaSt + betaSt)
                    mu.Text = CStr(meanX) : sigma.Text = CStr(sdX)
                End If
            Else
                mu.Text = LastMu : sigma.Text = LastSigma
                If mu.TextLength > 0 Then
                    NotDyn = True
                End If
            End If
        End If

        ' Filling mu and sigma above raises TextChanged, so AnyChange is reset here. It is kept
        ' true only when the boxes came from LastMu and LastSigma, so that OK still derives alpha
        ' and beta from them.
        AnyChange = False
        If NotDyn = True Then AnyChange = True

    End Sub

    Private Sub mu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mu.TextChanged
        AnyChange = True
    End Sub


    Private Sub Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ok.Click
        Dim meanX As Double, sdX As Double, alphaSt As Double, betaSt As Double

        If AnyChange Then
            If IsNumeric(mu.Text) And IsNumeric(sigma.Text) Then
                If ForbiddenDecimalCharacter(mu.Text, sigma.Text) _
                Then MsgBox(AnyCommaInNumericEntryMsg) : Exit Sub
                meanX = CDbl(mu.Text) : sdX = CDbl(sigma.Text)
                ' The mean must lie strictly inside (0,1) because the formulas below divide by it
                ' and depend on 1 minus it.
                If meanX <= 0.0# Or meanX >= 1.0# Then _
                MsgBox("Prior mean must be between 0 and 1.") : Exit Sub
                If sdX <= 0.0# Then _
                MsgBox("Prior s.d. must be strictly positive.") : Exit Sub
                ' Inverts the moment formulas: mean 0.4 and s.d. 0.2 give 0.096/0.04-0.4=2 and
                ' 2*(2.5-1)=3, recovering alpha=2 and beta=3.
                alphaSt = meanX * meanX * (1.0# - meanX) / sdX / sdX - meanX
                betaSt = alphaSt * (1.0# / meanX - 1.0#)
                ' Alpha is positive only when the variance is below mean*(1-mean).
                If alphaSt <= 0.0# Or betaSt <= 0.0# Then
                    MsgBox("Prior mean and s.d given lead to improper" & vbCr & _
                    "alpha and beta values: s.d. is too large" & vbCr & "for the mean specified.") : Exit Sub
                End If
                alpha = CStr(alphaSt) : beta = CStr(betaSt)
                Me.Close()
            Else
                MsgBox("Both prior mean and s.d. must be numeric.") : Exit Sub
            End If
        Else
            ' With no edits, alpha and beta are left untouched.
            Me.Close()
        End If
    End Sub

    Private Sub Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clear.Click
        mu.Text = String.Empty : sigma.Text = String.Empty
        ' Clearing raises TextChanged, so the flag is reset afterwards. A later OK then closes the
        ' dialog without validation.
        AnyChange = False
    End Sub

    Private Sub sigma_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sigma.TextChanged
        AnyChange = True
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        OpenWithDefaultProgram(InstructionsManual)
    End Sub

End Class
