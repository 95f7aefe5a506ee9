''' <summary>
''' Treats the first 128 bytes of a byte buffer as 32 consecutive 4-byte signed integers, exposed as
''' Pl1 to Pl32, where PlN always uses offset 4 times (N minus 1). TeamByte installs the caller's
''' array by reference, so setters change that array directly. Reads go through
''' BitConverter.ToInt32, and writes go through BitConverter.GetBytes plus Array.Copy. Both use the
''' machine's own byte order, so on little-endian hardware the least significant byte comes first.
''' Until a buffer of at least 128 bytes is supplied, every property throws, starting with the
''' initial empty array.
''' </summary>
Public Class Rosters09OF2
    Public RosterData2() As Byte = New Byte() {}

    WriteOnly Property TeamByte() As Byte()
        Set(ByVal value As Byte())
            RosterData2 = value
        End Set
    End Property

    Property Pl1() As Int32
        Get
            ' ToInt32 needs four bytes from the start index and throws if fewer remain, so Pl1 on
            ' the empty initial array fails.
            Return BitConverter.ToInt32(RosterData2, 0)
        End Get

        Set(ByVal value As Int32)
            ' GetBytes always yields exactly four bytes for an Int32, which is why the copy length
            ' is fixed at 4. On little-endian hardware, 258 becomes 02 01 00 00.
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            ' Array.Copy overwrites offsets 0 to 3 in place and nothing else, so neighbouring
            ' slots keep their values.
            Array.Copy(NewB, 0, RosterData2, 0, 4)
        End Set
    End Property

    Property Pl2() As Int32
        Get
            ' Offset 4 is 4 times (2 minus 1). On little-endian hardware, reading 02 01 00 00 here
            ' gives 258.
            Return BitConverter.ToInt32(RosterData2, 4)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            Array.Copy(NewB, 0, RosterData2, 4, 4)
        End Set
    End Property

    Property Pl3() As Int32
        Get
            Return BitConverter.ToInt32(RosterData2, 8)
        End Get

        Set(ByVal value As Int32)
            ' Negative values are stored in two's complement. -1 writes FF FF FF FF into offsets 8
            ' to 11, and reading those bytes back gives -1.
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            Array.Copy(NewB, 0, RosterData2, 8, 4)
        End Set
    End Property

    Property Pl4() As Int32
        Get
            Return BitConverter.ToInt32(RosterData2, 12)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            Array.Copy(NewB, 0, RosterData2, 12, 4)
        End Set
    End Property

    Property Pl5() As Int32
        Get
            ' Pl5 begins at 16, so it spans offsets 16 to 19. The getter and setter must share
            ' that offset, or a write would not read back.
            Return BitConverter.ToInt32(RosterData2, 16)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            Array.Copy(NewB, 0, RosterData2, 16, 4)
        End Set
    End Property

    Property Pl6() As Int32
        Get
            Return BitConverter.ToInt32(RosterData2, 20)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            Array.Copy(NewB, 0, RosterData2, 20, 4)
        End Set
    End Property

    Property Pl7() As Int32
        Get
            Return BitConverter.ToInt32(RosterData2, 24)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            ' Pl7 writes offsets 24 to 27. Each setter builds a fresh four-byte array, so repeated
            ' writes leave no stale bytes behind.
            Array.Copy(NewB, 0, RosterData2, 24, 4)
        End Set
    End Property

    Property Pl8() As Int32
        Get
            Return BitConverter.ToInt32(RosterData2, 28)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            Array.Copy(NewB, 0, RosterData2, 28, 4)
        End Set
    End Property

    Property Pl9() As Int32
        Get
            Return BitConverter.ToInt32(RosterData2, 32)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            Array.Copy(NewB, 0, RosterData2, 32, 4)
        End Set
    End Property

    Property Pl10() As Int32
        Get
            Return BitConverter.ToInt32(RosterData2, 36)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            ' Pl10 writes offsets 36 to 39. On little-endian hardware, a value such as 1000 lands
            ' as E8 03 00 00.
            Array.Copy(NewB, 0, RosterData2, 36, 4)
        End Set
    End Property

    Property Pl11() As Int32
        Get
            Return BitConverter.ToInt32(RosterData2, 40)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            Array.Copy(NewB, 0, RosterData2, 40, 4)
        End Set
    End Property

    Property Pl12() As Int32
        Get
            Return BitConverter.ToInt32(RosterData2, 44)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            Array.Copy(NewB, 0, RosterData2, 44, 4)
        End Set
    End Property

    Property Pl13() As Int32
        Get
            Return BitConverter.ToInt32(RosterData2, 48)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            Array.Copy(NewB, 0, RosterData2, 48, 4)
        End Set
    End Property

    Property Pl14() As Int32
        Get
            Return BitConverter.ToInt32(RosterData2, 52)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            Array.Copy(NewB, 0, RosterData2, 52, 4)
        End Set
    End Property

    Property Pl15() As Int32
        Get
            ' Pl15 reads 56 to 59 and combines the four bytes into one value, so a single changed
            ' byte alters the whole result. For example, 01 00 00 01 reads as 16777217 on
            ' little-endian hardware.
            Return BitConverter.ToInt32(RosterData2, 56)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            Array.Copy(NewB, 0, RosterData2, 56, 4)
        End Set
    End Property

    Property Pl16() As Int32
        Get
            ' Pl16 ends at offset 63, so Pl1 to Pl16 together fill the first 64 bytes, and Pl17
            ' starts at 64 with no gap.
            Return BitConverter.ToInt32(RosterData2, 60)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            Array.Copy(NewB, 0, RosterData2, 60, 4)
        End Set
    End Property

    Property Pl17() As Int32
        Get
            Return BitConverter.ToInt32(RosterData2, 64)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            Array.Copy(NewB, 0, RosterData2, 64, 4)
        End Set
    End Property

    Property Pl18() As Int32
        Get
            Return BitConverter.ToInt32(RosterData2, 68)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            Array.Copy(NewB, 0, RosterData2, 68, 4)
        End Set
    End Property

    Property Pl19() As Int32
        Get
            Return BitConverter.ToInt32(RosterData2, 72)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            Array.Copy(NewB, 0, RosterData2, 72, 4)
        End Set
    End Property

    Property Pl20() As Int32
        Get
            ' Pl20 starts at offset 76, which is 4 times 19.
            Return BitConverter.ToInt32(RosterData2, 76)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            Array.Copy(NewB, 0, RosterData2, 76, 4)
        End Set
    End Property

    Property Pl21() As Int32
        Get
            Return BitConverter.ToInt32(RosterData2, 80)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            ' Int32.MaxValue, 2147483647, writes FF FF FF 7F into offsets 80 to 83. Every Int32
            ' fits in four bytes, so this setter cannot overflow.
            Array.Copy(NewB, 0, RosterData2, 80, 4)
        End Set
    End Property

    Property Pl22() As Int32
        Get
            Return BitConverter.ToInt32(RosterData2, 84)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            Array.Copy(NewB, 0, RosterData2, 84, 4)
        End Set
    End Property

    Property Pl23() As Int32
        Get
            Return BitConverter.ToInt32(RosterData2, 88)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            Array.Copy(NewB, 0, RosterData2, 88, 4)
        End Set
    End Property

    Property Pl24() As Int32
        Get
            Return BitConverter.ToInt32(RosterData2, 92)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            Array.Copy(NewB, 0, RosterData2, 92, 4)
        End Set
    End Property

    Property Pl25() As Int32
        Get
            Return BitConverter.ToInt32(RosterData2, 96)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            Array.Copy(NewB, 0, RosterData2, 96, 4)
        End Set
    End Property

    Property Pl26() As Int32
        Get
            ' Pl26 spans offsets 100 to 103, and the 4-byte stride continues unchanged past offset
            ' 99.
            Return BitConverter.ToInt32(RosterData2, 100)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            Array.Copy(NewB, 0, RosterData2, 100, 4)
        End Set
    End Property

    Property Pl27() As Int32
        Get
            Return BitConverter.ToInt32(RosterData2, 104)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            Array.Copy(NewB, 0, RosterData2, 104, 4)
        End Set
    End Property

    Property Pl28() As Int32
        Get
            Return BitConverter.ToInt32(RosterData2, 108)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            Array.Copy(NewB, 0, RosterData2, 108, 4)
        End Set
    End Property

    Property Pl29() As Int32
        Get
            Return BitConverter.ToInt32(RosterData2, 112)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            Array.Copy(NewB, 0, RosterData2, 112, 4)
        End Set
    End Property

    Property Pl30() As Int32
        Get
            Return BitConverter.ToInt32(RosterData2, 116)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            Array.Copy(NewB, 0, RosterData2, 116, 4)
        End Set
    End Property

    Property Pl31() As Int32
        Get
            Return BitConverter.ToInt32(RosterData2, 120)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            Array.Copy(NewB, 0, RosterData2, 120, 4)
        End Set
    End Property

    Property Pl32() As Int32
        Get
            ' Pl32 reads offsets 124 to 127, the last bytes this class touches, so 128 bytes is
            ' the minimum buffer for all 32 properties. Anything beyond offset 127 is left alone.
            Return BitConverter.ToInt32(RosterData2, 124)
        End Get

        Set(ByVal value As Int32)
            Dim NewB() As Byte = BitConverter.GetBytes(value)
            ' Writing 0 here clears offsets 124 to 127 to 00 00 00 00, since zero gets no special
            ' handling.
            Array.Copy(NewB, 0, RosterData2, 124, 4)
        End Set
    End Property

End Class
