''' <summary>
''' Dialog that accepts a burn-in and a monitored count only when both pass validation. Pressing ok
''' runs ValidatedEntries, and the dialog returns OK on success. On failure an error pops up, and if
''' the shared BurnInTooSmall flag was set, burnin is reset to 4000.
''' </summary>
Public Class gibbs
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Reset on every validation and set only when burnin is an integer from 0 to 3999.
    ''' </summary>
    Public BurnInTooSmall As Boolean

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Private Function ValidatedEntries() As Boolean
        Dim Result As Boolean = True
        Dim ForbiddenDecimalCharacterCell As Boolean = False
        Dim MaxIndex(1) As String
        Dim ErrorMsg2 As String
        Dim CellVal As Integer
        ErrorMsg2 = String.Empty
        BurnInTooSmall = False
        MaxIndex(0) = burnin.Text
        MaxIndex(1) = monitored.Text
        ' Stops at the first failing cell, so burnin 3500 reports the burn-in message and
        ' monitored goes unchecked.
        For i = 0 To UBound(MaxIndex)
            If IsNumeric(MaxIndex(i)) Then
                If ForbiddenDecimalCharacter(MaxIndex(i), "") Then
                    Result = False
                    ForbiddenDecimalCharacterCell = True
                Else
                    If IsIntegerStr(MaxIndex(i)) Then
                        CellVal = CInt(MaxIndex(i))
                        If CellVal < 0 Then
                            Result = False
                        Else
                            If CellVal < 4000 And i = 0 Then
                                Result = False
                                ErrorMsg2 = "Burn-in must be >= 4000."
                                BurnInTooSmall = True
                            End If
                        End If
                    Else
                        Result = False
                        ErrorMsg2 = "Each cell must be integer."
                    End If
                End If
            Else
                Result = False
            End If
            If Not Result Then Exit For
        Next i
        If Not Result Then
            If ErrorMsg2.Length = 0 Then
                ' Non-numeric, negative and forbidden-decimal-character cases set no text of their
                ' own, so they share this message.
                ErrorMsg2 = "Each cell must be given a numeric (and positive) value."
            End If
            PopUpErrorMsg(ForbiddenDecimalCharacterCell, ErrorMsg2, _
                          "Invalid entry", True)
        End If
        ValidatedEntries = Result
    End Function

    Private Sub ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ok.Click
        If ValidatedEntries() Then
            Me.DialogResult = DialogResult.OK
        Else
            ' Shows the user the smallest burn-in value that validation accepts.
            If BurnInTooSmall Then burnin.Text = "4000"
        End If
    End Sub


    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ' Opens the file at InstructionsManual with its default program.
        OpenWithDefaultProgram(InstructionsManual)
    End Sub
End Class
