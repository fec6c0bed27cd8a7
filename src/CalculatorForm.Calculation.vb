' Prices a door quote on a form. A calculate click turns the glass size into perimeter and area,
' costs each ticked extra option, then prices the frame and glazing according to CalculationMode
' and writes net, gross and a discount note to labels. Steps pass values partly through form
' fields and partly through the text of boxes and labels, which later steps parse back with
' Convert.ToDecimal, so the order of steps in OnCalculateClick matters. Text-change and focus
' handlers store the frame sizes, reset the bar counts, keep the chamfer width in range and re-run
' the calculation by clicking the button in code. The print click checks six of the options for a
' zero count before it opens the print settings form.
Partial Public Class CalculatorForm
    Inherits System.Windows.Forms.Form

    Public VersionText As String
    ''' <summary>
    ''' Holds the same sum as ServicesTotal after each calculation.
    ''' </summary>
    Public ExtrasTotal As Decimal
    Public GlassRate As Decimal
    ''' <summary>
    ''' Total glass perimeter in metres, rounded to two places; the glazing formulas use it
    ''' directly, while the extras read the quantity-scaled figure from EdgeGrindingLengthTextBox.
    ''' </summary>
    Private Perimeter As Decimal
    Public SmallHolesCost As Decimal
    Public FirstDiscountCode As Decimal
    Public SecondDiscountCode As Decimal

    Private Sub OnCalculateClick(ByVal sender As Object, ByVal e As EventArgs) Handles CalculateButton.Click
        ' Glass sizes are in millimetres; 900 x 2100 gives (4200 + 1800) / 1000 = 6.00 m here and
        ' 1.89 m² of area on the next line.
        Perimeter = Math.Round((GlassHeightMm * 2 + GlassWidthMm * 2) / 1000, 2)
        GlassArea = Math.Round(GlassHeightMm * GlassWidthMm / 1000000, 3)

        ' These boxes carry the per-door perimeter and area times GlassQuantity; the option costs below
        ' read their text back, so they must be filled before the option checks.
        EdgeGrindingLengthTextBox.Text = Perimeter * GlassQuantity
        ProtectiveFilmAreaTextBox.Text = GlassArea * GlassQuantity
        TemperingAreaTextBox.Text = GlassArea * GlassQuantity
        txtusluga10.Text = GlassArea * GlassQuantity
        GraphicsAreaTextBox.Text = GlassArea * GlassQuantity

        ' If either box fails to convert, both counts fall back to 0, even when the first one was
        ' valid.
        Try
            VerticalBarCount = Convert.ToDecimal(VerticalBarCountTextBox.Text)
            HorizontalBarCount = Convert.ToDecimal(HorizontalBarCountTextBox.Text)
        Catch ex As Exception
            VerticalBarCount = 0
            HorizontalBarCount = 0
        End Try

        If SmallGlassHoleCheckBox.Checked Then
            ' The rounded figure is formatted to two decimals and converted back, so the stored
            ' cost matches the label. For example, 4 holes at quantity 2 gives 4 * 1.05 * 2 =
            ' 8.40. Non-numeric count text makes Convert.ToDecimal throw, and nothing here catches
            ' it.
            SmallHolesCost = CDec(Math.Round(Convert.ToDecimal(txtusluga1.Text) * 1.05 * GlassQuantity, 2).ToString("0.00"))
            SmallGlassHoleCostLabel.Text = SmallHolesCost
        Else
            SmallHolesCost = 0
            SmallGlassHoleCostLabel.Text = SmallHolesCost
        End If

        If chkusluga2.Checked Then
            ' Uses the same pattern as the small holes, at 2.24 per hole per glass quantity.
            LargeGlassHolesCost = CDec(Math.Round(Convert.ToDecimal(txtusluga2.Text) * 2.24 * GlassQuantity, 2).ToString("0.00"))
            lblusluga2.Text = LargeGlassHolesCost
        Else
            LargeGlassHolesCost = 0
            lblusluga2.Text = LargeGlassHolesCost
        End If

        If ProfileHoleCheckBox.Checked Then
            ' The hole, hinge and rivet-nut options scale with FrameQuantity, the frame quantity,
            ' while the glass-hole options scale with GlassQuantity.
            ProfileHolesCost = CDec(Math.Round(Convert.ToDecimal(ProfileHoleCountTextBox.Text) * 2.27 * FrameQuantity, 2).ToString("0.00"))
            lblusluga3.Text = ProfileHolesCost
        Else
            ProfileHolesCost = 0
            lblusluga3.Text = ProfileHolesCost
        End If

        If HingeMillingCheckBox.Checked Then
            ' Prices each hinge hole at 3.75 per frame.
            HingeMillingCost = CDec(Math.Round(Convert.ToDecimal(txtusluga4.Text) * 3.75 * FrameQuantity, 2).ToString("0.00"))
            HingeMillingCostLabel.Text = HingeMillingCost
        Else
            HingeMillingCost = 0
            HingeMillingCostLabel.Text = HingeMillingCost
        End If

        If chkusluga5.Checked Then
            ' Prices each rivet nut at 0.29 per frame, so 10 nuts on 2 frames gives 5.80.
            RivetNutsCost = CDec(Math.Round(Convert.ToDecimal(txtusluga5.Text) * 0.29 * FrameQuantity, 2).ToString("0.00"))
            lblusluga5.Text = RivetNutsCost
        Else
            RivetNutsCost = 0
            lblusluga5.Text = RivetNutsCost
        End If

        If EdgeGrindingCheckBox.Checked Then
            ' This cost is charged per metre of total perimeter, read back from the edge-grinding length box.
            EdgeGrindingCost = CDec(Math.Round(Convert.ToDecimal(EdgeGrindingLengthTextBox.Text) * 2.97, 2).ToString("0.00"))
            EdgeGrindingCostLabel.Text = EdgeGrindingCost
        Else
            EdgeGrindingCost = 0
            EdgeGrindingCostLabel.Text = EdgeGrindingCost
        End If

        If ProtectiveFilmCheckBox.Checked Then
            ' Prices the film by quantity-scaled area from its own box, at 17.45 per square metre.
            ProtectiveFilmCost = CDec(Math.Round(Convert.ToDecimal(ProtectiveFilmAreaTextBox.Text) * 17.45, 2).ToString("0.00"))
            lblusluga7.Text = ProtectiveFilmCost
        Else
            ProtectiveFilmCost = 0
            lblusluga7.Text = ProtectiveFilmCost
        End If

        If TemperingCheckBox.Checked Then
            ' Combines a per-metre part, an area part scaled by GlassThickness and a fixed 0.95,
            ' then multiplies by 1.73 / 0.75. With length 6, area 1.89 and GlassThickness 8, this
            ' gives (6.6 + 58.212 + 0.95) * 1.73 / 0.75 = 151.69.
            TemperingCost = CDec(Math.Round((Convert.ToDecimal(EdgeGrindingLengthTextBox.Text) * 1.1 + Convert.ToDecimal(TemperingAreaTextBox.Text) * 3.85 * GlassThickness + 0.95) * 1.73 / 0.75, 2).ToString("0.00"))
            TemperingCostLabel.Text = TemperingCost
        Else
            TemperingCost = 0
            TemperingCostLabel.Text = TemperingCost
        End If

        If ChamferCheckBox.Checked Then
            ' This cost depends only on the total perimeter; the chamfer width entered in
            ' ChamferWidthTextBox does not enter into it.
            ChamferCost = CDec(Math.Round(Convert.ToDecimal(EdgeGrindingLengthTextBox.Text) * 38.0, 2).ToString("0.00"))
            ChamferCostLabel.Text = ChamferCost
        Else
            ChamferCost = 0
            ChamferCostLabel.Text = ChamferCost
        End If

        If chkusluga10.Checked Then
            ' Reads the quantity-scaled area from txtusluga10, which the top of this method
            ' filled, and prices it at 272 per square metre.
            PaintingCost = CDec(Math.Round(Convert.ToDecimal(txtusluga10.Text) * 272.0, 2).ToString("0.00"))
            PaintingCostLabel.Text = PaintingCost
        Else
            PaintingCost = 0
            PaintingCostLabel.Text = PaintingCost
        End If

        If GraphicsCheckBox.Checked Then
            ' Prices graphics at 306 per square metre of quantity-scaled area.
            GraphicsCost = CDec(Math.Round(Convert.ToDecimal(GraphicsAreaTextBox.Text) * 306.0, 2).ToString("0.00"))
            GraphicsCostLabel.Text = GraphicsCost
        Else
            GraphicsCost = 0
            GraphicsCostLabel.Text = GraphicsCost
        End If

        ' Adds all eleven option costs; an unticked option contributes the 0 set in its Else
        ' branch.
        ServicesTotal = SmallHolesCost + LargeGlassHolesCost + ProfileHolesCost + HingeMillingCost + RivetNutsCost + EdgeGrindingCost + ProtectiveFilmCost + TemperingCost + ChamferCost + PaintingCost + GraphicsCost
        lbluslugiw.Text = ServicesTotal
        ExtrasTotal = ServicesTotal
        If lbluslugiw.Text = "" Then
            ServicesTotal = 0
        End If
        ExtrasTotal = ServicesTotal

        ' The three modes are separate If blocks. A CalculationMode other than 1, 2 or 3 leaves
        ' the net and gross labels as they were.
        If CalculationMode = 1 Then
            NetTotal = 0
            ' Both quantities come from txtprofil3 in this mode, so the next click's extras scale
            ' by it.
            GlassQuantity = Convert.ToDecimal(txtprofil3.Text)
            FrameQuantity = Convert.ToDecimal(txtprofil3.Text)
            ' Runs the result of CalculateFramePrice through FrameDiscountRatio, divides it by
            ' BaseRate and rounds it to two places. FrameUnitPrice is then read back from this
            ' label text.
            FramePriceLabel.Text = Math.Round(CalculateFramePrice(ProfileIndex, FrameHeightMm, FrameWidthMm, FrameQuantity, VerticalBarCount, HorizontalBarCount) * FrameDiscountRatio / BaseRate, 2).ToString("0.00")
            lblprofili.Text = txtprofil3.Text
            ' Sets the frame line total to the unit price times the quantity, both parsed from
            ' label text.
            lblprofilw.Text = Math.Round((Convert.ToDecimal(FramePriceLabel.Text) * Convert.ToDecimal(lblprofili.Text)), 2).ToString("0.00")
            FrameUnitPrice = Convert.ToDecimal(FramePriceLabel.Text)
            If ProfileCode = "I" Then
                '1SZT.
                lblszkloc.Text = Math.Round(BaseRate * (GlassArea * 1.3 * GlassSquareMetrePrice + Perimeter * 1.69 + 2.2 + Perimeter * 1) * 1.629009 * GlassDiscountRatio, 2)
            ElseIf ProfileCode = "J" Then
                '2SZT.
                lblszkloc.Text = Math.Round(BaseRate * (GlassArea * 1.3 * GlassSquareMetrePrice + Perimeter * 1.69 + 1.1 + Perimeter * 1) * 1.629009 * GlassDiscountRatio, 2)
            Else
                ' The segmented formula adds up the perimeters of all (HorizontalBarCount+1) x
                ' (VerticalBarCount+1) panes; 900 x 2100 mm with HorizontalBarCount 1 and VerticalBarCount 0 gives
                ' (1.05 + 0.9) * 2 * 2 = 7.8 m. It is used only when a count is above zero and the
                ' first bar entry is not selected, and it does not use BaseRate.
                If (VerticalBarCount + HorizontalBarCount > 0) And BarComboBox.SelectedIndex <> 0 Then
                    'CIEŚNIOPOŁ.
                    lblszkloc.Text = Math.Round((((GlassWidthMm / 1000 / (HorizontalBarCount + 1) + GlassHeightMm / 1000 / (VerticalBarCount + 1)) * 2 * ((HorizontalBarCount + 1) * (VerticalBarCount + 1))) * 3.0 + GlassArea * 1.3 * GlassSquareMetrePrice / 1.514) * 1.21 / 0.8 / 0.75 / 0.8 * GlassDiscountRatio, 2)
                Else
                    'ZWYKŁY.
                    lblszkloc.Text = Math.Round(BaseRate * (GlassArea * 1.3 * GlassSquareMetrePrice + Perimeter * 1.69 + 1.22) * 1.629009 * GlassDiscountRatio, 2)
                End If
            End If
            lblszkloi.Text = GlassQuantityTextBox.Text
            ' Sets the glass line total to the unit price times the quantity text from
            ' GlassQuantityTextBox, not from txtprofil3.
            GlassValueLabel.Text = Math.Round((Convert.ToDecimal(lblszkloc.Text) * Convert.ToDecimal(lblszkloi.Text)), 2).ToString("0.00")
            GlassUnitPrice = Convert.ToDecimal(lblszkloc.Text)
            ' If the sum fails, NetTotal keeps the 0 set above, and 0.00 is shown.
            Try
                NetTotal = Math.Round(Convert.ToDecimal(lblprofilw.Text) + Convert.ToDecimal(GlassValueLabel.Text) + ServicesTotal, 2)
            Catch ex As Exception
            End Try
            NetTotalLabel.Text = NetTotal.ToString("0.00") + " zł"
            ' Sets the gross figure to net times 1.23, so a net of 100.00 shows 123.00 zł.
            lblbrutto.Text = Math.Round(NetTotal * 1.23, 2).ToString("0.00") + " zł"
        End If

        ' This mode prices the frame only. GlassQuantity is set to 0, so on the next click the extras
        ' priced per door quantity or per perimeter or area come out as zero.
        If CalculationMode = 2 Then
            NetTotal = 0
            GlassQuantity = 0
            FrameQuantity = Convert.ToDecimal(txtprofil3.Text)
            FramePriceLabel.Text = Math.Round(CalculateFramePrice(ProfileIndex, FrameHeightMm, FrameWidthMm, FrameQuantity, VerticalBarCount, HorizontalBarCount) * FrameDiscountRatio / BaseRate, 2).ToString("0.00")
            lblprofili.Text = txtprofil3.Text
            lblprofilw.Text = Math.Round((Convert.ToDecimal(FramePriceLabel.Text) * Convert.ToDecimal(lblprofili.Text)), 2).ToString("0.00")
            FrameUnitPrice = Convert.ToDecimal(FramePriceLabel.Text)
            GlassUnitPrice = 0
            ' No Try wraps this sum, unlike the one in mode 1; frame total plus extras make the
            ' net.
            NetTotal = Math.Round(Convert.ToDecimal(lblprofilw.Text) + ServicesTotal, 2)
            NetTotalLabel.Text = NetTotal.ToString("0.00") + " zł"
            lblbrutto.Text = Math.Round(NetTotal * 1.23, 2).ToString("0.00") + " zł"
        End If

        ' This mode prices glazing only. FrameQuantity is set to 0, so on the next click the extras
        ' priced per frame quantity come out as zero.
        If CalculationMode = 3 Then
            NetTotal = 0
            FrameUnitPrice = 0
            FrameQuantity = 0
            GlassQuantity = Convert.ToDecimal(GlassQuantityTextBox.Text)
            'WSPORNIK (1 SZT.)
            lblszkloc.Text = Math.Round(BaseRate * (GlassArea * 1.3 * GlassSquareMetrePrice + Perimeter * 0.59 + 1.62) * 1.7933 / 1 * GlassDiscountRatio, 2)
            lblszkloi.Text = GlassQuantityTextBox.Text
            GlassValueLabel.Text = Math.Round((Convert.ToDecimal(lblszkloc.Text) * Convert.ToDecimal(lblszkloi.Text)), 2).ToString("0.00")
            GlassUnitPrice = Convert.ToDecimal(lblszkloc.Text)
            ' BarUnitPrice is cleared only in this mode.
            BarUnitPrice = 0
            NetTotal = Math.Round(Convert.ToDecimal(GlassValueLabel.Text) + ServicesTotal, 2)
            NetTotalLabel.Text = NetTotal.ToString("0.00") + " zł"
            lblbrutto.Text = Math.Round(NetTotal * 1.23, 2).ToString("0.00") + " zł"
        End If

        ' Both amounts stay 0 when their percent code is 0, so the combined note then shows only
        ' the other one.
        Dim firstDiscount, secondDiscount As Decimal

        ' The branch is chosen by the FrameDiscountPercent and GlassDiscountPercent fields, but
        ' the ratios below are read from the discount text boxes.
        If FrameDiscountPercent <> 0 Or GlassDiscountPercent <> 0 Then

            If FrameDiscountPercent <> 0 Then
                ' FrameDiscountRatio is overwritten here, which changes the frame unit price on the next
                ' calculation. The discount is recovered from the discounted line total: at 10%
                ' the ratio is 0.9, so 900.00 / 0.9 - 900.00 = 100.00. The percent must stay below
                ' 100, or the ratio becomes zero.
                FrameDiscountRatio = (100 - Convert.ToDecimal(FrameDiscountTextBox.Text)) / 100
                firstDiscount = Math.Round(CDec(lblprofilw.Text / FrameDiscountRatio - Convert.ToDecimal(lblprofilw.Text)), 2)
            End If

            If GlassDiscountPercent <> 0 Then
                GlassDiscountRatio = (100 - Convert.ToDecimal(GlassDiscountTextBox.Text)) / 100
                ' This is the same back-calculation for the glazing total, using GlassDiscountRatio; the
                ' glazing price uses that ratio on the next click.
                secondDiscount = Math.Round(CDec(GlassValueLabel.Text / GlassDiscountRatio - Convert.ToDecimal(GlassValueLabel.Text)), 2)
            End If

            ' Index 1 reports only the frame discount and index 2 only the glazing discount. Any
            ' other index reports the sum. Each note also shows both percent codes as
            ' "frame:glass".
            If combowycena1.SelectedIndex = 1 Then
                DiscountNote = "(Wycena zawiera rabat w kwocie: " & firstDiscount.ToString("0.00") & " zł netto. Kod: " & FrameDiscountPercent & ":" & GlassDiscountPercent & ")"
            ElseIf combowycena1.SelectedIndex = 2 Then
                DiscountNote = "(Wycena zawiera rabat w kwocie: " & secondDiscount.ToString("0.00") & " zł netto. Kod: " & FrameDiscountPercent & ":" & GlassDiscountPercent & ")"
            Else
                DiscountNote = "(Wycena zawiera rabat w kwocie: " & (firstDiscount + secondDiscount).ToString("0.00") & " zł netto. Kod: " & FrameDiscountPercent & ":" & GlassDiscountPercent & ")"
            End If

        Else : DiscountNote = "(Wycena bez rabatu. Kod: 00:00.)"
        End If
        DiscountNoteLabel.Text = DiscountNote
        ' Copies the net text, including its " zł" suffix, into the table label.
        TableNetTotalLabel.Text = NetTotalLabel.Text
    End Sub
    ''' <summary>
    ''' Shows a notice that the quote is informational and gives the BuildInfo text, sets the window
    ''' title, then selects the first entry of each combo box before the first calculation.
    ''' </summary>
    Private Sub OnFormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MsgBox("Wycena dokonana za pomocą tej aplikacji ma charakter informacyjny" & vbLf & _
              "i nie stanowi oferty handlowej w rozumieniu Kodeksu Cywilnego." & vbLf & vbLf & _
              "Aktualną wersję programu można pobrać ze strony http://www.doorquotes.example." & vbLf & vbLf & _
              "Wersja, której używasz została opublikowana " & BuildInfo)
        VerticalBarCountTextBox.Text = "0"
        HorizontalBarCountTextBox.Text = "0"
        Me.Text = "Firma Przykładowa Sp. z o.o., ul. Przykładowa 1, 00-000 Miasto  //  Kalkulator wyceny drzwi aluminiowych " & VersionSuffix
        ComboProfil.SelectedIndex = 0
        GlassComboBox.SelectedIndex = 0
        ' Changing the bar index from its initial value raises its SelectedIndexChanged
        ' handler, which resets the counts and calculates twice.
        BarComboBox.SelectedIndex = 0
        combowycena1.SelectedIndex = 0
        ' Runs OnCalculateClick once, so the labels hold figures as soon as the form opens.
        CalculateButton.PerformClick()
    End Sub

    Private Sub OnFrameHeightChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrameHeightTextBox.TextChanged
        If IsNumeric(FrameHeightTextBox.Text) Then
            ' An empty or non-numeric box is skipped, so clearing it keeps the previous height. The
            ' glass height uses the ProfileCode current at the time of typing.
            txtszklo1.Text = GlassHeightForFrame(ProfileCode, Convert.ToDecimal(FrameHeightTextBox.Text))
            ' Stores the height for CalculateFramePrice. This handler does not recalculate, so the
            ' totals change only on the next click.
            FrameHeightMm = Convert.ToDecimal(FrameHeightTextBox.Text)
        End If
    End Sub
    Private Sub OnFrameWidthChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrameWidthTextBox.TextChanged
        If IsNumeric(FrameWidthTextBox.Text) Then
            ' Mirrors the height handler: only numeric text updates the glass width and
            ' FrameWidthMm.
            GlassWidthTextBox.Text = GlassWidthForFrame(ProfileCode, Convert.ToDecimal(FrameWidthTextBox.Text))
            FrameWidthMm = Convert.ToDecimal(FrameWidthTextBox.Text)
        End If
    End Sub
    Private Sub OnEmptyEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TemperingAreaTextBox.TextChanged
    End Sub

    Private Sub OnPrintQuoteClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintQuoteButton.Click
        Dim message As String = ""
        Dim smallHoles As String = ""
        Dim largeHoles As String = ""
        Dim profileHoles As String = ""
        Dim hingeHoles As String = ""
        Dim rivetNuts As String = ""
        Dim chamfer As String = ""
        ' Used as a 0/1 flag; any ticked option with a zero value sets it to 1.
        Dim hasErrors As Decimal
        'ВЕРИФИКАЦИЯ ИСХОДНЫХ ДАННЫХ
        hasErrors = 0
        ' The header ends with a line feed, which is why only the first entry below has no leading
        ' vbLf.
        message = "Brak informacji o:" & vbLf

        ' The box text is compared with 0 numerically, so "0" and "0.0" both count as missing.
        If txtusluga1.Text = 0 And SmallGlassHoleCheckBox.Checked = True Then
            smallHoles = " - ilości otworów do Ø20 mm w szkle"
            hasErrors = 1
        End If
        If txtusluga2.Text = 0 And chkusluga2.Checked = True Then
            largeHoles = vbLf & " - ilości otworów od Ø20 mm w szkle"
            hasErrors = 1
        End If
        If ProfileHoleCountTextBox.Text = 0 And ProfileHoleCheckBox.Checked Then
            profileHoles = vbLf & " - ilości otworów w profilu"
            hasErrors = 1
        End If
        If txtusluga4.Text = 0 And HingeMillingCheckBox.Checked = True Then
            hingeHoles = vbLf & " - ilości otworów pod zawiasy"
            hasErrors = 1
        End If
        If txtusluga5.Text = 0 And chkusluga5.Checked Then
            rivetNuts = vbLf & " - ilości nitonakrętek"
            hasErrors = 1
        End If
        ' For the chamfer the check is on the width box, not on a count.
        If ChamferWidthTextBox.Text = 0 And ChamferCheckBox.Checked Then
            chamfer = vbLf & " - szerokości fazy"
            hasErrors = 1
        End If

        If hasErrors = 1 Then
            ' With small holes and hinges missing, the message lists both lines, adds ". " and
            ' ends with the question whether to continue.
            message = message & smallHoles & largeHoles & profileHoles & hingeHoles & rivetNuts & chamfer & ". " & vbLf & vbLf & "Czy chcesz kontynuować?"
            ' OK unticks every flagged option and opens the print settings form. Cancel changes
            ' nothing and opens nothing.
            If MsgBox(message, MsgBoxStyle.OkCancel, "UWAGA! BŁĘDY") = MsgBoxResult.Ok Then
                If txtusluga1.Text = 0 And SmallGlassHoleCheckBox.Checked = True Then
                    SmallGlassHoleCheckBox.Checked = False
                End If
                If txtusluga2.Text = 0 And chkusluga2.Checked = True Then
                    chkusluga2.Checked = False
                End If
                If ProfileHoleCountTextBox.Text = 0 And ProfileHoleCheckBox.Checked = True Then
                    ProfileHoleCheckBox.Checked = False
                End If
                If txtusluga4.Text = 0 And HingeMillingCheckBox.Checked = True Then
                    HingeMillingCheckBox.Checked = False
                End If
                If txtusluga5.Text = 0 And chkusluga5.Checked = True Then
                    chkusluga5.Checked = False
                End If
                If ChamferWidthTextBox.Text = 0 And ChamferCheckBox.Checked = True Then
                    ChamferCheckBox.Checked = False
                End If
                My.Forms.PrintSettingsForm.Show()
            End If
        Else
            My.Forms.PrintSettingsForm.Show()
        End If
    End Sub
    Private Sub OnBarChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarComboBox.SelectedIndexChanged
        ' These texts are what OnCalculateClick parses into VerticalBarCount and
        ' HorizontalBarCount, so both clicks below price the glass with zero bars.
        VerticalBarCountTextBox.Text = "0"
        HorizontalBarCountTextBox.Text = "0"
        ' The second click is needed because the extras are priced before GlassQuantity and
        ' FrameQuantity are set further down, so the first click prices them with the values from
        ' the previous calculation.
        CalculateButton.PerformClick()
        CalculateButton.PerformClick()
    End Sub
    Private Sub OnChamferWidthChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChamferWidthTextBox.LostFocus
        ' A blank, non-numeric or zero chamfer width is normalised to "0", and the chamfer option is
        ' unticked.
        If Not IsNumeric(ChamferWidthTextBox.Text) Or ChamferWidthTextBox.Text = "0" Then
            ChamferWidthTextBox.Text = "0"
            ChamferCheckBox.Checked = False
        End If
        ' Widths above 25 are clamped with a message and focus returns to the box. Entering 30
        ' leaves 25 and keeps the chamfer option as it was.
        If Convert.ToDecimal(ChamferWidthTextBox.Text) > 25 Then
            MsgBox("Maksymalna szerokość fazowania wynosi 25mm.", MsgBoxStyle.Information)
            ChamferWidthTextBox.Text = 25
            ChamferWidthTextBox.Select()
        End If
        ' Recalculates on every focus loss, even when the width did not change.
        CalculateButton.PerformClick()
    End Sub

End Class
