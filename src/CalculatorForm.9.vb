Partial Public Class CalculatorForm
    Inherits System.Windows.Forms.Form

    Public ProductDescription As String
    Public ExtraAmount As Decimal
    Public MarginPercent, MarkupPercent As Decimal
    Public ProductTypeCode As Byte
#Region "ComboBoxes"
    ''' <summary>
    ''' Switches the form between three product types: index 0 is frame with glass (code 1), 1 is
    ''' plastic (code 2) and 2 is glass (code 3). Controls that a type disables are also reset to
    ''' "0" or unchecked, so hidden options cannot feed into the price. Any other index skips all
    ''' branches but still runs the shared reset and recalculation at the end.
    ''' </summary>
    Private Sub ApplyTypeSelection(ByVal sender As Object, ByVal e As System.EventArgs) Handles combowycena1.SelectedIndexChanged
        If combowycena1.SelectedIndex = 0 Then 'Ramka szyby
            CalculationMode = 1
            ' The integer 0 is converted implicitly, so the box shows "0".
            DiscountPercentBox.Text = 0
            MarginPercent = 0
            MarkupPercentTextBox.Text = 0
            MarkupPercent = 0
            ExtraAmount = 0
            ItemName = "Ramka + szkło"
            ComboProfil.Enabled = True
            AmountTextBox.Enabled = True
            HeightInputTextBox.Enabled = True
            txtprofil3.Enabled = True
            SelectorComboBox.Enabled = True
            txtszklo1.Enabled = False
            SecondValueTextBox.Enabled = False
            FirstValueTextBox.Enabled = False
            lblramka.Enabled = True
            lblszklo.Enabled = True
            NinthOptionCheckBox.Enabled = True
            chkusluga2.Enabled = True
            SeventhOptionCheckBox.Enabled = True
            SixthOptionCheckBox.Enabled = True
            chkusluga5.Enabled = True
            FourthOptionCheckBox.Enabled = True
            ThirdOptionCheckBox.Enabled = True
            SecondOptionCheckBox.Enabled = True
            FirstOptionCheckBox.Enabled = False
            FirstOptionCheckBox.Checked = 0
            CodeTextBox.Enabled = False
            CodeTextBox.Text = "0"
            CarrierLabel.Enabled = False
            CarrierLabel.Text = "0"
            chkusluga10.Enabled = True
            chkusluga10.Checked = 0

            txtusluga10.Enabled = False
            TotalLabel2.Enabled = False
            StandardCheckBox.Enabled = True
            StandardCheckBox.Checked = 0
            QuantityTextBox.Enabled = False
            InfoLabel.Enabled = False
            ThirteenthCaptionLabel.Enabled = True
            lblrabat2.Enabled = True
            DiscountPercentBox.Enabled = True
            MarkupPercentTextBox.Enabled = True

            ' DetailsGroupBox is only switched on here, and only for the first frame model; for
            ' other models it keeps its current state.
            If ComboProfil.SelectedIndex = 0 Then
                DetailsGroupBox.Enabled = True
            End If
        End If
        If combowycena1.SelectedIndex = 1 Then 'Plastik
            CalculationMode = 2
            DiscountPercentBox.Text = 0
            MarginPercent = 0
            ' A ratio of 1 means no reduction, matching a percent of 0: (100 - 0) / 100 = 1.
            MarginRatio = 1
            MarkupPercentTextBox.Text = 0
            MarkupPercent = 0
            MarkupRatio = 1
            ItemName = "Ramka"
            ComboProfil.Enabled = True
            AmountTextBox.Enabled = True
            HeightInputTextBox.Enabled = True
            txtprofil3.Enabled = True
            SelectorComboBox.Enabled = False
            txtszklo1.Enabled = False
            SecondValueTextBox.Enabled = False
            FirstValueTextBox.Enabled = False
            lblramka.Enabled = True
            lblszklo.Enabled = False
            lblszkloc.Text = "- - -"
            lblszkloi.Text = "- - -"
            EmailLabel.Text = "- - -"
            NinthOptionCheckBox.Enabled = False
            NinthOptionCheckBox.Checked = 0
            txtusluga1.Enabled = False
            txtusluga1.Text = "0"
            LedgerLabel.Enabled = False
            LedgerLabel.Text = "0"
            chkusluga2.Enabled = False
            chkusluga2.Checked = 0
            txtusluga2.Enabled = False
            txtusluga2.Text = "0"
            lblusluga2.Enabled = False
            lblusluga2.Text = "0"
            SeventhOptionCheckBox.Enabled = True
            SixthOptionCheckBox.Enabled = True
            chkusluga5.Enabled = True
            FourthOptionCheckBox.Enabled = False
            FourthOptionCheckBox.Checked = 0
            SecondKeyInputBox.Enabled = False
            SecondKeyInputBox.Text = "0"
            ReturnLabel.Enabled = False
            ReturnLabel.Text = "0"
            ThirdOptionCheckBox.Enabled = False
            ThirdOptionCheckBox.Checked = 0
            FirstKeyInputBox.Enabled = False
            FirstKeyInputBox.Text = "0"
            lblusluga7.Enabled = False
            lblusluga7.Text = "0"
            SecondOptionCheckBox.Enabled = False
            SecondOptionCheckBox.Checked = 0
            SearchTextBox.Enabled = False
            SearchTextBox.Text = "0"
            TrackingLabel.Enabled = False
            TrackingLabel.Text = "0"
            FirstOptionCheckBox.Enabled = False
            FirstOptionCheckBox.Checked = 0
            CodeTextBox.Enabled = False
            CodeTextBox.Text = "0"
            CarrierLabel.Enabled = False
            CarrierLabel.Text = "0"
            chkusluga10.Enabled = False
            chkusluga10.Checked = 0

            txtusluga10.Enabled = False
            txtusluga10.Text = "0"
            TotalLabel2.Enabled = False
            TotalLabel2.Text = "0"
            StandardCheckBox.Enabled = False
            StandardCheckBox.Checked = 0
            QuantityTextBox.Enabled = False
            QuantityTextBox.Text = "0"
            InfoLabel.Enabled = False
            InfoLabel.Text = "0"
            ThirteenthCaptionLabel.Enabled = True
            lblrabat2.Enabled = False
            DiscountPercentBox.Enabled = True
            MarkupPercentTextBox.Enabled = False

            If ComboProfil.SelectedIndex = 0 Then
                DetailsGroupBox.Enabled = True
            End If
        End If
        If combowycena1.SelectedIndex = 2 Then 'szyba
            CalculationMode = 3
            DiscountPercentBox.Text = 0
            MarginPercent = 0
            MarginRatio = 1
            MarkupPercentTextBox.Text = 0
            MarkupPercent = 0
            MarkupRatio = 1
            ItemName = "Szkło"
            ComboProfil.Enabled = False
            AmountTextBox.Enabled = False
            HeightInputTextBox.Enabled = False
            txtprofil3.Enabled = False
            SelectorComboBox.Enabled = True
            txtszklo1.Enabled = True
            SecondValueTextBox.Enabled = True
            FirstValueTextBox.Enabled = True
            lblramka.Enabled = False
            TimeLabel.Text = "- - -"
            lblprofili.Text = "- - -"
            lblprofilw.Text = "- - -"
            lblszklo.Enabled = True
            NinthOptionCheckBox.Enabled = True
            chkusluga2.Enabled = True
            SeventhOptionCheckBox.Enabled = False
            SeventhOptionCheckBox.Checked = 0
            ThirdFocusInputBox.Enabled = False
            ThirdFocusInputBox.Text = "0"
            lblusluga3.Enabled = False
            lblusluga3.Text = "0"
            SixthOptionCheckBox.Enabled = False
            SixthOptionCheckBox.Checked = 0
            txtusluga4.Enabled = False
            txtusluga4.Text = "0"
            RefundLabel.Enabled = False
            RefundLabel.Text = "0"
            chkusluga5.Enabled = False
            chkusluga5.Checked = 0
            txtusluga5.Enabled = False
            txtusluga5.Text = "0"
            lblusluga5.Enabled = False
            lblusluga5.Text = "0"
            FourthOptionCheckBox.Enabled = True
            ThirdOptionCheckBox.Enabled = True
            SecondOptionCheckBox.Enabled = True
            FirstOptionCheckBox.Enabled = True
            chkusluga10.Enabled = True
            chkusluga10.Checked = 0

            txtusluga10.Enabled = False
            TotalLabel2.Enabled = False
            StandardCheckBox.Enabled = True
            StandardCheckBox.Checked = 0
            QuantityTextBox.Enabled = False
            InfoLabel.Enabled = False
            ThirteenthCaptionLabel.Enabled = False
            lblrabat2.Enabled = True
            DiscountPercentBox.Enabled = False
            MarkupPercentTextBox.Enabled = True
            ' Glass has no frame details, so the group is always disabled here, whatever the model
            ' selection.
            DetailsGroupBox.Enabled = False
        End If
        ' These two fields are reset for every type, including an index that matched no branch.
        SixthFocusInputBox.Text = "0"
        PriceTextBox.Text = "0"
        ComboProfil.Select()
        ' Any exception from the recalculation is discarded, so a type switch always keeps the
        ' control states set above.
        Try
            CalculateButton.PerformClick()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Turns the percent text into a multiplier when the box loses focus. For example, 15 gives
    ''' (100 - 15) / 100 = 0.85.
    ''' </summary>
    Private Sub RecalculateDiscount(ByVal sender As Object, ByVal e As System.EventArgs) Handles MarkupPercentTextBox.LostFocus
        ' Empty or non-numeric text must become "0" first, because Convert.ToDecimal throws a
        ' FormatException on it.
        If Not IsNumeric(MarkupPercentTextBox.Text) Then
            MarkupPercentTextBox.Text = "0"
        End If
        ' A value of 100 or more would give a ratio of zero or below, so it falls back to 0, which
        ' gives a ratio of 1.
        If Convert.ToDecimal(MarkupPercentTextBox.Text) >= 100 Then
            MarkupPercentTextBox.Text = "0"
        End If
        MarkupRatio = (100 - Convert.ToDecimal(MarkupPercentTextBox.Text)) / 100
        MarkupPercent = Convert.ToDecimal(MarkupPercentTextBox.Text)
        CalculateButton.PerformClick()
    End Sub
#End Region
#Region "Key_ums"
    ''' <summary>
    ''' Lets through Enter (13), Backspace (8) and digits only, so a decimal separator or minus sign
    ''' cannot be typed.
    ''' </summary>
    Private Sub FilterNumericKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MarkupPercentTextBox.KeyPress
        If Not Asc(e.KeyChar) = 13 And _
          Not Asc(e.KeyChar) = 8 Then
            If Not IsNumeric(e.KeyChar) Then
                Beep()
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Every typed character is rejected here. Together with the KeyDown handler that blocks
    ''' Backspace and Delete, this text cannot be changed from the keyboard.
    ''' </summary>
    Private Sub IgnoreLengthKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtusluga10.KeyPress
        e.Handled = True
    End Sub
    Private Sub IgnoreQuantityKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QuantityTextBox.KeyPress
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Same filter as the percent box, but a rejected key shows a message instead of a beep.
    ''' </summary>
    Private Sub FilterPriceKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PriceTextBox.KeyPress
        If Not Asc(e.KeyChar) = 13 And _
         Not Asc(e.KeyChar) = 8 Then
            If Not IsNumeric(e.KeyChar) Then
                MessageBox.Show("Proszę podać ilość szprosów poziomych w jednej ramce.")
                e.Handled = True
            End If
        End If
    End Sub
#End Region
#Region "LostFocus"
    Private Sub NormalizeCountText(ByVal sender As Object, ByVal e As System.EventArgs) Handles PriceTextBox.LostFocus
        If Not IsNumeric(PriceTextBox.Text) Then
            PriceTextBox.Text = "0"
        End If
        ' Under the first profile, only one of these two counts can be non-zero. A non-zero value
        ' entered here clears the other one.
        If SixthFocusInputBox.Text <> "0" And PriceTextBox.Text <> "0" And ProfileComboBox.SelectedIndex = 0 Then
            SixthFocusInputBox.Text = "0"
        End If
        ' A single character is left alone, so "0" stays "0"; longer text loses its leading zeros,
        ' so "007" becomes "7", and text of zeros alone is padded back to "0".
        If PriceTextBox.TextLength = 1 Then
        Else : PriceTextBox.Text = PriceTextBox.Text.TrimStart(CChar("0")).PadLeft(1, CChar("0"))

        End If
        CalculateButton.PerformClick()
    End Sub
#End Region
#Region "Delete_disabled"
    ''' <summary>
    ''' SuppressKeyPress is needed because Backspace arrives as a character. Setting Handled alone
    ''' would still let the text box delete text.
    ''' </summary>
    Private Sub BlockQuantityDelete(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles QuantityTextBox.KeyDown
        If e.KeyCode = Keys.Back Or e.KeyCode = Keys.Delete Then
            e.SuppressKeyPress = True
        End If
    End Sub
    Private Sub BlockLengthDelete(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtusluga10.KeyDown
        If e.KeyCode = Keys.Back Or e.KeyCode = Keys.Delete Then
            e.SuppressKeyPress = True
        End If
    End Sub
    Private Sub HandleQuantityKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CodeTextBox.KeyDown
        If e.KeyCode = Keys.Back Or e.KeyCode = Keys.Delete Then
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub HandleCountKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SearchTextBox.KeyDown
        If e.KeyCode = Keys.Back Or e.KeyCode = Keys.Delete Then
            e.SuppressKeyPress = True
        End If
    End Sub
    Private Sub HandleSizeKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles FirstKeyInputBox.KeyDown
        If e.KeyCode = Keys.Back Or e.KeyCode = Keys.Delete Then
            e.SuppressKeyPress = True
        End If
    End Sub
    Private Sub HandleRatioKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SecondKeyInputBox.KeyDown
        If e.KeyCode = Keys.Back Or e.KeyCode = Keys.Delete Then
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub IgnoreKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = True
    End Sub
    Private Sub SuppressKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        e.Handled = True
    End Sub

    ''' <summary>
    ''' KeyData must equal Keys.Delete exactly, so Delete combined with a modifier key is not
    ''' matched.
    ''' </summary>
    Private Sub BlockDeleteKeyData(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboProfil.KeyDown
        If e.KeyData = Keys.Delete Then
            e.Handled = True
        End If
    End Sub
    Private Sub BlockDeleteKeyDataAlt(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SelectorComboBox.KeyDown
        If e.KeyData = Keys.Delete Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Typed characters cannot change the selection. Arrow keys still work because they arrive
    ''' through KeyDown, not KeyPress.
    ''' </summary>
    Private Sub IgnoreKeyPressSilently(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ProfileComboBox.KeyPress
        e.Handled = True
    End Sub
    Private Sub BlockDeleteKeyDataLast(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ProfileComboBox.KeyDown
        If e.KeyData = Keys.Delete Then
            e.Handled = True
        End If
    End Sub
#End Region
End Class
