Partial Public Class CalculatorForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents FirstTextBox As System.Windows.Forms.TextBox

    ''' <summary>
    ''' BuildInfo is cut from fixed positions of ProductVersion, so a version string shorter than
    ''' nine characters throws while the form's fields are initialised.
    ''' </summary>
    Public VersionSuffix As String = " v. " & System.Windows.Forms.Application.ProductVersion,
    BuildInfo As String = Windows.Forms.Application.ProductVersion.Substring(7, 2) & "." & Windows.Forms.Application.ProductVersion.Substring(4, 2) & ".20" & Windows.Forms.Application.ProductVersion.Substring(2, 2) & " r."

    Dim ProfileIndex As Byte = 0

    ''' <summary>
    ''' Only "I" and "J" select their own glazing formulas in mode 1; any other code, this default
    ''' among them, uses the bar or plain formula.
    ''' </summary>
    Dim ProfileCode As String = "A"
    Public ProfileName As String = "R1 aluminium anodowane", GlassName As String = "[4mm] Antisol",
     ExtraDescription As String = "",
     ItemName As String = "Ramka + szkło"

    Public FrameHeightMm As Decimal = 600,
    FrameWidthMm As Decimal = 300,
    FrameQuantity As Decimal = 1,
    OptionIndex As Byte = 0, GlassCode As String = "AA",
    GlassSquareMetrePrice As Decimal = 52.51,
    GlassHeightMm As Decimal = 570,
    GlassWidthMm As Decimal = 270,
    GlassQuantity As Decimal = 1,
    SquareMeterRate As Decimal = 7.43,
    TotalArea As Decimal = 0
    ''' <summary>
    ''' Both ratios start at 1, meaning no discount, until a non-zero discount code overwrites them.
    ''' </summary>
    Dim GlassThickness As Decimal = 2, FrameDiscountRatio As Decimal = 1, GlassDiscountRatio As Decimal = 1
    Public NetPrice As Decimal = 0, GrossPrice As Decimal = 0
    ''' <summary>
    ''' CalculateFramePrice derives Ratio as Numerator * ThicknessFactor / Denominator * BaseRate:
    ''' 0.7725 * 3 / 4 * 0.873862555 is about 0.506. Denominator and BaseRate must stay non-zero.
    ''' </summary>
    Dim ThicknessFactor As Decimal = 3, Numerator As Decimal = 0.7725, Denominator As Decimal = 4,
    BaseRate As Decimal = 0.873862555
    ''' <summary>
    ''' Mode 1 prices frame and glazing, 2 only the frame, 3 only the glazing. Any other value
    ''' leaves the totals unchanged.
    ''' </summary>
    Public CalculationMode As Byte = 1, DiscountNote As String = "0,00 zł"
    Dim VerticalBarCount As Decimal = 0, HorizontalBarCount As Decimal = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block disposes the base form even if disposing the component container
        ' throws.
        Try
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
