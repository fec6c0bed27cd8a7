<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CalculatorForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds components that are not controls. Disposing an IContainer disposes every component
    ''' that was added to it, so a component left out of it needs its own Dispose call.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class handle the button's events through a Handles clause.
    ''' Assigning a different Button to the field detaches those handlers from the old object and
    ''' attaches them to the new one.
    ''' </summary>
    Friend WithEvents _firstButton As Button

    Friend WithEvents _firstLabel As Label

    ''' <summary>
    ''' Label.Text is a String, so a Decimal total shown here must first be converted to text. The
    ''' label keeps no numeric value that can be read back without parsing.
    ''' </summary>
    Friend WithEvents TotalLabel As Label

    Friend WithEvents _thirdLabel As Label

    Friend WithEvents _fourthLabel As Label

    Friend WithEvents _fifthLabel As Label

    Friend WithEvents _sixthLabel As Label

    Friend WithEvents _seventhLabel As Label

    Friend WithEvents _secondTextBox As TextBox

    Friend WithEvents _eighthLabel As Label

    Friend WithEvents _ninthLabel As Label

    Friend WithEvents _tenthLabel As Label

    Friend WithEvents _eleventhLabel As Label

    Friend WithEvents _twelfthLabel As Label

    ''' <summary>
    ''' TextBox.Text is always a String, so any number read from this box needs a conversion. Text
    ''' such as "10%" fails Decimal.TryParse, which returns False and sets its output argument to 0.
    ''' The decimal separator follows the current culture unless a culture is passed.
    ''' </summary>
    Friend WithEvents FrameDiscountTextBox As TextBox

    ''' <summary>
    ''' A GroupBox is a container control. Controls placed inside it belong to its own Controls
    ''' collection, and their Location is measured from the group box, not from the form.
    ''' </summary>
    Friend WithEvents _secondGroupBox As GroupBox

    Friend WithEvents _thirteenthLabel As Label

    Friend WithEvents BaseCostLabel As Label

    Friend WithEvents _thirdGroupBox As GroupBox

    Friend WithEvents _fifteenthLabel As Label

    Friend WithEvents _sixteenthLabel As Label

    Friend WithEvents _seventeenthLabel As Label

    Friend WithEvents _fourthTextBox As TextBox

    ''' <summary>
    ''' SelectedIndex is -1 while no item is chosen, and SelectedItem is then Nothing. Code reading
    ''' this list must handle that case before it uses the choice.
    ''' </summary>
    Friend WithEvents _firstComboBox As ComboBox

    Friend WithEvents _eighteenthLabel As Label

    Friend WithEvents _nineteenthLabel As Label

    Friend WithEvents _twentiethLabel As Label

    Friend WithEvents _twentyFirstLabel As Label

    Friend WithEvents _fourthGroupBox As GroupBox

    Friend WithEvents _twentySecondLabel As Label

    Friend WithEvents _twentyThirdLabel As Label

    Friend WithEvents _twentyFourthLabel As Label

    Friend WithEvents _twentyFifthLabel As Label

    Friend WithEvents _twentySixthLabel As Label

    Friend WithEvents _twentySeventhLabel As Label

    Friend WithEvents _fifthGroupBox As GroupBox

    Friend WithEvents _twentyEighthLabel As Label

    Friend WithEvents _twentyNinthLabel As Label

    Friend WithEvents _thirtiethLabel As Label

    Friend WithEvents _thirtyFirstLabel As Label

    Friend WithEvents _thirtySecondLabel As Label

    Friend WithEvents _thirtyThirdLabel As Label

    Friend WithEvents _thirtyFourthLabel As Label

    Friend WithEvents _thirtyFifthLabel As Label

    Friend WithEvents _thirtySixthLabel As Label

    Friend WithEvents _thirtySeventhLabel As Label

    Friend WithEvents _thirtyEighthLabel As Label

    Friend WithEvents _thirtyNinthLabel As Label

    Friend WithEvents _fortiethLabel As Label

    Friend WithEvents _fortyFirstLabel As Label

    Friend WithEvents _fortySecondLabel As Label

    Friend WithEvents _fortyThirdLabel As Label

    Friend WithEvents _fortyFourthLabel As Label

    Friend WithEvents _fortyFifthLabel As Label

    Friend WithEvents _fortySixthLabel As Label

    Friend WithEvents _fortySeventhLabel As Label

    Friend WithEvents _fifthTextBox As TextBox

    Friend WithEvents _sixthTextBox As TextBox

    Friend WithEvents _seventhTextBox As TextBox

    Friend WithEvents _eighthTextBox As TextBox

    Friend WithEvents _ninthTextBox As TextBox

    Friend WithEvents _tenthTextBox As TextBox

    Friend WithEvents _eleventhTextBox As TextBox

    Friend WithEvents _twelfthTextBox As TextBox

    Friend WithEvents _thirteenthTextBox As TextBox

    ''' <summary>
    ''' Checked is a Boolean. When ThreeState is enabled the box can also be Indeterminate, which
    ''' CheckState reports separately and Checked reports as True.
    ''' </summary>
    Friend WithEvents _firstCheckBox As CheckBox

    Friend WithEvents _secondCheckBox As CheckBox

    Friend WithEvents _thirdCheckBox As CheckBox

    Friend WithEvents _fourthCheckBox As CheckBox

    Friend WithEvents _fifthCheckBox As CheckBox

    Friend WithEvents _sixthCheckBox As CheckBox

    Friend WithEvents _seventhCheckBox As CheckBox

    Friend WithEvents _eighthCheckBox As CheckBox

    Friend WithEvents _ninthCheckBox As CheckBox

    Friend WithEvents _sixthGroupBox As GroupBox

    Friend WithEvents _fortyEighthLabel As Label

    Friend WithEvents _fortyNinthLabel As Label

    Friend WithEvents _fiftiethLabel As Label

    Friend WithEvents _fourteenthTextBox As TextBox

    Friend WithEvents _fifteenthTextBox As TextBox

    Friend WithEvents _sixteenthTextBox As TextBox

    Friend WithEvents _secondComboBox As ComboBox

    Friend WithEvents _fiftyFirstLabel As Label

    Friend WithEvents _fiftySecondLabel As Label

    Friend WithEvents _fiftyThirdLabel As Label

    Friend WithEvents _fiftyFourthLabel As Label

    Friend WithEvents _seventhGroupBox As GroupBox

    Friend WithEvents _seventeenthTextBox As TextBox

    Friend WithEvents _fiftyFifthLabel As Label

    Friend WithEvents _fiftySixthLabel As Label

    Friend WithEvents _thirdButton As Button

    Friend WithEvents _fiftySeventhLabel As Label

    Friend WithEvents _fiftyEighthLabel As Label

    Friend WithEvents _fiftyNinthLabel As Label

    Friend WithEvents _sixtiethLabel As Label

    Friend WithEvents _eighteenthTextBox As TextBox

    Friend WithEvents _sixtyFirstLabel As Label

    ''' <summary>
    ''' A PictureBox shows whatever Image is assigned to it and shows nothing while Image is
    ''' Nothing.
    ''' </summary>
    Friend WithEvents _pictureBox As PictureBox

    ''' <summary>
    ''' ToolTip is a component, not a control. It is not part of any Controls collection and only
    ''' shows text for controls that have been registered with it.
    ''' </summary>
    Friend WithEvents _toolTip As ToolTip

    Friend WithEvents _sixtySecondLabel As Label

    Friend WithEvents _sixtyThirdLabel As Label

    Friend WithEvents _sixtyFourthLabel As Label

    Friend WithEvents _sixtyFifthLabel As Label

    Friend WithEvents _sixtySixthLabel As Label

    Friend WithEvents _sixtySeventhLabel As Label

    Friend WithEvents _sixtyEighthLabel As Label

    Friend WithEvents _sixtyNinthLabel As Label

    Friend WithEvents _seventiethLabel As Label

    Friend WithEvents _seventyFirstLabel As Label

    Friend WithEvents _seventySecondLabel As Label

    Friend WithEvents _seventyThirdLabel As Label

    Friend WithEvents _seventyFourthLabel As Label

    Friend WithEvents _seventyFifthLabel As Label

    Friend WithEvents _nineteenthTextBox As TextBox

    Friend WithEvents _twentiethTextBox As TextBox

    Friend WithEvents _tenthCheckBox As CheckBox

    Friend WithEvents _eleventhCheckBox As CheckBox

    Friend WithEvents _seventySixthLabel As Label

    Friend WithEvents _twentyFirstTextBox As TextBox

    Friend WithEvents _seventySeventhLabel As Label

    ''' <summary>
    ''' With DropDownStyle set to DropDown, Text can hold typed text that matches no item.
    ''' SelectedIndex can then be -1 even though Text is not empty.
    ''' </summary>
    Friend WithEvents _thirdComboBox As ComboBox

    Friend WithEvents _fourthComboBox As ComboBox

    Friend WithEvents _seventyEighthLabel As Label

    ''' <summary>
    ''' String fields start as Nothing, not as an empty string. VB's &amp; and = operators treat
    ''' Nothing as empty, but calling a member such as Length on an unassigned field throws
    ''' NullReferenceException.
    ''' </summary>
    Public TextOne As String
    ''' <summary>
    ''' Decimal fields start at 0 and use base-10 arithmetic, so sums such as 0.1 + 0.2 come out
    ''' exact. Results beyond the Decimal range throw OverflowException.
    ''' </summary>
    Public NetTotal As Decimal
    ''' <summary>
    ''' Decimal multiplication keeps the scale of its operands, so a unit price of 2.50 times a
    ''' quantity of 3 gives 7.50, not 7.5.
    ''' </summary>
    Public FrameUnitPrice As Decimal
    Public GlassUnitPrice As Decimal
    Public BarUnitPrice As Decimal
    Public AmountFive As Decimal
    Public AmountSix As Decimal
    Public AmountSeven As Decimal
    Public AmountEight As Decimal
    Public AmountNine As Decimal
    ''' <summary>
    ''' Unlike the neighbouring public text fields, this one is Private, so only code inside this
    ''' class can read or set it.
    ''' </summary>
    Private _textTwo As String
    Public TextThree As String
    Public TextFour As String
    Public TextFive As String
    Public FramePerimeter As Decimal
    ''' <summary>
    ''' A Byte holds only 0 to 255. Under VB's default integer overflow checking, storing 256 or -1
    ''' here throws OverflowException rather than wrapping.
    ''' </summary>
    Public FlagOne As Byte
    Public AmountFourteen As Decimal
    Public AmountFifteen As Decimal
    Public AmountEighteen As Decimal
    Public AmountNineteen As Decimal
    Private _extraAmountOne As Decimal
    Private _extraAmountTwo As Decimal
    Private GlassArea As Decimal
    ''' <summary>
    ''' VB identifiers ignore case, but the leading underscore makes _amountFive a separate field
    ''' from the public AmountFive, so assigning one never changes the other.
    ''' </summary>
    Private _amountFive As Decimal
    Public AmountTwenty As Decimal
    Public LargeGlassHolesCost As Decimal
    Public ProfileHolesCost As Decimal
    Public HingeMillingCost As Decimal
    Public RivetNutsCost As Decimal
    Public EdgeGrindingCost As Decimal
    Public ProtectiveFilmCost As Decimal
    Public TemperingCost As Decimal
    Public ChamferCost As Decimal
    Public PaintingCost As Decimal
    Public GraphicsCost As Decimal
    ''' <summary>
    ''' A field holds only what was last assigned to it. This total does not follow the cost fields
    ''' above when they change, and being Public it can be overwritten from outside the class at any
    ''' time.
    ''' </summary>
    Public ServicesTotal As Decimal
    Public AmountThirtyTwo As Decimal
    Public AmountThirtyThree As Decimal
    Private _extraAmountThree As Decimal
    Private _flagThree As Byte
    Private _extraAmountFour As Decimal
    ''' <summary>
    ''' Decimal division keeps about 28 significant digits, so 1 divided by 3 gives
    ''' 0.3333333333333333333333333333. Dividing by 0 throws DivideByZeroException instead of giving
    ''' infinity.
    ''' </summary>
    Private Ratio As Decimal
    Public FlagTwo As Byte
    Private _flagFour As Byte
    Private _flagFive As Byte
    Private _flagSix As Byte
    Private _flagSeven As Byte
    Private _flagEight As Byte
    Private _flagNine As Byte
    Private _flagTen As Byte
    Private _flagEleven As Byte
    ''' <summary>
    ''' Like every Byte flag here, this one reads 0 until something assigns it.
    ''' </summary>
    Private _flagTwelve As Byte
End Class
