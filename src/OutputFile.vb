Imports System.IO
Imports System.Text.RegularExpressions

Public Class OutputFile

    ''' <summary>
    ''' Empty until a file is picked in the save dialog; start_Click and Button1_Click branch on
    ''' whether its length is zero.
    ''' </summary>
    Public OutputFilename As String = String.Empty
    Public nlppIndex As Integer = 0
    ''' <summary>
    ''' Lets OutputFile_Load apply nlppIndex to the nlpp combo box only on the first Load, so a
    ''' later Load of the same form instance keeps the current selection.
    ''' </summary>
    Public FirstLoad As Boolean = True

    ''' <summary>
    ''' The three companion paths are filled only by lblOutputFile_TextChanged and stay Nothing
    ''' until the label text first changes.
    ''' </summary>
    Public odcOutputFile As String
    Public pdfOutputFile As String
    Public txtOutputFile As String

    Private Sub BrowseOutputDataFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseOutputDataFile.Click
        SaveFileDialog1.Filter = "Html output file (*.html)|*.html"
        SaveFileDialog1.Title = "Select main output file name"

        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' OutputFilename must be set before the label text, because the label's TextChanged
            ' handler derives the companion paths from OutputFilename.
            OutputFilename = ForcedHtmlExtension(SaveFileDialog1.FileName, "html")
            Me.lblOutputFile.Text = OutputFilename
        End If
    End Sub

    ''' <summary>
    ''' Only the three companion files are checked for existence; one confirmation covers all of
    ''' them, and the form closes with OK only if the user accepts or nothing would be overwritten.
    ''' </summary>
    Private Sub start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles start.Click
        Dim i As Integer = 0
        Dim proceed As Boolean = True
        Dim msg As String = String.Empty
        If OutputFilename.Length > 0 Then
            ' File.Exists returns False for Nothing or empty paths, so unset companion names never
            ' count as existing.
            If System.IO.File.Exists(odcOutputFile) Then
                i += 1
                msg += vbTab + odcOutputFile + vbCrLf
            End If

            If System.IO.File.Exists(txtOutputFile) Then
                i += 1
                msg += vbTab + txtOutputFile + vbCrLf
            End If

            If System.IO.File.Exists(pdfOutputFile) Then
                i += 1
                msg += vbTab + pdfOutputFile + vbCrLf
            End If

            If (i > 0) Then
                ' With two existing companions, i is 2 and the message reads "files", followed by
                ' both tab-indented paths.
                If (i > 1) Then
                    msg = "If you proceed, files" + vbCrLf + msg
                Else
                    msg = "If you proceed, file" + vbCrLf + msg
                End If
                msg += "will be overwritten. Continue?"
                If MsgBox(msg, vbYesNo + vbCritical, "Warning") = MsgBoxResult.No Then
                    proceed = False
                End If
            End If

            If proceed Then
                ' Assigning DialogResult closes a modally shown form; answering No leaves it open
                ' so another name can be chosen.
                Me.DialogResult = DialogResult.OK
            End If
        Else
            MsgBox("Please enter an Output File Location", vbCritical, "Warning")
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim msg As String
        msg = String.Empty
        ' Once a name is chosen, this lists the exact derived paths; otherwise it gives a general
        ' explanation.
        If Me.OutputFilename.Length > 0 Then
            msg = "Output files" + vbCrLf
            msg += vbTab + odcOutputFile + vbTab + " " + vbCrLf
            msg += vbTab + txtOutputFile + vbTab + " " + vbCrLf
            msg += vbTab + pdfOutputFile + vbTab + " " + vbCrLf
            msg += "will also be produced."
        Else
            msg += "More than one output file will be produced: and .odc, a .txt and a .pdf output file will also be produced" + vbCrLf + _
                "with the same name as the main output file."
        End If
        MsgBox(msg, vbInformation, "Secondary output files")
    End Sub

    Private Sub OutputFile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If FirstLoad = True Then
            FirstLoad = False

            ' Set selected index on ComboBoxes
            Me.nlpp.SelectedIndex = Me.nlppIndex

        End If
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ' InstructionsManual is opened with whatever program the system associates with it.
        OpenWithDefaultProgram(InstructionsManual)
    End Sub

    ''' <summary>
    ''' Runs on TextChanged, so the companion names follow every new main file name.
    ''' The greedy match keeps everything before the last ".html", e.g. "run.html" gives "run.odc",
    ''' "run.txt" and "run.pdf".
    ''' </summary>
    Private Sub lblOutputFile_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblOutputFile.TextChanged

        odcOutputFile = System.Text.RegularExpressions.Regex.Replace(OutputFilename, "(.*)\.html", "$1.odc")
        txtOutputFile = System.Text.RegularExpressions.Regex.Replace(OutputFilename, "(.*)\.html", "$1.txt")
        pdfOutputFile = System.Text.RegularExpressions.Regex.Replace(OutputFilename, "(.*)\.html", "$1.pdf")

    End Sub

End Class
