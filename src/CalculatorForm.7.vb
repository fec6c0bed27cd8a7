Partial Class CalculatorForm
    Inherits System.Windows.Forms.Form

    Public DiscountPercent As Decimal
    Private Sub ResetEmptyFieldAndUncheck(ByVal sender As Object, ByVal e As System.EventArgs) Handles QuantityBoxE.LostFocus
        ' Only the exact texts "" and "0" count as empty. Both are normalised to "0", and the
        ' option is unchecked.
        If QuantityBoxE.Text = "" Or QuantityBoxE.Text = "0" Then
            QuantityBoxE.Text = "0"
            ' If the option was checked, unchecking it raises CheckedChanged.
            ' ToggleSixthOptionGroup then disables this box and recalculates, so the quote can be
            ' recalculated twice on one focus loss.
            SixthOptionCheckBox.Checked = False
        End If
        ' PerformClick raises Click only when the button can be selected, so no recalculation
        ' happens while it is disabled or hidden.
        CalculateButton.PerformClick()
    End Sub
    Private Sub ResetSecondEmptyField(ByVal sender As Object, ByVal e As System.EventArgs) Handles QuantityBoxF.LostFocus
        If QuantityBoxF.Text = "" Or QuantityBoxF.Text = "0" Then
            QuantityBoxF.Text = "0"
            ' Unchecking runs ToggleSeventhOptionGroup, which disables QuantityBoxF and
            ' recalculates before the click below.
            FifthOptionCheckBox.Checked = False
        End If
        CalculateButton.PerformClick()
    End Sub
    Private Sub ResetThirdEmptyField(ByVal sender As Object, ByVal e As System.EventArgs)
        If CodeTextBox.Text = "" Or CodeTextBox.Text = "0" Then
            CodeTextBox.Text = "0"
            ' Unchecking runs ToggleEleventhOptionGroup, which disables CodeTextBox and
            ' recalculates.
            FirstOptionCheckBox.Checked = False
        End If
        CalculateButton.PerformClick()
    End Sub
    ''' <summary>
    ''' Normalises the percentage on focus loss, derives the ratio, then recalculates. An empty box
    ''' is set to "0" first so that the conversion below has a number to read.
    ''' </summary>
    Private Sub ValidateTransmittanceInput(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiscountPercentBox.LostFocus
        If DiscountPercentBox.Text = "" Then
            DiscountPercentBox.Text = "0"
        End If
        ' A value of 100 or more is replaced by 0, so MarginRatio stays above zero and at most 1.
        If (Convert.ToDecimal(DiscountPercentBox.Text) >= 100) Then
            DiscountPercentBox.Text = "0"
        End If
        ' Stores the remainder as a fraction. For example, 15 gives (100 - 15) / 100 = 0.85, and
        ' an empty box gives 1.
        MarginRatio = (100 - Convert.ToDecimal(DiscountPercentBox.Text)) / 100
        ' DiscountPercent keeps the whole percentage (15), while MarginRatio keeps the fraction
        ' (0.85). Both are read from the same text after clamping.
        DiscountPercent = Convert.ToDecimal(DiscountPercentBox.Text)
        CalculateButton.PerformClick()
    End Sub
    Private Sub TriggerRecalc(ByVal sender As Object, ByVal e As System.EventArgs)
        CalculateButton.PerformClick()
    End Sub
    Private Sub TriggerRecalcAlt(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CalculateButton.PerformClick()
    End Sub
    Private Sub TriggerRecalcOther(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CalculateButton.PerformClick()
    End Sub
    Private Sub TriggerRecalcExtra(ByVal sender As Object, ByVal e As System.EventArgs)
        CalculateButton.PerformClick()
    End Sub
    Private Sub ValidateFrameHeightKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FrameHeightBox.KeyPress
        ' Character 13 is Enter and 8 is Backspace. They pass through so the user can confirm and
        ' delete; any other non-digit key is dropped by setting Handled.
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać wysokość ramki w milimetrach.", "WYSOKOŚĆ")
            e.Handled = True
        End If
    End Sub

    Private Sub ValidateFrameWidthKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FrameWidthBox.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać szerokość ramki w milimetrach.", "SZEROKOŚĆ")
            e.Handled = True
        End If
    End Sub
    Private Sub ValidateFrameQuantityKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FrameQuantityBox.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać ilość w sztukach.", "ILOŚĆ")
            e.Handled = True
        End If

    End Sub
    Private Sub ValidateGlassHeightKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GlassHeightBox.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać wysokość szkła w milimetrach.")
            e.Handled = True
        End If
    End Sub
    Private Sub ValidateGlassWidthKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GlassWidthBox.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać szerokość szkła w milimetrach.")
            e.Handled = True
        End If
    End Sub
    Private Sub ValidateQuantityKeyA(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QuantityBoxA.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać ilość w sztukach.")
            e.Handled = True
        End If
    End Sub
    Private Sub ValidateMullionCountKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MullionCountBox.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać ilość szprosów pionowych w jednej ramce.")
            e.Handled = True
        End If
    End Sub
    Private Sub ValidateQuantityKeyB(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QuantityBoxB.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać ilość w sztukach.")
            e.Handled = True
        End If
    End Sub
    Private Sub ValidateQuantityKeyC(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QuantityBoxC.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać ilość w sztukach.")
            e.Handled = True
        End If
    End Sub
    Private Sub ValidateQuantityKeyD(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ThirdFocusInputBox.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać ilość w sztukach.")
            e.Handled = True
        End If
    End Sub
    Private Sub ValidateQuantityKeyE(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QuantityBoxE.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać ilość w sztukach.")
            e.Handled = True
        End If
    End Sub
    Private Sub ValidateQuantityKeyF(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QuantityBoxF.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać ilość w sztukach.")
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Every key is dropped, so typing never changes this box, even while its option enables it.
    ''' </summary>
    Private Sub SuppressKeyPressA(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SecondKeyInputBox.KeyPress
        e.Handled = True
    End Sub
    Private Sub SuppressKeyPressB(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FirstKeyInputBox.KeyPress
        e.Handled = True
    End Sub
    Private Sub SuppressKeyPressC(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SearchTextBox.KeyPress
        e.Handled = True
    End Sub
    Private Sub ValidateQuantityKeyG(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać ilość w sztukach.")
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' This box uses the same digit filter, but it beeps instead of showing a message box.
    ''' </summary>
    Private Sub BeepOnInvalidKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DiscountPercentBox.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            Beep()
            e.Handled = True
        End If
    End Sub
    Private Sub SuppressKeyPressD(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ReadOnlyBoxD.KeyPress
        e.Handled = True
    End Sub
    Private Sub ClampLimitValue(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimitBox.TextChanged
        ' An empty box is skipped, so LimitCopyLabel keeps its previous value while the field is
        ' cleared.
        If LimitBox.Text <> "" Then
            ' The text is compared as a number, so values above 30 are capped. Writing 30 back
            ' raises TextChanged again, and that pass finds 30, which is not above 30, so it stops
            ' there.
            If LimitBox.Text > 30 Then LimitBox.Text = 30
            LimitCopyLabel.Text = Convert.ToDecimal(LimitBox.Text)
        End If
    End Sub
    Private Sub SuppressKeyPressE(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ReadOnlyBoxE.KeyPress
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Each option group follows the same rule: its input and labels are enabled only while the box
    ''' is checked, and every change recalculates. Disabling leaves the entered value in place.
    ''' </summary>
    Private Sub ToggleFirstOptionGroup(ByVal sender As Object, ByVal e As System.EventArgs) Handles NinthOptionCheckBox.CheckedChanged
        If NinthOptionCheckBox.Checked = True Then
            QuantityBoxB.Enabled = True
            LedgerLabel.Enabled = True
            UnitLabel.Enabled = True
        Else
            QuantityBoxB.Enabled = False
            LedgerLabel.Enabled = False
            UnitLabel.Enabled = False
        End If
        CalculateButton.PerformClick()
    End Sub

    Private Sub ToggleSecondOptionGroup(ByVal sender As Object, ByVal e As System.EventArgs) Handles EighthOptionCheckBox.CheckedChanged
        If EighthOptionCheckBox.Checked = True Then
            QuantityBoxC.Enabled = True
            EighthGroupLabelA.Enabled = True
            EighthGroupLabelB.Enabled = True
        Else
            QuantityBoxC.Enabled = False
            EighthGroupLabelA.Enabled = False
            EighthGroupLabelB.Enabled = False
        End If
        CalculateButton.PerformClick()

    End Sub

    ''' <summary>
    ''' CustomCheckBox and StandardCheckBox lock each other out. While one is checked, the other is
    ''' disabled, so both cannot be checked through the form.
    ''' </summary>
    Private Sub ToggleThirdOptionGroup(ByVal sender As Object, ByVal e As System.EventArgs) Handles CustomCheckBox.CheckedChanged
        If CustomCheckBox.Checked = True Then
            CustomValueBox.Enabled = True
            TotalLabel2.Enabled = True
            NoteLabel.Enabled = True
            CodeLabel.Enabled = True
            StandardCheckBox.Enabled = False
        Else
            CustomValueBox.Enabled = False
            TotalLabel2.Enabled = False
            NoteLabel.Enabled = False
            CodeLabel.Enabled = False
            StandardCheckBox.Enabled = True
        End If
        CalculateButton.PerformClick()
    End Sub

    ''' <summary>
    ''' This mirrors ToggleThirdOptionGroup. Checking the standard option disables CustomCheckBox,
    ''' and clearing it enables it again.
    ''' </summary>
    Private Sub ToggleFourthOptionGroup(ByVal sender As Object, ByVal e As System.EventArgs) Handles StandardCheckBox.CheckedChanged
        If StandardCheckBox.Checked = True Then
            QuantityTextBox.Enabled = True
            InfoLabel.Enabled = True
            StandardLabel.Enabled = True
            UnitLabel2.Enabled = True
            CustomCheckBox.Enabled = False
        Else
            QuantityTextBox.Enabled = False
            InfoLabel.Enabled = False
            StandardLabel.Enabled = False
            UnitLabel2.Enabled = False
            CustomCheckBox.Enabled = True
        End If
        CalculateButton.PerformClick()
    End Sub

    Private Sub ToggleFifthOptionGroup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeventhOptionCheckBox.CheckedChanged
        If SeventhOptionCheckBox.Checked = True Then
            ThirdFocusInputBox.Enabled = True
            SeventhGroupLabelA.Enabled = True
            SeventhGroupLabelB.Enabled = True
        Else
            ThirdFocusInputBox.Enabled = False
            SeventhGroupLabelA.Enabled = False
            SeventhGroupLabelB.Enabled = False
        End If
        CalculateButton.PerformClick()
    End Sub

    Private Sub ToggleSixthOptionGroup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SixthOptionCheckBox.CheckedChanged
        If SixthOptionCheckBox.Checked = True Then
            QuantityBoxE.Enabled = True
            RefundLabel.Enabled = True
            SubtotalLabel.Enabled = True
        Else
            QuantityBoxE.Enabled = False
            RefundLabel.Enabled = False
            SubtotalLabel.Enabled = False
        End If
        CalculateButton.PerformClick()
    End Sub
    Private Sub ToggleSeventhOptionGroup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FifthOptionCheckBox.CheckedChanged
        If FifthOptionCheckBox.Checked = True Then
            QuantityBoxF.Enabled = True
            FifthGroupLabel.Enabled = True
            DiscountLabel.Enabled = True
        Else
            QuantityBoxF.Enabled = False
            FifthGroupLabel.Enabled = False
            DiscountLabel.Enabled = False
        End If
        CalculateButton.PerformClick()
    End Sub


    Private Sub ToggleEighthOptionGroup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FourthOptionCheckBox.CheckedChanged
        If FourthOptionCheckBox.Checked = True Then
            ' Enabled here, but SuppressKeyPressA still drops every key, so the box cannot be
            ' typed into.
            SecondKeyInputBox.Enabled = True
            ReturnLabel.Enabled = True
            TaxLabel.Enabled = True
        Else
            SecondKeyInputBox.Enabled = False
            ReturnLabel.Enabled = False
            TaxLabel.Enabled = False
        End If
        CalculateButton.PerformClick()
    End Sub


    Private Sub ToggleNinthOptionGroup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ThirdOptionCheckBox.CheckedChanged
        If ThirdOptionCheckBox.Checked = True Then
            ' Enabled here, but SuppressKeyPressB still drops every key typed into it.
            FirstKeyInputBox.Enabled = True
            ThirdGroupLabelA.Enabled = True
            FeeLabel.Enabled = True
            ThirdGroupLabelB.Enabled = True
        Else
            FirstKeyInputBox.Enabled = False
            ThirdGroupLabelA.Enabled = False
            FeeLabel.Enabled = False
            ThirdGroupLabelB.Enabled = False
        End If
        CalculateButton.PerformClick()

    End Sub


    Private Sub ToggleTenthOptionGroup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondOptionCheckBox.CheckedChanged
        If SecondOptionCheckBox.Checked = True Then
            ' Enabled here, but SuppressKeyPressC still drops every key typed into it.
            SearchTextBox.Enabled = True
            TrackingLabel.Enabled = True
            SecondGroupLabel.Enabled = True
            BalanceLabel.Enabled = True
        Else
            SearchTextBox.Enabled = False
            TrackingLabel.Enabled = False
            SecondGroupLabel.Enabled = False
            BalanceLabel.Enabled = False
        End If
        CalculateButton.PerformClick()

    End Sub

    Private Sub ToggleEleventhOptionGroup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstOptionCheckBox.CheckedChanged
        If FirstOptionCheckBox.Checked = True Then
            CodeTextBox.Enabled = True
            CarrierLabel.Enabled = True
            FirstGroupLabel.Enabled = True
        Else
            CodeTextBox.Enabled = False
            CarrierLabel.Enabled = False
            FirstGroupLabel.Enabled = False
        End If
        CalculateButton.PerformClick()

    End Sub

End Class
