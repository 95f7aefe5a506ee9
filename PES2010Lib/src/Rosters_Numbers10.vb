''' <summary>
''' Exposes only an unsigned 16-bit value at bytes 0–1 of Rosters_NumbersData. Writes keep the low
''' two bytes of the value.
''' </summary>
Public Class Rosters_Numbers10
    Public Rosters_NumbersData As Byte() = New Byte(-1) {}


    Public Property IDTeam() As Integer
        Get
            Dim val As Integer = BitConverter.ToUInt16(Rosters_NumbersData, 0)
            Return val
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, Rosters_NumbersData, 0, 2)
        End Set
    End Property


End Class
