' Computes glass height and width by subtracting a fixed allowance, chosen by a frame code, from a
' given amount, and records the bars group box caption when a bars selection is applied. Both size
' functions return zero early while txtszklo1 is enabled, and also for any code they do not match.
Partial Public Class CalculatorForm
    Inherits Form

    ''' <summary>
    ''' Stays Nothing until ApplyBarsSelection runs, and then holds the caption of BarsGroupBox.
    ''' </summary>
    Public SelectedBarsText As String

    ''' <summary>
    ''' Stores the caption first and then moves focus, so the vertical bar count box is ready for
    ''' input.
    ''' </summary>
    Private Sub ApplyBarsSelection(ByVal sender As Object, ByVal e As System.EventArgs)
        SelectedBarsText = BarsGroupBox.Text
        VerticalBarCountTextBox.Select()
    End Sub

    Public Function GlassHeightForFrame(ByVal code As String, ByVal amount As Decimal) As Decimal
        ' Starts at 0D. That value is returned on the early exit and for any code outside A to K,
        ' since the Select has no Case Else.
        Dim glassHeight As Decimal
        ' While the glass height box is enabled, this returns 0, not the amount less the sum.
        If txtszklo1.Enabled = True Then Return glassHeight
        ' Matching is case-sensitive. For example, "c" with 1000 gives 0, while "C" with 1000
        ' gives 908.
        Select Case code
            Case "A"
                glassHeight = amount - 25
            Case "B"
                glassHeight = amount - 92
            Case "C"
                glassHeight = amount - 92
            Case "D"
                glassHeight = amount - 25
            Case "E"
                glassHeight = amount - 25
            Case "F"
                glassHeight = amount - 30
            Case "G"
                glassHeight = amount - 42
            Case "H"
                glassHeight = amount - 7
            Case "I"
                ' Worked example: "I" with 1000 gives 997.5.
                glassHeight = amount - 2.5
            Case "J"
                glassHeight = amount - 3.5
            Case "K"
                glassHeight = amount - 3.5
        End Select
        Return glassHeight
    End Function

    ''' <summary>
    ''' Uses the same sums as GlassHeightForFrame except for B and E. For "B" and 100, the height is 8
    ''' but the width is 82.
    ''' </summary>
    Public Function GlassWidthForFrame(ByVal code As String, ByVal amount As Decimal) As Decimal
        Dim glassWidth As Decimal
        If txtszklo1.Enabled = True Then Return glassWidth
        ' A code outside A to K, such as "Z", leaves glassWidth at 0.
        Select Case code
            Case "A"
                glassWidth = amount - 25
            Case "B"
                glassWidth = amount - 18
            Case "C"
                glassWidth = amount - 92
            Case "D"
                glassWidth = amount - 25
            Case "E"
                glassWidth = amount - 18
            Case "F"
                glassWidth = amount - 30
            Case "G"
                glassWidth = amount - 42
            Case "H"
                glassWidth = amount - 7
            Case "I"
                glassWidth = amount - 2.5
            Case "J"
                glassWidth = amount - 3.5
            Case "K"
                glassWidth = amount - 3.5
        End Select
        Return glassWidth
    End Function

End Class
