Partial Public Class CalculatorForm
    Inherits Form

    Public SelectedDetailsText As String

    Private Sub ApplyDetailsSelection(ByVal sender As Object, ByVal e As System.EventArgs)
        SelectedDetailsText = DetailsGroupBox.Text
        SixthFocusInputBox.Select()
    End Sub

    ''' <summary>
    ''' Returns amount minus the fixed sum for code. A code outside A to K, or Nothing, matches no
    ''' case and returns 0. The result goes negative when amount is below the sum.
    ''' </summary>
    Public Function CalculateCharge(ByVal code As String, ByVal amount As Decimal) As Decimal
        Dim charge As Decimal
        ' While the lock control is enabled, this returns 0, not the amount.
        If txtszklo1.Enabled = True Then Return charge
        Select Case code
            Case "A"
                charge = amount - 25
            Case "B"
                charge = amount - 92
            Case "C"
                charge = amount - 92
            Case "D"
                charge = amount - 25
            Case "E"
                charge = amount - 25
            Case "F"
                charge = amount - 30
            Case "G"
                charge = amount - 42
            Case "H"
                charge = amount - 7
            Case "I"
                charge = amount - 2.5
            Case "J"
                charge = amount - 3.5
            Case "K"
                charge = amount - 3.5
        End Select
        Return charge
    End Function

    ''' <summary>
    ''' Uses the same sums as CalculateCharge except for B and E. For "B" and 100, the charge is 8
    ''' but the discount is 82.
    ''' </summary>
    Public Function CalculateDiscount(ByVal code As String, ByVal amount As Decimal) As Decimal
        Dim discount As Decimal
        If txtszklo1.Enabled = True Then Return discount
        Select Case code
            Case "A"
                discount = amount - 25
            Case "B"
                discount = amount - 18
            Case "C"
                discount = amount - 92
            Case "D"
                discount = amount - 25
            Case "E"
                discount = amount - 18
            Case "F"
                discount = amount - 30
            Case "G"
                discount = amount - 42
            Case "H"
                discount = amount - 7
            Case "I"
                discount = amount - 2.5
            Case "J"
                discount = amount - 3.5
            Case "K"
                discount = amount - 3.5
        End Select
        Return discount
    End Function

End Class
