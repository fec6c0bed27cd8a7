''' <summary>
''' Checks that Fnv1a of one character stays within thirty-two bits.
''' </summary>
Public Class HashTests

    <Fact>
    Public Sub Fnv1aWrapsTheProductToThirtyTwoBits()
        Assert.Equal(&HE40C292CUI, Hash.Fnv1a("a"))
    End Sub
End Class
