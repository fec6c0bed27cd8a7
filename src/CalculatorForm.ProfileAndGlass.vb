' Handles the profile and glass choices of a pricing calculator form and turns their text boxes
' into the numeric fields the calculation reads. A profile's combo position sets ProfileCode, can
' force or free the edge-grinding option, fills the bar list, and then triggers the calculation. A
' glass's position sets a code, a price per square metre and a thickness together. Focus then
' moves to a height box, and the combo's LostFocus triggers the recalculation. The quantity, size
' and discount handlers parse only numeric text, and the discount and glass quantity are clamped.
' Closing this form by any route shows StartForm again.
Partial Public Class CalculatorForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents GraphicsCostLabel As System.Windows.Forms.Label
    Friend WithEvents PaintingCostLabel As System.Windows.Forms.Label
    Friend WithEvents GraphicsSquareLabel As System.Windows.Forms.Label
    Friend WithEvents PaintingSquareLabel As System.Windows.Forms.Label
    Friend WithEvents PaintingUnitLabel As System.Windows.Forms.Label
    Friend WithEvents GraphicsAreaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExtraValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GraphicsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents HorizontalBarUnitLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' OnProfileChanged sets this to "0", together with VerticalBarCountTextBox, whenever the
    ''' chosen profile offers no bars.
    ''' </summary>
    Friend WithEvents HorizontalBarCountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProfileLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' OnProfileChanged clears and refills this list on every profile change, so items added
    ''' elsewhere do not survive a profile change.
    ''' </summary>
    Friend WithEvents BarComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents QuoteTypeCaptionLabel As System.Windows.Forms.Label

    ''' <summary>
    ''' Close raises FormClosing before it returns, so ShowMenuOnClose has already shown StartForm
    ''' when the next line shows it again.
    ''' </summary>
    Private Sub OnBackClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToMenuButton.Click
        Me.Close()
        My.Forms.StartForm.Show()
    End Sub

    ''' <summary>
    ''' Runs on every close path, including the window's close box and OnBackClick, so the start
    ''' form comes back however this form is dismissed.
    ''' </summary>
    Private Sub ShowMenuOnClose(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Forms.StartForm.Show()
    End Sub


    ''' <summary>
    ''' Values above 30 are capped to 30. Example: typing 45 makes the box and
    ''' FrameDiscountLabel read 30. Writing Text raises this handler again, and that second run
    ''' passes the check. Empty text and text that is not a number are ignored.
    ''' </summary>
    Private Sub OnFrameDiscountChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrameDiscountTextBox.TextChanged
        ' IsNumeric guards both conversions below, which would otherwise throw on partial input
        ' such as "-" or on letters.
        If IsNumeric(FrameDiscountTextBox.Text) Then

            If CDbl(FrameDiscountTextBox.Text) > 30 Then

                ' Assigning the Integer 30 to Text relies on implicit conversion to the string
                ' "30".
                FrameDiscountTextBox.Text = 30

            End If

            ' The label shows the parsed value rather than the raw text, so typing "07" shows 7 in
            ' the label while the box keeps "07".
            FrameDiscountLabel.Text = Convert.ToDecimal(FrameDiscountTextBox.Text)

        End If

    End Sub


    ''' <summary>
    ''' Maps the profile combo position to a ProfileCode letter, sets the edge-grinding checkbox
    ''' when combowycena1 is at position 0, and builds the bar list. It then records the selection
    ''' and triggers the calculation. A position outside 0–25, such as -1 after the selection is
    ''' cleared, keeps the previous ProfileCode and the checkbox state, and is treated as offering
    ''' no bars.
    ''' </summary>
    Private Sub OnProfileChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboProfil.SelectedIndexChanged


        ' Flag set to 1 by the Select Case below when the profile offers bars. It decides whether
        ' the bar group is reset or enabled at the end.
        Dim hasProfiles As Byte = 0


        ' The ranges below do not overlap, so at most one block runs. Example: position 20 reaches
        ' only the 18–24 block and gives ProfileCode "I". And evaluates both comparisons, which is
        ' harmless here because neither has side effects.
        If (ComboProfil.SelectedIndex >= 0) And (ComboProfil.SelectedIndex <= 6) Then

            ProfileCode = "A"

            ' The grinding checkbox is set only when combowycena1 is at position 0. At any other
            ' position, the user's choice is left as it is.
            If (combowycena1.SelectedIndex = 0) Then

                EdgeGrindingCheckBox.Checked = False
                EdgeGrindingCheckBox.Enabled = True

            End If

        End If

        If (ComboProfil.SelectedIndex >= 7) And (ComboProfil.SelectedIndex <= 11) Then

            ProfileCode = "D"

            If (combowycena1.SelectedIndex = 0) Then

                EdgeGrindingCheckBox.Checked = False
                EdgeGrindingCheckBox.Enabled = True

            End If

        End If

        If (ComboProfil.SelectedIndex >= 12) And (ComboProfil.SelectedIndex <= 13) Then

            ProfileCode = "F"

            If (combowycena1.SelectedIndex = 0) Then

                EdgeGrindingCheckBox.Checked = False
                EdgeGrindingCheckBox.Enabled = True

            End If

        End If

        If (ComboProfil.SelectedIndex >= 14) And (ComboProfil.SelectedIndex <= 14) Then

            ProfileCode = "G"

            If (combowycena1.SelectedIndex = 0) Then

                EdgeGrindingCheckBox.Checked = False
                EdgeGrindingCheckBox.Enabled = True

            End If

        End If

        If (ComboProfil.SelectedIndex >= 15) And (ComboProfil.SelectedIndex <= 17) Then

            ProfileCode = "H"

            If (combowycena1.SelectedIndex = 0) Then

                EdgeGrindingCheckBox.Checked = False
                EdgeGrindingCheckBox.Enabled = True

            End If

        End If

        If (ComboProfil.SelectedIndex >= 18) And (ComboProfil.SelectedIndex <= 24) Then

            ProfileCode = "I"

            If (combowycena1.SelectedIndex = 0) Then

                EdgeGrindingCheckBox.Checked = True
                EdgeGrindingCheckBox.Enabled = False

            End If

        End If

        If (ComboProfil.SelectedIndex >= 25) And (ComboProfil.SelectedIndex <= 25) Then

            ProfileCode = "J"

            If (combowycena1.SelectedIndex = 0) Then

                EdgeGrindingCheckBox.Checked = True
                EdgeGrindingCheckBox.Enabled = False

            End If

        End If


        ' Selects the bar options by exact position, independent of the letter ranges above. A
        ' position with an empty Case or no Case leaves hasProfiles at 0.
        Select Case ComboProfil.SelectedIndex


            ' These four positions get the construction bar plus one aluminium bar. The inner
            ' Select picks R1 or R4 and the anodising variant.
            Case 0, 2, 7, 9


                Select Case ComboProfil.SelectedIndex

                    Case 0

                        BarComboBox.Items.Clear()
                        BarComboBox.Items.Add("Szpros konstrukcyjny")
                        ' Setting Text right after adding the first item shows the construction
                        ' bar as the current choice before the second item is added.
                        BarComboBox.Text = "Szpros konstrukcyjny"

                        BarComboBox.Items.Add("Szpros R1 - aluminium anoda C-0")

                    Case 2

                        BarComboBox.Items.Clear()
                        BarComboBox.Items.Add("Szpros konstrukcyjny")
                        BarComboBox.Text = "Szpros konstrukcyjny"

                        BarComboBox.Items.Add("Szpros R1 - aluminium anoda C-35")

                    Case 7

                        BarComboBox.Items.Clear()
                        BarComboBox.Items.Add("Szpros konstrukcyjny")
                        BarComboBox.Text = "Szpros konstrukcyjny"

                        BarComboBox.Items.Add("Szpros R4 - aluminium anoda C-0")

                    Case 9

                        BarComboBox.Items.Clear()
                        BarComboBox.Items.Add("Szpros konstrukcyjny")
                        BarComboBox.Text = "Szpros konstrukcyjny"

                        BarComboBox.Items.Add("Szpros R4 - aluminium anoda C-35")

                End Select

                hasProfiles = 1

            ' The empty Cases here and below do the same as an unlisted position such as 13 or 23:
            ' the bar group is reset further down.
            Case 1

            Case 3

            Case 4

            Case 5

            ' These positions offer only the construction bar.
            Case 6, 11, 12, 18, 20, 22, 25

                BarsGroupBox.Enabled = True

                BarComboBox.Items.Clear()
                BarComboBox.Items.Add("Szpros konstrukcyjny")
                BarComboBox.Text = "Szpros konstrukcyjny"

                hasProfiles = 1

            Case 8


            Case 10

            Case 19

            Case 21

        End Select


        ' Reset for profiles without bars. Example: choosing position 3 after position 0 disables
        ' the group, sets both counts to "0" and empties the list. Writing the count texts raises
        ' their TextChanged events when the text changes.
        If hasProfiles = 0 Then

            BarsGroupBox.Enabled = False
            VerticalBarCountTextBox.Text = "0"
            HorizontalBarCountTextBox.Text = "0"
            BarComboBox.Items.Clear()
            BarComboBox.Text = ""

        End If

        If hasProfiles = 1 Then

            BarsGroupBox.Enabled = True

        End If

        ' These are stored after the bar update and whether or not a range matched, so
        ' ProfileIndex always reflects the current position, including -1.
        ProfileIndex = ComboProfil.SelectedIndex
        ProfileName = ComboProfil.Text

        ' Moves the cursor to the frame height. If GlassComboBox had focus, its LostFocus handler
        ' also recalculates.
        FrameHeightTextBox.Select()

        ' The calculation is triggered twice in a row. PerformClick raises Click only when the
        ' button can be selected, so a disabled or hidden CalculateButton skips the recalculation.
        CalculateButton.PerformClick()
        CalculateButton.PerformClick()

    End Sub

    ''' <summary>
    ''' When CalculationMode is 2 or 3, copying the text raises GlassQuantityTextBox.TextChanged, so
    ''' GlassQuantity is set and clamped before FrameQuantity is stored. For example, entering 0 in mode 2
    ''' leaves GlassQuantityTextBox at 1 and GlassQuantity at 1, while FrameQuantity becomes 0.
    ''' </summary>
    Private Sub OnFrameQuantityChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtprofil3.TextChanged

        ' Only numeric text is stored. Otherwise FrameQuantity and the glass quantity keep their
        ' previous values.
        If IsNumeric(txtprofil3.Text) Then

            ' Only in modes 2 and 3 does the glass quantity follow the frame count. In other
            ' modes, GlassQuantityTextBox is left for the user to set.
            If (CalculationMode = 2) Or (CalculationMode = 3) Then
                GlassQuantityTextBox.Text = txtprofil3.Text
            End If

            ' Unlike GlassQuantity, this value is stored without a lower bound, so 0 or a negative
            ' number is kept as typed.
            FrameQuantity = Convert.ToDecimal(txtprofil3.Text)

        End If

    End Sub

    ''' <summary>
    ''' OnGlassChanged does not recalculate itself. It moves focus to the glass height or frame height box, and
    ''' when the combo had focus that raises this LostFocus, which recalculates with the new unit
    ''' price.
    ''' </summary>
    Private Sub OnGlassComboLostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassComboBox.LostFocus
        ' Fires on any loss of focus, so tabbing away without changing the glass also recalculates
        ' with the current fields.
        CalculateButton.PerformClick()
    End Sub

    ''' <summary>
    ''' Each series position sets GlassCode, GlassSquareMetrePrice and GlassThickness together, and these three must
    ''' stay in step when a row is added or changed. A position outside 0–75, such as -1, keeps the
    ''' previous series' values.
    ''' </summary>
    Private Sub OnGlassChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassComboBox.SelectedIndexChanged

        ' The lookup is by position, not by text. Inserting or reordering an item in GlassComboBox
        ' shifts every later mapping. Example: position 19 gives "AT", 88.47816 per square metre
        ' and thickness 5.
        Select Case GlassComboBox.SelectedIndex

            Case 0

                GlassCode = "AA"
                ' The D suffix makes each price a Decimal literal, so the stored prices keep all
                ' five decimal places without floating-point rounding.
                GlassSquareMetrePrice = 61.0899D
                GlassThickness = 2

            Case 1

                GlassCode = "AB"
                GlassSquareMetrePrice = 67.41842D
                GlassThickness = 4

            Case 2

                GlassCode = "AC"
                GlassSquareMetrePrice = 101.12006D
                GlassThickness = 4

            Case 3

                GlassCode = "AD"
                GlassSquareMetrePrice = 67.41842D
                GlassThickness = 4

            Case 4

                GlassCode = "AE"
                GlassSquareMetrePrice = 58.86432D
                GlassThickness = 4

            Case 5

                GlassCode = "AF"
                GlassSquareMetrePrice = 142.78534D
                GlassThickness = 4

            Case 6

                GlassCode = "AG"
                GlassSquareMetrePrice = 109.55304D
                GlassThickness = 4

            Case 7

                GlassCode = "AH"
                GlassSquareMetrePrice = 93.74688D
                GlassThickness = 4

            Case 8

                GlassCode = "AI"
                GlassSquareMetrePrice = 94.80668D
                GlassThickness = 4

            Case 9

                GlassCode = "AJ"
                GlassSquareMetrePrice = 123.10334D
                GlassThickness = 4

            Case 10

                GlassCode = "AK"
                GlassSquareMetrePrice = 214.88202D
                GlassThickness = 4

            Case 11

                ' This code and "BL." and "CL." are stored with the trailing dot, so anything
                ' comparing GlassCode must include it.
                GlassCode = "AL."
                GlassSquareMetrePrice = 109.55304D
                GlassThickness = 4

            Case 12

                GlassCode = "AM"
                GlassSquareMetrePrice = 214.88202D
                GlassThickness = 4

            Case 13

                GlassCode = "AN"
                GlassSquareMetrePrice = 113.76196D
                GlassThickness = 4

            Case 14

                GlassCode = "AO"
                GlassSquareMetrePrice = 69.52288D
                GlassThickness = 4

            Case 15

                GlassCode = "AP"
                GlassSquareMetrePrice = 208.56864D
                GlassThickness = 4

            Case 16

                GlassCode = "AQ"
                GlassSquareMetrePrice = 84.26924D
                GlassThickness = 4

            Case 17

                GlassCode = "AR"
                GlassSquareMetrePrice = 81.10498D
                GlassThickness = 4

            Case 18

                GlassCode = "AS"
                GlassSquareMetrePrice = 214.88202D
                GlassThickness = 4

            Case 19

                GlassCode = "AT"
                GlassSquareMetrePrice = 88.47816D
                GlassThickness = 5

            Case 20

                GlassCode = "AU"
                GlassSquareMetrePrice = 65.31396D
                GlassThickness = 5

            Case 21

                GlassCode = "AV"
                GlassSquareMetrePrice = 109.55304D
                GlassThickness = 5

            Case 22

                GlassCode = "AW"
                GlassSquareMetrePrice = 101.12006D
                GlassThickness = 6

            Case 23

                GlassCode = "AX"
                GlassSquareMetrePrice = 158.00104D
                GlassThickness = 6

            Case 24

                GlassCode = "AY"
                GlassSquareMetrePrice = 118.80358D
                GlassThickness = 6

            Case 25

                GlassCode = "AZ"
                GlassSquareMetrePrice = 77.95586D
                GlassThickness = 6

            Case 26

                GlassCode = "BA"
                GlassSquareMetrePrice = 122.19494D
                GlassThickness = 6

            Case 27

                GlassCode = "BB"
                GlassSquareMetrePrice = 121.13514D
                GlassThickness = 6

            Case 28

                GlassCode = "BC"
                GlassSquareMetrePrice = 130.61278D
                GlassThickness = 8

            Case 29

                GlassCode = "BD"
                GlassSquareMetrePrice = 219.10608D
                GlassThickness = 8

            Case 30

                GlassCode = "BE"
                GlassSquareMetrePrice = 130.61278D
                GlassThickness = 8

            Case 31

                GlassCode = "BF"
                GlassSquareMetrePrice = 105.34412D
                GlassThickness = 8

            Case 32

                GlassCode = "BG"
                GlassSquareMetrePrice = 198.0312D
                GlassThickness = 8

            Case 33

                GlassCode = "BH"
                GlassSquareMetrePrice = 152.73232D
                GlassThickness = 8


            ' Positions 34–37 are the 10 mm series. Their prices do not follow the thickness: 35
            ' costs about twice as much as 34 and 36.
            Case 34

                GlassCode = "BI"
                GlassSquareMetrePrice = 179.07592D
                GlassThickness = 10

            Case 35

                GlassCode = "BJ"
                GlassSquareMetrePrice = 362.36076D
                GlassThickness = 10

            Case 36

                GlassCode = "BK"
                GlassSquareMetrePrice = 179.07592D
                GlassThickness = 10

            Case 37

                GlassCode = "BL."
                GlassSquareMetrePrice = 128.50832D
                GlassThickness = 10

            Case 38

                GlassCode = "BM"
                GlassSquareMetrePrice = 214.88202D
                GlassThickness = 12

            Case 39

                GlassCode = "BN"
                GlassSquareMetrePrice = 151.68766D
                GlassThickness = 5

            ' Thickness does not rise with position. Positions 39 and 40 are 5 mm and 41 is 9 mm,
            ' after 12 mm at position 38.
            Case 40

                GlassCode = "BO"
                GlassSquareMetrePrice = 183.28484D
                GlassThickness = 5

            Case 41

                GlassCode = "BP"
                GlassSquareMetrePrice = 166.43402D
                GlassThickness = 9

            Case 42

                GlassCode = "BQ"
                GlassSquareMetrePrice = 94.80668D
                GlassThickness = 4


            ' Positions 42–75 are all 4 mm, and most of them share one of a few prices, such as
            ' 94.80668, 139.04576 and 174.85186.
            Case 43

                GlassCode = "BR"
                GlassSquareMetrePrice = 122.19494D
                GlassThickness = 4

            Case 44

                GlassCode = "BS"
                GlassSquareMetrePrice = 94.80668D
                GlassThickness = 4

            Case 45

                GlassCode = "BT"
                GlassSquareMetrePrice = 94.80668D
                GlassThickness = 4

            Case 46

                GlassCode = "BU"
                GlassSquareMetrePrice = 94.80668D
                GlassThickness = 4

            Case 47

                GlassCode = "BV"
                GlassSquareMetrePrice = 94.80668D
                GlassThickness = 4

            Case 48

                GlassCode = "BW"
                GlassSquareMetrePrice = 94.80668D
                GlassThickness = 4

            Case 49

                GlassCode = "BX"
                GlassSquareMetrePrice = 94.80668D
                GlassThickness = 4

            Case 50

                GlassCode = "BY"
                GlassSquareMetrePrice = 139.04576D
                GlassThickness = 4

            Case 51

                GlassCode = "BZ"
                GlassSquareMetrePrice = 94.80668D
                GlassThickness = 4

            Case 52

                GlassCode = "CA"
                GlassSquareMetrePrice = 94.80668D
                GlassThickness = 4

            Case 53

                GlassCode = "CB"
                GlassSquareMetrePrice = 94.80668D
                GlassThickness = 4

            Case 54

                GlassCode = "CC"
                GlassSquareMetrePrice = 94.80668D
                GlassThickness = 4

            Case 55

                GlassCode = "CD"
                GlassSquareMetrePrice = 139.04576D
                GlassThickness = 4

            Case 56

                GlassCode = "CE"
                GlassSquareMetrePrice = 139.04576D
                GlassThickness = 4

            Case 57

                GlassCode = "CF"
                GlassSquareMetrePrice = 94.80668D
                GlassThickness = 4

            Case 58

                GlassCode = "CG"
                GlassSquareMetrePrice = 139.04576D
                GlassThickness = 4

            Case 59

                GlassCode = "CH"
                GlassSquareMetrePrice = 139.04576D
                GlassThickness = 4

            Case 60

                GlassCode = "CI"
                GlassSquareMetrePrice = 139.04576D
                GlassThickness = 4

            Case 61

                GlassCode = "CJ"
                GlassSquareMetrePrice = 174.85186D
                GlassThickness = 4

            Case 62

                GlassCode = "CK"
                GlassSquareMetrePrice = 174.85186D
                GlassThickness = 4

            Case 63

                GlassCode = "CL."
                GlassSquareMetrePrice = 94.80668D
                GlassThickness = 4

            Case 64

                GlassCode = "CM"
                GlassSquareMetrePrice = 139.04576D
                GlassThickness = 4

            Case 65

                GlassCode = "CN"
                GlassSquareMetrePrice = 174.85186D
                GlassThickness = 4

            Case 66

                GlassCode = "CO"
                GlassSquareMetrePrice = 174.85186D
                GlassThickness = 4

            Case 67

                GlassCode = "CP"
                GlassSquareMetrePrice = 94.80668D
                GlassThickness = 4

            Case 68

                GlassCode = "CQ"
                GlassSquareMetrePrice = 139.04576D
                GlassThickness = 4

            Case 69

                GlassCode = "CR"
                GlassSquareMetrePrice = 94.80668D
                GlassThickness = 4

            Case 70

                GlassCode = "CS"
                GlassSquareMetrePrice = 94.80668D
                GlassThickness = 4

            Case 71

                GlassCode = "CT"
                GlassSquareMetrePrice = 139.04576D
                GlassThickness = 4

            Case 72

                GlassCode = "CU"
                GlassSquareMetrePrice = 174.85186D
                GlassThickness = 4

            Case 73

                GlassCode = "CV"
                GlassSquareMetrePrice = 225.41946D
                GlassThickness = 4

            Case 74

                GlassCode = "CW"
                GlassSquareMetrePrice = 162.2251D
                GlassThickness = 4

            Case 75

                GlassCode = "CX"
                GlassSquareMetrePrice = 94.80668D
                GlassThickness = 4

        End Select

        ' GlassName is taken from the displayed text even when the position matched no Case.
        GlassName = GlassComboBox.Text

        ' Focus goes to the height box only when it accepts input, and otherwise to the frame height
        ' box.
        If txtszklo1.Enabled = True Then
            ' Moving focus off the glass combo is what triggers OnGlassComboLostFocus and the
            ' recalculation with the new price.
            txtszklo1.Select()
        Else
            ' The frame height box is the fallback, so focus still leaves the combo and the
            ' recalculation still runs when the glass height box is disabled.
            FrameHeightTextBox.Select()
        End If

    End Sub


    ''' <summary>
    ''' Empty or non-numeric text keeps the previous GlassHeightMm. Convert.ToDecimal parses with
    ''' the current culture's decimal separator.
    ''' </summary>
    Private Sub OnGlassHeightChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtszklo1.TextChanged

        ' IsNumeric guards Convert.ToDecimal, which throws on empty or non-numeric text.
        If IsNumeric(txtszklo1.Text) Then
            ' The value is stored as typed, with no range check, so 0 or a negative height is
            ' accepted.
            GlassHeightMm = Convert.ToDecimal(txtszklo1.Text)
        End If

    End Sub

    ''' <summary>
    ''' This handler fills GlassWidthMm. Empty or non-numeric text keeps the previous value.
    ''' </summary>
    Private Sub OnGlassWidthChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassWidthTextBox.TextChanged

        ' IsNumeric guards Convert.ToDecimal against empty or non-numeric text.
        If IsNumeric(GlassWidthTextBox.Text) Then
            ' The value is stored as typed, with no range check, so 0 or a negative width is
            ' accepted.
            GlassWidthMm = Convert.ToDecimal(GlassWidthTextBox.Text)
        End If

    End Sub


    ''' <summary>
    ''' GlassQuantity is never below 1. Example: 0.5 or -3 becomes 1. Writing Text re-enters this
    ''' handler, which then stores 1. Empty or non-numeric text keeps the previous GlassQuantity.
    ''' </summary>
    Private Sub OnGlassQuantityChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassQuantityTextBox.TextChanged

        If IsNumeric(GlassQuantityTextBox.Text) Then

            ' Only values below 1 are changed. A fractional value such as 2.5 passes through and
            ' is stored as 2.5.
            If Convert.ToDecimal(GlassQuantityTextBox.Text) < 1 Then
                ' The Integer 1 becomes the text "1" by implicit conversion, and the change
                ' re-enters this handler before the line below runs.
                GlassQuantityTextBox.Text = 1
            End If

            ' The text is re-read after a possible clamp, so the stored value matches what the box
            ' shows.
            GlassQuantity = Convert.ToDecimal(GlassQuantityTextBox.Text)

        End If

    End Sub

End Class
