''' <summary>
''' Reads and writes three unsigned 16-bit fields of NbPlData at bytes 64, 80 and 96, spaced 16
''' bytes apart. The array must hold at least 98 bytes. Each setter keeps only the low two bytes of
''' its value, so, for example, 65536 is stored as 0.
''' </summary>
Public Class Numbers_Players_10DB
    Public NbPlData As Byte() = New Byte(-1) {}

    Public Property Index_Fakes() As Integer
        Get
            Return BitConverter.ToUInt16(NbPlData, 64)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, NbPlData, 64, 2)
        End Set
    End Property
    Public Property Index_Extended() As Integer
        Get
            Return BitConverter.ToUInt16(NbPlData, 80)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, NbPlData, 80, 2)
        End Set
    End Property
    Public Property Max() As Integer
        Get
            Return BitConverter.ToUInt16(NbPlData, 96)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, NbPlData, 96, 2)
        End Set
    End Property
End Class
