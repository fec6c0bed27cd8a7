Partial Public Class CalculatorForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents InfoLabel As System.Windows.Forms.Label
    Friend WithEvents TotalLabel2 As System.Windows.Forms.Label
    Friend WithEvents UnitLabel2 As System.Windows.Forms.Label
    Friend WithEvents CodeLabel As System.Windows.Forms.Label
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents QuantityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExtraValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StandardCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SurfaceLabel As System.Windows.Forms.Label
    Friend WithEvents PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProfileLabel As System.Windows.Forms.Label
    Friend WithEvents ProfileComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ErrorLabel As System.Windows.Forms.Label

    Private Sub OnBackClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        ' Close raises FormClosing, which already shows the main menu before the next line runs.
        Me.Close()
        My.Forms.StartForm.Show()
    End Sub

    ''' <summary>
    ''' Both the Back button and the title-bar close raise FormClosing, so the main menu is shown
    ''' however this form is closed.
    ''' </summary>
    Private Sub ShowMenuOnClose(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Forms.StartForm.Show()
    End Sub


    ''' <summary>
    ''' Values above 30 are capped to 30. Example: typing 45 makes the box and
    ''' ThirteenthCaptionLabel read 30. Writing Text raises this handler again, and that second run
    ''' passes the check. Empty text and text that is not a number are ignored.
    ''' </summary>
    Private Sub OnLimitChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiscountPercentBox.TextChanged
        Dim enteredValue As Double


        If IsNumeric(DiscountPercentBox.Text) Then

            enteredValue = CDbl(DiscountPercentBox.Text)

            If enteredValue > 30 Then

                DiscountPercentBox.Text = 30

            End If

            ThirteenthCaptionLabel.Text = Convert.ToDecimal(DiscountPercentBox.Text)

        End If

    End Sub


    Private Sub OnCategoryChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboProfil.SelectedIndexChanged


        Dim hasProfiles As Byte = 0


        If (ComboProfil.SelectedIndex >= 0) And (ComboProfil.SelectedIndex <= 6) Then

            ProfileCode = "A"

            If (combowycena1.SelectedIndex = 0) Then

                FourthOptionCheckBox.Checked = False
                FourthOptionCheckBox.Enabled = True

            End If

        End If

        If (ComboProfil.SelectedIndex >= 7) And (ComboProfil.SelectedIndex <= 11) Then

            ProfileCode = "D"

            If (combowycena1.SelectedIndex = 0) Then

                FourthOptionCheckBox.Checked = False
                FourthOptionCheckBox.Enabled = True

            End If

        End If

        If (ComboProfil.SelectedIndex >= 12) And (ComboProfil.SelectedIndex <= 13) Then

            ProfileCode = "F"

            If (combowycena1.SelectedIndex = 0) Then

                FourthOptionCheckBox.Checked = False
                FourthOptionCheckBox.Enabled = True

            End If

        End If

        If (ComboProfil.SelectedIndex >= 14) And (ComboProfil.SelectedIndex <= 14) Then

            ProfileCode = "G"

            If (combowycena1.SelectedIndex = 0) Then

                FourthOptionCheckBox.Checked = False
                FourthOptionCheckBox.Enabled = True

            End If

        End If

        If (ComboProfil.SelectedIndex >= 15) And (ComboProfil.SelectedIndex <= 17) Then

            ProfileCode = "H"

            If (combowycena1.SelectedIndex = 0) Then

                FourthOptionCheckBox.Checked = False
                FourthOptionCheckBox.Enabled = True

            End If

        End If

        If (ComboProfil.SelectedIndex >= 18) And (ComboProfil.SelectedIndex <= 24) Then

            ProfileCode = "I"

            If (combowycena1.SelectedIndex = 0) Then

                FourthOptionCheckBox.Checked = True
                FourthOptionCheckBox.Enabled = False

            End If

        End If

        If (ComboProfil.SelectedIndex >= 25) And (ComboProfil.SelectedIndex <= 25) Then

            ProfileCode = "J"

            If (combowycena1.SelectedIndex = 0) Then

                FourthOptionCheckBox.Checked = True
                FourthOptionCheckBox.Enabled = False

            End If

        End If


        ' Only positions 0, 2, 7, 9 and 6, 11, 12, 18, 20, 22, 25 set hasProfiles. Every other
        ' position, whether it has an empty Case or none, falls through with hasProfiles 0.
        Select Case ComboProfil.SelectedIndex


            ' These four positions offer the construction bar plus one anodised aluminium bar, R1
            ' for 0 and 2 and R4 for 7 and 9. The construction bar is the text shown.
            Case 0, 2, 7, 9


                Select Case ComboProfil.SelectedIndex

                    Case 0

                        ProfileComboBox.Items.Clear()
                        ProfileComboBox.Items.Add("Szpros konstrukcyjny")
                        ProfileComboBox.Text = "Szpros konstrukcyjny"

                        ProfileComboBox.Items.Add("Szpros R1 - aluminium anoda C-0")

                    Case 2

                        ProfileComboBox.Items.Clear()
                        ProfileComboBox.Items.Add("Szpros konstrukcyjny")
                        ProfileComboBox.Text = "Szpros konstrukcyjny"

                        ProfileComboBox.Items.Add("Szpros R1 - aluminium anoda C-35")

                    Case 7

                        ProfileComboBox.Items.Clear()
                        ProfileComboBox.Items.Add("Szpros konstrukcyjny")
                        ProfileComboBox.Text = "Szpros konstrukcyjny"

                        ProfileComboBox.Items.Add("Szpros R4 - aluminium anoda C-0")

                    Case 9

                        ProfileComboBox.Items.Clear()
                        ProfileComboBox.Items.Add("Szpros konstrukcyjny")
                        ProfileComboBox.Text = "Szpros konstrukcyjny"

                        ProfileComboBox.Items.Add("Szpros R4 - aluminium anoda C-35")

                End Select

                hasProfiles = 1

            Case 1

            Case 3

            Case 4

            Case 5

            ' These positions offer only the construction bar.
            Case 6, 11, 12, 18, 20, 22, 25

                DetailsGroupBox.Enabled = True

                ProfileComboBox.Items.Clear()
                ProfileComboBox.Items.Add("Szpros konstrukcyjny")
                ProfileComboBox.Text = "Szpros konstrukcyjny"

                hasProfiles = 1

            Case 8


            Case 10

            Case 19

            Case 21

        End Select


        ' With no profile for the category, the details are disabled and their price and input
        ' values are reset to 0. That keeps the previous category's values from staying in the
        ' next calculation.
        If hasProfiles = 0 Then

            DetailsGroupBox.Enabled = False
            SixthFocusInputBox.Text = "0"
            PriceTextBox.Text = "0"
            ProfileComboBox.Items.Clear()
            ProfileComboBox.Text = ""

        End If

        If hasProfiles = 1 Then

            DetailsGroupBox.Enabled = True

        End If

        ' With no category selected, the position stored is -1.
        ProfileType = Math.Round(Convert.ToDecimal(ComboProfil.SelectedIndex), 0)
        MaterialName = ComboProfil.Text

        ' Focus is moved before recalculating, so the user can type the amount straight away.
        AmountTextBox.Select()

        ' PerformClick raises Click only when the button can be selected, so recalculation is
        ' skipped while CalculateButton is disabled or hidden. It runs twice in a row here.
        CalculateButton.PerformClick()
        CalculateButton.PerformClick()

    End Sub

    ''' <summary>
    ''' When CalculationMode is 2 or 3, copying the text raises FirstValueTextBox.TextChanged, so
    ''' Quantity is set and clamped before AmountTwelve is stored. For example, entering 0 in mode 2
    ''' leaves FirstValueTextBox at 1 and Quantity at 1, while AmountTwelve becomes 0.
    ''' </summary>
    Private Sub OnAmountTwelveChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtprofil3.TextChanged

        If IsNumeric(txtprofil3.Text) Then

            If (CalculationMode = 2) Or (CalculationMode = 3) Then
                FirstValueTextBox.Text = txtprofil3.Text
            End If

            AmountTwelve = Convert.ToDecimal(txtprofil3.Text)

        End If

    End Sub

    ''' <summary>
    ''' OnSeriesChanged does not recalculate itself. It moves focus to the height or amount box, and
    ''' when the combo had focus that raises this LostFocus, which recalculates with the new unit
    ''' price.
    ''' </summary>
    Private Sub OnSelectorLostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectorComboBox.LostFocus
        CalculateButton.PerformClick()
    End Sub

    ''' <summary>
    ''' Each series position sets ColorCode, UnitPrice and GlassWidth together, and these three must
    ''' stay in step when a row is added or changed. A position outside 0–75, such as -1, keeps the
    ''' previous series' values.
    ''' </summary>
    Private Sub OnSeriesChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectorComboBox.SelectedIndexChanged

        Select Case SelectorComboBox.SelectedIndex

            Case 0

                ColorCode = "AA"
                ' The D suffix makes each price a Decimal literal, held exactly as written, for
                ' example 61.0899, with no binary rounding.
                UnitPrice = 61.0899D
                GlassWidth = 2

            Case 1

                ColorCode = "AB"
                UnitPrice = 67.41842D
                GlassWidth = 4

            Case 2

                ColorCode = "AC"
                UnitPrice = 101.12006D
                GlassWidth = 4

            Case 3

                ColorCode = "AD"
                UnitPrice = 67.41842D
                GlassWidth = 4

            Case 4

                ColorCode = "AE"
                UnitPrice = 58.86432D
                GlassWidth = 4

            Case 5

                ColorCode = "AF"
                UnitPrice = 142.78534D
                GlassWidth = 4

            Case 6

                ColorCode = "AG"
                UnitPrice = 109.55304D
                GlassWidth = 4

            Case 7

                ColorCode = "AH"
                UnitPrice = 93.74688D
                GlassWidth = 4

            Case 8

                ColorCode = "AI"
                UnitPrice = 94.80668D
                GlassWidth = 4

            Case 9

                ColorCode = "AJ"
                UnitPrice = 123.10334D
                GlassWidth = 4

            Case 10

                ColorCode = "AK"
                UnitPrice = 214.88202D
                GlassWidth = 4

            Case 11

                ColorCode = "AL."
                UnitPrice = 109.55304D
                GlassWidth = 4

            Case 12

                ColorCode = "AM"
                UnitPrice = 214.88202D
                GlassWidth = 4

            Case 13

                ColorCode = "AN"
                UnitPrice = 113.76196D
                GlassWidth = 4

            Case 14

                ColorCode = "AO"
                UnitPrice = 69.52288D
                GlassWidth = 4

            Case 15

                ColorCode = "AP"
                UnitPrice = 208.56864D
                GlassWidth = 4

            Case 16

                ColorCode = "AQ"
                UnitPrice = 84.26924D
                GlassWidth = 4

            Case 17

                ColorCode = "AR"
                UnitPrice = 81.10498D
                GlassWidth = 4

            Case 18

                ColorCode = "AS"
                UnitPrice = 214.88202D
                GlassWidth = 4

            Case 19

                ColorCode = "AT"
                UnitPrice = 88.47816D
                GlassWidth = 5

            Case 20

                ColorCode = "AU"
                UnitPrice = 65.31396D
                GlassWidth = 5

            Case 21

                ColorCode = "AV"
                UnitPrice = 109.55304D
                GlassWidth = 5

            Case 22

                ColorCode = "AW"
                UnitPrice = 101.12006D
                GlassWidth = 6

            Case 23

                ColorCode = "AX"
                UnitPrice = 158.00104D
                GlassWidth = 6

            Case 24

                ColorCode = "AY"
                UnitPrice = 118.80358D
                GlassWidth = 6

            Case 25

                ColorCode = "AZ"
                UnitPrice = 77.95586D
                GlassWidth = 6

            Case 26

                ColorCode = "BA"
                UnitPrice = 122.19494D
                GlassWidth = 6

            Case 27

                ColorCode = "BB"
                UnitPrice = 121.13514D
                GlassWidth = 6

            Case 28

                ColorCode = "BC"
                UnitPrice = 130.61278D
                GlassWidth = 8

            Case 29

                ColorCode = "BD"
                UnitPrice = 219.10608D
                GlassWidth = 8

            Case 30

                ColorCode = "BE"
                UnitPrice = 130.61278D
                GlassWidth = 8

            Case 31

                ColorCode = "BF"
                UnitPrice = 105.34412D
                GlassWidth = 8

            Case 32

                ColorCode = "BG"
                UnitPrice = 198.0312D
                GlassWidth = 8

            Case 33

                ColorCode = "BH"
                UnitPrice = 152.73232D
                GlassWidth = 8


            Case 34

                ColorCode = "BI"
                UnitPrice = 179.07592D
                GlassWidth = 10

            Case 35

                ColorCode = "BJ"
                UnitPrice = 362.36076D
                GlassWidth = 10

            Case 36

                ColorCode = "BK"
                UnitPrice = 179.07592D
                GlassWidth = 10

            Case 37

                ColorCode = "BL."
                UnitPrice = 128.50832D
                GlassWidth = 10

            Case 38

                ColorCode = "BM"
                UnitPrice = 214.88202D
                GlassWidth = 12

            Case 39

                ColorCode = "BN"
                UnitPrice = 151.68766D
                GlassWidth = 5

            Case 40

                ColorCode = "BO"
                UnitPrice = 183.28484D
                GlassWidth = 5

            Case 41

                ColorCode = "BP"
                UnitPrice = 166.43402D
                GlassWidth = 9

            Case 42

                ColorCode = "BQ"
                UnitPrice = 94.80668D
                GlassWidth = 4


            Case 43

                ColorCode = "BR"
                UnitPrice = 122.19494D
                GlassWidth = 4

            Case 44

                ColorCode = "BS"
                UnitPrice = 94.80668D
                GlassWidth = 4

            Case 45

                ColorCode = "BT"
                UnitPrice = 94.80668D
                GlassWidth = 4

            Case 46

                ColorCode = "BU"
                UnitPrice = 94.80668D
                GlassWidth = 4

            Case 47

                ColorCode = "BV"
                UnitPrice = 94.80668D
                GlassWidth = 4

            Case 48

                ColorCode = "BW"
                UnitPrice = 94.80668D
                GlassWidth = 4

            Case 49

                ColorCode = "BX"
                UnitPrice = 94.80668D
                GlassWidth = 4

            Case 50

                ColorCode = "BY"
                UnitPrice = 139.04576D
                GlassWidth = 4

            Case 51

                ColorCode = "BZ"
                UnitPrice = 94.80668D
                GlassWidth = 4

            Case 52

                ColorCode = "CA"
                UnitPrice = 94.80668D
                GlassWidth = 4

            Case 53

                ColorCode = "CB"
                UnitPrice = 94.80668D
                GlassWidth = 4

            Case 54

                ColorCode = "CC"
                UnitPrice = 94.80668D
                GlassWidth = 4

            Case 55

                ColorCode = "CD"
                UnitPrice = 139.04576D
                GlassWidth = 4

            Case 56

                ColorCode = "CE"
                UnitPrice = 139.04576D
                GlassWidth = 4

            Case 57

                ColorCode = "CF"
                UnitPrice = 94.80668D
                GlassWidth = 4

            Case 58

                ColorCode = "CG"
                UnitPrice = 139.04576D
                GlassWidth = 4

            Case 59

                ColorCode = "CH"
                UnitPrice = 139.04576D
                GlassWidth = 4

            Case 60

                ColorCode = "CI"
                UnitPrice = 139.04576D
                GlassWidth = 4

            Case 61

                ColorCode = "CJ"
                UnitPrice = 174.85186D
                GlassWidth = 4

            Case 62

                ColorCode = "CK"
                UnitPrice = 174.85186D
                GlassWidth = 4

            Case 63

                ColorCode = "CL."
                UnitPrice = 94.80668D
                GlassWidth = 4

            Case 64

                ColorCode = "CM"
                UnitPrice = 139.04576D
                GlassWidth = 4

            Case 65

                ColorCode = "CN"
                UnitPrice = 174.85186D
                GlassWidth = 4

            Case 66

                ColorCode = "CO"
                UnitPrice = 174.85186D
                GlassWidth = 4

            Case 67

                ColorCode = "CP"
                UnitPrice = 94.80668D
                GlassWidth = 4

            Case 68

                ColorCode = "CQ"
                UnitPrice = 139.04576D
                GlassWidth = 4

            Case 69

                ColorCode = "CR"
                UnitPrice = 94.80668D
                GlassWidth = 4

            Case 70

                ColorCode = "CS"
                UnitPrice = 94.80668D
                GlassWidth = 4

            Case 71

                ColorCode = "CT"
                UnitPrice = 139.04576D
                GlassWidth = 4

            Case 72

                ColorCode = "CU"
                UnitPrice = 174.85186D
                GlassWidth = 4

            Case 73

                ColorCode = "CV"
                UnitPrice = 225.41946D
                GlassWidth = 4

            Case 74

                ColorCode = "CW"
                UnitPrice = 162.2251D
                GlassWidth = 4

            Case 75

                ColorCode = "CX"
                UnitPrice = 94.80668D
                GlassWidth = 4

        End Select

        ' SeriesName is taken from the displayed text even when the position matched no Case.
        GlassName = SelectorComboBox.Text

        ' Focus goes to the height box only when it accepts input, and otherwise to the amount
        ' box.
        If txtszklo1.Enabled = True Then
            txtszklo1.Select()
        Else
            AmountTextBox.Select()
        End If

    End Sub


    ''' <summary>
    ''' Empty or non-numeric text keeps the previous HeightValue. Convert.ToDecimal parses with
    ''' the current culture's decimal separator.
    ''' </summary>
    Private Sub OnHeightChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtszklo1.TextChanged

        If IsNumeric(txtszklo1.Text) Then
            OpeningWidth = Convert.ToDecimal(txtszklo1.Text)
        End If

    End Sub

    ''' <summary>
    ''' This handler fills AmountSixteen. Empty or non-numeric text keeps the previous value.
    ''' </summary>
    Private Sub OnThicknessChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondValueTextBox.TextChanged

        If IsNumeric(SecondValueTextBox.Text) Then
            AmountSixteen = Convert.ToDecimal(SecondValueTextBox.Text)
        End If

    End Sub


    ''' <summary>
    ''' Quantity is never below 1. Example: 0.5 or -3 becomes 1. Writing Text re-enters this
    ''' handler, which then stores 1. Empty or non-numeric text keeps the previous Quantity.
    ''' </summary>
    Private Sub OnFirstValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstValueTextBox.TextChanged

        If IsNumeric(FirstValueTextBox.Text) Then

            If Convert.ToDecimal(FirstValueTextBox.Text) < 1 Then
                FirstValueTextBox.Text = 1
            End If

            Quantity = Convert.ToDecimal(FirstValueTextBox.Text)

        End If

    End Sub

End Class
