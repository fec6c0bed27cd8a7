Partial Public Class CalculatorForm
    Inherits System.Windows.Forms.Form

    Public VersionText As String
    Public ExtrasTotal As Decimal
    Public GlassRate As Decimal
    Private Perimeter As Decimal
    Public SmallHolesCost As Decimal
    Public FirstDiscountCode As Decimal
    Public SecondDiscountCode As Decimal

    Private Sub OnCalculateClick(ByVal sender As Object, ByVal e As EventArgs) Handles CalculateButton.Click
        ' This is the door perimeter in metres, rounded to 2 places; 900 x 2100 mm gives (1800 +
        ' 4200) / 1000 = 6.00.
        Perimeter = Math.Round((OpeningWidth * 2 + AmountSixteen * 2) / 1000, 2)
        ' This is the door area in square metres, rounded to 3 places; 900 x 2100 mm gives 1.890.
        SurfaceWeight = Math.Round(OpeningWidth * AmountSixteen / 1000000, 3)

        ' These boxes carry the per-door perimeter and area times Quantity; the option costs below
        ' read their text back, so they must be filled before the option checks.
        SecondKeyInputBox.Text = Perimeter * Quantity
        FirstKeyInputBox.Text = SurfaceWeight * Quantity
        SearchTextBox.Text = SurfaceWeight * Quantity
        txtusluga10.Text = SurfaceWeight * Quantity
        QuantityTextBox.Text = SurfaceWeight * Quantity

        ' If either box fails to parse, both counts drop to 0, and the glazing price falls back to
        ' the plain formula.
        Try
            PanelCount = Convert.ToDecimal(SixthFocusInputBox.Text)
            LeafCount = Convert.ToDecimal(PriceTextBox.Text)
        Catch ex As Exception
            PanelCount = 0
            LeafCount = 0
        End Try

        If NinthOptionCheckBox.Checked Then
            ' The value is rounded, formatted and reparsed so that it keeps exactly 2 decimals.
            ' The box must hold a number whenever the option is ticked.
            SmallHolesCost = CDec(Math.Round(Convert.ToDecimal(txtusluga1.Text) * 1.05 * Quantity, 2).ToString("0.00"))
            LedgerLabel.Text = SmallHolesCost
        Else
            SmallHolesCost = 0
            LedgerLabel.Text = SmallHolesCost
        End If

        If chkusluga2.Checked Then
            AmountTwentyOne = CDec(Math.Round(Convert.ToDecimal(txtusluga2.Text) * 2.24 * Quantity, 2).ToString("0.00"))
            lblusluga2.Text = AmountTwentyOne
        Else
            AmountTwentyOne = 0
            lblusluga2.Text = AmountTwentyOne
        End If

        If SeventhOptionCheckBox.Checked Then
            ' The hole, hinge and rivet-nut options scale with AmountTwelve, the frame quantity,
            ' while the glass-hole options scale with Quantity.
            AmountTwentyTwo = CDec(Math.Round(Convert.ToDecimal(ThirdFocusInputBox.Text) * 2.27 * AmountTwelve, 2).ToString("0.00"))
            lblusluga3.Text = AmountTwentyTwo
        Else
            AmountTwentyTwo = 0
            lblusluga3.Text = AmountTwentyTwo
        End If

        If SixthOptionCheckBox.Checked Then
            AmountTwentyThree = CDec(Math.Round(Convert.ToDecimal(txtusluga4.Text) * 3.75 * AmountTwelve, 2).ToString("0.00"))
            RefundLabel.Text = AmountTwentyThree
        Else
            AmountTwentyThree = 0
            RefundLabel.Text = AmountTwentyThree
        End If

        If chkusluga5.Checked Then
            AmountTwentyFour = CDec(Math.Round(Convert.ToDecimal(txtusluga5.Text) * 0.29 * AmountTwelve, 2).ToString("0.00"))
            lblusluga5.Text = AmountTwentyFour
        Else
            AmountTwentyFour = 0
            lblusluga5.Text = AmountTwentyFour
        End If

        If FourthOptionCheckBox.Checked Then
            ' This cost is charged per metre of total perimeter, read back from the carrier box.
            AmountTwentyFive = CDec(Math.Round(Convert.ToDecimal(SecondKeyInputBox.Text) * 2.97, 2).ToString("0.00"))
            ReturnLabel.Text = AmountTwentyFive
        Else
            AmountTwentyFive = 0
            ReturnLabel.Text = AmountTwentyFive
        End If

        If ThirdOptionCheckBox.Checked Then
            ' This cost is charged per square metre of total area.
            AmountTwentySix = CDec(Math.Round(Convert.ToDecimal(FirstKeyInputBox.Text) * 17.45, 2).ToString("0.00"))
            lblusluga7.Text = AmountTwentySix
        Else
            AmountTwentySix = 0
            lblusluga7.Text = AmountTwentySix
        End If

        If SecondOptionCheckBox.Checked Then
            AmountTwentySeven = CDec(Math.Round((Convert.ToDecimal(SecondKeyInputBox.Text) * 1.1 + Convert.ToDecimal(SearchTextBox.Text) * 3.85 * GlassWidth + 0.95) * 1.73 / 0.75, 2).ToString("0.00"))
            TrackingLabel.Text = AmountTwentySeven
        Else
            AmountTwentySeven = 0
            TrackingLabel.Text = AmountTwentySeven
        End If

        If FirstOptionCheckBox.Checked Then
            ' This cost depends only on the total perimeter; the chamfer width entered in
            ' CodeTextBox does not enter into it.
            AmountTwentyEight = CDec(Math.Round(Convert.ToDecimal(SecondKeyInputBox.Text) * 38.0, 2).ToString("0.00"))
            CarrierLabel.Text = AmountTwentyEight
        Else
            AmountTwentyEight = 0
            CarrierLabel.Text = AmountTwentyEight
        End If

        If chkusluga10.Checked Then
            AmountTwentyNine = CDec(Math.Round(Convert.ToDecimal(txtusluga10.Text) * 272.0, 2).ToString("0.00"))
            TotalLabel2.Text = AmountTwentyNine
        Else
            AmountTwentyNine = 0
            TotalLabel2.Text = AmountTwentyNine
        End If

        If StandardCheckBox.Checked Then
            AmountThirty = CDec(Math.Round(Convert.ToDecimal(QuantityTextBox.Text) * 306.0, 2).ToString("0.00"))
            InfoLabel.Text = AmountThirty
        Else
            AmountThirty = 0
            InfoLabel.Text = AmountThirty
        End If

        ' This is the sum of all eleven extras; an unticked option adds 0.
        AmountThirtyOne = SmallHolesCost + AmountTwentyOne + AmountTwentyTwo + AmountTwentyThree + AmountTwentyFour + AmountTwentyFive + AmountTwentySix + AmountTwentySeven + AmountTwentyEight + AmountTwentyNine + AmountThirty
        lbluslugiw.Text = AmountThirtyOne
        ExtrasTotal = AmountThirtyOne
        If lbluslugiw.Text = "" Then
            AmountThirtyOne = 0
        End If
        ExtrasTotal = AmountThirtyOne

        If CalculationMode = 1 Then
            AmountOne = 0
            Quantity = Convert.ToDecimal(txtprofil3.Text)
            AmountTwelve = Convert.ToDecimal(txtprofil3.Text)
            ' BaseRate must be non-zero, because the frame cost is divided by it.
            TimeLabel.Text = Math.Round(CalculateCycleTime(ProfileType, WidthMm, HeightMm, AmountTwelve, PanelCount, LeafCount) * MarginRatio / BaseRate, 2).ToString("0.00")
            lblprofili.Text = txtprofil3.Text
            ' The unit price is parsed back from its rounded text, so the line total uses the
            ' displayed price; 123.46 x 3 = 370.38.
            lblprofilw.Text = Math.Round((Convert.ToDecimal(TimeLabel.Text) * Convert.ToDecimal(lblprofili.Text)), 2).ToString("0.00")
            AmountTwo = Convert.ToDecimal(TimeLabel.Text)
            If ProfileCode = "I" Then
                '1SZT.
                lblszkloc.Text = Math.Round(BaseRate * (SurfaceWeight * 1.3 * UnitPrice + Perimeter * 1.69 + 2.2 + Perimeter * 1) * 1.629009 * MarkupRatio, 2)
            ElseIf ProfileCode = "J" Then
                '2SZT.
                lblszkloc.Text = Math.Round(BaseRate * (SurfaceWeight * 1.3 * UnitPrice + Perimeter * 1.69 + 1.1 + Perimeter * 1) * 1.629009 * MarkupRatio, 2)
            Else
                ' The segmented formula adds up the perimeters of all (LeafCount+1) x
                ' (PanelCount+1) panes; 900 x 2100 mm with LeafCount 1 and PanelCount 0 gives
                ' (1.05 + 0.9) * 2 * 2 = 7.8 m. It is used only when a count is above zero and the
                ' first profile entry is not selected, and it does not use BaseRate.
                If (PanelCount + LeafCount > 0) And ProfileComboBox.SelectedIndex <> 0 Then
                    'CIEŚNIOPOŁ.
                    lblszkloc.Text = Math.Round((((AmountSixteen / 1000 / (LeafCount + 1) + OpeningWidth / 1000 / (PanelCount + 1)) * 2 * ((LeafCount + 1) * (PanelCount + 1))) * 3.0 + SurfaceWeight * 1.3 * UnitPrice / 1.514) * 1.21 / 0.8 / 0.75 / 0.8 * MarkupRatio, 2)
                Else
                    'ZWYKŁY.
                    lblszkloc.Text = Math.Round(BaseRate * (SurfaceWeight * 1.3 * UnitPrice + Perimeter * 1.69 + 1.22) * 1.629009 * MarkupRatio, 2)
                End If
            End If
            lblszkloi.Text = FirstValueTextBox.Text
            EmailLabel.Text = Math.Round((Convert.ToDecimal(lblszkloc.Text) * Convert.ToDecimal(lblszkloi.Text)), 2).ToString("0.00")
            AmountThree = Convert.ToDecimal(lblszkloc.Text)
            ' If the sum fails, AmountOne keeps the 0 set above, and 0.00 is shown.
            Try
                AmountOne = Math.Round(Convert.ToDecimal(lblprofilw.Text) + Convert.ToDecimal(EmailLabel.Text) + AmountThirtyOne, 2)
            Catch ex As Exception
            End Try
            HintLabel.Text = AmountOne.ToString("0.00") + " zł"
            ' The gross total is the net total times 1.23; 1000.00 becomes 1230.00.
            lblbrutto.Text = Math.Round(AmountOne * 1.23, 2).ToString("0.00") + " zł"
        End If

        ' This mode prices the frame only. Quantity is set to 0, so on the next click the extras
        ' priced per door quantity or per perimeter or area come out as zero.
        If CalculationMode = 2 Then
            AmountOne = 0
            Quantity = 0
            AmountTwelve = Convert.ToDecimal(txtprofil3.Text)
            TimeLabel.Text = Math.Round(CalculateCycleTime(ProfileType, WidthMm, HeightMm, AmountTwelve, PanelCount, LeafCount) * MarginRatio / BaseRate, 2).ToString("0.00")
            lblprofili.Text = txtprofil3.Text
            lblprofilw.Text = Math.Round((Convert.ToDecimal(TimeLabel.Text) * Convert.ToDecimal(lblprofili.Text)), 2).ToString("0.00")
            AmountTwo = Convert.ToDecimal(TimeLabel.Text)
            AmountThree = 0
            AmountOne = Math.Round(Convert.ToDecimal(lblprofilw.Text) + AmountThirtyOne, 2)
            HintLabel.Text = AmountOne.ToString("0.00") + " zł"
            lblbrutto.Text = Math.Round(AmountOne * 1.23, 2).ToString("0.00") + " zł"
        End If

        ' This mode prices glazing only. AmountTwelve is set to 0, so on the next click the extras
        ' priced per frame quantity come out as zero.
        If CalculationMode = 3 Then
            AmountOne = 0
            AmountTwo = 0
            AmountTwelve = 0
            Quantity = Convert.ToDecimal(FirstValueTextBox.Text)
            'WSPORNIK (1 SZT.)
            lblszkloc.Text = Math.Round(BaseRate * (SurfaceWeight * 1.3 * UnitPrice + Perimeter * 0.59 + 1.62) * 1.7933 / 1 * MarkupRatio, 2)
            lblszkloi.Text = FirstValueTextBox.Text
            EmailLabel.Text = Math.Round((Convert.ToDecimal(lblszkloc.Text) * Convert.ToDecimal(lblszkloi.Text)), 2).ToString("0.00")
            AmountThree = Convert.ToDecimal(lblszkloc.Text)
            AmountFour = 0
            AmountOne = Math.Round(Convert.ToDecimal(EmailLabel.Text) + AmountThirtyOne, 2)
            HintLabel.Text = AmountOne.ToString("0.00") + " zł"
            lblbrutto.Text = Math.Round(AmountOne * 1.23, 2).ToString("0.00") + " zł"
        End If

        Dim firstDiscount, secondDiscount As Decimal

        ' When both codes are zero, neither discount is computed and fixed no-discount text is
        ' shown.
        If MarginPercent <> 0 Or MarkupPercent <> 0 Then

            If MarginPercent <> 0 Then
                ' MarginRatio is overwritten here, which changes the frame unit price on the next
                ' calculation. The discount is recovered from the discounted line total: at 10%
                ' the ratio is 0.9, so 900.00 / 0.9 - 900.00 = 100.00. The percent must stay below
                ' 100, or the ratio becomes zero.
                MarginRatio = (100 - Convert.ToDecimal(DiscountPercentBox.Text)) / 100
                firstDiscount = Math.Round(CDec(lblprofilw.Text / MarginRatio - Convert.ToDecimal(lblprofilw.Text)), 2)
            End If

            If MarkupPercent <> 0 Then
                MarkupRatio = (100 - Convert.ToDecimal(MarkupPercentTextBox.Text)) / 100
                ' This is the same back-calculation for the glazing total, using MarkupRatio; the
                ' glazing price uses that ratio on the next click.
                secondDiscount = Math.Round(CDec(EmailLabel.Text / MarkupRatio - Convert.ToDecimal(EmailLabel.Text)), 2)
            End If

            ' Index 1 reports only the frame discount and index 2 only the glazing discount; any
            ' other index reports their sum.
            If combowycena1.SelectedIndex = 1 Then
                PriceText = "(Wycena zawiera rabat w kwocie: " & firstDiscount.ToString("0.00") & " zł netto. Kod: " & MarginPercent & ":" & MarkupPercent & ")"
            ElseIf combowycena1.SelectedIndex = 2 Then
                PriceText = "(Wycena zawiera rabat w kwocie: " & secondDiscount.ToString("0.00") & " zł netto. Kod: " & MarginPercent & ":" & MarkupPercent & ")"
            Else
                PriceText = "(Wycena zawiera rabat w kwocie: " & (firstDiscount + secondDiscount).ToString("0.00") & " zł netto. Kod: " & MarginPercent & ":" & MarkupPercent & ")"
            End If

        Else : PriceText = "(Wycena bez rabatu. Kod: 00:00.)"
        End If
        FourteenthCaptionLabel.Text = PriceText
        EighteenthCaptionLabel.Text = HintLabel.Text
    End Sub
    Private Sub OnFormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MsgBox("Wycena dokonana za pomocą tej aplikacji ma charakter informacyjny" & vbLf & _
              "i nie stanowi oferty handlowej w rozumieniu Kodeksu Cywilnego." & vbLf & vbLf & _
              "Aktualną wersję programu można pobrać ze strony http://www.doorquotes.example." & vbLf & vbLf & _
              "Wersja, której używasz została opublikowana " & BuildInfo)
        ' The counts are seeded with "0" so that they parse on the first calculation.
        SixthFocusInputBox.Text = "0"
        PriceTextBox.Text = "0"
        Me.Text = "Firma Przykładowa Sp. z o.o., ul. Przykładowa 1, 00-000 Miasto  //  Kalkulator wyceny drzwi aluminiowych " & VersionSuffix
        ComboProfil.SelectedIndex = 0
        SelectorComboBox.SelectedIndex = 0
        ' Changing the profile index from its initial value raises its SelectedIndexChanged
        ' handler, which resets the counts and calculates twice.
        ProfileComboBox.SelectedIndex = 0
        combowycena1.SelectedIndex = 0
        ' This fills every label before the first user input.
        CalculateButton.PerformClick()
    End Sub

    Private Sub OnWidthChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AmountTextBox.TextChanged
        If IsNumeric(AmountTextBox.Text) Then
            ' An empty or non-numeric box is skipped, so clearing it keeps the previous width. The
            ' charge uses the ProfileCode current at the time of typing.
            txtszklo1.Text = CalculateCharge(ProfileCode, Convert.ToDecimal(AmountTextBox.Text))
            WidthMm = Convert.ToDecimal(AmountTextBox.Text)
        End If
    End Sub
    Private Sub OnHeightChanged2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HeightInputTextBox.TextChanged
        If IsNumeric(HeightInputTextBox.Text) Then
            SecondValueTextBox.Text = CalculateDiscount(ProfileCode, Convert.ToDecimal(HeightInputTextBox.Text))
            HeightMm = Convert.ToDecimal(HeightInputTextBox.Text)
        End If
    End Sub
    Private Sub OnEmptyEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchTextBox.TextChanged
    End Sub

    Private Sub OnShowSummaryClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfirmButton.Click
        Dim message As String = ""
        Dim smallHoles As String = ""
        Dim largeHoles As String = ""
        Dim profileHoles As String = ""
        Dim hingeHoles As String = ""
        Dim rivetNuts As String = ""
        Dim chamfer As String = ""
        Dim hasErrors As Decimal
        'ВЕРИФИКАЦИЯ ИСХОДНЫХ ДАННЫХ
        hasErrors = 0
        message = "Brak informacji o:" & vbLf

        ' A quantity of 0 with its option ticked counts as missing information.
        If txtusluga1.Text = 0 And NinthOptionCheckBox.Checked = True Then
            smallHoles = " - ilości otworów do Ø20 mm w szkle"
            hasErrors = 1
        End If
        If txtusluga2.Text = 0 And chkusluga2.Checked = True Then
            largeHoles = vbLf & " - ilości otworów od Ø20 mm w szkle"
            hasErrors = 1
        End If
        If ThirdFocusInputBox.Text = 0 And SeventhOptionCheckBox.Checked Then
            profileHoles = vbLf & " - ilości otworów w profilu"
            hasErrors = 1
        End If
        If txtusluga4.Text = 0 And SixthOptionCheckBox.Checked = True Then
            hingeHoles = vbLf & " - ilości otworów pod zawiasy"
            hasErrors = 1
        End If
        If txtusluga5.Text = 0 And chkusluga5.Checked Then
            rivetNuts = vbLf & " - ilości nitonakrętek"
            hasErrors = 1
        End If
        If CodeTextBox.Text = 0 And FirstOptionCheckBox.Checked Then
            chamfer = vbLf & " - szerokości fazy"
            hasErrors = 1
        End If

        If hasErrors = 1 Then
            message = message & smallHoles & largeHoles & profileHoles & hingeHoles & rivetNuts & chamfer & ". " & vbLf & vbLf & "Czy chcesz kontynuować?"
            ' When the user confirms with OK, the options with zero quantity are unticked before
            ' the summary opens. Cancel leaves the summary closed.
            If MsgBox(message, MsgBoxStyle.OkCancel, "UWAGA! BŁĘDY") = MsgBoxResult.Ok Then
                If txtusluga1.Text = 0 And NinthOptionCheckBox.Checked = True Then
                    NinthOptionCheckBox.Checked = False
                End If
                If txtusluga2.Text = 0 And chkusluga2.Checked = True Then
                    chkusluga2.Checked = False
                End If
                If ThirdFocusInputBox.Text = 0 And SeventhOptionCheckBox.Checked = True Then
                    SeventhOptionCheckBox.Checked = False
                End If
                If txtusluga4.Text = 0 And SixthOptionCheckBox.Checked = True Then
                    SixthOptionCheckBox.Checked = False
                End If
                If txtusluga5.Text = 0 And chkusluga5.Checked = True Then
                    chkusluga5.Checked = False
                End If
                If CodeTextBox.Text = 0 And FirstOptionCheckBox.Checked = True Then
                    FirstOptionCheckBox.Checked = False
                End If
                My.Forms.PrintSettingsForm.Show()
            End If
        Else
            My.Forms.PrintSettingsForm.Show()
        End If
    End Sub
    Private Sub OnResetClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProfileComboBox.SelectedIndexChanged
        SixthFocusInputBox.Text = "0"
        PriceTextBox.Text = "0"
        ' The second click is needed because the extras are priced before Quantity and
        ' AmountTwelve are set further down, so the first click prices them with the values from
        ' the previous calculation.
        CalculateButton.PerformClick()
        CalculateButton.PerformClick()
    End Sub
    Private Sub OnChamferWidthChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CodeTextBox.LostFocus
        ' A blank, non-numeric or zero chamfer width is normalised to "0", and the chamfer option is
        ' unticked.
        If Not IsNumeric(CodeTextBox.Text) Or CodeTextBox.Text = "0" Then
            CodeTextBox.Text = "0"
            FirstOptionCheckBox.Checked = False
        End If
        ' The width is capped at 25 mm, and focus returns to the box.
        If Convert.ToDecimal(CodeTextBox.Text) > 25 Then
            MsgBox("Maksymalna szerokość fazowania wynosi 25mm.", MsgBoxStyle.Information)
            CodeTextBox.Text = 25
            CodeTextBox.Select()
        End If
        ' The totals are recalculated after every width edit.
        CalculateButton.PerformClick()
    End Sub

End Class
