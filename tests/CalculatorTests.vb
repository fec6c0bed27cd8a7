''' <summary>
''' Drives the calculator window through the start window and checks the quote it prices. It covers
''' the default quote on opening, the Ramka and Szkło quote kinds, frame size, profile, glass, bars,
''' services, discounts, the input rules and the way back to the start window. Every test opens the
''' calculator with OpenCalculator and types values through Enter, so each value is checked as the
''' box is left. Amounts are read back with Amount, and message boxes are answered through
''' Answering, which collects their texts in Shown.
''' </summary>
Public Class CalculatorTests
    Inherits UiTest

    <Fact>
    Public Sub OpeningShowsTheNoticeAndPricesTheDefaultQuote()
        Dim calculator = OpenCalculator()
        ' The load notice confirmed by OpenCalculator is the only modal window answered so far, so
        ' Single both finds its text and proves that no other box appeared.
        Assert.Contains("opublikowana 01.08.2019 r.", Shown.Single())
        Assert.EndsWith("drzwi aluminiowych  v. 2.1908.01", calculator.Text)
        Assert.Equal({0, 0, 0, 0}, {calculator.combowycena1.SelectedIndex, calculator.ComboProfil.SelectedIndex, calculator.GlassComboBox.SelectedIndex, calculator.BarComboBox.SelectedIndex})
        Assert.Equal(50.12D, Amount(calculator.lblprofilw))
        Assert.Equal(23.69D, Amount(calculator.GlassValueLabel))
        ' The net total is the frame plus the glass, 50.12 + 23.69 = 73.81, and the gross is the
        ' net times 1.23, rounded: 73.81 × 1.23 = 90.79.
        Assert.Equal(73.81D, Amount(calculator.NetTotalLabel))
        Assert.Equal(90.79D, Amount(calculator.lblbrutto))
        Assert.Equal("(Wycena bez rabatu. Kod: 00:00.)", calculator.DiscountNoteLabel.Text)
    End Sub

    <Fact>
    Public Sub RamkaPricesTheFrameOnlyAndResetsTheGlassServices()
        Dim calculator = OpenCalculator()
        ' Glass services and a glass discount are set first, so the test can see that switching to
        ' Ramka clears them.
        calculator.SmallGlassHoleCheckBox.Checked = True
        Enter(calculator.txtusluga1, "2")
        Enter(calculator.GlassDiscountTextBox, "5")
        calculator.combowycena1.SelectedIndex = 1
        Assert.False(calculator.GlassComboBox.Enabled)
        Assert.False(calculator.SmallGlassHoleCheckBox.Checked Or calculator.SmallGlassHoleCheckBox.Enabled)
        Assert.Equal("0", calculator.txtusluga1.Text)
        Assert.Equal("Ramka", calculator.ItemName)
        Assert.Equal("- - -", calculator.GlassValueLabel.Text)
        ' With the glass gone, the net is the frame alone, and the gross follows from it again:
        ' 50.12 × 1.23 = 61.65.
        Assert.Equal(50.12D, Amount(calculator.NetTotalLabel))
        Assert.Equal(61.65D, Amount(calculator.lblbrutto))
        ' The glass discount of 5 entered above no longer counts, so the note reports no discount.
        Assert.Equal("(Wycena bez rabatu. Kod: 00:00.)", calculator.DiscountNoteLabel.Text)
    End Sub

    <Fact>
    Public Sub SzkloPricesTheTypedGlassOnly()
        Dim calculator = OpenCalculator()
        ' A profile service and a frame discount are set before switching to Szkło; the switch
        ' unticks the service and disables the frame's fields.
        calculator.ProfileHoleCheckBox.Checked = True
        Enter(calculator.ProfileHoleCountTextBox, "2")
        Enter(calculator.FrameDiscountTextBox, "10")
        calculator.combowycena1.SelectedIndex = 2
        Assert.False(calculator.ComboProfil.Enabled Or calculator.FrameHeightTextBox.Enabled Or calculator.BarsGroupBox.Enabled)
        Assert.False(calculator.ProfileHoleCheckBox.Checked)
        Assert.Equal("- - -", calculator.lblprofilw.Text)
        Assert.Equal(23.77D, Amount(calculator.NetTotalLabel))
        Enter(calculator.txtszklo1, "1000")
        Enter(calculator.GlassWidthTextBox, "500")
        Enter(calculator.GlassQuantityTextBox, "2")
        Assert.Equal(67.54D, Amount(calculator.lblszkloc))
        ' The net is the price per pane times the quantity: 67.54 × 2 = 135.08.
        Assert.Equal(135.08D, Amount(calculator.NetTotalLabel))
    End Sub

    <Fact>
    Public Sub FrameSizeProfileAndQuantityPriceTheFrameAndSizeTheGlass()
        Dim calculator = OpenCalculator()
        ' Typing a frame height also sizes the glass: 1000 gives a glass height of 975 with the
        ' first profile and 970 with profile 12, and the glass price follows.
        Enter(calculator.FrameHeightTextBox, "1000")
        Assert.Equal("975", calculator.txtszklo1.Text)
        Assert.Equal(67.83D, Amount(calculator.FramePriceLabel))
        Assert.Equal(38.05D, Amount(calculator.lblszkloc))
        ' The quantity multiplies the frame price, 67.83 × 3 = 203.49, and is copied to the glass
        ' quantity label.
        Enter(calculator.txtprofil3, "3")
        Assert.Equal(203.49D, Amount(calculator.lblprofilw))
        Assert.Equal("3", calculator.lblszkloi.Text)
        ' A quantity of 0 is kept as typed.
        Enter(calculator.txtprofil3, "0")
        Assert.Equal("0", calculator.txtprofil3.Text)
        Enter(calculator.txtprofil3, "3")
        ' Changing the profile reprices the frame and resizes the glass without the height being
        ' entered again.
        calculator.ComboProfil.SelectedIndex = 12
        Assert.Equal("970", calculator.txtszklo1.Text)
        Assert.NotEqual(67.83D, Amount(calculator.FramePriceLabel))
    End Sub

    <Fact>
    Public Sub GlassTypeSetsTheGlassPriceOnRecalculation()
        Dim calculator = OpenCalculator()
        calculator.GlassComboBox.SelectedIndex = 1
        ' The new glass price is checked after CalculateButton recalculates the quote.
        calculator.CalculateButton.PerformClick()
        Assert.Equal(25.54D, Amount(calculator.lblszkloc))
    End Sub

    <Fact>
    Public Sub BarsRaiseTheFramePriceAndAnodisedBarsTheGlassPrice()
        Dim calculator = OpenCalculator()
        ' Vertical bars add to the frame price but leave the glass at its plain price.
        Enter(calculator.VerticalBarCountTextBox, "2")
        Assert.True(Amount(calculator.FramePriceLabel) > 50.12D)
        Assert.Equal(23.69D, Amount(calculator.lblszkloc))
        ' Entering horizontal bars resets the vertical count to 0, and changing the bar type
        ' resets the horizontal count.
        Enter(calculator.HorizontalBarCountTextBox, "1")
        Assert.Equal("0", calculator.VerticalBarCountTextBox.Text)
        calculator.BarComboBox.SelectedIndex = 1
        Assert.Equal("0", calculator.HorizontalBarCountTextBox.Text)
        Enter(calculator.HorizontalBarCountTextBox, "1")
        ' With the second bar type, bars also raise the glass price.
        Assert.True(Amount(calculator.lblszkloc) > 23.69D)
        Enter(calculator.HorizontalBarCountTextBox, "00")
        Assert.Equal("0", calculator.HorizontalBarCountTextBox.Text)
    End Sub

    <Fact>
    Public Sub TickedServicesAddTheirCostToTheQuote()
        Dim calculator = OpenCalculator()
        calculator.SmallGlassHoleCheckBox.Checked = True
        Assert.True(calculator.txtusluga1.Enabled)
        ' Four holes cost 4.20, which is 1.05 each, and the net rises from 73.81 to 78.01.
        Enter(calculator.txtusluga1, "4")
        Assert.Equal(4.2D, Amount(calculator.SmallGlassHoleCostLabel))
        Assert.Equal(4.2D, Amount(calculator.lbluslugiw))
        Assert.Equal(78.01D, Amount(calculator.NetTotalLabel))
        calculator.chkusluga10.Checked = True
        Assert.False(calculator.GraphicsCheckBox.Enabled)
    End Sub

    <Fact>
    Public Sub DiscountLowersThePriceAndIsNamedUnderTheGrid()
        Dim calculator = OpenCalculator()
        Enter(calculator.FrameDiscountTextBox, "10")
        ' Ten percent off the frame: 50.12 × 0.9 = 45.108, shown as 45.11, and the note names the
        ' 5.01 taken off together with the code 10:0.
        Assert.Equal(45.11D, Amount(calculator.lblprofilw))
        ' The comma is replaced so that the expected text holds whichever decimal separator the
        ' culture uses.
        Assert.Equal("(Wycena zawiera rabat w kwocie: 5.01 zł netto. Kod: 10:0)", calculator.DiscountNoteLabel.Text.Replace(",", "."))
        ' A glass discount of 45 is cut to 30 as soon as it is set, without the box being left.
        calculator.GlassDiscountTextBox.Text = "45"
        Assert.Equal("30", calculator.GlassDiscountTextBox.Text)
        ' A discount that is not a number becomes 0.
        Enter(calculator.FrameDiscountTextBox, "x")
        Assert.Equal("0", calculator.FrameDiscountTextBox.Text)
    End Sub

    <Fact>
    Public Sub InputRulesKeepSizesAndQuantitiesValid()
        Dim calculator = OpenCalculator()
        ' A letter in the height box is refused with a message, answered OK. Digits pass there,
        ' but the grinding length box refuses even a digit.
        Answering(Sub() Assert.False(KeyAccepted(calculator.FrameHeightTextBox, "a"c)), DialogResult.OK)
        Assert.Equal("Proszę podać wysokość ramki w milimetrach.", Shown.Last())
        Assert.True(KeyAccepted(calculator.FrameHeightTextBox, "7"c))
        Assert.False(KeyAccepted(calculator.EdgeGrindingLengthTextBox, "7"c))
        ' A width of 50 is raised to 100, and a height that is not a number is replaced with 100.
        Enter(calculator.FrameWidthTextBox, "50")
        Assert.Equal("100", calculator.FrameWidthTextBox.Text)
        Enter(calculator.FrameHeightTextBox, "x")
        Assert.Equal("100", calculator.FrameHeightTextBox.Text)
        calculator.combowycena1.SelectedIndex = 2
        ' A lone minus sign is set directly, then -3 is entered, and the quantity ends at 1.
        calculator.GlassQuantityTextBox.Text = "-"
        Enter(calculator.GlassQuantityTextBox, "-3")
        Assert.Equal("1", calculator.GlassQuantityTextBox.Text)
        calculator.ChamferCheckBox.Checked = True
        ' A chamfer of 40 brings up a message and is cut to 25; a width that is not a number
        ' unticks the chamfer.
        Answering(Sub() Enter(calculator.ChamferWidthTextBox, "40"), DialogResult.OK)
        Assert.Equal("25", calculator.ChamferWidthTextBox.Text)
        Enter(calculator.ChamferWidthTextBox, "a")
        Assert.False(calculator.ChamferCheckBox.Checked)
    End Sub

    <Fact>
    Public Sub ZakonczClosesTheCalculatorAndShowsTheStartWindow()
        Dim calculator = OpenCalculator()
        ' Going back to the menu disposes the calculator instead of hiding it, and the start
        ' window shows again.
        calculator.BackToMenuButton.PerformClick()
        Assert.True(calculator.IsDisposed)
        Assert.True(My.MyProject.Forms.StartForm.Visible)
    End Sub
End Class
