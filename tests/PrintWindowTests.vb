Imports System.Drawing.Printing

''' <summary>
''' Checks the print window that the calculator's print button opens. It covers the warning about
''' services ticked without a quantity, the hinge and handle choices that services enable, and
''' printing or cancelling, after each of which the calculator is enabled again. PrintedPage renders
''' the quote into a preview and returns its upper part as PNG bytes, so pages can be compared byte
''' for byte.
''' </summary>
Public Class PrintWindowTests
    Inherits UiTest

    ''' <summary>Opens the print window from the calculator's Drukuj on the default quote.</summary>
    Private Function OpenPrintWindow(calculator As CalculatorForm) As PrintSettingsForm
        calculator.PrintQuoteButton.PerformClick()
        Return My.MyProject.Forms.PrintSettingsForm
    End Function

    <Fact>
    Public Sub DrukujWarnsOfMissingQuantitiesAndOpensThePrintWindow()
        Dim calculator = OpenCalculator()
        calculator.SmallGlassHoleCheckBox.Checked = True
        calculator.HingeMillingCheckBox.Checked = True
        Enter(calculator.txtusluga4, "2")
        ' Cancelling the warning leaves the services as they were and keeps the calculator usable.
        Answering(Sub() calculator.PrintQuoteButton.PerformClick(), DialogResult.Cancel)
        Assert.Equal("Brak informacji o:" & vbLf & " - ilości otworów do Ø20 mm w szkle. " & vbLf & vbLf & "Czy chcesz kontynuować?", Shown.Last())
        Assert.True(calculator.SmallGlassHoleCheckBox.Checked)
        Assert.True(calculator.Enabled)

        ' Confirming unticks the service that has no quantity and keeps the one that has one. It
        ' also opens the print window and disables the calculator while that window is open.
        Answering(Sub() calculator.PrintQuoteButton.PerformClick(), DialogResult.OK)
        Assert.False(calculator.SmallGlassHoleCheckBox.Checked)
        Assert.True(calculator.HingeMillingCheckBox.Checked)
        Assert.True(My.MyProject.Forms.PrintSettingsForm.Visible)
        Assert.False(calculator.Enabled)
    End Sub

    <Fact>
    Public Sub ServicesEnableTheHingeAndHandleChoices()
        Dim calculator = OpenCalculator()
        Dim window = OpenPrintWindow(calculator)
        ' With no services ticked, the hinge and handle choices are all disabled.
        Assert.False(window.RadioHingeZl.Enabled Or window.Radio_ul.Enabled Or window.HingeComboBox.Enabled)
        window.BTN_ANULUJ.PerformClick()

        calculator.HingeMillingCheckBox.Checked = True
        Enter(calculator.txtusluga4, "2")
        calculator.ProfileHoleCheckBox.Checked = True
        Enter(calculator.ProfileHoleCountTextBox, "1")
        window = OpenPrintWindow(calculator)
        Assert.True(window.RadioHingeZl.Enabled And window.Radio_ul.Enabled And window.HingeComboBox.Enabled)
        ' Radio_ul is unavailable while RadioHingeZl is chosen; choosing Radio_zp enables it again
        ' and disables Radio_up.
        window.RadioHingeZl.Checked = True
        Assert.False(window.Radio_ul.Enabled)
        window.Radio_zp.Checked = True
        Assert.True(window.Radio_ul.Enabled)
        Assert.False(window.Radio_up.Enabled)
    End Sub

    ''' <summary>
    ''' Prints the quote through the print window's Drukuj, confirming the print dialog, into a
    ''' preview instead of a printer; returns the page down to the footer, whose date changes.
    ''' </summary>
    Private Function PrintedPage(calculator As CalculatorForm) As Byte()
        Dim window = OpenPrintWindow(calculator)
        ' The preview controller keeps the printed pages as images instead of sending them to a
        ' printer.
        Dim preview As New PreviewPrintController()
        window.DocumentToPrint.PrintController = preview
        Answering(Sub() window.PrintButton.PerformClick(), DialogResult.OK)
        Assert.True(window.IsDisposed)
        Assert.True(calculator.Enabled)
        ' Single also asserts that the quote fits on one page.
        Dim page = Assert.Single(preview.GetPreviewPageInfo()).Image
        Using body = CType(page, Drawing.Bitmap).Clone(New Drawing.Rectangle(0, 0, page.Width, 1050), page.PixelFormat), png As New IO.MemoryStream()
            body.Save(png, Drawing.Imaging.ImageFormat.Png)
            Return png.ToArray()
        End Using
    End Function

    <Fact>
    Public Sub DrukujPrintsTheQuoteOnOnePageAndGivesTheCalculatorBack()
        Dim calculator = OpenCalculator()
        Dim defaultQuote = PrintedPage(calculator)
        ' Two prints of the same quote give identical bytes, so a different image after the
        ' discount comes from the changed quote.
        Assert.Equal(defaultQuote, PrintedPage(calculator))
        Enter(calculator.FrameDiscountTextBox, "10")
        Assert.NotEqual(defaultQuote, PrintedPage(calculator))

        Dim window = OpenPrintWindow(calculator)
        Dim printed = False
        ' BeginPrint never firing shows that cancelling the print dialog prints nothing, while the
        ' window still closes and frees the calculator.
        AddHandler window.DocumentToPrint.BeginPrint, Sub() printed = True
        Answering(Sub() window.PrintButton.PerformClick(), DialogResult.Cancel)
        Assert.False(printed)
        Assert.True(window.IsDisposed)
        Assert.True(calculator.Enabled)
    End Sub

    <Fact>
    Public Sub AnulujGivesTheCalculatorBack()
        Dim calculator = OpenCalculator()
        Dim window = OpenPrintWindow(calculator)
        window.BTN_ANULUJ.PerformClick()
        Assert.True(window.IsDisposed)
        Assert.True(calculator.Enabled)
    End Sub
End Class
