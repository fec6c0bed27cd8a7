' Declares the controls of this Windows Forms form as fields: buttons, labels, text boxes, group
' boxes and one combo box. Each field holds Nothing until code creates a control and assigns it.
' Being WithEvents, a field lets methods of this partial class handle its control's events through
' a Handles clause, and assigning a new control moves those handlers to it.
Partial Public Class CalculatorForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend lets any code in the same assembly reach these controls, not only this form.
    ''' </summary>
    Friend WithEvents PrintQuoteButton As System.Windows.Forms.Button
    Friend WithEvents BackToMenuButton As System.Windows.Forms.Button
    Friend WithEvents NetTotalLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Text box contents are strings, so code reading this box must parse the text and cope with
    ''' empty or non-numeric input.
    ''' </summary>
    Friend WithEvents FrameHeightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TotalsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents QuoteTypeGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents GlassValueLabel As System.Windows.Forms.Label
    Friend WithEvents FrameQuantityUnitLabel As System.Windows.Forms.Label
    Friend WithEvents FrameHeightUnitLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Any Handles clause must use this field's exact name, including its leading underscore.
    ''' </summary>
    Friend WithEvents _categoryComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FrameHeightCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents FramePriceLabel As System.Windows.Forms.Label
    Friend WithEvents ValueHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents PriceHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents ServicesGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ChamferCostLabel As System.Windows.Forms.Label
    Friend WithEvents TemperingCostLabel As System.Windows.Forms.Label
    Friend WithEvents EdgeGrindingCostLabel As System.Windows.Forms.Label
    Friend WithEvents HingeMillingCostLabel As System.Windows.Forms.Label
    Friend WithEvents SmallGlassHoleCostLabel As System.Windows.Forms.Label
    Friend WithEvents TemperingSquareLabel As System.Windows.Forms.Label
    Friend WithEvents ProtectiveFilmUnitLabel As System.Windows.Forms.Label
    Friend WithEvents EdgeGrindingUnitLabel As System.Windows.Forms.Label
    Friend WithEvents RivetNutUnitLabel As System.Windows.Forms.Label
    Friend WithEvents HingeMillingUnitLabel As System.Windows.Forms.Label
    Friend WithEvents UnitLabel As System.Windows.Forms.Label
    Friend WithEvents ChamferWidthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TemperingAreaTextBox As System.Windows.Forms.TextBox
End Class
