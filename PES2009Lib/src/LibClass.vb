' Gives typed read and write access to fixed positions inside raw byte blocks, with one class for
' each kind of block. The blocks are a roster of 32 four-byte entries, 32 one-byte numbers, four
' groups of kit settings, one chant byte, and the fixed-width UTF-8 name fields of a stadium and a
' league. No class copies or parses a block up front. Each holds a reference to an array that the
' caller loads, through a write-only TeamByte or PlayerByte property or by assigning the public
' field, and every property then reads or writes its bytes in place. The array must be set before
' any property is used and must be long enough for the highest offset touched, or the access
' throws; edits are seen at once by any other code holding the same array.
Imports System.Text

''' <summary>
''' Reads and writes 32 signed 32-bit integers laid end to end. Property PlN covers bytes 4 × (N −
''' 1) through 4 × (N − 1) + 3. Byte order is whatever BitConverter uses on the running machine, and
''' getters and setters use the same order, so a value that is set is read back unchanged.
''' </summary>
Public Class Rosters09
    ''' <summary>
    ''' Starts as an empty array, so any PlN access before data is loaded throws instead of
    ''' returning zero.
    ''' </summary>
    Public RosterData() As Byte = New Byte() {}
    ''' <summary>
    ''' Keeps the caller's array itself, not a copy, so each setter below edits that array and the
    ''' caller sees the change without reading anything back.
    ''' </summary>
    Public WriteOnly Property TeamByte() As Byte()
        Set(ByVal value() As Byte)
            RosterData = value
        End Set
    End Property
    ''' <summary>
    ''' Pl1 covers bytes 0 to 3. The getter and setter share the offset, so a stored value reads
    ''' back as stored unless other code writes those bytes in between.
    ''' </summary>
    Public Property Pl1() As Integer
        Get
            ' Example: bytes 01 00 00 00 at offset 0 read as 1 on a little-endian machine. ToInt32
            ' throws when fewer than four bytes remain from the offset.
            Return BitConverter.ToInt32(RosterData, 0)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            ' BlockCopy writes all four bytes of the integer and touches only this slot, not its
            ' neighbours. It throws if RosterData is shorter than the offset plus four.
            Buffer.BlockCopy(a, 0, RosterData, 0, 4)
        End Set
    End Property
    Public Property Pl2() As Integer
        Get
            ' Each later slot adds four to the offset: Pl2 starts at 4, Pl3 at 8, and in general
            ' PlN at 4 × (N − 1).
            Return BitConverter.ToInt32(RosterData, 4)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            ' Negative values are stored in two's complement. For example, −1 writes FF FF FF FF
            ' and reads back as −1.
            Buffer.BlockCopy(a, 0, RosterData, 4, 4)
        End Set
    End Property
    Public Property Pl3() As Integer
        Get
            Return BitConverter.ToInt32(RosterData, 8)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 8, 4)
        End Set
    End Property
    Public Property Pl4() As Integer
        Get
            Return BitConverter.ToInt32(RosterData, 12)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 12, 4)
        End Set
    End Property
    Public Property Pl5() As Integer
        Get
            Return BitConverter.ToInt32(RosterData, 16)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 16, 4)
        End Set
    End Property
    Public Property Pl6() As Integer
        Get
            Return BitConverter.ToInt32(RosterData, 20)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 20, 4)
        End Set
    End Property
    Public Property Pl7() As Integer
        Get
            Return BitConverter.ToInt32(RosterData, 24)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 24, 4)
        End Set
    End Property
    Public Property Pl8() As Integer
        Get
            Return BitConverter.ToInt32(RosterData, 28)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 28, 4)
        End Set
    End Property
    Public Property Pl9() As Integer
        Get
            Return BitConverter.ToInt32(RosterData, 32)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 32, 4)
        End Set
    End Property
    Public Property Pl10() As Integer
        Get
            ' Pl10: 4 × 9 = 36, so it spans bytes 36 to 39.
            Return BitConverter.ToInt32(RosterData, 36)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 36, 4)
        End Set
    End Property
    Public Property Pl11() As Integer
        Get
            Return BitConverter.ToInt32(RosterData, 40)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 40, 4)
        End Set
    End Property
    Public Property Pl12() As Integer
        Get
            Return BitConverter.ToInt32(RosterData, 44)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 44, 4)
        End Set
    End Property
    Public Property Pl13() As Integer
        Get
            Return BitConverter.ToInt32(RosterData, 48)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 48, 4)
        End Set
    End Property
    Public Property Pl14() As Integer
        Get
            Return BitConverter.ToInt32(RosterData, 52)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 52, 4)
        End Set
    End Property
    Public Property Pl15() As Integer
        Get
            Return BitConverter.ToInt32(RosterData, 56)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 56, 4)
        End Set
    End Property
    Public Property Pl16() As Integer
        Get
            Return BitConverter.ToInt32(RosterData, 60)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 60, 4)
        End Set
    End Property
    Public Property Pl17() As Integer
        Get
            Return BitConverter.ToInt32(RosterData, 64)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 64, 4)
        End Set
    End Property
    Public Property Pl18() As Integer
        Get
            Return BitConverter.ToInt32(RosterData, 68)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 68, 4)
        End Set
    End Property
    Public Property Pl19() As Integer
        Get
            Return BitConverter.ToInt32(RosterData, 72)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 72, 4)
        End Set
    End Property
    Public Property Pl20() As Integer
        Get
            Return BitConverter.ToInt32(RosterData, 76)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 76, 4)
        End Set
    End Property
    Public Property Pl21() As Integer
        Get
            Return BitConverter.ToInt32(RosterData, 80)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 80, 4)
        End Set
    End Property
    Public Property Pl22() As Integer
        Get
            Return BitConverter.ToInt32(RosterData, 84)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 84, 4)
        End Set
    End Property
    Public Property Pl23() As Integer
        Get
            Return BitConverter.ToInt32(RosterData, 88)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 88, 4)
        End Set
    End Property
    Public Property Pl24() As Integer
        Get
            ' Pl24: 4 × 23 = 92, spanning bytes 92 to 95.
            Return BitConverter.ToInt32(RosterData, 92)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 92, 4)
        End Set
    End Property
    Public Property Pl25() As Integer
        Get
            Return BitConverter.ToInt32(RosterData, 96)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 96, 4)
        End Set
    End Property
    Public Property Pl26() As Integer
        Get
            Return BitConverter.ToInt32(RosterData, 100)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 100, 4)
        End Set
    End Property
    Public Property Pl27() As Integer
        Get
            Return BitConverter.ToInt32(RosterData, 104)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 104, 4)
        End Set
    End Property
    Public Property Pl28() As Integer
        Get
            Return BitConverter.ToInt32(RosterData, 108)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 108, 4)
        End Set
    End Property
    Public Property Pl29() As Integer
        Get
            Return BitConverter.ToInt32(RosterData, 112)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 112, 4)
        End Set
    End Property
    Public Property Pl30() As Integer
        Get
            Return BitConverter.ToInt32(RosterData, 116)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 116, 4)
        End Set
    End Property
    Public Property Pl31() As Integer
        Get
            Return BitConverter.ToInt32(RosterData, 120)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 120, 4)
        End Set
    End Property
    Public Property Pl32() As Integer
        Get
            ' Pl32 at 124 is the last slot and ends at byte 127, so 128 bytes is the smallest
            ' block that lets every property of this class work.
            Return BitConverter.ToInt32(RosterData, 124)
        End Get
        Set(ByVal Value As Integer)
            Dim a As Byte() = New Byte(3) {}
            a = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(a, 0, RosterData, 124, 4)
        End Set
    End Property
End Class

''' <summary>
''' Treats the block as 32 single bytes, with NPlN at index N − 1, exposed as Integer. Each getter
''' widens a Byte, so it always returns a value from 0 to 255.
''' </summary>
Public Class Numbers09
    ''' <summary>
    ''' Empty until TeamByte or the field is set. NPl32 needs the block to hold at least 32 bytes.
    ''' </summary>
    Public NumberData() As Byte = New Byte() {}
    Public WriteOnly Property TeamByte() As Byte()
        Set(ByVal value() As Byte)
            ' Replacing the array points every property at the new one. Edits already made stay in
            ' the old array, which this object no longer sees.
            NumberData = value
        End Set
    End Property
    Public Property NPl1() As Integer
        Get
            Return NumberData(0)
        End Get
        Set(ByVal Value As Integer)
            ' The Integer is narrowed to a Byte on assignment. Values from 0 to 255 are stored as
            ' given; anything outside that range cannot fit a byte and raises an overflow error
            ' under Visual Basic's default checked conversions, leaving the byte unchanged.
            NumberData(0) = Value
        End Set
    End Property
    Public Property NPl2() As Integer
        Get
            ' NPl2 reads index 1, and each further property moves one byte on, up to NPl32 at
            ' index 31.
            Return NumberData(1)
        End Get
        Set(ByVal Value As Integer)
            NumberData(1) = Value
        End Set
    End Property
    Public Property NPl3() As Integer
        Get
            Return NumberData(2)
        End Get
        Set(ByVal Value As Integer)
            NumberData(2) = Value
        End Set
    End Property
    Public Property NPl4() As Integer
        Get
            Return NumberData(3)
        End Get
        Set(ByVal Value As Integer)
            NumberData(3) = Value
        End Set
    End Property
    Public Property NPl5() As Integer
        Get
            Return NumberData(4)
        End Get
        Set(ByVal Value As Integer)
            NumberData(4) = Value
        End Set
    End Property
    Public Property NPl6() As Integer
        Get
            Return NumberData(5)
        End Get
        Set(ByVal Value As Integer)
            NumberData(5) = Value
        End Set
    End Property
    Public Property NPl7() As Integer
        Get
            Return NumberData(6)
        End Get
        Set(ByVal Value As Integer)
            NumberData(6) = Value
        End Set
    End Property
    Public Property NPl8() As Integer
        Get
            Return NumberData(7)
        End Get
        Set(ByVal Value As Integer)
            NumberData(7) = Value
        End Set
    End Property
    Public Property NPl9() As Integer
        Get
            Return NumberData(8)
        End Get
        Set(ByVal Value As Integer)
            NumberData(8) = Value
        End Set
    End Property
    Public Property NPl10() As Integer
        Get
            Return NumberData(9)
        End Get
        Set(ByVal Value As Integer)
            NumberData(9) = Value
        End Set
    End Property
    Public Property NPl11() As Integer
        Get
            ' NPl11 is at index 10, the property number minus one. Because Rosters09 uses a
            ' four-byte stride, NPlN and PlN of the same N cover different byte spans in their own
            ' blocks.
            Return NumberData(10)
        End Get
        Set(ByVal Value As Integer)
            NumberData(10) = Value
        End Set
    End Property
    Public Property NPl12() As Integer
        Get
            Return NumberData(11)
        End Get
        Set(ByVal Value As Integer)
            NumberData(11) = Value
        End Set
    End Property
    Public Property NPl13() As Integer
        Get
            Return NumberData(12)
        End Get
        Set(ByVal Value As Integer)
            NumberData(12) = Value
        End Set
    End Property
    Public Property NPl14() As Integer
        Get
            Return NumberData(13)
        End Get
        Set(ByVal Value As Integer)
            NumberData(13) = Value
        End Set
    End Property
    Public Property NPl15() As Integer
        Get
            Return NumberData(14)
        End Get
        Set(ByVal Value As Integer)
            NumberData(14) = Value
        End Set
    End Property
    Public Property NPl16() As Integer
        Get
            Return NumberData(15)
        End Get
        Set(ByVal Value As Integer)
            NumberData(15) = Value
        End Set
    End Property
    Public Property NPl17() As Integer
        Get
            Return NumberData(16)
        End Get
        Set(ByVal Value As Integer)
            NumberData(16) = Value
        End Set
    End Property
    Public Property NPl18() As Integer
        Get
            Return NumberData(17)
        End Get
        Set(ByVal Value As Integer)
            NumberData(17) = Value
        End Set
    End Property
    Public Property NPl19() As Integer
        Get
            Return NumberData(18)
        End Get
        Set(ByVal Value As Integer)
            NumberData(18) = Value
        End Set
    End Property
    Public Property NPl20() As Integer
        Get
            Return NumberData(19)
        End Get
        Set(ByVal Value As Integer)
            NumberData(19) = Value
        End Set
    End Property
    Public Property NPl21() As Integer
        Get
            Return NumberData(20)
        End Get
        Set(ByVal Value As Integer)
            NumberData(20) = Value
        End Set
    End Property
    Public Property NPl22() As Integer
        Get
            Return NumberData(21)
        End Get
        Set(ByVal Value As Integer)
            NumberData(21) = Value
        End Set
    End Property
    Public Property NPl23() As Integer
        Get
            Return NumberData(22)
        End Get
        Set(ByVal Value As Integer)
            NumberData(22) = Value
        End Set
    End Property
    Public Property NPl24() As Integer
        Get
            Return NumberData(23)
        End Get
        Set(ByVal Value As Integer)
            NumberData(23) = Value
        End Set
    End Property
    Public Property NPl25() As Integer
        Get
            Return NumberData(24)
        End Get
        Set(ByVal Value As Integer)
            NumberData(24) = Value
        End Set
    End Property
    Public Property NPl26() As Integer
        Get
            Return NumberData(25)
        End Get
        Set(ByVal Value As Integer)
            NumberData(25) = Value
        End Set
    End Property
    Public Property NPl27() As Integer
        Get
            Return NumberData(26)
        End Get
        Set(ByVal Value As Integer)
            NumberData(26) = Value
        End Set
    End Property
    Public Property NPl28() As Integer
        Get
            Return NumberData(27)
        End Get
        Set(ByVal Value As Integer)
            NumberData(27) = Value
        End Set
    End Property
    Public Property NPl29() As Integer
        Get
            Return NumberData(28)
        End Get
        Set(ByVal Value As Integer)
            NumberData(28) = Value
        End Set
    End Property
    Public Property NPl30() As Integer
        Get
            Return NumberData(29)
        End Get
        Set(ByVal Value As Integer)
            NumberData(29) = Value
        End Set
    End Property
    Public Property NPl31() As Integer
        Get
            Return NumberData(30)
        End Get
        Set(ByVal Value As Integer)
            NumberData(30) = Value
        End Set
    End Property
    Public Property NPl32() As Integer
        Get
            ' Index 31 is the highest used, so 32 bytes are enough for the whole class.
            Return NumberData(31)
        End Get
        Set(ByVal Value As Integer)
            NumberData(31) = Value
        End Set
    End Property
End Class

''' <summary>
''' Maps four kit groups within one block. The position comments above each property count from 1,
''' so the code uses the comment minus one as the index. Every field except the colours is one byte,
''' and each group's byte fields sit 82 bytes after the matching field of the group before, for
''' example collar at 52, 134, 216 and 298. The colours are two-byte values at 6, 88, 172 and 254.
''' The highest index used is 327, so the block must hold at least 328 bytes.
''' </summary>
Public Class Kits09
    Public KitsData() As Byte = New Byte() {}
    ''' <summary>
    ''' Takes the array by reference, like TeamByte in the other classes, so edits land in the
    ''' caller's buffer.
    ''' </summary>
    Public WriteOnly Property PlayerByte() As Byte()
        Set(ByVal value() As Byte)
            KitsData = value
        End Set
    End Property
    ' 81
    Public Property GKHomeLocation() As Integer
        Get
            ' Index 80 is the 81st byte named in the comment above. The byte is widened to an
            ' Integer from 0 to 255.
            Return KitsData(80)
        End Get
        Set(ByVal Value As Integer)
            ' Narrowing from Integer to Byte applies here as in every one-byte setter of this
            ' class, so only 0 to 255 can be stored.
            KitsData(80) = Value
        End Set
    End Property
    ' 82
    Public Property ActivGKHome() As Integer
        Get
            ' Stored right after the location byte, at 81 = 80 + 1. The same pairing repeats in
            ' each group: 162/163, 244/245 and 326/327.
            Return KitsData(81)
        End Get
        Set(ByVal Value As Integer)
            KitsData(81) = Value
        End Set
    End Property
    ' 77
    Public Property GKHome3DModel() As Integer
        Get
            ' Index 76 is four bytes before this group's location byte. The gap of four holds in
            ' every group: 158, 240 and 322.
            Return KitsData(76)
        End Get
        Set(ByVal Value As Integer)
            KitsData(76) = Value
        End Set
    End Property
    ' 53
    Public Property GKHomeCollar() As Integer
        Get
            Return KitsData(52)
        End Get
        Set(ByVal Value As Integer)
            KitsData(52) = Value
        End Set
    End Property
    ' 72
    Public Property GKHomeFlag() As Integer
        Get
            Return KitsData(71)
        End Get
        Set(ByVal Value As Integer)
            KitsData(71) = Value
        End Set
    End Property
    ' 64
    Public Property GKHomeBackNameLoc() As Integer
        Get
            Return KitsData(63)
        End Get
        Set(ByVal Value As Integer)
            KitsData(63) = Value
        End Set
    End Property
    ' 66
    Public Property GKHomeNameShape() As Integer
        Get
            ' The name-shape byte is two past the back-name byte (63 and 65), and this spacing
            ' repeats in each group.
            Return KitsData(65)
        End Get
        Set(ByVal Value As Integer)
            KitsData(65) = Value
        End Set
    End Property
    ' 69
    Public Property GKHomeShortNumLoc() As Integer
        Get
            ' The short-number byte at 68 follows the front-number byte at 67, although the
            ' properties are declared the other way round. The offsets, not the declaration order,
            ' fix the layout.
            Return KitsData(68)
        End Get
        Set(ByVal Value As Integer)
            KitsData(68) = Value
        End Set
    End Property
    ' 68
    Public Property GKHomeFrontNumLoc() As Integer
        Get
            Return KitsData(67)
        End Get
        Set(ByVal Value As Integer)
            KitsData(67) = Value
        End Set
    End Property
    ' 7
    Public Property GKHomeColor() As Integer
        Get
            ' Reads bytes 6 and 7 as an unsigned value from 0 to 65535. For example, on a
            ' little-endian machine the bytes 34 12 read as 4660 (hex 1234).
            Return BitConverter.ToUInt16(KitsData, 6)
        End Get
        Set(ByVal Value As Integer)
            ' GetBytes yields four bytes and only the first two are copied, so bytes 6 and 7
            ' change and byte 8 is left alone. On a little-endian machine those are the low two
            ' bytes: 70000 (hex 11170) stores 70 11 and reads back as 4464, with the high part
            ' dropped silently, and −1 stores FF FF and reads back as 65535.
            Buffer.BlockCopy(BitConverter.GetBytes(Value), 0, KitsData, 6, 2)
        End Set
    End Property
    ' 163
    Public Property PlHomeLocation() As Integer
        Get
            ' The outfield home group starts here. 162 is 80 + 82, the goalkeeper home location
            ' shifted by one group.
            Return KitsData(162)
        End Get
        Set(ByVal Value As Integer)
            KitsData(162) = Value
        End Set
    End Property
    ' 164
    Public Property ActivPlHome() As Integer
        Get
            Return KitsData(163)
        End Get
        Set(ByVal Value As Integer)
            KitsData(163) = Value
        End Set
    End Property
    ' 159
    Public Property PlHome3DModel() As Integer
        Get
            Return KitsData(158)
        End Get
        Set(ByVal Value As Integer)
            KitsData(158) = Value
        End Set
    End Property
    ' 135
    Public Property PlHomeCollar() As Integer
        Get
            Return KitsData(134)
        End Get
        Set(ByVal Value As Integer)
            KitsData(134) = Value
        End Set
    End Property
    ' 154
    Public Property PlHomeFlag() As Integer
        Get
            Return KitsData(153)
        End Get
        Set(ByVal Value As Integer)
            KitsData(153) = Value
        End Set
    End Property
    ' 146
    Public Property PlHomeBackNameLoc() As Integer
        Get
            Return KitsData(145)
        End Get
        Set(ByVal Value As Integer)
            KitsData(145) = Value
        End Set
    End Property
    ' 148
    Public Property PlHomeNameShape() As Integer
        Get
            Return KitsData(147)
        End Get
        Set(ByVal Value As Integer)
            KitsData(147) = Value
        End Set
    End Property
    ' 151
    Public Property PlHomeShortNumLoc() As Integer
        Get
            Return KitsData(150)
        End Get
        Set(ByVal Value As Integer)
            KitsData(150) = Value
        End Set
    End Property
    ' 150
    Public Property PlHomeFrontNumLoc() As Integer
        Get
            Return KitsData(149)
        End Get
        Set(ByVal Value As Integer)
            KitsData(149) = Value
        End Set
    End Property
    ' 89
    Public Property PlHomeColor() As Integer
        Get
            ' This group's colour is at 88, which is 6 + 82, the same shift as the byte fields.
            Return BitConverter.ToUInt16(KitsData, 88)
        End Get
        Set(ByVal Value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(Value), 0, KitsData, 88, 2)
        End Set
    End Property
    ' 245
    Public Property GKAwayLocation() As Integer
        Get
            ' Away goalkeeper group: its byte fields are at the home outfield offsets plus 82, for
            ' example 244 = 162 + 82.
            Return KitsData(244)
        End Get
        Set(ByVal Value As Integer)
            KitsData(244) = Value
        End Set
    End Property
    ' 246
    Public Property ActivGKAway() As Integer
        Get
            Return KitsData(245)
        End Get
        Set(ByVal Value As Integer)
            KitsData(245) = Value
        End Set
    End Property
    ' 241
    Public Property GKAway3DModel() As Integer
        Get
            Return KitsData(240)
        End Get
        Set(ByVal Value As Integer)
            KitsData(240) = Value
        End Set
    End Property
    ' 217
    Public Property GKAwayCollar() As Integer
        Get
            Return KitsData(216)
        End Get
        Set(ByVal Value As Integer)
            KitsData(216) = Value
        End Set
    End Property
    ' 236
    Public Property GKAwayFlag() As Integer
        Get
            Return KitsData(235)
        End Get
        Set(ByVal Value As Integer)
            KitsData(235) = Value
        End Set
    End Property
    ' 228
    Public Property GKAwayBackNameLoc() As Integer
        Get
            Return KitsData(227)
        End Get
        Set(ByVal Value As Integer)
            KitsData(227) = Value
        End Set
    End Property
    ' 230
    Public Property GKAwayNameShape() As Integer
        Get
            Return KitsData(229)
        End Get
        Set(ByVal Value As Integer)
            KitsData(229) = Value
        End Set
    End Property
    ' 233
    Public Property GKAwayShortNumLoc() As Integer
        Get
            Return KitsData(232)
        End Get
        Set(ByVal Value As Integer)
            KitsData(232) = Value
        End Set
    End Property
    ' 232
    Public Property GKAwayFrontNumLoc() As Integer
        Get
            Return KitsData(231)
        End Get
        Set(ByVal Value As Integer)
            KitsData(231) = Value
        End Set
    End Property
    ' 173
    Public Property GKAwayColor() As Integer
        Get
            ' This colour is at 172, which is 84 past 88 rather than 82. The colour offsets
            ' therefore do not follow a constant step and must be taken from the code, not
            ' computed.
            Return BitConverter.ToUInt16(KitsData, 172)
        End Get
        Set(ByVal Value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(Value), 0, KitsData, 172, 2)
        End Set
    End Property
    ' 327
    Public Property PlAwayLocation() As Integer
        Get
            Return KitsData(326)
        End Get
        Set(ByVal Value As Integer)
            KitsData(326) = Value
        End Set
    End Property
    ' 328
    Public Property ActivPlAway() As Integer
        Get
            ' Index 327 is the highest byte this class touches.
            Return KitsData(327)
        End Get
        Set(ByVal Value As Integer)
            KitsData(327) = Value
        End Set
    End Property
    ' 323
    Public Property PlAway3DModel() As Integer
        Get
            Return KitsData(322)
        End Get
        Set(ByVal Value As Integer)
            KitsData(322) = Value
        End Set
    End Property
    ' 299
    Public Property PlAwayCollar() As Integer
        Get
            Return KitsData(298)
        End Get
        Set(ByVal Value As Integer)
            KitsData(298) = Value
        End Set
    End Property
    ' 318
    Public Property PlAwayFlag() As Integer
        Get
            Return KitsData(317)
        End Get
        Set(ByVal Value As Integer)
            KitsData(317) = Value
        End Set
    End Property
    ' 310
    Public Property PlAwayBackNameLoc() As Integer
        Get
            Return KitsData(309)
        End Get
        Set(ByVal Value As Integer)
            KitsData(309) = Value
        End Set
    End Property
    ' 312
    Public Property PlAwayNameShape() As Integer
        Get
            Return KitsData(311)
        End Get
        Set(ByVal Value As Integer)
            KitsData(311) = Value
        End Set
    End Property
    ' 315
    Public Property PlAwayShortNumLoc() As Integer
        Get
            Return KitsData(314)
        End Get
        Set(ByVal Value As Integer)
            KitsData(314) = Value
        End Set
    End Property
    ' 314
    Public Property PlAwayFrontNumLoc() As Integer
        Get
            Return KitsData(313)
        End Get
        Set(ByVal Value As Integer)
            KitsData(313) = Value
        End Set
    End Property
    ' 255
    Public Property PlAwayColor() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, 254)
        End Get
        Set(ByVal Value As Integer)
            ' As with the other colours, only two bytes, 254 and 255, are written.
            Buffer.BlockCopy(BitConverter.GetBytes(Value), 0, KitsData, 254, 2)
        End Set
    End Property
End Class

''' <summary>
''' Exposes the single byte at index 2 in two forms, a number and hex text. Both properties read and
''' write that same byte, so a change through one shows at once in the other. There is no TeamByte
''' setter, so OtherData is assigned directly and must hold at least three bytes.
''' </summary>
Public Class Other09
    Public OtherData() As Byte = New Byte() {}
    Public Property Chant() As Integer
        Get
            Return OtherData(2)
        End Get
        Set(ByVal Value As Integer)
            ' Same Integer-to-Byte narrowing as the other one-byte setters, so 0 to 255 only.
            OtherData(2) = Value
        End Set
    End Property
    Public Property HexChant() As String
        Get
            ' Hex gives upper-case digits with no leading zero, so the text is not a fixed two
            ' characters. For example, 10 reads as "A" and 200 as "C8".
            Return Hex(OtherData(2))
        End Get
        Set(ByVal Value As String)
            ' Parses the text as base 16, so "c8" and "C8" both store 200. Text worth more than
            ' 255, such as "100", or text with non-hex characters throws, and the byte keeps its
            ' old value.
            OtherData(2) = Convert.ToByte(Value, 16)
        End Set
    End Property
End Class

''' <summary>
''' Holds a name as UTF-8 in a 30-byte field at indexes 97 through 126, padded with zero bytes. The
''' block needs at least 127 bytes.
''' </summary>
Public Class Stadium09
    Public StadiumData() As Byte = New Byte() {}
    Public Property StadiumName() As String
        Get
            ' Decodes all 30 bytes and keeps only the text before the first NUL, which drops the
            ' zero padding; for example, "Arena" followed by 25 zeros reads as "Arena". A name
            ' filling all 30 bytes has no NUL and is returned whole. Bytes that are not valid
            ' UTF-8 decode as replacement characters instead of throwing.
            Dim sName As String = New System.Text.UTF8Encoding().GetString(StadiumData, 97, 30)
            Dim sp() As Char = New Char() {vbNullChar}
            Dim a As String = sName.Split(sp)(0)
            Return a
        End Get
        Set(ByVal Value As String)
            ' The field is cleared first because the encoder writes only the new name's bytes.
            ' Without this, setting "Park" over "Arena" would leave the trailing "a", and the name
            ' would read back as "Parka".
            For t = 97 To 126
                StadiumData(t) = 0
            Next
            ' The field size counts bytes, not characters. Letters outside ASCII take two to
            ' four bytes each, so only the whole characters that fit in the 30 bytes are
            ' written. A Nothing value throws here, after the field has already been cleared.
            ' An empty string leaves the field all zero.
            System.Text.Encoding.UTF8.GetEncoder().Convert(Value.ToCharArray(), 0, Value.Length, StadiumData, 97, 30, True, 0, 0, False)
        End Set
    End Property
End Class

''' <summary>
''' Uses the same name scheme as Stadium09, at indexes 76 through 105, plus a flag byte at index 152
''' (the 153rd, per the comment). The block must hold at least 153 bytes.
''' </summary>
Public Class League09
    Public LeagueData() As Byte = New Byte() {}
    Public Property LeagueName() As String
        Get
            ' Decoded and cut at the first NUL exactly as StadiumName, so a 30-byte name with no
            ' padding is returned in full.
            Dim sName As String = New System.Text.UTF8Encoding().GetString(LeagueData, 76, 30)
            Dim sp() As Char = New Char() {vbNullChar}
            Dim a As String = sName.Split(sp)(0)
            Return a
        End Get
        Set(ByVal Value As String)
            ' Zeroing the whole field first stops bytes of a longer previous name from surviving
            ' after the new one, which the getter would otherwise read as part of the name.
            For t = 76 To 105
                LeagueData(t) = 0
            Next
            ' As with StadiumName, the name is cut at the last whole character that fits in the
            ' 30 bytes, and a Nothing value throws after the field has been cleared.
            System.Text.Encoding.UTF8.GetEncoder().Convert(Value.ToCharArray(), 0, Value.Length, LeagueData, 76, 30, True, 0, 0, False)
        End Set
    End Property
    ' 153
    Public Property ActivationName() As Boolean
        Get
            ' A value of 2 means active; 0 and any other value read as inactive.
            If LeagueData(152) = 2 Then Return True
            Return False
        End Get
        Set(ByVal Value As Boolean)
            ' True always stores 2. False clears only a 2; any other value already reads False
            ' and is left as it was.
            If Value = True Then LeagueData(152) = 2
            If Value = False And LeagueData(152) = 2 Then LeagueData(152) = 0
        End Set
    End Property
End Class
