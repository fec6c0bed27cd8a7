' Switches the calculator between three quote modes and guards the inputs that feed the price
' calculation. Choosing an entry in combowycena1 sets CalculationMode and zeroes both discounts.
' It also enables, disables or clears the frame, glass and service controls for that mode, resets
' both bar counts and then clicks CalculateButton. The glass discount and horizontal bar count
' boxes are tidied on LostFocus and also click CalculateButton, so each of these edits ends in a
' recalculation through that button. KeyPress and KeyDown handlers filter typed characters or
' block Backspace and Delete on the area, length and width boxes and the combo boxes.
Partial Public Class CalculatorForm
    Inherits System.Windows.Forms.Form

    Public ProductDescription As String
    ''' <summary>
    ''' Reset to 0 only when mode 1 is chosen; modes 2 and 3 leave it as it was.
    ''' </summary>
    Public ExtraAmount As Decimal
    ''' <summary>
    ''' Discounts are held as whole percents, e.g. 15; for glass, OnGlassDiscountLostFocus turns 15
    ''' into the separate multiplier GlassDiscountRatio = 0.85.
    ''' </summary>
    Public FrameDiscountPercent, GlassDiscountPercent As Decimal
    Public ProductTypeCode As Byte
#Region "ComboBoxes"
    ''' <summary>
    ''' Each of the three branches tests SelectedIndex on its own, so an index other than 0, 1 or 2,
    ''' such as -1 when the selection is cleared, changes no mode or control state but still reaches
    ''' the bar reset and recalculation at the end.
    ''' </summary>
    Private Sub OnQuoteTypeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles combowycena1.SelectedIndexChanged
        ' Mode 1 prices frame and glass together: frame inputs and GlassComboBox are on, while
        ' txtszklo1, GlassWidthTextBox and GlassQuantityTextBox stay off.
        If combowycena1.SelectedIndex = 0 Then 'Ramka szyby
            CalculationMode = 1
            ' Integer 0 becomes the text "0" here, and Checked = 0 below becomes False, through
            ' implicit conversion.
            FrameDiscountTextBox.Text = 0
            FrameDiscountPercent = 0
            GlassDiscountTextBox.Text = 0
            GlassDiscountPercent = 0
            ExtraAmount = 0
            ItemName = "Ramka + szkło"
            ComboProfil.Enabled = True
            FrameHeightTextBox.Enabled = True
            FrameWidthTextBox.Enabled = True
            txtprofil3.Enabled = True
            GlassComboBox.Enabled = True
            txtszklo1.Enabled = False
            GlassWidthTextBox.Enabled = False
            GlassQuantityTextBox.Enabled = False
            lblramka.Enabled = True
            lblszklo.Enabled = True
            SmallGlassHoleCheckBox.Enabled = True
            chkusluga2.Enabled = True
            ProfileHoleCheckBox.Enabled = True
            HingeMillingCheckBox.Enabled = True
            chkusluga5.Enabled = True
            EdgeGrindingCheckBox.Enabled = True
            ProtectiveFilmCheckBox.Enabled = True
            TemperingCheckBox.Enabled = True
            ' Chamfer is available only in mode 3, so modes 1 and 2 both uncheck it and zero its
            ' width and cost.
            ChamferCheckBox.Enabled = False
            ChamferCheckBox.Checked = 0
            ChamferWidthTextBox.Enabled = False
            ChamferWidthTextBox.Text = "0"
            ChamferCostLabel.Enabled = False
            ChamferCostLabel.Text = "0"
            ' In modes 1 and 3 the painting and graphics checkboxes are enabled but unchecked, and
            ' their area boxes and cost labels start disabled.
            chkusluga10.Enabled = True
            chkusluga10.Checked = 0

            txtusluga10.Enabled = False
            PaintingCostLabel.Enabled = False
            GraphicsCheckBox.Enabled = True
            GraphicsCheckBox.Checked = 0
            GraphicsAreaTextBox.Enabled = False
            GraphicsCostLabel.Enabled = False
            ' Both discount boxes are editable only in this mode; mode 2 allows only
            ' FrameDiscountTextBox and mode 3 only GlassDiscountTextBox.
            FrameDiscountLabel.Enabled = True
            lblrabat2.Enabled = True
            FrameDiscountTextBox.Enabled = True
            GlassDiscountTextBox.Enabled = True

            ' BarsGroupBox is only switched on here, and only for the first frame model; for
            ' other models it keeps its current state.
            If ComboProfil.SelectedIndex = 0 Then
                BarsGroupBox.Enabled = True
            End If
        End If
        ' Mode 2 prices the frame alone: every glass input and glass-only service is unchecked,
        ' disabled and set to "0".
        If combowycena1.SelectedIndex = 1 Then 'Plastik
            CalculationMode = 2
            FrameDiscountTextBox.Text = 0
            FrameDiscountPercent = 0
            ' Ratio 1 is what the formula in OnGlassDiscountLostFocus yields for 0 percent, (100 -
            ' 0) / 100, so the reset ratios agree with the zeroed text.
            FrameDiscountRatio = 1
            GlassDiscountTextBox.Text = 0
            GlassDiscountPercent = 0
            GlassDiscountRatio = 1
            ItemName = "Ramka"
            ComboProfil.Enabled = True
            FrameHeightTextBox.Enabled = True
            FrameWidthTextBox.Enabled = True
            txtprofil3.Enabled = True
            GlassComboBox.Enabled = False
            txtszklo1.Enabled = False
            GlassWidthTextBox.Enabled = False
            GlassQuantityTextBox.Enabled = False
            lblramka.Enabled = True
            lblszklo.Enabled = False
            ' Glass result labels show the "- - -" placeholder instead of a number while glass is
            ' left out.
            lblszkloc.Text = "- - -"
            lblszkloi.Text = "- - -"
            GlassValueLabel.Text = "- - -"
            SmallGlassHoleCheckBox.Enabled = False
            SmallGlassHoleCheckBox.Checked = 0
            txtusluga1.Enabled = False
            txtusluga1.Text = "0"
            SmallGlassHoleCostLabel.Enabled = False
            SmallGlassHoleCostLabel.Text = "0"
            chkusluga2.Enabled = False
            chkusluga2.Checked = 0
            txtusluga2.Enabled = False
            txtusluga2.Text = "0"
            lblusluga2.Enabled = False
            lblusluga2.Text = "0"
            ProfileHoleCheckBox.Enabled = True
            HingeMillingCheckBox.Enabled = True
            chkusluga5.Enabled = True
            EdgeGrindingCheckBox.Enabled = False
            EdgeGrindingCheckBox.Checked = 0
            EdgeGrindingLengthTextBox.Enabled = False
            EdgeGrindingLengthTextBox.Text = "0"
            EdgeGrindingCostLabel.Enabled = False
            EdgeGrindingCostLabel.Text = "0"
            ProtectiveFilmCheckBox.Enabled = False
            ProtectiveFilmCheckBox.Checked = 0
            ProtectiveFilmAreaTextBox.Enabled = False
            ProtectiveFilmAreaTextBox.Text = "0"
            lblusluga7.Enabled = False
            lblusluga7.Text = "0"
            TemperingCheckBox.Enabled = False
            TemperingCheckBox.Checked = 0
            TemperingAreaTextBox.Enabled = False
            TemperingAreaTextBox.Text = "0"
            TemperingCostLabel.Enabled = False
            TemperingCostLabel.Text = "0"
            ChamferCheckBox.Enabled = False
            ChamferCheckBox.Checked = 0
            ChamferWidthTextBox.Enabled = False
            ChamferWidthTextBox.Text = "0"
            ChamferCostLabel.Enabled = False
            ChamferCostLabel.Text = "0"
            chkusluga10.Enabled = False
            chkusluga10.Checked = 0

            txtusluga10.Enabled = False
            txtusluga10.Text = "0"
            PaintingCostLabel.Enabled = False
            PaintingCostLabel.Text = "0"
            GraphicsCheckBox.Enabled = False
            GraphicsCheckBox.Checked = 0
            GraphicsAreaTextBox.Enabled = False
            GraphicsAreaTextBox.Text = "0"
            GraphicsCostLabel.Enabled = False
            GraphicsCostLabel.Text = "0"
            FrameDiscountLabel.Enabled = True
            lblrabat2.Enabled = False
            FrameDiscountTextBox.Enabled = True
            GlassDiscountTextBox.Enabled = False

            If ComboProfil.SelectedIndex = 0 Then
                BarsGroupBox.Enabled = True
            End If
        End If
        ' Mode 3 prices glass alone: frame inputs are disabled, frame result labels show "- - -",
        ' and ProfileHoleCheckBox, HingeMillingCheckBox and chkusluga5 are unchecked and zeroed.
        If combowycena1.SelectedIndex = 2 Then 'szyba
            CalculationMode = 3
            FrameDiscountTextBox.Text = 0
            FrameDiscountPercent = 0
            FrameDiscountRatio = 1
            GlassDiscountTextBox.Text = 0
            GlassDiscountPercent = 0
            GlassDiscountRatio = 1
            ItemName = "Szkło"
            ComboProfil.Enabled = False
            FrameHeightTextBox.Enabled = False
            FrameWidthTextBox.Enabled = False
            txtprofil3.Enabled = False
            GlassComboBox.Enabled = True
            txtszklo1.Enabled = True
            GlassWidthTextBox.Enabled = True
            GlassQuantityTextBox.Enabled = True
            lblramka.Enabled = False
            FramePriceLabel.Text = "- - -"
            lblprofili.Text = "- - -"
            lblprofilw.Text = "- - -"
            lblszklo.Enabled = True
            SmallGlassHoleCheckBox.Enabled = True
            chkusluga2.Enabled = True
            ProfileHoleCheckBox.Enabled = False
            ProfileHoleCheckBox.Checked = 0
            ProfileHoleCountTextBox.Enabled = False
            ProfileHoleCountTextBox.Text = "0"
            lblusluga3.Enabled = False
            lblusluga3.Text = "0"
            HingeMillingCheckBox.Enabled = False
            HingeMillingCheckBox.Checked = 0
            txtusluga4.Enabled = False
            txtusluga4.Text = "0"
            HingeMillingCostLabel.Enabled = False
            HingeMillingCostLabel.Text = "0"
            chkusluga5.Enabled = False
            chkusluga5.Checked = 0
            txtusluga5.Enabled = False
            txtusluga5.Text = "0"
            lblusluga5.Enabled = False
            lblusluga5.Text = "0"
            EdgeGrindingCheckBox.Enabled = True
            ProtectiveFilmCheckBox.Enabled = True
            TemperingCheckBox.Enabled = True
            ChamferCheckBox.Enabled = True
            chkusluga10.Enabled = True
            chkusluga10.Checked = 0

            txtusluga10.Enabled = False
            PaintingCostLabel.Enabled = False
            GraphicsCheckBox.Enabled = True
            GraphicsCheckBox.Checked = 0
            GraphicsAreaTextBox.Enabled = False
            GraphicsCostLabel.Enabled = False
            FrameDiscountLabel.Enabled = False
            lblrabat2.Enabled = True
            FrameDiscountTextBox.Enabled = False
            GlassDiscountTextBox.Enabled = True
            ' Unlike modes 1 and 2, this disables BarsGroupBox whatever profile is selected.
            BarsGroupBox.Enabled = False
        End If
        ' Both bar counts go back to "0" whichever mode was chosen.
        VerticalBarCountTextBox.Text = "0"
        HorizontalBarCountTextBox.Text = "0"
        ComboProfil.Select()
        Try
            ' PerformClick raises CalculateButton's Click only when the button can be selected, so
            ' nothing is recalculated while it is disabled or hidden; any exception from the
            ' calculation is caught and dropped here.
            CalculateButton.PerformClick()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Tidies the glass discount when the box loses focus, stores it both as a percent and as a
    ''' price multiplier, and recalculates.
    ''' </summary>
    Private Sub OnGlassDiscountLostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GlassDiscountTextBox.LostFocus
        ' Empty or non-numeric text must become "0" first, because Convert.ToDecimal throws a
        ' FormatException on it.
        If Not IsNumeric(GlassDiscountTextBox.Text) Then
            GlassDiscountTextBox.Text = "0"
        End If
        ' A discount of 100 or more is reset to "0", e.g. 120 ends as percent 0 and ratio 1, so
        ' the multiplier never reaches zero or below from this path.
        If Convert.ToDecimal(GlassDiscountTextBox.Text) >= 100 Then
            GlassDiscountTextBox.Text = "0"
        End If
        ' E.g. "15" gives (100 - 15) / 100 = 0.85.
        GlassDiscountRatio = (100 - Convert.ToDecimal(GlassDiscountTextBox.Text)) / 100
        GlassDiscountPercent = Convert.ToDecimal(GlassDiscountTextBox.Text)
        CalculateButton.PerformClick()
    End Sub
#End Region
#Region "Key_ums"
    ''' <summary>
    ''' Enter (code 13) and Backspace (code 8) always pass; any other character that IsNumeric
    ''' rejects beeps and is dropped.
    ''' </summary>
    Private Sub FilterGlassDiscountKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GlassDiscountTextBox.KeyPress
        If Not Asc(e.KeyChar) = 13 And _
          Not Asc(e.KeyChar) = 8 Then
            If Not IsNumeric(e.KeyChar) Then
                Beep()
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' With every KeyPress handled here and Backspace and Delete suppressed in
    ''' BlockPaintingAreaDelete, txtusluga10 cannot be edited from the keyboard.
    ''' </summary>
    Private Sub IgnorePaintingAreaKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtusluga10.KeyPress
        e.Handled = True
    End Sub
    Private Sub IgnoreGraphicsAreaKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GraphicsAreaTextBox.KeyPress
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Same filter as FilterGlassDiscountKey, but a rejected character shows a message instead of a
    ''' beep.
    ''' </summary>
    Private Sub FilterHorizontalBarCountKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles HorizontalBarCountTextBox.KeyPress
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
    ''' <summary>
    ''' Non-numeric or empty text becomes "0" before the checks below.
    ''' </summary>
    Private Sub OnHorizontalBarCountLostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles HorizontalBarCountTextBox.LostFocus
        If Not IsNumeric(HorizontalBarCountTextBox.Text) Then
            HorizontalBarCountTextBox.Text = "0"
        End If
        ' Under the first bar, only one of these two counts can be non-zero. A non-zero value
        ' entered here clears the other one.
        If VerticalBarCountTextBox.Text <> "0" And HorizontalBarCountTextBox.Text <> "0" And BarComboBox.SelectedIndex = 0 Then
            VerticalBarCountTextBox.Text = "0"
        End If
        ' A single character is left alone, so "0" stays "0"; longer text loses its leading zeros,
        ' so "007" becomes "7", and text of zeros alone is padded back to "0".
        If HorizontalBarCountTextBox.TextLength = 1 Then
        Else : HorizontalBarCountTextBox.Text = HorizontalBarCountTextBox.Text.TrimStart("0"c).PadLeft(1, "0"c)

        End If
        ' Every exit from the box recalculates, even when the text did not change.
        CalculateButton.PerformClick()
    End Sub
#End Region
#Region "Delete_disabled"
    ''' <summary>
    ''' SuppressKeyPress keeps Backspace and Delete from reaching the box; together with
    ''' IgnoreGraphicsAreaKeyPress this leaves GraphicsAreaTextBox with no keyboard way to change
    ''' its text.
    ''' </summary>
    Private Sub BlockGraphicsAreaDelete(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GraphicsAreaTextBox.KeyDown
        If e.KeyCode = Keys.Back Or e.KeyCode = Keys.Delete Then
            e.SuppressKeyPress = True
        End If
    End Sub
    Private Sub BlockPaintingAreaDelete(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtusluga10.KeyDown
        If e.KeyCode = Keys.Back Or e.KeyCode = Keys.Delete Then
            e.SuppressKeyPress = True
        End If
    End Sub
    ''' <summary>
    ''' The same Backspace and Delete block is repeated for the chamfer, tempering, film and
    ''' grinding boxes, whose text OnQuoteTypeChanged sets to "0" when their service is switched
    ''' off.
    ''' </summary>
    Private Sub BlockChamferWidthDelete(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ChamferWidthTextBox.KeyDown
        If e.KeyCode = Keys.Back Or e.KeyCode = Keys.Delete Then
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub BlockTemperingAreaDelete(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TemperingAreaTextBox.KeyDown
        If e.KeyCode = Keys.Back Or e.KeyCode = Keys.Delete Then
            e.SuppressKeyPress = True
        End If
    End Sub
    Private Sub BlockProtectiveFilmAreaDelete(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ProtectiveFilmAreaTextBox.KeyDown
        If e.KeyCode = Keys.Back Or e.KeyCode = Keys.Delete Then
            e.SuppressKeyPress = True
        End If
    End Sub
    Private Sub BlockEdgeGrindingLengthDelete(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles EdgeGrindingLengthTextBox.KeyDown
        If e.KeyCode = Keys.Back Or e.KeyCode = Keys.Delete Then
            e.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' Neither this nor SuppressKeyDown has a Handles clause, so they run only for controls
    ''' attached to them with AddHandler.
    ''' </summary>
    Private Sub IgnoreKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Setting Handled in KeyDown, unlike SuppressKeyPress, does not stop the KeyPress that
    ''' follows.
    ''' </summary>
    Private Sub SuppressKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        e.Handled = True
    End Sub

    ''' <summary>
    ''' KeyData includes modifiers, so only an unmodified Delete is blocked; Shift+Delete still
    ''' passes.
    ''' </summary>
    Private Sub BlockProfileComboDelete(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboProfil.KeyDown
        If e.KeyData = Keys.Delete Then
            e.Handled = True
        End If
    End Sub
    Private Sub BlockGlassComboDelete(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GlassComboBox.KeyDown
        If e.KeyData = Keys.Delete Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Typed characters cannot change the bar choice, while arrow keys, which raise KeyDown but no
    ''' KeyPress, still can.
    ''' </summary>
    Private Sub IgnoreBarComboKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BarComboBox.KeyPress
        e.Handled = True
    End Sub
    Private Sub BlockBarComboDelete(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BarComboBox.KeyDown
        If e.KeyData = Keys.Delete Then
            e.Handled = True
        End If
    End Sub
#End Region
End Class
