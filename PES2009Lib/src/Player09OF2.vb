Imports System.Text

''' <summary>
''' Wraps one player's record as a raw byte array. Every property reads or writes fixed offsets in
''' playerData2 with no length check, so the array must hold at least 215 bytes; the highest offset
''' used is 214. Many properties share a byte, and each setter changes only its own bits.
''' </summary>
Public Class Player09OF2
    ''' <summary>
    ''' Starts empty, so reading or writing any property before PlayerByte is set throws.
    ''' </summary>
    Public playerData2() As [Byte] = New Byte() {}
#Region "Properties"
    Public WriteOnly Property PlayerByte() As [Byte]()
        Set(ByVal value() As Byte)
            ' Keeps the caller's array itself, not a copy, so every setter below edits the
            ' caller's buffer in place.
            playerData2 = value
        End Set
    End Property
    Public ReadOnly Property PlayedID() As Integer
        Get
            ' Four bytes at offset 0 in the machine's byte order, which is little-endian on
            ' Windows.
            Return BitConverter.ToInt32(playerData2, 0)
        End Get
    End Property
    Public Property PlayerName() As String
        Get
            ' 46 bytes at offsets 50 to 95, in UTF-8. The text ends at the first zero byte, or
            ' runs the full 46 bytes when there is none.
            Dim str1 As String = New UTF8Encoding().GetString(playerData2, 50, 46)
            Return str1.Split(Chr(0))(0)
        End Get
        Set(ByVal value As String)
            ' Clearing first leaves a zero terminator after a shorter name and wipes the tail of
            ' the previous one.
            For i = 50 To 95
                Me.playerData2(i) = 0
            Next
            ' Only the whole characters whose UTF-8 form fits in the 46 bytes are written.
            ' Characters outside ASCII take two or more bytes each. A null value throws on
            ' value.Length, and an empty string leaves the field all zeros.
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, Me.playerData2, 50, 46, True, 0, 0, False)
        End Set
    End Property
    Public Property ShirtName() As String
        Get
            Dim str1 As String = New UTF8Encoding().GetString(playerData2, 96, 16)
            ' Spaces at either end are trimmed on read, so padding never comes back.
            Return str1.Split(Chr(0))(0).Trim(" "c)
        End Get
        Set(ByVal value As String)
            For i = 96 To 111
                Me.playerData2(i) = 0
            Next
            ' Cut to the 16 bytes at 96 to 111, as with PlayerName.
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, Me.playerData2, 96, 16, True, 0, 0, False)
        End Set
    End Property
    Public Property CallName() As Integer
        Get
            ' Signed 16 bits at 112, so stored values 32768 to 65535 read back negative.
            Return BitConverter.ToInt16(playerData2, 112)
        End Get
        Set(ByVal value As Integer)
            ' Copies only the two low bytes of the Int32, so values outside -32768 to 65535 lose
            ' their high bits.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, Me.playerData2, 112, 2)
        End Set
    End Property
    Public Property ActiveCallname() As Integer
        Get
            ' -1 and 0 are VB's True and False as integers. The byte must be exactly 8 to read -1;
            ' any other nonzero value reads 0.
            If Me.playerData2(115) = 8 Then
                Return -1
            Else
                Return 0
            End If
        End Get
        Set(ByVal value As Integer)
            ' Adds 8 only when the byte is 0 and subtracts 8 only when it is 8 or more, so byte 115
            ' is expected to hold only 0 or 8. Values other than -1 and 0 change nothing.
            If value = -1 And Me.playerData2(115) <= 0 Then
                Me.playerData2(115) += 8
            ElseIf value = 0 And Me.playerData2(115) >= 8 Then
                Me.playerData2(115) -= 8
            End If
        End Set
    End Property
    Public Property Spacing() As Integer
        Get
            ' Stored one lower than shown: byte 0 reads 1 and byte 255 reads 256.
            Return Me.playerData2(114) + 1
        End Get

        Set(ByVal value As Integer)
            ' Accepts 1 to 256. Setting 0 would store -1, which fails the Byte conversion with an
            ' OverflowException.
            Me.playerData2(114) = value - 1
        End Set
    End Property
    ''' <summary>
    ''' Bit 0 of byte 116: 1 is Left and 0 is Right. The same byte holds FreeKickStyle in bits 1-4
    ''' and PenaltyKickStyle in bits 5-7.
    ''' </summary>
    Public Property StrongerFoot() As String
        Get
            Dim FootNoraml As Integer = 0
            FootNoraml = Me.playerData2(116) Mod 32
            Dim FooyPosition As Integer = 0
            FooyPosition = FootNoraml Mod 2
            If FooyPosition > 0 Then
                Return "Left"
            Else
                Return "Right"
            End If
        End Get
        Set(ByVal value As String)
            Dim FootNoraml As Integer = 0
            FootNoraml = Me.playerData2(116) Mod 32
            Dim FooyPosition As Integer = 0
            FooyPosition = FootNoraml Mod 2
            ' Only the exact string "Right" clears the bit. Any other string, including a
            ' misspelling, sets Left.
            If value = "Right" Then
                If FooyPosition > 0 Then
                    Me.playerData2(116) -= 1
                End If
            Else
                If FooyPosition <= 0 Then
                    Me.playerData2(116) += 1
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' Unsigned 16 bits at offset 212. At or below 5647 the whole value is the nationality. Above
    ''' 5647 the top bits carry other data. If the low 13 bits exceed 4136 they form the
    ''' nationality; otherwise only the low 12 bits do. Example: 12392 has low 13 bits 4200 and
    ''' reads 4200. 8202 has low 13 bits 10 and reads 10 from the low 12 bits.
    ''' </summary>
    Public Property Nationality() As Integer
        Get
            Dim nationalityRaw As Integer = BitConverter.ToUInt16(Me.playerData2, 212)

            '"nationalityRaw % 8192" to get first two bytes
            Dim nationality1 As Integer = BitConverter.ToUInt16(Me.playerData2, 212) Mod 8192

            '"nationalityRaw % 4096" to get last two bytes
            Dim nationality2 As Integer = BitConverter.ToUInt16(Me.playerData2, 212) Mod 4096

            '0010 -> 4K
            Dim nationality3 As Integer = nationality1 \ 4096
            If nationalityRaw <= 5647 And nationality1 < 4137 Then 'Here, 8192 would be default to '0010' and returns nationality
                Return nationalityRaw

            ElseIf nationalityRaw <= 5647 And nationality1 > 4136 Then 'Here, 12288 would be default to '0011' and returns nationality
                Return nationalityRaw

            ElseIf nationalityRaw > 5647 And nationality1 > 4136 Then 'Here, 8192 would default to '0010' and returns nationality1
                Return nationality1

            ElseIf nationalityRaw > 5647 And nationality1 < 4137 Then 'Here, 4096 would default to '0001' and returns nationality2
                Return nationality2
            End If
        End Get
        Set(ByVal value As Integer)
            ' The branch is chosen from the value already stored, not from the new one. At or
            ' below 5647 the new value replaces all 16 bits. Above it, the new value replaces only
            ' the low 13 or 12 bits and keeps the bits above. Example: stored 12300 (low 12 bits
            ' 12), set 20, gives 12300 - 12 + 20 = 12308.
            Dim nationalityRaw As Integer = BitConverter.ToUInt16(Me.playerData2, 212)

            '"nationalityRaw % 8192" to get first two bytes
            Dim nationality1 As Integer = BitConverter.ToUInt16(Me.playerData2, 212) Mod 8192

            '"nationalityRaw % 4096" to get last two bytes
            Dim nationality2 As Integer = BitConverter.ToUInt16(Me.playerData2, 212) Mod 4096

            '0010 -> 4K
            '0001 -> 8K
            Dim nationality3 As Integer = nationality1 \ 4096


            If nationalityRaw <= 5647 And nationality1 < 4137 Then 'Here, 8192 would be default to '0010'
                ' Only the two low bytes of the Int32 are copied, so the result must fit in 16
                ' bits.
                Buffer.BlockCopy(BitConverter.GetBytes(value), 0, Me.playerData2, 212, 2)

            ElseIf nationalityRaw <= 5647 And nationality1 > 4136 Then 'Here, 12288 would be default to '0011'
                Buffer.BlockCopy(BitConverter.GetBytes(value), 0, Me.playerData2, 212, 2)

            ElseIf nationalityRaw > 5647 And nationality1 > 4136 Then 'Here, 8192 would default to '0010'
                Buffer.BlockCopy(BitConverter.GetBytes(nationalityRaw - nationality1 + value), 0, Me.playerData2, 212, 2)

            ElseIf nationalityRaw > 5647 And nationality1 < 4137 Then 'Here, 4096 would default to '0001'
                Buffer.BlockCopy(BitConverter.GetBytes(nationalityRaw - nationality2 + value), 0, Me.playerData2, 212, 2)
            End If


        End Set
    End Property
    ''' <summary>
    ''' Stored as age minus 15, so byte 0 reads 15. Ages below 15 or above 270 fail the Byte
    ''' conversion.
    ''' </summary>
    Public Property Age() As Integer
        Get
            Return Me.playerData2(214) + 15
        End Get

        Set(ByVal value As Integer)
            Me.playerData2(214) = value - 15
        End Set
    End Property
    ''' <summary>
    ''' Byte 156 holds height minus 148, plus an extra 64 when a flag is set. Any byte above 57 is
    ''' taken as flagged, so unflagged heights span 148 to 205. Example: byte 30 reads 178, and byte
    ''' 96 (64 + 32) reads 180.
    ''' </summary>
    Public Property Height() As Integer
        Get
            If Me.playerData2(156) <= 57 Then
                Return Me.playerData2(156) + 148
            Else
                Return Me.playerData2(156) + 148 - 64
            End If
        End Get
        Set(ByVal value As Integer)
            ' Keeps the flag as found: setting 185 writes 37 when unflagged and 101 when flagged.
            ' Heights below 148 fail the Byte conversion.
            If Me.playerData2(156) <= 57 Then
                Me.playerData2(156) = value - 148
            Else
                Me.playerData2(156) = value - 148 + 64
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of byte 157 is a flag kept apart from the weight, so weight runs 0 to 127. Example:
    ''' byte 200 reads 72.
    ''' </summary>
    Public Property Weight() As Integer
        Get
            If Me.playerData2(157) <= 127 Then
                Return Me.playerData2(157)
            Else
                Return Me.playerData2(157) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            ' Keeps bit 7 as found. A weight above 127 would run into the flag, or past 255 when
            ' flagged.
            If Me.playerData2(157) <= 127 Then
                Me.playerData2(157) = value
            Else
                Me.playerData2(157) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bits 6-7 of byte 144: 0 is C, 1 is B and 2 is A. Code 3 also reads as C.
    ''' </summary>
    Public Property Injury() As String
        Get
            Dim injOF As Integer
            injOF = Me.playerData2(144) \ 64
            Select Case injOF
                Case 0
                    Return "C"
                Case 1
                    Return "B"
                Case 2
                    Return "A"
                Case Else
                    Return "C"
            End Select
        End Get
        Set(ByVal value As String)
            Dim injOF As Integer
            injOF = Me.playerData2(144) \ 64
            ' Replaces only bits 6-7. Any string other than A, B or C leaves the byte unchanged.
            If value = "C" Then
                Me.playerData2(144) = Me.playerData2(144) - injOF * 64 + 0
            ElseIf value = "B" Then
                Me.playerData2(144) = Me.playerData2(144) - injOF * 64 + 64
            ElseIf value = "A" Then
                Me.playerData2(144) = Me.playerData2(144) - injOF * 64 + 128
            End If
        End Set
    End Property
    Public Property GrowthType() As Integer
        Get
            ' The whole of byte 150, 0 to 255.
            Return Me.playerData2(150)
        End Get

        Set(ByVal value As Integer)
            Me.playerData2(150) = value
        End Set
    End Property
    ''' <summary>
    ''' Bytes 118 to 143 each hold a rating of 0-99 in the low bits and a flag in bit 7 (128). A
    ''' byte above 99 is read as flagged and 128 is taken off, so byte 213 reads 85 with the flag
    ''' set. Ratings must stay within 0-99, because a stored 100-127 would itself read as flagged.
    ''' The flag on byte 118 is GK.
    ''' </summary>
    Public Property Attack() As Integer
        Get
            If Me.playerData2(118) <= 99 Then
                Return Me.playerData2(118)
            Else
                Return Me.playerData2(118) - 128
            End If
        End Get

        Set(ByVal value As Integer)
            ' Keeps bit 7 as found, so a rating and its flag can be set in either order. Example:
            ' setting 90 on byte 213 writes 218.
            If Me.playerData2(118) <= 99 Then
                Me.playerData2(118) = value
            Else
                Me.playerData2(118) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 119, laid out as Attack; its flag is CWP.
    ''' </summary>
    Public Property Defence() As Integer
        Get
            If Me.playerData2(119) <= 99 Then
                Return Me.playerData2(119)
            Else
                Return Me.playerData2(119) - 128
            End If
        End Get
        Set(ByVal value As Integer)

            If Me.playerData2(119) <= 99 Then
                Me.playerData2(119) = value
            Else
                Me.playerData2(119) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 120, laid out as Attack; its flag is CB.
    ''' </summary>
    Public Property BodyBalance() As Integer
        Get
            If Me.playerData2(120) <= 99 Then
                Return Me.playerData2(120)
            Else
                Return Me.playerData2(120) - 128
            End If
        End Get

        Set(ByVal value As Integer)
            If Me.playerData2(120) <= 99 Then
                Me.playerData2(120) = value
            Else
                Me.playerData2(120) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 121, laid out as Attack; its flag is SB.
    ''' </summary>
    Public Property Stamina() As Integer
        Get
            If Me.playerData2(121) <= 99 Then
                Return Me.playerData2(121)
            Else
                Return Me.playerData2(121) - 128
            End If
        End Get

        Set(ByVal value As Integer)
            If Me.playerData2(121) <= 99 Then
                Me.playerData2(121) = value
            Else
                Me.playerData2(121) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 122, laid out as Attack; its flag is DMF.
    ''' </summary>
    Public Property TopSpeed() As Integer
        Get
            If Me.playerData2(122) <= 99 Then
                Return Me.playerData2(122)
            Else
                Return Me.playerData2(122) - 128
            End If
        End Get

        Set(ByVal value As Integer)
            If Me.playerData2(122) <= 99 Then
                Me.playerData2(122) = value
            Else
                Me.playerData2(122) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 123, laid out as Attack; its flag is WB.
    ''' </summary>
    Public Property Acceleration() As Integer
        Get
            If Me.playerData2(123) <= 99 Then
                Return Me.playerData2(123)
            Else
                Return Me.playerData2(123) - 128
            End If
        End Get

        Set(ByVal value As Integer)
            If Me.playerData2(123) <= 99 Then
                Me.playerData2(123) = value
            Else
                Me.playerData2(123) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 124, laid out as Attack; its flag is CMF.
    ''' </summary>
    Public Property Response() As Integer
        Get
            If Me.playerData2(124) <= 99 Then
                Return Me.playerData2(124)
            Else
                Return Me.playerData2(124) - 128
            End If
        End Get

        Set(ByVal value As Integer)
            If Me.playerData2(124) <= 99 Then
                Me.playerData2(124) = value
            Else
                Me.playerData2(124) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 125, laid out as Attack; its flag is SMF.
    ''' </summary>
    Public Property Agility() As Integer
        Get
            If Me.playerData2(125) <= 99 Then
                Return Me.playerData2(125)
            Else
                Return Me.playerData2(125) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If Me.playerData2(125) <= 99 Then
                Me.playerData2(125) = value
            Else
                Me.playerData2(125) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 126, laid out as Attack; its flag is AMF.
    ''' </summary>
    Public Property DribbleAcc() As Integer
        Get
            If Me.playerData2(126) <= 99 Then
                Return Me.playerData2(126)
            Else
                Return Me.playerData2(126) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If Me.playerData2(126) <= 99 Then
                Me.playerData2(126) = value
            Else
                Me.playerData2(126) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 127, laid out as Attack; its flag is WF.
    ''' </summary>
    Public Property DribbleSpeed() As Integer
        Get
            If Me.playerData2(127) <= 99 Then
                Return Me.playerData2(127)
            Else
                Return Me.playerData2(127) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If Me.playerData2(127) <= 99 Then
                Me.playerData2(127) = value
            Else
                Me.playerData2(127) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 128, laid out as Attack; its flag is SS.
    ''' </summary>
    Public Property ShortPassAcc() As Integer
        Get
            If Me.playerData2(128) <= 99 Then
                Return Me.playerData2(128)
            Else
                Return Me.playerData2(128) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If Me.playerData2(128) <= 99 Then
                Me.playerData2(128) = value
            Else
                Me.playerData2(128) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 129, laid out as Attack; its flag is CF.
    ''' </summary>
    Public Property ShortPassSpeed() As Integer
        Get
            If Me.playerData2(129) <= 99 Then
                Return Me.playerData2(129)
            Else
                Return Me.playerData2(129) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If Me.playerData2(129) <= 99 Then
                Me.playerData2(129) = value
            Else
                Me.playerData2(129) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 130, laid out as Attack; its flag is Penalties.
    ''' </summary>
    Public Property LongPassAcc() As Integer
        Get
            If Me.playerData2(130) <= 99 Then
                Return Me.playerData2(130)
            Else
                Return Me.playerData2(130) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If Me.playerData2(130) <= 99 Then
                Me.playerData2(130) = value
            Else
                Me.playerData2(130) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 131, laid out as Attack; its flag is Centre.
    ''' </summary>
    Public Property LongPassSpeed() As Integer
        Get
            If Me.playerData2(131) <= 99 Then
                Return Me.playerData2(131)
            Else
                Return Me.playerData2(131) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If Me.playerData2(131) <= 99 Then
                Me.playerData2(131) = value
            Else
                Me.playerData2(131) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 132, laid out as Attack; its flag is Dribbling.
    ''' </summary>
    Public Property ShootAcc() As Integer
        Get
            If Me.playerData2(132) <= 99 Then
                Return Me.playerData2(132)
            Else
                Return Me.playerData2(132) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If Me.playerData2(132) <= 99 Then
                Me.playerData2(132) = value
            Else
                Me.playerData2(132) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 133, laid out as Attack; its flag is TacticalDribbling.
    ''' </summary>
    Public Property ShootPower() As Integer
        Get
            If Me.playerData2(133) <= 99 Then
                Return Me.playerData2(133)
            Else
                Return Me.playerData2(133) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If Me.playerData2(133) <= 99 Then
                Me.playerData2(133) = value
            Else
                Me.playerData2(133) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 134, laid out as Attack; its flag is Positionning.
    ''' </summary>
    Public Property ShootTechnique() As Integer
        Get
            If Me.playerData2(134) <= 99 Then
                Return Me.playerData2(134)
            Else
                Return Me.playerData2(134) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If Me.playerData2(134) <= 99 Then
                Me.playerData2(134) = value
            Else
                Me.playerData2(134) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 135, laid out as Attack; its flag is Reaction.
    ''' </summary>
    Public Property FKAcc() As Integer
        Get
            If Me.playerData2(135) <= 99 Then
                Return Me.playerData2(135)
            Else
                Return Me.playerData2(135) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If Me.playerData2(135) <= 99 Then
                Me.playerData2(135) = value
            Else
                Me.playerData2(135) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 136, laid out as Attack; its flag is Playmaking.
    ''' </summary>
    Public Property Swerve() As Integer
        Get
            If Me.playerData2(136) <= 99 Then
                Return Me.playerData2(136)
            Else
                Return Me.playerData2(136) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If Me.playerData2(136) <= 99 Then
                Me.playerData2(136) = value
            Else
                Me.playerData2(136) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 137, laid out as Attack; its flag is Passing.
    ''' </summary>
    Public Property Header() As Integer
        Get
            If Me.playerData2(137) <= 99 Then
                Return Me.playerData2(137)
            Else
                Return Me.playerData2(137) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If Me.playerData2(137) <= 99 Then
                Me.playerData2(137) = value
            Else
                Me.playerData2(137) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 138, laid out as Attack; its flag is Scoring.
    ''' </summary>
    Public Property Jump() As Integer
        Get
            If Me.playerData2(138) <= 99 Then
                Return Me.playerData2(138)
            Else
                Return Me.playerData2(138) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If Me.playerData2(138) <= 99 Then
                Me.playerData2(138) = value
            Else
                Me.playerData2(138) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 139, laid out as Attack; its flag is Shot1on1.
    ''' </summary>
    Public Property TeamWork() As Integer
        Get
            If Me.playerData2(139) <= 99 Then
                Return Me.playerData2(139)
            Else
                Return Me.playerData2(139) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If Me.playerData2(139) <= 99 Then
                Me.playerData2(139) = value
            Else
                Me.playerData2(139) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 140, laid out as Attack; its flag is PostPlayer.
    ''' </summary>
    Public Property Technique() As Integer
        Get
            If Me.playerData2(140) <= 99 Then
                Return Me.playerData2(140)
            Else
                Return Me.playerData2(140) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If Me.playerData2(140) <= 99 Then
                Me.playerData2(140) = value
            Else
                Me.playerData2(140) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 141, laid out as Attack; its flag is DFPositionning.
    ''' </summary>
    Public Property Aggression() As Integer
        Get
            If Me.playerData2(141) <= 99 Then
                Return Me.playerData2(141)
            Else
                Return Me.playerData2(141) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If Me.playerData2(141) <= 99 Then
                Me.playerData2(141) = value
            Else
                Me.playerData2(141) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 142, laid out as Attack; its flag is ShootFromDistance.
    ''' </summary>
    Public Property Mentality() As Integer
        Get
            If Me.playerData2(142) <= 99 Then
                Return Me.playerData2(142)
            Else
                Return Me.playerData2(142) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If Me.playerData2(142) <= 99 Then
                Me.playerData2(142) = value
            Else
                Me.playerData2(142) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 143, laid out as Attack; its flag is Side.
    ''' </summary>
    Public Property GKSkill() As Integer
        Get
            If Me.playerData2(143) <= 99 Then
                Return Me.playerData2(143)
            Else
                Return Me.playerData2(143) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If Me.playerData2(143) <= 99 Then
                Me.playerData2(143) = value
            Else
                Me.playerData2(143) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 145 packs ConditionFitness in bits 0-2, WeakFootAcc in bits 3-5 and FavouredSide in
    ''' bits 6-7, with the 1-8 scales stored as 0-7. Example: byte 83 is 64 + 16 + 3, which reads
    ''' fitness 4, weak-foot accuracy 3 and favoured-side code 1.
    ''' </summary>
    Public Property ConditionFitness() As Integer
        Get
            Dim ConFit As Integer = 0
            ConFit = Me.playerData2(145) Mod 64

            Dim conditionOFFitness As Integer = 0
            conditionOFFitness = ConFit Mod 8
            Return conditionOFFitness + 1
        End Get
        Set(ByVal value As Integer)
            Dim ConFit As Integer = 0
            ConFit = Me.playerData2(145) Mod 64

            Dim conditionOFFitness As Integer = 0
            conditionOFFitness = ConFit Mod 8
            ' Replaces only bits 0-2. Setting 8 on byte 83 gives 83 - 3 + 7 = 87. Values above 8
            ' carry into WeakFootAcc.
            Me.playerData2(145) = Me.playerData2(145) - conditionOFFitness * 1 + (value - 1) * 1
        End Set
    End Property
    ''' <summary>
    ''' Bits 3-5 of byte 145, with 1-8 stored as 0-7.
    ''' </summary>
    Public Property WeakFootAcc() As Integer
        Get
            Dim waPosition As Integer = 0
            waPosition = Me.playerData2(145) Mod 64
            Dim weakAcc As Integer = 0
            weakAcc = waPosition \ 8
            Return weakAcc + 1
        End Get
        Set(ByVal value As Integer)
            Dim waPosition As Integer = 0
            waPosition = Me.playerData2(145) Mod 64
            Dim weakAcc As Integer = 0
            weakAcc = waPosition \ 8
            ' Replaces only bits 3-5. Setting 8 on byte 83 gives 83 - 16 + 56 = 123. Values above
            ' 8 carry into FavouredSide.
            Me.playerData2(145) = Me.playerData2(145) - weakAcc * 8 + (value - 1) * 8
        End Set
    End Property
    ''' <summary>
    ''' Bits 3-5 of byte 144, with 1-8 stored as 0-7. Bits 6-7 of the same byte are Injury.
    ''' </summary>
    Public Property WeakFootFreq() As Integer
        Get
            Dim wfPosition As Integer = 0
            wfPosition = Me.playerData2(144) Mod 64
            Dim weakFreq As Integer = 0
            weakFreq = wfPosition \ 8
            Return weakFreq + 1
        End Get
        Set(ByVal value As Integer)
            Dim wfPosition As Integer = 0
            wfPosition = Me.playerData2(144) Mod 64
            Dim weakFreq As Integer = 0
            weakFreq = wfPosition \ 8
            Me.playerData2(144) = Me.playerData2(144) - weakFreq * 8 + (value - 1) * 8
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 118, the flag beside Attack. The setter adds or subtracts 128 only when the
    ''' flag differs, so the rating in the low bits survives.
    ''' </summary>
    Public Property GK() As Boolean
        Get
            If Me.playerData2(118) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            ' Assumes the rating is 0-99. A byte of 100-127 already reads as set, so setting True
            ' then changes nothing.
            If value = True And Me.playerData2(118) <= 99 Then
                Me.playerData2(118) += 128
            ElseIf value = False And Me.playerData2(118) > 99 Then
                Me.playerData2(118) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 119, beside Defence; same rules as GK.
    ''' </summary>
    Public Property CWP() As Boolean
        Get
            If Me.playerData2(119) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And Me.playerData2(119) <= 99 Then
                Me.playerData2(119) += 128
            ElseIf value = False And Me.playerData2(119) > 99 Then
                Me.playerData2(119) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 120, beside BodyBalance; same rules as GK.
    ''' </summary>
    Public Property CB() As Boolean
        Get
            If Me.playerData2(120) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And Me.playerData2(120) <= 99 Then
                Me.playerData2(120) += 128
            ElseIf value = False And Me.playerData2(120) > 99 Then
                Me.playerData2(120) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 121, beside Stamina; same rules as GK.
    ''' </summary>
    Public Property SB() As Boolean
        Get
            If Me.playerData2(121) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And Me.playerData2(121) <= 99 Then
                Me.playerData2(121) += 128
            ElseIf value = False And Me.playerData2(121) > 99 Then
                Me.playerData2(121) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 122, beside TopSpeed; same rules as GK.
    ''' </summary>
    Public Property DMF() As Boolean
        Get
            If Me.playerData2(122) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And Me.playerData2(122) <= 99 Then
                Me.playerData2(122) += 128
            ElseIf value = False And Me.playerData2(122) > 99 Then
                Me.playerData2(122) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 123, beside Acceleration; same rules as GK.
    ''' </summary>
    Public Property WB() As Boolean
        Get
            If Me.playerData2(123) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And Me.playerData2(123) <= 99 Then
                Me.playerData2(123) += 128
            ElseIf value = False And Me.playerData2(123) > 99 Then
                Me.playerData2(123) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 124, beside Response; same rules as GK.
    ''' </summary>
    Public Property CMF() As Boolean
        Get
            If Me.playerData2(124) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And Me.playerData2(124) <= 99 Then
                Me.playerData2(124) += 128
            ElseIf value = False And Me.playerData2(124) > 99 Then
                Me.playerData2(124) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 125, beside Agility; same rules as GK.
    ''' </summary>
    Public Property SMF() As Boolean
        Get
            If Me.playerData2(125) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And Me.playerData2(125) <= 99 Then
                Me.playerData2(125) += 128
            ElseIf value = False And Me.playerData2(125) > 99 Then
                Me.playerData2(125) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 126, beside DribbleAcc; same rules as GK.
    ''' </summary>
    Public Property AMF() As Boolean
        Get
            If Me.playerData2(126) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And Me.playerData2(126) <= 99 Then
                Me.playerData2(126) += 128
            ElseIf value = False And Me.playerData2(126) > 99 Then
                Me.playerData2(126) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 127, beside DribbleSpeed; same rules as GK.
    ''' </summary>
    Public Property WF() As Boolean
        Get
            If Me.playerData2(127) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And Me.playerData2(127) <= 99 Then
                Me.playerData2(127) += 128
            ElseIf value = False And Me.playerData2(127) > 99 Then
                Me.playerData2(127) -= 128
            End If
        End Set
    End Property


    ''' <summary>
    ''' Bit 7 of byte 128, beside ShortPassAcc; same rules as GK.
    ''' </summary>
    Public Property SS() As Boolean
        Get
            If Me.playerData2(128) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And Me.playerData2(128) <= 99 Then
                Me.playerData2(128) += 128
            ElseIf value = False And Me.playerData2(128) > 99 Then
                Me.playerData2(128) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 129, beside ShortPassSpeed; same rules as GK.
    ''' </summary>
    Public Property CF() As Boolean
        Get
            If Me.playerData2(129) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And Me.playerData2(129) <= 99 Then
                Me.playerData2(129) += 128
            ElseIf value = False And Me.playerData2(129) > 99 Then
                Me.playerData2(129) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' The high four bits of byte 117. Code 0 is GK, and codes 2 to 12 run from SWP to CF. Codes 1
    ''' and 13-15 also read as GK. The low four bits belong to DribblingStyle and DropKickStyle.
    ''' </summary>
    Public Property Registered() As String
        Get
            Dim RegisteredType As Integer
            RegisteredType = Me.playerData2(117) \ 16
            Select Case RegisteredType
                Case 0
                    Return "GK"
                Case 2
                    Return "SWP"
                Case 3
                    Return "CB"
                Case 4
                    Return "SB"
                Case 5
                    Return "DMF"
                Case 6
                    Return "WB"
                Case 7
                    Return "CMF"
                Case 8
                    Return "SMF"
                Case 9
                    Return "AMF"
                Case 10
                    Return "WF"
                Case 11
                    Return "SS"
                Case 12
                    Return "CF"
                Case Else
                    Return "GK"
            End Select
        End Get
        Set(ByVal value As String)
            Dim RegisteredType As Integer
            RegisteredType = Me.playerData2(117) \ 16
            ' Replaces only the high four bits with the code × 16, e.g. CMF is 7 × 16 = 112.
            ' Unknown strings change nothing.
            If value = "GK" Then
                Me.playerData2(117) = Me.playerData2(117) - RegisteredType * 16 + 0
            ElseIf value = "SWP" Then
                Me.playerData2(117) = Me.playerData2(117) - RegisteredType * 16 + 32
            ElseIf value = "CB" Then
                Me.playerData2(117) = Me.playerData2(117) - RegisteredType * 16 + 48
            ElseIf value = "SB" Then
                Me.playerData2(117) = Me.playerData2(117) - RegisteredType * 16 + 64
            ElseIf value = "DMF" Then
                Me.playerData2(117) = Me.playerData2(117) - RegisteredType * 16 + 80
            ElseIf value = "WB" Then
                Me.playerData2(117) = Me.playerData2(117) - RegisteredType * 16 + 96
            ElseIf value = "CMF" Then
                Me.playerData2(117) = Me.playerData2(117) - RegisteredType * 16 + 112
            ElseIf value = "SMF" Then
                Me.playerData2(117) = Me.playerData2(117) - RegisteredType * 16 + 128
            ElseIf value = "AMF" Then
                Me.playerData2(117) = Me.playerData2(117) - RegisteredType * 16 + 144
            ElseIf value = "WF" Then
                Me.playerData2(117) = Me.playerData2(117) - RegisteredType * 16 + 160
            ElseIf value = "SS" Then
                Me.playerData2(117) = Me.playerData2(117) - RegisteredType * 16 + 176
            ElseIf value = "CF" Then
                Me.playerData2(117) = Me.playerData2(117) - RegisteredType * 16 + 192
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 6-7 of byte 145. Code 0 means the same side as StrongerFoot and 1 the other side, so
    ''' the same stored code reads Left or Right depending on bit 0 of byte 116. Code 2 is Both and
    ''' 3 is Nothing.
    ''' </summary>
    Public Property FavouredSide() As String
        Get
            Dim side1 As String
            Dim side2 As String

            Dim FootNoraml As Integer = 0
            FootNoraml = Me.playerData2(116) Mod 32
            Dim FooyPosition As Integer = 0
            FooyPosition = FootNoraml Mod 2
            If FooyPosition > 0 Then
                side1 = "Left"
                side2 = "Right"
            Else
                side1 = "Right"
                side2 = "Left"
            End If

            Dim favouredsideOF As Integer
            favouredsideOF = Me.playerData2(145) \ 64
            Select Case favouredsideOF
                Case 0
                    Return side1
                Case 1
                    Return side2
                Case 2
                    Return "Both"
                Case 3
                    Return "Nothing"
                Case Else
                    Return "Nothing"
            End Select

        End Get
        Set(ByVal value As String)
            Dim side1 As String
            Dim side2 As String

            Dim FootNoraml As Integer = 0
            FootNoraml = Me.playerData2(116) Mod 32
            Dim FooyPosition As Integer = 0
            FooyPosition = FootNoraml Mod 2
            If FooyPosition > 0 Then
                side1 = "Left"
                side2 = "Right"
            Else
                side1 = "Right"
                side2 = "Left"
            End If

            Dim favouredsideOF As Integer
            favouredsideOF = Me.playerData2(145) \ 64
            ' Left and Right are stored relative to the stronger foot: the same side writes 0 and
            ' the other side 64. Both writes 128. Nothing and unknown strings change nothing.
            If FooyPosition = 0 And value = "Right" Then
                Me.playerData2(145) = Me.playerData2(145) - favouredsideOF * 64 + 0
            ElseIf FooyPosition = 1 And value = "Right" Then
                Me.playerData2(145) = Me.playerData2(145) - favouredsideOF * 64 + 64
            ElseIf FooyPosition = 1 And value = "Left" Then
                Me.playerData2(145) = Me.playerData2(145) - favouredsideOF * 64 + 0
            ElseIf FooyPosition = 0 And value = "Left" Then
                Me.playerData2(145) = Me.playerData2(145) - favouredsideOF * 64 + 64
            ElseIf value = "Both" Then
                Me.playerData2(145) = Me.playerData2(145) - favouredsideOF * 64 + 128
            End If
        End Set
    End Property


    '**************************************************************************

    Public Property Penalties() As Boolean
        Get
            ' Bit 7 of byte 130, beside LongPassAcc; same rules as GK.
            If Me.playerData2(130) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And Me.playerData2(130) <= 99 Then
                Me.playerData2(130) += 128
            ElseIf value = False And Me.playerData2(130) > 99 Then
                Me.playerData2(130) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 131, beside LongPassSpeed; same rules as GK.
    ''' </summary>
    Public Property Centre() As Boolean
        Get
            If Me.playerData2(131) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And Me.playerData2(131) <= 99 Then
                Me.playerData2(131) += 128
            ElseIf value = False And Me.playerData2(131) > 99 Then
                Me.playerData2(131) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 132, beside ShootAcc; same rules as GK.
    ''' </summary>
    Public Property Dribbling() As Boolean
        Get
            If Me.playerData2(132) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And Me.playerData2(132) <= 99 Then
                Me.playerData2(132) += 128
            ElseIf value = False And Me.playerData2(132) > 99 Then
                Me.playerData2(132) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 133, beside ShootPower; same rules as GK.
    ''' </summary>
    Public Property TacticalDribbling() As Boolean
        Get
            If Me.playerData2(133) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And Me.playerData2(133) <= 99 Then
                Me.playerData2(133) += 128
            ElseIf value = False And Me.playerData2(133) > 99 Then
                Me.playerData2(133) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 134, beside ShootTechnique; same rules as GK.
    ''' </summary>
    Public Property Positionning() As Boolean
        Get
            If Me.playerData2(134) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And Me.playerData2(134) <= 99 Then
                Me.playerData2(134) += 128
            ElseIf value = False And Me.playerData2(134) > 99 Then
                Me.playerData2(134) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 135, beside FKAcc; same rules as GK.
    ''' </summary>
    Public Property Reaction() As Boolean
        Get
            If Me.playerData2(135) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And Me.playerData2(135) <= 99 Then
                Me.playerData2(135) += 128
            ElseIf value = False And Me.playerData2(135) > 99 Then
                Me.playerData2(135) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 136, beside Swerve; same rules as GK.
    ''' </summary>
    Public Property Playmaking() As Boolean
        Get
            If Me.playerData2(136) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And Me.playerData2(136) <= 99 Then
                Me.playerData2(136) += 128
            ElseIf value = False And Me.playerData2(136) > 99 Then
                Me.playerData2(136) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 137, beside Header; same rules as GK.
    ''' </summary>
    Public Property Passing() As Boolean
        Get
            If Me.playerData2(137) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And Me.playerData2(137) <= 99 Then
                Me.playerData2(137) += 128
            ElseIf value = False And Me.playerData2(137) > 99 Then
                Me.playerData2(137) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 138, beside Jump; same rules as GK.
    ''' </summary>
    Public Property Scoring() As Boolean
        Get
            If Me.playerData2(138) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And Me.playerData2(138) <= 99 Then
                Me.playerData2(138) += 128
            ElseIf value = False And Me.playerData2(138) > 99 Then
                Me.playerData2(138) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 139, beside TeamWork; same rules as GK.
    ''' </summary>
    Public Property Shot1on1() As Boolean
        Get
            If Me.playerData2(139) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And Me.playerData2(139) <= 99 Then
                Me.playerData2(139) += 128
            ElseIf value = False And Me.playerData2(139) > 99 Then
                Me.playerData2(139) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 140, beside Technique; same rules as GK.
    ''' </summary>
    Public Property PostPlayer() As Boolean
        Get
            If Me.playerData2(140) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And Me.playerData2(140) <= 99 Then
                Me.playerData2(140) += 128
            ElseIf value = False And Me.playerData2(140) > 99 Then
                Me.playerData2(140) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 141, beside Aggression; same rules as GK.
    ''' </summary>
    Public Property DFPositionning() As Boolean
        Get
            If Me.playerData2(141) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And Me.playerData2(141) <= 99 Then
                Me.playerData2(141) += 128
            ElseIf value = False And Me.playerData2(141) > 99 Then
                Me.playerData2(141) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 142, beside Mentality; same rules as GK.
    ''' </summary>
    Public Property ShootFromDistance() As Boolean
        Get
            If Me.playerData2(142) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And Me.playerData2(142) <= 99 Then
                Me.playerData2(142) += 128
            ElseIf value = False And Me.playerData2(142) > 99 Then
                Me.playerData2(142) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 143, beside GKSkill; same rules as GK.
    ''' </summary>
    Public Property Side() As Boolean
        Get
            If Me.playerData2(143) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And Me.playerData2(143) <= 99 Then
                Me.playerData2(143) += 128
            ElseIf value = False And Me.playerData2(143) > 99 Then
                Me.playerData2(143) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 146 holds eight special-skill flags. Bit 0 is OneTouchPass, 1 OutsideOfTheBoot, 2
    ''' Marking, 3 SlidingTackle, 4 Covering, 5 DFControl, 6 PenaltyStopper and 7 Stopper1on1. The
    ''' chain of Mod steps here comes down to byte Mod 2. Example: byte 166 (128 + 32 + 4 + 2) has
    ''' Stopper1on1, DFControl, Marking and OutsideOfTheBoot set.
    ''' </summary>
    Public Property OneTouchPass() As Boolean
        Get
            Dim OneTouchPassOF As Integer = 0
            OneTouchPassOF = Me.playerData2(146) Mod 128
            Dim OneTouchPassOF1 As Integer = 0
            OneTouchPassOF1 = OneTouchPassOF Mod 64
            Dim OneTouchPassOF2 As Integer = 0
            OneTouchPassOF2 = OneTouchPassOF1 Mod 32
            Dim OneTouchPassOF3 As Integer = 0
            OneTouchPassOF3 = OneTouchPassOF2 Mod 16
            Dim OneTouchPassOF4 As Integer = 0
            OneTouchPassOF4 = OneTouchPassOF3 Mod 8
            Dim OneTouchPassOF5 As Integer = 0
            OneTouchPassOF5 = OneTouchPassOF4 Mod 4
            Dim OneTouchPassVOF As Integer = 0
            OneTouchPassVOF = OneTouchPassOF5 Mod 2
            If OneTouchPassVOF > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim OneTouchPassOF As Integer = 0
            OneTouchPassOF = Me.playerData2(146) Mod 128
            Dim OneTouchPassOF1 As Integer = 0
            OneTouchPassOF1 = OneTouchPassOF Mod 64
            Dim OneTouchPassOF2 As Integer = 0
            OneTouchPassOF2 = OneTouchPassOF1 Mod 32
            Dim OneTouchPassOF3 As Integer = 0
            OneTouchPassOF3 = OneTouchPassOF2 Mod 16
            Dim OneTouchPassOF4 As Integer = 0
            OneTouchPassOF4 = OneTouchPassOF3 Mod 8
            Dim OneTouchPassOF5 As Integer = 0
            OneTouchPassOF5 = OneTouchPassOF4 Mod 4
            Dim OneTouchPassVOF As Integer = 0
            OneTouchPassVOF = OneTouchPassOF5 Mod 2
            ' Adds or subtracts the bit's weight only when the bit differs from the request, so
            ' the other seven flags are untouched.
            If value = True And OneTouchPassVOF < 1 Then
                Me.playerData2(146) += 1
            ElseIf value = False And OneTouchPassVOF > 0 Then
                Me.playerData2(146) -= 1
            End If
        End Set
    End Property
    'Original Number
    '0000,0001 -> 1
    '0000,0010 -> 2
    '0000,0100 -> 4
    '0000,1000 -> 8
    Public Property OutsideOfTheBoot() As Boolean
        Get
            ' Bit 1 of byte 146; the Mod chain equals (byte Mod 4) \ 2.
            Dim OutsideOfTheBootValueOF As Integer
            Dim OutsideOfTheBootOF As Integer = 0
            OutsideOfTheBootOF = Me.playerData2(146) Mod 128
            Dim OutsideOfTheBootOF1 As Integer = 0
            OutsideOfTheBootOF1 = OutsideOfTheBootOF Mod 64
            Dim OutsideOfTheBootOF2 As Integer = 0
            OutsideOfTheBootOF2 = OutsideOfTheBootOF1 Mod 32
            Dim OutsideOfTheBootOF3 As Integer = 0
            OutsideOfTheBootOF3 = OutsideOfTheBootOF2 Mod 16
            Dim OutsideOfTheBootOF4 As Integer = 0
            OutsideOfTheBootOF4 = OutsideOfTheBootOF3 Mod 8
            Dim OutsideOfTheBootOF5 As Integer = 0
            OutsideOfTheBootOF5 = OutsideOfTheBootOF4 Mod 4

            OutsideOfTheBootValueOF = OutsideOfTheBootOF5 \ 2
            If OutsideOfTheBootValueOF > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim OutsideOfTheBootValueOF As Integer
            Dim OutsideOfTheBootOF As Integer = 0
            OutsideOfTheBootOF = Me.playerData2(146) Mod 128
            Dim OutsideOfTheBootOF1 As Integer = 0
            OutsideOfTheBootOF1 = OutsideOfTheBootOF Mod 64
            Dim OutsideOfTheBootOF2 As Integer = 0
            OutsideOfTheBootOF2 = OutsideOfTheBootOF1 Mod 32
            Dim OutsideOfTheBootOF3 As Integer = 0
            OutsideOfTheBootOF3 = OutsideOfTheBootOF2 Mod 16
            Dim OutsideOfTheBootOF4 As Integer = 0
            OutsideOfTheBootOF4 = OutsideOfTheBootOF3 Mod 8
            Dim OutsideOfTheBootOF5 As Integer = 0
            OutsideOfTheBootOF5 = OutsideOfTheBootOF4 Mod 4

            OutsideOfTheBootValueOF = OutsideOfTheBootOF5 \ 2
            If value = True And OutsideOfTheBootValueOF < 1 Then
                Me.playerData2(146) += 2
            ElseIf value = False And OutsideOfTheBootValueOF > 0 Then
                Me.playerData2(146) -= 2
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 2 of byte 146, i.e. (byte Mod 8) \ 4.
    ''' </summary>
    Public Property Marking() As Boolean
        Get
            Dim MarkingValueOF As Integer
            Dim MarkingOF As Integer = 0
            MarkingOF = Me.playerData2(146) Mod 128
            Dim MarkingOF1 As Integer = 0
            MarkingOF1 = MarkingOF Mod 64
            Dim MarkingOF2 As Integer = 0
            MarkingOF2 = MarkingOF1 Mod 32
            Dim MarkingOF3 As Integer = 0
            MarkingOF3 = MarkingOF2 Mod 16
            Dim MarkingOF4 As Integer = 0
            MarkingOF4 = MarkingOF3 Mod 8

            MarkingValueOF = MarkingOF4 \ 4
            If MarkingValueOF > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim MarkingValueOF As Integer
            Dim MarkingOF As Integer = 0
            MarkingOF = Me.playerData2(146) Mod 128
            Dim MarkingOF1 As Integer = 0
            MarkingOF1 = MarkingOF Mod 64
            Dim MarkingOF2 As Integer = 0
            MarkingOF2 = MarkingOF1 Mod 32
            Dim MarkingOF3 As Integer = 0
            MarkingOF3 = MarkingOF2 Mod 16
            Dim MarkingOF4 As Integer = 0
            MarkingOF4 = MarkingOF3 Mod 8

            MarkingValueOF = MarkingOF4 \ 4
            If value = True And MarkingValueOF < 1 Then
                Me.playerData2(146) += 4
            ElseIf value = False And MarkingValueOF > 0 Then
                Me.playerData2(146) -= 4
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 3 of byte 146, i.e. (byte Mod 16) \ 8.
    ''' </summary>
    Public Property SlidingTackle() As Boolean
        Get
            Dim SlidingTackleValueOF As Integer
            Dim SlidingTackleOF As Integer = 0
            SlidingTackleOF = Me.playerData2(146) Mod 128
            Dim SlidingTackleOF1 As Integer = 0
            SlidingTackleOF1 = SlidingTackleOF Mod 64
            Dim SlidingTackleOF2 As Integer = 0
            SlidingTackleOF2 = SlidingTackleOF1 Mod 32
            Dim SlidingTackleOF3 As Integer = 0
            SlidingTackleOF3 = SlidingTackleOF2 Mod 16

            SlidingTackleValueOF = SlidingTackleOF3 \ 8
            If SlidingTackleValueOF > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim SlidingTackleValueOF As Integer
            Dim SlidingTackleOF As Integer = 0
            SlidingTackleOF = Me.playerData2(146) Mod 128
            Dim SlidingTackleOF1 As Integer = 0
            SlidingTackleOF1 = SlidingTackleOF Mod 64
            Dim SlidingTackleOF2 As Integer = 0
            SlidingTackleOF2 = SlidingTackleOF1 Mod 32
            Dim SlidingTackleOF3 As Integer = 0
            SlidingTackleOF3 = SlidingTackleOF2 Mod 16

            SlidingTackleValueOF = SlidingTackleOF3 \ 8
            If value = True And SlidingTackleValueOF < 1 Then
                Me.playerData2(146) += 8
            ElseIf value = False And SlidingTackleValueOF > 0 Then
                Me.playerData2(146) -= 8
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 4 of byte 146, i.e. (byte Mod 32) \ 16.
    ''' </summary>
    Public Property Covering() As Boolean
        Get
            Dim CoveringValueOF As Integer
            Dim CoveringOF As Integer = 0
            CoveringOF = Me.playerData2(146) Mod 128
            Dim CoveringOF1 As Integer = 0
            CoveringOF1 = CoveringOF Mod 64
            Dim CoveringOF2 As Integer = 0
            CoveringOF2 = CoveringOF1 Mod 32

            CoveringValueOF = CoveringOF2 \ 16
            If CoveringValueOF > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim CoveringValueOF As Integer
            Dim CoveringOF As Integer = 0
            CoveringOF = Me.playerData2(146) Mod 128
            Dim CoveringOF1 As Integer = 0
            CoveringOF1 = CoveringOF Mod 64
            Dim CoveringOF2 As Integer = 0
            CoveringOF2 = CoveringOF1 Mod 32

            CoveringValueOF = CoveringOF2 \ 16
            If value = True And CoveringValueOF < 1 Then
                Me.playerData2(146) += 16
            ElseIf value = False And CoveringValueOF > 0 Then
                Me.playerData2(146) -= 16
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 5 of byte 146, i.e. (byte Mod 64) \ 32.
    ''' </summary>
    Public Property DFControl() As Boolean
        Get
            Dim DFControlOFValue As Integer
            Dim DFControlOF As Integer = 0
            DFControlOF = Me.playerData2(146) Mod 128
            Dim DFControlOF1 As Integer = 0
            DFControlOF1 = DFControlOF Mod 64

            DFControlOFValue = DFControlOF1 \ 32
            If DFControlOFValue > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim DFControlOFValue As Integer
            Dim DFControlOF As Integer = 0
            DFControlOF = Me.playerData2(146) Mod 128
            Dim DFControlOF1 As Integer = 0
            DFControlOF1 = DFControlOF Mod 64

            DFControlOFValue = DFControlOF1 \ 32
            If value = True And DFControlOFValue < 1 Then
                Me.playerData2(146) += 32
            ElseIf value = False And DFControlOFValue > 0 Then
                Me.playerData2(146) -= 32
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 6 of byte 146, i.e. (byte Mod 128) \ 64.
    ''' </summary>
    Public Property PenaltyStopper() As Boolean
        Get
            Dim PenaltyStopperOFValue As Integer
            Dim PenaltyStopperOF As Integer = 0
            PenaltyStopperOF = Me.playerData2(146) Mod 128

            PenaltyStopperOFValue = PenaltyStopperOF \ 64
            If PenaltyStopperOFValue > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim PenaltyStopperOFValue As Integer
            Dim PenaltyStopperOF As Integer = 0
            PenaltyStopperOF = Me.playerData2(146) Mod 128

            PenaltyStopperOFValue = PenaltyStopperOF \ 64
            If value = True And PenaltyStopperOFValue < 1 Then
                Me.playerData2(146) += 64
            ElseIf value = False And PenaltyStopperOFValue > 0 Then
                Me.playerData2(146) -= 64
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of byte 146, i.e. byte \ 128.
    ''' </summary>
    Public Property Stopper1on1() As Boolean
        Get
            Dim Stopper1on1ValueOF As Integer

            Stopper1on1ValueOF = Me.playerData2(146) \ 128

            If Stopper1on1ValueOF > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)

            Dim Stopper1on1ValueOF As Integer

            Stopper1on1ValueOF = Me.playerData2(146) \ 128

            If value = True And Stopper1on1ValueOF < 1 Then
                Me.playerData2(146) += 128
            ElseIf value = False And Stopper1on1ValueOF > 0 Then
                Me.playerData2(146) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 148; GoalCelebration2 holds the low bits. The threshold here is 71, not 99, so
    ''' GoalCelebration2 must stay within 0-71.
    ''' </summary>
    Public Property LongThrow() As Boolean
        Get
            If Me.playerData2(148) > 71 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And Me.playerData2(148) <= 71 Then
                Me.playerData2(148) += 128
            ElseIf value = False And Me.playerData2(148) > 71 Then
                Me.playerData2(148) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 0-1 of byte 117, with 1-4 stored as 0-3. Values above 4 carry into DropKickStyle.
    ''' </summary>
    Public Property DribblingStyle() As Integer
        Get
            Dim drSvalue As Integer = 0
            drSvalue = Me.playerData2(117) Mod 16
            Dim drstyle As Integer = 0
            drstyle = drSvalue Mod 4
            Return drstyle + 1
        End Get
        Set(ByVal value As Integer)
            Dim drSvalue As Integer = 0
            drSvalue = Me.playerData2(117) Mod 16
            Dim drstyle As Integer = 0
            drstyle = drSvalue Mod 4
            Me.playerData2(117) = Me.playerData2(117) - drstyle * 1 + (value - 1) * 1
        End Set
    End Property
    ''' <summary>
    ''' Bits 5-7 of byte 116, with 1-8 stored as 0-7. Example: byte 97 (3 × 32 + 1) reads 4.
    ''' </summary>
    Public Property PenaltyKickStyle() As Integer
        Get
            Dim pksValue As Integer = 0
            pksValue = Me.playerData2(116) \ 32
            Return pksValue + 1
        End Get
        Set(ByVal value As Integer)
            Dim pksValue As Integer = 0
            pksValue = Me.playerData2(116) \ 32
            Me.playerData2(116) = Me.playerData2(116) - pksValue * 32 + (value - 1) * 32
        End Set
    End Property
    ''' <summary>
    ''' Bits 2-3 of byte 117, with 1-4 stored as 0-3. The property is declared as String, so the
    ''' number is converted to and from text implicitly, and a non-numeric string throws
    ''' InvalidCastException.
    ''' </summary>
    Public Property DropKickStyle() As String
        Get
            Dim dksvalue As Integer = 0
            dksvalue = Me.playerData2(117) Mod 16
            Dim dkstyle As Integer = 0
            dkstyle = dksvalue \ 4
            Return dkstyle + 1
        End Get
        Set(ByVal value As String)
            Dim dksvalue As Integer = 0
            dksvalue = Me.playerData2(117) Mod 16
            Dim dkstyle As Integer = 0
            dkstyle = dksvalue \ 4
            Me.playerData2(117) = Me.playerData2(117) - dkstyle * 4 + (value - 1) * 4
        End Set
    End Property
    ''' <summary>
    ''' Bits 1-4 of byte 116, with 1-16 stored as 0-15. Bit 0 is StrongerFoot and is kept.
    ''' </summary>
    Public Property FreeKickStyle() As Integer
        Get
            Dim FKStyle As Integer = 0
            Dim FKStylevalue As Integer = 0
            FKStylevalue = Me.playerData2(116) Mod 32
            FKStyle = FKStylevalue \ 2
            Return FKStyle + 1
        End Get
        Set(ByVal value As Integer)
            Dim FKStyle As Integer = 0
            Dim FKStylevalue As Integer = 0
            FKStylevalue = Me.playerData2(116) Mod 32
            FKStyle = FKStylevalue \ 2
            Me.playerData2(116) = Me.playerData2(116) - FKStyle * 2 + (value - 1) * 2
        End Set
    End Property

    ''' <summary>
    ''' Byte 147 uses the same layout as byte 148: values 0-71 in the low bits, and bit 7 kept as
    ''' found by the setter. Example: byte 133 reads 5.
    ''' </summary>
    Public Property GoalCelebration1() As Integer
        Get
            If Me.playerData2(147) <= 71 Then
                Return Me.playerData2(147)
            Else
                Return Me.playerData2(147) - 128
            End If
        End Get

        Set(ByVal value As Integer)
            If Me.playerData2(147) <= 71 Then
                Me.playerData2(147) = value
            Else
                Me.playerData2(147) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 148. A byte above 71 is read as LongThrow set, and 128 is taken off.
    ''' </summary>
    Public Property GoalCelebration2() As Integer
        Get
            If Me.playerData2(148) <= 71 Then
                Return Me.playerData2(148)
            Else
                Return Me.playerData2(148) - 128
            End If
        End Get

        Set(ByVal value As Integer)
            If Me.playerData2(148) <= 71 Then
                Me.playerData2(148) = value
            Else
                Me.playerData2(148) = value + 128
            End If
        End Set
    End Property
    'Original Value
    '0100,0000 -> 64
    '0010,0000 -> 32
    '0001,0000 -> 16
    '0000,0100 -> 4
    '0000,0010 -> 2

    Public Property FlipFlap() As Boolean
        Get
            ' Bit 6 of byte 149, i.e. (byte Mod 128) \ 64. The setter adds or removes 64.
            Dim FlipFlepOF As Integer
            FlipFlepOF = (Me.playerData2(149) Mod 128) \ 64
            If FlipFlepOF > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim FlipFlepOF As Integer
            FlipFlepOF = (Me.playerData2(149) Mod 128) \ 64
            If value = True And FlipFlepOF < 1 Then
                Me.playerData2(149) += 64
            ElseIf value = False And FlipFlepOF > 0 Then
                Me.playerData2(149) -= 64
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 6 of byte 151, with the same (byte Mod 128) \ 64 test. The lower bits of that byte
    ''' hold One_Footed_Roulette (8), Classical_Roulette (4) and Special_Curling_Shot (2).
    ''' </summary>
    Public Property CR7() As Boolean
        Get
            Dim CR7OF As Integer
            CR7OF = (Me.playerData2(151) Mod 128) \ 64
            If CR7OF > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim CR7OF As Integer
            CR7OF = (Me.playerData2(151) Mod 128) \ 64
            If value = True And CR7OF < 1 Then
                Me.playerData2(151) += 64
            ElseIf value = False And CR7OF > 0 Then
                Me.playerData2(151) -= 64
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 5 of byte 149, i.e. (byte Mod 64) \ 32.
    ''' </summary>
    Public Property Cruyff_Turn() As Boolean
        Get
            Dim CTOFValue As Integer
            Dim CTOF As Integer = 0
            CTOF = Me.playerData2(149) Mod 128
            Dim CTOF1 As Integer = 0
            CTOF1 = CTOF Mod 64

            CTOFValue = CTOF1 \ 32
            If CTOFValue > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim CTOFValue As Integer
            Dim CTOF As Integer = 0
            CTOF = Me.playerData2(149) Mod 128
            Dim CTOF1 As Integer = 0
            CTOF1 = CTOF Mod 64

            CTOFValue = CTOF1 \ 32
            If value = True And CTOFValue < 1 Then
                Me.playerData2(149) += 32
            ElseIf value = False And CTOFValue > 0 Then
                Me.playerData2(149) -= 32
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 1 of byte 152, i.e. (byte Mod 4) \ 2.
    ''' </summary>
    Public Property Chip_Ball() As Boolean
        Get
            Dim CBValue As Integer = 0
            CBValue = Me.playerData2(152) Mod 8
            Dim CBValuev As Integer = 0
            CBValuev = CBValue Mod 4
            Dim CBValuew As Integer = 0
            CBValuew = CBValuev \ 2
            If CBValuew > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim CBValue As Integer = 0
            CBValue = Me.playerData2(152) Mod 8
            Dim CBValuev As Integer = 0
            CBValuev = CBValue Mod 4
            Dim CBValuew As Integer = 0
            CBValuew = CBValuev \ 2
            If value = True And CBValuew < 1 Then
                Me.playerData2(152) += 2
            ElseIf value = False And CBValuew > 0 Then
                Me.playerData2(152) -= 2
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 0 of byte 152.
    ''' </summary>
    Public Property Special_Step_Over() As Boolean
        Get
            Dim SSOValue As Integer = 0
            SSOValue = Me.playerData2(152) Mod 8
            Dim SSOValuev As Integer = 0
            SSOValuev = SSOValue Mod 4
            Dim SSOValuew As Integer = 0
            SSOValuew = SSOValuev Mod 2
            If SSOValuew > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim SSOValue As Integer = 0
            SSOValue = Me.playerData2(152) Mod 8
            Dim SSOValuev As Integer = 0
            SSOValuev = SSOValue Mod 4
            Dim SSOValuew As Integer = 0
            SSOValuew = SSOValuev Mod 2
            If value = True And SSOValuew < 1 Then
                Me.playerData2(152) += 1
            ElseIf value = False And SSOValuew > 0 Then
                Me.playerData2(152) -= 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 3 of byte 151; the Mod chain equals (byte Mod 16) \ 8.
    ''' </summary>
    Public Property One_Footed_Roulette() As Boolean
        Get
            Dim Value1 As Integer = 0
            Value1 = Me.playerData2(151) Mod 64
            Dim Value2 As Integer = 0
            Value2 = Value1 Mod 32
            Dim Value3 As Integer = 0
            Value3 = Value2 Mod 16
            Dim Value4 As Integer = 0
            Value4 = Value3 \ 8
            If Value4 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim Value1 As Integer = 0
            Value1 = Me.playerData2(151) Mod 64
            Dim Value2 As Integer = 0
            Value2 = Value1 Mod 32
            Dim Value3 As Integer = 0
            Value3 = Value2 Mod 16
            Dim Value4 As Integer = 0
            Value4 = Value3 \ 8
            If value = True And Value4 < 1 Then
                Me.playerData2(151) += 8
            ElseIf value = False And Value4 > 0 Then
                Me.playerData2(151) -= 8
            End If
        End Set
    End Property


    ''' <summary>
    ''' Bit 2 of byte 151, i.e. (byte Mod 8) \ 4.
    ''' </summary>
    Public Property Classical_Roulette() As Boolean
        Get
            Dim Value1 As Integer = 0
            Value1 = Me.playerData2(151) Mod 64
            Dim Value2 As Integer = 0
            Value2 = Value1 Mod 32
            Dim Value3 As Integer = 0
            Value3 = Value2 Mod 16
            Dim Value4 As Integer = 0
            Value4 = Value3 Mod 8
            Dim Value5 As Integer = 0
            Value5 = Value4 \ 4
            If Value5 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim Value1 As Integer = 0
            Value1 = Me.playerData2(151) Mod 64
            Dim Value2 As Integer = 0
            Value2 = Value1 Mod 32
            Dim Value3 As Integer = 0
            Value3 = Value2 Mod 16
            Dim Value4 As Integer = 0
            Value4 = Value3 Mod 8
            Dim Value5 As Integer = 0
            Value5 = Value4 \ 4
            If value = True And Value5 < 1 Then
                Me.playerData2(151) += 4
            ElseIf value = False And Value5 > 0 Then
                Me.playerData2(151) -= 4
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 1 of byte 151, i.e. (byte Mod 4) \ 2.
    ''' </summary>
    Public Property Special_Curling_Shot() As Boolean
        Get
            Dim Value1 As Integer = 0
            Value1 = Me.playerData2(151) Mod 64
            Dim Value2 As Integer = 0
            Value2 = Value1 Mod 32
            Dim Value3 As Integer = 0
            Value3 = Value2 Mod 16
            Dim Value4 As Integer = 0
            Value4 = Value3 Mod 8
            Dim Value5 As Integer = 0
            Value5 = Value4 Mod 4
            Dim Value6 As Integer = 0
            Value6 = Value5 \ 2
            If Value6 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim Value1 As Integer = 0
            Value1 = Me.playerData2(151) Mod 64
            Dim Value2 As Integer = 0
            Value2 = Value1 Mod 32
            Dim Value3 As Integer = 0
            Value3 = Value2 Mod 16
            Dim Value4 As Integer = 0
            Value4 = Value3 Mod 8
            Dim Value5 As Integer = 0
            Value5 = Value4 Mod 4
            Dim Value6 As Integer = 0
            Value6 = Value5 \ 2
            If value = True And Value6 < 1 Then
                Me.playerData2(151) += 2
            ElseIf value = False And Value6 > 0 Then
                Me.playerData2(151) -= 2
            End If
        End Set
    End Property

    ''' <summary>
    ''' The low 11 bits (0-2047) of the unsigned 16-bit value at 160; the setter keeps bits 11-15.
    ''' Example: stored 2051 (2048 + 3) reads 3, and setting 10 writes 2051 - 3 + 10 = 2058.
    ''' </summary>
    Public Property HairSlot() As Integer
        Get
            Dim hairOF As Integer = 0
            hairOF = BitConverter.ToUInt16(Me.playerData2, 160)
            Dim hair3 As Integer = 0
            hair3 = BitConverter.ToUInt16(Me.playerData2, 160) Mod 4096
            Dim hairmask As Integer = 0
            hairmask = BitConverter.ToUInt16(Me.playerData2, 160) Mod 2048
            Return hairmask
        End Get

        Set(ByVal value As Integer)
            Dim hairOF As Integer = 0
            hairOF = BitConverter.ToUInt16(Me.playerData2, 160)
            Dim hair3 As Integer = 0
            hair3 = BitConverter.ToUInt16(Me.playerData2, 160) Mod 4096
            Dim hairmask As Integer = 0
            hairmask = BitConverter.ToUInt16(Me.playerData2, 160) Mod 2048
            ' Values must stay below 2048; larger ones carry into bit 11.
            Buffer.BlockCopy(BitConverter.GetBytes(hairOF - hairmask + value), 0, Me.playerData2, 160, 2)
        End Set
    End Property
    ''' <summary>
    ''' Derived from byte 159 (Activation) and byte 211 (ActivationDefault). True only for codes
    ''' 81-88, 97-104, 209-216 and 225-232 with byte 211 below 32. Any pair not listed returns
    ''' False.
    ''' </summary>
    Public Property HasLinkedHair() As Boolean

        Get
            Dim hairOF As Integer = Me.playerData2(159)

            Dim Origin As Integer
            Origin = Me.playerData2(211)

            If hairOF >= 1 And hairOF <= 8 And Origin >= 0 And Origin < 32 Then
                Return False  'Default Faces 
            ElseIf hairOF >= 1 And hairOF <= 8 And Origin >= 96 And Origin < 128 Then
                Return False  'Default Faces 
            ElseIf hairOF >= 129 And hairOF <= 144 And Origin >= 0 And Origin < 32 Then
                Return False  'Default Faces (Add-on)
            ElseIf hairOF >= 129 And hairOF <= 144 And Origin >= 96 And Origin < 128 Then
                Return False  'Default Faces (Add-on) 
            ElseIf hairOF >= 17 And hairOF <= 24 And Origin >= 0 And Origin < 32 Then
                Return False  'Created Faces 
            ElseIf hairOF >= 145 And hairOF <= 152 And Origin >= 0 And Origin < 32 Then
                Return False  'Created Faces (Add-on) 
            ElseIf hairOF >= 81 And hairOF <= 88 And Origin >= 0 And Origin < 32 Then
                Return True   'Default Faces (With Separate Hair) 
            ElseIf hairOF >= 209 And hairOF <= 216 And Origin >= 0 And Origin < 32 Then
                Return True   'Default Faces (With Separate Hair) (Add-On) 

            ElseIf Origin = 128 Then
                Return False  'Default Faces 

            ElseIf hairOF >= 33 And hairOF <= 40 And Origin >= 0 And Origin < 32 Then
                Return False  'Scanned Faces 
            ElseIf hairOF >= 161 And hairOF <= 168 And Origin >= 0 And Origin < 32 Then
                Return False  'Scanned Faces (Add-on) 
            ElseIf hairOF >= 97 And hairOF <= 104 And Origin >= 0 And Origin < 32 Then
                Return True   'Scanned Faces (With Separate Hair) 
            ElseIf hairOF >= 225 And hairOF <= 232 And Origin >= 0 And Origin < 32 Then
                Return True   'Scanned Faces (With Separate Hair) (Add-On)
            End If
            Return False
        End Get
        Set(ByVal Value As Boolean)
            ' Kept in HasLinkedHair2 for the FaceMode setter. A Special or Scan face has a variant
            ' with separate hair 64 codes higher (17 and 81, 33 and 97, 145 and 209, 161 and 225),
            ' so byte 159 moves to it or back. Default and Build faces have none.
            HasLinkedHair2 = Value
            If Value <> HasLinkedHair And (FaceMode = "Special" Or FaceMode = "Scan") Then
                Me.playerData2(159) += If(Value, 64, -64)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The same layout as HairSlot, at offsets 162-163.
    ''' </summary>
    Public Property FaceSlot() As Integer
        Get
            Dim hairOF As Integer = 0
            hairOF = BitConverter.ToUInt16(Me.playerData2, 162)
            Dim hair3 As Integer = 0
            hair3 = BitConverter.ToUInt16(Me.playerData2, 162) Mod 4096
            Dim hairmask As Integer = 0
            hairmask = BitConverter.ToUInt16(Me.playerData2, 162) Mod 2048
            Return hairmask
        End Get

        Set(ByVal value As Integer)
            Dim hairOF As Integer = 0
            hairOF = BitConverter.ToUInt16(Me.playerData2, 162)
            Dim hair3 As Integer = 0
            hair3 = BitConverter.ToUInt16(Me.playerData2, 162) Mod 4096
            Dim hairmask As Integer = 0
            hairmask = BitConverter.ToUInt16(Me.playerData2, 162) Mod 2048
            ' Values must stay below 2048; larger ones carry into bit 11.
            Buffer.BlockCopy(BitConverter.GetBytes(hairOF - hairmask + value), 0, Me.playerData2, 162, 2)
        End Set
    End Property
    ''' <summary>
    ''' True only for codes 17-24, 81-88, 145-152 and 209-216 with byte 211 below 32. Every other
    ''' pair returns False.
    ''' </summary>
    Public Property HasLinkedFace() As Boolean

        Get
            Dim hairOF As Integer = Me.playerData2(159)
            Dim Origin As Integer
            Origin = Me.playerData2(211)

            If hairOF >= 1 And hairOF <= 8 And Origin >= 0 And Origin < 32 Then
                Return False  'Default Faces 
            ElseIf hairOF >= 1 And hairOF <= 8 And Origin >= 96 And Origin < 128 Then
                Return False  'Default Faces 
            ElseIf hairOF >= 129 And hairOF <= 144 And Origin >= 0 And Origin < 32 Then
                Return False  'Default Faces (Add-on)
            ElseIf hairOF >= 129 And hairOF <= 144 And Origin >= 96 And Origin < 128 Then
                Return False  'Default Faces (Add-on) 
            ElseIf hairOF >= 17 And hairOF <= 24 And Origin >= 0 And Origin < 32 Then
                Return True  'Created Faces 
            ElseIf hairOF >= 145 And hairOF <= 152 And Origin >= 0 And Origin < 32 Then
                Return True 'Created Faces (Add-on) 
            ElseIf hairOF >= 81 And hairOF <= 88 And Origin >= 0 And Origin < 32 Then
                Return True  'Default Faces (With Separate Hair)
            ElseIf hairOF >= 209 And hairOF <= 216 And Origin >= 0 And Origin < 32 Then
                Return True 'Default Faces (With Separate Hair) (Add-On) 

            ElseIf Origin = 128 Then
                Return False  'Default Faces 

            ElseIf hairOF >= 33 And hairOF <= 40 And Origin >= 0 And Origin < 32 Then
                Return False  'Scanned Faces 
            ElseIf hairOF >= 161 And hairOF <= 168 And Origin >= 0 And Origin < 32 Then
                Return False  'Scanned Faces (Add-on) 
            ElseIf hairOF >= 97 And hairOF <= 104 And Origin >= 0 And Origin < 32 Then
                Return False  'Scanned Faces (With Separate Hair)
            ElseIf hairOF >= 225 And hairOF <= 232 And Origin >= 0 And Origin < 32 Then
                Return False  'Scanned Faces (With Separate Hair) (Add-On)

            End If
            Return False
        End Get
        Set(ByVal Value As Boolean)
            ' Kept in HasLinkedFace2 for the FaceMode setter, whose own rules then link the face
            ' (Special) or take a Special face back to its Build code.
            HasLinkedFace2 = Value
            If Value And Not HasLinkedFace Then FaceMode = "Special"
            If Not Value And HasLinkedFace Then FaceMode = "Build"
        End Set
    End Property

    ''' <summary>
    ''' Exposes the raw byte 159 as text. Reading gives its decimal digits. Writing converts the
    ''' text back, so non-numeric text throws InvalidCastException and numbers outside 0-255 throw
    ''' OverflowException.
    ''' </summary>
    Public Property Activation() As String
        Get
            Return Me.playerData2(159)
        End Get
        Set(ByVal Value As String)
            Me.playerData2(159) = Value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the raw byte 211 under the same text conversion rules as Activation.
    ''' </summary>
    Public Property ActivationDefault() As String
        Get
            Return Me.playerData2(211)
        End Get
        Set(ByVal Value As String)
            Me.playerData2(211) = Value
        End Set
    End Property

    ''' <summary>
    ''' Reads byte 159 together with byte 211. Codes 1-8 and 129-144 with byte 211 below 32, or from
    ''' 96 to 127, are Default. Codes 17-24, 145-152, 81-88 and 209-216 with byte 211 below 32 are
    ''' Special. Codes 33-40, 161-168, 97-104 and 225-232 with byte 211 below 32 are Scan. Byte 211
    ''' equal to 128 is Build, whatever byte 159 holds.
    ''' </summary>
    Public Property FaceMode() As String
        Get
            Dim hairOF As Integer = Me.playerData2(159)
            Dim Origin As Integer
            Origin = Me.playerData2(211)

            If hairOF >= 1 And hairOF <= 8 And Origin >= 0 And Origin < 32 Then
                Return "Default"  'Default Faces 
            ElseIf hairOF >= 1 And hairOF <= 8 And Origin >= 96 And Origin < 128 Then
                Return "Default"  'Default Faces 
            ElseIf hairOF >= 129 And hairOF <= 144 And Origin >= 0 And Origin < 32 Then
                Return "Default"  'Default Faces (Add-on)
            ElseIf hairOF >= 129 And hairOF <= 144 And Origin >= 96 And Origin < 128 Then
                Return "Default"  'Default Faces (Add-on) 
            ElseIf hairOF >= 17 And hairOF <= 24 And Origin >= 0 And Origin < 32 Then
                Return "Special"  'Created Faces 
            ElseIf hairOF >= 145 And hairOF <= 152 And Origin >= 0 And Origin < 32 Then
                Return "Special" 'Created Faces (Add-on) 
            ElseIf hairOF >= 81 And hairOF <= 88 And Origin >= 0 And Origin < 32 Then
                Return "Special"  'Default Faces (With Separate Hair)
            ElseIf hairOF >= 209 And hairOF <= 216 And Origin >= 0 And Origin < 32 Then
                Return "Special" 'Default Faces (With Separate Hair) (Add-On) 

            ElseIf Origin = 128 Then
                Return "Build"  'Default Faces 

            ElseIf hairOF >= 33 And hairOF <= 40 And Origin >= 0 And Origin < 32 Then
                Return "Scan"  'Scanned Faces 
            ElseIf hairOF >= 161 And hairOF <= 168 And Origin >= 0 And Origin < 32 Then
                Return "Scan"  'Scanned Faces (Add-on) 
            ElseIf hairOF >= 97 And hairOF <= 104 And Origin >= 0 And Origin < 32 Then
                Return "Scan"  'Scanned Faces (With Separate Hair)
            ElseIf hairOF >= 225 And hairOF <= 232 And Origin >= 0 And Origin < 32 Then
                Return "Scan"  'Scanned Faces (With Separate Hair) (Add-On)

            End If
            ' Any pair not covered above, such as byte 211 between 32 and 95, reads as Default.
            Return "Default"
        End Get
        Set(ByVal Value As String)
            Dim hairOF As Integer = Me.playerData2(159)
            Dim Origin As Integer
            Origin = Me.playerData2(211)

            ' Set HasLinkedFace2 and HasLinkedHair2 before this setter, because the new code
            ' depends on those fields and not on the getters. "Special" first removes any Scan
            ' offset (32, 160, 96 or 224). It then adds 80 when both fields are True, or 16 when
            ' only the face is linked, and sets byte 211 to 0. With HasLinkedFace2 False nothing
            ' changes. Example: 3 becomes 83, and Scan 35 becomes 35 + 80 - 32 = 83. "Default" and
            ' any other string change nothing.
            If Value = "Special" Then
                If hairOF >= 1 And hairOF <= 8 And Origin >= 0 And Origin < 32 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = True Then
                        Me.playerData2(159) += 80
                        Me.playerData2(211) = 0
                    ElseIf HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        Me.playerData2(159) += 16
                        Me.playerData2(211) = 0
                    End If
                ElseIf hairOF >= 1 And hairOF <= 8 And Origin >= 96 And Origin < 128 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = True Then
                        Me.playerData2(159) += 80
                        Me.playerData2(211) = 0
                    ElseIf HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        Me.playerData2(159) += 16
                        Me.playerData2(211) = 0
                    End If
                ElseIf hairOF >= 129 And hairOF <= 144 And Origin >= 0 And Origin < 32 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = True Then
                        Me.playerData2(159) += 80
                        Me.playerData2(211) = 0
                    ElseIf HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        Me.playerData2(159) += 16
                        Me.playerData2(211) = 0
                    End If
                ElseIf hairOF >= 129 And hairOF <= 144 And Origin >= 96 And Origin < 128 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = True Then
                        Me.playerData2(159) += 80
                        Me.playerData2(211) = 0
                    ElseIf HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        Me.playerData2(159) += 16
                        Me.playerData2(211) = 0
                    End If
                ElseIf Origin = 128 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = True Then
                        Me.playerData2(159) += 80
                        Me.playerData2(211) = 0
                    ElseIf HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        Me.playerData2(159) += 16
                        Me.playerData2(211) = 0
                    End If

                ElseIf hairOF >= 33 And hairOF <= 40 And Origin >= 0 And Origin < 32 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = True Then
                        Me.playerData2(159) += 80 - 32
                        Me.playerData2(211) = 0
                    ElseIf HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        Me.playerData2(159) += 16 - 32
                        Me.playerData2(211) = 0
                    End If
                ElseIf hairOF >= 161 And hairOF <= 168 And Origin >= 0 And Origin < 32 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = True Then
                        Me.playerData2(159) += 80 - 160
                        Me.playerData2(211) = 0
                    ElseIf HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        Me.playerData2(159) += 16 - 160
                        Me.playerData2(211) = 0
                    End If
                ElseIf hairOF >= 97 And hairOF <= 104 And Origin >= 0 And Origin < 32 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = True Then
                        Me.playerData2(159) += 80 - 96
                        Me.playerData2(211) = 0
                    ElseIf HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        Me.playerData2(159) += 16 - 96
                        Me.playerData2(211) = 0
                    End If
                ElseIf hairOF >= 225 And hairOF <= 232 And Origin >= 0 And Origin < 32 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = True Then
                        Me.playerData2(159) += 80 - 224
                        Me.playerData2(211) = 0
                    ElseIf HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        Me.playerData2(159) += 16 - 224
                        Me.playerData2(211) = 0
                    End If
                End If
            ElseIf Value = "Build" Then
                ' "Build" removes the Special or Scan offset so byte 159 drops back to 1-8, e.g.
                ' 85 - 80 = 5 and 161 - 160 = 1, and then sets byte 211 to 128. Default codes keep
                ' byte 159 as it is and only byte 211 changes.
                If hairOF >= 1 And hairOF <= 8 And Origin >= 0 And Origin < 32 Then
                    Me.playerData2(211) = 128
                ElseIf hairOF >= 1 And hairOF <= 8 And Origin >= 96 And Origin < 128 Then
                    Me.playerData2(211) = 128
                ElseIf hairOF >= 129 And hairOF <= 144 And Origin >= 0 And Origin < 32 Then
                    Me.playerData2(211) = 128
                ElseIf hairOF >= 129 And hairOF <= 144 And Origin >= 96 And Origin < 128 Then
                    Me.playerData2(211) = 128
                ElseIf hairOF >= 17 And hairOF <= 24 And Origin >= 0 And Origin < 32 Then
                    Me.playerData2(159) += -16
                    Me.playerData2(211) = 128
                ElseIf hairOF >= 145 And hairOF <= 152 And Origin >= 0 And Origin < 32 Then
                    Me.playerData2(159) += -144
                    Me.playerData2(211) = 128
                ElseIf hairOF >= 81 And hairOF <= 88 And Origin >= 0 And Origin < 32 Then
                    Me.playerData2(159) += -80
                    Me.playerData2(211) = 128
                ElseIf hairOF >= 209 And hairOF <= 216 And Origin >= 0 And Origin < 32 Then
                    Me.playerData2(159) += -208
                    Me.playerData2(211) = 128

                ElseIf hairOF >= 33 And hairOF <= 40 And Origin >= 0 And Origin < 32 Then
                    Me.playerData2(159) += -32
                    Me.playerData2(211) = 128
                ElseIf hairOF >= 161 And hairOF <= 168 And Origin >= 0 And Origin < 32 Then
                    Me.playerData2(159) += -160
                    Me.playerData2(211) = 128
                ElseIf hairOF >= 97 And hairOF <= 104 And Origin >= 0 And Origin < 32 Then
                    Me.playerData2(159) += -96
                    Me.playerData2(211) = 128
                ElseIf hairOF >= 225 And hairOF <= 232 And Origin >= 0 And Origin < 32 Then
                    Me.playerData2(159) += -224
                    Me.playerData2(211) = 128
                End If
            ElseIf Value = "Scan" Then
                ' This test accepts byte 211 anywhere below 128, wider than the getter's Default
                ' ranges. Scan adds 32 when only the face is linked and 96 otherwise, including
                ' when both fields are False. From a Special code it first removes that offset, so
                ' 145 becomes 145 + 32 - 144 = 33. Default codes 129-144 match no branch here and
                ' stay unchanged.
                If hairOF >= 1 And hairOF <= 8 And Origin >= 0 And Origin < 128 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        Me.playerData2(159) += 32
                        Me.playerData2(211) = 0
                    Else : Me.playerData2(159) += 96
                        Me.playerData2(211) = 0
                    End If
                ElseIf Origin = 128 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        Me.playerData2(159) += 32
                        Me.playerData2(211) = 0
                    Else : Me.playerData2(159) += 96
                        Me.playerData2(211) = 0
                    End If
                ElseIf hairOF >= 17 And hairOF <= 24 And Origin >= 0 And Origin < 32 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        Me.playerData2(159) += 32 - 16
                        Me.playerData2(211) = 0
                    Else : Me.playerData2(159) += 96 - 16
                        Me.playerData2(211) = 0
                    End If

                ElseIf hairOF >= 145 And hairOF <= 152 And Origin >= 0 And Origin < 32 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        Me.playerData2(159) += 32 - 144
                        Me.playerData2(211) = 0
                    Else : Me.playerData2(159) += 96 - 144
                        Me.playerData2(211) = 0
                    End If

                ElseIf hairOF >= 81 And hairOF <= 88 And Origin >= 0 And Origin < 32 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        Me.playerData2(159) += 32 - 80
                        Me.playerData2(211) = 0
                    Else : Me.playerData2(159) += 96 - 80
                        Me.playerData2(211) = 0
                    End If

                ElseIf hairOF >= 209 And hairOF <= 216 And Origin >= 0 And Origin < 32 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        Me.playerData2(159) += 32 - 208
                        Me.playerData2(211) = 0
                    Else : Me.playerData2(159) += 96 - 208
                        Me.playerData2(211) = 0
                    End If

                End If
            End If
        End Set
    End Property


    ''' <summary>
    ''' Bits 5-7 of byte 208, with 1-8 stored as 0-7. Example: byte 96 reads 4, and setting 1 writes
    ''' 96 - 96 + 0 = 0 while keeping bits 0-4.
    ''' </summary>
    Public Property SkinColor() As Integer
        Get
            Dim skincol As Integer = 0
            skincol = Me.playerData2(208) \ 32
            Return skincol + 1
        End Get
        Set(ByVal value As Integer)
            Dim skincol As Integer = 0
            skincol = Me.playerData2(208) \ 32
            Me.playerData2(208) = Me.playerData2(208) - skincol * 32 + (value - 1) * 32
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 197, with 1-8 stored as 0-7.
    ''' </summary>
    Public Property SkinTexture() As Integer
        Get
            Dim texture As Integer = 0
            texture = Me.playerData2(197) \ 32
            Return texture + 1
        End Get
        Set(ByVal value As Integer)
            Dim texture As Integer = 0
            texture = Me.playerData2(197) \ 32
            Me.playerData2(197) = Me.playerData2(197) - texture * 32 + (value - 1) * 32
        End Set
    End Property

    ''' <summary>
    ''' A 4-bit boot number split across two bytes. Bits 5-7 of byte 200 give its low three bits,
    ''' and the low four bits of byte 201 give the fourth. Any nonzero value in those four bits adds
    ''' 8. Example: byte 200 = 96 reads 3, or 11 when byte 201's low bits are 1.
    ''' </summary>
    Public Property Boot() As Integer
        Get
            Dim bootvalue As Integer = 0
            bootvalue = Me.playerData2(200) \ 32
            Dim bootval1 As Integer = 0
            bootval1 = Me.playerData2(201) Mod 128
            Dim bootval2 As Integer = 0
            bootval2 = bootval1 Mod 64
            Dim bootval3 As Integer = 0
            bootval3 = bootval2 Mod 32
            Dim bootval4 As Integer = 0
            bootval4 = bootval3 Mod 16

            If bootval4 = 0 Then
                Return bootvalue
            Else
                Dim bootvalue2 As Integer = 0
                bootvalue2 = (Me.playerData2(200) + 256)
                Return bootvalue2 \ 32

            End If
        End Get

        Set(ByVal value As Integer)
            Dim bootvalue As Integer = 0
            bootvalue = Me.playerData2(200) \ 32

            Dim bootval1 As Integer = 0
            bootval1 = Me.playerData2(201) Mod 128
            Dim bootval2 As Integer = 0
            bootval2 = bootval1 Mod 64
            Dim bootval3 As Integer = 0
            bootval3 = bootval2 Mod 32
            Dim bootval4 As Integer = 0
            bootval4 = bootval3 Mod 16
            ' Acts only when the low four bits of byte 201 are 0 or 1, and expects 0-15; in other
            ' cases nothing is written. Example: setting 11 with byte 200 = 96 and low bits 0
            ' writes 96 - 352 + 352 = 96 to byte 200 and adds 1 to byte 201.
            If bootval4 = 0 And value <= 7 Then
                Me.playerData2(200) = Me.playerData2(200) - bootvalue * 32 + value * 32
                Me.playerData2(201) = Me.playerData2(201) - bootval4 + (value \ 8)

            ElseIf bootval4 = 1 And value > 7 Then
                Me.playerData2(200) = Me.playerData2(200) - (bootvalue * 32 + 256) + value * 32
                Me.playerData2(201) = Me.playerData2(201) - bootval4 + (value \ 8)


            ElseIf bootval4 = 1 And value <= 7 Then
                Me.playerData2(200) = Me.playerData2(200) - bootvalue * 32 + value * 32
                Me.playerData2(201) = Me.playerData2(201) - bootval4 + (value \ 8)


            ElseIf bootval4 = 0 And value > 7 Then
                Me.playerData2(200) = Me.playerData2(200) - (bootvalue * 32 + 256) + value * 32
                Me.playerData2(201) = Me.playerData2(201) - bootval4 + (value \ 8)


            End If

        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 159. This is the same bit that separates the face codes 129-232 from 1-104 in
    ''' FaceMode, so toggling it moves a code, e.g. between 17 and 145.
    ''' </summary>
    Public Property Tape() As Boolean
        Get
            Dim boottapeval As Integer
            boottapeval = Me.playerData2(159) \ 128
            If boottapeval > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)

            Dim boottapeval As Integer
            boottapeval = Me.playerData2(159) \ 128

            If value = True And boottapeval < 1 Then
                Me.playerData2(159) += 128
            ElseIf value = False And boottapeval > 0 Then
                Me.playerData2(159) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 164; the setter leaves the lower seven bits as they are.
    ''' </summary>
    Public Property Gloves() As Boolean
        Get
            Dim GlovesValue As Integer
            GlovesValue = Me.playerData2(164) \ 128
            If GlovesValue > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim GlovesValue As Integer
            GlovesValue = Me.playerData2(164) \ 128
            If value = True And GlovesValue < 1 Then
                Me.playerData2(164) += 128
            ElseIf value = False And GlovesValue > 0 Then
                Me.playerData2(164) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of byte 193. Its colour lives in a different byte, 187.
    ''' </summary>
    Public Property FriendshipBraceletRight() As Boolean
        Get
            Dim FbrValue As Integer
            FbrValue = Me.playerData2(193) \ 128
            If FbrValue > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim FbrValue As Integer
            FbrValue = Me.playerData2(193) \ 128
            If value = True And FbrValue < 1 Then
                Me.playerData2(193) += 128
            ElseIf value = False And FbrValue > 0 Then
                Me.playerData2(193) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bits 5-7 of byte 187, with 1-8 stored as 0-7. A value of 9 or more fails the Byte
    ''' conversion.
    ''' </summary>
    Public Property FriendshipBraceletRightColour() As Integer
        Get
            Dim fbrColor As Integer = 0
            fbrColor = Me.playerData2(187) \ 32
            Return fbrColor + 1
        End Get
        Set(ByVal value As Integer)
            Dim fbrColor As Integer = 0
            fbrColor = Me.playerData2(187) \ 32
            Me.playerData2(187) = Me.playerData2(187) - fbrColor * 32 + (value - 1) * 32
        End Set
    End Property


    ''' <summary>
    ''' Bit 7 of byte 195. Its colour is in byte 196.
    ''' </summary>
    Public Property FriendshipBraceletLeft() As Boolean
        Get
            Dim fblValue As Integer
            fblValue = Me.playerData2(195) \ 128
            If fblValue > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim fblValue As Integer
            fblValue = Me.playerData2(195) \ 128
            If value = True And fblValue < 1 Then
                Me.playerData2(195) += 128
            ElseIf value = False And fblValue > 0 Then
                Me.playerData2(195) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bits 5-7 of byte 196, with 1-8 stored as 0-7.
    ''' </summary>
    Public Property FriendshipBraceletLeftColour() As Integer
        Get
            Dim fblColor As Integer = 0
            fblColor = Me.playerData2(196) \ 32
            Return fblColor + 1
        End Get
        Set(ByVal value As Integer)
            Dim fblColor As Integer = 0
            fblColor = Me.playerData2(196) \ 32
            Me.playerData2(196) = Me.playerData2(196) - fblColor * 32 + (value - 1) * 32
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 189. Its colour is in byte 169.
    ''' </summary>
    Public Property WristbandRight() As Boolean
        Get
            Dim WRValue As Integer
            WRValue = Me.playerData2(189) \ 128
            If WRValue > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim WRValue As Integer
            WRValue = Me.playerData2(189) \ 128
            If value = True And WRValue < 1 Then
                Me.playerData2(189) += 128
            ElseIf value = False And WRValue > 0 Then
                Me.playerData2(189) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 169, with 1-8 stored as 0-7.
    ''' </summary>
    Public Property WristbandRightColour() As Integer
        Get
            Dim WristbandRight As Integer = 0
            WristbandRight = Me.playerData2(169) \ 32
            Return WristbandRight + 1
        End Get
        Set(ByVal value As Integer)
            Dim WristbandRight As Integer = 0
            WristbandRight = Me.playerData2(169) \ 32
            Me.playerData2(169) = Me.playerData2(169) - WristbandRight * 32 + (value - 1) * 32
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of byte 191. Its colour is in byte 186.
    ''' </summary>
    Public Property WristbandLeft() As Boolean
        Get
            Dim WLValue As Integer
            WLValue = Me.playerData2(191) \ 128
            If WLValue > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim WLValue As Integer
            WLValue = Me.playerData2(191) \ 128
            If value = True And WLValue < 1 Then
                Me.playerData2(191) += 128
            ElseIf value = False And WLValue > 0 Then
                Me.playerData2(191) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 186, with 1-8 stored as 0-7.
    ''' </summary>
    Public Property WristbandLeftColour() As Integer
        Get
            Dim WristbandLeft As Integer = 0
            WristbandLeft = Me.playerData2(186) \ 32
            Return WristbandLeft + 1
        End Get
        Set(ByVal value As Integer)
            Dim WristbandLeft As Integer = 0
            WristbandLeft = Me.playerData2(186) \ 32
            Me.playerData2(186) = Me.playerData2(186) - WristbandLeft * 32 + (value - 1) * 32
        End Set
    End Property

    ''' <summary>
    ''' Bit 0 of byte 168. Bits 1-2 of the same byte are UniformSleeves.
    ''' </summary>
    Public Property Undershorts() As Boolean
        Get
            Dim [long] As Integer = 0
            [long] = Me.playerData2(168) Mod 2
            If [long] > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim [ulong] As Integer = 0
            [ulong] = Me.playerData2(168) Mod 2
            If value = True And [ulong] < 1 Then
                Me.playerData2(168) += 1
            ElseIf value = False And [ulong] > 0 Then
                Me.playerData2(168) -= 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 165, with 1-8 stored as 0-7.
    ''' </summary>
    Public Property UndershortsColour() As Integer
        Get
            Dim ucolor As Integer = 0
            ucolor = Me.playerData2(165) \ 32

            Return ucolor + 1
        End Get
        Set(ByVal value As Integer)
            Dim ucolor As Integer = 0
            ucolor = Me.playerData2(165) \ 32

            Me.playerData2(165) = Me.playerData2(165) - ucolor * 32 + (value - 1) * 32
        End Set
    End Property

    ''' <summary>
    ''' Bit 5 of byte 209, read as 0 or 1 with no offset, unlike the 1-based colours.
    ''' </summary>
    Public Property UniformSocks() As Integer
        Get
            Dim socks As Integer
            Dim socksvalue As Integer = 0
            socksvalue = Me.playerData2(209) Mod 64
            socks = socksvalue \ 32
            Return socks
        End Get
        Set(ByVal value As Integer)
            Dim socks As Integer
            Dim socksvalue As Integer = 0
            socksvalue = Me.playerData2(209) Mod 64
            socks = socksvalue \ 32
            ' Expects 0 or 1; a value of 2 would carry into bit 6.
            Me.playerData2(209) = Me.playerData2(209) - socks * 32 + value * 32
        End Set
    End Property

    ''' <summary>
    ''' Bits 1-2 of byte 168, 0-3 with no offset. Bit 0 is Undershorts.
    ''' </summary>
    Public Property UniformSleeves() As Integer
        Get
            Dim len As Integer
            Dim sleeveval As Integer = 0
            sleeveval = Me.playerData2(168) Mod 128
            Dim sleeveval1 As Integer = 0
            sleeveval1 = sleeveval Mod 32
            Dim sleeveval2 As Integer = 0
            sleeveval2 = sleeveval Mod 8
            len = sleeveval2 \ 2
            Return len
        End Get
        Set(ByVal value As Integer)
            Dim len As Integer
            Dim sleeveval As Integer = 0
            sleeveval = Me.playerData2(168) Mod 128
            Dim sleeveval1 As Integer = 0
            sleeveval1 = sleeveval Mod 32
            Dim sleeveval2 As Integer = 0
            sleeveval2 = sleeveval Mod 8
            len = sleeveval2 \ 2
            ' Expects 0-3; a value of 4 carries into bit 3.
            Me.playerData2(168) = Me.playerData2(168) - len * 2 + value * 2
        End Set
    End Property

#End Region
    ''' <summary>
    ''' Held in memory only and never written to playerData2. It defaults to False, so FaceMode
    ''' "Special" does nothing and "Scan" adds 96 until the caller sets it.
    ''' </summary>
    Public HasLinkedFace2 As Boolean
    ''' <summary>
    ''' Held in memory only, like HasLinkedFace2. It only affects what FaceMode's setter writes.
    ''' </summary>
    Public HasLinkedHair2 As Boolean
End Class
