''' <summary>
''' Exposes byte 0 of OtherData in two ways: Chant as a number from 0 to 255 and HexChant as
''' hexadecimal text.
''' </summary>
Public Class Other10_DB
    Public OtherData As Byte() = New Byte(-1) {}
    Public Property Chant() As Integer
        Get
            Dim vv As Integer = OtherData(0)
            Return vv
        End Get
        Set(ByVal value As Integer)
            OtherData(0) = value
        End Set
    End Property
    Public Property HexChant() As String
        Get
            Dim vv As String
            ' Hex returns uppercase digits without zero-padding, so 10 reads as "A" and 255 as
            ' "FF".
            vv = Hex(OtherData(0))
            Return vv
        End Get
        Set(ByVal value As String)
            ' Read as hex, like the getter, so "1A" stores 26.
            OtherData(0) = Convert.ToByte(value, 16)
        End Set
    End Property
End Class
