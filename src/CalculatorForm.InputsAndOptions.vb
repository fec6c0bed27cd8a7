' Keeps a quote form's inputs usable and its total current. Key-press filters hold the count and
' size boxes to digits, Enter and Backspace. Focus-loss handlers reset invalid or zero counts to
' "0" and clear the matching option. Each option check box enables or disables its own input box
' and labels. Most paths end in CalculateButton.PerformClick, so the quote is recomputed after a
' change. The frame discount handler writes FrameDiscountRatio and FrameDiscountPercent before its
' click, and the glass discount handler caps its box at 30 and copies it to lblrabat2 without
' recalculating.
Partial Class CalculatorForm
    Inherits System.Windows.Forms.Form

    Public DiscountPercent As Decimal
    ''' <summary>
    ''' Runs when the hinge-milling count box loses focus. Only the exact text "0" counts as zero,
    ''' so "00" is numeric and is left as typed, and the option stays checked with a count that
    ''' reads as zero.
    ''' </summary>
    Private Sub OnHingeMillingCountLostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtusluga4.LostFocus
        ' Text that is not a number, "" among it, and the exact text "0" count as empty. They are
        ' normalised to "0", and the option is unchecked.
        If Not IsNumeric(txtusluga4.Text) Or txtusluga4.Text = "0" Then
            txtusluga4.Text = "0"
            ' If the option was checked, unchecking it raises CheckedChanged.
            ' ToggleHingeMilling then disables this box and recalculates, so the quote can be
            ' recalculated twice on one focus loss.
            HingeMillingCheckBox.Checked = False
        End If
        ' Runs whether or not the text was reset, so leaving the box always asks for a fresh
        ' quote. PerformClick raises Click only while CalculateButton is enabled and visible.
        CalculateButton.PerformClick()
    End Sub
    ''' <summary>
    ''' Applies the same rule as the hinge-milling box to txtusluga5 and chkusluga5: non-numeric
    ''' text or exactly "0" becomes "0", and the option is cleared.
    ''' </summary>
    Private Sub OnRivetNutCountLostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtusluga5.LostFocus
        If Not IsNumeric(txtusluga5.Text) Or txtusluga5.Text = "0" Then
            txtusluga5.Text = "0"
            ' Unchecking runs ToggleRivetNuts, which disables txtusluga5 and
            ' recalculates before the click below.
            chkusluga5.Checked = False
        End If
        CalculateButton.PerformClick()
    End Sub
    ''' <summary>
    ''' Has no Handles clause, so it acts only once subscribed with AddHandler. It applies the same
    ''' zero-or-invalid reset to ChamferWidthTextBox and clears ChamferCheckBox.
    ''' </summary>
    Private Sub ResetEmptyChamferWidth(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not IsNumeric(ChamferWidthTextBox.Text) Or ChamferWidthTextBox.Text = "0" Then
            ChamferWidthTextBox.Text = "0"
            ' Unchecking runs ToggleChamfer, which disables ChamferWidthTextBox and
            ' recalculates.
            ChamferCheckBox.Checked = False
        End If
        CalculateButton.PerformClick()
    End Sub
    ''' <summary>
    ''' Normalises the percentage on focus loss, derives the ratio, then recalculates. An empty or
    ''' non-numeric box is set to "0" first so that the conversion below has a number to read.
    ''' </summary>
    Private Sub OnFrameDiscountLostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrameDiscountTextBox.LostFocus
        ' This IsNumeric check guards the Convert.ToDecimal calls below, which would throw on text
        ' such as "".
        If Not IsNumeric(FrameDiscountTextBox.Text) Then
            FrameDiscountTextBox.Text = "0"
        End If
        ' A value of 100 or more is replaced by 0, so FrameDiscountRatio stays above zero and at most 1.
        If (Convert.ToDecimal(FrameDiscountTextBox.Text) >= 100) Then
            FrameDiscountTextBox.Text = "0"
        End If
        ' With 99 typed, the ratio is (100 - 99) / 100 = 0.01. With 120, the text is first reset
        ' to "0", so the ratio is 1 and no frame discount applies.
        FrameDiscountRatio = (100 - Convert.ToDecimal(FrameDiscountTextBox.Text)) / 100
        ' DiscountPercent keeps the whole percentage (15), while FrameDiscountRatio keeps the fraction
        ' (0.85). Both are read from the same text after clamping.
        FrameDiscountPercent = Convert.ToDecimal(FrameDiscountTextBox.Text)
        ' The click comes last so that the calculation reads the ratio and percentage just stored.
        CalculateButton.PerformClick()
    End Sub
    ''' <summary>
    ''' TriggerRecalc and the three variants below are identical one-line relays with no Handles
    ''' clause. Each only forwards an event to CalculateButton so that the quote is rebuilt.
    ''' </summary>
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
    ''' <summary>
    ''' Enter (13) and Backspace (8) pass so the user can confirm or correct. Any other key that
    ''' IsNumeric rejects shows the height prompt and is then discarded by setting Handled. This
    ''' filters typed keys only, and text placed in the box by other means does not pass through
    ''' KeyPress.
    ''' </summary>
    Private Sub ValidateFrameHeightKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FrameHeightTextBox.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać wysokość ramki w milimetrach.", "WYSOKOŚĆ")
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Uses the same filter as the height box, and only the message and caption differ.
    ''' </summary>
    Private Sub ValidateFrameWidthKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FrameWidthTextBox.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać szerokość ramki w milimetrach.", "SZEROKOŚĆ")
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Uses the same filter for txtprofil3, with a message asking for a count in pieces.
    ''' </summary>
    Private Sub ValidateFrameQuantityKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtprofil3.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać ilość w sztukach.", "ILOŚĆ")
            e.Handled = True
        End If

    End Sub
    ''' <summary>
    ''' The glass boxes use the same filter but show their message without a caption.
    ''' </summary>
    Private Sub ValidateGlassHeightKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtszklo1.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać wysokość szkła w milimetrach.")
            e.Handled = True
        End If
    End Sub
    Private Sub ValidateGlassWidthKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GlassWidthTextBox.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać szerokość szkła w milimetrach.")
            e.Handled = True
        End If
    End Sub
    Private Sub ValidateGlassQuantityKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GlassQuantityTextBox.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać ilość w sztukach.")
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Uses the same filter for the vertical bar count, with a message asking for the count in one
    ''' frame.
    ''' </summary>
    Private Sub ValidateMullionCountKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles VerticalBarCountTextBox.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać ilość szprosów pionowych w jednej ramce.")
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The service count boxes below share this digit-only filter and the same pieces message.
    ''' </summary>
    Private Sub ValidateSmallGlassHoleCountKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtusluga1.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać ilość w sztukach.")
            e.Handled = True
        End If
    End Sub
    Private Sub ValidateLargeGlassHoleCountKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtusluga2.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać ilość w sztukach.")
            e.Handled = True
        End If
    End Sub
    Private Sub ValidateProfileHoleCountKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ProfileHoleCountTextBox.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać ilość w sztukach.")
            e.Handled = True
        End If
    End Sub
    Private Sub ValidateHingeMillingCountKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtusluga4.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać ilość w sztukach.")
            e.Handled = True
        End If
    End Sub
    Private Sub ValidateRivetNutCountKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtusluga5.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać ilość w sztukach.")
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Every key is dropped, Backspace and Enter included, so this box cannot be edited from the
    ''' keyboard at all.
    ''' </summary>
    Private Sub SuppressEdgeGrindingLengthKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles EdgeGrindingLengthTextBox.KeyPress
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Works like SuppressEdgeGrindingLengthKey, discarding every key press.
    ''' </summary>
    Private Sub SuppressProtectiveFilmAreaKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ProtectiveFilmAreaTextBox.KeyPress
        e.Handled = True
    End Sub
    Private Sub SuppressTemperingAreaKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TemperingAreaTextBox.KeyPress
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Uses the same filter as the count boxes above but has no Handles clause, so it filters only
    ''' where subscribed with AddHandler.
    ''' </summary>
    Private Sub ValidateQuantityKeyG(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Proszę podać ilość w sztukach.")
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The discount box rejects a key with a beep instead of a message box, and only keys that
    ''' IsNumeric accepts reach its text by typing.
    ''' </summary>
    Private Sub BeepOnInvalidKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FrameDiscountTextBox.KeyPress
        If (Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            Beep()
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' TogglePainting enables txtusluga10, but the box still takes no keys.
    ''' </summary>
    Private Sub SuppressPaintingAreaKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtusluga10.KeyPress
        e.Handled = True
    End Sub
    Private Sub OnGlassDiscountChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassDiscountTextBox.TextChanged
        ' An empty or non-numeric box is skipped, so lblrabat2 keeps its previous value while
        ' the field is cleared.
        If IsNumeric(GlassDiscountTextBox.Text) Then
            ' The text is compared with 30 as a number through late binding. Writing 30 back
            ' raises TextChanged again inside this call, and the nested run finds 30, which is not
            ' above 30, and sets lblrabat2. Then this run sets the label to 30 again, so typing
            ' "45" shows 30 in both places.
            If GlassDiscountTextBox.Text > 30 Then GlassDiscountTextBox.Text = 30
            ' Only the label changes here, and no recalculation is started, unlike for the frame
            ' discount.
            lblrabat2.Text = Convert.ToDecimal(GlassDiscountTextBox.Text)
        End If
    End Sub
    Private Sub SuppressGraphicsAreaKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GraphicsAreaTextBox.KeyPress
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Each Toggle handler below follows one pattern: the option's input box and labels are enabled
    ''' exactly while the option is checked, then the quote is recalculated. A cleared option's
    ''' fields stay visible but cannot be edited.
    ''' </summary>
    Private Sub ToggleSmallGlassHole(ByVal sender As Object, ByVal e As System.EventArgs) Handles SmallGlassHoleCheckBox.CheckedChanged
        If SmallGlassHoleCheckBox.Checked = True Then
            txtusluga1.Enabled = True
            SmallGlassHoleCostLabel.Enabled = True
            UnitLabel.Enabled = True
        Else
            txtusluga1.Enabled = False
            SmallGlassHoleCostLabel.Enabled = False
            UnitLabel.Enabled = False
        End If
        CalculateButton.PerformClick()
    End Sub

    Private Sub ToggleLargeGlassHole(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkusluga2.CheckedChanged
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
    ''' chkusluga10 and GraphicsCheckBox lock each other out. While one is checked, the other is
    ''' disabled, so both cannot be checked through the form.
    ''' </summary>
    Private Sub TogglePainting(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkusluga10.CheckedChanged
        If chkusluga10.Checked = True Then
            txtusluga10.Enabled = True
            PaintingCostLabel.Enabled = True
            PaintingUnitLabel.Enabled = True
            PaintingSquareLabel.Enabled = True
            ' The graphics option is disabled but not unchecked. The exclusion therefore relies on
            ' each box being enabled only while the other is clear.
            GraphicsCheckBox.Enabled = False
        Else
            txtusluga10.Enabled = False
            PaintingCostLabel.Enabled = False
            PaintingUnitLabel.Enabled = False
            PaintingSquareLabel.Enabled = False
            GraphicsCheckBox.Enabled = True
        End If
        CalculateButton.PerformClick()
    End Sub

    ''' <summary>
    ''' This mirrors TogglePainting. Checking the graphics option disables chkusluga10,
    ''' and clearing it enables it again.
    ''' </summary>
    Private Sub ToggleGraphics(ByVal sender As Object, ByVal e As System.EventArgs) Handles GraphicsCheckBox.CheckedChanged
        If GraphicsCheckBox.Checked = True Then
            GraphicsAreaTextBox.Enabled = True
            GraphicsCostLabel.Enabled = True
            lblusluga11a.Enabled = True
            GraphicsSquareLabel.Enabled = True
            chkusluga10.Enabled = False
        Else
            GraphicsAreaTextBox.Enabled = False
            GraphicsCostLabel.Enabled = False
            lblusluga11a.Enabled = False
            GraphicsSquareLabel.Enabled = False
            chkusluga10.Enabled = True
        End If
        CalculateButton.PerformClick()
    End Sub

    Private Sub ToggleProfileHole(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProfileHoleCheckBox.CheckedChanged
        If ProfileHoleCheckBox.Checked = True Then
            ProfileHoleCountTextBox.Enabled = True
            lblusluga3.Enabled = True
            lblusluga3a.Enabled = True
        Else
            ProfileHoleCountTextBox.Enabled = False
            lblusluga3.Enabled = False
            lblusluga3a.Enabled = False
        End If
        CalculateButton.PerformClick()
    End Sub

    Private Sub ToggleHingeMilling(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HingeMillingCheckBox.CheckedChanged
        If HingeMillingCheckBox.Checked = True Then
            txtusluga4.Enabled = True
            HingeMillingCostLabel.Enabled = True
            HingeMillingUnitLabel.Enabled = True
        Else
            ' A disabled txtusluga4 cannot take focus, so OnHingeMillingCountLostFocus does not
            ' run again until the option is checked again.
            txtusluga4.Enabled = False
            HingeMillingCostLabel.Enabled = False
            HingeMillingUnitLabel.Enabled = False
        End If
        CalculateButton.PerformClick()
    End Sub
    Private Sub ToggleRivetNuts(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkusluga5.CheckedChanged
        If chkusluga5.Checked = True Then
            txtusluga5.Enabled = True
            lblusluga5.Enabled = True
            RivetNutUnitLabel.Enabled = True
        Else
            ' Clearing the option leaves the count text untouched, so a typed count remains and
            ' reappears if the option is checked again.
            txtusluga5.Enabled = False
            lblusluga5.Enabled = False
            RivetNutUnitLabel.Enabled = False
        End If
        CalculateButton.PerformClick()
    End Sub


    Private Sub ToggleEdgeGrinding(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EdgeGrindingCheckBox.CheckedChanged
        If EdgeGrindingCheckBox.Checked = True Then
            ' Enabled here, but SuppressEdgeGrindingLengthKey still drops every key, so the box cannot be
            ' typed into.
            EdgeGrindingLengthTextBox.Enabled = True
            EdgeGrindingCostLabel.Enabled = True
            EdgeGrindingUnitLabel.Enabled = True
        Else
            EdgeGrindingLengthTextBox.Enabled = False
            EdgeGrindingCostLabel.Enabled = False
            EdgeGrindingUnitLabel.Enabled = False
        End If
        CalculateButton.PerformClick()
    End Sub


    Private Sub ToggleProtectiveFilm(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProtectiveFilmCheckBox.CheckedChanged
        If ProtectiveFilmCheckBox.Checked = True Then
            ' Enabled here, but SuppressProtectiveFilmAreaKey still drops every key typed into it.
            ProtectiveFilmAreaTextBox.Enabled = True
            lblusluga7.Enabled = True
            ProtectiveFilmUnitLabel.Enabled = True
            lblusluga7b.Enabled = True
        Else
            ProtectiveFilmAreaTextBox.Enabled = False
            lblusluga7.Enabled = False
            ProtectiveFilmUnitLabel.Enabled = False
            lblusluga7b.Enabled = False
        End If
        CalculateButton.PerformClick()

    End Sub


    Private Sub ToggleTempering(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TemperingCheckBox.CheckedChanged
        If TemperingCheckBox.Checked = True Then
            ' Enabled here, but SuppressTemperingAreaKey still drops every key typed into it.
            TemperingAreaTextBox.Enabled = True
            TemperingCostLabel.Enabled = True
            lblusluga8a.Enabled = True
            TemperingSquareLabel.Enabled = True
        Else
            TemperingAreaTextBox.Enabled = False
            TemperingCostLabel.Enabled = False
            lblusluga8a.Enabled = False
            TemperingSquareLabel.Enabled = False
        End If
        CalculateButton.PerformClick()

    End Sub

    Private Sub ToggleChamfer(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChamferCheckBox.CheckedChanged
        If ChamferCheckBox.Checked = True Then
            ChamferWidthTextBox.Enabled = True
            ChamferCostLabel.Enabled = True
            lblusluga9b.Enabled = True
        Else
            ' Clearing the option leaves the width text as it is, so a typed width remains and
            ' returns when the option is checked again.
            ChamferWidthTextBox.Enabled = False
            ChamferCostLabel.Enabled = False
            lblusluga9b.Enabled = False
        End If
        CalculateButton.PerformClick()

    End Sub

End Class
