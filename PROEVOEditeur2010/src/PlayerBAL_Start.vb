Imports System.Text

''' <summary>
''' Reads and writes one player record held in playerDataBALStart, at fixed offsets. Nothing checks
''' the array length. The highest offset used is 218, so the array must hold at least 219 bytes;
''' with the initial empty array every property throws IndexOutOfRangeException. Many bytes pack
''' several fields. Setters change only their own bits by adding or subtracting the difference, so
''' bits that belong to other properties stay as they are.
''' </summary>
Public Class PlayerBAL_Start
    ''' <summary>
    ''' Public field, so callers can also read or replace it directly, and PlayerByte stores into
    ''' this same field. Each property decodes from whatever array the field points at when it is
    ''' called, and nothing decoded is cached, so swapping the array changes every later read at
    ''' once.
    ''' </summary>
    Public playerDataBALStart As Byte() = New Byte(-1) {}

    ''' <summary>
    ''' There is no getter. To get the edited record back, keep the array that was passed in or read
    ''' playerDataBALStart, because setters write straight into it.
    ''' </summary>
    Public WriteOnly Property PlayerByte() As Byte()
        Set(ByVal value As Byte())
            ' Keeps the reference, not a copy. Every setter changes the caller's array in place,
            ' and this class keeps nothing to restore from.
            playerDataBALStart = value
        End Set
    End Property

    '######################################
    ' props name
    '######################################
    Public ReadOnly Property PlayedID() As Integer
        Get
            ' Bytes 0-3 as an Int32 in machine byte order, little-endian on the usual Windows
            ' targets. No property writes these bytes.
            Return BitConverter.ToInt32(playerDataBALStart, 0)
        End Get
    End Property

    ''' <summary>
    ''' The getter decodes with a default UTF8Encoding, which puts U+FFFD in place of invalid byte
    ''' sequences instead of throwing, so a damaged record still yields a string.
    ''' </summary>
    Public Property PlayerName1() As String
        Get
            ' Bytes 4-49 (46 bytes) of UTF-8 text, zero padded; the text ends at the first zero
            ' byte.
            Return New System.Text.UTF8Encoding().GetString(playerDataBALStart, 4, 46).Split(Chr(0))(0)
        End Get
        Set(ByVal value As String)
            ' Clears the whole field first, so a shorter name leaves none of the old bytes behind.
            For i As Integer = 4 To 49
                ' Zero is the byte the getter splits on, so a cleared field reads back as an empty
                ' string, and a shorter name ends where its own bytes end.
                playerDataBALStart(i) = 0
            Next
            ' Only the whole characters whose UTF-8 form fits in the 46 bytes are kept, and
            ' non-ASCII characters take two or more, so a longer name is cut short and PlayerName2
            ' stays intact. A value of Nothing throws.
            Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, playerDataBALStart, 4, 46, True, 0, 0, False)

        End Set
    End Property

    ''' <summary>
    ''' A second name field, handled like PlayerName1 over its own 46 bytes. Its clear loop and
    ''' encoder limit both stop at 95, so bytes 4-49 of PlayerName1 are never touched from here.
    ''' </summary>
    Public Property PlayerName2() As String
        Get
            ' Bytes 50-95, same layout as PlayerName1.
            Return New System.Text.UTF8Encoding().GetString(playerDataBALStart, 50, 46).Split(Chr(0))(0)
        End Get
        Set(ByVal value As String)
            ' Covers 50 through 95 inclusive, the same 46 bytes the encoder call below is limited
            ' to.
            For i As Integer = 50 To 95
                playerDataBALStart(i) = 0
            Next
            ' Cut to the 46 bytes, so ShirtName at 96 stays intact.
            Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, playerDataBALStart, 50, 46, True, 0, 0, False)

        End Set
    End Property

    ''' <summary>
    ''' Sixteen bytes hold at most 16 ASCII characters, and fewer when a character needs two or more
    ''' UTF-8 bytes. The setter stores spaces as given while the getter trims them, so " AB " is
    ''' written with its spaces but reads back as "AB".
    ''' </summary>
    Public Property ShirtName() As String
        Get
            ' Bytes 96-111. The text is cut at the first zero byte, then spaces at either end are
            ' trimmed.
            Return New System.Text.UTF8Encoding().GetString(playerDataBALStart, 96, 16).Split(Chr(0))(0).Trim(" "c)
        End Get
        Set(ByVal value As String)
            ' Clears the whole 16-byte field, 96 through 111, so no tail of a longer earlier shirt
            ' name remains after a shorter one is written.
            For i As Integer = 96 To 111
                playerDataBALStart(i) = 0
            Next
            ' Cut to the 16 bytes, so CallName at 112 stays intact.
            Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, playerDataBALStart, 96, 16, True, 0, 0, False)
        End Set
    End Property

    ''' <summary>
    ''' Unlike most setters in this class, nothing of the old value is kept: both bytes at 112-113
    ''' are replaced together on every write.
    ''' </summary>
    Public Property CallName() As Integer
        Get
            ' Signed 16-bit value at 112-113. The setter copies only the low two bytes of the
            ' Int32, so 40000 reads back as -25536.
            Return BitConverter.ToInt16(playerDataBALStart, 112)
        End Get
        Set(ByVal value As Integer)

            ' On a little-endian machine the first two bytes of GetBytes are the low-order bytes,
            ' which is what ToInt16 reads back. Negative values round-trip: -2 is stored as 254
            ' then 255 and reads back as -2.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, playerDataBALStart, 112, 2)

        End Set
    End Property

    ''' <summary>
    ''' Reads -1 only when byte 115 is exactly 8; any other value reads as 0. Byte 115 is the same
    ''' byte Offset115 exposes.
    ''' </summary>
    Public Property ActiveCallname() As Integer
        '0 = off
        'On = -1
        Get
            ' Any byte other than 8 reads as off, including 0, 9 and 16.
            If playerDataBALStart(115) = 8 Then
                Return -1
            End If
            Return 0
        End Get
        Set(ByVal value As Integer)
            ' Only -1 and 0 change anything, and -1 adds 8 only while the byte is 0.
            If value = -1 And playerDataBALStart(115) <= 0 Then
                ' Example: byte 0 becomes 8 and reads back -1. A byte of 3 is above 0, so -1
                ' leaves it at 3 and the getter still returns 0.
                playerDataBALStart(115) += 8
            ElseIf value = 0 And playerDataBALStart(115) >= 8 Then
                ' Any byte of 8 or more loses 8 here. So 8 becomes 0 and reads off, and 12 becomes
                ' 4, which also reads off.
                playerDataBALStart(115) -= 8
            End If
        End Set
    End Property

    Public Property Spacing() As Integer
        Get
            ' Byte 114 stores the value minus one, so value must be 1-256. Example: byte 3 reads
            ' as 4.
            Return playerDataBALStart(114) + 1
        End Get
        Set(ByVal value As Integer)
            ' Example: 4 stores 3. A value of 0 gives -1 and a value of 257 gives 256, neither of
            ' which fits a Byte, so the conversion fails before anything is stored.
            playerDataBALStart(114) = value - 1
        End Set
    End Property
    ''' <summary>
    ''' Byte 116 packs three fields: bit 0 is the foot (1 = Left), bits 1-4 FreeKickStyle, bits 5-7
    ''' PenaltyKickStyle. The Mod 32 step does not change the Mod 2 result.
    ''' </summary>
    Public Property StrongerFoot() As String

        '32*n = dead spaced

        Get
            Dim Temp1 As Integer = playerDataBALStart(116) Mod 32

            Dim Temp2 As Integer = Temp1 Mod 2

            ' Example: byte 69 = 64 + 4 + 1 gives 69 Mod 32 = 5 and 5 Mod 2 = 1, so "Left". Byte
            ' 68 gives 4 and then 0, so "Right".
            If Temp2 > 0 Then
                Return "Left"
            End If
            Return "Right"
        End Get
        Set(ByVal value As String)
            ' Same two-step test as the getter, so Temp2 holds the current bit 0 and decides
            ' whether the byte has to move.
            Dim Temp1 As Integer = playerDataBALStart(116) Mod 32

            Dim Temp2 As Integer = Temp1 Mod 2
            ' The byte moves by 1 only when bit 0 has to change, so both kick styles stay intact.
            If value = "Right" Then
                If Temp2 > 0 Then
                    ' Example: 69 becomes 68. FreeKickStyle (68 Mod 32 \ 2 = 2, read as 3) and
                    ' PenaltyKickStyle (68 \ 32 = 2, read as 3) keep their values.
                    playerDataBALStart(116) -= 1
                End If
            Else
                ' Any value that does not equal "Right", Nothing included, lands in this branch
                ' and makes the foot Left. Bit 0 is clear here, so adding 1 cannot carry into
                ' FreeKickStyle; for example 68 becomes 69.
                If Temp2 <= 0 Then
                    playerDataBALStart(116) += 1
                End If
            End If

        End Set
    End Property
    '######################################
    ' props perso
    '###################################### 
    Public Property Nationality() As Integer
        Get
            'Country

            Dim Checker As Integer = BitConverter.ToUInt16(playerDataBALStart, 216)
            Dim Temp As Integer

            ' Temp2 keeps the low 13 bits (0-8191) and Temp3 the low 12 bits (0-4095) of the same
            ' little-endian word. The branches below choose between the whole word, Temp2 and
            ' Temp3.
            Dim Temp2 As Integer = BitConverter.ToUInt16(playerDataBALStart, 216) Mod 8192
            Dim Temp3 As Integer = BitConverter.ToUInt16(playerDataBALStart, 216) Mod 4096
            Dim Temp4 As Integer = Temp2 \ 4096


            ' A 16-bit word at 216 of at most 5647 is returned whole. Above 5647 the nationality
            ' comes from the low 13 bits when they exceed 4136, otherwise from the low 12 bits,
            ' and the bits above stay for other data. Examples: 12345 Mod 8192 = 4153, which is
            ' returned; 8200 Mod 8192 = 8, so 8200 Mod 4096 = 8 is returned.
            If Checker <= 5647 And Temp2 < 4137 Then
                ' For a word of at most 5647, this branch and the next both return the whole word,
                ' so the 4136 test only matters above 5647. Example: 5000 returns 5000.
                Return Checker
            ElseIf Checker <= 5647 And Temp2 > 4136 Then
                Return Checker 'ou autre, déjà testé
            ElseIf Checker > 5647 And Temp2 > 4136 Then
                ' Example: 12392 = 8192 + 4200 gives Temp2 = 4200, which is above 4136, so 4200 is
                ' returned and bit 13 upward is left out.
                Return Temp2
            ElseIf Checker > 5647 And Temp2 < 4137 Then
                ' Example: 12308 = 8192 + 4096 + 20 gives Temp2 = 4116, which is not above 4136,
                ' so the 12-bit Temp3 of 20 is returned and bit 12 is left out as well.
                Return Temp3
            End If

            Return Temp


        End Get
        Set(ByVal value As Integer)

            ' Reads the current word so the bits above the chosen width can be carried into the
            ' new word.
            Dim Checker As Integer = BitConverter.ToUInt16(playerDataBALStart, 216)

            Dim Temp2 As Integer = BitConverter.ToUInt16(playerDataBALStart, 216) Mod 8192
            Dim Temp3 As Integer = BitConverter.ToUInt16(playerDataBALStart, 216) Mod 4096
            Dim Temp4 As Integer = Temp2 \ 4096


            ' The setter picks the field width from the current word by the same tests as the
            ' getter, so the bits above that width survive. Example: word 8200 with value 100
            ' gives 8200 - 8 + 100 = 8292. For words up to 5647 the value replaces the whole word.
            ' Only the low two bytes of the Int32 are copied.
            If Checker <= 5647 And Temp2 < 4137 Then
                ' The value replaces both bytes, so any upper bits the old word had are gone.
                ' Values up to 5647 read back unchanged, because the getter then returns the whole
                ' word. Example: word 300 with value 250 stores 250.
                Buffer.BlockCopy(BitConverter.GetBytes(value), 0, playerDataBALStart, 216, 2)
            ElseIf Checker <= 5647 And Temp2 > 4136 Then
                Buffer.BlockCopy(BitConverter.GetBytes(value), 0, playerDataBALStart, 216, 2)
            ElseIf Checker > 5647 And Temp2 > 4136 Then
                ' Example: word 12392 with value 50 gives 12392 - 4200 + 50 = 8242. The getter
                ' then finds 8242 Mod 8192 = 50, which is not above 4136, so it takes the 12-bit
                ' branch and reads 8242 Mod 4096 = 50.
                Buffer.BlockCopy(BitConverter.GetBytes(Checker - Temp2 + value), 0, playerDataBALStart, 216, 2)
            ElseIf Checker > 5647 And Temp2 < 4137 Then
                ' Example: word 12308 with value 30 gives 12308 - 20 + 30 = 12318. Its low 13
                ' bits, 4126, send the getter to the 12-bit branch, which reads 30.
                Buffer.BlockCopy(BitConverter.GetBytes(Checker - Temp3 + value), 0, playerDataBALStart, 216, 2)

            End If

        End Set
    End Property

    Public Property Age() As Integer
        Get
            ' Byte 218 stores the age minus 15, so 12 reads as 27. The setter needs 15-270.
            Return playerDataBALStart(218) + 15
        End Get
        Set(ByVal value As Integer)
            playerDataBALStart(218) = value - 15
        End Set
    End Property

    Public Property Height() As Integer
        Get
            ' Byte 160 holds the height minus 148. A byte above 57 is read as having 64 added, and
            ' the setter keeps that 64. Example: 30 and 94 both read as 178. Values 148-205 read
            ' back unchanged.
            If playerDataBALStart(160) <= 57 Then
                Return playerDataBALStart(160) + 148
            Else
                Return playerDataBALStart(160) + 148 - 64
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(160) <= 57 Then
                ' Example: byte 30 set to 185 stores 37, which reads back as 185.
                playerDataBALStart(160) = value - 148
            Else
                ' The 64 taken from the old byte is put back on top. Example: byte 94 set to 180
                ' stores 180 - 148 + 64 = 96, which still reads as 180.
                playerDataBALStart(160) = value - 148 + 64
            End If
        End Set
    End Property

    Public Property Weight() As Integer
        'Dump rip offset 161 : prob signed byte = s8
        Get
            ' Weight sits in bits 0-6 of byte 161 (0-127). Bit 7 is Untucked_shirt, and the setter
            ' keeps it.
            If playerDataBALStart(161) <= 127 Then
                Return playerDataBALStart(161)
            Else
                Return playerDataBALStart(161) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(161) <= 127 Then
                ' Value must stay within 0-127 in this branch. A value of 128 or more would set
                ' bit 7 and make Untucked_shirt read True.
                playerDataBALStart(161) = value
            Else
                ' Example: byte 200 (shirt untucked, weight 72) set to 75 stores 203, so
                ' Untucked_shirt still reads True.
                playerDataBALStart(161) = value + 128
            End If
        End Set
    End Property

    Public Property Injury() As String
        Get
            ' Bits 6-7 of byte 144: 0 is C, 1 is B, 2 is A, and 3 also reads as C.
            Dim Temp1 As Integer = playerDataBALStart(144) \ 64

            If Temp1 = 0 Then Return "C"
            If Temp1 = 1 Then Return "B"
            If Temp1 = 2 Then Return "A"

            Return "C"
        End Get
        Set(ByVal value As String)
            Dim Temp1 As Integer = playerDataBALStart(144) \ 64

            ' Replaces only bits 6-7. An unknown string leaves the byte as it is.
            If value = "C" Then
                ' Example: byte 200 = 3 * 64 + 8 has Temp1 = 3, and "C" gives 200 - 192 = 8. Bits
                ' 0-5 are kept, so WeakFootFreq still reads 2.
                playerDataBALStart(144) = playerDataBALStart(144) - Temp1 * 64 + (0)

            ElseIf value = "B" Then
                ' Example: byte 200 with "B" gives 200 - 192 + 64 = 72, with WeakFootFreq bits 3-5
                ' unchanged.
                playerDataBALStart(144) = playerDataBALStart(144) - Temp1 * 64 + (64)
            ElseIf value = "A" Then
                ' Example: byte 8 (code 0) with "A" gives 8 - 0 + 128 = 136.
                playerDataBALStart(144) = playerDataBALStart(144) - Temp1 * 64 + (128)
            End If



        End Set
    End Property

    Public Property GrowthType() As Integer
        Get
            ' The whole of byte 150, 0-255.
            Return playerDataBALStart(150)
        End Get
        Set(ByVal value As Integer)
            ' No masking is done: any Integer outside 0-255 fails the conversion to Byte, so the
            ' byte is left as it was.
            playerDataBALStart(150) = value
        End Set
    End Property

    Public Property Reputation() As Integer
        Get
            ' The Mod chain reduces to byte 149 Mod 8, so Reputation is bits 0-2 (0-7). The setter
            ' replaces only bits 0-2 of byte 149, which also holds Cruyff_Turn (bit 5) and FlipFlap
            ' (bit 6).
            Dim Temp1 As Integer = playerDataBALStart(149) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16
            ' Example: byte 101 = 64 + 32 + 5 reads Reputation 5, and FlipFlap and Cruyff_Turn
            ' both read True from the same byte.
            Dim Temp5 As Integer = Temp4 Mod 8

            ''32*n = dead spaced
            Return Temp5
        End Get
        Set(ByVal value As Integer)
            ''32*n = dead spaced
            playerDataBALStart(149) = playerDataBALStart(149) - playerDataBALStart(149) Mod 8 + value
        End Set

    End Property


    '######################################
    ' props skills
    '######################################
    Public Property Attack() As Integer
        Get
            ' Bytes 118-143 each hold an ability in the low bits and a flag in bit 7 (128), read
            ' by the matching position or special skill (here GK). A byte above 99 is taken as
            ' flag set, so abilities must stay within 0-99. Example: 203 reads as 75 with the flag
            ' set.
            If playerDataBALStart(118) <= 99 Then
                Return playerDataBALStart(118)
            Else
                Return playerDataBALStart(118) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            ' The setter keeps the current flag and stores value + 128 while the flag is set. A
            ' value of 100-127 stored with the flag clear would read back as flagged.
            If playerDataBALStart(118) <= 99 Then
                ' Example: byte 75 set to 80 stores 80, and GK stays off.
                playerDataBALStart(118) = value
            Else
                ' Example: byte 203 (GK on, Attack 75) set to 80 stores 208, so GK stays on.
                playerDataBALStart(118) = value + 128
            End If

        End Set
    End Property

    Public Property Defence() As Integer
        Get
            ' Byte 119 uses the same scheme as Attack, with bit 7 as CWP. Example: 198 reads as 70
            ' with CWP set.
            If playerDataBALStart(119) <= 99 Then
                Return playerDataBALStart(119)
            Else
                Return playerDataBALStart(119) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(119) <= 99 Then
                ' Stored as given while CWP is off. Example: byte 70 set to 65 stores 65.
                playerDataBALStart(119) = value
            Else
                ' Example: byte 198 set to 60 stores 188, so CWP survives.
                playerDataBALStart(119) = value + 128
            End If

        End Set
    End Property

    Public Property BodyBalance() As Integer
        Get
            ' Byte 120 uses the Attack scheme, with bit 7 as CB. Example: 200 reads as 72 with CB
            ' set.
            If playerDataBALStart(120) <= 99 Then
                Return playerDataBALStart(120)
            Else
                Return playerDataBALStart(120) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(120) <= 99 Then
                playerDataBALStart(120) = value
            Else
                ' Example: byte 200 set to 90 stores 218, which still reads CB on.
                playerDataBALStart(120) = value + 128
            End If

        End Set
    End Property

    Public Property Stamina() As Integer
        Get
            ' Byte 121 uses the Attack scheme, with bit 7 as SB. Example: 213 reads as 85 with SB
            ' set.
            If playerDataBALStart(121) <= 99 Then
                Return playerDataBALStart(121)
            Else
                Return playerDataBALStart(121) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(121) <= 99 Then
                playerDataBALStart(121) = value
            Else
                ' Example: byte 213 set to 70 stores 198, so SB stays on.
                playerDataBALStart(121) = value + 128
            End If

        End Set
    End Property

    Public Property TopSpeed() As Integer
        Get
            ' Byte 122 uses the Attack scheme, with bit 7 as DMF. Example: 218 reads as 90 with
            ' DMF set.
            If playerDataBALStart(122) <= 99 Then
                Return playerDataBALStart(122)
            Else
                Return playerDataBALStart(122) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(122) <= 99 Then
                playerDataBALStart(122) = value
            Else
                ' Example: byte 218 set to 55 stores 183, keeping DMF.
                playerDataBALStart(122) = value + 128
            End If

        End Set
    End Property

    Public Property Acceleration() As Integer
        Get
            ' Byte 123 uses the Attack scheme, with bit 7 as WB. Example: 205 reads as 77 with WB
            ' set.
            If playerDataBALStart(123) <= 99 Then
                Return playerDataBALStart(123)
            Else
                Return playerDataBALStart(123) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(123) <= 99 Then
                playerDataBALStart(123) = value
            Else
                ' Example: byte 205 set to 80 stores 208, keeping WB.
                playerDataBALStart(123) = value + 128
            End If

        End Set
    End Property

    Public Property Response() As Integer
        Get
            ' Byte 124 uses the Attack scheme, with bit 7 as CMF. Example: 190 reads as 62 with
            ' CMF set.
            If playerDataBALStart(124) <= 99 Then
                Return playerDataBALStart(124)
            Else
                Return playerDataBALStart(124) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(124) <= 99 Then
                playerDataBALStart(124) = value
            Else
                ' Example: byte 190 set to 75 stores 203, keeping CMF.
                playerDataBALStart(124) = value + 128
            End If

        End Set
    End Property 'dump rip offset 124 (skills)

    Public Property Agility() As Integer
        Get
            ' Byte 125 uses the Attack scheme, with bit 7 as SMF. Example: 196 reads as 68 with
            ' SMF set.
            If playerDataBALStart(125) <= 99 Then
                Return playerDataBALStart(125)
            Else
                Return playerDataBALStart(125) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(125) <= 99 Then
                playerDataBALStart(125) = value
            Else
                ' Example: byte 196 set to 70 stores 198, keeping SMF.
                playerDataBALStart(125) = value + 128
            End If

        End Set
    End Property

    Public Property DribbleAcc() As Integer
        Get
            ' Byte 126 uses the Attack scheme, with bit 7 as AMF. Example: 222 reads as 94 with
            ' AMF set.
            If playerDataBALStart(126) <= 99 Then
                Return playerDataBALStart(126)
            Else
                Return playerDataBALStart(126) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(126) <= 99 Then
                playerDataBALStart(126) = value
            Else
                ' Example: byte 222 set to 88 stores 216, keeping AMF.
                playerDataBALStart(126) = value + 128
            End If

        End Set
    End Property

    Public Property DribbleSpeed() As Integer
        Get
            ' Byte 127 uses the Attack scheme, with bit 7 as WF. Example: 211 reads as 83 with WF
            ' set.
            If playerDataBALStart(127) <= 99 Then
                Return playerDataBALStart(127)
            Else
                Return playerDataBALStart(127) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(127) <= 99 Then
                playerDataBALStart(127) = value
            Else
                ' Example: byte 211 set to 90 stores 218, keeping WF.
                playerDataBALStart(127) = value + 128
            End If

        End Set
    End Property

    Public Property ShortPassAcc() As Integer
        Get
            ' Byte 128 uses the Attack scheme, with bit 7 as SS. Example: 208 reads as 80 with SS
            ' set.
            If playerDataBALStart(128) <= 99 Then
                Return playerDataBALStart(128)
            Else
                Return playerDataBALStart(128) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(128) <= 99 Then
                playerDataBALStart(128) = value
            Else
                ' Example: byte 208 set to 77 stores 205, keeping SS.
                playerDataBALStart(128) = value + 128
            End If
        End Set
    End Property

    Public Property ShortPassSpeed() As Integer
        Get
            ' Byte 129 uses the Attack scheme, with bit 7 as CF. Example: 193 reads as 65 with CF
            ' set.
            If playerDataBALStart(129) <= 99 Then
                Return playerDataBALStart(129)
            Else
                Return playerDataBALStart(129) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(129) <= 99 Then
                playerDataBALStart(129) = value
            Else
                ' Example: byte 193 set to 72 stores 200, keeping CF.
                playerDataBALStart(129) = value + 128
            End If



        End Set
    End Property

    Public Property LongPassAcc() As Integer
        Get
            ' Byte 130 uses the Attack scheme, with bit 7 as Penalties. Example: 187 reads as 59
            ' with Penalties set.
            If playerDataBALStart(130) <= 99 Then
                Return playerDataBALStart(130)
            Else
                Return playerDataBALStart(130) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(130) <= 99 Then
                playerDataBALStart(130) = value
            Else
                ' Example: byte 187 set to 81 stores 209, keeping Penalties.
                playerDataBALStart(130) = value + 128
            End If

        End Set
    End Property

    Public Property LongPassSpeed() As Integer
        Get
            ' Byte 131 uses the Attack scheme, with bit 7 as Centre. Example: 199 reads as 71 with
            ' Centre set.
            If playerDataBALStart(131) <= 99 Then
                Return playerDataBALStart(131)
            Else
                Return playerDataBALStart(131) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(131) <= 99 Then
                playerDataBALStart(131) = value
            Else
                ' Example: byte 199 set to 66 stores 194, keeping Centre.
                playerDataBALStart(131) = value + 128
            End If

        End Set
    End Property

    Public Property ShootAcc() As Integer
        Get
            ' Byte 132 uses the Attack scheme, with bit 7 as Dribbling. Example: 216 reads as 88
            ' with Dribbling set.
            If playerDataBALStart(132) <= 99 Then
                Return playerDataBALStart(132)
            Else
                Return playerDataBALStart(132) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(132) <= 99 Then
                playerDataBALStart(132) = value
            Else
                ' Example: byte 216 set to 90 stores 218, keeping Dribbling.
                playerDataBALStart(132) = value + 128
            End If

        End Set
    End Property

    Public Property ShootPower() As Integer
        Get
            ' Byte 133 uses the Attack scheme, with bit 7 as TacticalDribbling. Example: 220 reads
            ' as 92 with the flag set.
            If playerDataBALStart(133) <= 99 Then
                Return playerDataBALStart(133)
            Else
                Return playerDataBALStart(133) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(133) <= 99 Then
                playerDataBALStart(133) = value
            Else
                ' Example: byte 220 set to 85 stores 213, keeping TacticalDribbling.
                playerDataBALStart(133) = value + 128
            End If

        End Set
    End Property

    Public Property ShootTechnique() As Integer
        Get
            ' Byte 134 uses the Attack scheme, with bit 7 as Positionning. Example: 202 reads as
            ' 74 with Positionning set.
            If playerDataBALStart(134) <= 99 Then
                Return playerDataBALStart(134)
            Else
                Return playerDataBALStart(134) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(134) <= 99 Then
                playerDataBALStart(134) = value
            Else
                ' Example: byte 202 set to 80 stores 208, keeping Positionning.
                playerDataBALStart(134) = value + 128
            End If

        End Set
    End Property

    Public Property FKAcc() As Integer
        Get
            ' Byte 135 uses the Attack scheme, with bit 7 as Reaction. Example: 191 reads as 63
            ' with Reaction set.
            If playerDataBALStart(135) <= 99 Then
                Return playerDataBALStart(135)
            Else
                Return playerDataBALStart(135) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(135) <= 99 Then
                playerDataBALStart(135) = value
            Else
                ' Example: byte 191 set to 70 stores 198, keeping Reaction.
                playerDataBALStart(135) = value + 128
            End If

        End Set
    End Property

    Public Property Swerve() As Integer
        Get
            ' Byte 136 uses the Attack scheme, with bit 7 as Playmaking. Example: 209 reads as 81
            ' with Playmaking set.
            If playerDataBALStart(136) <= 99 Then
                Return playerDataBALStart(136)
            Else
                Return playerDataBALStart(136) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(136) <= 99 Then
                playerDataBALStart(136) = value
            Else
                ' Example: byte 209 set to 60 stores 188, keeping Playmaking.
                playerDataBALStart(136) = value + 128
            End If

        End Set
    End Property

    Public Property Header() As Integer
        Get
            ' Byte 137 uses the Attack scheme, with bit 7 as Passing. Example: 204 reads as 76
            ' with Passing set.
            If playerDataBALStart(137) <= 99 Then
                Return playerDataBALStart(137)
            Else
                Return playerDataBALStart(137) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(137) <= 99 Then
                playerDataBALStart(137) = value
            Else
                ' Example: byte 204 set to 82 stores 210, keeping Passing.
                playerDataBALStart(137) = value + 128
            End If

        End Set
    End Property

    Public Property Jump() As Integer
        Get
            ' Byte 138 uses the Attack scheme, with bit 7 as Scoring. Example: 195 reads as 67
            ' with Scoring set.
            If playerDataBALStart(138) <= 99 Then
                Return playerDataBALStart(138)
            Else
                Return playerDataBALStart(138) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(138) <= 99 Then
                playerDataBALStart(138) = value
            Else
                ' Example: byte 195 set to 74 stores 202, keeping Scoring.
                playerDataBALStart(138) = value + 128
            End If

        End Set
    End Property

    Public Property TeamWork() As Integer
        Get
            ' Byte 139 uses the Attack scheme, with bit 7 as Shot1on1. Example: 207 reads as 79
            ' with Shot1on1 set.
            If playerDataBALStart(139) <= 99 Then
                Return playerDataBALStart(139)
            Else
                Return playerDataBALStart(139) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(139) <= 99 Then
                playerDataBALStart(139) = value
            Else
                ' Example: byte 207 set to 68 stores 196, keeping Shot1on1.
                playerDataBALStart(139) = value + 128
            End If

        End Set
    End Property

    Public Property Technique() As Integer
        Get
            ' Byte 140 uses the Attack scheme, with bit 7 as PostPlayer. Example: 214 reads as 86
            ' with PostPlayer set.
            If playerDataBALStart(140) <= 99 Then
                Return playerDataBALStart(140)
            Else
                Return playerDataBALStart(140) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(140) <= 99 Then
                playerDataBALStart(140) = value
            Else
                ' Example: byte 214 set to 90 stores 218, keeping PostPlayer.
                playerDataBALStart(140) = value + 128
            End If

        End Set
    End Property

    Public Property Aggression() As Integer
        Get
            ' Byte 141 uses the Attack scheme, with bit 7 as DFPositionning. Example: 189 reads as
            ' 61 with the flag set.
            If playerDataBALStart(141) <= 99 Then
                Return playerDataBALStart(141)
            Else
                Return playerDataBALStart(141) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(141) <= 99 Then
                playerDataBALStart(141) = value
            Else
                ' Example: byte 189 set to 75 stores 203, keeping DFPositionning.
                playerDataBALStart(141) = value + 128
            End If

        End Set
    End Property

    Public Property Mentality() As Integer
        Get
            ' Byte 142 uses the Attack scheme, with bit 7 as ShootFromDistance. Example: 201 reads
            ' as 73 with the flag set.
            If playerDataBALStart(142) <= 99 Then
                Return playerDataBALStart(142)
            Else
                Return playerDataBALStart(142) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(142) <= 99 Then
                playerDataBALStart(142) = value
            Else
                ' Example: byte 201 set to 80 stores 208, keeping ShootFromDistance.
                playerDataBALStart(142) = value + 128
            End If

        End Set
    End Property

    Public Property GKSkill() As Integer
        Get
            ' Byte 143 uses the Attack scheme, with bit 7 as Side. Example: 178 reads as 50 with
            ' Side set.
            If playerDataBALStart(143) <= 99 Then
                Return playerDataBALStart(143)
            Else
                Return playerDataBALStart(143) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(143) <= 99 Then
                playerDataBALStart(143) = value
            Else
                ' Example: byte 178 set to 95 stores 223, keeping Side.
                playerDataBALStart(143) = value + 128
            End If

        End Set
    End Property

    ''' <summary>
    ''' Byte 145 packs three fields. Bits 0-2 hold ConditionFitness and bits 3-5 WeakFootAcc, each
    ''' stored minus one (1-8); bits 6-7 hold FavouredSide. The Mod 64 step does not change the Mod
    ''' 8 result. Example: 83 = 64 + 2 * 8 + 3 gives ConditionFitness 4, WeakFootAcc 3 and
    ''' FavouredSide code 1.
    ''' </summary>
    Public Property ConditionFitness() As Integer
        Get
            Dim Temp1 As Integer = playerDataBALStart(145) Mod 64
            Dim Temp2 As Integer = Temp1 Mod 8

            Return Temp2 + 1 ''32*n = dead spaced
        End Get
        Set(ByVal value As Integer)

            ' Value must be 1-8, or it carries into the WeakFootAcc bits.
            Dim Temp1 As Integer = playerDataBALStart(145) Mod 64
            ' Example: byte 83 with value 6 has Temp2 = 3, so 83 - 3 + 5 = 85. That keeps
            ' WeakFootAcc 3 and FavouredSide code 1.
            Dim Temp2 As Integer = Temp1 Mod 8
            '32*n = dead spaced
            playerDataBALStart(145) = playerDataBALStart(145) - (Temp2) * 1 + (value - 1) * 1

        End Set
    End Property

    Public Property WeakFootAcc() As Integer
        Get
            Dim Temp1 As Integer = playerDataBALStart(145) Mod 64
            Dim Temp2 As Integer = Temp1 \ 8

            Return Temp2 + 1 ''32*n = dead spaced
        End Get
        Set(ByVal value As Integer)

            ' Replaces only bits 3-5. Value must be 1-8, or it carries into the FavouredSide bits.
            Dim Temp1 As Integer = playerDataBALStart(145) Mod 64
            ' Example: byte 83 with value 5 has Temp2 = 2, so 83 - 16 + 32 = 99, which puts 4 in
            ' bits 3-5 and reads back as 5.
            Dim Temp2 As Integer = Temp1 \ 8
            '32*n = dead spaced
            playerDataBALStart(145) = playerDataBALStart(145) - Temp2 * 8 + (value - 1) * 8
        End Set
    End Property

    ''' <summary>
    ''' Bits 3-5 of byte 144, stored minus one (1-8). Bits 6-7 of the same byte are Injury, and a
    ''' value over 8 carries into them.
    ''' </summary>
    Public Property WeakFootFreq() As Integer
        Get
            Dim Temp1 As Integer = playerDataBALStart(144) Mod 64
            ' Example: byte 200 = 128 + 64 + 8 gives 200 Mod 64 = 8 and 8 \ 8 = 1, so 2, with
            ' Injury code 3 above. No property here reads bits 0-2 of byte 144, and the setter
            ' keeps them.
            Dim Temp2 As Integer = Temp1 \ 8

            Return Temp2 + 1 ''32*n = dead spaced
        End Get
        Set(ByVal value As Integer)

            Dim Temp1 As Integer = playerDataBALStart(144) Mod 64
            ' Example: byte 200 set to 4 gives 200 - 8 + 24 = 216, with the Injury bits unchanged.
            Dim Temp2 As Integer = Temp1 \ 8
            '32*n = dead spaced
            playerDataBALStart(144) = playerDataBALStart(144) - Temp2 * 8 + (value - 1) * 8
        End Set
    End Property

    '######################################
    ' props positions
    '###################################### 
    Public Property GK() As Boolean
        Get
            ' Positions GK to CF use the flag of bytes 118-129, paired in order with Attack to
            ' ShortPassSpeed. The test is > 99 rather than bit 7, and the two agree while Attack
            ' stays within 0-99.
            If playerDataBALStart(118) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            ' Adds or removes 128 only when the state changes, leaving the ability in the low bits
            ' alone.
            If value = True AndAlso playerDataBALStart(118) <= 99 Then
                ' Example: byte 75 (Attack 75) becomes 203 and Attack still reads 75. Setting
                ' False takes it back to 75.
                playerDataBALStart(118) += 128
            ElseIf value = False AndAlso playerDataBALStart(118) > 99 Then
                playerDataBALStart(118) -= 128
            End If
        End Set
    End Property 'dump rip offset 118/119/120/121/122/123/124/125/126/127/128/129 (positions)

    ''' <summary>
    ''' Flag in byte 119, shared with Defence.
    ''' </summary>
    Public Property CWP() As Boolean
        Get
            If playerDataBALStart(119) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True AndAlso playerDataBALStart(119) <= 99 Then
                ' Example: Defence 70 (byte 70) becomes 198 and still reads 70 through Defence.
                playerDataBALStart(119) += 128
            ElseIf value = False AndAlso playerDataBALStart(119) > 99 Then
                playerDataBALStart(119) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag in byte 120, shared with BodyBalance.
    ''' </summary>
    Public Property CB() As Boolean
        Get
            If playerDataBALStart(120) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True AndAlso playerDataBALStart(120) <= 99 Then
                ' Example: BodyBalance 72 (byte 72) becomes 200. Clearing returns it to 72.
                playerDataBALStart(120) += 128
            ElseIf value = False AndAlso playerDataBALStart(120) > 99 Then
                playerDataBALStart(120) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag in byte 121, shared with Stamina.
    ''' </summary>
    Public Property SB() As Boolean
        Get
            If playerDataBALStart(121) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True AndAlso playerDataBALStart(121) <= 99 Then
                ' Example: Stamina 85 (byte 85) becomes 213.
                playerDataBALStart(121) += 128
            ElseIf value = False AndAlso playerDataBALStart(121) > 99 Then
                playerDataBALStart(121) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag in byte 122, shared with TopSpeed.
    ''' </summary>
    Public Property DMF() As Boolean
        Get
            If playerDataBALStart(122) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True AndAlso playerDataBALStart(122) <= 99 Then
                ' Example: TopSpeed 90 (byte 90) becomes 218.
                playerDataBALStart(122) += 128
            ElseIf value = False AndAlso playerDataBALStart(122) > 99 Then
                playerDataBALStart(122) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag in byte 123, shared with Acceleration.
    ''' </summary>
    Public Property WB() As Boolean
        Get
            If playerDataBALStart(123) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True AndAlso playerDataBALStart(123) <= 99 Then
                ' Example: Acceleration 77 (byte 77) becomes 205.
                playerDataBALStart(123) += 128
            ElseIf value = False AndAlso playerDataBALStart(123) > 99 Then
                playerDataBALStart(123) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag in byte 124, shared with Response.
    ''' </summary>
    Public Property CMF() As Boolean
        Get
            If playerDataBALStart(124) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True AndAlso playerDataBALStart(124) <= 99 Then
                ' Example: Response 62 (byte 62) becomes 190.
                playerDataBALStart(124) += 128
            ElseIf value = False AndAlso playerDataBALStart(124) > 99 Then
                playerDataBALStart(124) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag in byte 125, shared with Agility.
    ''' </summary>
    Public Property SMF() As Boolean
        Get
            If playerDataBALStart(125) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True AndAlso playerDataBALStart(125) <= 99 Then
                ' Example: Agility 68 (byte 68) becomes 196.
                playerDataBALStart(125) += 128
            ElseIf value = False AndAlso playerDataBALStart(125) > 99 Then
                playerDataBALStart(125) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag in byte 126, shared with DribbleAcc.
    ''' </summary>
    Public Property AMF() As Boolean
        Get
            If playerDataBALStart(126) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True AndAlso playerDataBALStart(126) <= 99 Then
                ' Example: DribbleAcc 94 (byte 94) becomes 222.
                playerDataBALStart(126) += 128
            ElseIf value = False AndAlso playerDataBALStart(126) > 99 Then
                playerDataBALStart(126) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag in byte 127, shared with DribbleSpeed.
    ''' </summary>
    Public Property WF() As Boolean
        Get
            If playerDataBALStart(127) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True AndAlso playerDataBALStart(127) <= 99 Then
                ' Example: DribbleSpeed 83 (byte 83) becomes 211.
                playerDataBALStart(127) += 128
            ElseIf value = False AndAlso playerDataBALStart(127) > 99 Then
                playerDataBALStart(127) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag in byte 128, shared with ShortPassAcc.
    ''' </summary>
    Public Property SS() As Boolean
        Get
            If playerDataBALStart(128) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True AndAlso playerDataBALStart(128) <= 99 Then
                ' Example: ShortPassAcc 80 (byte 80) becomes 208.
                playerDataBALStart(128) += 128
            ElseIf value = False AndAlso playerDataBALStart(128) > 99 Then
                playerDataBALStart(128) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag in byte 129, shared with ShortPassSpeed.
    ''' </summary>
    Public Property CF() As Boolean
        Get
            If playerDataBALStart(129) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True AndAlso playerDataBALStart(129) <= 99 Then
                ' Example: ShortPassSpeed 65 (byte 65) becomes 193.
                playerDataBALStart(129) += 128
            ElseIf value = False AndAlso playerDataBALStart(129) > 99 Then
                playerDataBALStart(129) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 117 packs three fields. Bits 4-7 hold the registered position code; 0, the unnamed code
    ''' 1 and 13-15 all read as "GK". Bits 2-3 hold DropKickStyle and bits 0-1 DribblingStyle.
    ''' Example: 53 = 3 * 16 + 5 reads as CB with DribblingStyle 2 and DropKickStyle 2.
    ''' </summary>
    Public Property Registered() As String
        Get
            Dim Temp As Integer = playerDataBALStart(117) \ 16

            If Temp = 0 Then Return "GK"
            If Temp = 2 Then Return "SWP"
            If Temp = 3 Then Return "CB"
            If Temp = 4 Then Return "SB"
            If Temp = 5 Then Return "DMF"
            If Temp = 6 Then Return "WB"
            If Temp = 7 Then Return "CMF"
            If Temp = 8 Then Return "SMF"
            If Temp = 9 Then Return "AMF"
            If Temp = 10 Then Return "WF"
            If Temp = 11 Then Return "SS"
            If Temp = 12 Then Return "CF"
            Return "GK"
        End Get
        Set(ByVal value As String)
            ' Replaces only the high nibble (code * 16) and keeps both styles. An unknown string
            ' leaves the byte unchanged.
            Dim Temp As Integer = playerDataBALStart(117) \ 16

            If value = "GK" Then
                playerDataBALStart(117) = playerDataBALStart(117) - Temp * 16 + (0)

            ElseIf value = "SWP" Then
                ' SWP writes code 2 (32). No branch writes code 1 (16), so that code only comes
                ' from the record itself.
                playerDataBALStart(117) = playerDataBALStart(117) - Temp * 16 + (32)
            ElseIf value = "CB" Then
                ' Example: byte 53 (CB) set to "CMF" gives 53 - 48 + 112 = 117, keeping both
                ' styles.
                playerDataBALStart(117) = playerDataBALStart(117) - Temp * 16 + (48)
            ElseIf value = "SB" Then
                playerDataBALStart(117) = playerDataBALStart(117) - Temp * 16 + (64)
            ElseIf value = "DMF" Then
                playerDataBALStart(117) = playerDataBALStart(117) - Temp * 16 + (80)
            ElseIf value = "WB" Then
                playerDataBALStart(117) = playerDataBALStart(117) - Temp * 16 + (96)
            ElseIf value = "CMF" Then
                playerDataBALStart(117) = playerDataBALStart(117) - Temp * 16 + (112)
            ElseIf value = "SMF" Then
                playerDataBALStart(117) = playerDataBALStart(117) - Temp * 16 + (128)
            ElseIf value = "AMF" Then
                playerDataBALStart(117) = playerDataBALStart(117) - Temp * 16 + (144)
            ElseIf value = "WF" Then
                playerDataBALStart(117) = playerDataBALStart(117) - Temp * 16 + (160)
            ElseIf value = "SS" Then
                playerDataBALStart(117) = playerDataBALStart(117) - Temp * 16 + (176)
            ElseIf value = "CF" Then
                ' CF writes code 12 (192), the highest code this setter produces, so codes 13-15
                ' never come from here.
                playerDataBALStart(117) = playerDataBALStart(117) - Temp * 16 + (192)

            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 6-7 of byte 145 are relative to StrongerFoot (bit 0 of byte 116): 0 is the stronger
    ''' foot's side, 1 the other side, 2 Both, and 3 reads as "Nothing". Set StrongerFoot before
    ''' FavouredSide, because changing the foot afterwards flips the side reported here.
    ''' </summary>
    Public Property FavouredSide() As String
        Get
            Dim RemainingOpposite As String
            Dim Temp2 As Integer = 0
            ' Mod 32 then Mod 2 isolates bit 0 of byte 116, the same test StrongerFoot uses.
            Temp2 = playerDataBALStart(116) Mod 32
            Dim Temp1 As Integer = 0
            Temp1 = Temp2 Mod 2 '0 = right
            Dim chosenSide As String
            If Temp1 > 0 Then
                chosenSide = "Left"
                RemainingOpposite = "Right"
            Else
                chosenSide = "Right"
                RemainingOpposite = "Left"
            End If
            ' Temp6 is bits 6-7 of byte 145, 0-3, and is read against the foot worked out above.
            Dim Temp6 As Integer = playerDataBALStart(145) \ 64
            ' Example: byte 116 = 1 (left foot) with byte 145 = 83 gives Temp6 = 1, so
            ' RemainingOpposite, "Right".
            If Temp6 = 0 Then Return chosenSide
            If Temp6 = 1 Then Return RemainingOpposite
            If Temp6 = 2 Then Return "Both"
            Return "Nothing"
        End Get
        Set(ByVal value As String)
            Dim RemainingOpposite As String
            Dim Temp2 As Integer = 0
            Temp2 = playerDataBALStart(116) Mod 32
            Dim Temp1 As Integer = 0
            Temp1 = Temp2 Mod 2 '0 = right
            Dim chosenSide As String
            If Temp1 > 0 Then
                chosenSide = "Left"
                RemainingOpposite = "Right"
            Else
                chosenSide = "Right"
                RemainingOpposite = "Left"
            End If

            '0 = right
            Dim Temp6 As Integer = playerDataBALStart(145) \ 64
            ' Left and Right become same side (0) or opposite side (64) against the current foot.
            ' For example, a left-footed player (bit 0 = 1) given "Right" gets 64. Only "Right",
            ' "Left" and "Both" write anything.
            If Temp1 = 0 And value = "Right" Then
                ' Right-footed, and "Right" was asked: code 0. Only Temp6 * 64 is taken off, so
                ' ConditionFitness and WeakFootAcc in bits 0-5 stay.
                playerDataBALStart(145) = playerDataBALStart(145) - Temp6 * 64 + (0)
            ElseIf Temp1 = 1 And value = "Right" Then
                ' Example: byte 145 = 19 (code 0) becomes 19 + 64 = 83.
                playerDataBALStart(145) = playerDataBALStart(145) - Temp6 * 64 + (64)
            ElseIf Temp1 = 1 And value = "Left" Then
                ' Left-footed, and "Left" was asked: code 0. Example: 83 goes back to 19.
                playerDataBALStart(145) = playerDataBALStart(145) - Temp6 * 64 + (0)
            ElseIf Temp1 = 0 And value = "Left" Then
                ' Right-footed, and "Left" was asked: code 1, the side opposite the stronger foot.
                playerDataBALStart(145) = playerDataBALStart(145) - Temp6 * 64 + (64)
            ElseIf value = "Both" Then
                ' "Both" writes code 2 whatever the foot. Example: 83 becomes 83 - 64 + 128 = 147.
                playerDataBALStart(145) = playerDataBALStart(145) - Temp6 * 64 + (128)

            ElseIf Temp1 > 1 And value = "Both" Then
                If chosenSide = value Then
                    If playerDataBALStart(145) > 128 Then
                        'taper trop -
                        playerDataBALStart(145) -= 128
                    ElseIf playerDataBALStart(145) > 64 And playerDataBALStart(145) < 128 Then
                        playerDataBALStart(145) -= 64
                        'taper trop +
                    ElseIf playerDataBALStart(145) >= 64 Then
                        If playerDataBALStart(145) > 128 Then
                            playerDataBALStart(145) -= 64
                        ElseIf playerDataBALStart(145) > 64 And playerDataBALStart(145) < 128 Then
                        ElseIf playerDataBALStart(145) < 64 Then
                            playerDataBALStart(145) += 64
                        End If
                    End If
                End If
                'parapet
            End If


        End Set
    End Property

    ''' <summary>
    ''' Special skills Penalties to Side use the flag of bytes 130-143, paired in order with
    ''' LongPassAcc to GKSkill. Same &gt; 99 test as the positions.
    ''' </summary>
    Public Property Penalties() As Boolean
        Get
            If playerDataBALStart(130) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True AndAlso playerDataBALStart(130) <= 99 Then
                ' Example: LongPassAcc 59 (byte 59) becomes 187 and still reads 59.
                playerDataBALStart(130) += 128
            ElseIf value = False AndAlso playerDataBALStart(130) > 99 Then
                playerDataBALStart(130) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag in byte 131, shared with LongPassSpeed.
    ''' </summary>
    Public Property Centre() As Boolean
        Get
            If playerDataBALStart(131) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True AndAlso playerDataBALStart(131) <= 99 Then
                ' Example: LongPassSpeed 71 (byte 71) becomes 199.
                playerDataBALStart(131) += 128
            ElseIf value = False AndAlso playerDataBALStart(131) > 99 Then
                playerDataBALStart(131) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag in byte 132, shared with ShootAcc.
    ''' </summary>
    Public Property Dribbling() As Boolean
        Get
            If playerDataBALStart(132) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True AndAlso playerDataBALStart(132) <= 99 Then
                ' Example: ShootAcc 88 (byte 88) becomes 216.
                playerDataBALStart(132) += 128
            ElseIf value = False AndAlso playerDataBALStart(132) > 99 Then
                playerDataBALStart(132) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag in byte 133, shared with ShootPower.
    ''' </summary>
    Public Property TacticalDribbling() As Boolean
        Get
            If playerDataBALStart(133) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True AndAlso playerDataBALStart(133) <= 99 Then
                ' Example: ShootPower 92 (byte 92) becomes 220.
                playerDataBALStart(133) += 128
            ElseIf value = False AndAlso playerDataBALStart(133) > 99 Then
                playerDataBALStart(133) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag in byte 134, shared with ShootTechnique.
    ''' </summary>
    Public Property Positionning() As Boolean
        Get
            If playerDataBALStart(134) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True AndAlso playerDataBALStart(134) <= 99 Then
                ' Example: ShootTechnique 74 (byte 74) becomes 202.
                playerDataBALStart(134) += 128
            ElseIf value = False AndAlso playerDataBALStart(134) > 99 Then
                playerDataBALStart(134) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag in byte 135, shared with FKAcc.
    ''' </summary>
    Public Property Reaction() As Boolean
        Get
            If playerDataBALStart(135) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True AndAlso playerDataBALStart(135) <= 99 Then
                ' Example: FKAcc 63 (byte 63) becomes 191.
                playerDataBALStart(135) += 128
            ElseIf value = False AndAlso playerDataBALStart(135) > 99 Then
                playerDataBALStart(135) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag in byte 136, shared with Swerve.
    ''' </summary>
    Public Property Playmaking() As Boolean
        Get
            If playerDataBALStart(136) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True AndAlso playerDataBALStart(136) <= 99 Then
                ' Example: Swerve 81 (byte 81) becomes 209.
                playerDataBALStart(136) += 128
            ElseIf value = False AndAlso playerDataBALStart(136) > 99 Then
                playerDataBALStart(136) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag in byte 137, shared with Header.
    ''' </summary>
    Public Property Passing() As Boolean
        Get
            If playerDataBALStart(137) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True AndAlso playerDataBALStart(137) <= 99 Then
                ' Example: Header 76 (byte 76) becomes 204.
                playerDataBALStart(137) += 128
            ElseIf value = False AndAlso playerDataBALStart(137) > 99 Then
                playerDataBALStart(137) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag in byte 138, shared with Jump.
    ''' </summary>
    Public Property Scoring() As Boolean
        Get
            If playerDataBALStart(138) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True AndAlso playerDataBALStart(138) <= 99 Then
                ' Example: Jump 67 (byte 67) becomes 195.
                playerDataBALStart(138) += 128
            ElseIf value = False AndAlso playerDataBALStart(138) > 99 Then
                playerDataBALStart(138) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag in byte 139, shared with TeamWork.
    ''' </summary>
    Public Property Shot1on1() As Boolean
        Get
            If playerDataBALStart(139) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True AndAlso playerDataBALStart(139) <= 99 Then
                ' Example: TeamWork 79 (byte 79) becomes 207.
                playerDataBALStart(139) += 128
            ElseIf value = False AndAlso playerDataBALStart(139) > 99 Then
                playerDataBALStart(139) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag in byte 140, shared with Technique.
    ''' </summary>
    Public Property PostPlayer() As Boolean
        Get
            If playerDataBALStart(140) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True AndAlso playerDataBALStart(140) <= 99 Then
                ' Example: Technique 86 (byte 86) becomes 214.
                playerDataBALStart(140) += 128
            ElseIf value = False AndAlso playerDataBALStart(140) > 99 Then
                playerDataBALStart(140) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag in byte 141, shared with Aggression.
    ''' </summary>
    Public Property DFPositionning() As Boolean
        Get
            If playerDataBALStart(141) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True AndAlso playerDataBALStart(141) <= 99 Then
                ' Example: Aggression 61 (byte 61) becomes 189.
                playerDataBALStart(141) += 128
            ElseIf value = False AndAlso playerDataBALStart(141) > 99 Then
                playerDataBALStart(141) -= 128
            End If
        End Set
    End Property


    ''' <summary>
    ''' Flag in byte 142, shared with Mentality.
    ''' </summary>
    Public Property ShootFromDistance() As Boolean
        Get
            If playerDataBALStart(142) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True AndAlso playerDataBALStart(142) <= 99 Then
                ' Example: Mentality 73 (byte 73) becomes 201.
                playerDataBALStart(142) += 128
            ElseIf value = False AndAlso playerDataBALStart(142) > 99 Then
                playerDataBALStart(142) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag in byte 143, shared with GKSkill.
    ''' </summary>
    Public Property Side() As Boolean
        Get
            If playerDataBALStart(143) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True AndAlso playerDataBALStart(143) <= 99 Then
                ' Example: GKSkill 50 (byte 50) becomes 178.
                playerDataBALStart(143) += 128
            ElseIf value = False AndAlso playerDataBALStart(143) > 99 Then
                playerDataBALStart(143) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 146 holds eight skills, one bit each: bit 0 OneTouchPass, 1 OutsideOfTheBoot, 2
    ''' Marking, 3 SlidingTackle, 4 Covering, 5 DFControl, 6 PenaltyStopper, 7 Stopper1on1. Each Mod
    ''' chain equals a single Mod by the weight of the bit above the one wanted, here Mod 2.
    ''' Example: 37 = 32 + 4 + 1 sets OneTouchPass, Marking and DFControl.
    ''' </summary>
    Public Property OneTouchPass() As Boolean
        Get

            Dim Temp1 As Integer = 0
            Temp1 = playerDataBALStart(146) Mod 128
            Dim Temp2 As Integer = 0
            Temp2 = Temp1 Mod 64
            Dim Temp3 As Integer = 0
            Temp3 = Temp2 Mod 32
            Dim Temp4 As Integer = 0
            Temp4 = Temp3 Mod 16
            Dim Temp5 As Integer = 0
            Temp5 = Temp4 Mod 8
            Dim Temp6 As Integer = 0
            Temp6 = Temp5 Mod 4
            Dim Temp7 As Integer = 0
            Temp7 = Temp6 Mod 2

            ' Example: 37 leaves Temp7 = 1 after the chain, so True. Byte 36 gives 0, so False.
            If Temp7 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)

            Dim Temp1 As Integer = 0
            Temp1 = playerDataBALStart(146) Mod 128
            Dim Temp2 As Integer = 0
            Temp2 = Temp1 Mod 64
            Dim Temp3 As Integer = 0
            Temp3 = Temp2 Mod 32
            Dim Temp4 As Integer = 0
            Temp4 = Temp3 Mod 16
            Dim Temp5 As Integer = 0
            Temp5 = Temp4 Mod 8
            Dim Temp6 As Integer = 0
            Temp6 = Temp5 Mod 4
            Dim Temp7 As Integer = 0
            Temp7 = Temp6 Mod 2

            ' The bit's weight is added or subtracted only when the state changes, which keeps the
            ' other bits and keeps the byte within 0-255.
            If value = True And Temp7 < 1 Then
                ' Example: 36 becomes 37. Bits 1-7 are untouched, because bit 0 was clear.
                playerDataBALStart(146) += 1
            ElseIf value = False And Temp7 > 0 Then
                playerDataBALStart(146) -= 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 1 of byte 146.
    ''' </summary>
    Public Property OutsideOfTheBoot() As Boolean
        Get
            Dim Temp8 As Integer
            Dim Temp1 As Integer = 0
            Temp1 = playerDataBALStart(146) Mod 128
            Dim Temp2 As Integer = 0
            Temp2 = Temp1 Mod 64
            Dim Temp3 As Integer = 0
            Temp3 = Temp2 Mod 32
            Dim Temp4 As Integer = 0
            Temp4 = Temp3 Mod 16
            Dim Temp5 As Integer = 0
            Temp5 = Temp4 Mod 8
            Dim Temp6 As Integer = 0
            Temp6 = Temp5 Mod 4

            ' Temp6 is bits 0-1, and \ 2 keeps bit 1. Example: 38 Mod 4 = 2 gives True, and 37 Mod
            ' 4 = 1 gives False.
            Temp8 = Temp6 \ 2
            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Dim Temp1 As Integer = 0
            Temp1 = playerDataBALStart(146) Mod 128
            Dim Temp2 As Integer = 0
            Temp2 = Temp1 Mod 64
            Dim Temp3 As Integer = 0
            Temp3 = Temp2 Mod 32
            Dim Temp4 As Integer = 0
            Temp4 = Temp3 Mod 16
            Dim Temp5 As Integer = 0
            Temp5 = Temp4 Mod 8
            Dim Temp6 As Integer = 0
            Temp6 = Temp5 Mod 4

            Temp8 = Temp6 \ 2
            If value = True And Temp8 < 1 Then
                ' Example: 37 becomes 39, keeping OneTouchPass, Marking and DFControl.
                playerDataBALStart(146) += 2
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(146) -= 2
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 2 of byte 146.
    ''' </summary>
    Public Property Marking() As Boolean
        Get
            Dim Temp8 As Integer
            Dim Temp1 As Integer = 0
            Temp1 = playerDataBALStart(146) Mod 128
            Dim Temp2 As Integer = 0
            Temp2 = Temp1 Mod 64
            Dim Temp3 As Integer = 0
            Temp3 = Temp2 Mod 32
            Dim Temp4 As Integer = 0
            Temp4 = Temp3 Mod 16
            Dim Temp5 As Integer = 0
            Temp5 = Temp4 Mod 8

            ' Temp5 is bits 0-2, and \ 4 keeps bit 2. Example: 37 Mod 8 = 5 and 5 \ 4 = 1, so
            ' True.
            Temp8 = Temp5 \ 4
            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Dim Temp1 As Integer = 0
            Temp1 = playerDataBALStart(146) Mod 128
            Dim Temp2 As Integer = 0
            Temp2 = Temp1 Mod 64
            Dim Temp3 As Integer = 0
            Temp3 = Temp2 Mod 32
            Dim Temp4 As Integer = 0
            Temp4 = Temp3 Mod 16
            Dim Temp5 As Integer = 0
            Temp5 = Temp4 Mod 8

            Temp8 = Temp5 \ 4
            If value = True And Temp8 < 1 Then
                playerDataBALStart(146) += 4
            ElseIf value = False And Temp8 > 0 Then
                ' Example: 37 becomes 33, leaving OneTouchPass and DFControl set.
                playerDataBALStart(146) -= 4
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 3 of byte 146.
    ''' </summary>
    Public Property SlidingTackle() As Boolean
        Get
            Dim Temp8 As Integer

            Dim Temp1 As Integer = 0
            Temp1 = playerDataBALStart(146) Mod 128
            Dim Temp2 As Integer = 0
            Temp2 = Temp1 Mod 64
            Dim Temp3 As Integer = 0
            Temp3 = Temp2 Mod 32
            Dim Temp4 As Integer = 0
            Temp4 = Temp3 Mod 16
            ' Temp4 is bits 0-3, and \ 8 keeps bit 3. Example: 45 Mod 16 = 13 gives True, and 37
            ' Mod 16 = 5 gives False.
            Temp8 = Temp4 \ 8

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer

            Dim Temp1 As Integer = 0
            Temp1 = playerDataBALStart(146) Mod 128
            Dim Temp2 As Integer = 0
            Temp2 = Temp1 Mod 64
            Dim Temp3 As Integer = 0
            Temp3 = Temp2 Mod 32
            Dim Temp4 As Integer = 0
            Temp4 = Temp3 Mod 16
            Temp8 = Temp4 \ 8

            If value = True And Temp8 < 1 Then
                ' Example: 37 becomes 45.
                playerDataBALStart(146) += 8
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(146) -= 8
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 4 of byte 146.
    ''' </summary>
    Public Property Covering() As Boolean
        Get
            Dim Temp8 As Integer

            Dim Temp1 As Integer = 0
            Temp1 = playerDataBALStart(146) Mod 128
            Dim Temp2 As Integer = 0
            Temp2 = Temp1 Mod 64
            Dim Temp3 As Integer = 0
            Temp3 = Temp2 Mod 32

            ' Temp3 is bits 0-4, and \ 16 keeps bit 4. Example: 53 Mod 32 = 21 gives True, and 37
            ' Mod 32 = 5 gives False.
            Temp8 = Temp3 \ 16

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer

            Dim Temp1 As Integer = 0
            Temp1 = playerDataBALStart(146) Mod 128
            Dim Temp2 As Integer = 0
            Temp2 = Temp1 Mod 64
            Dim Temp3 As Integer = 0
            Temp3 = Temp2 Mod 32

            Temp8 = Temp3 \ 16

            If value = True And Temp8 < 1 Then
                ' Example: 37 becomes 53.
                playerDataBALStart(146) += 16
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(146) -= 16
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 5 of byte 146.
    ''' </summary>
    Public Property DFControl() As Boolean
        Get
            Dim Temp8 As Integer

            Dim Temp1 As Integer = 0
            Temp1 = playerDataBALStart(146) Mod 128
            Dim Temp2 As Integer = 0
            Temp2 = Temp1 Mod 64

            ' Temp2 is bits 0-5, and \ 32 keeps bit 5. Example: 37 Mod 64 = 37 and 37 \ 32 = 1, so
            ' True.
            Temp8 = Temp2 \ 32

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer

            Dim Temp1 As Integer = 0
            Temp1 = playerDataBALStart(146) Mod 128
            Dim Temp2 As Integer = 0
            Temp2 = Temp1 Mod 64

            Temp8 = Temp2 \ 32

            If value = True And Temp8 < 1 Then
                playerDataBALStart(146) += 32
            ElseIf value = False And Temp8 > 0 Then
                ' Example: 37 becomes 5, clearing DFControl only.
                playerDataBALStart(146) -= 32
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 6 of byte 146.
    ''' </summary>
    Public Property PenaltyStopper() As Boolean
        Get
            Dim Temp8 As Integer

            Dim Temp1 As Integer = 0
            Temp1 = playerDataBALStart(146) Mod 128

            ' Temp1 is bits 0-6, and \ 64 keeps bit 6. Example: 101 gives True, and 165 Mod 128 =
            ' 37 gives False.
            Temp8 = Temp1 \ 64

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer

            Dim Temp1 As Integer = 0
            Temp1 = playerDataBALStart(146) Mod 128

            Temp8 = Temp1 \ 64

            If value = True And Temp8 < 1 Then
                ' Example: 37 becomes 101.
                playerDataBALStart(146) += 64
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(146) -= 64
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 146.
    ''' </summary>
    Public Property Stopper1on1() As Boolean
        Get
            Dim Temp8 As Integer

            ' The top bit needs no Mod: \ 128 is 1 for any byte of 128-255. Example: 165 gives
            ' True.
            Temp8 = playerDataBALStart(146) \ 128

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer

            Temp8 = playerDataBALStart(146) \ 128

            If value = True And Temp8 < 1 Then
                ' Example: 37 becomes 165, with bits 0-6 kept.
                playerDataBALStart(146) += 128
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(146) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 148, shared with GoalCelebration2. The &gt; 71 test matches bit 7 while the
    ''' celebration stays within 0-71.
    ''' </summary>
    Public Property LongThrow() As Boolean
        Get
            If playerDataBALStart(148) > 71 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True AndAlso playerDataBALStart(148) <= 71 Then
                ' Example: celebration 5 (byte 5) becomes 133, and GoalCelebration2 still reads 5.
                playerDataBALStart(148) += 128
            ElseIf value = False AndAlso playerDataBALStart(148) > 71 Then
                playerDataBALStart(148) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 147, the flag GoalCelebration1 separates with its &lt;= 71 test.
    ''' </summary>
    Public Property S21() As Boolean 'dump rip offset 147 unknown
        Get
            Dim Temp8 As Integer

            ' \ 128 is 1 only for bytes 128-255. Example: 133 gives True, and 5 gives False.
            Temp8 = playerDataBALStart(147) \ 128

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer

            Temp8 = playerDataBALStart(147) \ 128

            If value = True And Temp8 < 1 Then
                ' Example: byte 5 becomes 133, and GoalCelebration1 then reads 133 - 128 = 5.
                playerDataBALStart(147) += 128
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(147) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 153 holds eight flags: bit 7 P03, 6 P02, 5 P01, 4 C01_Def, 3 C01_Bal, 2 C01_Att, 1
    ''' B153_02, 0 B153_01.
    ''' </summary>
    Public Property P03() As Boolean        'Dump offset 153 ---
        'GK
        Get
            Dim Temp8 As Integer

            ' Example: byte 200 gives 200 \ 128 = 1, so True. Byte 72 gives False.
            Temp8 = playerDataBALStart(153) \ 128

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer

            Temp8 = playerDataBALStart(153) \ 128

            If value = True And Temp8 < 1 Then
                ' Example: 20 (C01_Def and C01_Att on) becomes 148, keeping both.
                playerDataBALStart(153) += 128
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(153) -= 128
            End If
        End Set
    End Property

    Public Property P02() As Boolean
        'GK
        Get
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(153) Mod 128
            ' Mod 128 drops P03, and \ 64 keeps bit 6. Example: 200 Mod 128 = 72 and 72 \ 64 = 1,
            ' so True.
            Temp8 = Temp1 \ 64

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(153) Mod 128
            Temp8 = Temp1 \ 64

            If value = True And Temp8 < 1 Then
                ' Example: 20 becomes 84, with bits 0-5 and bit 7 kept.
                playerDataBALStart(153) += 64
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(153) -= 64
            End If
        End Set
    End Property

    Public Property P01() As Boolean
        'GK
        Get
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(153) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            ' Mod 64 leaves bits 0-5, and \ 32 keeps bit 5. Example: 232 gives 104, then 40, then
            ' 1, so True. Byte 200 gives 72, then 8, then 0, so False.
            Temp8 = Temp2 \ 32

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(153) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Temp8 = Temp2 \ 32

            If value = True And Temp8 < 1 Then
                ' Example: 20 becomes 52.
                playerDataBALStart(153) += 32
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(153) -= 32
            End If
        End Set
    End Property

    Public Property C01_Def() As Boolean
        'GK
        Get
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(153) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            ' Temp3 is bits 0-4, and \ 16 keeps bit 4. Example: 20 Mod 32 = 20 and 20 \ 16 = 1, so
            ' True.
            Temp8 = Temp3 \ 16

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(153) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Temp8 = Temp3 \ 16

            If value = True And Temp8 < 1 Then
                playerDataBALStart(153) += 16
            ElseIf value = False And Temp8 > 0 Then
                ' Example: 20 becomes 4, leaving C01_Att reading True through bit 2.
                playerDataBALStart(153) -= 16
            End If
        End Set
    End Property

    Public Property C01_Bal() As Boolean
        'GK
        Get
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(153) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16
            ' Temp4 is bits 0-3, and \ 8 keeps bit 3. Example: 12 gives True, and 20 Mod 16 = 4
            ' gives False.
            Temp8 = Temp4 \ 8

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(153) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16
            Temp8 = Temp4 \ 8

            If value = True And Temp8 < 1 Then
                ' Example: 4 becomes 12.
                playerDataBALStart(153) += 8
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(153) -= 8
            End If
        End Set
    End Property

    ''' <summary>
    ''' Reads True when any of bits 0-2 of byte 153 is set (Temp7 is bit 0, Temp9 bit 1, Temp8 bit
    ''' 2). The setter touches only bit 2, so after setting False this still reads True while
    ''' B153_02 or B153_01 is set.
    ''' </summary>
    Public Property C01_Att() As Boolean
        'GK
        Get
            Dim Temp8 As Integer
            Dim Temp9 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(153) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16
            Dim Temp5 As Integer = Temp4 Mod 8
            Dim Temp6 As Integer = Temp5 Mod 4
            Dim Temp7 As Integer = Temp6 Mod 2
            Temp8 = Temp5 \ 4
            Temp9 = Temp6 \ 2

            ' Example: byte 2 (only B153_02 set) gives Temp8 = 0 and Temp9 = 1, so this returns
            ' True at the next test.
            If Temp8 > 0 Then Return True
            If Temp9 > 0 Then Return True
            If Temp7 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(153) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16
            Dim Temp5 As Integer = Temp4 Mod 8

            Temp8 = Temp5 \ 4

            If value = True And Temp8 < 1 Then
                ' Example: 16 becomes 20. Only bit 2 moves, matching the Temp8 test above.
                playerDataBALStart(153) += 4
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(153) -= 4
            End If
        End Set
    End Property

    'no activation found
    Public Property B153_02() As Boolean
        'GK
        Get
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(153) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16
            Dim Temp5 As Integer = Temp4 Mod 8
            Dim Temp6 As Integer = Temp5 Mod 4

            ' Temp6 is bits 0-1, and \ 2 keeps bit 1. Example: 6 gives True, and 5 gives False.
            Temp8 = Temp6 \ 2

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(153) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16
            Dim Temp5 As Integer = Temp4 Mod 8
            Dim Temp6 As Integer = Temp5 Mod 4

            Temp8 = Temp6 \ 2

            If value = True And Temp8 < 1 Then
                ' Example: 4 becomes 6, and C01_Att keeps reading True.
                playerDataBALStart(153) += 2
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(153) -= 2
            End If
        End Set
    End Property

    'no activation found
    Public Property B153_01() As Boolean
        'GK
        Get
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(153) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16
            Dim Temp5 As Integer = Temp4 Mod 8
            Dim Temp6 As Integer = Temp5 Mod 4
            Dim Temp7 As Integer = Temp6 Mod 2

            ' Temp7 is bit 0 alone. Example: 5 gives True, and 4 gives False.
            If Temp7 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(153) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16
            Dim Temp5 As Integer = Temp4 Mod 8
            Dim Temp6 As Integer = Temp5 Mod 4
            Dim Temp7 As Integer = Temp6 Mod 2

            If value = True And Temp7 < 1 Then
                ' Example: 4 becomes 5.
                playerDataBALStart(153) += 1
            ElseIf value = False And Temp7 > 0 Then
                playerDataBALStart(153) -= 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' In byte 154, P04 to P11 use bits 0 to 7 in order.
    ''' </summary>
    Public Property P04() As Boolean
        'SS
        Get
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(154) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16
            Dim Temp5 As Integer = Temp4 Mod 8
            Dim Temp6 As Integer = Temp5 Mod 4
            Dim Temp7 As Integer = Temp6 Mod 2

            ' Bit 0 of byte 154. Example: 9 gives True, and 8 gives False.
            If Temp7 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(154) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16
            Dim Temp5 As Integer = Temp4 Mod 8
            Dim Temp6 As Integer = Temp5 Mod 4
            Dim Temp7 As Integer = Temp6 Mod 2

            If value = True And Temp7 < 1 Then
                ' Example: 8 becomes 9, with bits 1-7 kept.
                playerDataBALStart(154) += 1
            ElseIf value = False And Temp7 > 0 Then
                playerDataBALStart(154) -= 1
            End If
        End Set
    End Property

    Public Property P05() As Boolean
        'SS
        Get
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(154) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16
            Dim Temp5 As Integer = Temp4 Mod 8
            Dim Temp6 As Integer = Temp5 Mod 4

            ' Bit 1, through Mod 4 and then \ 2. Example: 6 gives True, and 5 gives False.
            Temp8 = Temp6 \ 2

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(154) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16
            Dim Temp5 As Integer = Temp4 Mod 8
            Dim Temp6 As Integer = Temp5 Mod 4

            Temp8 = Temp6 \ 2

            If value = True And Temp8 < 1 Then
                ' Example: 5 becomes 7.
                playerDataBALStart(154) += 2
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(154) -= 2
            End If
        End Set
    End Property

    Public Property P06() As Boolean
        'SS
        Get
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(154) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16
            Dim Temp5 As Integer = Temp4 Mod 8

            ' Bit 2, through Mod 8 and then \ 4. Example: 13 Mod 8 = 5 gives True.
            Temp8 = Temp5 \ 4

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(154) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16
            Dim Temp5 As Integer = Temp4 Mod 8

            Temp8 = Temp5 \ 4

            If value = True And Temp8 < 1 Then
                ' Example: 9 becomes 13.
                playerDataBALStart(154) += 4
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(154) -= 4
            End If
        End Set
    End Property

    Public Property P07() As Boolean
        'SS
        Get
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(154) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16

            Dim Temp8 As Integer

            ' Bit 3, through Mod 16 and then \ 8. Example: 24 Mod 16 = 8 gives True, and 20 Mod 16
            ' = 4 gives False.
            Temp8 = Temp4 \ 8

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(154) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16

            Dim Temp8 As Integer

            Temp8 = Temp4 \ 8

            If value = True And Temp8 < 1 Then
                ' Example: 16 becomes 24.
                playerDataBALStart(154) += 8
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(154) -= 8
            End If
        End Set
    End Property

    Public Property P08() As Boolean
        'SS
        Get
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(154) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32

            ' Bit 4, through Mod 32 and then \ 16. Example: 48 Mod 32 = 16 gives True.
            Temp8 = Temp3 \ 16

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(154) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32

            Temp8 = Temp3 \ 16

            If value = True And Temp8 < 1 Then
                ' Example: 32 becomes 48.
                playerDataBALStart(154) += 16
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(154) -= 16
            End If
        End Set
    End Property

    Public Property P09() As Boolean
        'SS
        Get
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(154) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64

            ' Bit 5, through Mod 64 and then \ 32. Example: 96 Mod 64 = 32 gives True, and 64
            ' gives False.
            Temp8 = Temp2 \ 32

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(154) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64

            Temp8 = Temp2 \ 32

            If value = True And Temp8 < 1 Then
                ' Example: 64 becomes 96.
                playerDataBALStart(154) += 32
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(154) -= 32
            End If
        End Set
    End Property

    Public Property P10() As Boolean
        'SS
        Get
            Dim Temp8 As Integer
            Dim Temp1 As Integer = playerDataBALStart(154) Mod 128

            ' Bit 6, through Mod 128 and then \ 64. Example: 192 Mod 128 = 64 gives True, and 130
            ' gives False.
            Temp8 = Temp1 \ 64

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Dim Temp1 As Integer = playerDataBALStart(154) Mod 128

            Temp8 = Temp1 \ 64

            If value = True And Temp8 < 1 Then
                ' Example: 130 becomes 194.
                playerDataBALStart(154) += 64
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(154) -= 64
            End If
        End Set
    End Property

    Public Property P11() As Boolean
        'SS 
        Get
            Dim Temp8 As Integer
            ' Bit 7. Example: 130 gives True, and 127 gives False.
            Temp8 = playerDataBALStart(154) \ 128

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Temp8 = playerDataBALStart(154) \ 128

            If value = True And Temp8 < 1 Then
                ' Example: 3 becomes 131.
                playerDataBALStart(154) += 128
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(154) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' In byte 155, P12 to P19 use bits 0 to 7 in order.
    ''' </summary>
    Public Property P12() As Boolean
        'CF
        Get
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(155) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16
            Dim Temp5 As Integer = Temp4 Mod 8
            Dim Temp6 As Integer = Temp5 Mod 4
            Dim Temp7 As Integer = Temp6 Mod 2

            ' Bit 0 of byte 155. Example: 3 gives True, and 2 gives False.
            If Temp7 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(155) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16
            Dim Temp5 As Integer = Temp4 Mod 8
            Dim Temp6 As Integer = Temp5 Mod 4
            Dim Temp7 As Integer = Temp6 Mod 2

            If value = True And Temp7 < 1 Then
                ' Example: 2 becomes 3.
                playerDataBALStart(155) += 1
            ElseIf value = False And Temp7 > 0 Then
                playerDataBALStart(155) -= 1
            End If
        End Set
    End Property

    Public Property P13() As Boolean
        'CF
        Get
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(155) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16
            Dim Temp5 As Integer = Temp4 Mod 8
            Dim Temp6 As Integer = Temp5 Mod 4

            Temp8 = Temp6 \ 2

            ' Bit 1 of byte 155. Example: 3 Mod 4 = 3 and 3 \ 2 = 1, so True.
            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(155) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16
            Dim Temp5 As Integer = Temp4 Mod 8
            Dim Temp6 As Integer = Temp5 Mod 4

            Temp8 = Temp6 \ 2

            If value = True And Temp8 < 1 Then
                ' Example: 1 becomes 3.
                playerDataBALStart(155) += 2
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(155) -= 2
            End If
        End Set
    End Property

    Public Property P14() As Boolean
        'CF
        Get
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(155) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16
            Dim Temp5 As Integer = Temp4 Mod 8

            Temp8 = Temp5 \ 4

            ' Bit 2 of byte 155. Example: 6 Mod 8 = 6 and 6 \ 4 = 1, so True.
            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(155) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16
            Dim Temp5 As Integer = Temp4 Mod 8

            Temp8 = Temp5 \ 4

            If value = True And Temp8 < 1 Then
                ' Example: 2 becomes 6.
                playerDataBALStart(155) += 4
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(155) -= 4
            End If
        End Set
    End Property

    'no activation found
    Public Property P15() As Boolean
        'CF
        Get
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(155) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16
            Dim Temp5 As Integer

            Temp5 = Temp4 \ 8

            ' Bit 3 of byte 155. Here Temp5 is the extracted bit. Example: 10 Mod 16 = 10 and 10 \
            ' 8 = 1, so True.
            If Temp5 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(155) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16
            Dim Temp5 As Integer

            Temp5 = Temp4 \ 8

            If value = True And Temp5 < 1 Then
                ' Example: 2 becomes 10.
                playerDataBALStart(155) += 8
            ElseIf value = False And Temp5 > 0 Then
                playerDataBALStart(155) -= 8
            End If
        End Set
    End Property

    Public Property P16() As Boolean
        'CF
        Get
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(155) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32

            Temp8 = Temp3 \ 16

            ' Bit 4 of byte 155. Example: 17 Mod 32 = 17 gives True.
            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(155) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32

            Temp8 = Temp3 \ 16

            If value = True And Temp8 < 1 Then
                ' Example: 1 becomes 17.
                playerDataBALStart(155) += 16
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(155) -= 16
            End If
        End Set
    End Property

    Public Property P17() As Boolean
        'CF
        Get
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(155) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64

            Temp8 = Temp2 \ 32

            ' Bit 5 of byte 155. Example: 33 gives True, and 17 gives False.
            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(155) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64

            Temp8 = Temp2 \ 32

            If value = True And Temp8 < 1 Then
                ' Example: 1 becomes 33.
                playerDataBALStart(155) += 32
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(155) -= 32
            End If
        End Set
    End Property

    Public Property P18() As Boolean
        'CF
        Get
            Dim Temp8 As Integer
            Dim Temp1 As Integer = playerDataBALStart(155) Mod 128

            Temp8 = Temp1 \ 64

            ' Bit 6 of byte 155. Example: 65 gives True.
            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Dim Temp1 As Integer = playerDataBALStart(155) Mod 128

            Temp8 = Temp1 \ 64

            If value = True And Temp8 < 1 Then
                ' Example: 1 becomes 65.
                playerDataBALStart(155) += 64
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(155) -= 64
            End If
        End Set
    End Property

    Public Property P19() As Boolean
        'CF 
        Get
            Dim Temp8 As Integer
            Temp8 = playerDataBALStart(155) \ 128

            ' Bit 7 of byte 155. Example: 129 gives True.
            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Temp8 = playerDataBALStart(155) \ 128

            If value = True And Temp8 < 1 Then
                ' Example: 1 becomes 129.
                playerDataBALStart(155) += 128
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(155) -= 128
            End If
        End Set
    End Property

    'no activation found 
    Public Property P20() As Boolean
        'CF 
        Get
            ' Bit 0 of byte 157.
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(157) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16
            Dim Temp5 As Integer = Temp4 Mod 8
            Dim Temp6 As Integer = Temp5 Mod 4
            Dim Temp7 As Integer = Temp6 Mod 2

            If Temp7 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(157) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16
            Dim Temp5 As Integer = Temp4 Mod 8
            Dim Temp6 As Integer = Temp5 Mod 4
            Dim Temp7 As Integer = Temp6 Mod 2

            If value = True And Temp7 < 1 Then
                ' Example: byte 157 = 2 becomes 3, keeping P21.
                playerDataBALStart(157) += 1
            ElseIf value = False And Temp7 > 0 Then
                playerDataBALStart(157) -= 1
            End If
        End Set
    End Property

    'no activation found 
    Public Property P21() As Boolean
        'CF 
        Get
            ' Bit 1 of byte 157.
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(157) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16
            Dim Temp5 As Integer = Temp4 Mod 8
            Dim Temp6 As Integer = Temp5 Mod 4

            Temp8 = Temp6 \ 2

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)

            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(157) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp4 As Integer = Temp3 Mod 16
            Dim Temp5 As Integer = Temp4 Mod 8
            Dim Temp6 As Integer = Temp5 Mod 4

            Temp8 = Temp6 \ 2

            If value = True And Temp8 < 1 Then
                ' Example: byte 157 = 1 becomes 3, keeping P20.
                playerDataBALStart(157) += 2
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(157) -= 2
            End If
        End Set
    End Property

    '######################################
    ' props posspé
    '###################################### 
    Public Property DribblingStyle() As Integer
        Get
            ' Bits 0-1 of byte 117, stored minus one (1-4). A larger value carries into
            ' DropKickStyle.
            Dim Temp1 As Integer = 0
            Temp1 = playerDataBALStart(117) Mod 16
            Dim Temp2 As Integer = 0
            ' Mod 16 drops Registered, and Mod 4 then keeps bits 0-1. Example: 53 gives 5 and then
            ' 1, which reads as 2.
            Temp2 = Temp1 Mod 4
            Return Temp2 + 1 ''32*n = dead spaced
        End Get
        Set(ByVal value As Integer)

            Dim Temp1 As Integer = 0
            Temp1 = playerDataBALStart(117) Mod 16
            Dim Temp2 As Integer = 0
            ' Example: byte 53 with value 4 has Temp2 = 1, so 53 - 1 + 3 = 55, keeping Registered
            ' CB and DropKickStyle 2.
            Temp2 = Temp1 Mod 4
            '32*n = dead spaced
            playerDataBALStart(117) = playerDataBALStart(117) - (Temp2) * 1 + (value - 1) * 1
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 116, stored minus one (1-8). Bits 0-4 are kept.
    ''' </summary>
    Public Property PenaltyKickStyle() As Integer
        Get
            Dim Temp1 As Integer = 0
            ' Byte 116 \ 32 is bits 5-7 directly. Example: 69 \ 32 = 2, which reads as 3.
            Temp1 = playerDataBALStart(116) \ 32
            Return Temp1 + 1 ''32*n = dead spaced
        End Get
        Set(ByVal value As Integer)

            Dim Temp1 As Integer = 0
            ' Example: byte 69 set to 8 gives 69 - 64 + 224 = 229, keeping the foot and
            ' FreeKickStyle in the low five bits.
            Temp1 = playerDataBALStart(116) \ 32
            '32*n = dead spaced
            playerDataBALStart(116) = playerDataBALStart(116) - (Temp1) * 32 + (value - 1) * 32
        End Set
    End Property

    ''' <summary>
    ''' Bits 2-3 of byte 117, stored minus one (1-4). The property is typed String: the getter's
    ''' number becomes decimal text, and the setter goes through CDbl, so non-numeric text throws
    ''' InvalidCastException.
    ''' </summary>
    Public Property DropKickStyle() As String
        Get
            Dim Temp1 As Integer = 0
            Temp1 = playerDataBALStart(117) Mod 16

            Dim Temp2 As Integer = Temp1 \ 4
            ' The Integer sum is turned into text on return, for example "2".
            Return Temp2 + 1 ''32*n = dead spaced
        End Get
        Set(ByVal value As [String])

            Dim Temp1 As Integer = 0
            Temp1 = playerDataBALStart(117) Mod 16

            ' Example: byte 53 with "4" has Temp2 = 1, so 53 - 4 + 12 = 61, keeping Registered CB
            ' and DribblingStyle 2.
            Dim Temp2 As Integer = Temp1 \ 4
            '32*n = dead spaced
            playerDataBALStart(117) = playerDataBALStart(117) - (Temp2) * 4 + (CDbl(value) - 1) * 4

        End Set
    End Property

    ''' <summary>
    ''' Bits 1-4 of byte 116, stored minus one (1-16). The foot bit and the penalty bits are kept.
    ''' </summary>
    Public Property FreeKickStyle() As Integer
        Get
            Dim Temp1 As Integer = 0
            Temp1 = playerDataBALStart(116) Mod 32

            ' Mod 32 drops PenaltyKickStyle, and \ 2 drops the foot bit. Example: 69 gives 5 and
            ' then 2, which reads as 3.
            Dim Temp2 As Integer = Temp1 \ 2
            Return Temp2 + 1 ''32*n = dead spaced
        End Get
        Set(ByVal value As Integer)

            Dim Temp1 As Integer = 0
            Temp1 = playerDataBALStart(116) Mod 32

            ' Example: byte 69 set to 10 has Temp2 = 2, so 69 - 4 + 18 = 83, with the foot still
            ' Left and PenaltyKickStyle still 3.
            Dim Temp2 As Integer = Temp1 \ 2
            '32*n = dead spaced
            playerDataBALStart(116) = playerDataBALStart(116) - Temp2 * 2 + (value - 1) * 2
        End Set
    End Property

    ''' <summary>
    ''' The celebration is in the low bits, with bit 7 as the S21 flag. Values must stay within 0-71
    ''' for the &lt;= 71 test to tell the two apart. Example: 133 reads as 5 with S21 set.
    ''' </summary>
    Public Property GoalCelebration1() As Integer 'dump rip offset 147
        Get
            If playerDataBALStart(147) <= 71 Then
                Return playerDataBALStart(147)
            Else
                Return playerDataBALStart(147) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(147) <= 71 Then
                ' Example: byte 5 set to 60 stores 60, and S21 stays off.
                playerDataBALStart(147) = value
            Else
                ' Example: byte 133 set to 60 stores 188, keeping S21.
                playerDataBALStart(147) = value + 128
            End If

        End Set
    End Property

    ''' <summary>
    ''' Same scheme as GoalCelebration1, with LongThrow as the flag.
    ''' </summary>
    Public Property GoalCelebration2() As Integer 'dump rip offset 148
        Get
            If playerDataBALStart(148) <= 71 Then
                Return playerDataBALStart(148)
            Else
                Return playerDataBALStart(148) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            If playerDataBALStart(148) <= 71 Then
                ' Example: byte 5 set to 70 stores 70.
                playerDataBALStart(148) = value
            Else
                ' Example: byte 133 (LongThrow on) set to 12 stores 140, keeping LongThrow.
                playerDataBALStart(148) = value + 128
            End If

        End Set
    End Property

    ''' <summary>
    ''' Reads byte 149 \ 64, so this is True whenever the byte is 64 or more, bit 7 included. The
    ''' setter adds 64 only while the byte is below 64.
    ''' </summary>
    Public Property FlipFlap() As Boolean
        Get
            Dim Temp8 As Integer
            Temp8 = playerDataBALStart(149) \ 64

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Temp8 = playerDataBALStart(149) \ 64

            If value = True And Temp8 < 1 Then

                ' Example: 37 (Reputation 5, Cruyff_Turn on) becomes 101, keeping both.
                playerDataBALStart(149) += 64
            ElseIf value = False And Temp8 > 0 Then
                ' Example: 101 becomes 37, and Reputation and Cruyff_Turn read as before.
                playerDataBALStart(149) -= 64
            End If
        End Set
    End Property

    ''' <summary>
    ''' Reads byte 151 \ 64, so this is True for any byte of 64 or more. Bits 1-3 of the same byte
    ''' hold Special_Curling_Shot, Classical_Roulette and One_Footed_Roulette.
    ''' </summary>
    Public Property CR7() As Boolean
        Get
            Dim Temp8 As Integer
            Temp8 = playerDataBALStart(151) \ 64

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Temp8 = playerDataBALStart(151) \ 64

            If value = True And Temp8 < 1 Then

                ' Example: 14 (bits 1-3 on) becomes 78. The three bit properties of byte 151 start
                ' with Mod 64, so they still read True.
                playerDataBALStart(151) += 64
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(151) -= 64
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 5 of byte 149.
    ''' </summary>
    Public Property Cruyff_Turn() As Boolean
        Get
            Dim Temp8 As Integer

            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(149) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64

            ' Mod 128 and then Mod 64 leave bits 0-5, and \ 32 keeps bit 5. Example: 101 gives 37
            ' and then 1, so True.
            Temp8 = Temp2 \ 32

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(149) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64

            Temp8 = Temp2 \ 32

            If value = True And Temp8 < 1 Then
                ' Example: 69 (FlipFlap, Reputation 5) becomes 101.
                playerDataBALStart(149) += 32
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(149) -= 32
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 1 of byte 152.
    ''' </summary>
    Public Property Chip_Ball() As Boolean
        Get
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(152) Mod 8
            Dim Temp2 As Integer = Temp1 Mod 4

            ' Mod 8 and then Mod 4 keep bits 0-1, and \ 2 takes bit 1. Example: 6 gives 2, so
            ' True, and 5 gives 1, so False.
            Temp8 = Temp2 \ 2

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(152) Mod 8
            Dim Temp2 As Integer = Temp1 Mod 4

            Temp8 = Temp2 \ 2

            If value = True And Temp8 < 1 Then
                ' Example: 1 becomes 3, keeping Special_Step_Over.
                playerDataBALStart(152) += 2
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(152) -= 2
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 0 of byte 152.
    ''' </summary>
    Public Property Special_Step_Over() As Boolean
        Get
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(152) Mod 8
            Dim Temp2 As Integer = Temp1 Mod 4

            ' Bit 0 of byte 152 after the same Mod steps. Example: 7 gives True, and 6 gives
            ' False.
            Temp8 = Temp2 Mod 2

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(152) Mod 8
            Dim Temp2 As Integer = Temp1 Mod 4

            Temp8 = Temp2 Mod 2

            If value = True And Temp8 < 1 Then
                ' Example: 2 becomes 3, keeping Chip_Ball.
                playerDataBALStart(152) += 1
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(152) -= 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 3 of byte 151.
    ''' </summary>
    Public Property One_Footed_Roulette() As Boolean
        Get
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(151) Mod 64
            Dim Temp2 As Integer = Temp1 Mod 32
            Dim Temp3 As Integer = Temp2 Mod 16

            ' Mod 64 drops bits 6-7, and Mod 16 then \ 8 leaves bit 3. Example: 72 gives 8, so
            ' True.
            Temp8 = Temp3 \ 8

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(151) Mod 64
            Dim Temp2 As Integer = Temp1 Mod 32
            Dim Temp3 As Integer = Temp2 Mod 16

            Temp8 = Temp3 \ 8

            If value = True And Temp8 < 1 Then
                ' Example: 64 (CR7 on) becomes 72, and CR7 still reads True.
                playerDataBALStart(151) += 8
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(151) -= 8
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 2 of byte 151.
    ''' </summary>
    Public Property Classical_Roulette() As Boolean
        Get
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(151) Mod 64
            Dim Temp2 As Integer = Temp1 Mod 32
            Dim Temp3 As Integer = Temp2 Mod 16
            Dim Temp4 As Integer = Temp3 Mod 8

            ' Bit 2 through Mod 8 and then \ 4. Example: 70 Mod 64 = 6 and 6 \ 4 = 1, so True.
            Temp8 = Temp4 \ 4

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(151) Mod 64
            Dim Temp2 As Integer = Temp1 Mod 32
            Dim Temp3 As Integer = Temp2 Mod 16
            Dim Temp4 As Integer = Temp3 Mod 8

            Temp8 = Temp4 \ 4

            If value = True And Temp8 < 1 Then
                ' Example: 66 becomes 70.
                playerDataBALStart(151) += 4
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(151) -= 4
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 1 of byte 151.
    ''' </summary>
    Public Property Special_Curling_Shot() As Boolean
        Get
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(151) Mod 64
            Dim Temp2 As Integer = Temp1 Mod 32
            Dim Temp3 As Integer = Temp2 Mod 16
            Dim Temp4 As Integer = Temp3 Mod 8
            Dim Temp5 As Integer = Temp4 Mod 4

            ' Bit 1 through Mod 4 and then \ 2. Example: 66 leaves 2, so True.
            Temp8 = Temp5 \ 2

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer
            Dim Temp1 As Integer
            Temp1 = playerDataBALStart(151) Mod 64
            Dim Temp2 As Integer = Temp1 Mod 32
            Dim Temp3 As Integer = Temp2 Mod 16
            Dim Temp4 As Integer = Temp3 Mod 8
            Dim Temp5 As Integer = Temp4 Mod 4

            Temp8 = Temp5 \ 2

            If value = True And Temp8 < 1 Then
                ' Example: 64 becomes 66, keeping CR7.
                playerDataBALStart(151) += 2
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(151) -= 2
            End If
        End Set
    End Property

    '######################################
    ' props modele/coif/trousers/socks/boots
    '###################################### 
    Public Property HairSlot() As Integer
        Get

            ' The slot is the low 11 bits (0-2047) of the 16-bit word at 164, and the upper 5 bits
            ' are kept on write. Example: word 6149 holds slot 5, and setting 300 writes 6149 - 5
            ' + 300 = 6444. A value above 2047 carries into the upper bits.
            Dim Checker As Integer = BitConverter.ToUInt16(playerDataBALStart, 164)
            Dim Temp2 As Integer = BitConverter.ToUInt16(playerDataBALStart, 164) Mod 4096
            Dim Temp6 As Integer = BitConverter.ToUInt16(playerDataBALStart, 164) Mod 2048

            Return Temp6
        End Get
        Set(ByVal value As Integer)


            Dim Checker As Integer = BitConverter.ToUInt16(playerDataBALStart, 164)
            Dim Temp2 As Integer = BitConverter.ToUInt16(playerDataBALStart, 164) Mod 4096
            Dim Temp6 As Integer = BitConverter.ToUInt16(playerDataBALStart, 164) Mod 2048

            ' Writes both bytes at 164-165 from one Int32, using its low two bytes as CallName
            ' does, so bits 11-15 go back exactly as read.
            Buffer.BlockCopy(BitConverter.GetBytes(Checker - Temp6 + value), 0, playerDataBALStart, 164, 2)

        End Set
    End Property 'linked face&hair

    ''' <summary>
    ''' True only for the Special and Scan ranges that carry the extra 64 (81-88 and 97-104, and
    ''' both with bit 7 set) while byte 215 is below 32. A combination not listed reaches the end
    ''' without a Return and yields False, the Boolean default. The setter writes no byte; it only
    ''' stores HasLinkedHair2 for the FaceMode setter.
    ''' </summary>
    Public Property HasLinkedHair() As Boolean
        Get
            Dim t1 As Integer = playerDataBALStart(163)
            Dim t2 As Integer = playerDataBALStart(215)

            ' Tests run in order, and the first match returns. The trailing "= True" binds only to
            ' the second group, which gives the same result because that group is already Boolean.
            If (t1 >= 1 And t1 <= 8) And (t2 >= 0 And t2 < 32) = True Then
                Return False
            End If

            If (t1 >= 1 And t1 <= 8) And (t2 >= 96 And t2 < 128) = True Then
                Return False
            End If

            If (t1 >= 129 And t1 <= 144) And (t2 >= 0 And t2 < 32) = True Then
                Return False
            End If

            If (t1 >= 129 And t1 <= 144) And (t2 >= 96 And t2 < 128) = True Then
                Return False
            End If

            If (t1 >= 17 And t1 <= 24) And (t2 >= 0 And t2 < 32) = True Then
                Return False
            End If

            If (t1 >= 145 And t1 <= 152) And (t2 >= 0 And t2 < 32) = True Then
                Return False
            End If

            ' Example: byte 163 = 83 with byte 215 = 0 reaches this test and returns True. A value
            ' of 19 already matched 17-24 above and returned False.
            If (t1 >= 81 And t1 <= 88) And (t2 >= 0 And t2 < 32) = True Then
                Return True
            End If

            If (t1 >= 209 And t1 <= 216) And (t2 >= 0 And t2 < 32) = True Then
                Return True
            End If

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

            If t2 = 128 Then Return False

            If (t1 >= 33 And t1 <= 40) And (t2 >= 0 And t2 < 32) = True Then
                Return False
            End If

            If (t1 >= 161 And t1 <= 168) And (t2 >= 0 And t2 < 32) = True Then
                Return False
            End If
            ' Example: 99 with byte 215 = 0 returns True here, while 35, the other Scan range,
            ' returned False just above.
            If (t1 >= 97 And t1 <= 104) And (t2 >= 0 And t2 < 32) = True Then
                Return True
            End If

            If (t1 >= 225 And t1 <= 232) And (t2 >= 0 And t2 < 32) = True Then
                Return True
            End If

        End Get
        Set(ByVal value As Boolean)
            ' Stores only the flag. Nothing is written to the record until FaceMode is set
            ' afterwards.
            HasLinkedHair2 = value
        End Set
    End Property

    ''' <summary>
    ''' The FaceMode setter consults only these two fields. They start False and change only through
    ''' the HasLinkedFace and HasLinkedHair setters, never by reading the record. PlayerByte does
    ''' not reset them, so values set for one record carry over to the next record loaded into the
    ''' same instance.
    ''' </summary>
    Public HasLinkedFace2 As Boolean
    ''' <summary>
    ''' Matters only together with HasLinkedFace2. When that is False, "Special" changes nothing and
    ''' "Scan" adds 96 whatever this holds.
    ''' </summary>
    Public HasLinkedHair2 As Boolean

    Public Property FaceSlot() As Integer
        Get


            ' Same layout as HairSlot, for the word at 166.
            Dim Checker As Integer = BitConverter.ToUInt16(playerDataBALStart, 166)
            Dim Temp2 As Integer = BitConverter.ToUInt16(playerDataBALStart, 166) Mod 4096
            Dim Temp6 As Integer = BitConverter.ToUInt16(playerDataBALStart, 166) Mod 2048


            Return Temp6
        End Get
        Set(ByVal value As Integer)

            Dim Checker As Integer = BitConverter.ToUInt16(playerDataBALStart, 166)
            Dim Temp2 As Integer = BitConverter.ToUInt16(playerDataBALStart, 166) Mod 4096
            Dim Temp6 As Integer = BitConverter.ToUInt16(playerDataBALStart, 166) Mod 2048

            ' Same 11-bit slot as HairSlot. Example: word 2200 (bit 11 set, slot 152) set to 10
            ' gives 2200 - 152 + 10 = 2058.
            Buffer.BlockCopy(BitConverter.GetBytes(Checker - Temp6 + value), 0, playerDataBALStart, 166, 2)

        End Set
    End Property 'linked face&hair

    ''' <summary>
    ''' True for every Special range (17-24 and 81-88, and both with bit 7 set) while byte 215 is
    ''' below 32; Scan, Build and Default read as False. A combination not listed yields False, the
    ''' Boolean default. The setter writes no byte; it only stores HasLinkedFace2 for the FaceMode
    ''' setter.
    ''' </summary>
    Public Property HasLinkedFace() As Boolean
        Get
            Dim t1 As Integer = playerDataBALStart(163)
            Dim t2 As Integer = playerDataBALStart(215)

            If (t1 >= 1 And t1 <= 8) And (t2 >= 0 And t2 < 32) = True Then
                Return False
            End If

            If (t1 >= 1 And t1 <= 8) And (t2 >= 96 And t2 < 128) = True Then
                Return False
            End If

            If (t1 >= 129 And t1 <= 144) And (t2 >= 0 And t2 < 32) = True Then
                Return False
            End If

            If (t1 >= 129 And t1 <= 144) And (t2 >= 96 And t2 < 128) = True Then
                Return False
            End If

            ' Example: 19 with byte 215 = 5 returns True: a face linked without hair.
            If (t1 >= 17 And t1 <= 24) And (t2 >= 0 And t2 < 32) = True Then
                Return True
            End If

            If (t1 >= 145 And t1 <= 152) And (t2 >= 0 And t2 < 32) = True Then
                Return True
            End If

            ' Example: 83 with byte 215 = 0 returns True, the same case for which HasLinkedHair
            ' also reads True.
            If (t1 >= 81 And t1 <= 88) And (t2 >= 0 And t2 < 32) = True Then
                Return True
            End If

            If (t1 >= 209 And t1 <= 216) And (t2 >= 0 And t2 < 32) = True Then
                Return True
            End If

            ' #############################################################

            If t2 = 128 Then Return False

            If (t1 >= 33 And t1 <= 40) And (t2 >= 0 And t2 < 32) = True Then
                Return False
            End If

            If (t1 >= 161 And t1 <= 168) And (t2 >= 0 And t2 < 32) = True Then
                Return False
            End If
            ' Example: 99 with byte 215 = 0 returns False here, though HasLinkedHair reads True
            ' for it.
            If (t1 >= 97 And t1 <= 104) And (t2 >= 0 And t2 < 32) = True Then
                Return False
            End If

            If (t1 >= 225 And t1 <= 232) And (t2 >= 0 And t2 < 32) = True Then
                Return False
            End If

        End Get
        Set(ByVal value As Boolean)
            ' Stores only the flag for the FaceMode setter; the record is untouched.
            HasLinkedFace2 = value
        End Set

    End Property

    ''' <summary>
    ''' Byte 163 as decimal text. The setter converts the text to Byte, so non-numeric text or a
    ''' number outside 0-255 throws. Bit 7 is Tape, and FaceMode, HasLinkedFace and HasLinkedHair
    ''' read this byte.
    ''' </summary>
    Public Property Activation() As String
        Get
            ' The Byte is widened to text on return, for example 83 gives "83".
            Return playerDataBALStart(163)
        End Get
        Set(ByVal value As String)
            ' The text is converted to a Byte before storing, so "211" sets Tape and a Special
            ' range in a single write.
            playerDataBALStart(163) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 215 as decimal text, with the same conversion; 128 is the Build mode.
    ''' </summary>
    Public Property ActivationDefault() As String
        Get
            ' Example: 128 gives "128", which FaceMode reads as Build.
            Return playerDataBALStart(215)
        End Get
        Set(ByVal value As String)
            ' Example: "128" makes FaceMode read Build whatever byte 163 holds, and "0" with byte
            ' 163 = 3 makes it read Default.
            playerDataBALStart(215) = value
        End Set
    End Property

    ''' <summary>
    ''' Bytes 163 (Activation) and 215 (ActivationDefault) decide the mode. Default is byte 163 in
    ''' 1-8 or 129-144, with 215 below 32 or in 96-127. Special is 17-24 or 81-88, or those plus
    ''' 128, with 215 below 32. Build is 215 exactly 128. Scan is 33-40 or 97-104, or those plus
    ''' 128, with 215 below 32. Any other combination reads as Default. The upper ranges are the
    ''' ones with bit 7 of byte 163, the Tape flag, set.
    ''' </summary>
    Public Property FaceMode() As String
        'dump 166
        Get
            Dim t1 As Integer = playerDataBALStart(163)
            Dim t2 As Integer = playerDataBALStart(215)

            ' The Default ranges are tested first, then Special, then the Build test and then
            ' Scan, so the order decides which name a byte pair gets.
            If (t1 >= 1 And t1 <= 8) And (t2 >= 0 And t2 < 32) = True Then
                Return "Default"
            End If

            If (t1 >= 1 And t1 <= 8) And (t2 >= 96 And t2 < 128) = True Then
                Return "Default"
            End If

            If (t1 >= 129 And t1 <= 144) And (t2 >= 0 And t2 < 32) = True Then
                Return "Default"
            End If

            If (t1 >= 129 And t1 <= 144) And (t2 >= 96 And t2 < 128) = True Then
                Return "Default"
            End If

            ' Example: 19 with byte 215 = 31 is Special. With 215 = 32 the same byte matches
            ' nothing and falls to Default.
            If (t1 >= 17 And t1 <= 24) And (t2 >= 0 And t2 < 32) = True Then
                Return "Special"
            End If

            If (t1 >= 145 And t1 <= 152) And (t2 >= 0 And t2 < 32) = True Then
                Return "Special"
            End If

            If (t1 >= 81 And t1 <= 88) And (t2 >= 0 And t2 < 32) = True Then
                Return "Special"
            End If

            If (t1 >= 209 And t1 <= 216) And (t2 >= 0 And t2 < 32) = True Then
                Return "Special"
            End If

            '''''''''''''''''''''''''''''''''''

            If t2 = 128 Then Return "Build"

            ' Example: 35 with byte 215 = 0 is Scan. With 215 = 128 it was already taken as Build.
            If (t1 >= 33 And t1 <= 40) And (t2 >= 0 And t2 < 32) = True Then
                Return "Scan"
            End If

            If (t1 >= 161 And t1 <= 168) And (t2 >= 0 And t2 < 32) = True Then
                Return "Scan"
            End If
            If (t1 >= 97 And t1 <= 104) And (t2 >= 0 And t2 < 32) = True Then
                Return "Scan"
            End If

            If (t1 >= 225 And t1 <= 232) And (t2 >= 0 And t2 < 32) = True Then
                Return "Scan"
            End If

            ' Example: byte 163 = 50 with byte 215 = 0 matches no range above and reads as
            ' "Default".
            Return "Default"
        End Get
        Set(ByVal value As String)

            ' t1 and t2 are read once, before any write, and every block below tests only these
            ' copies. The ranges they test do not overlap, so at most one block runs per call,
            ' even when an earlier write moves byte 163 into a range that a later block checks.
            Dim t1 As Integer = playerDataBALStart(163)
            ' Only "Special", "Build" and "Scan" have a branch. "Default" or any other text writes
            ' nothing.
            Dim t2 As Integer = playerDataBALStart(215)

            ' Special changes nothing unless HasLinkedFace2 is True. HasLinkedHair2 then picks the
            ' offset added to byte 163: 80 with linked hair, 16 without. Both flags change only
            ' through the HasLinkedFace and HasLinkedHair setters, so set those before FaceMode.
            ' Example: byte 163 = 3 and byte 215 = 0 with both flags True give 163 = 83, which
            ' FaceMode reads back as Special and HasLinkedHair as True.
            If value = "Special" Then
                ' Without linked hair, 3 becomes 19. Byte 215 is set to 0 in both cases.
                If (t1 >= 1 And t1 <= 8) And (t2 >= 0 And t2 < 32) = True Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = True Then
                        playerDataBALStart(163) += 80
                        playerDataBALStart(215) = 0
                    ElseIf HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerDataBALStart(163) += 16
                        playerDataBALStart(215) = 0
                    End If
                End If

                ' Default with byte 215 in 96-127 is handled the same way. Resetting 215 to 0 puts
                ' the pair in a Special range, since those need 215 below 32.
                If (t1 >= 1 And t1 <= 8) And (t2 >= 96 And t2 < 128) = True Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = True Then
                        playerDataBALStart(163) += 80
                        playerDataBALStart(215) = 0
                    ElseIf HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerDataBALStart(163) += 16
                        playerDataBALStart(215) = 0
                    End If
                End If

                ' Tape set: 131 becomes 211 or 147, Special ranges with bit 7 set, so Tape stays
                ' on.
                If (t1 >= 129 And t1 <= 144) And (t2 >= 0 And t2 < 32) = True Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = True Then
                        playerDataBALStart(163) += 80
                        playerDataBALStart(215) = 0
                    ElseIf HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerDataBALStart(163) += 16
                        playerDataBALStart(215) = 0
                    End If
                End If

                ' Same as the block above, for a taped Default with byte 215 in 96-127.
                If (t1 >= 129 And t1 <= 144) And (t2 >= 96 And t2 < 128) = True Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = True Then
                        playerDataBALStart(163) += 80
                        playerDataBALStart(215) = 0
                    ElseIf HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerDataBALStart(163) += 16
                        playerDataBALStart(215) = 0
                    End If
                End If

                ' From Build, the offset goes on top of byte 163 as it stands, without a range
                ' test. For example, 3 becomes 83 or 19, and byte 215 drops from 128 to 0.
                If t2 = 128 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = True Then
                        playerDataBALStart(163) += 80
                        playerDataBALStart(215) = 0
                    ElseIf HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerDataBALStart(163) += 16
                        playerDataBALStart(215) = 0
                    End If
                End If

                If (t1 >= 33 And t1 <= 40) And (t2 >= 0 And t2 < 32) = True Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = True Then
                        ' From a Scan value the Scan offset of 32 comes off before the Special
                        ' offset goes on, e.g. 35 + 80 - 32 = 83.
                        playerDataBALStart(163) += 80 - 32
                        playerDataBALStart(215) = 0
                    ElseIf HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        ' Without linked hair: 35 + 16 - 32 = 19.
                        playerDataBALStart(163) += 16 - 32
                        playerDataBALStart(215) = 0
                    End If
                End If
                If (t1 >= 161 And t1 <= 168) And (t2 >= 0 And t2 < 32) = True Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = True Then
                        ' Subtracting 160 removes 128 as well as the Scan offset, e.g. 163 + 80 -
                        ' 160 = 83.
                        playerDataBALStart(163) += 80 - 160
                        playerDataBALStart(215) = 0
                    ElseIf HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        ' Without linked hair: 163 + 16 - 160 = 19. Bit 7 goes too, so Tape reads
                        ' False afterwards.
                        playerDataBALStart(163) += 16 - 160
                        playerDataBALStart(215) = 0
                    End If
                End If
                If (t1 >= 97 And t1 <= 104) And (t2 >= 0 And t2 < 32) = True Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = True Then
                        ' Example: 99 + 80 - 96 = 83.
                        playerDataBALStart(163) += 80 - 96
                        playerDataBALStart(215) = 0
                    ElseIf HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        ' Example: 99 + 16 - 96 = 19.
                        playerDataBALStart(163) += 16 - 96
                        playerDataBALStart(215) = 0
                    End If
                End If
                If (t1 >= 225 And t1 <= 232) And (t2 >= 0 And t2 < 32) = True Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = True Then
                        ' Example: 227 + 80 - 224 = 83. The 128 comes off here as well, so Tape
                        ' ends False.
                        playerDataBALStart(163) += 80 - 224
                        playerDataBALStart(215) = 0
                    ElseIf HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        ' Example: 227 + 16 - 224 = 19.
                        playerDataBALStart(163) += 16 - 224
                        playerDataBALStart(215) = 0
                    End If
                End If

            ElseIf value = "Build" Then
                ' Build keeps the low part of byte 163 and sets byte 215 to 128. From a Special or
                ' Scan value the mode offset (16, 80, 32 or 96, plus 128 in the upper ranges) is
                ' taken off first. Example: 83 becomes 3, with 215 = 128.
                If (t1 >= 1 And t1 <= 8) And (t2 >= 0 And t2 < 32) = True Then
                    ' A Default record keeps byte 163, Tape bit included, and only byte 215
                    ' changes.
                    playerDataBALStart(215) = 128
                End If

                If (t1 >= 1 And t1 <= 8) And (t2 >= 96 And t2 < 128) = True Then
                    playerDataBALStart(215) = 128
                End If

                If (t1 >= 129 And t1 <= 144) And (t2 >= 0 And t2 < 32) = True Then
                    playerDataBALStart(215) = 128
                End If

                If (t1 >= 129 And t1 <= 144) And (t2 >= 96 And t2 < 128) = True Then
                    playerDataBALStart(215) = 128
                End If

                If (t1 >= 17 And t1 <= 24) And (t2 >= 0 And t2 < 32) = True Then
                    ' Example: 19 becomes 3.
                    playerDataBALStart(163) -= 16
                    playerDataBALStart(215) = 128
                End If

                If (t1 >= 145 And t1 <= 152) And (t2 >= 0 And t2 < 32) = True Then
                    ' 144 is 128 plus the Special offset 16, so 147 becomes 3.
                    playerDataBALStart(163) -= 144
                    playerDataBALStart(215) = 128
                End If

                If (t1 >= 81 And t1 <= 88) And (t2 >= 0 And t2 < 32) = True Then
                    ' Example: 85 becomes 5.
                    playerDataBALStart(163) -= 80
                    playerDataBALStart(215) = 128
                End If

                If (t1 >= 209 And t1 <= 216) And (t2 >= 0 And t2 < 32) = True Then
                    ' Example: 211 becomes 3. Subtracting 208 clears Tape as well.
                    playerDataBALStart(163) -= 208
                    playerDataBALStart(215) = 128
                End If

                If (t1 >= 33 And t1 <= 40) And (t2 >= 0 And t2 < 32) = True Then
                    ' Example: 35 becomes 3.
                    playerDataBALStart(163) -= 32
                    playerDataBALStart(215) = 128
                End If
                If (t1 >= 161 And t1 <= 168) And (t2 >= 0 And t2 < 32) = True Then
                    ' Example: 163 becomes 3, with Tape cleared.
                    playerDataBALStart(163) -= 160
                    playerDataBALStart(215) = 128
                End If
                If (t1 >= 97 And t1 <= 104) And (t2 >= 0 And t2 < 32) = True Then
                    ' Example: 99 becomes 3.
                    playerDataBALStart(163) -= 96
                    playerDataBALStart(215) = 128
                End If
                If (t1 >= 225 And t1 <= 232) And (t2 >= 0 And t2 < 32) = True Then
                    ' Example: 227 becomes 3, with Tape cleared.
                    playerDataBALStart(163) -= 224
                    playerDataBALStart(215) = 128
                End If

            ElseIf value = "Scan" Then

                ' Scan adds 32 only when HasLinkedFace2 is True and HasLinkedHair2 is False; every
                ' other flag combination adds 96. Example: 3 becomes 35 or 99.
                If (t1 >= 1 And t1 <= 8) And (t2 >= 0 And t2 < 128) = True Then
                    ' Here any byte 215 from 0 to 127 qualifies, a wider test than the two windows
                    ' the Special setter accepts.
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerDataBALStart(163) += 32
                        playerDataBALStart(215) = 0

                    Else
                        ' Example: 3 becomes 99, with byte 215 set to 0.
                        playerDataBALStart(163) += 96
                        playerDataBALStart(215) = 0

                    End If
                End If

                ' Here the Scan offset is added to byte 163 as it stands, whatever range it is in.
                If t2 = 128 Then
                    ' From Build: 3 becomes 35, and byte 215 drops to 0.
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerDataBALStart(163) += 32
                        playerDataBALStart(215) = 0

                    Else
                        ' From Build: 3 becomes 99.
                        playerDataBALStart(163) += 96
                        playerDataBALStart(215) = 0

                    End If

                End If

                If (t1 >= 17 And t1 <= 24) And (t2 >= 0 And t2 < 32) = True Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        ' Example: 19 + 32 - 16 = 35.
                        playerDataBALStart(163) += 32 - 16
                        playerDataBALStart(215) = 0

                    Else
                        ' Example: 19 + 96 - 16 = 99.
                        playerDataBALStart(163) += 96 - 16
                        playerDataBALStart(215) = 0

                    End If
                End If

                If (t1 >= 145 And t1 <= 152) And (t2 >= 0 And t2 < 32) = True Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        ' Example: 147 + 32 - 144 = 35, with Tape cleared.
                        playerDataBALStart(163) += 32 - 144
                        playerDataBALStart(215) = 0

                    Else
                        ' Example: 147 + 96 - 144 = 99.
                        playerDataBALStart(163) += 96 - 144
                        playerDataBALStart(215) = 0

                    End If

                End If

                If (t1 >= 81 And t1 <= 88) And (t2 >= 0 And t2 < 32) = True Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        ' Example: 83 + 32 - 80 = 35.
                        playerDataBALStart(163) += 32 - 80
                        playerDataBALStart(215) = 0

                    Else
                        ' Example: 83 + 96 - 80 = 99.
                        playerDataBALStart(163) += 96 - 80
                        playerDataBALStart(215) = 0

                    End If

                End If

                If (t1 >= 209 And t1 <= 216) And (t2 >= 0 And t2 < 32) = True Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        ' Example: 211 + 32 - 208 = 35, with Tape cleared.
                        playerDataBALStart(163) += 32 - 208
                        playerDataBALStart(215) = 0

                    Else
                        ' Example: 211 + 96 - 208 = 99.
                        playerDataBALStart(163) += 96 - 208
                        playerDataBALStart(215) = 0

                    End If

                End If

            End If
        End Set
    End Property

    Public Property SkinColor() As Integer ' = dump 212
        Get
            ' Bits 5-7 of byte 212, stored minus one (1-8). Bits 0-4 are kept.
            Dim Temp1 As Integer = 0
            Temp1 = playerDataBALStart(212) \ 32
            Return Temp1 + 1 ''32*n = dead spaced
        End Get
        Set(ByVal value As Integer)

            Dim Temp1 As Integer = 0
            ' Example: byte 212 = 70 (colour 3) set to 5 gives 70 - 64 + 128 = 134. The low bits,
            ' 6, are kept.
            Temp1 = playerDataBALStart(212) \ 32
            '32*n = dead spaced
            playerDataBALStart(212) = playerDataBALStart(212) - (Temp1) * 32 + (value - 1) * 32
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 201, stored minus one (1-8).
    ''' </summary>
    Public Property SkinTexture() As Integer
        Get
            Dim Temp1 As Integer = 0
            ' Byte 201 \ 32 gives bits 5-7 directly. Example: 100 gives 3, which reads as 4.
            Temp1 = playerDataBALStart(201) \ 32
            Return Temp1 + 1 ''32*n = dead spaced
        End Get
        Set(ByVal value As Integer)

            Dim Temp1 As Integer = 0
            ' Example: byte 201 = 100 set to 1 gives 100 - 96 + 0 = 4, keeping bits 0-4.
            Temp1 = playerDataBALStart(201) \ 32
            '32*n = dead spaced
            playerDataBALStart(201) = playerDataBALStart(201) - (Temp1) * 32 + (value - 1) * 32
        End Set
    End Property

    ''' <summary>
    ''' The raw byte 115, the same byte ActiveCallname compares with 8.
    ''' </summary>
    Public Property Offset115() As [String]
        Get
            ' The Byte is widened to text on return, for example 8 gives "8".
            Return playerDataBALStart(115)
        End Get
        Set(ByVal value As [String])
            ' Text is converted to Byte before storing. "8" turns ActiveCallname on, and any other
            ' number leaves it reading off, because that getter compares the whole byte.
            playerDataBALStart(115) = value
        End Set
    End Property

    Public Property Untucked_shirt() As Boolean
        Get
            ' Bit 7 of byte 161; the low bits are Weight.
            Dim Temp8 As Integer = playerDataBALStart(161) \ 128

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer = playerDataBALStart(161) \ 128

            If value = True And Temp8 < 1 Then
                ' Example: weight 75 (byte 75) becomes 203, and Weight still reads 75.
                playerDataBALStart(161) += 128
            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(161) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' A boot number of 0-31 is split in two. Its low three bits sit in bits 5-7 of byte 204 and
    ''' its higher part in the low nibble of byte 205; the Mod chain reduces to Mod 16. Example:
    ''' byte 204 = 160 (bits 5-7 = 5) with nibble 1 gives (160 + 256) \ 32 = 13. A nibble outside
    ''' 0-3 matches no Case, and the getter then returns 0, the Integer default.
    ''' </summary>
    Public Property Boot() As Integer
        Get
            ' Temp4 is bits 5-7 of byte 204, 0-7, which is the whole boot number when the nibble
            ' is 0.
            Dim Temp4 As Integer = playerDataBALStart(204) \ 32
            Dim Temp1 As Integer = playerDataBALStart(205) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            ' Only the low nibble of byte 205 picks the case; bits 4-7 of that byte are dropped by
            ' the Mod chain.
            Select Case Temp3 Mod 16
                Case 0
                    Return Temp4
                Case 1
                    Return (playerDataBALStart(204) + 256) \ 32
                Case 2
                    ' Nibble 2 adds 16. Example: byte 204 = 96 gives (96 + 512) \ 32 = 19.
                    Return (playerDataBALStart(204) + 512) \ 32
                Case 3
                    ' Nibble 3 adds 24. Example: byte 204 = 224 gives (224 + 768) \ 32 = 31, the
                    ' largest value.
                    Return (playerDataBALStart(204) + 768) \ 32

            End Select
        End Get
        Set(ByVal value As Integer)
            ' The nibble, kept as Temp5, is used at the end, where it is swapped for value \ 8.
            Dim Temp4 As Integer = playerDataBALStart(204) \ 32
            Dim Temp1 As Integer = playerDataBALStart(205) Mod 128
            Dim Temp2 As Integer = Temp1 Mod 64
            Dim Temp3 As Integer = Temp2 Mod 32
            Dim Temp5 As Integer = Temp3 Mod 16
            Select Case Temp5
                Case 0
                    Select Case value
                        Case 0, 1, 2, 3, 4, 5, 6, 7
                            ' Example: byte 204 = 3 with value 5 gives 3 - 0 + 160 = 163, keeping
                            ' the low five bits, 3.
                            playerDataBALStart(204) = playerDataBALStart(204) - Temp4 * 32 + (value) * 32
                        Case 8, 9, 10, 11, 12, 13, 14, 15
                            ' Taking off 256 and adding value * 32 leaves (value - 8) * 32 in bits
                            ' 5-7; e.g. value 13 puts 5 there. The low five bits of byte 204 are
                            ' kept.
                            playerDataBALStart(204) = playerDataBALStart(204) - (Temp4 * 32 + 256) + (value) * 32
                        Case 16, 17, 18, 19, 20, 21, 22, 23
                            ' Example: with Temp4 = 0 and value 20, byte 204 - 512 + 640 nets
                            ' +128, so bits 5-7 hold 4, which is 20 - 16.
                            playerDataBALStart(204) = playerDataBALStart(204) - (Temp4 * 32 + 512) + (value) * 32
                        Case 24, 25, 26, 27, 28, 29, 30, 31
                            ' Example: with Temp4 = 0 and value 31, -768 + 992 nets +224, so bits
                            ' 5-7 hold 7.
                            playerDataBALStart(204) = playerDataBALStart(204) - (Temp4 * 32 + 768) + (value) * 32
                    End Select
                ' For nibbles 1-3 the inner cases match those for 0, so byte 204 depends only on
                ' value and its own low five bits. A nibble of 4 or more matches no case, so byte
                ' 204 is left alone, but the last line still rewrites the nibble.
                Case 1
                    Select Case value
                        Case 0, 1, 2, 3, 4, 5, 6, 7
                            playerDataBALStart(204) = playerDataBALStart(204) - Temp4 * 32 + (value) * 32
                        Case 8, 9, 10, 11, 12, 13, 14, 15
                            playerDataBALStart(204) = playerDataBALStart(204) - (Temp4 * 32 + 256) + (value) * 32
                        Case 16, 17, 18, 19, 20, 21, 22, 23
                            playerDataBALStart(204) = playerDataBALStart(204) - (Temp4 * 32 + 512) + (value) * 32
                        Case 24, 25, 26, 27, 28, 29, 30, 31
                            playerDataBALStart(204) = playerDataBALStart(204) - (Temp4 * 32 + 768) + (value) * 32
                    End Select
                Case 2, 3
                    Select Case value
                        Case 0, 1, 2, 3, 4, 5, 6, 7
                            playerDataBALStart(204) = playerDataBALStart(204) - Temp4 * 32 + (value) * 32
                        Case 8, 9, 10, 11, 12, 13, 14, 15
                            playerDataBALStart(204) = playerDataBALStart(204) - (Temp4 * 32 + 256) + (value) * 32
                        Case 16, 17, 18, 19, 20, 21, 22, 23
                            playerDataBALStart(204) = playerDataBALStart(204) - (Temp4 * 32 + 512) + (value) * 32
                        Case 24, 25, 26, 27, 28, 29, 30, 31
                            playerDataBALStart(204) = playerDataBALStart(204) - (Temp4 * 32 + 768) + (value) * 32
                    End Select

            End Select

            ' Replaces the low nibble of byte 205 with value \ 8 and keeps the upper bits. Value
            ' must stay within 0-31 so the nibble stays within 0-3. Example: value 13 stores
            ' nibble 1.
            playerDataBALStart(205) = playerDataBALStart(205) - Temp5 + (value \ 8)

        End Set
    End Property

    Public Property Tape() As Boolean
        Get
            ' Bit 7 of byte 163. The FaceMode ranges repeat 128 higher for this bit.
            Dim Temp8 As Integer = playerDataBALStart(163) \ 128

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer = playerDataBALStart(163) \ 128

            If value = True And Temp8 < 1 Then
                ' Adding 128 moves byte 163 to the twin range, for example 83 to 211, and FaceMode
                ' reads both as Special.
                playerDataBALStart(163) += 128


            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(163) -= 128
            End If
        End Set
    End Property

    Public Property Gloves() As Boolean
        Get
            ' Bit 7 of byte 168.
            Dim Temp8 As Integer = playerDataBALStart(168) \ 128

            ' \ 128 is 1 only for bytes 128-255. Example: 168 gives True.
            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer = playerDataBALStart(168) \ 128

            If value = True And Temp8 < 1 Then
                ' Example: 40 becomes 168, keeping the low seven bits of byte 168.
                playerDataBALStart(168) += 128


            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(168) -= 128
            End If
        End Set
    End Property

    Public Property FriendshipBraceletRight() As Boolean
        Get
            ' Bit 7 of byte 197.
            Dim Temp8 As Integer = playerDataBALStart(197) \ 128

            ' Example: byte 197 = 130 gives True, and 2 gives False.
            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer = playerDataBALStart(197) \ 128

            If value = True And Temp8 < 1 Then
                ' Example: 5 becomes 133, keeping the low seven bits.
                playerDataBALStart(197) += 128


            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(197) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 191, stored minus one (1-8).
    ''' </summary>
    Public Property FriendshipBraceletRightColour() As Integer 'appartement à 173
        Get
            Dim Temp1 As Integer = 0
            Temp1 = playerDataBALStart(191) \ 32
            Return Temp1 + 1 ''32*n = dead spaced
        End Get
        Set(ByVal value As Integer)

            Dim Temp1 As Integer = 0
            ' Example: byte 191 = 45 (colour 2) set to 7 gives 45 - 32 + 192 = 205, keeping the
            ' low bits, 13.
            Temp1 = playerDataBALStart(191) \ 32
            '32*n = dead spaced
            playerDataBALStart(191) = playerDataBALStart(191) - (Temp1) * 32 + (value - 1) * 32
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 199.
    ''' </summary>
    Public Property FriendshipBraceletLeft() As Boolean
        Get
            Dim Temp8 As Integer = playerDataBALStart(199) \ 128

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer = playerDataBALStart(199) \ 128

            If value = True And Temp8 < 1 Then
                ' Example: byte 199 = 9 becomes 137.
                playerDataBALStart(199) += 128


            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(199) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 200, stored minus one (1-8).
    ''' </summary>
    Public Property FriendshipBraceletLeftColour() As Integer
        Get
            Dim Temp1 As Integer = 0
            Temp1 = playerDataBALStart(200) \ 32
            Return Temp1 + 1 ''32*n = dead spaced
        End Get
        Set(ByVal value As Integer)

            Dim Temp1 As Integer = 0
            ' Example: byte 200 = 0 set to 8 stores 224, and reading \ 32 gives 7 and then 8.
            Temp1 = playerDataBALStart(200) \ 32
            '32*n = dead spaced
            playerDataBALStart(200) = playerDataBALStart(200) - (Temp1) * 32 + (value - 1) * 32
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 193.
    ''' </summary>
    Public Property WristbandRight() As Boolean
        Get
            Dim Temp8 As Integer = playerDataBALStart(193) \ 128

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer = playerDataBALStart(193) \ 128

            If value = True And Temp8 < 1 Then
                ' Example: byte 193 = 20 becomes 148.
                playerDataBALStart(193) += 128


            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(193) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 173, stored minus one (1-8).
    ''' </summary>
    Public Property WristbandRightColour() As Integer ' also armband(173)
        Get
            Dim Temp1 As Integer = 0
            Temp1 = playerDataBALStart(173) \ 32
            Return Temp1 + 1 ''32*n = dead spaced
        End Get
        Set(ByVal value As Integer)

            Dim Temp1 As Integer = 0
            ' Example: byte 173 = 97 (colour 4) set to 2 gives 97 - 96 + 32 = 33.
            Temp1 = playerDataBALStart(173) \ 32
            '32*n = dead spaced
            playerDataBALStart(173) = playerDataBALStart(173) - (Temp1) * 32 + (value - 1) * 32
        End Set
    End Property

    'colour should be 193 for wb_l (194 for shirt sleeves)
    Public Property WristbandLeft() As Boolean
        Get
            ' Bit 7 of byte 195.
            Dim Temp8 As Integer = playerDataBALStart(195) \ 128

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer = playerDataBALStart(195) \ 128

            If value = True And Temp8 < 1 Then
                ' Example: byte 195 = 6 becomes 134, keeping bits 0-6.
                playerDataBALStart(195) += 128


            ElseIf value = False And Temp8 > 0 Then
                playerDataBALStart(195) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 190, stored minus one (1-8).
    ''' </summary>
    Public Property WristbandLeftColour() As Integer 'also dump armbandcolour 190
        Get
            Dim Temp1 As Integer = 0
            Temp1 = playerDataBALStart(190) \ 32
            Return Temp1 + 1 ''32*n = dead spaced
        End Get
        Set(ByVal value As Integer)

            Dim Temp1 As Integer = 0
            ' Example: byte 190 = 31 (colour 1) set to 6 gives 31 + 160 = 191.
            Temp1 = playerDataBALStart(190) \ 32
            '32*n = dead spaced
            playerDataBALStart(190) = playerDataBALStart(190) - (Temp1) * 32 + (value - 1) * 32
        End Set
    End Property

    ''' <summary>
    ''' Bit 0 of byte 172. UniformSleeves uses bits 1-2 of the same byte.
    ''' </summary>
    Public Property Undershorts() As Boolean
        'DUMP 172/173 shorts gloves id
        Get
            Dim Temp8 As Integer = playerDataBALStart(172) Mod 2

            If Temp8 > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim Temp8 As Integer = playerDataBALStart(172) Mod 2

            If value = True AndAlso Temp8 < 1 Then
                ' Example: byte 172 = 4 (sleeves 2) becomes 5, and UniformSleeves still reads 2.
                playerDataBALStart(172) += 1


            ElseIf value = False AndAlso Temp8 > 0 Then
                playerDataBALStart(172) -= 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 169, stored minus one (1-8).
    ''' </summary>
    Public Property UndershortsColour() As Integer
        Get
            Dim Temp1 As Integer = 0
            Temp1 = playerDataBALStart(169) \ 32
            Return Temp1 + 1 ''32*n = dead spaced
        End Get
        Set(ByVal value As Integer)

            Dim Temp1 As Integer = 0
            ' Example: byte 169 = 200 (colour 7) set to 1 gives 200 - 192 = 8.
            Temp1 = playerDataBALStart(169) \ 32
            '32*n = dead spaced
            playerDataBALStart(169) = playerDataBALStart(169) - (Temp1) * 32 + (value - 1) * 32
        End Set
    End Property

    ''' <summary>
    ''' Bit 5 of byte 213, so 0 or 1. A value of 2 or more carries into bit 6.
    ''' </summary>
    Public Property UniformSocks() As Integer
        Get 'dump id
            Dim Temp2 As Integer = 0
            ' Mod 64 drops bits 6-7, and \ 32 then keeps bit 5. Example: 100 gives 36 and then 1.
            Temp2 = playerDataBALStart(213) Mod 64
            Dim Temp1 As Integer = 0
            Temp1 = Temp2 \ 32

            Return Temp1
            ''32*n = deadspaced
        End Get

        Set(ByVal value As Integer)
            Dim Temp2 As Integer = 0
            Temp2 = playerDataBALStart(213) Mod 64
            Dim Temp1 As Integer = 0
            Temp1 = Temp2 \ 32

            ' Example: byte 213 = 100 set to 0 gives 68, keeping bit 6 and the low five bits.
            playerDataBALStart(213) = playerDataBALStart(213) - Temp1 * 32 + value * 32
        End Set
    End Property

    ''' <summary>
    ''' Mod 128 then Mod 8 leaves bits 0-2, and \ 2 takes bits 1-2 (0-3). Bit 0, Undershorts, is
    ''' kept on write. Example: 5 = 4 + 1 gives sleeves 2 with Undershorts on.
    ''' </summary>
    Public Property UniformSleeves() As Integer 'dump id
        Get
            Dim Temp2 As Integer = 0
            Temp2 = playerDataBALStart(172) Mod 128
            Dim Temp3 As Integer = 0
            Temp3 = Temp2 Mod 32
            Dim Temp4 As Integer = 0
            Temp4 = Temp2 Mod 8
            Dim Temp1 As Integer = 0
            ' Temp4 is bits 0-2, and \ 2 drops bit 0, Undershorts.
            Temp1 = Temp4 \ 2
            Return Temp1

            ''32*n = deadspaced
        End Get

        Set(ByVal value As Integer)
            Dim Temp2 As Integer = 0
            Temp2 = playerDataBALStart(172) Mod 128
            Dim Temp3 As Integer = 0
            Temp3 = Temp2 Mod 32
            Dim Temp4 As Integer = 0
            Temp4 = Temp2 Mod 8
            Dim Temp1 As Integer = 0
            Temp1 = Temp4 \ 2

            ' Example: byte 5 set to 3 gives 5 - 4 + 6 = 7, with Undershorts still on. Value must
            ' be 0-3, or it carries into bit 3.
            playerDataBALStart(172) = playerDataBALStart(172) - Temp1 * 2 + (value * 2)
        End Set
    End Property


End Class
