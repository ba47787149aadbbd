' Dialog that lists output files as link labels and a close button. Each link click passes that
' link's own displayed text to OpenWithDefaultProgram, so whatever sets a label's text chooses the
' file that gets opened. The Load handler reads ShowTrap060Panel once to choose the layout, so
' that field must be set before the form is shown.
Option Strict Off
Imports System.Data.OleDb
Imports System.Drawing.Printing

Public Class ViewOutputFiles

    ''' <summary>
    ''' Read only in the Load handler, so changing it after the form has loaded has no effect.
    ''' </summary>
    Public ShowTrap060Panel As Boolean

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub HtmlDataFile_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HtmlDataFile.LinkClicked
        OpenWithDefaultProgram(HtmlDataFile.Text)
    End Sub

    Private Sub ClosePgm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClosePgm.Click
        ' On a form shown with ShowDialog, setting DialogResult hides the form and returns OK to
        ' the caller.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub WinBUGSodc_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles WinBUGSodc.LinkClicked
        OpenWithDefaultProgram(WinBUGSodc.Text)
    End Sub

    Private Sub WinBUGStxt_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles WinBUGStxt.LinkClicked
        OpenWithDefaultProgram(WinBUGStxt.Text)
    End Sub

    Private Sub lblMainOutputFile_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblMainOutputFile.LinkClicked
        OpenWithDefaultProgram(lblMainOutputFile.Text)
    End Sub

    Private Sub pdf_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles pdf.LinkClicked
        OpenWithDefaultProgram(pdf.Text)
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ' Unlike the link handlers, this passes a fixed path from Main rather than a label's text.
        OpenWithDefaultProgram(Main.InstructionsManual)
    End Sub

    Private Sub ViewOutputFiles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' True shows the panel and labels it with the current package's name; otherwise the form
        ' is resized to a height of 768 and the panel is left as it is.
        If ShowTrap060Panel = True Then
            Me.panelTrap060.Visible = True
            Me.lblThisPkg.Text = Main.Pkg.Name
        Else : Me.Height = 768
        End If
    End Sub

End Class
