''' <summary>
''' Checks the start window: its title carries the calculator's version, and Kalkulacja swaps it for
''' the calculator. The licence window disables it until that window is closed by its button or by a
''' click on itself, and Zakończ ends the program.
''' </summary>
Public Class StartWindowTests
    Inherits UiTest

    <Fact>
    Public Sub TitleShowsTheCalculatorVersion()
        My.MyProject.Forms.StartForm.Show()
        Assert.Equal("Nordmar Spółka z o.o.          SWR  v. 2.1908.01", My.MyProject.Forms.StartForm.Text)
    End Sub

    <Fact>
    Public Sub KalkulacjaHidesTheStartWindowAndShowsTheCalculator()
        Dim calculator = OpenCalculator()
        Assert.False(My.MyProject.Forms.StartForm.Visible)
        Assert.True(calculator.Visible)
    End Sub

    <Fact>
    Public Sub LicencjaDisablesTheStartWindowUntilTheLicenceWindowCloses()
        Dim start = My.MyProject.Forms.StartForm
        start.Show()
        start.LicenseButton.PerformClick()
        Assert.False(start.Enabled)
        Assert.Equal("System Wyceny Ramek  v. 2.1908.01", My.MyProject.Forms.LicenseForm.TitleLabel.Text)
        My.MyProject.Forms.LicenseForm.CloseButton.PerformClick()
        Assert.True(start.Enabled)

        start.LicenseButton.PerformClick()
        Assert.False(start.Enabled)
        ' A click on the licence window itself enables the start window again, just as the close
        ' button does.
        Raise(My.MyProject.Forms.LicenseForm, "OnClick", EventArgs.Empty)
        Assert.True(start.Enabled)
    End Sub

    ''' <summary>
    ''' Application.Exit ends the message loops of every later window in its application domain, so
    ''' the program runs in a domain of its own here, as it would in its own process.
    ''' </summary>
    <Fact>
    Public Sub ZakonczEndsTheProgram()
        Dim program = AppDomain.CreateDomain("program", Nothing, AppDomain.CurrentDomain.SetupInformation)
        Try
            program.DoCallBack(AddressOf ClickZakoncz)
            Assert.Equal(0, program.GetData("open windows"))
        Finally
            AppDomain.Unload(program)
        End Try
    End Sub

    Private Shared Sub ClickZakoncz()
        My.MyProject.Forms.StartForm.Show()
        My.MyProject.Forms.StartForm.ExitButton.PerformClick()
        ' The count is passed back through the domain's data, because the test's own domain holds
        ' separate forms.
        AppDomain.CurrentDomain.SetData("open windows", Application.OpenForms.Count)
    End Sub
End Class
