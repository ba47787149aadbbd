''' <summary>
''' Tells the user about Main.MoreRecentVersion and links to the package webpage and change log,
''' which open in the default program. The Ignore button can append this version to the do-not-ask
''' file. It returns DialogResult.Ignore, while Close returns Abort, so the caller can tell the two
''' choices apart.
''' </summary>
Public Class NewVersionAvailable

    Private Sub Ignore4TheMoment_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ignore4TheMoment.Click
        If IgnoreThisVersion.Checked Then
            ' Append mode adds one line per ignored version and creates the file if it is missing.
            FileOpen(1, Main.Outfile.DoNotAskMeAgain, OpenMode.Append)
            PrintLine(1, Main.MoreRecentVersion)
            FileClose(1)
        End If
        Me.DialogResult = Windows.Forms.DialogResult.Ignore
    End Sub

    Private Sub NewVersionAvailable_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.lblVersion.Text = "Version " & Main.MoreRecentVersion & " of " & Main.Pkg.Name
        Me.LJWebsite.Text = Main.Pkg.webpage
    End Sub

    Private Sub LJWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LJWebsite.LinkClicked
        OpenWithDefaultProgram(Main.Pkg.webpage)
    End Sub

    Private Sub Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Abort
    End Sub

    Private Sub link2ChangeLog_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link2ChangeLog.LinkClicked
        OpenWithDefaultProgram(Main.Pkg.ChangeLog)
    End Sub

End Class
