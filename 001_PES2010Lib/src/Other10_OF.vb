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
            ' Hex gives uppercase digits without a leading zero; for example, 10 becomes "A".
            vv = Hex(OtherData(2))
            Return vv
        End Get
        Set(ByVal value As String)
            ' The string is converted as a number, so "26" stores 26. Hex input needs the &H
            ' prefix, as in "&H1A".
            OtherData(2) = value
        End Set
    End Property
End Class
