Imports System.Text

''' <summary>
''' Typed view over one player's record. Every property reads or writes fixed offsets of
''' playerDataBAL directly, with no copy or cache, so edits land in whatever array was assigned. The
''' highest offset used is 218, so the array must hold at least 219 bytes. Until PlayerByte is set
''' the array is empty and every property throws. Many properties share a byte, each owning a range
''' of bits. Their setters subtract the old field times its weight and add the new one, so
''' neighbouring fields survive as long as the new value fits its bits.
''' </summary>
Public Class PlayerBAL_Now
    ''' <summary>
    ''' Public, so callers can read or replace the array directly. Doing so has the same effect as
    ''' assigning it through PlayerByte, since every property indexes this field on each access.
    ''' </summary>
    Public playerDataBAL() As Byte = {}

    ''' <summary>
    ''' Stores the reference, not a copy. Property writes change the caller's array, and assigning
    ''' another array moves every property onto it.
    ''' </summary>
    WriteOnly Property PlayerByte() As Byte()
        Set(ByVal value As Byte())
            ' No length check is made here. A short array is accepted and fails only when a
            ' property reaches an offset past its end: PlayerName12 needs 50 bytes, while Age2
            ' needs index 218.
            playerDataBAL = value
        End Set
    End Property

    ''' <summary>
    ''' Int32 in bytes 0-3, in machine byte order, which is little-endian on x86 and x64. There is
    ''' no setter.
    ''' </summary>
    Public ReadOnly Property PlayedID2() As Integer
        Get
            ' BitConverter takes byte 0 as the least significant byte on little-endian machines,
            ' so bytes 01 00 00 00 read as 1. With no setter, the ID can only change by writing
            ' bytes 0-3 of the array directly.
            Return BitConverter.ToInt32(playerDataBAL, 0)
        End Get
    End Property

    ''' <summary>
    ''' Bytes 4-49 form a 46-byte UTF-8 field padded with zero bytes. The getter cuts at the first
    ''' zero, so a name of exactly 46 bytes with no terminator still reads whole. Invalid byte
    ''' sequences decode to U+FFFD. The setter writes only the whole characters that fit.
    ''' </summary>
    Property PlayerName12() As String
        Get
            ' All 46 bytes are decoded, including the zero padding, which turns into U+0000
            ' characters in the string before the split below removes them.
            Dim name As String = New System.Text.UTF8Encoding().GetString(playerDataBAL, 4, 46)
            ' Split always returns at least one element, so index 0 always exists, even when the
            ' field has no zero byte. An all-zero field reads as an empty string. Anything after
            ' the first zero is ignored.
            Dim name2 As String = name.Split(vbNullChar)(0)
            Return name2
        End Get
        Set(ByVal value As String)
            ' Clearing first stops the tail of a longer previous name from showing after a shorter
            ' new one.
            For i As Integer = 4 To 49
                ' Zeroing the whole field also means any bytes the encoder below leaves unused
                ' stay zero, which is the padding the getter splits on. The encoder's three ByRef
                ' outputs are passed as literals, so VB hands it temporary copies. The counts of
                ' characters and bytes used, and whether all input fit, are discarded. A Nothing
                ' value fails at ToCharArray only after the field has been cleared.
                playerDataBAL(i) = CByte(0)
            Next
            '//now copy content
            Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, playerDataBAL, 4, 46, True, 0, 0, False)
        End Set
    End Property

    ''' <summary>
    ''' Bytes 50-95, with the same 46-byte zero-padded UTF-8 layout and the same length rule as
    ''' PlayerName12.
    ''' </summary>
    Property PlayerName22() As String
        Get
            ' Same decoding as PlayerName12, with the base at 50. This field ends at 95, just
            ' before ShirtName2 starts at 96, so the two fields never overlap.
            Dim name As String = New System.Text.UTF8Encoding().GetString(playerDataBAL, 50, 46)
            Dim name2 As String = name.Split(vbNullChar)(0)
            Return name2
        End Get
        Set(ByVal value As String)
            For i As Integer = 50 To 95
                ' Clears 50 to 95. The encoder then writes at most 46 bytes from offset 50, so it
                ' stops before byte 96 and the shirt name is not touched.
                playerDataBAL(i) = CByte(0)
            Next
            '//now copy content
            Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, playerDataBAL, 50, 46, True, 0, 0, False)
        End Set
    End Property

    ''' <summary>
    ''' Bytes 96-111, a 16-byte zero-padded UTF-8 field. Spaces are trimmed from both ends on read
    ''' only, and the setter cuts the encoding to 16 bytes.
    ''' </summary>
    Property ShirtName2() As String
        Get
            ' The 16 bytes run from 96 to 111. The call name starts right after, at 112.
            Dim name As String = New System.Text.UTF8Encoding().GetString(playerDataBAL, 96, 16)
            Dim name2 As String = name.Split(vbNullChar)(0)

            ' The trim runs after the split and only on this returned string, so spaces stay in
            ' the stored bytes until the value is written back. Only the space character is
            ' trimmed; tabs and other white space stay. Example: " AB " padded with zeros reads
            ' "AB".
            Return name2.Trim(" ")
        End Get
        Set(ByVal value As String)
            For i As Integer = 96 To 111
                ' Clears 96 to 111. With only 16 bytes, a name made of two-byte UTF-8 characters
                ' such as accented letters fits at most eight of them.
                playerDataBAL(i) = CByte(0)
            Next
            '//now copy content
            Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, playerDataBAL, 96, 16, True, 0, 0, False)
        End Set
    End Property

    ''' <summary>
    ''' Signed 16-bit value at 112. Only the low two bytes of the Int32 from GetBytes are copied, so
    ''' 40000 is stored and read back as -25536.
    ''' </summary>
    Property CallName2() As Integer
        Get
            ' ToInt16 takes byte 113 as the high byte, including its sign bit. Bytes 2C 01 read
            ' 300, and bytes 40 9C read -25536.
            Return BitConverter.ToInt16(playerDataBAL, 112)
        End Get
        Set(ByVal value As Integer)
            ' GetBytes on an Integer always gives four bytes. Copying two of them writes exactly
            ' bytes 112 and 113, so Spacing2 at 114 and the call-name flag at 115 are left alone.
            ' A negative value keeps its low 16 bits: -1 writes FF FF and reads back -1.
            System.Buffer.BlockCopy(BitConverter.GetBytes(value), 0, playerDataBAL, 112, 2)
        End Set
    End Property

    ''' <summary>
    ''' Byte 115 reads -1 only when it equals 8, and 0 for anything else; -1 is the Integer form of
    ''' True. The setter assumes the byte holds 0 or 8. It adds 8 only at 0 and subtracts 8 from any
    ''' other value, so a byte from 1 to 7 throws OverflowException. Offset1152 writes this same
    ''' byte raw.
    ''' </summary>
    Property ActiveCallname2() As Integer
        Get
            ' Only the exact value 8 counts. A byte such as 12, which has bit 3 set along with
            ' other bits, reads 0.
            If playerDataBAL(115) = 8 Then
                Return -1
            Else
                Return 0
            End If
        End Get
        Set(ByVal value As Integer)
            ' VB's And evaluates both sides here, but both only read the array. Because the byte
            ' is unsigned, "<= 0" matches only 0. A value other than -1 or 0 leaves the byte
            ' alone, and asking for the state already stored does nothing.
            If value = -1 And playerDataBAL(115) <= 0 Then
                ' 0 plus 8 gives exactly 8, the one value the getter reads as -1.
                playerDataBAL(115) += 8
            Else
                If value = 0 And playerDataBAL(115) >= 8 Then
                    ' From exactly 8 the byte returns to 0. From a larger value such as 12 it
                    ' becomes 4, which the getter also reads as 0.
                    playerDataBAL(115) -= 8
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 114 is the value minus one, so a stored 0 reads as 1. Values outside 1 to 256 throw
    ''' OverflowException.
    ''' </summary>
    Property Spacing2() As Integer
        Get
            ' Byte plus Integer widens to Integer, so a stored 255 reads as 256 rather than
            ' wrapping to 0.
            Return playerDataBAL(114) + 1
        End Get
        Set(ByVal value As Integer)
            ' Example: spacing 5 stores 4, and spacing 1 stores 0.
            playerDataBAL(114) = CByte(value - 1)
        End Set
    End Property

    ''' <summary>
    ''' Bit 0 of byte 116; Mod 32 then Mod 2 is just bit 0. Bits 1-4 are FreeKickStyle2 and bits 5-7
    ''' PenaltyKickStyle2. Example: 0x45 reads "Left".
    ''' </summary>
    Property StrongerFoot2() As String
        Get
            ' Mod 32 drops the penalty style bits 5-7. The second Mod keeps only bit 0, so the
            ' free kick style in bits 1-4 never affects the result. Example: 0xE6 gives 6, then 0,
            ' and reads "Right".
            Dim part1 As Integer = playerDataBAL(116) Mod 32
            Dim value5 As Integer = part1 Mod 2
            If value5 > 0 Then Return "Left"
            Return "Right"
        End Get
        Set(ByVal value As String)
            ' The setter recomputes the current bit so that it adds or subtracts 1 only when the
            ' foot actually changes. Adding 1 to a byte whose bit 0 is already set would carry
            ' into FreeKickStyle2.
            Dim part1 As Integer = playerDataBAL(116) Mod 32
            Dim value5 As Integer = part1 Mod 2
            ' Any text other than "Right" sets the bit, so "Left" and unknown text both mean left.
            ' FavouredSide2 reads relative to this bit.
            If value = "Right" Then
                ' Example: 0x45 with "Right" becomes 0x44. FreeKickStyle2 in bits 1-4 and
                ' PenaltyKickStyle2 in bits 5-7 are unchanged.
                If value5 > 0 Then playerDataBAL(116) -= 1
                ' The Return skips the left-foot step below, which would otherwise also run for
                ' "Right" when the bit is clear.
                Return
            End If
            ' This add runs only when bit 0 is clear, so the byte is even and at most 254, and the
            ' +1 cannot overflow.
            If value5 <= 0 Then playerDataBAL(116) += 1
        End Set
    End Property

    ''' <summary>
    ''' Two-byte word at 216. At or below 0x160F the whole word is the value. Above it, the low 13
    ''' bits are returned when they exceed 0x1028, otherwise the low 12 bits. The four cases cover
    ''' every word, so the getter always returns.
    ''' </summary>
    Property Nationality2() As Integer
        Get
            ' All three reads decode the same little-endian word. Mod 0x2000 keeps the low 13 bits
            ' and Mod 0x1000 keeps the low 12. Example: 0x3030 gives total 0x3030, part1 0x1030
            ' and part2 0x0030.
            Dim total As Integer = BitConverter.ToUInt16(playerDataBAL, 216)
            Dim part1 As Integer = BitConverter.ToUInt16(playerDataBAL, 216) Mod &H2000
            Dim part2 As Integer = BitConverter.ToUInt16(playerDataBAL, 216) Mod &H1000
            Dim value1 As Integer = part1 \ &H1000
            ' This test and the next one together return the whole word for any total up to
            ' 0x160F, whatever part1 holds, so 0x1500 reads 0x1500.
            If total <= &H160F And part1 < &H1029 Then Return total
            If total <= &H160F And part1 > &H1028 Then Return total
            ' Example: 0x3030 has part1 0x1030, which is above 0x1028, so it reads 0x1030 (4144).
            ' Bits 13-15 of the word are dropped.
            If total > &H160F And part1 > &H1028 Then Return part1
            ' Here part1 is at most 0x1028, so its bit 12 may still be set, and part2 drops it.
            ' Example: 0x3010 has part1 0x1010 and reads 0x010 (16).
            If total > &H160F And part1 < &H1029 Then Return part2
        End Get
        Set(ByVal value As Integer)
            ' The setter repeats the getter's split on the word as it stands before the write, so
            ' the branch it takes matches the case the getter last used.
            Dim total As Integer = BitConverter.ToUInt16(playerDataBAL, 216)
            Dim part1 As Integer = BitConverter.ToUInt16(playerDataBAL, 216) Mod &H2000
            Dim part2 As Integer = BitConverter.ToUInt16(playerDataBAL, 216) Mod &H1000
            Dim value1 As Integer = part1 \ &H1000

            If total <= &H160F And part1 < &H1029 Then
                ' At or below 0x160F the whole word is replaced, and only the low two of the four
                ' bytes from GetBytes are copied.
                Buffer.BlockCopy(BitConverter.GetBytes(value), 0, playerDataBAL, 216, 2)
            ElseIf total <= &H160F And part1 > &H1028 Then
                ' Same whole-word write as the branch above. Example: 500 on a word of 0x1500
                ' writes 0x01F4.
                Buffer.BlockCopy(BitConverter.GetBytes(value), 0, playerDataBAL, 216, 2)
            ElseIf total > &H160F And part1 > &H1028 Then
                ' Above 0x160F only the part the getter returned is replaced and the bits above it
                ' are kept.
                Buffer.BlockCopy(BitConverter.GetBytes(total - part1 + value), 0, playerDataBAL, 216, 2)
            ElseIf total > &H160F And part1 < &H1029 Then
                ' Example: 0x2105 reads 0x105, since its low 13 bits are not above 0x1028. Setting
                ' 300 writes 0x2000 + 300 = 0x212C.
                Buffer.BlockCopy(BitConverter.GetBytes(total - part2 + value), 0, playerDataBAL, 216, 2)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 218 is age minus 15. Ages below 15 or above 270 throw OverflowException in CByte.
    ''' </summary>
    Property Age2() As Integer
        Get
            ' Example: a stored 10 reads 25. The getter's range runs from 15 to 270.
            Return playerDataBAL(218) + 15
        End Get
        Set(ByVal value As Integer)
            ' Setting 25 stores 10. CByte throws before the assignment, so a rejected age leaves
            ' byte 218 as it was.
            playerDataBAL(218) = CByte(value - 15)
        End Set
    End Property

    ''' <summary>
    ''' Byte 160 holds height minus 148, with bit 6 kept separately, so 0-57 and 64-121 both map to
    ''' 148-205. Because the getter splits at 57, heights must stay in 148 to 205; a byte of 60
    ''' would read as 144.
    ''' </summary>
    Property Height2() As Integer
        Get
            ' Example: 32 reads 180, and 96, which is 32 with bit 6 set, also reads 180.
            If playerDataBAL(160) <= 57 Then Return playerDataBAL(160) + 148
            Return playerDataBAL(160) + 148 - 64
        End Get
        Set(ByVal value As Integer)
            ' Keeps bit 6 as found, so 180 is stored as 96 when it is set. Heights below 148 throw
            ' OverflowException when it is clear.
            If playerDataBAL(160) <= 57 Then
                ' With bit 6 clear, 205 stores 57, the largest byte this branch of the getter
                ' still reads. A height of 206 stores 58, which the getter then reads as 142.
                playerDataBAL(160) = CByte(value - 148)
            Else : playerDataBAL(160) = CByte(value - 148 + 64)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Low seven bits of byte 161. Bit 7 is Untucked_shirt2 and is kept on write, so 70 is stored
    ''' as 198 when it is set. Weight must stay 0 to 127; 130 written without the bit would read
    ''' back as 2 with Untucked_shirt2 on.
    ''' </summary>
    Property Weight2() As Integer
        Get
            ' Unlike the ratings, this split is at 127, so every weight from 0 to 127 reads back
            ' correctly. Example: 200 reads 72 with Untucked_shirt2 on.
            If playerDataBAL(161) <= 127 Then Return playerDataBAL(161)
            Return playerDataBAL(161) - &H80
        End Get
        Set(ByVal value As Integer)
            If playerDataBAL(161) <= 127 Then
                ' With bit 7 clear, CByte accepts values up to 255, and only the getter limits the
                ' weight to 127. With bit 7 set, any weight above 127 throws OverflowException.
                playerDataBAL(161) = CByte(value)
            Else : playerDataBAL(161) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 6-7 of byte 144: 0 "C", 1 "B", 2 "A". Code 3 also reads "C". Bits 3-5 belong to
    ''' WeakFootFreq2.
    ''' </summary>
    Property Injury2() As String
        Get
            ' Integer division by 0x40 keeps bits 6-7, giving a code from 0 to 3.
            Dim part1 As Integer = playerDataBAL(144) \ &H40
            If part1 = 0 Then Return "C"
            If part1 = 1 Then Return "B"
            If part1 = 2 Then Return "A"
            ' Code 3 reaches this fallback. The setter only writes codes 0, 1 and 2, so a byte
            ' from 0xC0 to 0xFF can only come from the loaded record or a direct array write.
            Return "C"
        End Get
        Set(ByVal value As String)
            ' Example: 0x5D reads "B", and "A" gives 0x5D - 0x40 + 0x80 = 0x9D with bits 0-5 kept.
            ' Unknown text changes nothing.
            Dim part1 As Integer = playerDataBAL(144) \ &H40
            If value = "C" Then
                ' Subtracting part1 * 64 clears bits 6-7 whatever code was stored, including 3.
                ' Example: 0xDD with "C" becomes 0x1D.
                playerDataBAL(144) = CByte(playerDataBAL(144) - part1 * 64 + 0)
            ElseIf value = "B" Then
                ' The sum always fits a byte, because bits 0-5 are at most 63 and 0x40 is added to
                ' a cleared field.
                playerDataBAL(144) = CByte(playerDataBAL(144) - part1 * 64 + &H40)
            ElseIf value = "A" Then
                playerDataBAL(144) = CByte(playerDataBAL(144) - part1 * 64 + &H80)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Whole byte 150. Values outside 0 to 255 throw OverflowException.
    ''' </summary>
    Property GrowthType2() As Integer
        Get
            ' Returned as an Integer from 0 to 255, with no offset.
            Return playerDataBAL(150)
        End Get
        Set(ByVal value As Integer)
            ' Example: 200 stores 0xC8. A value of 256 or -1 throws and leaves the byte unchanged.
            playerDataBAL(150) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Bits 0-2 of byte 149, read as 0 to 7 with no +1 offset, unlike the style fields. The setter
    ''' adds the value without masking it. Example: 8 on 0x60 gives 0x68, which reads 0 with bit 3
    ''' set.
    ''' </summary>
    Property Reputation2() As Integer
        Get
            ' Only bits 0-2 of byte 149 are read, since the chain of Mod by falling powers of two
            ' ends at Mod 8. Example: 0x63 reads 3.
            Dim part1 As Integer = playerDataBAL(149) Mod &H80
            Dim part2 As Integer = part1 Mod &H40
            Dim part3 As Integer = part2 Mod &H20
            Dim part4 As Integer = part3 Mod &H10
            Dim part5 As Integer = part4 Mod 8
            Dim value5 As Integer = part5

            Return value5
        End Get
        Set(ByVal value As Integer)
            ' Replaces only bits 0-2, so Cruyff_Turn2 (bit 5) and FlipFlap2 (bit 6) are kept.
            ' Example: 0x63 set to 4 becomes 0x64.
            playerDataBAL(149) = CByte(playerDataBAL(149) - playerDataBAL(149) Mod 8 + value)
        End Set
    End Property

    ''' <summary>
    ''' Bytes 118-143 share one layout. The rating sits in the low seven bits, and bit 7 is a flag:
    ''' GK2 to CF2 for 118-129, Penalties2 to Side2 for 130-143. The getter separates them by
    ''' comparing with 99, so ratings must stay 0 to 99. A flag-free byte of 110 would read as
    ''' rating -18 with the flag on.
    ''' </summary>
    Property Attack2() As Integer
        Get
            ' Example: 188 reads 60 with GK2 on, and 60 reads 60 with GK2 off.
            If playerDataBAL(118) <= 99 Then Return playerDataBAL(118)
            ' Bytes 100 to 127 also land here and read negative, from -28 to -1. Only bytes from
            ' 128 up hold a rating with the flag set.
            Return playerDataBAL(118) - 128
        End Get
        Set(ByVal value As Integer)
            ' Keeps bit 7 as found, so with the flag on a rating of 75 is stored as 203. CByte
            ' throws OverflowException above 127 with the flag on, or above 255 without it. The
            ' rating and its flag can be set in either order.
            If playerDataBAL(118) <= 99 Then
                ' The branch is chosen from the old byte, so this store cannot turn GK2 on or off.
                ' A value of 100 or more stored here would make the getter see the flag
                ' afterwards.
                playerDataBAL(118) = CByte(value)
            Else : playerDataBAL(118) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 119, rating 0 to 99, flag CWP2 in bit 7.
    ''' </summary>
    Property Defence2() As Integer
        Get
            ' Example: 0xD0 (208) reads 80 with CWP2 on, and 80 reads 80 with CWP2 off.
            If playerDataBAL(119) <= 99 Then Return playerDataBAL(119)
            Return playerDataBAL(119) - 128
        End Get
        Set(ByVal value As Integer)
            ' Setting 85 stores 213 while CWP2 is on and 85 while it is off.
            If playerDataBAL(119) <= 99 Then
                playerDataBAL(119) = CByte(value)
            Else : playerDataBAL(119) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 120, rating 0 to 99, flag CB2.
    ''' </summary>
    Property BodyBalance2() As Integer
        Get
            ' Example: 227 is 99 with CB2 on, the largest flagged value that reads as a valid
            ' rating. Bytes 228 to 255 read as 100 to 127.
            If playerDataBAL(120) <= 99 Then Return playerDataBAL(120)
            Return playerDataBAL(120) - 128
        End Get
        Set(ByVal value As Integer)
            ' Example: setting 40 with CB2 on stores 168.
            If playerDataBAL(120) <= 99 Then
                playerDataBAL(120) = CByte(value)
            Else : playerDataBAL(120) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 121, rating 0 to 99, flag SB2.
    ''' </summary>
    Property Stamina2() As Integer
        Get
            ' Example: 0 reads rating 0 with SB2 off, and 128 reads rating 0 with SB2 on.
            If playerDataBAL(121) <= 99 Then Return playerDataBAL(121)
            Return playerDataBAL(121) - 128
        End Get
        Set(ByVal value As Integer)
            ' Example: setting 99 with SB2 off stores 99, exactly at the getter's limit.
            If playerDataBAL(121) <= 99 Then
                playerDataBAL(121) = CByte(value)
            Else : playerDataBAL(121) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 122, rating 0 to 99, flag DMF2.
    ''' </summary>
    Property TopSpeed2() As Integer
        Get
            ' Example: 0x9E (158) reads 30 with DMF2 on.
            If playerDataBAL(122) <= 99 Then Return playerDataBAL(122)
            Return playerDataBAL(122) - 128
        End Get
        Set(ByVal value As Integer)
            ' Example: setting 50 on 158 stores 178, keeping DMF2 on.
            If playerDataBAL(122) <= 99 Then
                playerDataBAL(122) = CByte(value)
            Else : playerDataBAL(122) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 123, rating 0 to 99, flag WB2.
    ''' </summary>
    Property Acceleration2() As Integer
        Get
            ' Example: 172 reads 44 with WB2 on.
            If playerDataBAL(123) <= 99 Then Return playerDataBAL(123)
            Return playerDataBAL(123) - 128
        End Get
        Set(ByVal value As Integer)
            ' Example: setting 0 on 172 stores 128, which reads rating 0 with WB2 still on.
            If playerDataBAL(123) <= 99 Then
                playerDataBAL(123) = CByte(value)
            Else : playerDataBAL(123) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 124, rating 0 to 99, flag CMF2.
    ''' </summary>
    Property Response2() As Integer
        Get
            ' Example: 145 reads 17 with CMF2 on.
            If playerDataBAL(124) <= 99 Then Return playerDataBAL(124)
            Return playerDataBAL(124) - 128
        End Get
        Set(ByVal value As Integer)
            ' Example: setting 70 stores 70 on a byte of 17, and 198 on a byte of 145.
            If playerDataBAL(124) <= 99 Then
                playerDataBAL(124) = CByte(value)
            Else : playerDataBAL(124) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 125, rating 0 to 99, flag SMF2.
    ''' </summary>
    Property Agility2() As Integer
        Get
            ' Example: 131 reads 3 with SMF2 on.
            If playerDataBAL(125) <= 99 Then Return playerDataBAL(125)
            Return playerDataBAL(125) - 128
        End Get
        Set(ByVal value As Integer)
            ' Example: setting 64 on 131 stores 192, keeping SMF2 on.
            If playerDataBAL(125) <= 99 Then
                playerDataBAL(125) = CByte(value)
            Else : playerDataBAL(125) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 126, rating 0 to 99, flag AMF2.
    ''' </summary>
    Property DribbleAcc2() As Integer
        Get
            ' Example: 0xB2 (178) reads 50 with AMF2 on.
            If playerDataBAL(126) <= 99 Then Return playerDataBAL(126)
            Return playerDataBAL(126) - 128
        End Get
        Set(ByVal value As Integer)
            ' Example: setting 33 stores 161 with AMF2 on and 33 with it off.
            If playerDataBAL(126) <= 99 Then
                playerDataBAL(126) = CByte(value)
            Else : playerDataBAL(126) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 127, rating 0 to 99, flag WF2.
    ''' </summary>
    Property DribbleSpeed2() As Integer
        Get
            ' Example: 0x8C (140) reads 12 with WF2 on.
            If playerDataBAL(127) <= 99 Then Return playerDataBAL(127)
            Return playerDataBAL(127) - 128
        End Get
        Set(ByVal value As Integer)
            ' Example: setting 99 with WF2 on stores 227, the largest flagged rating.
            If playerDataBAL(127) <= 99 Then
                playerDataBAL(127) = CByte(value)
            Else : playerDataBAL(127) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 128, rating 0 to 99, flag SS2.
    ''' </summary>
    Property ShortPassAcc2() As Integer
        Get
            ' Example: 0xE1 (225) reads 97 with SS2 on.
            If playerDataBAL(128) <= 99 Then Return playerDataBAL(128)
            Return playerDataBAL(128) - 128
        End Get
        Set(ByVal value As Integer)
            ' Example: setting 60 stores 188 with SS2 on and 60 with it off.
            If playerDataBAL(128) <= 99 Then
                playerDataBAL(128) = CByte(value)
            Else : playerDataBAL(128) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 129, rating 0 to 99, flag CF2.
    ''' </summary>
    Property ShortPassSpeed2() As Integer
        Get
            ' Example: 0xC6 (198) reads 70 with CF2 on.
            If playerDataBAL(129) <= 99 Then Return playerDataBAL(129)
            Return playerDataBAL(129) - 128
        End Get
        Set(ByVal value As Integer)
            ' Example: setting 15 stores 143 with CF2 on and 15 with it off.
            If playerDataBAL(129) <= 99 Then
                playerDataBAL(129) = CByte(value)
            Else : playerDataBAL(129) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 130, rating 0 to 99, flag Penalties2.
    ''' </summary>
    Property LongPassAcc2() As Integer
        Get
            ' Example: 0x80 reads rating 0 with Penalties2 on.
            If playerDataBAL(130) <= 99 Then Return playerDataBAL(130)
            Return playerDataBAL(130) - 128
        End Get
        Set(ByVal value As Integer)
            ' Example: setting 20 on 0x80 stores 148, keeping Penalties2 on.
            If playerDataBAL(130) <= 99 Then
                playerDataBAL(130) = CByte(value)
            Else : playerDataBAL(130) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 131, rating 0 to 99, flag Centre2.
    ''' </summary>
    Property LongPassSpeed2() As Integer
        Get
            ' Example: 0xAB (171) reads 43 with Centre2 on.
            If playerDataBAL(131) <= 99 Then Return playerDataBAL(131)
            Return playerDataBAL(131) - 128
        End Get
        Set(ByVal value As Integer)
            ' Example: setting 5 on 171 stores 133.
            If playerDataBAL(131) <= 99 Then
                playerDataBAL(131) = CByte(value)
            Else : playerDataBAL(131) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 132, rating 0 to 99, flag Dribbling2.
    ''' </summary>
    Property ShootAcc2() As Integer
        Get
            ' Example: 0xDA (218) reads 90 with Dribbling2 on.
            If playerDataBAL(132) <= 99 Then Return playerDataBAL(132)
            Return playerDataBAL(132) - 128
        End Get
        Set(ByVal value As Integer)
            ' Example: setting 90 with Dribbling2 off stores 90.
            If playerDataBAL(132) <= 99 Then
                playerDataBAL(132) = CByte(value)
            Else : playerDataBAL(132) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 133, rating 0 to 99, flag TacticalDribbling2.
    ''' </summary>
    Property ShootPower2() As Integer
        Get
            ' Example: 0x99 (153) reads 25 with TacticalDribbling2 on.
            If playerDataBAL(133) <= 99 Then Return playerDataBAL(133)
            Return playerDataBAL(133) - 128
        End Get
        Set(ByVal value As Integer)
            ' Example: setting 12 on 153 stores 140.
            If playerDataBAL(133) <= 99 Then
                playerDataBAL(133) = CByte(value)
            Else : playerDataBAL(133) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 134, rating 0 to 99, flag Positionning2.
    ''' </summary>
    Property ShootTechnique2() As Integer
        Get
            ' Example: 0xC0 (192) reads 64 with Positionning2 on.
            If playerDataBAL(134) <= 99 Then Return playerDataBAL(134)
            Return playerDataBAL(134) - 128
        End Get
        Set(ByVal value As Integer)
            ' Example: setting 30 on 192 stores 158.
            If playerDataBAL(134) <= 99 Then
                playerDataBAL(134) = CByte(value)
            Else : playerDataBAL(134) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 135, rating 0 to 99, flag Reaction2.
    ''' </summary>
    Property FKAcc2() As Integer
        Get
            ' Example: 0x96 (150) reads 22 with Reaction2 on.
            If playerDataBAL(135) <= 99 Then Return playerDataBAL(135)
            Return playerDataBAL(135) - 128
        End Get
        Set(ByVal value As Integer)
            ' Example: setting 44 on 150 stores 172.
            If playerDataBAL(135) <= 99 Then
                playerDataBAL(135) = CByte(value)
            Else : playerDataBAL(135) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 136, rating 0 to 99, flag Playmaking2.
    ''' </summary>
    Property Swerve2() As Integer
        Get
            ' Example: 0xD2 (210) reads 82 with Playmaking2 on.
            If playerDataBAL(136) <= 99 Then Return playerDataBAL(136)
            Return playerDataBAL(136) - 128
        End Get
        Set(ByVal value As Integer)
            ' Example: setting 9 on 210 stores 137.
            If playerDataBAL(136) <= 99 Then
                playerDataBAL(136) = CByte(value)
            Else : playerDataBAL(136) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 137, rating 0 to 99, flag Passing2.
    ''' </summary>
    Property Header2() As Integer
        Get
            ' Example: 0xA0 (160) reads 32 with Passing2 on.
            If playerDataBAL(137) <= 99 Then Return playerDataBAL(137)
            Return playerDataBAL(137) - 128
        End Get
        Set(ByVal value As Integer)
            ' Example: setting 68 on 160 stores 196.
            If playerDataBAL(137) <= 99 Then
                playerDataBAL(137) = CByte(value)
            Else : playerDataBAL(137) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 138, rating 0 to 99, flag Scoring2.
    ''' </summary>
    Property Jump2() As Integer
        Get
            ' Example: 0xBB (187) reads 59 with Scoring2 on.
            If playerDataBAL(138) <= 99 Then Return playerDataBAL(138)
            Return playerDataBAL(138) - 128
        End Get
        Set(ByVal value As Integer)
            ' Example: setting 1 on 187 stores 129.
            If playerDataBAL(138) <= 99 Then
                playerDataBAL(138) = CByte(value)
            Else : playerDataBAL(138) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 139, rating 0 to 99, flag Shot1on12.
    ''' </summary>
    Property TeamWork2() As Integer
        Get
            ' Example: 0x85 (133) reads 5 with Shot1on12 on.
            If playerDataBAL(139) <= 99 Then Return playerDataBAL(139)
            Return playerDataBAL(139) - 128
        End Get
        Set(ByVal value As Integer)
            ' Example: setting 97 on 133 stores 225.
            If playerDataBAL(139) <= 99 Then
                playerDataBAL(139) = CByte(value)
            Else : playerDataBAL(139) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 140, rating 0 to 99, flag PostPlayer2.
    ''' </summary>
    Property Technique2() As Integer
        Get
            ' Example: 0xCE (206) reads 78 with PostPlayer2 on.
            If playerDataBAL(140) <= 99 Then Return playerDataBAL(140)
            Return playerDataBAL(140) - 128
        End Get
        Set(ByVal value As Integer)
            ' Example: setting 23 on 206 stores 151.
            If playerDataBAL(140) <= 99 Then
                playerDataBAL(140) = CByte(value)
            Else : playerDataBAL(140) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 141, rating 0 to 99, flag DFPositionning2.
    ''' </summary>
    Property Aggression2() As Integer
        Get
            ' Example: 0x90 (144) reads 16 with DFPositionning2 on.
            If playerDataBAL(141) <= 99 Then Return playerDataBAL(141)
            Return playerDataBAL(141) - 128
        End Get
        Set(ByVal value As Integer)
            ' Example: setting 74 on 144 stores 202.
            If playerDataBAL(141) <= 99 Then
                playerDataBAL(141) = CByte(value)
            Else : playerDataBAL(141) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 142, rating 0 to 99, flag ShootFromDistance2.
    ''' </summary>
    Property Mentality2() As Integer
        Get
            ' Example: 0xE2 (226) reads 98 with ShootFromDistance2 on.
            If playerDataBAL(142) <= 99 Then Return playerDataBAL(142)
            Return playerDataBAL(142) - 128
        End Get
        Set(ByVal value As Integer)
            ' Example: setting 36 on 226 stores 164.
            If playerDataBAL(142) <= 99 Then
                playerDataBAL(142) = CByte(value)
            Else : playerDataBAL(142) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 143, rating 0 to 99, flag Side2.
    ''' </summary>
    Property GKSkill2() As Integer
        Get
            ' Example: 0x8A (138) reads 10 with Side2 on.
            If playerDataBAL(143) <= 99 Then Return playerDataBAL(143)
            Return playerDataBAL(143) - 128
        End Get
        Set(ByVal value As Integer)
            ' Example: setting 52 on 138 stores 180.
            If playerDataBAL(143) <= 99 Then
                playerDataBAL(143) = CByte(value)
            Else : playerDataBAL(143) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 0-2 of byte 145, shown as 1 to 8. Bits 3-5 are WeakFootAcc2 and bits 6-7 FavouredSide2.
    ''' </summary>
    Property ConditionFitness2() As Integer
        Get
            ' Mod 0x40 drops FavouredSide2 in bits 6-7, and Mod 8 then keeps bits 0-2. Example:
            ' 0x9A gives 0x1A, then 2, and reads 3.
            Dim part1 As Integer = playerDataBAL(145) Mod &H40
            Dim part2 As Integer = part1 Mod 8
            Return part2 + 1
        End Get
        Set(ByVal value As Integer)
            Dim part1 As Integer = playerDataBAL(145) Mod &H40
            ' Example: setting 8 on 0x9A gives 154 - 2 + 7 = 159 (0x9F). WeakFootAcc2 in bits 3-5
            ' and FavouredSide2 in bits 6-7 keep their values.
            Dim part2 As Integer = part1 Mod 8
            ' Values outside 1 to 8 borrow from or carry into WeakFootAcc2, or throw at the ends
            ' of the byte.
            playerDataBAL(145) = CByte(playerDataBAL(145) - part2 * 1 + (value - 1) * 1)
        End Set
    End Property

    ''' <summary>
    ''' Bits 3-5 of byte 145, shown as 1 to 8. Example: 0x9A reads 4, and setting 6 gives 154 - 24 +
    ''' 40 = 170 (0xAA) with the other bits unchanged.
    ''' </summary>
    Property WeakFootAcc2() As Integer
        Get
            ' Mod 0x40 drops bits 6-7 before the division by 8, so FavouredSide2 never leaks into
            ' the result.
            Dim part1 As Integer = playerDataBAL(145) Mod &H40
            Dim part2 As Integer = part1 \ 8
            Return part2 + 1
        End Get
        Set(ByVal value As Integer)
            Dim part1 As Integer = playerDataBAL(145) Mod &H40
            ' Values outside 1 to 8 carry into or borrow from FavouredSide2 in bits 6-7. Example:
            ' 9 on 0x9A adds 8 * 8 - 24 = 40, giving 0xC2, which changes the favoured-side code
            ' from 2 to 3.
            Dim part2 As Integer = part1 \ 8
            playerDataBAL(145) = CByte(playerDataBAL(145) - part2 * 8 + (value - 1) * 8)
        End Set
    End Property

    ''' <summary>
    ''' Bits 3-5 of byte 144, shown as 1 to 8; 0x5D reads 4.
    ''' </summary>
    Property WeakFootFreq2() As Integer
        Get
            ' Same computation as WeakFootAcc2, but on byte 144, where bits 6-7 hold Injury2.
            Dim part1 As Integer = playerDataBAL(144) Mod &H40
            Dim part2 As Integer = part1 \ 8
            Return part2 + 1
        End Get
        Set(ByVal value As Integer)
            Dim part1 As Integer = playerDataBAL(144) Mod &H40
            Dim part2 As Integer = part1 \ 8
            ' Example: setting 1 on 0x5D gives 93 - 24 + 0 = 69 (0x45), so Injury2 still reads
            ' "B".
            playerDataBAL(144) = CByte(playerDataBAL(144) - part2 * 8 + (value - 1) * 8)
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 118, shared with Attack2. Testing &gt; 99 instead of &gt;= 128 relies on the
    ''' rating staying at or below 99.
    ''' </summary>
    Property GK2() As Boolean
        Get
            ' Byte 99 is the largest value read as off, and 100 the smallest read as on.
            If playerDataBAL(118) > 99 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Adds or removes 128 only when the state changes, so the rating stays intact. Attack
            ' 75 is 203 with the flag and 75 without.
            If value = True And playerDataBAL(118) <= 99 Then
                ' Adding 128 to a byte of at most 99 gives at most 227, so this add never
                ' overflows.
                playerDataBAL(118) += 128
            ElseIf value = False And playerDataBAL(118) > 99 Then
                ' This assumes bytes 100 to 127 never occur. For those bytes the subtraction
                ' leaves the Byte range and throws OverflowException.
                playerDataBAL(118) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 119, the flag half of Defence2. It uses the same over-99 test and the same
    ''' add-or-remove-128 rule as GK2.
    ''' </summary>
    Property CWP2() As Boolean
        Get
            If playerDataBAL(119) > 99 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Example: Defence 60 becomes 188 when CWP2 is turned on, and returns to 60 when it is
            ' turned off.
            If value = True And playerDataBAL(119) <= 99 Then
                playerDataBAL(119) += 128
            ElseIf value = False And playerDataBAL(119) > 99 Then
                playerDataBAL(119) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 120, paired with the rating in BodyBalance2.
    ''' </summary>
    Property CB2() As Boolean
        Get
            If playerDataBAL(120) > 99 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Example: rating 99 becomes 227, which still fits one byte.
            If value = True And playerDataBAL(120) <= 99 Then
                playerDataBAL(120) += 128
            ElseIf value = False And playerDataBAL(120) > 99 Then
                playerDataBAL(120) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 121, paired with the rating in Stamina2.
    ''' </summary>
    Property SB2() As Boolean
        Get
            If playerDataBAL(121) > 99 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Example: rating 0 becomes 128, which reads as flag on with rating 0.
            If value = True And playerDataBAL(121) <= 99 Then
                playerDataBAL(121) += 128
            ElseIf value = False And playerDataBAL(121) > 99 Then
                playerDataBAL(121) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 122, paired with the rating in TopSpeed2.
    ''' </summary>
    Property DMF2() As Boolean
        Get
            If playerDataBAL(122) > 99 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Example: rating 45 becomes 173 when DMF2 is turned on.
            If value = True And playerDataBAL(122) <= 99 Then
                playerDataBAL(122) += 128
            ElseIf value = False And playerDataBAL(122) > 99 Then
                playerDataBAL(122) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 123, paired with the rating in Acceleration2.
    ''' </summary>
    Property WB2() As Boolean
        Get
            If playerDataBAL(123) > 99 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Example: rating 88 becomes 216 when WB2 is turned on.
            If value = True And playerDataBAL(123) <= 99 Then
                playerDataBAL(123) += 128
            ElseIf value = False And playerDataBAL(123) > 99 Then
                playerDataBAL(123) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 124, paired with the rating in Response2.
    ''' </summary>
    Property CMF2() As Boolean
        Get
            If playerDataBAL(124) > 99 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Example: rating 12 becomes 140 when CMF2 is turned on.
            If value = True And playerDataBAL(124) <= 99 Then
                playerDataBAL(124) += 128
            ElseIf value = False And playerDataBAL(124) > 99 Then
                playerDataBAL(124) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 125, paired with the rating in Agility2.
    ''' </summary>
    Property SMF2() As Boolean
        Get
            If playerDataBAL(125) > 99 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Example: rating 50 becomes 178 when SMF2 is turned on.
            If value = True And playerDataBAL(125) <= 99 Then
                playerDataBAL(125) += 128
            ElseIf value = False And playerDataBAL(125) > 99 Then
                playerDataBAL(125) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 126, paired with the rating in DribbleAcc2.
    ''' </summary>
    Property AMF2() As Boolean
        Get
            If playerDataBAL(126) > 99 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Example: rating 77 becomes 205 when AMF2 is turned on.
            If value = True And playerDataBAL(126) <= 99 Then
                playerDataBAL(126) += 128
            ElseIf value = False And playerDataBAL(126) > 99 Then
                playerDataBAL(126) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 127, paired with the rating in DribbleSpeed2.
    ''' </summary>
    Property WF2() As Boolean
        Get
            If playerDataBAL(127) > 99 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Example: rating 66 becomes 194 when WF2 is turned on.
            If value = True And playerDataBAL(127) <= 99 Then
                playerDataBAL(127) += 128
            ElseIf value = False And playerDataBAL(127) > 99 Then
                playerDataBAL(127) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 128, paired with the rating in ShortPassAcc2.
    ''' </summary>
    Property SS2() As Boolean
        Get
            If playerDataBAL(128) > 99 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Example: rating 91 becomes 219 when SS2 is turned on.
            If value = True And playerDataBAL(128) <= 99 Then
                playerDataBAL(128) += 128
            ElseIf value = False And playerDataBAL(128) > 99 Then
                playerDataBAL(128) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 129, paired with the rating in ShortPassSpeed2.
    ''' </summary>
    Property CF2() As Boolean
        Get
            If playerDataBAL(129) > 99 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Example: rating 33 becomes 161 when CF2 is turned on.
            If value = True And playerDataBAL(129) <= 99 Then
                playerDataBAL(129) += 128
            ElseIf value = False And playerDataBAL(129) > 99 Then
                playerDataBAL(129) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 4-7 of byte 117. Bits 0-1 are DribblingStyle2 and bits 2-3 DropKickStyle2. Code 1 and
    ''' codes 13-15 have no name here and read as "GK".
    ''' </summary>
    Property Registered2() As String
        Get
            ' Division by 0x10 keeps the high nibble, a code from 0 to 15. The low nibble never
            ' affects the name.
            Dim part1 As Integer = playerDataBAL(117) \ &H10
            If part1 = 0 Then Return "GK"
            If part1 = 2 Then Return "SWP"
            If part1 = 3 Then Return "CB"
            If part1 = 4 Then Return "SB"
            If part1 = 5 Then Return "DMF"
            If part1 = 6 Then Return "WB"
            If part1 = 7 Then Return "CMF"
            If part1 = 8 Then Return "SMF"
            If part1 = 9 Then Return "AMF"
            If part1 = 10 Then Return "WF"
            If part1 = 11 Then Return "SS"
            If part1 = 12 Then Return "CF"
            Return "GK"
        End Get
        Set(ByVal value As String)
            ' Example: 0x36 reads "CB", and "AMF" gives 0x36 - 0x30 + 0x90 = 0x96, keeping the low
            ' nibble. Unknown text leaves the byte unchanged.
            Dim part1 As Integer = playerDataBAL(117) \ &H10
            ' No branch can overflow, because the cleared byte is at most 15 and the largest code
            ' added is 0xC0. Reading "GK" from code 1 or 13-15 leaves the byte as it is. Only
            ' setting "GK" rewrites it to code 0.
            If value = "GK" Then
                playerDataBAL(117) = CByte(playerDataBAL(117) - part1 * 16 + &H0)
            ElseIf value = "SWP" Then
                playerDataBAL(117) = CByte(playerDataBAL(117) - part1 * 16 + &H20)
            ElseIf value = "CB" Then
                playerDataBAL(117) = CByte(playerDataBAL(117) - part1 * 16 + &H30)
            ElseIf value = "SB" Then
                playerDataBAL(117) = CByte(playerDataBAL(117) - part1 * 16 + &H40)
            ElseIf value = "DMF" Then
                playerDataBAL(117) = CByte(playerDataBAL(117) - part1 * 16 + &H50)
            ElseIf value = "WB" Then
                playerDataBAL(117) = CByte(playerDataBAL(117) - part1 * 16 + &H60)
            ElseIf value = "CMF" Then
                playerDataBAL(117) = CByte(playerDataBAL(117) - part1 * 16 + &H70)
            ElseIf value = "SMF" Then
                playerDataBAL(117) = CByte(playerDataBAL(117) - part1 * 16 + &H80)
            ElseIf value = "AMF" Then
                playerDataBAL(117) = CByte(playerDataBAL(117) - part1 * 16 + &H90)
            ElseIf value = "WF" Then
                playerDataBAL(117) = CByte(playerDataBAL(117) - part1 * 16 + &HA0)
            ElseIf value = "SS" Then
                playerDataBAL(117) = CByte(playerDataBAL(117) - part1 * 16 + &HB0)
            ElseIf value = "CF" Then
                playerDataBAL(117) = CByte(playerDataBAL(117) - part1 * 16 + &HC0)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 6-7 of byte 145 are stored relative to the stronger foot in bit 0 of byte 116, not as a
    ''' fixed side. Flipping StrongerFoot2 therefore changes what this reads without touching byte
    ''' 145. Set StrongerFoot2 first.
    ''' </summary>
    Property FavouredSide2() As String
        Get
            Dim variable1, variable2 As String
            Dim value1, value2 As Integer
            Dim part1 As Integer = 0
            ' Mod 32 and then Mod 2 isolate bit 0 of byte 116 exactly as StrongerFoot2 does, so
            ' both properties agree on which foot is stronger.
            part1 = playerDataBAL(116) Mod 32
            Dim value5 As Integer = 0
            value5 = part1 Mod 2

            ' variable1 gets the name of the stronger side and variable2 the name of the other
            ' side. The codes below are then turned into one of these two names.
            If value5 > 0 Then
                variable1 = "Left"
                variable2 = "Right"
            Else
                variable1 = "Right"
                variable2 = "Left"
            End If

            ' Code 0 means the stronger side and 1 the other side. Code 2 is "Both" and 3 reads as
            ' "Nothing".
            value1 = playerDataBAL(145) \ &H40
            ' Example: right-footed (byte 116 = 0x44) with byte 145 = 0x5B gives code 1, which
            ' reads "Left".
            If value1 = 0 Then Return variable1
            If value1 = 1 Then Return variable2
            If value1 = 2 Then Return "Both"
            Return "Nothing"
        End Get
        Set(ByVal value As String)
            Dim value1 As Integer
            Dim part1 As Integer = 0
            part1 = playerDataBAL(116) Mod 32
            Dim value5 As Integer = 0
            value5 = part1 Mod 2
            Dim variable1 As String
            Dim variable2 As String
            If value5 > 0 Then
                variable1 = "Left"
                variable2 = "Right"
            Else
                variable1 = "Right"
                variable2 = "Left"
            End If

            ' value1 holds the old code, so each branch below can clear bits 6-7 by subtracting
            ' value1 * 64 before adding the new code. Bits 0-5 are left unchanged.
            value1 = playerDataBAL(145) \ &H40
            ' The setter turns the side back into the relative code: the stronger side writes 0
            ' and the other side writes 0x40 in bits 6-7. Example: left-footed with byte 145 =
            ' 0x1B, "Right" gives 0x1B + 0x40 = 0x5B.
            If value5 = 0 And value = "Right" Then
                ' Right-footed and "Right" is code 0. Example: 0xDB becomes 0x1B.
                playerDataBAL(145) = CByte(playerDataBAL(145) - value1 * 64 + &H0)
            ElseIf value5 = 1 And value = "Right" Then
                ' Left-footed and "Right" is the weaker side, code 1. The getter maps it back to
                ' "Right" through variable2.
                playerDataBAL(145) = CByte(playerDataBAL(145) - value1 * 64 + &H40)
            ElseIf value5 = 1 And value = "Left" Then
                ' Left-footed and "Left" is code 0.
                playerDataBAL(145) = CByte(playerDataBAL(145) - value1 * 64 + &H0)
            ElseIf value5 = 0 And value = "Left" Then
                ' Right-footed and "Left" is code 1. Example: 0x9A becomes 0x5A.
                playerDataBAL(145) = CByte(playerDataBAL(145) - value1 * 64 + &H40)
            ElseIf value = "Both" Then
                ' "Both" is code 2 whichever foot is stronger, and the sum is at most 63 + 128, so
                ' it fits a byte. Text other than "Right", "Left" or "Both" matches none of the
                ' earlier tests and changes nothing.
                playerDataBAL(145) = CByte(playerDataBAL(145) - value1 * 64 + &H80)
            ElseIf value5 > 1 And value = "Both" AndAlso variable1 = value Then
                If playerDataBAL(145) > 128 Then
                    playerDataBAL(145) = CByte(playerDataBAL(145) - &H80)
                ElseIf playerDataBAL(145) > 64 And playerDataBAL(145) < 128 Then
                    playerDataBAL(145) = CByte(playerDataBAL(145) - &H40)
                ElseIf playerDataBAL(145) >= 64 Then
                    If playerDataBAL(145) > 128 Then
                        playerDataBAL(145) = CByte(playerDataBAL(145) - &H40)
                    ElseIf playerDataBAL(145) > 64 And playerDataBAL(145) < 128 Then
                        'do nothing
                    ElseIf playerDataBAL(145) < 64 Then
                        playerDataBAL(145) = CByte(playerDataBAL(145) + &H40)
                    End If
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 130, the flag half of LongPassAcc2. Like GK2, it reads as on above 99 and
    ''' moves by 128 only when its state changes.
    ''' </summary>
    Property Penalties2() As Boolean
        Get
            If playerDataBAL(130) > 99 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Example: rating 72 becomes 200 when Penalties2 is turned on.
            If value = True And playerDataBAL(130) <= 99 Then
                playerDataBAL(130) += 128
            ElseIf value = False And playerDataBAL(130) > 99 Then
                playerDataBAL(130) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 131, paired with the rating in LongPassSpeed2.
    ''' </summary>
    Property Centre2() As Boolean
        Get
            If playerDataBAL(131) > 99 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Example: rating 58 becomes 186 when Centre2 is turned on.
            If value = True And playerDataBAL(131) <= 99 Then
                playerDataBAL(131) += 128
            ElseIf value = False And playerDataBAL(131) > 99 Then
                playerDataBAL(131) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 132, paired with the rating in ShootAcc2.
    ''' </summary>
    Property Dribbling2() As Boolean
        Get
            If playerDataBAL(132) > 99 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Example: rating 81 becomes 209 when Dribbling2 is turned on.
            If value = True And playerDataBAL(132) <= 99 Then
                playerDataBAL(132) += 128
            ElseIf value = False And playerDataBAL(132) > 99 Then
                playerDataBAL(132) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 133, paired with the rating in ShootPower2.
    ''' </summary>
    Property TacticalDribbling2() As Boolean
        Get
            If playerDataBAL(133) > 99 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Example: rating 90 becomes 218 when TacticalDribbling2 is turned on.
            If value = True And playerDataBAL(133) <= 99 Then
                playerDataBAL(133) += 128
            ElseIf value = False And playerDataBAL(133) > 99 Then
                playerDataBAL(133) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 134, paired with the rating in ShootTechnique2.
    ''' </summary>
    Property Positionning2() As Boolean
        Get
            If playerDataBAL(134) > 99 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Example: rating 64 becomes 192 when Positionning2 is turned on.
            If value = True And playerDataBAL(134) <= 99 Then
                playerDataBAL(134) += 128
            ElseIf value = False And playerDataBAL(134) > 99 Then
                playerDataBAL(134) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 135, paired with the rating in FKAcc2.
    ''' </summary>
    Property Reaction2() As Boolean
        Get
            If playerDataBAL(135) > 99 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Example: rating 25 becomes 153 when Reaction2 is turned on.
            If value = True And playerDataBAL(135) <= 99 Then
                playerDataBAL(135) += 128
            ElseIf value = False And playerDataBAL(135) > 99 Then
                playerDataBAL(135) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 136, paired with the rating in Swerve2.
    ''' </summary>
    Property Playmaking2() As Boolean
        Get
            If playerDataBAL(136) > 99 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Example: rating 70 becomes 198 when Playmaking2 is turned on.
            If value = True And playerDataBAL(136) <= 99 Then
                playerDataBAL(136) += 128
            ElseIf value = False And playerDataBAL(136) > 99 Then
                playerDataBAL(136) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 137, paired with the rating in Header2.
    ''' </summary>
    Property Passing2() As Boolean
        Get
            If playerDataBAL(137) > 99 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Example: rating 48 becomes 176 when Passing2 is turned on.
            If value = True And playerDataBAL(137) <= 99 Then
                playerDataBAL(137) += 128
            ElseIf value = False And playerDataBAL(137) > 99 Then
                playerDataBAL(137) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 138, paired with the rating in Jump2.
    ''' </summary>
    Property Scoring2() As Boolean
        Get
            If playerDataBAL(138) > 99 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Example: rating 93 becomes 221 when Scoring2 is turned on.
            If value = True And playerDataBAL(138) <= 99 Then
                playerDataBAL(138) += 128
            ElseIf value = False And playerDataBAL(138) > 99 Then
                playerDataBAL(138) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 139, paired with the rating in TeamWork2.
    ''' </summary>
    Property Shot1on12() As Boolean
        Get
            If playerDataBAL(139) > 99 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Example: rating 55 becomes 183 when Shot1on12 is turned on.
            If value = True And playerDataBAL(139) <= 99 Then
                playerDataBAL(139) += 128
            ElseIf value = False And playerDataBAL(139) > 99 Then
                playerDataBAL(139) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 140, paired with the rating in Technique2.
    ''' </summary>
    Property PostPlayer2() As Boolean
        Get
            If playerDataBAL(140) > 99 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Example: rating 86 becomes 214 when PostPlayer2 is turned on.
            If value = True And playerDataBAL(140) <= 99 Then
                playerDataBAL(140) += 128
            ElseIf value = False And playerDataBAL(140) > 99 Then
                playerDataBAL(140) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 141, paired with the rating in Aggression2.
    ''' </summary>
    Property DFPositionning2() As Boolean
        Get
            If playerDataBAL(141) > 99 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Example: rating 61 becomes 189 when DFPositionning2 is turned on.
            If value = True And playerDataBAL(141) <= 99 Then
                playerDataBAL(141) += 128
            ElseIf value = False And playerDataBAL(141) > 99 Then
                playerDataBAL(141) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 142, paired with the rating in Mentality2.
    ''' </summary>
    Property ShootFromDistance2() As Boolean
        Get
            If playerDataBAL(142) > 99 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Example: rating 79 becomes 207 when ShootFromDistance2 is turned on.
            If value = True And playerDataBAL(142) <= 99 Then
                playerDataBAL(142) += 128
            ElseIf value = False And playerDataBAL(142) > 99 Then
                playerDataBAL(142) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 143, paired with the rating in GKSkill2.
    ''' </summary>
    Property Side2() As Boolean
        Get
            If playerDataBAL(143) > 99 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Example: rating 3 becomes 131 when Side2 is turned on.
            If value = True And playerDataBAL(143) <= 99 Then
                playerDataBAL(143) += 128
            ElseIf value = False And playerDataBAL(143) > 99 Then
                playerDataBAL(143) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 146 holds eight flags: bit 0 OneTouchPass2 up to bit 7 Stopper1on12. The Mod chain
    ''' reduces to its last divisor. Example: 181 gives 53, 53, 21, 5, 5, 1, 1, so bit 0 is set.
    ''' </summary>
    Property OneTouchPass2() As Boolean
        Get
            Dim part1 As Integer = 0
            part1 = playerDataBAL(146) Mod 128
            Dim part2 As Integer = 0
            part2 = part1 Mod 64
            Dim part3 As Integer = 0
            part3 = part2 Mod 32
            Dim part4 As Integer = 0
            part4 = part3 Mod 16
            Dim part5 As Integer = 0
            part5 = part4 Mod 8
            Dim part6 As Integer = 0
            part6 = part5 Mod 4
            Dim value20 As Integer = 0
            value20 = part6 Mod 2

            ' Example: 0xFE ends with 0 and reads False, even though every other flag in the byte
            ' is on.
            If value20 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim part1 As Integer = 0
            part1 = playerDataBAL(146) Mod 128
            Dim part2 As Integer = 0
            part2 = part1 Mod 64
            Dim part3 As Integer = 0
            part3 = part2 Mod 32
            Dim part4 As Integer = 0
            part4 = part3 Mod 16
            Dim part5 As Integer = 0
            part5 = part4 Mod 8
            Dim part6 As Integer = 0
            part6 = part5 Mod 4
            Dim value20 As Integer = 0
            value20 = part6 Mod 2

            ' The state test before adding is needed. Adding 1 when bit 0 is already set carries
            ' into bit 1, turning this flag off and OutsideOfTheBoot2 on.
            If value = True And value20 < 1 Then
                ' This branch runs only with bit 0 clear, so the byte is even and at most 254, and
                ' the +1 cannot overflow.
                playerDataBAL(146) += 1
            ElseIf value = False And value20 > 0 Then
                ' This branch runs only with bit 0 set, so the byte is at least 1 and the result
                ' stays in range.
                playerDataBAL(146) -= 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 1 of byte 146, weight 2.
    ''' </summary>
    Property OutsideOfTheBoot2() As Boolean
        Get
            Dim value11, value12 As Integer
            Dim part2 As Integer = 0
            part2 = playerDataBAL(146) Mod 128
            Dim part3 As Integer = 0
            part3 = part2 Mod 64
            Dim part4 As Integer = 0
            part4 = part3 Mod 32
            Dim part5 As Integer = 0
            part5 = part4 Mod 16
            Dim part6 As Integer = 0
            part6 = part5 Mod 8
            Dim part7 As Integer = 0
            part7 = part6 Mod 4
            ' After Mod 4 only bits 0-1 remain, a value from 0 to 3, and division by 2 keeps bit
            ' 1. Example: 0x06 gives 2, then 1, and reads True.
            value11 = part7 \ 2

            If value11 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value11, value12 As Integer
            Dim part2 As Integer = 0
            part2 = playerDataBAL(146) Mod 128
            Dim part3 As Integer = 0
            part3 = part2 Mod 64
            Dim part4 As Integer = 0
            part4 = part3 Mod 32
            Dim part5 As Integer = 0
            part5 = part4 Mod 16
            Dim part6 As Integer = 0
            part6 = part5 Mod 8
            Dim part7 As Integer = 0
            part7 = part6 Mod 4
            value11 = part7 \ 2

            If value = True And value11 < 1 Then
                ' This runs only with bit 1 clear, so adding 2 sets that bit without a carry and
                ' bit 0 is untouched. Example: 0x05 becomes 0x07.
                playerDataBAL(146) += 2
            ElseIf value = False And value11 > 0 Then
                ' Example: 0x07 becomes 0x05, leaving OneTouchPass2 and Marking2 on.
                playerDataBAL(146) -= 2
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 2 of byte 146, weight 4.
    ''' </summary>
    Property Marking2() As Boolean
        Get
            Dim value10 As Integer
            Dim part2 As Integer = 0
            part2 = playerDataBAL(146) Mod 128
            Dim part3 As Integer = 0
            part3 = part2 Mod 64
            Dim part4 As Integer = 0
            part4 = part3 Mod 32
            Dim part5 As Integer = 0
            part5 = part4 Mod 16
            Dim part6 As Integer = 0
            part6 = part5 Mod 8
            ' part6 holds bits 0-2, and division by 4 keeps bit 2. Example: 0x0C gives 4, then 1,
            ' and reads True.
            value10 = part6 \ 4

            If value10 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value10 As Integer
            Dim part2 As Integer = 0
            part2 = playerDataBAL(146) Mod 128
            Dim part3 As Integer = 0
            part3 = part2 Mod 64
            Dim part4 As Integer = 0
            part4 = part3 Mod 32
            Dim part5 As Integer = 0
            part5 = part4 Mod 16
            Dim part6 As Integer = 0
            part6 = part5 Mod 8
            value10 = part6 \ 4

            If value = True And value10 < 1 Then
                ' Example: 0x03 becomes 0x07, setting bit 2 beside the two lower flags.
                playerDataBAL(146) += 4
            ElseIf value = False And value10 > 0 Then
                playerDataBAL(146) -= 4
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 3 of byte 146, weight 8.
    ''' </summary>
    Property SlidingTackle2() As Boolean
        Get
            Dim part1 As Integer = 0
            part1 = playerDataBAL(146) Mod 128
            Dim part2 As Integer = 0
            part2 = part1 Mod 64
            Dim part3 As Integer = 0
            part3 = part2 Mod 32
            Dim part4 As Integer = 0
            part4 = part3 Mod 16
            ' part4 holds bits 0-3, and division by 8 gives bit 3. Example: 0x1A gives 10, then 1,
            ' and reads True.
            Dim value9 As Integer = part4 \ 8

            If value9 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim part1 As Integer = 0
            part1 = playerDataBAL(146) Mod 128
            Dim part2 As Integer = 0
            part2 = part1 Mod 64
            Dim part3 As Integer = 0
            part3 = part2 Mod 32
            Dim part4 As Integer = 0
            part4 = part3 Mod 16
            Dim value9 As Integer = part4 \ 8

            If value = True And value9 < 1 Then
                ' Example: 0x80 becomes 0x88, leaving Stopper1on12 on.
                playerDataBAL(146) += 8
            ElseIf value = False And value9 > 0 Then
                playerDataBAL(146) -= 8
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 4 of byte 146, weight 0x10.
    ''' </summary>
    Property Covering2() As Boolean
        Get
            Dim part1 As Integer = 0
            part1 = playerDataBAL(146) Mod 128
            Dim part2 As Integer = 0
            part2 = part1 Mod 64
            Dim part3 As Integer = 0
            part3 = part2 Mod 32
            ' part3 holds bits 0-4, and division by 16 gives bit 4. Example: 0x35 gives 21, then
            ' 1.
            Dim value8 As Integer = part3 \ 16
            If value8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim part1 As Integer = 0
            part1 = playerDataBAL(146) Mod 128
            Dim part2 As Integer = 0
            part2 = part1 Mod 64
            Dim part3 As Integer = 0
            part3 = part2 Mod 32
            Dim value8 As Integer = part3 \ 16

            If value = True And value8 < 1 Then
                ' Example: 0x0F becomes 0x1F.
                playerDataBAL(146) += &H10
            ElseIf value = False And value8 > 0 Then
                playerDataBAL(146) -= &H10
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 5 of byte 146, weight 0x20.
    ''' </summary>
    Property DFControl2() As Boolean
        Get
            Dim value7 As Integer
            Dim part1 As Integer = 0
            part1 = playerDataBAL(146) Mod 128
            Dim part2 As Integer = 0
            part2 = part1 Mod 64
            ' part2 holds bits 0-5, and division by 0x20 gives bit 5. Example: 0x6A gives 0x2A,
            ' then 1.
            value7 = part2 \ &H20
            If value7 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value7 As Integer
            Dim part1 As Integer = 0
            part1 = playerDataBAL(146) Mod 128
            Dim part2 As Integer = 0
            part2 = part1 Mod 64
            value7 = part2 \ &H20

            If value = True And value7 < 1 Then
                ' Example: 0x40 becomes 0x60, keeping PenaltyStopper2 on.
                playerDataBAL(146) += &H20
            ElseIf value = False And value7 > 0 Then
                playerDataBAL(146) -= &H20
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 6 of byte 146, weight 0x40.
    ''' </summary>
    Property PenaltyStopper2() As Boolean
        Get
            Dim value6 As Integer
            Dim part1 As Integer = 0
            part1 = playerDataBAL(146) Mod 128
            ' part1 drops bit 7, and division by 0x40 gives bit 6. Example: 0xC1 gives 0x41, then
            ' 1.
            value6 = part1 \ &H40
            If value6 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value6 As Integer
            Dim part1 As Integer = 0
            part1 = playerDataBAL(146) Mod 128
            value6 = part1 \ &H40

            If value = True And value6 < 1 Then
                ' 0x40 is added only while bit 6 is clear, so the add never carries into
                ' Stopper1on12 in bit 7.
                playerDataBAL(146) += &H40
            ElseIf value = False And value6 > 0 Then
                playerDataBAL(146) -= &H40
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 146, weight 0x80.
    ''' </summary>
    Property Stopper1on12() As Boolean
        Get
            ' The byte is at most 255, so division by 0x80 gives exactly 0 or 1.
            Dim value5 As Integer = playerDataBAL(146) \ &H80
            If value5 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value5 As Integer = playerDataBAL(146) \ &H80
            If value = True And value5 < 1 Then
                ' Example: 0x7F becomes 0xFF, with all eight flags of byte 146 on.
                playerDataBAL(146) += &H80
            ElseIf value = False And value5 > 0 Then
                playerDataBAL(146) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 148, read as any byte above 71, so it depends on GoalCelebration22 staying at
    ''' or below 71.
    ''' </summary>
    Property LongThrow2() As Boolean
        Get
            ' Example: 0x85 (133) reads True, and 0x45 (69) reads False.
            If playerDataBAL(148) > 71 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerDataBAL(148) <= 71 Then
                ' Example: celebration 40 becomes 168. Because the byte is at most 71 here, the
                ' sum is at most 199.
                playerDataBAL(148) += 128
            ElseIf value = False And playerDataBAL(148) > 71 Then
                ' This assumes GoalCelebration22 keeps the byte at or below 71 when bit 7 is
                ' clear. For a byte from 72 to 127, the subtraction falls below 0 and throws
                ' OverflowException.
                playerDataBAL(148) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 147, next to GoalCelebration12.
    ''' </summary>
    Property S212() As Boolean
        Get
            ' Example: 0x95 reads True, and GoalCelebration12 reads the same byte as 21.
            Dim value1 As Integer = playerDataBAL(147) \ &H80
            If value1 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value1 As Integer = playerDataBAL(147) \ &H80
            If value = True And value1 < 1 Then
                ' Example: 0x15 becomes 0x95, keeping celebration 21.
                playerDataBAL(147) += &H80
            ElseIf value = False And value1 > 0 Then
                playerDataBAL(147) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 153, weight 0x80.
    ''' </summary>
    Property P032() As Boolean
        Get
            ' Byte 153 holds single-bit flags from this one at bit 7 down to B153_012 at bit 0.
            ' C01_Att2 reads the lowest three of them together.
            Dim value20 As Integer = playerDataBAL(153) \ &H80
            If value20 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value20 As Integer = playerDataBAL(153) \ &H80
            If value = True And value20 < 1 Then
                ' Example: 0x2C becomes 0xAC.
                playerDataBAL(153) += &H80
            ElseIf value = False And value20 > 0 Then
                playerDataBAL(153) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 6 of byte 153, weight 0x40.
    ''' </summary>
    Property P022() As Boolean
        Get
            Dim value20 As Integer
            Dim part1 As Integer = playerDataBAL(153) Mod 128
            ' part1 drops bit 7, and division by 0x40 gives bit 6. Example: 0xC0 gives 0x40, then
            ' 1.
            value20 = part1 \ &H40

            If value20 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value20 As Integer
            Dim part1 As Integer = playerDataBAL(153) Mod 128
            value20 = part1 \ &H40

            If value = True And value20 < 1 Then
                ' Example: 0x80 becomes 0xC0, keeping P032 on.
                playerDataBAL(153) += &H40
            ElseIf value = False And value20 > 0 Then
                playerDataBAL(153) -= &H40
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 5 of byte 153, weight 0x20.
    ''' </summary>
    Property P012() As Boolean
        Get
            Dim value20 As Integer
            Dim part1 As Integer = playerDataBAL(153) Mod 128
            Dim part2 As Integer = part1 Mod 64
            ' part2 holds bits 0-5, and division by 0x20 gives bit 5. Example: 0x25 stays 0x25
            ' through both Mods, then gives 1.
            value20 = part2 \ &H20

            If value20 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value20 As Integer
            Dim part1 As Integer = playerDataBAL(153) Mod 128
            Dim part2 As Integer = part1 Mod 64
            value20 = part2 \ &H20

            If value = True And value20 < 1 Then
                ' Example: 0x01 becomes 0x21.
                playerDataBAL(153) += &H20
            ElseIf value = False And value20 > 0 Then
                playerDataBAL(153) -= &H20
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 4 of byte 153, weight 0x10.
    ''' </summary>
    Property C01_Def2() As Boolean
        Get
            Dim value20 As Integer
            Dim part1 As Integer = playerDataBAL(153) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            ' part13 holds bits 0-4, and division by 0x10 gives bit 4. Example: 0x1F gives 1.
            value20 = part13 \ &H10

            If value20 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value20 As Integer
            Dim part11 As Integer = playerDataBAL(153) Mod 128
            Dim part12 As Integer = part11 Mod 64
            Dim part13 As Integer = part12 Mod 32
            value20 = part13 \ &H10

            If value = True And value20 < 1 Then
                ' Example: 0x08 becomes 0x18.
                playerDataBAL(153) += &H10
            ElseIf value = False And value20 > 0 Then
                playerDataBAL(153) -= &H10
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 3 of byte 153, weight 8.
    ''' </summary>
    Property C01_Bal2() As Boolean
        Get
            Dim value20 As Integer
            Dim part1 As Integer = playerDataBAL(153) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            ' part14 holds bits 0-3, and division by 8 gives bit 3. Example: 0x0E gives 14, then
            ' 1.
            value20 = part14 \ 8

            If value20 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value20 As Integer
            Dim part1 As Integer = playerDataBAL(153) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            value20 = part14 \ 8

            If value = True And value20 < 1 Then
                ' Example: 0x07 becomes 0x0F, leaving bits 0-2 and so C01_Att2 unchanged.
                playerDataBAL(153) += 8
            ElseIf value = False And value20 > 0 Then
                playerDataBAL(153) -= 8
            End If
        End Set
    End Property

    ''' <summary>
    ''' A flag read across the low three bits of byte 153, overlapping B153_022 at bit 1 and
    ''' B153_012 at bit 0. value21, value25 and value26 are bits 2, 1 and 0.
    ''' </summary>
    Property C01_Att2() As Boolean
        Get
            Dim value21, value25, value26 As Integer

            Dim part1 As Integer = playerDataBAL(153) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            Dim part21 As Integer = part14 Mod 8
            Dim part22 As Integer = part21 Mod 4
            Dim part23 As Integer = part22 Mod 2

            ' part21 holds bits 0-2, so division by 4 gives bit 2. part22 holds bits 0-1, so
            ' division by 2 gives bit 1. part23 is bit 0. Example: 0x0B gives 3, 3 and 1, so bit 2
            ' is 0 and bits 1 and 0 are 1.
            value21 = part21 \ 4
            value25 = part22 \ 2
            value26 = part23

            ' Reads true when any of bits 0-2 of byte 153 is set. After the setter clears bit 2 it
            ' still reads true while B153_022 (bit 1) or B153_012 (bit 0) is on.
            If value21 > 0 Then Return True
            If value25 > 0 Then Return True
            If value26 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value21 As Integer

            Dim part1 As Integer = playerDataBAL(153) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            Dim part21 As Integer = part14 Mod 8

            value21 = part21 \ 4
            ' The setter only moves bit 2 (weight 4).
            If value = True And value21 < 1 Then
                ' Example: 0x08 becomes 0x0C.
                playerDataBAL(153) += 4
            ElseIf value = False And value21 > 0 Then
                ' Example: 0x06 becomes 0x02.
                playerDataBAL(153) -= 4
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 1 of byte 153, weight 2.
    ''' </summary>
    Property B153_022() As Boolean
        Get
            Dim value25 As Integer
            Dim part1 As Integer = playerDataBAL(153) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            Dim part21 As Integer = part14 Mod 8
            Dim part22 As Integer = part21 Mod 4
            ' Example: 0xFA gives 0x7A, 0x3A, 0x1A, 0x0A, 2 and 2, and division by 2 then gives 1.
            value25 = part22 \ 2

            If value25 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value25 As Integer
            Dim part1 As Integer = playerDataBAL(153) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            Dim part21 As Integer = part14 Mod 8
            Dim part22 As Integer = part21 Mod 4
            value25 = part22 \ 2

            If value = True And value25 < 1 Then
                ' Example: 0x04 becomes 0x06, and C01_Att2 keeps reading True.
                playerDataBAL(153) += 2
            ElseIf value = False And value25 > 0 Then
                playerDataBAL(153) -= 2
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 0 of byte 153.
    ''' </summary>
    Property B153_012() As Boolean
        Get
            Dim value26 As Integer
            Dim part1 As Integer = playerDataBAL(153) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            Dim part21 As Integer = part14 Mod 8
            Dim part22 As Integer = part21 Mod 4
            Dim part23 As Integer = part22 Mod 2
            ' part23 is bit 0 itself. Example: 0xFF ends with 1.
            value26 = part23

            If value26 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value26 As Integer
            Dim part1 As Integer = playerDataBAL(153) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            Dim part21 As Integer = part14 Mod 8
            Dim part22 As Integer = part21 Mod 4
            Dim part23 As Integer = part22 Mod 2
            value26 = part23

            If value = True And value26 < 1 Then
                ' Example: 0xFE becomes 0xFF.
                playerDataBAL(153) += 1
            ElseIf value = False And value26 > 0 Then
                playerDataBAL(153) -= 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 0 of byte 154.
    ''' </summary>
    Property P042() As Boolean
        Get
            Dim value40 As Integer
            Dim part1 As Integer = playerDataBAL(154) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            Dim part21 As Integer = part14 Mod 8
            Dim part22 As Integer = part21 Mod 4
            Dim part23 As Integer = part22 Mod 2
            ' Byte 154 holds single-bit flags from P042 at bit 0 up to P112 at bit 7. Example:
            ' 0x81 ends with part23 = 1.
            value40 = part23

            If value40 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim part1 As Integer = playerDataBAL(154) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            Dim part21 As Integer = part14 Mod 8
            Dim part22 As Integer = part21 Mod 4
            Dim part23 As Integer = part22 Mod 2

            Dim value40 As Integer

            value40 = part23
            If value = True And value40 < 1 Then
                ' Example: 0x80 becomes 0x81.
                playerDataBAL(154) += 1
            ElseIf value = False And value40 > 0 Then
                playerDataBAL(154) -= 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 1 of byte 154.
    ''' </summary>
    Property P052() As Boolean
        Get
            Dim value25 As Integer
            Dim part1 As Integer = playerDataBAL(154) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            Dim part21 As Integer = part14 Mod 8
            Dim part22 As Integer = part21 Mod 4
            ' part22 holds bits 0-1, and division by 2 gives bit 1. Example: 0x03 gives 3, then 1.
            value25 = part22 \ &H2

            If value25 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value25 As Integer
            Dim part1 As Integer = playerDataBAL(154) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            Dim part21 As Integer = part14 Mod 8
            Dim part22 As Integer = part21 Mod 4
            value25 = part22 \ &H2

            If value = True And value25 < 1 Then
                ' Example: 0x01 becomes 0x03.
                playerDataBAL(154) += &H2
            ElseIf value = False And value25 > 0 Then
                playerDataBAL(154) -= &H2
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 2 of byte 154.
    ''' </summary>
    Property P062() As Boolean
        Get
            Dim value21 As Integer
            Dim part1 As Integer = playerDataBAL(154) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            Dim part21 As Integer = part14 Mod 8
            ' part21 holds bits 0-2, and division by 4 gives bit 2. Example: 0x0C gives 4, then 1.
            value21 = part21 \ &H4

            If value21 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value21 As Integer
            Dim part1 As Integer = playerDataBAL(154) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            Dim part21 As Integer = part14 Mod 8
            value21 = part21 \ &H4

            If value = True And value21 < 1 Then
                ' Example: 0x08 becomes 0x0C.
                playerDataBAL(154) += &H4
            ElseIf value = False And value21 > 0 Then
                playerDataBAL(154) -= &H4
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 3 of byte 154.
    ''' </summary>
    Property P072() As Boolean
        Get
            Dim value20 As Integer
            Dim part1 As Integer = playerDataBAL(154) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            ' part14 holds bits 0-3, and division by 8 gives bit 3. Example: 0x18 gives 8, then 1.
            value20 = part14 \ 8

            If value20 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value20 As Integer
            Dim part1 As Integer = playerDataBAL(154) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            value20 = part14 \ 8

            If value = True And value20 < 1 Then
                ' Example: 0x10 becomes 0x18.
                playerDataBAL(154) += 8
            ElseIf value = False And value20 > 0 Then
                playerDataBAL(154) -= 8
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 4 of byte 154.
    ''' </summary>
    Property P082() As Boolean
        Get
            Dim value20 As Integer
            Dim part1 As Integer = playerDataBAL(154) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            ' part13 holds bits 0-4, and division by 16 gives bit 4. Example: 0x30 gives 16, then
            ' 1.
            value20 = part13 \ 16

            If value20 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value20 As Integer
            Dim part1 As Integer = playerDataBAL(154) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            value20 = part13 \ 16

            If value = True And value20 < 1 Then
                ' Example: 0x20 becomes 0x30.
                playerDataBAL(154) += 16
            ElseIf value = False And value20 > 0 Then
                playerDataBAL(154) -= 16
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 5 of byte 154.
    ''' </summary>
    Property P092() As Boolean
        Get
            Dim value20 As Integer
            Dim part1 As Integer = playerDataBAL(154) Mod 128
            Dim part2 As Integer = part1 Mod 64
            ' part2 holds bits 0-5, and division by 0x20 gives bit 5. Example: 0xE0 gives 0x20,
            ' then 1.
            value20 = part2 \ &H20

            If value20 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value20 As Integer
            Dim part1 As Integer = playerDataBAL(154) Mod 128
            Dim part2 As Integer = part1 Mod 64
            value20 = part2 \ &H20

            If value = True And value20 < 1 Then
                ' Example: 0xC0 becomes 0xE0.
                playerDataBAL(154) += &H20
            ElseIf value = False And value20 > 0 Then
                playerDataBAL(154) -= &H20
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 6 of byte 154.
    ''' </summary>
    Property P102() As Boolean
        Get
            Dim value20 As Integer
            Dim part1 As Integer = playerDataBAL(154) Mod 128
            ' part1 drops bit 7, and division by 0x40 gives bit 6. Example: 0x7F gives 1.
            value20 = part1 \ &H40

            If value20 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value20 As Integer
            Dim part1 As Integer = playerDataBAL(154) Mod 128
            value20 = part1 \ &H40

            If value = True And value20 < 1 Then
                ' Example: 0x3F becomes 0x7F.
                playerDataBAL(154) += &H40
            ElseIf value = False And value20 > 0 Then
                playerDataBAL(154) -= &H40
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 154.
    ''' </summary>
    Property P112() As Boolean
        Get
            ' Example: 0x80 reads True even with every lower flag off.
            Dim value20 As Integer = playerDataBAL(154) \ &H80

            If value20 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value20 As Integer = playerDataBAL(154) \ &H80

            If value = True And value20 < 1 Then
                ' Example: 0x7F becomes 0xFF.
                playerDataBAL(154) += &H80
            ElseIf value = False And value20 > 0 Then
                playerDataBAL(154) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 0 of byte 155.
    ''' </summary>
    Property P122() As Boolean
        Get
            Dim value40 As Integer
            Dim part1 As Integer = playerDataBAL(155) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            Dim part21 As Integer = part14 Mod 8
            Dim part22 As Integer = part21 Mod 4
            Dim part23 As Integer = part22 Mod 2
            ' Byte 155 repeats the layout of byte 154, with P122 at bit 0 up to P192 at bit 7.
            ' Example: 0x55 ends with 1.
            value40 = part23

            If value40 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim part1 As Integer = playerDataBAL(155) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            Dim part21 As Integer = part14 Mod 8
            Dim part22 As Integer = part21 Mod 4
            Dim part23 As Integer = part22 Mod 2

            Dim value40 As Integer

            value40 = part23
            If value = True And value40 < 1 Then
                ' Example: 0x54 becomes 0x55.
                playerDataBAL(155) += 1
            ElseIf value = False And value40 > 0 Then
                playerDataBAL(155) -= 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 1 of byte 155.
    ''' </summary>
    Property P132() As Boolean
        Get
            Dim value25 As Integer
            Dim part1 As Integer = playerDataBAL(155) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            Dim part21 As Integer = part14 Mod 8
            Dim part22 As Integer = part21 Mod 4
            ' Example: 0x56 gives part22 = 2, then 1.
            value25 = part22 \ &H2

            If value25 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value25 As Integer
            Dim part1 As Integer = playerDataBAL(155) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            Dim part21 As Integer = part14 Mod 8
            Dim part22 As Integer = part21 Mod 4
            value25 = part22 \ &H2

            If value = True And value25 < 1 Then
                ' Example: 0x54 becomes 0x56.
                playerDataBAL(155) += &H2
            ElseIf value = False And value25 > 0 Then
                playerDataBAL(155) -= &H2
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 2 of byte 155.
    ''' </summary>
    Property P142() As Boolean
        Get
            Dim value21 As Integer
            Dim part1 As Integer = playerDataBAL(155) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            Dim part21 As Integer = part14 Mod 8
            ' Example: 0x2C gives part21 = 4, then 1.
            value21 = part21 \ &H4

            If value21 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value21 As Integer
            Dim part1 As Integer = playerDataBAL(155) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            Dim part21 As Integer = part14 Mod 8
            value21 = part21 \ &H4

            If value = True And value21 < 1 Then
                ' Example: 0x28 becomes 0x2C.
                playerDataBAL(155) += &H4
            ElseIf value = False And value21 > 0 Then
                playerDataBAL(155) -= &H4
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 3 of byte 155.
    ''' </summary>
    Property P152() As Boolean
        Get
            Dim value20 As Integer
            Dim part1 As Integer = playerDataBAL(155) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            ' Example: 0x49 gives part14 = 9, then 1.
            value20 = part14 \ &H8

            If value20 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value20 As Integer
            Dim part1 As Integer = playerDataBAL(155) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            value20 = part14 \ &H8

            If value = True And value20 < 1 Then
                ' Example: 0x41 becomes 0x49.
                playerDataBAL(155) += &H8
            ElseIf value = False And value20 > 0 Then
                playerDataBAL(155) -= &H8
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 4 of byte 155.
    ''' </summary>
    Property P162() As Boolean
        Get
            Dim value20 As Integer
            Dim part1 As Integer = playerDataBAL(155) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            ' Example: 0x9F gives part13 = 0x1F, then 1.
            value20 = part13 \ &H10

            If value20 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value20 As Integer
            Dim part1 As Integer = playerDataBAL(155) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            value20 = part13 \ &H10

            If value = True And value20 < 1 Then
                ' Example: 0x8F becomes 0x9F.
                playerDataBAL(155) += &H10
            ElseIf value = False And value20 > 0 Then
                playerDataBAL(155) -= &H10
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 5 of byte 155.
    ''' </summary>
    Property P172() As Boolean
        Get
            Dim value20 As Integer
            Dim part1 As Integer = playerDataBAL(155) Mod 128
            Dim part2 As Integer = part1 Mod 64
            ' Example: 0x21 gives part2 = 0x21, then 1.
            value20 = part2 \ &H20

            If value20 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value20 As Integer
            Dim part1 As Integer = playerDataBAL(155) Mod 128
            Dim part2 As Integer = part1 Mod 64
            value20 = part2 \ &H20

            If value = True And value20 < 1 Then
                ' Example: 0x01 becomes 0x21.
                playerDataBAL(155) += &H20
            ElseIf value = False And value20 > 0 Then
                playerDataBAL(155) -= &H20
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 6 of byte 155.
    ''' </summary>
    Property P182() As Boolean
        Get
            Dim value20 As Integer
            Dim part1 As Integer = playerDataBAL(155) Mod 128
            ' Example: 0xC3 gives part1 = 0x43, then 1.
            value20 = part1 \ &H40

            If value20 > 0 Then Return True
            Return False
        End Get

        Set(ByVal value As Boolean)
            Dim value20 As Integer
            Dim part1 As Integer = playerDataBAL(155) Mod 128
            value20 = part1 \ &H40

            If value = True And value20 < 1 Then
                ' Example: 0x83 becomes 0xC3.
                playerDataBAL(155) += &H40
            ElseIf value = False And value20 > 0 Then
                playerDataBAL(155) -= &H40
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 155.
    ''' </summary>
    Property P192() As Boolean
        Get
            ' Example: 0xAA reads True.
            Dim value20 As Integer = playerDataBAL(155) \ &H80

            If value20 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value20 As Integer = playerDataBAL(155) \ &H80

            If value = True And value20 < 1 Then
                ' Example: 0x2A becomes 0xAA.
                playerDataBAL(155) += &H80
            ElseIf value = False And value20 > 0 Then
                playerDataBAL(155) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 0 of byte 157.
    ''' </summary>
    Property P202() As Boolean
        Get
            Dim value40 As Integer
            Dim part1 As Integer = playerDataBAL(157) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            Dim part21 As Integer = part14 Mod 8
            Dim part22 As Integer = part21 Mod 4
            Dim part23 As Integer = part22 Mod 2
            ' Only bits 0 and 1 of byte 157 are read or written by this class. Example: 0x11 ends
            ' with 1.
            value40 = part23

            If value40 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim part1 As Integer = playerDataBAL(157) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            Dim part21 As Integer = part14 Mod 8
            Dim part22 As Integer = part21 Mod 4
            Dim part23 As Integer = part22 Mod 2

            Dim value40 As Integer

            value40 = part23
            If value = True And value40 < 1 Then
                ' Example: 0x10 becomes 0x11.
                playerDataBAL(157) += 1
            ElseIf value = False And value40 > 0 Then
                playerDataBAL(157) -= 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 1 of byte 157.
    ''' </summary>
    Property P212() As Boolean
        Get
            Dim value25 As Integer
            Dim part1 As Integer = playerDataBAL(157) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            Dim part21 As Integer = part14 Mod 8
            Dim part22 As Integer = part21 Mod 4
            ' Example: 0x02 gives part22 = 2, then 1.
            value25 = part22 \ &H2

            If value25 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value25 As Integer
            Dim part1 As Integer = playerDataBAL(157) Mod 128
            Dim part2 As Integer = part1 Mod 64
            Dim part13 As Integer = part2 Mod 32
            Dim part14 As Integer = part13 Mod 16
            Dim part21 As Integer = part14 Mod 8
            Dim part22 As Integer = part21 Mod 4
            value25 = part22 \ &H2

            If value = True And value25 < 1 Then
                ' Example: 0x11 becomes 0x13, leaving P202 on.
                playerDataBAL(157) += &H2
            ElseIf value = False And value25 > 0 Then
                playerDataBAL(157) -= &H2
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 0-1 of byte 117, shown as 1 to 4; 0x36 reads 3. A value of 5 carries into
    ''' DropKickStyle2.
    ''' </summary>
    Property DribblingStyle2() As Integer
        Get
            Dim part1 As Integer = 0
            part1 = playerDataBAL(117) Mod 16
            Dim value1 As Integer = 0
            ' Mod 16 and then Mod 4 keep bits 0-1, a value from 0 to 3, which is shown with +1.
            ' Example: 0x9D gives 13, then 1, and reads 2.
            value1 = part1 Mod 4
            Return value1 + 1
        End Get
        Set(ByVal value As Integer)
            Dim part1 As Integer = 0
            part1 = playerDataBAL(117) Mod 16
            Dim value1 As Integer = 0
            value1 = part1 Mod 4
            ' Example: setting 1 on 0x36 gives 0x36 - 2 + 0 = 0x34, keeping DropKickStyle2 and the
            ' position code. Values below 1 borrow from bit 2, and throw OverflowException only
            ' when the whole byte would go below 0.
            playerDataBAL(117) = CByte(playerDataBAL(117) - value1 * 1 + (value - 1) * 1)
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 116, shown as 1 to 8. Example: 0x45 reads 3, and setting 5 gives 0x45 -
    ''' 0x40 + 0x80 = 0x85. Values outside 1 to 8 push the sum out of the byte and throw
    ''' OverflowException.
    ''' </summary>
    Property PenaltyKickStyle2() As Integer
        Get
            ' Division by 0x20 keeps bits 5-7. Example: 0xE6 gives 7 and reads 8.
            Dim part1 As Integer = playerDataBAL(116) \ &H20
            Return part1 + 1
        End Get
        Set(ByVal value As Integer)
            Dim part1 As Integer = playerDataBAL(116) \ &H20
            ' Example: setting 1 on 0xE6 gives 0xE6 - 0xE0 + 0 = 0x06. The foot bit and
            ' FreeKickStyle2 in bits 0-4 pass through.
            playerDataBAL(116) = CByte(playerDataBAL(116) - part1 * &H20 + (value - 1) * &H20)
        End Set
    End Property

    ''' <summary>
    ''' Bits 2-3 of byte 117, shown as 1 to 4; 0x36 reads 2. The property is typed String, so under
    ''' Option Strict Off the number goes out as text and the setter converts the text back.
    ''' Non-numeric text throws InvalidCastException.
    ''' </summary>
    Property DropKickStyle2() As String
        Get
            Dim value8 As Integer
            Dim part1 As Integer = 0
            part1 = playerDataBAL(117) Mod 16
            ' Mod 16 keeps the low nibble, and division by 4 keeps bits 2-3. Example: 0x9D gives
            ' 13, then 3, and reads 4.
            value8 = part1 \ 4
            ' The Integer sum becomes decimal text when returned, so 0x9D reads "4".
            Return value8 + 1
        End Get
        Set(ByVal value As String)
            Dim value8 As Integer

            Dim part1 As Integer = 0
            part1 = playerDataBAL(117) Mod 16
            value8 = part1 \ 4
            ' value - 1 turns the text into a number before the multiply. Example: "1" on 0x9D
            ' gives 0x9D - 12 + 0 = 0x91, keeping DribblingStyle2 and the position code.
            playerDataBAL(117) = CByte(playerDataBAL(117) - value8 * 4 + (value - 1) * 4)
        End Set
    End Property

    ''' <summary>
    ''' Bits 1-4 of byte 116, shown as 1 to 16; 0x45 reads 3. A value of 17 carries into the penalty
    ''' style bits.
    ''' </summary>
    Property FreeKickStyle2() As Integer
        Get
            Dim value9 As Integer
            Dim part1 As Integer = playerDataBAL(116) Mod 32
            ' Mod 32 keeps bits 0-4, and division by 2 drops bit 0, leaving bits 1-4. Example:
            ' 0xE6 gives 6, then 3, and reads 4.
            value9 = part1 \ 2
            Return value9 + 1
        End Get
        Set(ByVal value As Integer)
            Dim value9 As Integer
            Dim part1 As Integer = playerDataBAL(116) Mod 32
            value9 = part1 \ 2
            ' Example: setting 16 on 0x45 gives 69 - 4 + 30 = 95 (0x5F). The foot bit and the
            ' penalty bits keep their values.
            playerDataBAL(116) = CByte(playerDataBAL(116) - value9 * 2 + (value - 1) * 2)
        End Set
    End Property

    ''' <summary>
    ''' Byte 147 holds the celebration in its low seven bits and S212 in bit 7. Because the getter
    ''' splits at 71, the celebration must stay 0 to 71; 80 would read as -48.
    ''' </summary>
    Property GoalCelebration12() As Integer
        Get
            ' Example: 0x95 reads 21 with S212 on.
            If playerDataBAL(147) <= 71 Then Return playerDataBAL(147)
            Return playerDataBAL(147) - 128
        End Get
        Set(ByVal value As Integer)
            ' Keeps bit 7 as found, so 10 is stored as 138 when S212 is on.
            If playerDataBAL(147) <= 71 Then
                ' The branch is chosen from the old byte, so this store never turns S212 on or
                ' off.
                playerDataBAL(147) = CByte(value)
            Else : playerDataBAL(147) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same split on byte 148, whose bit 7 is LongThrow2.
    ''' </summary>
    Property GoalCelebration22() As Integer
        Get
            ' Example: 0x90 (144) reads 16 with LongThrow2 on.
            If playerDataBAL(148) <= 71 Then Return playerDataBAL(148)
            Return playerDataBAL(148) - 128
        End Get
        Set(ByVal value As Integer)
            ' Example: setting 30 stores 158 with LongThrow2 on and 30 with it off.
            If playerDataBAL(148) <= 71 Then
                playerDataBAL(148) = CByte(value)
            Else : playerDataBAL(148) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 6 of byte 149, which also holds Reputation2 in bits 0-2 and Cruyff_Turn2 in bit 5. The
    ''' setter adds or removes 0x40 only when the getter's reading changes.
    ''' </summary>
    Property FlipFlap2() As Boolean
        Get
            Dim value20 As Integer
            ' Any byte from 0x40 up reads true, so bit 7 counts as well as bit 6. The setter adds
            ' 0x40 only while the byte is below 0x40.
            value20 = playerDataBAL(149) \ &H40
            If value20 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value20 As Integer
            value20 = playerDataBAL(149) \ &H40

            If value = True And value20 < 1 Then
                ' Example: 0x23 becomes 0x63, keeping reputation 3 and Cruyff_Turn2.
                playerDataBAL(149) += &H40
            ElseIf value = False And value20 > 0 Then
                ' Example: 0x63 becomes 0x23.
                playerDataBAL(149) -= &H40
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 6 of byte 151. Bits 1-3 of the same byte hold Special_Curling_Shot2, Classical_Roulette2
    ''' and One_Footed_Roulette2.
    ''' </summary>
    Property CR72() As Boolean
        Get
            Dim value20 As Integer
            ' Byte 151 from 0x40 up reads true, covering bits 6 and 7. The setter adds 0x40 only
            ' below that.
            value20 = playerDataBAL(151) \ &H40
            If value20 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value20 As Integer
            value20 = playerDataBAL(151) \ &H40

            If value = True And value20 < 1 Then
                ' Example: 0x0E becomes 0x4E, keeping the three move flags.
                playerDataBAL(151) += &H40
            ElseIf value = False And value20 > 0 Then
                ' Example: 0x4E becomes 0x0E.
                playerDataBAL(151) -= &H40
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 5 of byte 149.
    ''' </summary>
    Property Cruyff_Turn2() As Boolean
        Get
            Dim value21 As Integer
            Dim part1 As Integer = playerDataBAL(149) Mod 128
            Dim part2 As Integer = part1 Mod 64
            ' Mod 128 and Mod 64 drop bits 7 and 6, so FlipFlap2 does not affect this, and
            ' division by 0x20 gives bit 5. Example: 0x63 gives 0x23, then 1.
            value21 = part2 \ &H20

            If value21 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value21 As Integer
            Dim part1 As Integer = playerDataBAL(149) Mod 128
            Dim part2 As Integer = part1 Mod 64
            value21 = part2 \ &H20

            If value = True And value21 < 1 Then
                ' Example: 0x43 becomes 0x63.
                playerDataBAL(149) += &H20
            ElseIf value = False And value21 > 0 Then
                playerDataBAL(149) -= &H20
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 1 of byte 152, weight 2.
    ''' </summary>
    Property Chip_Ball2() As Boolean
        Get
            Dim part1 As Integer = playerDataBAL(152) Mod &H8
            Dim part2 As Integer = part1 Mod &H4
            ' Mod 8 and then Mod 4 leave bits 0-1, and division by 2 gives bit 1. Example: 0xFB
            ' gives 3, 3 and then 1.
            Dim value25 As Integer = part2 \ 2

            If value25 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim part1 As Integer = playerDataBAL(152) Mod &H8
            Dim part2 As Integer = part1 Mod &H4
            Dim value25 As Integer = part2 \ 2

            If value = True And value25 < 1 Then
                ' Example: 0x01 becomes 0x03, keeping Special_Step_Over2 on.
                playerDataBAL(152) += 2
            ElseIf value = False And value25 > 0 Then
                playerDataBAL(152) -= 2
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 0 of byte 152.
    ''' </summary>
    Property Special_Step_Over2() As Boolean
        Get
            Dim part1 As Integer = playerDataBAL(152) Mod &H8
            Dim part2 As Integer = part1 Mod &H4
            ' The same chain ends with Mod 2, which is bit 0. Example: 0x06 ends with 0 and reads
            ' False.
            Dim value26 As Integer = part2 Mod 2

            If value26 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim part1 As Integer = playerDataBAL(152) Mod &H8
            Dim part2 As Integer = part1 Mod &H4
            Dim value26 As Integer = part2 Mod 2

            If value = True And value26 < 1 Then
                ' Example: 0x02 becomes 0x03.
                playerDataBAL(152) += 1
            ElseIf value = False And value26 > 0 Then
                playerDataBAL(152) -= 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 3 of byte 151, weight 8.
    ''' </summary>
    Property One_Footed_Roulette2() As Boolean
        Get
            Dim part1 As Integer = playerDataBAL(151) Mod &H40
            Dim part2 As Integer = part1 Mod &H20
            Dim part3 As Integer = part2 Mod &H10
            ' Mod 0x40, Mod 0x20 and Mod 0x10 leave bits 0-3, and division by 8 gives bit 3.
            ' Example: 0x4E gives 0x0E, then 1.
            Dim value21 As Integer = part3 \ &H8

            If value21 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim part1 As Integer = playerDataBAL(151) Mod &H40
            Dim part2 As Integer = part1 Mod &H20
            Dim part3 As Integer = part2 Mod &H10
            Dim value21 As Integer = part3 \ &H8

            If value = True And value21 < 1 Then
                ' Example: 0x46 becomes 0x4E, keeping CR72 on.
                playerDataBAL(151) += &H8
            ElseIf value = False And value21 > 0 Then
                playerDataBAL(151) -= &H8
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 2 of byte 151, weight 4.
    ''' </summary>
    Property Classical_Roulette2() As Boolean
        Get
            Dim part1 As Integer = playerDataBAL(151) Mod &H40
            Dim part2 As Integer = part1 Mod &H20
            Dim part3 As Integer = part2 Mod &H10
            Dim part4 As Integer = part3 Mod 8
            ' part4 holds bits 0-2, and division by 4 gives bit 2. Example: 0x4E gives part4 = 6,
            ' then 1.
            Dim value22 As Integer = part4 \ 4

            If value22 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim part1 As Integer = playerDataBAL(151) Mod &H40
            Dim part2 As Integer = part1 Mod &H20
            Dim part3 As Integer = part2 Mod &H10
            Dim part4 As Integer = part3 Mod 8
            Dim value22 As Integer = part4 \ 4

            If value = True And value22 < 1 Then
                ' Example: 0x0A becomes 0x0E.
                playerDataBAL(151) += 4
            ElseIf value = False And value22 > 0 Then
                playerDataBAL(151) -= 4
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 1 of byte 151, weight 2.
    ''' </summary>
    Property Special_Curling_Shot2() As Boolean
        Get
            Dim part1 As Integer = playerDataBAL(151) Mod &H40
            Dim part2 As Integer = part1 Mod &H20
            Dim part3 As Integer = part2 Mod &H10
            Dim part4 As Integer = part3 Mod 8
            Dim part5 As Integer = part4 Mod 4
            ' part5 holds bits 0-1, and division by 2 gives bit 1. Example: 0x4E gives part5 = 2,
            ' then 1.
            Dim value23 As Integer = part5 \ 2

            If value23 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim part1 As Integer = playerDataBAL(151) Mod &H40
            Dim part2 As Integer = part1 Mod &H20
            Dim part3 As Integer = part2 Mod &H10
            Dim part4 As Integer = part3 Mod 8
            Dim part5 As Integer = part4 Mod 4
            Dim value23 As Integer = part5 \ 2
            If value = True And value23 < 1 Then
                ' Example: 0x0C becomes 0x0E.
                playerDataBAL(151) += 2
            ElseIf value = False And value23 > 0 Then
                playerDataBAL(151) -= 2
            End If
        End Set
    End Property

    ''' <summary>
    ''' The slot is the low 11 bits of the two-byte word at 164; bits 11-15 are kept on write.
    ''' </summary>
    Property HairSlot2() As Integer
        Get
            ' total is the little-endian word at 164-165, so bytes FF 07 read 0x7FF (2047), the
            ' largest slot.
            Dim total As Integer = BitConverter.ToUInt16(playerDataBAL, 164)

            Dim part2 As Integer = BitConverter.ToUInt16(playerDataBAL, 164) Mod &H1000
            Dim part1 As Integer = BitConverter.ToUInt16(playerDataBAL, 164) Mod &H800
            Return part1
        End Get
        Set(ByVal value As Integer)
            Dim total As Integer = BitConverter.ToUInt16(playerDataBAL, 164)
            Dim part2 As Integer = BitConverter.ToUInt16(playerDataBAL, 164) Mod &H1000
            Dim part1 As Integer = BitConverter.ToUInt16(playerDataBAL, 164) Mod &H800

            ' Example: 0x1805 reads 5, and setting 300 writes 0x1800 + 300 = 0x192C. A slot of
            ' 2048 or more carries into bit 11.
            Buffer.BlockCopy(BitConverter.GetBytes(total - part1 + value), 0, playerDataBAL, 164, 2)
        End Set
    End Property

    ''' <summary>
    ''' Holds the last value given to the HasLinkedHair2 setter. It starts False, is never loaded
    ''' from the array, and is read by the Special rows of the FaceMode2 setter.
    ''' </summary>
    Public HasLinkedHair3 As Boolean
    ''' <summary>
    ''' The getter decodes the hair link from bytes 163 and 215. The setter stores only into
    ''' HasLinkedHair3 and writes nothing to the array, so reading after setting True still returns
    ''' False until FaceMode2 is set to Special.
    ''' </summary>
    Property HasLinkedHair2() As Boolean
        Get
            ' The tests run in the same order as in FaceMode2's getter. This getter returns False
            ' wherever FaceMode2 reads Default or Build, and also for face-only Special and Scan
            ' values.
            Dim value1 As Integer = playerDataBAL(163)
            Dim value2 As Integer = playerDataBAL(215)

            ' Uses the same table as FaceMode2. It is true only for 81-88, 209-216, 97-104 and
            ' 225-232 with byte 215 below 32, the ranges that carry 64 in byte 163. bool1 is never
            ' assigned, so every other pair reads False.
            If value1 >= 1 And value1 <= 8 And (value2 >= 0 And value2 < 32) Then
                Return False
            End If

            If value1 >= 1 And value1 <= 8 And (value2 >= 96 And value2 < 128) Then
                Return False
            End If

            If value1 >= 129 And value1 <= 144 And (value2 >= 0 And value2 < 32) Then
                Return False
            End If

            If value1 >= 129 And value1 <= 144 And (value2 >= 96 And value2 < 128) Then
                Return False
            End If

            If value1 >= 17 And value1 <= 24 And (value2 >= 0 And value2 < 32) Then
                Return False
            End If

            If value1 >= 145 And value1 <= 152 And (value2 >= 0 And value2 < 32) Then
                Return False
            End If

            If value1 >= 81 And value1 <= 88 And (value2 >= 0 And value2 < 32) Then
                ' Example: byte 163 = 85 with byte 215 = 0 reads True, while 20 with byte 215 = 0
                ' reads False.
                Return True
            End If

            If value1 >= 209 And value1 <= 216 And (value2 >= 0 And value2 < 32) Then
                Return True
            End If

            If value2 = 128 Then
                ' This is reached only after every Default and Special test fails, so byte 215 =
                ' 128 reads False even when byte 163 holds a linked value such as 85.
                Return False
            End If

            If value1 >= 33 And value1 <= 40 And (value2 >= 0 And value2 < 32) Then
                Return False
            End If

            If value1 >= 161 And value1 <= 168 And (value2 >= 0 And value2 < 32) Then
                Return False
            End If

            If value1 >= 97 And value1 <= 104 And (value2 >= 0 And value2 < 32) Then
                ' Example: 101 with byte 215 = 0 reads True. This is the value the Scan setter
                ' writes from 85.
                Return True
            End If

            If value1 >= 225 And value1 <= 232 And (value2 >= 0 And value2 < 32) Then
                Return True
            End If

            Dim bool1 As Boolean

            Return bool1
        End Get
        Set(ByVal value As Boolean)
            HasLinkedHair3 = value
        End Set
    End Property

    ''' <summary>
    ''' Same layout as HairSlot2, on the word at 166: low 11 bits, upper five kept. 0x0803 reads 3.
    ''' </summary>
    Property FaceSlot2() As Integer
        Get
            ' Example: bytes 14 08 form the word 0x0814, and Mod 0x800 gives 20.
            Dim total As Integer = BitConverter.ToUInt16(playerDataBAL, 166)
            Dim part2 As Integer = BitConverter.ToUInt16(playerDataBAL, 166) Mod &H1000
            Dim part1 As Integer = BitConverter.ToUInt16(playerDataBAL, 166) Mod &H800
            Return part1
        End Get
        Set(ByVal value As Integer)
            Dim total As Integer = BitConverter.ToUInt16(playerDataBAL, 166)
            Dim part2 As Integer = BitConverter.ToUInt16(playerDataBAL, 166) Mod &H1000
            Dim part1 As Integer = BitConverter.ToUInt16(playerDataBAL, 166) Mod &H800

            ' Example: setting 20 on 0x0803 writes 0x0800 + 20 = 0x0814, keeping bit 11.
            Buffer.BlockCopy(BitConverter.GetBytes(total - part1 + value), 0, playerDataBAL, 166, 2)

        End Set
    End Property

    ''' <summary>
    ''' Holds the last value given to the HasLinkedFace2 setter, starting False. The FaceMode2
    ''' Special rows change bytes 163 and 215 only while this is True.
    ''' </summary>
    Public HasLinkedFace3 As Boolean
    ''' <summary>
    ''' Decodes the face link from bytes 163 and 215 using the FaceMode2 table. The setter writes
    ''' only HasLinkedFace3 and leaves the array untouched.
    ''' </summary>
    Property HasLinkedFace2() As Boolean
        Get
            Dim value1 As Integer = playerDataBAL(163)
            Dim value2 As Integer = playerDataBAL(215)

            ' True only for the two Special ranges, 17-24 and 81-88, and their twins 128 higher,
            ' with byte 215 below 32. Scan values read False here even where HasLinkedHair2 reads
            ' True.
            If value1 >= 1 And value1 <= 8 And (value2 >= 0 And value2 < 32) Then
                Return False
            End If

            If value1 >= 1 And value1 <= 8 And (value2 >= 96 And value2 < 128) Then
                Return False
            End If

            If value1 >= 129 And value1 <= 144 And (value2 >= 0 And value2 < 32) Then
                Return False
            End If

            If value1 >= 129 And value1 <= 144 And (value2 >= 96 And value2 < 128) Then
                Return False
            End If

            If value1 >= 17 And value1 <= 24 And (value2 >= 0 And value2 < 32) Then
                ' Example: 20 with byte 215 = 0 reads True here while HasLinkedHair2 reads False.
                ' That pair sends the Scan setter into its +32 branch.
                Return True
            End If

            If value1 >= 145 And value1 <= 152 And (value2 >= 0 And value2 < 32) Then
                Return True
            End If

            If value1 >= 81 And value1 <= 88 And (value2 >= 0 And value2 < 32) Then
                ' Example: 85 reads True here and in HasLinkedHair2, so the Scan setter takes its
                ' else branch.
                Return True
            End If

            If value1 >= 209 And value1 <= 216 And (value2 >= 0 And value2 < 32) Then
                Return True
            End If

            If value2 = 128 Then
                ' With byte 215 = 128, this reads False whatever byte 163 holds.
                Return False
            End If

            If value1 >= 33 And value1 <= 40 And (value2 >= 0 And value2 < 32) Then
                Return False
            End If

            If value1 >= 161 And value1 <= 168 And (value2 >= 0 And value2 < 32) Then
                Return False
            End If

            If value1 >= 97 And value1 <= 104 And (value2 >= 0 And value2 < 32) Then
                Return False
            End If

            If value1 >= 225 And value1 <= 232 And (value2 >= 0 And value2 < 32) Then
                Return False
            End If

            Dim bool1 As Boolean

            Return bool1
        End Get
        Set(ByVal value As Boolean)
            HasLinkedFace3 = value
        End Set
    End Property

    ''' <summary>
    ''' Raw byte 163 as decimal text. Under Option Strict Off the setter converts text to Byte
    ''' implicitly: non-numeric text throws InvalidCastException, and numbers outside 0-255 throw
    ''' OverflowException. A raw write replaces the FaceMode2 and Tape2 bits together.
    ''' </summary>
    Property Activation2() As String
        Get
            ' The Byte widens to decimal text, so a stored 85 reads "85".
            Dim values11 As String = playerDataBAL(163)
            Return values11

        End Get
        Set(ByVal value As String)
            ' Example: "209" stores 209, which FaceMode2 reads as Special while byte 215 is below
            ' 32.
            playerDataBAL(163) = value
        End Set
    End Property


    ''' <summary>
    ''' Raw byte 215 as decimal text, with the same conversion rules as Activation2. The value 128
    ''' makes FaceMode2 read Build.
    ''' </summary>
    Property ActivationDefault2() As String
        Get
            ' Example: a stored 128 reads "128".
            Dim values12 As String = playerDataBAL(215)

            Return values12

        End Get
        Set(ByVal value As String)
            ' Example: "0" stores 0, so FaceMode2 is decided by the range byte 163 falls in, with
            ' byte 215 below 32.
            playerDataBAL(215) = value
        End Set
    End Property

    ''' <summary>
    ''' Reads the face mode from byte 163 against byte 215. Byte 163 values 1-8 are Default, 17-24
    ''' and 81-88 are Special, and 33-40 and 97-104 are Scan, each with a twin 128 higher; the
    ''' Default twin runs 129 to 144. The setter moves byte 163 between these ranges and rewrites
    ''' byte 215.
    ''' </summary>
    Property FaceMode2() As String
        Get
            ' The face and hair mode comes from byte 163 together with byte 215. Each range of
            ' byte 163 has a twin 128 higher because bit 7 of that byte is Tape2, so toggling
            ' Tape2 does not change the mode. Byte 215 equal to 128 reads as Build.
            Dim value1 As Integer = playerDataBAL(163)
            Dim value2 As Integer = playerDataBAL(215)

            If value1 >= 1 And value1 <= 8 And (value2 >= 0 And value2 < 32) Then
                ' Example: 5 with byte 215 = 10 reads "Default".
                Return "Default"
            End If

            If value1 >= 1 And value1 <= 8 And (value2 >= 96 And value2 < 128) Then
                ' Byte 215 from 96 to 127 also counts as Default, but only when byte 163 is in 1
                ' to 8 or 129 to 144.
                Return "Default"
            End If

            If value1 >= 129 And value1 <= 144 And (value2 >= 0 And value2 < 32) Then
                ' This twin range is 16 wide, 129 to 144, unlike the eight-wide twins of the
                ' Special and Scan ranges.
                Return "Default"
            End If

            If value1 >= 129 And value1 <= 144 And (value2 >= 96 And value2 < 128) Then
                Return "Default"
            End If

            If value1 >= 17 And value1 <= 24 And (value2 >= 0 And value2 < 32) Then
                ' Example: 20 with byte 215 = 0 reads "Special".
                Return "Special"
            End If

            If value1 >= 145 And value1 <= 152 And (value2 >= 0 And value2 < 32) Then
                Return "Special"
            End If

            If value1 >= 81 And value1 <= 88 And (value2 >= 0 And value2 < 32) Then
                Return "Special"
            End If

            If value1 >= 209 And value1 <= 216 And (value2 >= 0 And value2 < 32) Then
                Return "Special"
            End If

            If value2 = 128 Then
                ' Example: 85 with byte 215 = 128 reads "Build", because every earlier row needs
                ' byte 215 below 128.
                Return "Build"
            End If

            If value1 >= 33 And value1 <= 40 And (value2 >= 0 And value2 < 32) Then
                ' Example: 36 with byte 215 = 0 reads "Scan".
                Return "Scan"
            End If

            If value1 >= 161 And value1 <= 168 And (value2 >= 0 And value2 < 32) Then
                Return "Scan"
            End If

            If value1 >= 97 And value1 <= 104 And (value2 >= 0 And value2 < 32) Then
                ' Example: 101 with byte 215 = 0 reads "Scan".
                Return "Scan"
            End If

            If value1 >= 225 And value1 <= 232 And (value2 >= 0 And value2 < 32) Then
                Return "Scan"
            End If

            ' Any pair not matched above reads as Default, including byte 163 equal to 0.
            Dim string1 As String = "Default"

            Return string1
        End Get
        Set(ByVal value As String)
            ' Both bytes are captured before any write, and every branch tests these saved copies.
            ' That keeps the branches exclusive even though each one rewrites bytes 163 and 215.
            Dim value1 As Integer = playerDataBAL(163)
            Dim value2 As Integer = playerDataBAL(215)

            ' The Special rows take the link choice from HasLinkedFace3 and HasLinkedHair3, as
            ' stored by the HasLinkedFace2 and HasLinkedHair2 setters. The Scan rows decode
            ' HasLinkedFace2 and HasLinkedHair2 from the current bytes 163 and 215 at the moment
            ' of each call.
            If value = "Special" Then
                If value1 >= 1 And value1 <= 8 And (value2 >= 0 And value2 < 32) Then
                    ' From Default, both links add 80 and a face link alone adds 16, so 3 becomes
                    ' 83 or 19. With HasLinkedFace3 False, neither branch runs and both bytes stay
                    ' as they were.
                    If HasLinkedFace3 = True And HasLinkedHair3 = True Then
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 80)
                        ' Byte 215 is reset to 0 because the getter's Special rows need it below
                        ' 32.
                        playerDataBAL(215) = CByte(0)
                    ElseIf HasLinkedFace3 = True And HasLinkedHair3 = False Then
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 16)
                        playerDataBAL(215) = CByte(0)
                    End If
                ElseIf value1 >= 1 And value1 <= 8 And (value2 >= 96 And value2 < 128) Then
                    If HasLinkedFace3 = True And HasLinkedHair3 = True Then
                        ' Same arithmetic when byte 215 was 96 to 127. Zeroing it is what lets the
                        ' result read as Special.
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 80)
                        playerDataBAL(215) = CByte(0)
                    ElseIf HasLinkedFace3 = True And HasLinkedHair3 = False Then
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 16)
                        playerDataBAL(215) = CByte(0)
                    End If
                ElseIf value1 >= 129 And value1 <= 144 And (value2 >= 0 And value2 < 32) Then
                    If HasLinkedFace3 = True And HasLinkedHair3 = True Then
                        ' Example: 130 becomes 210 with both links set, inside the 209-216 twin
                        ' range.
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 80)
                        playerDataBAL(215) = CByte(0)
                    ElseIf HasLinkedFace3 = True And HasLinkedHair3 = False Then
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 16)
                        playerDataBAL(215) = CByte(0)
                    End If
                ElseIf value1 >= 129 And value1 <= 144 And (value2 >= 96 And value2 < 128) Then
                    If HasLinkedFace3 = True And HasLinkedHair3 = True Then
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 80)
                        playerDataBAL(215) = CByte(0)
                    ElseIf HasLinkedFace3 = True And HasLinkedHair3 = False Then
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 16)
                        playerDataBAL(215) = CByte(0)
                    End If
                ElseIf value2 = 128 Then
                    If HasLinkedFace3 = True And HasLinkedHair3 = True Then
                        ' From Build, byte 163 has already been brought back to 1-8 by the Build
                        ' setter, so 5 becomes 85 or 21.
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 80)
                        playerDataBAL(215) = CByte(0)
                    ElseIf HasLinkedFace3 = True And HasLinkedHair3 = False Then
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 16)
                        playerDataBAL(215) = CByte(0)
                    End If
                ElseIf value1 >= 33 And value1 <= 40 And (value2 >= 0 And value2 < 32) Then
                    If HasLinkedFace3 = True And HasLinkedHair3 = True Then
                        ' From Scan 33-40, the mode offset 32 is removed as well: 36 becomes 84
                        ' with both links or 20 with the face link only.
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 80 - 32)
                        playerDataBAL(215) = CByte(0)
                    ElseIf HasLinkedFace3 = True And HasLinkedHair3 = False Then
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 16 - 32)
                        playerDataBAL(215) = CByte(0)
                    End If
                ElseIf value1 >= 161 And value1 <= 168 And (value2 >= 0 And value2 < 32) Then
                    If HasLinkedFace3 = True And HasLinkedHair3 = True Then
                        ' From the 161-168 twin, 160 is removed: 164 becomes 84 or 20.
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 80 - 160)
                        playerDataBAL(215) = CByte(0)
                    ElseIf HasLinkedFace3 = True And HasLinkedHair3 = False Then
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 16 - 160)
                        playerDataBAL(215) = CByte(0)
                    End If
                ElseIf value1 >= 97 And value1 <= 104 And (value2 >= 0 And value2 < 32) Then
                    If HasLinkedFace3 = True And HasLinkedHair3 = True Then
                        ' From Scan 97-104, 96 is removed: 100 becomes 84 or 20.
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 80 - 96)
                        playerDataBAL(215) = CByte(0)
                    ElseIf HasLinkedFace3 = True And HasLinkedHair3 = False Then
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 16 - 96)
                        playerDataBAL(215) = CByte(0)
                    End If
                ElseIf value1 >= 225 And value1 <= 232 And (value2 >= 0 And value2 < 32) Then
                    If HasLinkedFace3 = True And HasLinkedHair3 = True Then
                        ' From the 225-232 twin, 224 is removed: 228 becomes 84 or 20.
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 80 - 224)
                        playerDataBAL(215) = CByte(0)
                    ElseIf HasLinkedFace3 = True And HasLinkedHair3 = False Then
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 16 - 224)
                        playerDataBAL(215) = CByte(0)
                    End If
                End If
            ElseIf value = "Build" Then
                ' The Default rows only mark byte 215 with 128, leaving byte 163 as it is.
                If value1 >= 1 And value1 <= 8 And (value2 >= 0 And value2 < 32) Then
                    playerDataBAL(215) = CByte(128)
                ElseIf value1 >= 1 And value1 <= 8 And (value2 >= 96 And value2 < 128) Then
                    playerDataBAL(215) = CByte(128)
                ElseIf value1 >= 129 And value1 <= 144 And (value2 >= 0 And value2 < 32) Then
                    playerDataBAL(215) = CByte(128)
                ElseIf value1 >= 129 And value1 <= 144 And (value2 >= 96 And value2 < 128) Then
                    playerDataBAL(215) = CByte(128)
                ElseIf value1 >= 17 And value1 <= 24 And (value2 >= 0 And value2 < 32) Then
                    ' The rows from here strip the mode offset so byte 163 lands back in 1 to 8,
                    ' then mark byte 215 with 128. Example: 20 becomes 4, 85 becomes 5, 36 becomes
                    ' 4.
                    playerDataBAL(163) = CByte(playerDataBAL(163) - 16)
                    playerDataBAL(215) = CByte(128)
                ElseIf value1 >= 145 And value1 <= 152 And (value2 >= 0 And value2 < 32) Then
                    ' Example: 150 becomes 6.
                    playerDataBAL(163) = CByte(playerDataBAL(163) - 144)
                    playerDataBAL(215) = CByte(128)
                ElseIf value1 >= 81 And value1 <= 88 And (value2 >= 0 And value2 < 32) Then
                    playerDataBAL(163) = CByte(playerDataBAL(163) - 80)
                    playerDataBAL(215) = CByte(128)
                ElseIf value1 >= 209 And value1 <= 216 And (value2 >= 0 And value2 < 32) Then
                    ' Example: 212 becomes 4.
                    playerDataBAL(163) = CByte(playerDataBAL(163) - 208)
                    playerDataBAL(215) = CByte(128)
                ElseIf value1 >= 33 And value1 <= 40 And (value2 >= 0 And value2 < 32) Then
                    ' Example: 36 becomes 4, as with the face-only Special row.
                    playerDataBAL(163) = CByte(playerDataBAL(163) - 32)
                    playerDataBAL(215) = CByte(128)
                ElseIf value1 >= 161 And value1 <= 168 And (value2 >= 0 And value2 < 32) Then
                    ' Example: 164 becomes 4.
                    playerDataBAL(163) = CByte(playerDataBAL(163) - 160)
                    playerDataBAL(215) = CByte(128)
                ElseIf value1 >= 97 And value1 <= 104 And (value2 >= 0 And value2 < 32) Then
                    ' Example: 100 becomes 4.
                    playerDataBAL(163) = CByte(playerDataBAL(163) - 96)
                    playerDataBAL(215) = CByte(128)
                ElseIf value1 >= 225 And value1 <= 232 And (value2 >= 0 And value2 < 32) Then
                    ' Example: 228 becomes 4.
                    playerDataBAL(163) = CByte(playerDataBAL(163) - 224)
                    ' A pair already reading Build matches no row, so setting Build again changes
                    ' nothing.
                    playerDataBAL(215) = CByte(128)
                End If

            ElseIf value = "Scan" Then
                ' For a default face this row accepts any byte 215 below 128, wider than the
                ' getter's Default rows. The default ranges never report a linked face, so the +96
                ' branch runs and 3 becomes 99.
                If value1 >= 1 And value1 <= 8 And (value2 >= 0 And value2 < 128) Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 32)
                        playerDataBAL(215) = CByte(0)
                    Else
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 96)
                        playerDataBAL(215) = CByte(0)
                    End If

                ElseIf value2 = 128 Then
                    ' From Build, byte 163 is in 1-8, and both link getters read False when byte
                    ' 215 is 128, so the else branch adds 96: 5 becomes 101.
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 32)
                        playerDataBAL(215) = CByte(0)
                    Else
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 96)
                        playerDataBAL(215) = CByte(0)
                    End If


                ElseIf value1 >= 17 And value1 <= 24 And (value2 >= 0 And value2 < 32) Then
                    ' From the face-only Special range the net change is +16, so 20 becomes 36, a
                    ' face-only Scan value.
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 32 - 16)
                        playerDataBAL(215) = CByte(0)
                    Else
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 96 - 16)
                        playerDataBAL(215) = CByte(0)
                    End If


                ElseIf value1 >= 145 And value1 <= 152 And (value2 >= 0 And value2 < 32) Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        ' From 145-152 the face link is on and the hair link off, so the net
                        ' change is -112: 148 becomes 36.
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 32 - 144)
                        playerDataBAL(215) = CByte(0)
                    Else
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 96 - 144)
                        playerDataBAL(215) = CByte(0)
                    End If


                ElseIf value1 >= 81 And value1 <= 88 And (value2 >= 0 And value2 < 32) Then
                    ' From the linked Special range the else branch also nets +16, so 85 becomes
                    ' 101 and the hair link carries over into Scan.
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 32 - 80)
                        playerDataBAL(215) = CByte(0)
                    Else
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 96 - 80)
                        playerDataBAL(215) = CByte(0)
                    End If


                ElseIf value1 >= 209 And value1 <= 216 And (value2 >= 0 And value2 < 32) Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 32 - 208)
                        playerDataBAL(215) = CByte(0)
                    Else
                        ' From 209-216 both links read True, so this branch nets -112: 212 becomes
                        ' 100. A pair already reading Scan matches none of these rows and is left
                        ' unchanged.
                        playerDataBAL(163) = CByte(playerDataBAL(163) + 96 - 208)
                        playerDataBAL(215) = CByte(0)
                    End If
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 212, shown as 1 to 8, with the low five bits kept. Values outside 1 to 8
    ''' push the sum out of the byte and throw OverflowException.
    ''' </summary>
    Property SkinColor2() As Integer
        Get
            Dim value1 As Integer
            ' Division by 0x20 keeps bits 5-7. Example: 0x7C gives 3 and reads 4.
            value1 = playerDataBAL(212) \ &H20
            Return value1 + 1
        End Get
        Set(ByVal value As Integer)
            Dim value1 As Integer
            value1 = playerDataBAL(212) \ &H20
            ' Example: setting 8 on 0x7C gives 0x7C - 0x60 + 0xE0 = 0xFC, keeping bits 0-4.
            playerDataBAL(212) = CByte(playerDataBAL(212) - value1 * &H20 + (value - 1) * &H20)
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 201, shown as 1 to 8, with the same range rule as SkinColor2.
    ''' </summary>
    Property SkinTexture2() As Integer
        Get
            Dim value1 As Integer
            ' Example: 0x20 gives 1 and reads 2.
            value1 = playerDataBAL(201) \ &H20
            Return value1 + 1
        End Get
        Set(ByVal value As Integer)
            Dim value1 As Integer
            value1 = playerDataBAL(201) \ &H20
            ' Example: setting 1 on 0x3F gives 0x3F - 0x20 + 0 = 0x1F.
            playerDataBAL(201) = CByte(playerDataBAL(201) - value1 * &H20 + (value - 1) * &H20)
        End Set
    End Property

    ''' <summary>
    ''' Raw byte 115 as text, the same byte ActiveCallname2 reads as 8 or not.
    ''' </summary>
    Property Offset1152() As String
        Get
            ' Example: a stored 8 reads "8", and ActiveCallname2 then reads -1.
            Dim values13 As String = playerDataBAL(115)
            Return values13
        End Get
        Set(ByVal value As String)
            ' Writing "8" turns ActiveCallname2 on and "0" turns it off. These are the only two
            ' values that property's setter expects to find.
            playerDataBAL(115) = value
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 161, above the weight.
    ''' </summary>
    Property Untucked_shirt2() As Boolean
        Get

            ' Example: 0xC8 (200) reads True, and Weight2 reads 72.
            Dim value11 As Integer = playerDataBAL(161) \ &H80
            If value11 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)

            Dim value11 As Integer = playerDataBAL(161) \ &H80

            If value = True And value11 < 1 Then
                ' This runs only with bit 7 clear, so a weight of 0-127 plus 0x80 fits. Example:
                ' 72 becomes 200.
                playerDataBAL(161) += &H80
            ElseIf value = False And value11 > 0 Then
                ' Example: 200 becomes 72.
                playerDataBAL(161) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' The boot number is split across two bytes. The number Mod 8 sits in bits 5-7 of byte 0xCC,
    ''' and the number \ 8 sits in the low nibble of byte 0xCD. Example: nibble 2 with 0xCC = 0x60
    ''' reads (0x60 + 0x200) \ 0x20 = 19.
    ''' </summary>
    Property Boot2() As Integer
        Get
            ' value1 is bits 5-7 of 0xCC, the boot number Mod 8.
            Dim value1 As Integer = playerDataBAL(&HCC) \ &H20
            Dim value2 As Integer
            Dim part2 As Integer = playerDataBAL(&HCD) Mod &H80
            Dim part3 As Integer = part2 Mod &H40
            Dim part4 As Integer = part3 Mod &H20
            ' The Mod chain ends at Mod 0x10, leaving the low nibble of 0xCD, which is the boot
            ' number divided by 8.
            Dim part5 As Integer = part4 Mod &H10

            ' Nibble 0 returns bits 5-7 alone, so 0xA0 reads 5.
            If part5 = 0 Then Return value1
            ' Adding nibble times 0x100 before dividing by 0x20 equals nibble times 8 plus bits
            ' 5-7, because byte 0xCC is below 0x100.
            If part5 = 1 Then Return (playerDataBAL(&HCC) + &H100) \ &H20
            If part5 = 2 Then Return (playerDataBAL(&HCC) + &H200) \ &H20
            ' Nibble 3 with 0xCC = 0xFF gives (0xFF + 0x300) \ 0x20 = 31, the largest number read.
            If part5 = 3 Then Return (playerDataBAL(&HCC) + &H300) \ &H20
            Return value2
        End Get
        Set(ByVal value As Integer)
            ' value1 is the old Mod 8 part. It is subtracted below so that bits 5-7 can be
            ' replaced.
            Dim value1 As Integer = playerDataBAL(&HCC) \ &H20

            Dim part2 As Integer = playerDataBAL(&HCD) Mod &H80
            Dim part3 As Integer = part2 Mod &H40
            Dim part4 As Integer = part3 Mod &H20
            Dim part5 As Integer = part4 Mod &H10

            ' Each branch writes value Mod 8 into bits 5-7 of 0xCC. The 0x100 subtracted per group
            ' of eight cancels the excess of value * 0x20. Example: 19 on 0x45 gives 0x45 - (0x40
            ' + 0x200) + 19 * 0x20 = 0x65, keeping the low five bits.
            If part5 = 0 Then 'value = 0-7
                If value = 0 Then
                    ' For 0 to 7, no group offset is needed. Example: 5 on 0x45 gives 0x45 - 0x40
                    ' + 0xA0 = 0xA5.
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - value1 * &H20 + (value * &H20))
                ElseIf value = 1 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - value1 * &H20 + (value * &H20))
                ElseIf value = 2 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - value1 * &H20 + (value * &H20))
                ElseIf value = 3 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - value1 * &H20 + (value * &H20))
                ElseIf value = 4 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - value1 * &H20 + (value * &H20))
                ElseIf value = 5 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - value1 * &H20 + (value * &H20))
                ElseIf value = 6 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - value1 * &H20 + (value * &H20))
                ElseIf value = 7 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - value1 * &H20 + (value * &H20))
                    'value = 8-15
                ElseIf value = 8 Then
                    ' For 8 to 15, value * 0x20 runs from 0x100 to 0x1E0, so 0x100 is taken back.
                    ' Example: 9 on 0x45 gives 0x45 - 0x140 + 0x120 = 0x25, whose bits 5-7 hold 1.
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H100) + (value * &H20))
                ElseIf value = 9 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H100) + (value * &H20))
                ElseIf value = 10 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H100) + (value * &H20))
                ElseIf value = 11 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H100) + (value * &H20))
                ElseIf value = 12 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H100) + (value * &H20))
                ElseIf value = 13 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H100) + (value * &H20))
                ElseIf value = 14 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H100) + (value * &H20))
                ElseIf value = 15 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H100) + (value * &H20))
                    'value = 16-23
                ElseIf value = 16 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H200) + (value * &H20))
                ElseIf value = 17 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H200) + (value * &H20))
                ElseIf value = 18 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H200) + (value * &H20))
                ElseIf value = 19 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H200) + (value * &H20))
                ElseIf value = 20 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H200) + (value * &H20))
                ElseIf value = 21 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H200) + (value * &H20))
                ElseIf value = 22 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H200) + (value * &H20))
                ElseIf value = 23 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H200) + (value * &H20))
                    'value = 24-31
                ElseIf value >= 24 And value <= 31 Then
                    ' For 24 to 31, one range test replaces the eight equality tests, and 0x300 is
                    ' taken back. Example: 31 on 0x05 gives 0x05 + 0x3E0 - 0x300 = 0xE5.
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H300) + (value * &H20))
                End If
            ElseIf part5 = 1 Then
                ' This branch uses the same formulas as the nibble-0 branch. The old nibble only
                ' decides whether any branch runs at all.
                If value = 0 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - value1 * &H20 + (value * &H20))
                ElseIf value = 1 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - value1 * &H20 + (value * &H20))
                ElseIf value = 2 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - value1 * &H20 + (value * &H20))
                ElseIf value = 3 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - value1 * &H20 + (value * &H20))
                ElseIf value = 4 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - value1 * &H20 + (value * &H20))
                ElseIf value = 5 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - value1 * &H20 + (value * &H20))
                ElseIf value = 6 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - value1 * &H20 + (value * &H20))
                ElseIf value = 7 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - value1 * &H20 + (value * &H20))
                    'value = 8-15
                ElseIf value = 8 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H100) + (value * &H20))
                ElseIf value = 9 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H100) + (value * &H20))
                ElseIf value = 10 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H100) + (value * &H20))
                ElseIf value = 11 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H100) + (value * &H20))
                ElseIf value = 12 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H100) + (value * &H20))
                ElseIf value = 13 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H100) + (value * &H20))
                ElseIf value = 14 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H100) + (value * &H20))
                ElseIf value = 15 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H100) + (value * &H20))
                    'value = 16-23
                ElseIf value = 16 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H200) + (value * &H20))
                ElseIf value = 17 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H200) + (value * &H20))
                ElseIf value = 18 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H200) + (value * &H20))
                ElseIf value = 19 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H200) + (value * &H20))
                ElseIf value = 20 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H200) + (value * &H20))
                ElseIf value = 21 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H200) + (value * &H20))
                ElseIf value = 22 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H200) + (value * &H20))
                ElseIf value = 23 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H200) + (value * &H20))
                    'value = 24-31
                ElseIf value >= 24 And value <= 31 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H300) + (value * &H20))
                End If
            ElseIf part5 = 2 Or part5 = 3 Then
                'value = 0-7
                If value = 0 Then
                    ' Nibbles 2 and 3 share this branch and its formulas, so the result for byte
                    ' 0xCC is the same for any old nibble from 0 to 3.
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - value1 * &H20 + (value * &H20))
                ElseIf value = 1 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - value1 * &H20 + (value * &H20))
                ElseIf value = 2 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - value1 * &H20 + (value * &H20))
                ElseIf value = 3 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - value1 * &H20 + (value * &H20))
                ElseIf value = 4 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - value1 * &H20 + (value * &H20))
                ElseIf value = 5 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - value1 * &H20 + (value * &H20))
                ElseIf value = 6 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - value1 * &H20 + (value * &H20))
                ElseIf value = 7 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - value1 * &H20 + (value * &H20))
                    'value = 8-15
                ElseIf value = 8 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H100) + (value * &H20))
                ElseIf value = 9 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H100) + (value * &H20))
                ElseIf value = 10 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H100) + (value * &H20))
                ElseIf value = 11 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H100) + (value * &H20))
                ElseIf value = 12 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H100) + (value * &H20))
                ElseIf value = 13 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H100) + (value * &H20))
                ElseIf value = 14 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H100) + (value * &H20))
                ElseIf value = 15 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H100) + (value * &H20))
                    'value = 16-23
                ElseIf value = 16 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H200) + (value * &H20))
                ElseIf value = 17 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H200) + (value * &H20))
                ElseIf value = 18 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H200) + (value * &H20))
                ElseIf value = 19 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H200) + (value * &H20))
                ElseIf value = 20 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H200) + (value * &H20))
                ElseIf value = 21 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H200) + (value * &H20))
                ElseIf value = 22 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H200) + (value * &H20))
                ElseIf value = 23 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H200) + (value * &H20))
                    'value = 24-31
                ElseIf value >= 24 And value <= 31 Then
                    playerDataBAL(&HCC) = CByte(playerDataBAL(&HCC) - (value1 * &H20 + &H300) + (value * &H20))
                End If
            End If
            ' Runs after the branches because they choose their path from the old nibble held in
            ' part5. Value \ 8 replaces the nibble and the upper four bits of 0xCD are kept, so 19
            ' writes 2.
            playerDataBAL(&HCD) = CByte(playerDataBAL(&HCD) - part5 + value \ 8)
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 163, the byte that also encodes FaceMode2. The face ranges repeat 128 higher,
    ''' so toggling this keeps the mode.
    ''' </summary>
    Property Tape2() As Boolean
        Get
            Dim value11 As Integer
            ' Example: 0xD5 (213) reads True, and FaceMode2 reads the same byte as Special through
            ' the 209-216 twin.
            value11 = playerDataBAL(163) \ &H80
            If value11 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value11 As Integer
            value11 = playerDataBAL(163) \ &H80

            If value = True And value11 < 1 Then
                ' Example: 85 becomes 213, which FaceMode2 still reads as Special.
                playerDataBAL(163) += &H80
            ElseIf value = False And value11 > 0 Then
                ' Example: 213 becomes 85.
                playerDataBAL(163) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 168.
    ''' </summary>
    Property Gloves2() As Boolean
        Get
            Dim value11 As Integer
            ' Only bit 7 of byte 168 is read. The lower seven bits are never touched by this
            ' class.
            value11 = playerDataBAL(168) \ &H80
            If value11 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value11 As Integer
            value11 = playerDataBAL(168) \ &H80

            If value = True And value11 < 1 Then
                ' Example: 0x12 becomes 0x92.
                playerDataBAL(168) += &H80
            ElseIf value = False And value11 > 0 Then
                playerDataBAL(168) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 197; its colour is in byte 191.
    ''' </summary>
    Property FriendshipBraceletRight2() As Boolean
        Get
            Dim value11 As Integer
            ' Example: 0x81 reads True.
            value11 = playerDataBAL(197) \ &H80
            If value11 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value11 As Integer
            value11 = playerDataBAL(197) \ &H80

            If value = True And value11 < 1 Then
                ' Example: 0x05 becomes 0x85.
                playerDataBAL(197) += &H80
            ElseIf value = False And value11 > 0 Then
                playerDataBAL(197) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 191, shown as 1 to 8. Other values throw OverflowException.
    ''' </summary>
    Property FriendshipBraceletRightColour2() As Integer
        Get
            Dim value1 As Integer
            ' Example: 0xC4 gives 6 and reads 7.
            value1 = playerDataBAL(191) \ &H20
            Return value1 + 1
        End Get
        Set(ByVal value As Integer)
            Dim value1 As Integer
            value1 = playerDataBAL(191) \ &H20
            ' Example: setting 2 on 0xC4 gives 0xC4 - 0xC0 + 0x20 = 0x24.
            playerDataBAL(191) = CByte(playerDataBAL(191) - value1 * &H20 + (value - 1) * &H20)
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 199; its colour is in byte 200.
    ''' </summary>
    Property FriendshipBraceletLeft2() As Boolean
        Get
            Dim value11 As Integer
            ' Example: 0x7F reads False, because bit 7 is clear.
            value11 = playerDataBAL(199) \ &H80
            If value11 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value11 As Integer
            value11 = playerDataBAL(199) \ &H80

            If value = True And value11 < 1 Then
                ' Example: 0x7F becomes 0xFF.
                playerDataBAL(199) += &H80
            ElseIf value = False And value11 > 0 Then
                playerDataBAL(199) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 200, shown as 1 to 8.
    ''' </summary>
    Property FriendshipBraceletLeftColour2() As Integer
        Get
            Dim value1 As Integer
            ' Example: 0x5F gives 2 and reads 3.
            value1 = playerDataBAL(200) \ &H20
            Return value1 + 1
        End Get
        Set(ByVal value As Integer)
            Dim value1 As Integer
            value1 = playerDataBAL(200) \ &H20
            ' Example: setting 8 on 0x5F gives 0x5F - 0x40 + 0xE0 = 0xFF.
            playerDataBAL(200) = CByte(playerDataBAL(200) - value1 * &H20 + (value - 1) * &H20)
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 193; its colour is in byte 173.
    ''' </summary>
    Property WristbandRight2() As Boolean
        Get
            Dim value11 As Integer
            ' Example: 0x90 reads True.
            value11 = playerDataBAL(193) \ &H80
            If value11 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value11 As Integer
            value11 = playerDataBAL(193) \ &H80

            If value = True And value11 < 1 Then
                ' Example: 0x10 becomes 0x90.
                playerDataBAL(193) += &H80
            ElseIf value = False And value11 > 0 Then
                playerDataBAL(193) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 173, shown as 1 to 8.
    ''' </summary>
    Property WristbandRightColour2() As Integer
        Get
            Dim value1 As Integer
            ' Example: 0x3A gives 1 and reads 2.
            value1 = playerDataBAL(173) \ &H20
            Return value1 + 1
        End Get
        Set(ByVal value As Integer)
            Dim value1 As Integer
            value1 = playerDataBAL(173) \ &H20
            ' Example: setting 4 on 0x3A gives 0x3A - 0x20 + 0x60 = 0x7A.
            playerDataBAL(173) = CByte(playerDataBAL(173) - value1 * &H20 + (value - 1) * &H20)
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 195; its colour is in byte 190.
    ''' </summary>
    Property WristbandLeft2() As Boolean
        Get
            Dim value11 As Integer
            ' Example: 0xFE reads True.
            value11 = playerDataBAL(195) \ &H80
            If value11 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value11 As Integer
            value11 = playerDataBAL(195) \ &H80

            If value = True And value11 < 1 Then
                ' Example: 0x6E becomes 0xEE.
                playerDataBAL(195) += &H80
            ElseIf value = False And value11 > 0 Then
                playerDataBAL(195) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 190, shown as 1 to 8.
    ''' </summary>
    Property WristbandLeftColour2() As Integer
        Get
            Dim value1 As Integer
            ' Example: 0xE0 gives 7 and reads 8.
            value1 = playerDataBAL(190) \ &H20
            Return value1 + 1
        End Get
        Set(ByVal value As Integer)
            Dim value1 As Integer
            value1 = playerDataBAL(190) \ &H20
            ' Example: setting 1 on 0xE0 gives 0x00.
            playerDataBAL(190) = CByte(playerDataBAL(190) - value1 * &H20 + (value - 1) * &H20)
        End Set
    End Property

    ''' <summary>
    ''' Bit 0 of byte 172; bits 1-2 of the same byte are UniformSleeves2.
    ''' </summary>
    Property Undershorts2() As Boolean
        Get
            Dim value1 As Integer
            ' Mod 2 is bit 0 alone, so UniformSleeves2 in bits 1-2 does not affect this. Example:
            ' 0x0D reads True.
            value1 = playerDataBAL(172) Mod 2

            If value1 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim value1 As Integer
            value1 = playerDataBAL(172) Mod 2

            If value = True And value1 < 1 Then
                ' Example: 0x0C becomes 0x0D, keeping sleeves 2.
                playerDataBAL(172) += 1
            ElseIf value = False And value1 > 0 Then
                playerDataBAL(172) -= 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 169, shown as 1 to 8.
    ''' </summary>
    Property UndershortsColour2() As Integer
        Get
            Dim value1 As Integer
            ' Example: 0x9B gives 4 and reads 5.
            value1 = playerDataBAL(169) \ &H20
            Return value1 + 1
        End Get
        Set(ByVal value As Integer)
            Dim value1 As Integer
            value1 = playerDataBAL(169) \ &H20
            ' Example: setting 3 on 0x9B gives 0x9B - 0x80 + 0x40 = 0x5B.
            playerDataBAL(169) = CByte(playerDataBAL(169) - value1 * &H20 + (value - 1) * &H20)
        End Set
    End Property

    ''' <summary>
    ''' Bit 5 of byte 213, returned as 0 or 1 with no offset. Only 0 or 1 fit; 2 would carry into
    ''' bit 6.
    ''' </summary>
    Property UniformSocks2() As Integer
        Get
            Dim value1 As Integer = 0
            Dim part1 As Integer = 0
            ' Mod 0x40 drops bits 6-7, and division by 0x20 keeps bit 5. Example: 0x6F gives 0x2F,
            ' then 1.
            part1 = playerDataBAL(213) Mod &H40
            value1 = part1 \ &H20

            Return value1
        End Get
        Set(ByVal value As Integer)
            Dim value1 As Integer
            Dim part1 As Integer = 0
            part1 = playerDataBAL(213) Mod &H40
            value1 = part1 \ &H20
            ' Example: setting 0 on 0x6F gives 0x4F, keeping bit 6 and bits 0-4.
            playerDataBAL(213) = CByte(playerDataBAL(213) - value1 * &H20 + value * &H20)
        End Set
    End Property


    ''' <summary>
    ''' Bits 1-2 of byte 172, 0 to 3. Example: 0x0D reads 2, and setting 1 gives 13 - 4 + 2 = 11
    ''' (0x0B) with Undershorts2 in bit 0 kept.
    ''' </summary>
    Property UniformSleeves2() As Integer
        Get
            Dim value1 As Integer = 0
            Dim part1 As Integer = 0
            part1 = playerDataBAL(172) Mod &H80
            Dim part2 As Integer = 0
            part2 = part1 Mod &H20
            Dim part3 As Integer = 0
            ' Mod 8 keeps bits 0-2, and division by 2 drops bit 0, leaving bits 1-2. Example: 0x87
            ' gives 7, then 3.
            part3 = part1 Mod 8
            value1 = part3 \ 2
            Return value1
        End Get
        Set(ByVal value As Integer)
            Dim value1 As Integer
            Dim part1 As Integer = 0
            part1 = playerDataBAL(172) Mod &H80
            Dim part2 As Integer = 0
            part2 = part1 Mod &H20
            Dim part3 As Integer = 0
            part3 = part1 Mod 8
            value1 = part3 \ 2
            ' Only 0 to 3 fit the two bits. Example: 4 on 0x01 gives 9, which reads 0 with bit 3
            ' set.
            playerDataBAL(172) = CByte(playerDataBAL(172) - value1 * 2 + value * 2)

        End Set
    End Property
End Class
