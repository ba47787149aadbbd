Option Strict On
Public Class MonitorSubjects

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ok.Click
        ' Under ShowDialog, setting DialogResult closes the form and returns OK.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
End Class
