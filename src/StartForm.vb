' Serves as the start menu: it sets its title from the calculator form's version suffix and opens
' the calculator, the license form, the website or a mail message, or exits the application.
Partial Public Class StartForm

    Private Sub F_00START_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reading VersionSuffix through My.Forms creates the calculator's default instance if it
        ' does not exist yet.
        Me.Text = "Nordmar Spółka z o.o.          SWR " & My.Forms.CalculatorForm.VersionSuffix
    End Sub

    Private Sub CalculationButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculationButton.Click
        ' Hiding instead of closing leaves this form undisposed.
        Me.Hide()
        My.Forms.CalculatorForm.Show()
    End Sub

    Private Sub WebsiteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebsiteButton.Click
        ' Process.Start hands the address to the shell's default handler.
        Process.Start("http://nordmar.example")
    End Sub

    Private Sub LicenseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenseButton.Click
        ' LicenseForm opens modeless via Show, so disabling this form keeps its buttons inert
        ' meanwhile.
        Me.Enabled = False
        My.Forms.LicenseForm.Show()
    End Sub

    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        ' Exit closes all open forms, hidden ones included.
        Application.Exit()
    End Sub

    Private Sub EmailButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmailButton.Click
        Process.Start("mailto:shop@nordmar.example")
    End Sub

End Class
