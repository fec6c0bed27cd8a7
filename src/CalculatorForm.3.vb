Partial Public Class CalculatorForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every control is a WithEvents field so that methods with Handles clauses stay bound to it.
    ''' Assigning a different control to one of these fields detaches those handlers from the old
    ''' control and attaches them to the new one. Friend access lets any code in the same assembly
    ''' reach these fields, so renaming or removing one can break code outside this class.
    ''' </summary>
    Friend WithEvents ConfirmButton As System.Windows.Forms.Button
    ''' <summary>
    ''' This field hides the inherited Form.CancelButton property. Inside this class, CancelButton
    ''' means the field, so the button that the Esc key triggers has to be set through
    ''' MyBase.CancelButton.
    ''' </summary>
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents HintLabel As System.Windows.Forms.Label
    Friend WithEvents AmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ContactGroup As System.Windows.Forms.GroupBox
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents StreetLabel As System.Windows.Forms.Label
    Friend WithEvents PostcodeLabel As System.Windows.Forms.Label
    Friend WithEvents _categoryComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents TimeLabel As System.Windows.Forms.Label
    Friend WithEvents ChoiceLabel As System.Windows.Forms.Label
    Friend WithEvents OptionTwoLabel As System.Windows.Forms.Label
    Friend WithEvents ShippingGroup As System.Windows.Forms.GroupBox
    Friend WithEvents CarrierLabel As System.Windows.Forms.Label
    Friend WithEvents TrackingLabel As System.Windows.Forms.Label
    Friend WithEvents ReturnLabel As System.Windows.Forms.Label
    Friend WithEvents RefundLabel As System.Windows.Forms.Label
    Friend WithEvents LedgerLabel As System.Windows.Forms.Label
    Friend WithEvents BalanceLabel As System.Windows.Forms.Label
    Friend WithEvents FeeLabel As System.Windows.Forms.Label
    Friend WithEvents TaxLabel As System.Windows.Forms.Label
    Friend WithEvents DiscountLabel As System.Windows.Forms.Label
    Friend WithEvents SubtotalLabel As System.Windows.Forms.Label
    Friend WithEvents UnitLabel As System.Windows.Forms.Label
    Friend WithEvents CodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SearchTextBox As System.Windows.Forms.TextBox
End Class
