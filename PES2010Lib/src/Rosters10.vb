''' <summary>
''' Treats RosterData as 32 consecutive signed 32-bit integers, named Pl1 to Pl32, stored in the
''' platform's byte order. Slot n occupies bytes 4 × (n − 1) through 4 × (n − 1) + 3. The slots
''' therefore cover bytes 0–127, and the array must hold at least 128 bytes. The array starts empty,
''' and TeamByte swaps in a caller's buffer by reference, after which every getter and setter works
''' on that buffer in place.
''' </summary>
Public Class Rosters10
    Public RosterData As Byte() = New Byte(-1) {}

    ''' <summary>
    ''' No copy is made: the array passed in becomes RosterData. Writes through Pl1–Pl32 therefore
    ''' appear in the caller's array, and an array shorter than 128 bytes makes the higher slots
    ''' throw.
    ''' </summary>
    Public WriteOnly Property TeamByte() As Byte()
        Set(ByVal value As Byte())
            RosterData = value
        End Set
    End Property
    ''' <summary>
    ''' Slot 1 starts at 4 × (1 − 1) = 0 and spans bytes 0 to 3.
    ''' </summary>
    Public Property Pl1() As Integer
        Get
            ' ToInt32 reads the value as signed, so four 0xFF bytes come back as −1 rather than
            ' 4294967295.
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 0)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            ' GetBytes of an Integer always yields four bytes and all four are copied, so any
            ' Integer value round-trips unchanged.
            Buffer.BlockCopy(by, 0, RosterData, 0, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 2 starts at 4 × 1 = 4 and spans bytes 4 to 7.
    ''' </summary>
    Public Property Pl2() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 4)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 4, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 3 starts at 4 × 2 = 8 and spans bytes 8 to 11.
    ''' </summary>
    Public Property Pl3() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 8)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 8, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 4 starts at 4 × 3 = 12 and spans bytes 12 to 15.
    ''' </summary>
    Public Property Pl4() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 12)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 12, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 5 starts at 4 × 4 = 16 and spans bytes 16 to 19.
    ''' </summary>
    Public Property Pl5() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 16)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 16, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 6 starts at 4 × 5 = 20 and spans bytes 20 to 23.
    ''' </summary>
    Public Property Pl6() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 20)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 20, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 7 starts at 4 × 6 = 24 and spans bytes 24 to 27.
    ''' </summary>
    Public Property Pl7() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 24)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 24, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 8 starts at 4 × 7 = 28 and spans bytes 28 to 31.
    ''' </summary>
    Public Property Pl8() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 28)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 28, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 9 starts at 4 × 8 = 32 and spans bytes 32 to 35.
    ''' </summary>
    Public Property Pl9() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 32)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 32, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 10 starts at 4 × 9 = 36 and spans bytes 36 to 39.
    ''' </summary>
    Public Property Pl10() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 36)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 36, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 11 starts at 4 × 10 = 40 and spans bytes 40 to 43.
    ''' </summary>
    Public Property Pl11() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 40)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 40, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 12 starts at 4 × 11 = 44 and spans bytes 44 to 47.
    ''' </summary>
    Public Property Pl12() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 44)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 44, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 13 starts at 4 × 12 = 48 and spans bytes 48 to 51.
    ''' </summary>
    Public Property Pl13() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 48)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 48, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 14 starts at 4 × 13 = 52 and spans bytes 52 to 55.
    ''' </summary>
    Public Property Pl14() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 52)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 52, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 15 starts at 4 × 14 = 56 and spans bytes 56 to 59.
    ''' </summary>
    Public Property Pl15() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 56)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 56, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 16 starts at 4 × 15 = 60 and ends at byte 63, completing the first half of the 128
    ''' bytes.
    ''' </summary>
    Public Property Pl16() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 60)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 60, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 17 starts at 4 × 16 = 64, the midpoint of the block, and spans bytes 64 to 67.
    ''' </summary>
    Public Property Pl17() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 64)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 64, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 18 starts at 4 × 17 = 68 and spans bytes 68 to 71.
    ''' </summary>
    Public Property Pl18() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 68)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 68, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 19 starts at 4 × 18 = 72 and spans bytes 72 to 75.
    ''' </summary>
    Public Property Pl19() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 72)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 72, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 20 starts at 4 × 19 = 76 and spans bytes 76 to 79.
    ''' </summary>
    Public Property Pl20() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 76)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 76, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 21 starts at 4 × 20 = 80 and spans bytes 80 to 83.
    ''' </summary>
    Public Property Pl21() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 80)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 80, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 22 starts at 4 × 21 = 84 and spans bytes 84 to 87.
    ''' </summary>
    Public Property Pl22() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 84)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 84, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 23 starts at 4 × 22 = 88 and spans bytes 88 to 91.
    ''' </summary>
    Public Property Pl23() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 88)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 88, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 24 starts at 4 × 23 = 92 and spans bytes 92 to 95.
    ''' </summary>
    Public Property Pl24() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 92)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 92, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 25 starts at 4 × 24 = 96 and spans bytes 96 to 99.
    ''' </summary>
    Public Property Pl25() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 96)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 96, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 26 starts at 4 × 25 = 100 and spans bytes 100 to 103.
    ''' </summary>
    Public Property Pl26() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 100)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 100, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 27 starts at 4 × 26 = 104 and spans bytes 104 to 107.
    ''' </summary>
    Public Property Pl27() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 104)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 104, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 28 starts at 4 × 27 = 108 and spans bytes 108 to 111.
    ''' </summary>
    Public Property Pl28() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 108)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 108, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 29 starts at 4 × 28 = 112 and spans bytes 112 to 115.
    ''' </summary>
    Public Property Pl29() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 112)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 112, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 30 starts at 4 × 29 = 116 and spans bytes 116 to 119.
    ''' </summary>
    Public Property Pl30() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 116)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 116, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 31 starts at 4 × 30 = 120 and spans bytes 120 to 123.
    ''' </summary>
    Public Property Pl31() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 120)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 120, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 32 starts at 4 × 31 = 124 and ends at byte 127, the last byte any property here
    ''' touches, which is why 128 bytes are the minimum.
    ''' </summary>
    Public Property Pl32() As Integer
        Get
            Dim vv As Integer = BitConverter.ToInt32(RosterData, 124)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Dim by As Byte() = New Byte(3) {}
            by = BitConverter.GetBytes(value)
            Buffer.BlockCopy(by, 0, RosterData, 124, 4)
        End Set
    End Property
End Class
