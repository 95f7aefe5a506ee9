''' <summary>
''' Reads and writes one byte at offset 2 of a public buffer, either as an integer or as a
''' hexadecimal string with no leading zero.
''' </summary>
Public Class Other09OF2
    Public OtherData2() As Byte = New Byte() {}

    Property Chant() As Int32
        Get
            Return OtherData2(2)
        End Get
        Set(ByVal value As Int32)
            OtherData2(2) = value
        End Set
    End Property

    Property HexChant() As String
        Get
            Return Hex(OtherData2(2))
        End Get
        Set(ByVal value As String)
            ' Accepts "A" or "0A". Text above FF, or text that is not hex, throws.
            OtherData2(2) = Convert.ToByte(value, 16)
        End Set
    End Property

End Class
