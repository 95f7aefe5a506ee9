''' <summary>
''' Offers the same two views of a single byte as Other10_DB, but at byte 2, so OtherData needs at
''' least 3 bytes.
''' </summary>
Public Class Other10_OF
    Public OtherData As Byte() = New Byte(-1) {}
    Public Property Chant() As Integer
        Get
            Dim vv As Integer = OtherData(2)
            Return vv
        End Get
        Set(ByVal value As Integer)
            OtherData(2) = value
        End Set
    End Property
    Public Property HexChant() As String
        Get
            Dim vv As String
            ' The hex text is unpadded, so 5 reads as "5", not "05".
            vv = Hex(OtherData(2))
            Return vv
        End Get
        Set(ByVal value As String)
            ' Read as hex, like the getter, so "1A" stores 26.
            OtherData(2) = Convert.ToByte(value, 16)
        End Set
    End Property
End Class
