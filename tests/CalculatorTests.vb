Public Class CalculatorTests
    Inherits UiTest

    <Fact>
    Public Sub OpeningShowsTheNoticeAndPricesTheDefaultQuote()
        Dim calculator = OpenCalculator()
        Assert.Contains("opublikowana 01.08.2019 r.", Shown.Single())
        Assert.EndsWith("drzwi aluminiowych  v. 2.1908.01", calculator.Text)
        Assert.Equal({0, 0, 0, 0}, {calculator.combowycena1.SelectedIndex, calculator.ComboProfil.SelectedIndex, calculator.SelectorComboBox.SelectedIndex, calculator.ProfileComboBox.SelectedIndex})
        Assert.Equal(50.12D, Amount(calculator.lblprofilw))
        Assert.Equal(23.69D, Amount(calculator.EmailLabel))
        Assert.Equal(73.81D, Amount(calculator.HintLabel))
        Assert.Equal(90.79D, Amount(calculator.lblbrutto))
        Assert.Equal("(Wycena bez rabatu. Kod: 00:00.)", calculator.FourteenthCaptionLabel.Text)
    End Sub

    <Fact>
    Public Sub RamkaPricesTheFrameOnlyAndResetsTheGlassServices()
        Dim calculator = OpenCalculator()
        calculator.NinthOptionCheckBox.Checked = True
        Enter(calculator.txtusluga1, "2")
        Enter(calculator.MarkupPercentTextBox, "5")
        calculator.combowycena1.SelectedIndex = 1
        Assert.False(calculator.SelectorComboBox.Enabled)
        Assert.False(calculator.NinthOptionCheckBox.Checked Or calculator.NinthOptionCheckBox.Enabled)
        Assert.Equal("0", calculator.txtusluga1.Text)
        Assert.Equal("Ramka", calculator.ItemName)
        Assert.Equal("- - -", calculator.EmailLabel.Text)
        Assert.Equal(50.12D, Amount(calculator.HintLabel))
        Assert.Equal(61.65D, Amount(calculator.lblbrutto))
        Assert.Equal("(Wycena bez rabatu. Kod: 00:00.)", calculator.FourteenthCaptionLabel.Text)
    End Sub

    <Fact>
    Public Sub SzkloPricesTheTypedGlassOnly()
        Dim calculator = OpenCalculator()
        calculator.SeventhOptionCheckBox.Checked = True
        Enter(calculator.ThirdFocusInputBox, "2")
        Enter(calculator.DiscountPercentBox, "10")
        calculator.combowycena1.SelectedIndex = 2
        Assert.False(calculator.ComboProfil.Enabled Or calculator.AmountTextBox.Enabled Or calculator.DetailsGroupBox.Enabled)
        Assert.False(calculator.SeventhOptionCheckBox.Checked)
        Assert.Equal("- - -", calculator.lblprofilw.Text)
        Assert.Equal(23.77D, Amount(calculator.HintLabel))
        Enter(calculator.txtszklo1, "1000")
        Enter(calculator.SecondValueTextBox, "500")
        Enter(calculator.FirstValueTextBox, "2")
        Assert.Equal(67.54D, Amount(calculator.lblszkloc))
        Assert.Equal(135.08D, Amount(calculator.HintLabel))
    End Sub

    <Fact>
    Public Sub FrameSizeProfileAndQuantityPriceTheFrameAndSizeTheGlass()
        Dim calculator = OpenCalculator()
        Enter(calculator.AmountTextBox, "1000")
        Assert.Equal("975", calculator.txtszklo1.Text)
        Assert.Equal(67.83D, Amount(calculator.TimeLabel))
        Assert.Equal(38.05D, Amount(calculator.lblszkloc))
        Enter(calculator.txtprofil3, "3")
        Assert.Equal(203.49D, Amount(calculator.lblprofilw))
        Assert.Equal("3", calculator.lblszkloi.Text)
        Enter(calculator.txtprofil3, "0")
        Assert.Equal("0", calculator.txtprofil3.Text)
        Enter(calculator.txtprofil3, "3")
        calculator.ComboProfil.SelectedIndex = 12
        Assert.Equal("970", calculator.txtszklo1.Text)
        Assert.NotEqual(67.83D, Amount(calculator.TimeLabel))
    End Sub

    <Fact>
    Public Sub GlassTypeSetsTheGlassPriceOnRecalculation()
        Dim calculator = OpenCalculator()
        calculator.SelectorComboBox.SelectedIndex = 1
        calculator.CalculateButton.PerformClick()
        Assert.Equal(25.54D, Amount(calculator.lblszkloc))
    End Sub

    <Fact>
    Public Sub BarsRaiseTheFramePriceAndAnodisedBarsTheGlassPrice()
        Dim calculator = OpenCalculator()
        Enter(calculator.SixthFocusInputBox, "2")
        Assert.True(Amount(calculator.TimeLabel) > 50.12D)
        Assert.Equal(23.69D, Amount(calculator.lblszkloc))
        Enter(calculator.PriceTextBox, "1")
        Assert.Equal("0", calculator.SixthFocusInputBox.Text)
        calculator.ProfileComboBox.SelectedIndex = 1
        Assert.Equal("0", calculator.PriceTextBox.Text)
        Enter(calculator.PriceTextBox, "1")
        Assert.True(Amount(calculator.lblszkloc) > 23.69D)
        Enter(calculator.PriceTextBox, "00")
        Assert.Equal("0", calculator.PriceTextBox.Text)
    End Sub

    <Fact>
    Public Sub TickedServicesAddTheirCostToTheQuote()
        Dim calculator = OpenCalculator()
        calculator.NinthOptionCheckBox.Checked = True
        Assert.True(calculator.txtusluga1.Enabled)
        Enter(calculator.txtusluga1, "4")
        Assert.Equal(4.2D, Amount(calculator.LedgerLabel))
        Assert.Equal(4.2D, Amount(calculator.lbluslugiw))
        Assert.Equal(78.01D, Amount(calculator.HintLabel))
        calculator.chkusluga10.Checked = True
        Assert.False(calculator.StandardCheckBox.Enabled)
    End Sub

    <Fact>
    Public Sub DiscountLowersThePriceAndIsNamedUnderTheGrid()
        Dim calculator = OpenCalculator()
        Enter(calculator.DiscountPercentBox, "10")
        Assert.Equal(45.11D, Amount(calculator.lblprofilw))
        Assert.Equal("(Wycena zawiera rabat w kwocie: 5.01 zł netto. Kod: 10:0)", calculator.FourteenthCaptionLabel.Text.Replace(",", "."))
        calculator.MarkupPercentTextBox.Text = "45"
        Assert.Equal("30", calculator.MarkupPercentTextBox.Text)
        Enter(calculator.DiscountPercentBox, "x")
        Assert.Equal("0", calculator.DiscountPercentBox.Text)
    End Sub

    <Fact>
    Public Sub InputRulesKeepSizesAndQuantitiesValid()
        Dim calculator = OpenCalculator()
        Answering(Sub() Assert.False(KeyAccepted(calculator.AmountTextBox, "a"c)), DialogResult.OK)
        Assert.Equal("Proszę podać wysokość ramki w milimetrach.", Shown.Last())
        Assert.True(KeyAccepted(calculator.AmountTextBox, "7"c))
        Assert.False(KeyAccepted(calculator.SecondKeyInputBox, "7"c))
        Enter(calculator.HeightInputTextBox, "50")
        Assert.Equal("100", calculator.HeightInputTextBox.Text)
        Enter(calculator.AmountTextBox, "x")
        Assert.Equal("100", calculator.AmountTextBox.Text)
        calculator.combowycena1.SelectedIndex = 2
        calculator.FirstValueTextBox.Text = "-"
        Enter(calculator.FirstValueTextBox, "-3")
        Assert.Equal("1", calculator.FirstValueTextBox.Text)
        calculator.FirstOptionCheckBox.Checked = True
        Answering(Sub() Enter(calculator.CodeTextBox, "40"), DialogResult.OK)
        Assert.Equal("25", calculator.CodeTextBox.Text)
        Enter(calculator.CodeTextBox, "a")
        Assert.False(calculator.FirstOptionCheckBox.Checked)
    End Sub

    <Fact>
    Public Sub ZakonczClosesTheCalculatorAndShowsTheStartWindow()
        Dim calculator = OpenCalculator()
        calculator.CancelButton.PerformClick()
        Assert.True(calculator.IsDisposed)
        Assert.True(My.MyProject.Forms.StartForm.Visible)
    End Sub
End Class
