''' <summary>
''' Shows a title with CalculatorForm's version suffix appended; clicking the form or CloseButton
''' closes it, and closing re-enables StartForm.
''' </summary>
Public Class LicenseForm

    Private Sub F_02INFO_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        Close()
    End Sub

    Private Sub CloseButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Close()
    End Sub

    Private Sub F_02INFO_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Both close paths pass through FormClosing, so either one leaves StartForm enabled.
        My.Forms.StartForm.Enabled = True
    End Sub

    Private Sub F_02INFO_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        TitleLabel.Text = TitleLabel.Text + My.Forms.CalculatorForm.VersionSuffix
    End Sub

End Class
