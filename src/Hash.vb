Friend NotInheritable Class Hash

#Region "FNV-1a"

    ''' <summary>
    ''' Calculates the FNV-1a hash for a string over its characters. This algorithm is fast and universal.
    ''' </summary>
    ''' <param name="value">The string to hash.</param>
    ''' <returns>Returns the FNV-1a hash.</returns>
    Friend Shared Function Fnv1a(value As String) As UInteger
        Dim hash As UInteger = 2166136261UI    'offset basis
        ' Nothing and empty text both return the offset basis, so they hash the same.
        If value Is Nothing Then Return hash
        For i As Integer = 0 To value.Length - 1
            ' Each whole UTF-16 code unit is XORed in, not split into bytes.
            ' The product is taken in 64 bits and cut to its low 32, so it wraps instead of overflowing.
            hash = CUInt(((CUInt(AscW(value(i))) Xor hash) * 16777619UL) And &HFFFFFFFFUL)  'FNV prime for 32 bits (UI4)
        Next
        Return hash
    End Function

#End Region

End Class
