Partial Public Class CalculatorForm
    Inherits System.Windows.Forms.Form

    Public ChargeRate As Decimal
    Dim Multiplier As Decimal

    ''' <summary>
    ''' Returns the frame price for profile selector 0 to 25. Before branching it overwrites Ratio,
    ''' FramePerimeter and three text boxes, so calling it changes form state as well as returning a
    ''' result. The numeric literals are Double, so each formula is computed in Double and then
    ''' converted to the Decimal return type.
    ''' </summary>
    Public Function CalculateFramePrice(ByVal selector As Byte, ByVal frameHeight As Decimal, ByVal frameWidth As Decimal, ByVal reserved As Decimal, ByVal verticalBars As Decimal, ByVal horizontalBars As Decimal) As Decimal
        ' A Denominator of 0 throws DivideByZeroException here, before any case runs. For example,
        ' Numerator 2, Multiplier 3, Denominator 4 and BaseRate 1.5 give Ratio (6 / 4) * 1.5 =
        ' 2.25.
        Ratio = ((Numerator * ThicknessFactor) / Denominator) * BaseRate
        ' This is the perimeter of a frameHeight by frameWidth rectangle, divided by 1000. For
        ' example, 600 and 400 give (1200 + 800) / 1000 = 2.
        FramePerimeter = (frameHeight * 2 + frameWidth * 2) / 1000
        ' Setting Text from code does not raise LostFocus, so the minimum of 50 enforced in
        ' OnGlassHeightLostFocus is not applied to this value. Convert.ToDecimal throws FormatException
        ' on empty or non-numeric text.
        txtszklo1.Text = GlassHeightForFrame(ProfileCode, Convert.ToDecimal(FrameHeightTextBox.Text))
        GlassWidthTextBox.Text = GlassWidthForFrame(ProfileCode, Convert.ToDecimal(FrameWidthTextBox.Text))
        GlassQuantityTextBox.Text = txtprofil3.Text
        ' Every case uses the form a * (selector + 1) + b * Denominator * FramePerimeter, scaled
        ' by Ratio. Byte plus the Integer literal 1 is an Integer, so selector + 1 cannot
        ' overflow.
        Select Case selector
            Case 0
                ' When bars are present, bar index 0 adds a separately rounded surcharge on
                ' top of the base formula. Other bars switch to a formula that does not use
                ' Ratio.
                If verticalBars + horizontalBars > 0 Then
                    If BarComboBox.SelectedIndex = 0 Then
                        ' HorizontalBarCountTextBox.Text and VerticalBarCountTextBox.Text are converted implicitly,
                        ' and non-numeric text throws InvalidCastException. Only the surcharge is
                        ' rounded to 2 places, and Math.Round rounds midpoints to even. The factor
                        ' 1.21 / 0.7 / 0.8 / 0.75 equals 1.21 / 0.42, about 2.881.
                        Return Ratio * (17.71 * (selector + 1) + 9.555 * Denominator * FramePerimeter) + Math.Round((GlassWidthForFrame(ProfileCode, Convert.ToDecimal(FrameWidthTextBox.Text)) / 1000 * HorizontalBarCountTextBox.Text + GlassHeightForFrame(ProfileCode, Convert.ToDecimal(FrameHeightTextBox.Text)) / 1000 * VerticalBarCountTextBox.Text) * 9.02 * 1.21 / 0.7 / 0.8 / 0.75, 2)
                    Else
                        ' Each extra is weighted by its own size: verticalBars by frameHeight and
                        ' horizontalBars by frameWidth. The factor 1.21 / 0.8 / 0.75 / 0.8 equals
                        ' 1.21 / 0.48, about 2.521. Numerator, Multiplier and Denominator do not
                        ' affect this result.
                        Return (15 + FramePerimeter * 6.413 + (verticalBars * (frameHeight / 1000)) * 15.477 + (horizontalBars * (frameWidth / 1000)) * 15.477 + verticalBars * 1.18 + horizontalBars * 1.18) * 1.21 / 0.8 / 0.75 / 0.8 * BaseRate
                    End If
                Else
                    ' Here selector + 1 is 1, so the fixed term is just 17.71.
                    Return Ratio * (17.71 * (selector + 1) + 9.555 * Denominator * FramePerimeter)
                End If
            Case 1
                ' For example, with Ratio 1, Denominator 1 and FramePerimeter 2, this gives 8.85 *
                ' 2 + 10.365 * 2 = 38.43.
                Return Ratio * (8.85 * (selector + 1) + 10.365 * Denominator * FramePerimeter)
            Case 2
                If verticalBars + horizontalBars > 0 Then
                    If BarComboBox.SelectedIndex = 0 Then
                        Return Ratio * (5.9 * (selector + 1) + 11.985 * Denominator * FramePerimeter) + Math.Round((GlassWidthForFrame(ProfileCode, Convert.ToDecimal(FrameWidthTextBox.Text)) / 1000 * HorizontalBarCountTextBox.Text + GlassHeightForFrame(ProfileCode, Convert.ToDecimal(FrameHeightTextBox.Text)) / 1000 * VerticalBarCountTextBox.Text) * 11.49 * 1.21 / 0.7 / 0.8 / 0.75, 2)
                    Else
                        Return (15 + FramePerimeter * 6.413 + (verticalBars * (frameHeight / 1000)) * 17.864 + (horizontalBars * (frameWidth / 1000)) * 17.864 + verticalBars * 1.18 + horizontalBars * 1.18) * 1.21 / 0.8 / 0.75 / 0.8 * BaseRate
                    End If
                Else
                    Return Ratio * (5.9 * (selector + 1) + 11.985 * Denominator * FramePerimeter)
                End If
            Case 3
                Return Ratio * (4.43 * (selector + 1) + 6.735 * Denominator * FramePerimeter)
            Case 4
                Return Ratio * (3.54 * (selector + 1) + 13.685 * Denominator * FramePerimeter)
            Case 5
                Return Ratio * (2.95 * (selector + 1) + 13.385 * Denominator * FramePerimeter)
            Case 6
                If verticalBars + horizontalBars > 0 Then
                    If BarComboBox.SelectedIndex = 0 Then
                        Return Ratio * (2.53 * (selector + 1) + 10.535 * Denominator * FramePerimeter) + Math.Round((GlassWidthForFrame(ProfileCode, Convert.ToDecimal(FrameWidthTextBox.Text)) / 1000 * HorizontalBarCountTextBox.Text + GlassHeightForFrame(ProfileCode, Convert.ToDecimal(FrameHeightTextBox.Text)) / 1000 * VerticalBarCountTextBox.Text) * 12.42 * 1.21 / 0.7 / 0.8 / 0.75, 2)
                    Else
                        ' For this profile only bar index 0 has a formula with bars, so other
                        ' bars return 0.
                        Return 0
                    End If
                Else
                    Return Ratio * (2.53 * (selector + 1) + 10.535 * Denominator * FramePerimeter)
                End If
            Case 7
                If verticalBars + horizontalBars > 0 Then
                    If BarComboBox.SelectedIndex = 0 Then
                        Return Ratio * (2.21 * (selector + 1) + 13.075 * Denominator * FramePerimeter) + Math.Round((GlassWidthForFrame(ProfileCode, Convert.ToDecimal(FrameWidthTextBox.Text)) / 1000 * HorizontalBarCountTextBox.Text + GlassHeightForFrame(ProfileCode, Convert.ToDecimal(FrameHeightTextBox.Text)) / 1000 * VerticalBarCountTextBox.Text) * 15.18 * 1.21 / 0.7 / 0.8 / 0.75, 2)
                    Else
                        ' Unlike cases 0 and 2, the second extra has its own rates here, 16.379
                        ' and 3.96.
                        Return (15 + FramePerimeter * 14.245 + (verticalBars * (frameHeight / 1000)) * 14.89 + (horizontalBars * (frameWidth / 1000)) * 16.379 + verticalBars * 1.18 + horizontalBars * 3.96) * 1.21 / 0.8 / 0.75 / 0.8 * BaseRate
                    End If
                Else
                    Return Ratio * (2.21 * (selector + 1) + 13.075 * Denominator * FramePerimeter)
                End If
            Case 8
                Return Ratio * (1.97 * (selector + 1) + 18.745 * Denominator * FramePerimeter)
            Case 9
                If verticalBars + horizontalBars > 0 Then
                    If BarComboBox.SelectedIndex = 0 Then
                        Return Ratio * (1.77 * (selector + 1) + 21.485 * Denominator * FramePerimeter) + Math.Round((GlassWidthForFrame(ProfileCode, Convert.ToDecimal(FrameWidthTextBox.Text)) / 1000 * HorizontalBarCountTextBox.Text + GlassHeightForFrame(ProfileCode, Convert.ToDecimal(FrameHeightTextBox.Text)) / 1000 * VerticalBarCountTextBox.Text) * 18.48 * 1.21 / 0.7 / 0.8 / 0.75, 2)
                    Else
                        Return (15 + FramePerimeter * 14.245 + (verticalBars * (frameHeight / 1000)) * 17.11 + (horizontalBars * (frameWidth / 1000)) * 18.821 + verticalBars * 1.18 + horizontalBars * 3.96) * 1.21 / 0.8 / 0.75 / 0.8 * BaseRate
                    End If
                Else
                    Return Ratio * (1.77 * (selector + 1) + 21.485 * Denominator * FramePerimeter)
                End If
            Case 10
                Return Ratio * (1.61 * (selector + 1) + 19.255 * Denominator * FramePerimeter)
            Case 11
                If verticalBars + horizontalBars > 0 Then
                    If BarComboBox.SelectedIndex = 0 Then
                        Return Ratio * (1.48 * (selector + 1) + 14.455 * Denominator * FramePerimeter) + Math.Round((GlassWidthForFrame(ProfileCode, Convert.ToDecimal(FrameWidthTextBox.Text)) / 1000 * HorizontalBarCountTextBox.Text + GlassHeightForFrame(ProfileCode, Convert.ToDecimal(FrameHeightTextBox.Text)) / 1000 * VerticalBarCountTextBox.Text) * 19.8 * 1.21 / 0.7 / 0.8 / 0.75, 2)
                    Else
                        Return 0
                    End If
                Else
                    Return Ratio * (1.48 * (selector + 1) + 14.455 * Denominator * FramePerimeter)
                End If
            Case 12
                If verticalBars + horizontalBars > 0 Then
                    If BarComboBox.SelectedIndex = 0 Then
                        Return Ratio * (1.36 * (selector + 1) + 8.515 * Denominator * FramePerimeter) + Math.Round((GlassWidthForFrame(ProfileCode, Convert.ToDecimal(FrameWidthTextBox.Text)) / 1000 * HorizontalBarCountTextBox.Text + GlassHeightForFrame(ProfileCode, Convert.ToDecimal(FrameHeightTextBox.Text)) / 1000 * VerticalBarCountTextBox.Text) * 9.02 * 1.21 / 0.7 / 0.8 / 0.75, 2)
                    Else
                        Return 0
                    End If
                Else
                    Return Ratio * (1.36 * (selector + 1) + 8.515 * Denominator * FramePerimeter)
                End If
            Case 13
                Return Ratio * (1.26 * (selector + 1) + 13.385 * Denominator * FramePerimeter)
            Case 14
                Return Ratio * (1.18 * (selector + 1) + 10.605 * Denominator * FramePerimeter)
            Case 15
                Return Ratio * (1.11 * (selector + 1) + 6.865 * Denominator * FramePerimeter)
            Case 16
                Return Ratio * (1.04 * (selector + 1) + 11.015 * Denominator * FramePerimeter)
            Case 17
                Return Ratio * (0.98 * (selector + 1) + 5.935 * Denominator * FramePerimeter)
            Case 18
                If verticalBars + horizontalBars > 0 Then
                    If BarComboBox.SelectedIndex = 0 Then
                        Return Ratio * (1.11 * (selector + 1) + 18.665 * Denominator * FramePerimeter) + Math.Round((GlassWidthForFrame(ProfileCode, Convert.ToDecimal(FrameWidthTextBox.Text)) / 1000 * HorizontalBarCountTextBox.Text + GlassHeightForFrame(ProfileCode, Convert.ToDecimal(FrameHeightTextBox.Text)) / 1000 * VerticalBarCountTextBox.Text) * 15.18 * 1.21 / 0.7 / 0.8 / 0.75, 2)
                    Else
                        Return 0
                    End If
                Else
                    Return Ratio * (1.11 * (selector + 1) + 12.385 * Denominator * FramePerimeter)
                End If
            Case 19
                Return Ratio * (1.05 * (selector + 1) + 18.665 * Denominator * FramePerimeter)
            Case 20
                If verticalBars + horizontalBars > 0 Then
                    If BarComboBox.SelectedIndex = 0 Then
                        Return Ratio * (1 * (selector + 1) + 19.925 * Denominator * FramePerimeter) + Math.Round((GlassWidthForFrame(ProfileCode, Convert.ToDecimal(FrameWidthTextBox.Text)) / 1000 * HorizontalBarCountTextBox.Text + GlassHeightForFrame(ProfileCode, Convert.ToDecimal(FrameHeightTextBox.Text)) / 1000 * VerticalBarCountTextBox.Text) * 18.48 * 1.21 / 0.7 / 0.8 / 0.75, 2)
                    Else
                        Return 0
                    End If
                Else
                    Return Ratio * (1 * (selector + 1) + 19.925 * Denominator * FramePerimeter)
                End If
            Case 21
                Return Ratio * (0.96 * (selector + 1) + 18.185 * Denominator * FramePerimeter)
            Case 22
                If verticalBars + horizontalBars > 0 Then
                    If BarComboBox.SelectedIndex = 0 Then
                        Return Ratio * (0.92 * (selector + 1) + 17.275 * Denominator * FramePerimeter) + Math.Round((GlassWidthForFrame(ProfileCode, Convert.ToDecimal(FrameWidthTextBox.Text)) / 1000 * HorizontalBarCountTextBox.Text + GlassHeightForFrame(ProfileCode, Convert.ToDecimal(FrameHeightTextBox.Text)) / 1000 * VerticalBarCountTextBox.Text) * 19.8 * 1.21 / 0.7 / 0.8 / 0.75, 2)
                    Else
                        Return 0
                    End If
                Else
                    Return Ratio * (0.92 * (selector + 1) + 17.275 * Denominator * FramePerimeter)
                End If
            Case 23
                Return Ratio * (0.88 * (selector + 1) + 9.425 * Denominator * FramePerimeter)
            Case 24
                Return Ratio * (0.84 * (selector + 1) + 18.665 * Denominator * FramePerimeter)
            Case 25
                If verticalBars + horizontalBars > 0 Then
                    If BarComboBox.SelectedIndex = 0 Then
                        Return Ratio * (0.71 * (selector + 1) + 10.535 * Denominator * FramePerimeter) + Math.Round((GlassWidthForFrame(ProfileCode, Convert.ToDecimal(FrameWidthTextBox.Text)) / 1000 * HorizontalBarCountTextBox.Text + GlassHeightForFrame(ProfileCode, Convert.ToDecimal(FrameHeightTextBox.Text)) / 1000 * VerticalBarCountTextBox.Text) * 15.18 * 1.21 / 0.7 / 0.8 / 0.75, 2)
                    Else
                        Return 0
                    End If
                Else
                    Return Ratio * (0.71 * (selector + 1) + 10.535 * Denominator * FramePerimeter)
                End If
        End Select
        ' Selectors above 25 match no case. Nothing converts to Decimal 0, so the function returns
        ' 0.
        Return Nothing
    End Function

    Public Function DefaultAmount(ByVal selector As Byte, ByVal baseValue As Decimal, ByVal frameHeight As Decimal, ByVal verticalBars As Decimal) As Decimal
        Dim result As Decimal
        Return result
    End Function


    Private Sub OnRecalcClick(ByVal sender As Object, ByVal e As System.EventArgs)
        CalculateButton.PerformClick()
    End Sub

    Private Sub OnVerticalBarCountLostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles VerticalBarCountTextBox.LostFocus
        ' Filling in "0" keeps the text comparisons below and the later numeric use from seeing an
        ' empty or non-numeric string.
        If Not IsNumeric(VerticalBarCountTextBox.Text) Then VerticalBarCountTextBox.Text = "0"
        ' For bar index 0, a non-zero value here clears HorizontalBarCountTextBox, so the two fields are
        ' never both non-zero after this handler runs. The test compares text, so "0.0" counts as
        ' non-zero.
        If VerticalBarCountTextBox.Text <> "0" And HorizontalBarCountTextBox.Text <> "0" And BarComboBox.SelectedIndex = 0 Then
            HorizontalBarCountTextBox.Text = "0"
        End If
        ' The length check leaves a lone "0" alone; longer text of zeros alone is padded back to "0".
        If VerticalBarCountTextBox.TextLength <> 1 Then VerticalBarCountTextBox.Text = VerticalBarCountTextBox.Text.TrimStart("0"c).PadLeft(1, "0"c)
        CalculateButton.PerformClick()
    End Sub

    Private Sub OnFrameHeightLostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FrameHeightTextBox.LostFocus
        ' The number check must come before Convert.ToDecimal, which throws FormatException on ""
        ' and on any other text that is not a number.
        If Not IsNumeric(FrameHeightTextBox.Text) Then FrameHeightTextBox.Text = "100"
        ' Clamping happens before trimming, so "0150" passes as 150 and is then shown as "150".
        If Convert.ToDecimal(FrameHeightTextBox.Text) < 100 Then FrameHeightTextBox.Text = "100"
        FrameHeightTextBox.Text = FrameHeightTextBox.Text.TrimStart("0"c)
        FrameHeightMm = Convert.ToDecimal(FrameHeightTextBox.Text)
        ' PerformClick raises Click only while CalculateButton is enabled and visible.
        CalculateButton.PerformClick()
    End Sub

    Private Sub OnFrameWidthLostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FrameWidthTextBox.LostFocus
        ' Same rules as the frame height field: empty, non-numeric or below 100 becomes "100", then
        ' leading zeros are stripped.
        If Not IsNumeric(FrameWidthTextBox.Text) Then FrameWidthTextBox.Text = "100"
        If Convert.ToDecimal(FrameWidthTextBox.Text) < 100 Then FrameWidthTextBox.Text = "100"
        FrameWidthTextBox.Text = FrameWidthTextBox.Text.TrimStart("0"c)
        FrameWidthMm = Convert.ToDecimal(FrameWidthTextBox.Text)
        CalculateButton.PerformClick()
    End Sub

    Private Sub OnFrameQuantityLostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtprofil3.LostFocus
        ' This field has no minimum, only a default of 1 when empty or not a number.
        If Not IsNumeric(txtprofil3.Text) Then txtprofil3.Text = "1"
        ' The value is read before trimming, which does not change it because Convert.ToDecimal
        ' ignores leading zeros.
        FrameQuantity = Convert.ToDecimal(txtprofil3.Text)
        txtprofil3.Text = txtprofil3.Text.TrimStart("0"c).PadLeft(1, "0"c)
        CalculateButton.PerformClick()
        CalculateButton.PerformClick()
    End Sub

    Private Sub OnGlassHeightLostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtszklo1.LostFocus
        ' The minimum here is 50, not 100 as for the size fields.
        If Not IsNumeric(txtszklo1.Text) Then txtszklo1.Text = "50"
        If Convert.ToDecimal(txtszklo1.Text) < 50 Then txtszklo1.Text = "50"
        txtszklo1.Text = txtszklo1.Text.TrimStart("0"c)
        GlassHeightMm = Convert.ToDecimal(txtszklo1.Text)
        CalculateButton.PerformClick()
    End Sub

    Private Sub OnGlassWidthLostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GlassWidthTextBox.LostFocus
        If Not IsNumeric(GlassWidthTextBox.Text) Then GlassWidthTextBox.Text = "50"
        If Convert.ToDecimal(GlassWidthTextBox.Text) < 50 Then GlassWidthTextBox.Text = "50"
        GlassWidthTextBox.Text = GlassWidthTextBox.Text.TrimStart("0"c)
        GlassWidthMm = Convert.ToDecimal(GlassWidthTextBox.Text)
        CalculateButton.PerformClick()
    End Sub

    Private Sub OnGlassQuantityLostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GlassQuantityTextBox.LostFocus
        If Not IsNumeric(GlassQuantityTextBox.Text) Then GlassQuantityTextBox.Text = "1"
        GlassQuantity = Convert.ToDecimal(GlassQuantityTextBox.Text)
        GlassQuantityTextBox.Text = GlassQuantityTextBox.Text.TrimStart("0"c)
        CalculateButton.PerformClick()
    End Sub

    Private Sub OnSmallGlassHoleCountLostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtusluga1.LostFocus
        ' Text that is not a number, "" among it, and "0" are treated as no discount and untick the
        ' matching option, so the option is never left ticked with an empty value.
        If Not IsNumeric(txtusluga1.Text) Or txtusluga1.Text = "0" Then
            txtusluga1.Text = "0"
            SmallGlassHoleCheckBox.Checked = False
        End If
        CalculateButton.PerformClick()
    End Sub

    Private Sub OnLargeGlassHoleCountLostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtusluga2.LostFocus
        If Not IsNumeric(txtusluga2.Text) Or txtusluga2.Text = "0" Then
            txtusluga2.Text = "0"
            chkusluga2.Checked = False
        End If
        CalculateButton.PerformClick()
    End Sub

    Private Sub OnProfileHoleCountLostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProfileHoleCountTextBox.LostFocus
        If Not IsNumeric(ProfileHoleCountTextBox.Text) Or ProfileHoleCountTextBox.Text = "0" Then
            ProfileHoleCountTextBox.Text = "0"
            ProfileHoleCheckBox.Checked = False
        End If
        CalculateButton.PerformClick()
    End Sub

End Class
