''' <summary>
''' Reads and writes a team record in Teams_M_Data. ID and Country are 16-bit values at bytes 0–1
''' and 2–3, followed by single bytes at 4, 5, 6, 7, 8 and 14, plus a write-only byte at 11. Bytes
''' 9, 10, 12 and 13 are never touched. The array starts empty and must hold at least 15 bytes
''' before use.
''' </summary>
Public Class Teams_Manager10
    Public Teams_M_Data As Byte() = New Byte(-1) {}

    Public Property ID() As Integer
        Get
            ' Reads as unsigned, so the result lies in 0–65535. The setter stores only the low two
            ' bytes, so 65537 is saved as 1.
            Return BitConverter.ToUInt16(Teams_M_Data, 0)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, Teams_M_Data, 0, 2)
        End Set
    End Property
    Public Property Country() As Integer
        Get
            Return BitConverter.ToUInt16(Teams_M_Data, 2)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, Teams_M_Data, 2, 2)
        End Set
    End Property
    ''' <summary>
    ''' Continent is at byte 5 and License at byte 4, the reverse of their declaration order.
    ''' </summary>
    Public Property Continent() As Integer
        Get
            Dim vv As Integer = Teams_M_Data(5)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Teams_M_Data(5) = value
        End Set
    End Property
    Public Property License() As Integer
        Get
            Dim vv As Integer = Teams_M_Data(4)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Teams_M_Data(4) = value
        End Set
    End Property
    Public Property Rank() As Integer
        Get
            Dim vv As Integer = Teams_M_Data(14)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Teams_M_Data(14) = value
        End Set
    End Property
    ''' <summary>
    ''' Byte-sized setters here narrow an Integer, and values outside 0–255 throw under VB's default
    ''' overflow checks.
    ''' </summary>
    Public Property Byte_6() As Integer
        Get
            Dim vv As Integer = Teams_M_Data(6)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Teams_M_Data(6) = value
        End Set
    End Property
    Public Property Byte_7() As Integer
        Get
            Dim vv As Integer = Teams_M_Data(7)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Teams_M_Data(7) = value
        End Set
    End Property
    Public Property Byte_8() As Integer
        Get
            Dim vv As Integer = Teams_M_Data(8)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Teams_M_Data(8) = value
        End Set
    End Property
    Public WriteOnly Property Byte_11() As Integer
        Set(ByVal value As Integer)
            ' Whatever value is passed, byte 11 becomes 0xFF (255), because value itself is never
            ' read.
            Teams_M_Data(11) = &HFF
        End Set
    End Property

End Class
