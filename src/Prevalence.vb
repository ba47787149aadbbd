''' <summary>
''' Dialog for the two strictly positive beta parameters of a prevalence prior, which can be typed
''' in, picked from earlier priors in PreviousPrevalence, or derived from a mean and standard
''' deviation through the Moments2Parms dialog. DefinedThroughMoments, mu and sigma record whether
''' the current alpha and beta came from moments. Any edit to either text box clears that flag, so
''' code that writes the boxes must set the flag afterwards. OK closes the form only when
''' ValidatedParms accepts both entries.
''' </summary>
Public Class Prevalence
    Inherits System.Windows.Forms.Form

    Public NPrevious As Integer

    Private FirstLoad As Boolean = True
    Public DefinedThroughMoments As Boolean
    Public mu As String
    Public sigma As String
    Public AnyCommaInNumericEntry As Boolean

    Private Sub ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ok.Click


        If ValidatedParms() Then


            Me.DialogResult = Windows.Forms.DialogResult.OK

        End If

    End Sub
    Private Function ValidatedParms() As Boolean

        ' Initialize
        Dim flag As Boolean = True
        ' This local shadows the public field of the same name, so only PopUpErrorMsg sees the
        ' comma result here.
        Dim AnyCommaInNumericEntry As Boolean = False
        Dim parm(1) As String

        ' Accumulate all parms into an array

        parm(0) = alpha.Text
        parm(1) = beta.Text

        ' Validate
        For i As Integer = 0 To UBound(parm)
            If IsNumeric(parm(i)) Then
                ' A numeric entry written with a disallowed decimal character still fails, and the
                ' comma flag picks the message shown.
                If ForbiddenDecimalCharacter(parm(i), "") Then
                    flag = False
                    AnyCommaInNumericEntry = True
                Else
                    ' Beta parameters must be strictly positive.
                    If CDbl(parm(i)) <= 0.0# Then
                        flag = False
                    End If
                End If
            Else
                flag = False
            End If


            ' If flag is false for any single parm, then halt the search for more info

            If Not flag Then Exit For

        Next


        If Not flag Then
            PopUpErrorMsg( _
            AnyCommaInNumericEntry, _
            "Both parameters must be numeric (and positive).", _
            "Invalid entry", _
            False _
            )

        End If

        ValidatedParms = flag

    End Function

    Private Sub Prevalence_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The list of earlier priors is filled only once, even if Load runs again for this
        ' instance.
        If FirstLoad Then


            If NPrevious = 0 Then
                lblPrevious.Visible = False
                listboxPrevious.Visible = False
            Else
                For i As Integer = 0 To NPrevious - 1
                    listboxPrevious.Items.Add(PreviousPrevalence(i).label)
                Next
            End If
            FirstLoad = False

        End If


    End Sub

    Private Sub listboxPrevious_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxPrevious.SelectedIndexChanged

        DefinedThroughMoments = PreviousPrevalence(listboxPrevious.SelectedIndex).DefinedThroughMoments

        lblPrior.Text = PreviousPrevalence(listboxPrevious.SelectedIndex).label

        ' Stored theta holds alpha and beta directly, or holds mu and sigma when the prior was
        ' defined through moments.
        If Not DefinedThroughMoments Then

            alpha.Text = PreviousPrevalence(listboxPrevious.SelectedIndex).theta(0)
            beta.Text = PreviousPrevalence(listboxPrevious.SelectedIndex).theta(1)

            ' Typing into the boxes above has already cleared DefinedThroughMoments, so mu and
            ' sigma are blanked to match.
            mu = String.Empty
            sigma = String.Empty

        Else

            mu = PreviousPrevalence(listboxPrevious.SelectedIndex).theta(0)
            sigma = PreviousPrevalence(listboxPrevious.SelectedIndex).theta(1)

            ComputeBetaParms(alpha.Text, beta.Text, mu, sigma)

            ' Set again because any write to the alpha or beta text resets the flag to False.
            DefinedThroughMoments = True

        End If
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        OpenWithDefaultProgram(InstructionsManual)
    End Sub
    Private Sub momentstoparms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles momentstoparms.Click
        Dim m2p As New Moments2Parms
        Dim PriorValidated As Boolean = True

        m2p.DefinedThroughMoments = DefinedThroughMoments

        If DefinedThroughMoments Then

            m2p.mu.Text = mu
            m2p.sigma.Text = sigma

        Else


            ' Empty boxes count as valid here, so the moments dialog can open before any
            ' parameters are entered.
            PriorValidated = PreValidatedParms()

            If PriorValidated Then

                ' With no alpha typed, the dialog is given the last moments instead of parameters.
                If Len(alpha.Text) > 0 Then

                    m2p.alpha = alpha.Text
                    m2p.beta = beta.Text

                Else

                    m2p.LastMu = mu
                    m2p.LastSigma = sigma


                End If

            End If


        End If

        If PriorValidated Then


            m2p.parm = "prevalence"
            Me.Hide()

            ' This form stays hidden while the modal moments dialog is open.
            m2p.ShowDialog()
            Me.Show()

            If m2p.AnyChange Then

                alpha.Text = m2p.alpha
                beta.Text = m2p.beta

                mu = m2p.mu.Text
                sigma = m2p.sigma.Text
                ' Must follow the two text writes above, whose TextChanged handlers clear the
                ' flag.
                DefinedThroughMoments = True

            End If

        Else


            ' PreValidatedParms sets this field, so it describes the latest failed check.
            If AnyCommaInNumericEntry Then


                MsgBox(AnyCommaInNumericEntryMsg)

            Else

                MsgBox("Prevalence beta parameters must both be positive.")


            End If


        End If


    End Sub
    Public Function PreValidatedParms() As Boolean

        ' Initialize
        Dim flag As Boolean = True
        AnyCommaInNumericEntry = False


        ' When both boxes are empty, the result stays True. Alpha "2" with beta "" fails, because
        ' IsNumeric is false for the empty beta.
        If alpha.TextLength > 0 Or beta.TextLength > 0 Then

            If IsNumeric(alpha.Text) And IsNumeric(beta.Text) Then

                If ForbiddenDecimalCharacter(alpha.Text, beta.Text) Then
                    flag = False
                    AnyCommaInNumericEntry = True

                Else

                    Dim m1 As Double = CDbl(alpha.Text)
                    Dim m2 As Double = CDbl(beta.Text)

                    ' Zero is rejected along with negatives, since both beta parameters must be
                    ' strictly positive.
                    If m1 <= 0.0# Or m2 <= 0.0# Then
                        flag = False
                    End If

                End If
            Else

                flag = False

            End If


        End If
        PreValidatedParms = flag

    End Function

    Private Sub alpha_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles alpha.TextChanged
        ' A manual edit means the values no longer come from stored moments.
        DefinedThroughMoments = False
    End Sub
    Private Sub beta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles beta.TextChanged
        DefinedThroughMoments = False
    End Sub

End Class
