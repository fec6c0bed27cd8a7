Partial Class CalculatorForm
    Inherits System.Windows.Forms.Form

    Public DiscountPercent As Decimal
    Private Sub ResetEmptyFieldAndUncheck(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtusluga4.LostFocus
        ' Text that is not a number, "" among it, and the exact text "0" count as empty. They are
        ' normalised to "0", and the option is unchecked.
        If Not IsNumeric(txtusluga4.Text) Or txtusluga4.Text = "0" Then
            txtusluga4.Text = "0"
            ' If the option was checked, unchecking it raises CheckedChanged.
            ' ToggleSixthOptionGroup then disables this box and recalculates, so the quote can be
            ' recalculated twice on one focus loss.
            SixthOptionCheckBox.Checked = False
        End If
        ' PerformClick raises Click only when the button can be selected, so no recalculation
        ' happens while it is disabled or hidden.
        CalculateButton.PerformClick()
    End Sub
    Private Sub ResetSecondEmptyField(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtusluga5.LostFocus
        If Not IsNumeric(txtusluga5.Text) Or txtusluga5.Text = "0" Then
            txtusluga5.Text = "0"
            ' Unchecking runs ToggleSeventhOptionGroup, which disables QuantityBoxF and
            ' recalculates before the click below.
            chkusluga5.Checked = False
        End If
        CalculateButton.PerformClick()
    End Sub
    Private Sub ResetThirdEmptyField(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not IsNumeric(CodeTextBox.Text) Or CodeTextBox.Text = "0" Then
            CodeTextBox.Text = "0"
            ' Unchecking runs ToggleEleventhOptionGroup, which disables CodeTextBox and
            ' recalculates.
            FirstOptionCheckBox.Checked = False
        End If
        CalculateButton.PerformClick()
    End Sub
    ''' <summary>
    ''' Normalises the percentage on focus loss, derives the ratio, then recalculates. An empty or
    ''' non-numeric box is set to "0" first so that the conversion below has a number to read.
    ''' </summary>
    Private Sub ValidateTransmittanceInput(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiscountPercentBox.LostFocus
        If Not IsNumeric(DiscountPercentBox.Text) Then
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
        MarginPercent = Convert.ToDecimal(DiscountPercentBox.Text)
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
    Private Sub ValidateFrameHeightKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AmountTextBox.KeyPress
        ' Character 13 is Enter and 8 is Backspace. They pass through so the user can confirm and
        ' delete; any other non-digit key is dropped by setting Handled.
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać wysokość ramki w milimetrach.", "WYSOKOŚĆ")
            e.Handled = True
        End If
    End Sub

    Private Sub ValidateFrameWidthKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles HeightInputTextBox.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać szerokość ramki w milimetrach.", "SZEROKOŚĆ")
            e.Handled = True
        End If
    End Sub
    Private Sub ValidateFrameQuantityKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtprofil3.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać ilość w sztukach.", "ILOŚĆ")
            e.Handled = True
        End If

    End Sub
    Private Sub ValidateGlassHeightKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtszklo1.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać wysokość szkła w milimetrach.")
            e.Handled = True
        End If
    End Sub
    Private Sub ValidateGlassWidthKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SecondValueTextBox.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać szerokość szkła w milimetrach.")
            e.Handled = True
        End If
    End Sub
    Private Sub ValidateQuantityKeyA(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FirstValueTextBox.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać ilość w sztukach.")
            e.Handled = True
        End If
    End Sub
    Private Sub ValidateMullionCountKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SixthFocusInputBox.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać ilość szprosów pionowych w jednej ramce.")
            e.Handled = True
        End If
    End Sub
    Private Sub ValidateQuantityKeyB(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtusluga1.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać ilość w sztukach.")
            e.Handled = True
        End If
    End Sub
    Private Sub ValidateQuantityKeyC(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtusluga2.KeyPress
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
    Private Sub ValidateQuantityKeyE(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtusluga4.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać ilość w sztukach.")
            e.Handled = True
        End If
    End Sub
    Private Sub ValidateQuantityKeyF(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtusluga5.KeyPress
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
    Private Sub SuppressKeyPressD(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtusluga10.KeyPress
        e.Handled = True
    End Sub
    Private Sub ClampLimitValue(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarkupPercentTextBox.TextChanged
        ' An empty or non-numeric box is skipped, so LimitCopyLabel keeps its previous value while
        ' the field is cleared.
        If IsNumeric(MarkupPercentTextBox.Text) Then
            ' The text is compared as a number, so values above 30 are capped. Writing 30 back
            ' raises TextChanged again, and that pass finds 30, which is not above 30, so it stops
            ' there.
            If MarkupPercentTextBox.Text > 30 Then MarkupPercentTextBox.Text = 30
            lblrabat2.Text = Convert.ToDecimal(MarkupPercentTextBox.Text)
        End If
    End Sub
    Private Sub SuppressKeyPressE(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QuantityTextBox.KeyPress
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Each option group follows the same rule: its input and labels are enabled only while the box
    ''' is checked, and every change recalculates. Disabling leaves the entered value in place.
    ''' </summary>
    Private Sub ToggleFirstOptionGroup(ByVal sender As Object, ByVal e As System.EventArgs) Handles NinthOptionCheckBox.CheckedChanged
        If NinthOptionCheckBox.Checked = True Then
            txtusluga1.Enabled = True
            LedgerLabel.Enabled = True
            UnitLabel.Enabled = True
        Else
            txtusluga1.Enabled = False
            LedgerLabel.Enabled = False
            UnitLabel.Enabled = False
        End If
        CalculateButton.PerformClick()
    End Sub

    Private Sub ToggleSecondOptionGroup(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkusluga2.CheckedChanged
        If chkusluga2.Checked = True Then
            txtusluga2.Enabled = True
            lblusluga2.Enabled = True
            lblusluga2a.Enabled = True
        Else
            txtusluga2.Enabled = False
            lblusluga2.Enabled = False
            lblusluga2a.Enabled = False
        End If
        CalculateButton.PerformClick()

    End Sub

    ''' <summary>
    ''' CustomCheckBox and StandardCheckBox lock each other out. While one is checked, the other is
    ''' disabled, so both cannot be checked through the form.
    ''' </summary>
    Private Sub ToggleThirdOptionGroup(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkusluga10.CheckedChanged
        If chkusluga10.Checked = True Then
            txtusluga10.Enabled = True
            TotalLabel2.Enabled = True
            NoteLabel.Enabled = True
            CodeLabel.Enabled = True
            StandardCheckBox.Enabled = False
        Else
            txtusluga10.Enabled = False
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
            lblusluga11a.Enabled = True
            UnitLabel2.Enabled = True
            chkusluga10.Enabled = False
        Else
            QuantityTextBox.Enabled = False
            InfoLabel.Enabled = False
            lblusluga11a.Enabled = False
            UnitLabel2.Enabled = False
            chkusluga10.Enabled = True
        End If
        CalculateButton.PerformClick()
    End Sub

    Private Sub ToggleFifthOptionGroup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeventhOptionCheckBox.CheckedChanged
        If SeventhOptionCheckBox.Checked = True Then
            ThirdFocusInputBox.Enabled = True
            lblusluga3.Enabled = True
            lblusluga3a.Enabled = True
        Else
            ThirdFocusInputBox.Enabled = False
            lblusluga3.Enabled = False
            lblusluga3a.Enabled = False
        End If
        CalculateButton.PerformClick()
    End Sub

    Private Sub ToggleSixthOptionGroup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SixthOptionCheckBox.CheckedChanged
        If SixthOptionCheckBox.Checked = True Then
            txtusluga4.Enabled = True
            RefundLabel.Enabled = True
            SubtotalLabel.Enabled = True
        Else
            txtusluga4.Enabled = False
            RefundLabel.Enabled = False
            SubtotalLabel.Enabled = False
        End If
        CalculateButton.PerformClick()
    End Sub
    Private Sub ToggleSeventhOptionGroup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkusluga5.CheckedChanged
        If chkusluga5.Checked = True Then
            txtusluga5.Enabled = True
            lblusluga5.Enabled = True
            DiscountLabel.Enabled = True
        Else
            txtusluga5.Enabled = False
            lblusluga5.Enabled = False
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
            lblusluga7.Enabled = True
            FeeLabel.Enabled = True
            lblusluga7b.Enabled = True
        Else
            FirstKeyInputBox.Enabled = False
            lblusluga7.Enabled = False
            FeeLabel.Enabled = False
            lblusluga7b.Enabled = False
        End If
        CalculateButton.PerformClick()

    End Sub


    Private Sub ToggleTenthOptionGroup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondOptionCheckBox.CheckedChanged
        If SecondOptionCheckBox.Checked = True Then
            ' Enabled here, but SuppressKeyPressC still drops every key typed into it.
            SearchTextBox.Enabled = True
            TrackingLabel.Enabled = True
            lblusluga8a.Enabled = True
            BalanceLabel.Enabled = True
        Else
            SearchTextBox.Enabled = False
            TrackingLabel.Enabled = False
            lblusluga8a.Enabled = False
            BalanceLabel.Enabled = False
        End If
        CalculateButton.PerformClick()

    End Sub

    Private Sub ToggleEleventhOptionGroup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstOptionCheckBox.CheckedChanged
        If FirstOptionCheckBox.Checked = True Then
            CodeTextBox.Enabled = True
            CarrierLabel.Enabled = True
            lblusluga9b.Enabled = True
        Else
            CodeTextBox.Enabled = False
            CarrierLabel.Enabled = False
            lblusluga9b.Enabled = False
        End If
        CalculateButton.PerformClick()

    End Sub

End Class
