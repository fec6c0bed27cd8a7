Partial Public Class CalculatorForm
    Inherits System.Windows.Forms.Form

    Public ChargeRate As Decimal
    Dim Multiplier As Decimal

    ''' <summary>
    ''' Returns a value for product type selector 0 to 25. Before branching it overwrites Ratio,
    ''' AmountThirteen and three text boxes, so calling it changes form state as well as returning a
    ''' result. The numeric literals are Double, so each formula is computed in Double and then
    ''' converted to the Decimal return type.
    ''' </summary>
    Public Function CalculateCycleTime(ByVal selector As Byte, ByVal firstSize As Decimal, ByVal secondSize As Decimal, ByVal reserved As Decimal, ByVal firstExtra As Decimal, ByVal secondExtra As Decimal) As Decimal
        ' A Denominator of 0 throws DivideByZeroException here, before any case runs. For example,
        ' Numerator 2, Multiplier 3, Denominator 4 and BaseRate 1.5 give Ratio (6 / 4) * 1.5 =
        ' 2.25.
        Ratio = ((Numerator * ThicknessFactor) / Denominator) * BaseRate
        ' This is the perimeter of a firstSize by secondSize rectangle, divided by 1000. For
        ' example, 600 and 400 give (1200 + 800) / 1000 = 2.
        AmountThirteen = (firstSize * 2 + secondSize * 2) / 1000
        ' Setting Text from code does not raise LostFocus, so the minimum of 50 enforced in
        ' OnMaxSizeChanged is not applied to this value. Convert.ToDecimal throws FormatException
        ' on empty or non-numeric text.
        txtszklo1.Text = CalculateCharge(ProfileCode, Convert.ToDecimal(AmountTextBox.Text))
        SecondValueTextBox.Text = CalculateDiscount(ProfileCode, Convert.ToDecimal(HeightInputTextBox.Text))
        FirstValueTextBox.Text = txtprofil3.Text
        ' Every case uses the form a * (selector + 1) + b * Denominator * AmountThirteen, scaled
        ' by Ratio. Byte plus the Integer literal 1 is an Integer, so selector + 1 cannot
        ' overflow.
        Select Case selector
            Case 0
                ' When extras are present, profile index 0 adds a separately rounded surcharge on
                ' top of the base formula. Other profiles switch to a formula that does not use
                ' Ratio.
                If firstExtra + secondExtra > 0 Then
                    If ProfileComboBox.SelectedIndex = 0 Then
                        ' PriceTextBox.Text and SixthFocusInputBox.Text are converted implicitly,
                        ' and non-numeric text throws InvalidCastException. Only the surcharge is
                        ' rounded to 2 places, and Math.Round rounds midpoints to even. The factor
                        ' 1.21 / 0.7 / 0.8 / 0.75 equals 1.21 / 0.42, about 2.881.
                        Return Ratio * (17.71 * (selector + 1) + 9.555 * Denominator * AmountThirteen) + Math.Round((CalculateDiscount(ProfileCode, Convert.ToDecimal(HeightInputTextBox.Text)) / 1000 * PriceTextBox.Text + CalculateCharge(ProfileCode, Convert.ToDecimal(AmountTextBox.Text)) / 1000 * SixthFocusInputBox.Text) * 9.02 * 1.21 / 0.7 / 0.8 / 0.75, 2)
                    Else
                        ' Each extra is weighted by its own size: firstExtra by firstSize and
                        ' secondExtra by secondSize. The factor 1.21 / 0.8 / 0.75 / 0.8 equals
                        ' 1.21 / 0.48, about 2.521. Numerator, Multiplier and Denominator do not
                        ' affect this result.
                        Return (15 + AmountThirteen * 6.413 + (firstExtra * (firstSize / 1000)) * 15.477 + (secondExtra * (secondSize / 1000)) * 15.477 + firstExtra * 1.18 + secondExtra * 1.18) * 1.21 / 0.8 / 0.75 / 0.8 * BaseRate
                    End If
                Else
                    ' Here selector + 1 is 1, so the fixed term is just 17.71.
                    Return Ratio * (17.71 * (selector + 1) + 9.555 * Denominator * AmountThirteen)
                End If
            Case 1
                ' For example, with Ratio 1, Denominator 1 and AmountThirteen 2, this gives 8.85 *
                ' 2 + 10.365 * 2 = 38.43.
                Return Ratio * (8.85 * (selector + 1) + 10.365 * Denominator * AmountThirteen)
            Case 2
                If firstExtra + secondExtra > 0 Then
                    If ProfileComboBox.SelectedIndex = 0 Then
                        Return Ratio * (5.9 * (selector + 1) + 11.985 * Denominator * AmountThirteen) + Math.Round((CalculateDiscount(ProfileCode, Convert.ToDecimal(HeightInputTextBox.Text)) / 1000 * PriceTextBox.Text + CalculateCharge(ProfileCode, Convert.ToDecimal(AmountTextBox.Text)) / 1000 * SixthFocusInputBox.Text) * 11.49 * 1.21 / 0.7 / 0.8 / 0.75, 2)
                    Else
                        Return (15 + AmountThirteen * 6.413 + (firstExtra * (firstSize / 1000)) * 17.864 + (secondExtra * (secondSize / 1000)) * 17.864 + firstExtra * 1.18 + secondExtra * 1.18) * 1.21 / 0.8 / 0.75 / 0.8 * BaseRate
                    End If
                Else
                    Return Ratio * (5.9 * (selector + 1) + 11.985 * Denominator * AmountThirteen)
                End If
            Case 3
                Return Ratio * (4.43 * (selector + 1) + 6.735 * Denominator * AmountThirteen)
            Case 4
                Return Ratio * (3.54 * (selector + 1) + 13.685 * Denominator * AmountThirteen)
            Case 5
                Return Ratio * (2.95 * (selector + 1) + 13.385 * Denominator * AmountThirteen)
            Case 6
                If firstExtra + secondExtra > 0 Then
                    If ProfileComboBox.SelectedIndex = 0 Then
                        Return Ratio * (2.53 * (selector + 1) + 10.535 * Denominator * AmountThirteen) + Math.Round((CalculateDiscount(ProfileCode, Convert.ToDecimal(HeightInputTextBox.Text)) / 1000 * PriceTextBox.Text + CalculateCharge(ProfileCode, Convert.ToDecimal(AmountTextBox.Text)) / 1000 * SixthFocusInputBox.Text) * 12.42 * 1.21 / 0.7 / 0.8 / 0.75, 2)
                    Else
                        ' For this type only profile index 0 has a formula with extras, so other
                        ' profiles return 0.
                        Return 0
                    End If
                Else
                    Return Ratio * (2.53 * (selector + 1) + 10.535 * Denominator * AmountThirteen)
                End If
            Case 7
                If firstExtra + secondExtra > 0 Then
                    If ProfileComboBox.SelectedIndex = 0 Then
                        Return Ratio * (2.21 * (selector + 1) + 13.075 * Denominator * AmountThirteen) + Math.Round((CalculateDiscount(ProfileCode, Convert.ToDecimal(HeightInputTextBox.Text)) / 1000 * PriceTextBox.Text + CalculateCharge(ProfileCode, Convert.ToDecimal(AmountTextBox.Text)) / 1000 * SixthFocusInputBox.Text) * 15.18 * 1.21 / 0.7 / 0.8 / 0.75, 2)
                    Else
                        ' Unlike cases 0 and 2, the second extra has its own rates here, 16.379
                        ' and 3.96.
                        Return (15 + AmountThirteen * 14.245 + (firstExtra * (firstSize / 1000)) * 14.89 + (secondExtra * (secondSize / 1000)) * 16.379 + firstExtra * 1.18 + secondExtra * 3.96) * 1.21 / 0.8 / 0.75 / 0.8 * BaseRate
                    End If
                Else
                    Return Ratio * (2.21 * (selector + 1) + 13.075 * Denominator * AmountThirteen)
                End If
            Case 8
                Return Ratio * (1.97 * (selector + 1) + 18.745 * Denominator * AmountThirteen)
            Case 9
                If firstExtra + secondExtra > 0 Then
                    If ProfileComboBox.SelectedIndex = 0 Then
                        Return Ratio * (1.77 * (selector + 1) + 21.485 * Denominator * AmountThirteen) + Math.Round((CalculateDiscount(ProfileCode, Convert.ToDecimal(HeightInputTextBox.Text)) / 1000 * PriceTextBox.Text + CalculateCharge(ProfileCode, Convert.ToDecimal(AmountTextBox.Text)) / 1000 * SixthFocusInputBox.Text) * 18.48 * 1.21 / 0.7 / 0.8 / 0.75, 2)
                    Else
                        Return (15 + AmountThirteen * 14.245 + (firstExtra * (firstSize / 1000)) * 17.11 + (secondExtra * (secondSize / 1000)) * 18.821 + firstExtra * 1.18 + secondExtra * 3.96) * 1.21 / 0.8 / 0.75 / 0.8 * BaseRate
                    End If
                Else
                    Return Ratio * (1.77 * (selector + 1) + 21.485 * Denominator * AmountThirteen)
                End If
            Case 10
                Return Ratio * (1.61 * (selector + 1) + 19.255 * Denominator * AmountThirteen)
            Case 11
                If firstExtra + secondExtra > 0 Then
                    If ProfileComboBox.SelectedIndex = 0 Then
                        Return Ratio * (1.48 * (selector + 1) + 14.455 * Denominator * AmountThirteen) + Math.Round((CalculateDiscount(ProfileCode, Convert.ToDecimal(HeightInputTextBox.Text)) / 1000 * PriceTextBox.Text + CalculateCharge(ProfileCode, Convert.ToDecimal(AmountTextBox.Text)) / 1000 * SixthFocusInputBox.Text) * 19.8 * 1.21 / 0.7 / 0.8 / 0.75, 2)
                    Else
                        Return 0
                    End If
                Else
                    Return Ratio * (1.48 * (selector + 1) + 14.455 * Denominator * AmountThirteen)
                End If
            Case 12
                If firstExtra + secondExtra > 0 Then
                    If ProfileComboBox.SelectedIndex = 0 Then
                        Return Ratio * (1.36 * (selector + 1) + 8.515 * Denominator * AmountThirteen) + Math.Round((CalculateDiscount(ProfileCode, Convert.ToDecimal(HeightInputTextBox.Text)) / 1000 * PriceTextBox.Text + CalculateCharge(ProfileCode, Convert.ToDecimal(AmountTextBox.Text)) / 1000 * SixthFocusInputBox.Text) * 9.02 * 1.21 / 0.7 / 0.8 / 0.75, 2)
                    Else
                        Return 0
                    End If
                Else
                    Return Ratio * (1.36 * (selector + 1) + 8.515 * Denominator * AmountThirteen)
                End If
            Case 13
                Return Ratio * (1.26 * (selector + 1) + 13.385 * Denominator * AmountThirteen)
            Case 14
                Return Ratio * (1.18 * (selector + 1) + 10.605 * Denominator * AmountThirteen)
            Case 15
                Return Ratio * (1.11 * (selector + 1) + 6.865 * Denominator * AmountThirteen)
            Case 16
                Return Ratio * (1.04 * (selector + 1) + 11.015 * Denominator * AmountThirteen)
            Case 17
                Return Ratio * (0.98 * (selector + 1) + 5.935 * Denominator * AmountThirteen)
            Case 18
                If firstExtra + secondExtra > 0 Then
                    If ProfileComboBox.SelectedIndex = 0 Then
                        Return Ratio * (1.11 * (selector + 1) + 18.665 * Denominator * AmountThirteen) + Math.Round((CalculateDiscount(ProfileCode, Convert.ToDecimal(HeightInputTextBox.Text)) / 1000 * PriceTextBox.Text + CalculateCharge(ProfileCode, Convert.ToDecimal(AmountTextBox.Text)) / 1000 * SixthFocusInputBox.Text) * 15.18 * 1.21 / 0.7 / 0.8 / 0.75, 2)
                    Else
                        Return 0
                    End If
                Else
                    Return Ratio * (1.11 * (selector + 1) + 12.385 * Denominator * AmountThirteen)
                End If
            Case 19
                Return Ratio * (1.05 * (selector + 1) + 18.665 * Denominator * AmountThirteen)
            Case 20
                If firstExtra + secondExtra > 0 Then
                    If ProfileComboBox.SelectedIndex = 0 Then
                        Return Ratio * (1 * (selector + 1) + 19.925 * Denominator * AmountThirteen) + Math.Round((CalculateDiscount(ProfileCode, Convert.ToDecimal(HeightInputTextBox.Text)) / 1000 * PriceTextBox.Text + CalculateCharge(ProfileCode, Convert.ToDecimal(AmountTextBox.Text)) / 1000 * SixthFocusInputBox.Text) * 18.48 * 1.21 / 0.7 / 0.8 / 0.75, 2)
                    Else
                        Return 0
                    End If
                Else
                    Return Ratio * (1 * (selector + 1) + 19.925 * Denominator * AmountThirteen)
                End If
            Case 21
                Return Ratio * (0.96 * (selector + 1) + 18.185 * Denominator * AmountThirteen)
            Case 22
                If firstExtra + secondExtra > 0 Then
                    If ProfileComboBox.SelectedIndex = 0 Then
                        Return Ratio * (0.92 * (selector + 1) + 17.275 * Denominator * AmountThirteen) + Math.Round((CalculateDiscount(ProfileCode, Convert.ToDecimal(HeightInputTextBox.Text)) / 1000 * PriceTextBox.Text + CalculateCharge(ProfileCode, Convert.ToDecimal(AmountTextBox.Text)) / 1000 * SixthFocusInputBox.Text) * 19.8 * 1.21 / 0.7 / 0.8 / 0.75, 2)
                    Else
                        Return 0
                    End If
                Else
                    Return Ratio * (0.92 * (selector + 1) + 17.275 * Denominator * AmountThirteen)
                End If
            Case 23
                Return Ratio * (0.88 * (selector + 1) + 9.425 * Denominator * AmountThirteen)
            Case 24
                Return Ratio * (0.84 * (selector + 1) + 18.665 * Denominator * AmountThirteen)
            Case 25
                If firstExtra + secondExtra > 0 Then
                    If ProfileComboBox.SelectedIndex = 0 Then
                        Return Ratio * (0.71 * (selector + 1) + 10.535 * Denominator * AmountThirteen) + Math.Round((CalculateDiscount(ProfileCode, Convert.ToDecimal(HeightInputTextBox.Text)) / 1000 * PriceTextBox.Text + CalculateCharge(ProfileCode, Convert.ToDecimal(AmountTextBox.Text)) / 1000 * SixthFocusInputBox.Text) * 15.18 * 1.21 / 0.7 / 0.8 / 0.75, 2)
                    Else
                        Return 0
                    End If
                Else
                    Return Ratio * (0.71 * (selector + 1) + 10.535 * Denominator * AmountThirteen)
                End If
        End Select
        ' Selectors above 25 match no case. Nothing converts to Decimal 0, so the function returns
        ' 0.
        Return Nothing
    End Function

    Public Function DefaultAmount(ByVal selector As Byte, ByVal baseValue As Decimal, ByVal firstSize As Decimal, ByVal firstExtra As Decimal) As Decimal
        Dim result As Decimal
        Dim selected As Byte = selector
        Return result
    End Function


    Private Sub OnRecalcClick(ByVal sender As Object, ByVal e As System.EventArgs)
        CalculateButton.PerformClick()
    End Sub

    Private Sub OnSixthInputLostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SixthFocusInputBox.LostFocus
        ' Filling in "0" keeps the text comparisons below and the later numeric use from seeing an
        ' empty or non-numeric string.
        If Not IsNumeric(SixthFocusInputBox.Text) Then SixthFocusInputBox.Text = "0"
        ' For profile index 0, a non-zero value here clears PriceTextBox, so the two fields are
        ' never both non-zero after this handler runs. The test compares text, so "0.0" counts as
        ' non-zero.
        If SixthFocusInputBox.Text <> "0" And PriceTextBox.Text <> "0" And ProfileComboBox.SelectedIndex = 0 Then
            PriceTextBox.Text = "0"
        End If
        ' The length check leaves a lone "0" alone; longer text of zeros alone is padded back to "0".
        If SixthFocusInputBox.TextLength <> 1 Then SixthFocusInputBox.Text = SixthFocusInputBox.Text.TrimStart("0"c).PadLeft(1, "0"c)
        CalculateButton.PerformClick()
    End Sub

    Private Sub OnAmountLostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AmountTextBox.LostFocus
        ' The number check must come before Convert.ToDecimal, which throws FormatException on ""
        ' and on any other text that is not a number.
        If Not IsNumeric(AmountTextBox.Text) Then AmountTextBox.Text = "100"
        ' Clamping happens before trimming, so "0150" passes as 150 and is then shown as "150".
        If Convert.ToDecimal(AmountTextBox.Text) < 100 Then AmountTextBox.Text = "100"
        AmountTextBox.Text = AmountTextBox.Text.TrimStart("0"c)
        WidthMm = Convert.ToDecimal(AmountTextBox.Text)
        ' PerformClick raises Click only while RecalcButton is enabled and visible.
        CalculateButton.PerformClick()
    End Sub

    Private Sub OnHeightInputLostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles HeightInputTextBox.LostFocus
        ' Same rules as the amount field: empty, non-numeric or below 100 becomes "100", then
        ' leading zeros are stripped.
        If Not IsNumeric(HeightInputTextBox.Text) Then HeightInputTextBox.Text = "100"
        If Convert.ToDecimal(HeightInputTextBox.Text) < 100 Then HeightInputTextBox.Text = "100"
        HeightInputTextBox.Text = HeightInputTextBox.Text.TrimStart("0"c)
        HeightMm = Convert.ToDecimal(HeightInputTextBox.Text)
        CalculateButton.PerformClick()
    End Sub

    Private Sub OnCountLostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtprofil3.LostFocus
        ' This field has no minimum, only a default of 1 when empty or not a number.
        If Not IsNumeric(txtprofil3.Text) Then txtprofil3.Text = "1"
        ' The value is read before trimming, which does not change it because Convert.ToDecimal
        ' ignores leading zeros.
        AmountTwelve = Convert.ToDecimal(txtprofil3.Text)
        txtprofil3.Text = txtprofil3.Text.TrimStart("0"c).PadLeft(1, "0"c)
        CalculateButton.PerformClick()
        CalculateButton.PerformClick()
    End Sub

    Private Sub OnMaxSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtszklo1.LostFocus
        ' The minimum here is 50, not 100 as for the size fields.
        If Not IsNumeric(txtszklo1.Text) Then txtszklo1.Text = "50"
        If Convert.ToDecimal(txtszklo1.Text) < 50 Then txtszklo1.Text = "50"
        txtszklo1.Text = txtszklo1.Text.TrimStart("0"c)
        OpeningWidth = Convert.ToDecimal(txtszklo1.Text)
        CalculateButton.PerformClick()
    End Sub

    Private Sub OnSecondValueLostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SecondValueTextBox.LostFocus
        If Not IsNumeric(SecondValueTextBox.Text) Then SecondValueTextBox.Text = "50"
        If Convert.ToDecimal(SecondValueTextBox.Text) < 50 Then SecondValueTextBox.Text = "50"
        SecondValueTextBox.Text = SecondValueTextBox.Text.TrimStart("0"c)
        AmountSixteen = Convert.ToDecimal(SecondValueTextBox.Text)
        CalculateButton.PerformClick()
    End Sub

    Private Sub OnQuantityChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FirstValueTextBox.LostFocus
        If Not IsNumeric(FirstValueTextBox.Text) Then FirstValueTextBox.Text = "1"
        Quantity = Convert.ToDecimal(FirstValueTextBox.Text)
        FirstValueTextBox.Text = FirstValueTextBox.Text.TrimStart("0"c)
        CalculateButton.PerformClick()
    End Sub

    Private Sub OnDiscountCleared(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtusluga1.LostFocus
        ' Text that is not a number, "" among it, and "0" are treated as no discount and untick the
        ' matching option, so the option is never left ticked with an empty value.
        If Not IsNumeric(txtusluga1.Text) Or txtusluga1.Text = "0" Then
            txtusluga1.Text = "0"
            NinthOptionCheckBox.Checked = False
        End If
        CalculateButton.PerformClick()
    End Sub

    Private Sub OnSurchargeCleared(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtusluga2.LostFocus
        If Not IsNumeric(txtusluga2.Text) Or txtusluga2.Text = "0" Then
            txtusluga2.Text = "0"
            chkusluga2.Checked = False
        End If
        CalculateButton.PerformClick()
    End Sub

    Private Sub OnInsuranceCleared(ByVal sender As Object, ByVal e As System.EventArgs) Handles ThirdFocusInputBox.LostFocus
        If Not IsNumeric(ThirdFocusInputBox.Text) Or ThirdFocusInputBox.Text = "0" Then
            ThirdFocusInputBox.Text = "0"
            SeventhOptionCheckBox.Checked = False
        End If
        CalculateButton.PerformClick()
    End Sub

End Class
