' Lets the user choose, for each analyzed variable, whether to use its original or log scale and
' whether to use individual-level means or a global mean. On first load it gathers the designer's
' numbered controls into arrays, then pre-selects scales saved in PreviousScalesFile. It also
' shows one row per analyzed variable. When Button1 is clicked, the choices are validated, copied
' into UseLog and IndividualLevelMeans, and the dialog is accepted.
Option Strict On
Public Class LogOrNot
    Inherits System.Windows.Forms.Form

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call
	End Sub

    ''' <summary>
    ''' Guards the one-time setup in Load, so loading the same instance again keeps its earlier
    ''' arrays and selections.
    ''' </summary>
    Public FirstLoad As Boolean = True
    ''' <summary>
    ''' These arrays are parallel, indexed 0–9, so index j in each holds the controls for row j,
    ''' which corresponds to AnalyzedVar(j).
    ''' </summary>
    Public bottomLine(9) As Panel
    Public rbLog(9), rbOrig(9) As RadioButton
    Public rbIndividualMeans(9), rbGlobalMean(9) As RadioButton
    Public radiobuttons(9) As Panel
    Public radiobuttonsMeanLevel(9) As Panel
    ''' <summary>
    ''' These are the dialog's outputs, written only when Button1 accepts valid selections.
    ''' </summary>
    Public IndividualLevelMeans() As Boolean
    Public UseLog() As Boolean

    Private Sub LogOrNot_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim j As Integer
        Dim ItemsInFile(1) As String

        If FirstLoad Then ' setup for first time this form is created
            ' Sized from Max.ntests, and resized only on first load.
            ReDim UseLog(Max.ntests), IndividualLevelMeans(Max.ntests)
            FirstLoad = False
            rbLog(0) = log0 : rbLog(1) = log1 : rbLog(2) = log2 : rbLog(3) = log3 : rbLog(4) = log4 : rbLog(5) = log5
            rbLog(6) = log6 : rbLog(7) = log7 : rbLog(8) = log8 : rbLog(9) = log9
            rbOrig(0) = orig0 : rbOrig(1) = orig1 : rbOrig(2) = orig2 : rbOrig(3) = orig3 : rbOrig(4) = orig4 : rbOrig(5) = orig5
            rbOrig(6) = orig6 : rbOrig(7) = orig7 : rbOrig(8) = orig8 : rbOrig(9) = orig9
            rbIndividualMeans(0) = rbIndividualMeans0 : rbIndividualMeans(1) = rbIndividualMeans1 : rbIndividualMeans(2) = rbIndividualMeans2 : rbIndividualMeans(3) = rbIndividualMeans3 : rbIndividualMeans(4) = rbIndividualMeans4 : rbIndividualMeans(5) = rbIndividualMeans5
            rbIndividualMeans(6) = rbIndividualMeans6 : rbIndividualMeans(7) = rbIndividualMeans7 : rbIndividualMeans(8) = rbIndividualMeans8 : rbIndividualMeans(9) = rbIndividualMeans9
            rbGlobalMean(0) = rbGlobalMean0 : rbGlobalMean(1) = rbGlobalMean1 : rbGlobalMean(2) = rbGlobalMean2 : rbGlobalMean(3) = rbGlobalMean3 : rbGlobalMean(4) = rbGlobalMean4 : rbGlobalMean(5) = rbGlobalMean5
            rbGlobalMean(6) = rbGlobalMean6 : rbGlobalMean(7) = rbGlobalMean7 : rbGlobalMean(8) = rbGlobalMean8 : rbGlobalMean(9) = rbGlobalMean9
            bottomLine(0) = bottomline0 : bottomLine(1) = bottomline1 : bottomLine(2) = bottomline2 : bottomLine(3) = bottomline3 : bottomLine(4) = bottomline4 : bottomLine(5) = bottomline5
            bottomLine(6) = bottomline6 : bottomLine(7) = bottomline7 : bottomLine(8) = bottomline8 : bottomLine(9) = bottomline9
            radiobuttons(0) = radiobuttons0 : radiobuttons(1) = radiobuttons1 : radiobuttons(2) = radiobuttons2 : radiobuttons(3) = radiobuttons3 : radiobuttons(4) = radiobuttons4 : radiobuttons(5) = radiobuttons5
            radiobuttons(6) = radiobuttons6 : radiobuttons(7) = radiobuttons7 : radiobuttons(8) = radiobuttons8 : radiobuttons(9) = radiobuttons9
            radiobuttonsMeanLevel(0) = radiobuttonsMeanLevel0 : radiobuttonsMeanLevel(1) = radiobuttonsMeanLevel1 : radiobuttonsMeanLevel(2) = radiobuttonsMeanLevel2 : radiobuttonsMeanLevel(3) = radiobuttonsMeanLevel3 : radiobuttonsMeanLevel(4) = radiobuttonsMeanLevel4 : radiobuttonsMeanLevel(5) = radiobuttonsMeanLevel5
            radiobuttonsMeanLevel(6) = radiobuttonsMeanLevel6 : radiobuttonsMeanLevel(7) = radiobuttonsMeanLevel7 : radiobuttonsMeanLevel(8) = radiobuttonsMeanLevel8 : radiobuttonsMeanLevel(9) = radiobuttonsMeanLevel9
            ' The saved-scales file has a header line, then tab-separated lines with the flag
            ' first and the variable name second.
            If System.IO.File.Exists(PreviousScalesFile) Then
                FileOpen(1, PreviousScalesFile, OpenMode.Input)
                LineInput(1) ' skip header
                Do While Not EOF(1)
                    ' For example, the line "True<tab>weight" checks the log button on the row
                    ' whose AnalyzedVar is "weight". Names matching no analyzed variable are
                    ' ignored.
                    ItemsInFile = Split(LineInput(1), vbTab)
                    For j = 0 To NVarsAnalyzed - 1
                        If ItemsInFile(1) = AnalyzedVar(j) Then
                            ' CBool turns text such as "True" or "False" into the choice between
                            ' the log and original buttons.
                            If CBool(ItemsInFile(0)) Then
                                rbLog(j).Checked = True
                            Else
                                rbOrig(j).Checked = True
                            End If
                            Exit For
                        End If
                    Next
                Loop
                FileClose(1)
            End If
            ' Only the first NVarsAnalyzed rows get labels and become visible, and only those rows
            ' are validated.
            For j = 0 To NVarsAnalyzed - 1
                rbOrig(j).Text = AnalyzedVar(j)
                rbLog(j).Text = "log(" & AnalyzedVar(j) & ")"
                bottomLine(j).Visible = True
                radiobuttons(j).Visible = True
                radiobuttonsMeanLevel(j).Visible = True
            Next
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim msg As String = String.Empty
        Dim j As Integer

        ' The scale check runs before the mean-level check, so at most one warning is shown per
        ' click.
        If Not ValidatedParms() Then
            msg = "Please select original or log scale for each variable."
        ElseIf Not ValidatedParms2() Then
            msg = "Please indicate the mean level for each variable."
        Else
            ' Copies all ten rows, not just the visible ones.
            For j = 0 To 9
                UseLog(j) = rbLog(j).Checked
                IndividualLevelMeans(j) = rbIndividualMeans(j).Checked
            Next
            ' Setting DialogResult closes a modally shown form. On validation failure it is left
            ' unset, so the dialog stays open for correction.
            DialogResult = DialogResult.OK
        End If
        If msg.Length > 0 Then
            MsgBox(msg, MsgBoxStyle.Exclamation, "Warning")
        End If
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        OpenWithDefaultProgram(InstructionsManual)
    End Sub

    ''' <summary>
    ''' Returns False at the first visible row where neither the original nor the log button is
    ''' checked. With no analyzed variables it returns True.
    ''' </summary>
    Private Function ValidatedParms() As Boolean
        ValidatedParms = True
        For i As Integer = 0 To NVarsAnalyzed - 1
            If (Not rbOrig(i).Checked And Not rbLog(i).Checked) Then
                ValidatedParms = False
                Exit For
            End If
        Next i
    End Function

    ''' <summary>
    ''' Applies the same rule as ValidatedParms, but to the individual-means versus global-mean pair
    ''' in each visible row.
    ''' </summary>
    Private Function ValidatedParms2() As Boolean
        ValidatedParms2 = True
        For i As Integer = 0 To NVarsAnalyzed - 1
            If (Not rbIndividualMeans(i).Checked And Not rbGlobalMean(i).Checked) Then
                ValidatedParms2 = False
                Exit For
            End If
        Next i
    End Function
End Class
