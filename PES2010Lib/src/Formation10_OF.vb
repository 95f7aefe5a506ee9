''' <summary>
''' Exposes one team record, held in the byte array formationData, as typed properties that read or
''' write bytes at fixed offsets: sixteen 29-byte UTF-8 name slots, a 3-byte abbreviation, a 32-slot
''' order table, a 128-byte block, and one-byte settings. It also covers three parallel sets of XY
''' pairs, position bytes and tactics bytes, each set 196 (&amp;HC4) bytes after the one before.
''' There is no parsing step and no cache, so every getter reads the live buffer and every setter
''' changes it at once. A buffer must first be assigned through TeamByte. Every offset is a public
''' mutable field, so changing one moves all the properties that use it.
''' </summary>
Public Class Formation10_OF

    Public Offset_Team_ID As Integer
    Public Offset_IDActiv As Integer
    ''' <summary>
    ''' Start of 32 one-byte slots read by Po1 to Po32, covering &amp;H468 to &amp;H487; &amp;H468 +
    ''' 32 = &amp;H488, so the table ends exactly where Offset_Rosters begins.
    ''' </summary>
    Public Offset_Players_Order As Integer = &H468
    ''' <summary>
    ''' Start of the 128-byte block copied in and out by Rosters, covering &amp;H488 to &amp;H507;
    ''' &amp;H488 + 128 = &amp;H508, the value of Offset_Strategy.
    ''' </summary>
    Public Offset_Rosters As Integer = &H488
    ''' <summary>
    ''' Four bytes, &amp;H508 to &amp;H50B, read by the ModifierPlanJeu properties; the block ends
    ''' exactly where Offset_Extra_Takers begins.
    ''' </summary>
    Public Offset_Strategy As Integer = &H508
    ''' <summary>
    ''' Four bytes, &amp;H50C to &amp;H50F, read by DebordAC and JoueurMontantAtt1 to 3; the four
    ''' bytes from &amp;H510 to &amp;H513 are not touched by any property before Offset_Takers.
    ''' </summary>
    Public Offset_Extra_Takers As Integer = &H50C
    ''' <summary>
    ''' Seven bytes, &amp;H514 to &amp;H51A, read by FKL, FKS, FK2, CKL, CKR, Penalties and
    ''' Capitaine in that order.
    ''' </summary>
    Public Offset_Takers As Integer = &H514
    ''' <summary>
    ''' Twenty bytes, &amp;H520 to &amp;H533, holding an X byte then a Y byte for each of players 2
    ''' to 11; 10 pairs × 2 = 20 reaches Offset_Players_Position exactly.
    ''' </summary>
    Public Offset_Players_PositionXY As Integer = &H520
    ''' <summary>
    ''' Eleven bytes, &amp;H534 to &amp;H53E, one per player with the goalkeeper first; no property
    ''' here reads or writes the span from &amp;H53F up to Offset_Tactics.
    ''' </summary>
    Public Offset_Players_Position As Integer = &H534
    ''' <summary>
    ''' Eight tactics bytes, &amp;H5D0 to &amp;H5D7, read by Player_Support through
    ''' Defensive_Strategy.
    ''' </summary>
    Public Offset_Tactics As Integer = &H5D0

    ''' <summary>
    ''' Backing store for every property; it starts as an empty array, so any getter or setter
    ''' raises IndexOutOfRangeException until TeamByte supplies a record. The highest index touched
    ''' is Offset_Tactics_PB + 7 = &amp;H75F, so a buffer needs at least &amp;H760 (1888) bytes for
    ''' all properties to work with the default offsets.
    ''' </summary>
    Public formationData As Byte() = New Byte() {}

    ''' <summary>
    ''' Each Partner A offset equals its main counterpart plus &amp;HC4 (196): &amp;H520 + &amp;HC4
    ''' = &amp;H5E4, &amp;H534 + &amp;HC4 = &amp;H5F8, &amp;H5D0 + &amp;HC4 = &amp;H694. These are
    ''' separate fields, so changing a main offset does not move the matching Partner A offset.
    ''' </summary>
    Public Offset_Players_PositionXY_PA As Integer = &H5E4
    Public Offset_Players_Position_PA As Integer = &H5F8
    Public Offset_Tactics_PA As Integer = &H694
    ''' <summary>
    ''' Partner B repeats the same step of &amp;HC4 from Partner A: &amp;H5E4 + &amp;HC4 =
    ''' &amp;H6A8, &amp;H5F8 + &amp;HC4 = &amp;H6BC, and &amp;H694 + &amp;HC4 = &amp;H758.
    ''' </summary>
    Public Offset_Players_PositionXY_PB As Integer = &H6A8
    Public Offset_Players_Position_PB As Integer = &H6BC
    Public Offset_Tactics_PB As Integer = &H758

#Region " Accessors & Modifiers "

    ''' <summary>
    ''' Write-only and without a getter, so code that needs the bytes back reads the public
    ''' formationData field directly. The setter stores the caller's array reference without copying
    ''' it or checking its length, so later edits through these properties show up in the caller's
    ''' array and the reverse.
    ''' </summary>
    Public WriteOnly Property TeamByte() As Byte()
        Set(ByVal Value As Byte())
            formationData = Value
        End Set
    End Property

    ''' <summary>
    ''' Views bytes 0 and 1 as one 16-bit number, so it overlaps TeamID (byte 0) and IDActiv (byte
    ''' 1); writing any of the three changes what the others return.
    ''' </summary>
    Public Property IDTeam() As Integer
        Get
            ' BitConverter reads in the platform's byte order, which is little-endian on the usual
            ' .NET targets: bytes 0x2C, 0x01 give 0x012C = 300, the same as TeamID 44 + 256 ×
            ' IDActiv 1. The result is unsigned, from 0 to 65535.
            Return BitConverter.ToUInt16(formationData, 0)
        End Get
        Set(ByVal idTem As Integer)
            ' GetBytes of an Integer yields four bytes, and only the first two are copied, so on
            ' little-endian platforms only the low 16 bits are stored. For example, 65836 is
            ' stored as 300 without any error.
            Buffer.BlockCopy(BitConverter.GetBytes(idTem), 0, formationData, 0, 2)
        End Set
    End Property

    ''' <summary>
    ''' Reads byte 0 alone, the low byte of IDTeam on little-endian platforms, so its range is 0 to
    ''' 255.
    ''' </summary>
    Public Property TeamID() As Integer
        Get
            Return formationData(0)
        End Get
        Set(ByVal iTeamID As Integer)
            ' CByte on an Integer outside 0 to 255 raises OverflowException under the default
            ' overflow checks, so the buffer is left unchanged in that case; every one-byte setter
            ' in this class behaves the same way.
            formationData(0) = CByte(iTeamID)
        End Set
    End Property

    ''' <summary>
    ''' Byte 1, which IDTeam treats as its high byte on little-endian platforms; setting it to 1
    ''' while TeamID is 44 makes IDTeam return 300.
    ''' </summary>
    Public Property IDActiv() As Integer
        Get
            Return formationData(1)
        End Get
        Set(ByVal IDActive As Integer)
            formationData(1) = CByte(IDActive)
        End Set
    End Property

    ''' <summary>
    ''' First of sixteen name slots, each 29 bytes long and 70 bytes after the previous one (2, 72,
    ''' 142, … 1052). Every slot uses the same scheme: clear the 29 bytes, write the UTF-8 bytes at
    ''' the slot start, and on read cut at the first zero byte.
    ''' </summary>
    Public Property TeamName() As String
        Get
            ' Decodes all 29 bytes and keeps the text before the first NUL: "Milan" followed by 24
            ' zero bytes returns "Milan". A slot of only zeros returns an empty string, and a slot
            ' with no zero byte returns all 29 bytes decoded.
            Return (New System.Text.UTF8Encoding).GetString(formationData, 2, 29).Split(Chr(0))(0)
        End Get
        Set(ByVal nomeEquipa As String)
            ' The clearing loop runs inclusively from 2 to 30, exactly the 29 bytes the getter
            ' reads. Without it, writing "Inter" over "Juventus" would leave "us" behind and read
            ' back as "Interus".
            Dim i As Integer
            For i = 2 To 30
                formationData(i) = CByte(0)
            Next
            ' The third argument counts characters, not bytes, so the bytes written match the
            ' encoded length: ASCII takes one byte per character, accented Latin two, and most CJK
            ' three. A Nothing value fails on .Length before anything is written, after the slot
            ' has already been cleared. The zeros left by the loop after the encoded bytes are
            ' what end the string for the getter.
            Text.Encoding.UTF8.GetBytes(nomeEquipa, 0, nomeEquipa.Length, formationData, 2)
        End Set
    End Property
    ''' <summary>
    ''' Slot at 72 to 100, that is 2 + 70, following the same scheme as TeamName.
    ''' </summary>
    Public Property TeamName_French() As String
        Get
            ' Same 29-byte read-then-split as TeamName, starting at 72.
            Return (New System.Text.UTF8Encoding).GetString(formationData, 72, 29).Split(Chr(0))(0)
        End Get
        Set(ByVal nomeEquipa As String)
            Dim i As Integer
            ' The inclusive bounds 72 To 100 clear 29 bytes, matching the getter's count, so the
            ' slot's end byte is always cleared before a write.
            For i = 72 To 100
                formationData(i) = CByte(0)
            Next
            ' The encoded name begins at 72, the first byte just cleared; zeros after it end the
            ' string on read.
            Text.Encoding.UTF8.GetBytes(nomeEquipa, 0, nomeEquipa.Length, formationData, 72)
        End Set
    End Property
    ''' <summary>
    ''' Slot at 142 to 170, that is 72 + 70.
    ''' </summary>
    Public Property TeamName_German() As String
        Get
            Return (New System.Text.UTF8Encoding).GetString(formationData, 142, 29).Split(Chr(0))(0)
        End Get
        Set(ByVal nomeEquipa As String)
            Dim i As Integer
            ' Clears the 29 bytes from 142 to 170 so that a shorter name leaves no tail of the old
            ' one.
            For i = 142 To 170
                formationData(i) = CByte(0)
            Next
            Text.Encoding.UTF8.GetBytes(nomeEquipa, 0, nomeEquipa.Length, formationData, 142)

        End Set
    End Property
    ''' <summary>
    ''' Slot at 212 to 240, that is 142 + 70.
    ''' </summary>
    Public Property TeamName_Italian() As String
        Get
            Return (New System.Text.UTF8Encoding).GetString(formationData, 212, 29).Split(Chr(0))(0)
        End Get
        Set(ByVal nomeEquipa As String)
            Dim i As Integer
            ' Clears 212 to 240 inclusive, the same 29 bytes the getter decodes.
            For i = 212 To 240
                formationData(i) = CByte(0)
            Next
            Text.Encoding.UTF8.GetBytes(nomeEquipa, 0, nomeEquipa.Length, formationData, 212)

        End Set
    End Property
    ''' <summary>
    ''' Slot at 282 to 310, that is 212 + 70.
    ''' </summary>
    Public Property TeamName_Spanish() As String
        Get
            Return (New System.Text.UTF8Encoding).GetString(formationData, 282, 29).Split(Chr(0))(0)
        End Get
        Set(ByVal nomeEquipa As String)
            Dim i As Integer
            ' Clears 282 to 310 inclusive before the new bytes are written at 282.
            For i = 282 To 310
                formationData(i) = CByte(0)
            Next
            Text.Encoding.UTF8.GetBytes(nomeEquipa, 0, nomeEquipa.Length, formationData, 282)

        End Set
    End Property
    ''' <summary>
    ''' Slot at 352 to 380. Kana and kanji take three UTF-8 bytes each, so nine such characters fill
    ''' 27 of the 29 bytes.
    ''' </summary>
    Public Property TeamName_Japanese() As String
        Get
            ' A name that fills the slot with no zero byte can be cut in the middle of a
            ' multi-byte character at byte 29; UTF8Encoding decodes that partial sequence as a
            ' replacement character rather than failing.
            Return (New System.Text.UTF8Encoding).GetString(formationData, 352, 29).Split(Chr(0))(0)
        End Get
        Set(ByVal nomeEquipa As String)
            Dim i As Integer
            ' Clears 352 to 380 inclusive; this matters most here, where names are short in
            ' characters but long in bytes.
            For i = 352 To 380
                formationData(i) = CByte(0)
            Next
            Text.Encoding.UTF8.GetBytes(nomeEquipa, 0, nomeEquipa.Length, formationData, 352)

        End Set
    End Property
    ''' <summary>
    ''' Slot at 422 to 450; Hangul syllables also take three UTF-8 bytes each.
    ''' </summary>
    Public Property TeamName_Korean() As String
        Get
            Return (New System.Text.UTF8Encoding).GetString(formationData, 422, 29).Split(Chr(0))(0)
        End Get
        Set(ByVal nomeEquipa As String)
            Dim i As Integer
            ' Clears 422 to 450 inclusive before writing at 422.
            For i = 422 To 450
                formationData(i) = CByte(0)
            Next
            Text.Encoding.UTF8.GetBytes(nomeEquipa, 0, nomeEquipa.Length, formationData, 422)

        End Set
    End Property
    ''' <summary>
    ''' Slot at 492 to 520, with the same three-bytes-per-character arithmetic for CJK text.
    ''' </summary>
    Public Property TeamName_Chinese() As String
        Get
            Return (New System.Text.UTF8Encoding).GetString(formationData, 492, 29).Split(Chr(0))(0)
        End Get
        Set(ByVal nomeEquipa As String)
            Dim i As Integer
            ' Clears 492 to 520 inclusive before writing at 492.
            For i = 492 To 520
                formationData(i) = CByte(0)
            Next
            Text.Encoding.UTF8.GetBytes(nomeEquipa, 0, nomeEquipa.Length, formationData, 492)

        End Set
    End Property
    ''' <summary>
    ''' Slot at 562 to 590, that is 492 + 70.
    ''' </summary>
    Public Property TeamName_USA() As String
        Get
            Return (New System.Text.UTF8Encoding).GetString(formationData, 562, 29).Split(Chr(0))(0)
        End Get
        Set(ByVal nomeEquipa As String)
            Dim i As Integer
            ' Clears 562 to 590 inclusive before writing at 562.
            For i = 562 To 590
                formationData(i) = CByte(0)
            Next
            Text.Encoding.UTF8.GetBytes(nomeEquipa, 0, nomeEquipa.Length, formationData, 562)

        End Set
    End Property
    ''' <summary>
    ''' Slot at 632 to 660; Polish letters with diacritics take two UTF-8 bytes each.
    ''' </summary>
    Public Property TeamName_Polish() As String
        Get
            Return (New System.Text.UTF8Encoding).GetString(formationData, 632, 29).Split(Chr(0))(0)
        End Get
        Set(ByVal nomeEquipa As String)
            Dim i As Integer
            ' Clears 632 to 660 inclusive before writing at 632.
            For i = 632 To 660
                formationData(i) = CByte(0)
            Next
            Text.Encoding.UTF8.GetBytes(nomeEquipa, 0, nomeEquipa.Length, formationData, 632)

        End Set
    End Property
    ''' <summary>
    ''' Slot at 702 to 730, that is 632 + 70.
    ''' </summary>
    Public Property TeamName_Portugues() As String
        Get
            Return (New System.Text.UTF8Encoding).GetString(formationData, 702, 29).Split(Chr(0))(0)
        End Get
        Set(ByVal nomeEquipa As String)
            Dim i As Integer
            ' Clears 702 to 730 inclusive before writing at 702.
            For i = 702 To 730
                formationData(i) = CByte(0)
            Next
            Text.Encoding.UTF8.GetBytes(nomeEquipa, 0, nomeEquipa.Length, formationData, 702)

        End Set
    End Property
    ''' <summary>
    ''' Slot at 772 to 800, that is 702 + 70.
    ''' </summary>
    Public Property TeamName_Mexican() As String
        Get
            Return (New System.Text.UTF8Encoding).GetString(formationData, 772, 29).Split(Chr(0))(0)
        End Get
        Set(ByVal nomeEquipa As String)
            Dim i As Integer
            ' Clears 772 to 800 inclusive before writing at 772.
            For i = 772 To 800
                formationData(i) = CByte(0)
            Next
            Text.Encoding.UTF8.GetBytes(nomeEquipa, 0, nomeEquipa.Length, formationData, 772)

        End Set
    End Property
    ''' <summary>
    ''' Slot at 842 to 870; Cyrillic letters take two UTF-8 bytes each, so 14 of them fill 28 of the
    ''' 29 bytes.
    ''' </summary>
    Public Property TeamName_Russian() As String
        Get
            Return (New System.Text.UTF8Encoding).GetString(formationData, 842, 29).Split(Chr(0))(0)
        End Get
        Set(ByVal nomeEquipa As String)
            Dim i As Integer
            ' Clears 842 to 870 inclusive before writing at 842.
            For i = 842 To 870
                formationData(i) = CByte(0)
            Next
            Text.Encoding.UTF8.GetBytes(nomeEquipa, 0, nomeEquipa.Length, formationData, 842)

        End Set
    End Property
    ''' <summary>
    ''' Slot at 912 to 940; Greek letters also take two UTF-8 bytes each.
    ''' </summary>
    Public Property TeamName_Greek() As String
        Get
            Return (New System.Text.UTF8Encoding).GetString(formationData, 912, 29).Split(Chr(0))(0)
        End Get
        Set(ByVal nomeEquipa As String)
            Dim i As Integer
            ' Clears 912 to 940 inclusive before writing at 912.
            For i = 912 To 940
                formationData(i) = CByte(0)
            Next
            Text.Encoding.UTF8.GetBytes(nomeEquipa, 0, nomeEquipa.Length, formationData, 912)

        End Set
    End Property
    ''' <summary>
    ''' Slot at 982 to 1010, that is 912 + 70.
    ''' </summary>
    Public Property TeamName_Swedish() As String
        Get
            Return (New System.Text.UTF8Encoding).GetString(formationData, 982, 29).Split(Chr(0))(0)
        End Get
        Set(ByVal nomeEquipa As String)
            Dim i As Integer
            ' Clears 982 to 1010 inclusive before writing at 982.
            For i = 982 To 1010
                formationData(i) = CByte(0)
            Next
            Text.Encoding.UTF8.GetBytes(nomeEquipa, 0, nomeEquipa.Length, formationData, 982)

        End Set
    End Property
    ''' <summary>
    ''' Last name slot, 1052 to 1080; no property reads bytes 1081 to &amp;H461 (1121) before the
    ''' abbreviation.
    ''' </summary>
    Public Property TeamName_Dutch() As String
        Get
            Return (New System.Text.UTF8Encoding).GetString(formationData, 1052, 29).Split(Chr(0))(0)
        End Get
        Set(ByVal nomeEquipa As String)
            Dim i As Integer
            ' Clears 1052 to 1080 inclusive before writing at 1052.
            For i = 1052 To 1080
                formationData(i) = CByte(0)
            Next
            Text.Encoding.UTF8.GetBytes(nomeEquipa, 0, nomeEquipa.Length, formationData, 1052)

        End Set
    End Property

    ''' <summary>
    ''' Three-byte slot at &amp;H462 to &amp;H464 (1122 to 1124). When all three bytes are non-zero
    ''' there is no NUL inside, and Split returns all three characters; the bytes &amp;H465 to
    ''' &amp;H467 are not touched before Offset_Players_Order.
    ''' </summary>
    Public Property TeamAbrev() As String
        Get
            Return (New System.Text.UTF8Encoding).GetString(formationData, &H462, 3).Split(Chr(0))(0)
        End Get
        Set(ByVal abrevEquipa As String)
            Dim i As Integer
            ' Clears the three bytes so that a two-letter value reads back without the old third
            ' letter.
            For i = &H462 To &H464
                formationData(i) = CByte(0)
            Next
            ' Three ASCII letters fill the slot exactly; the encoded bytes start at &H462 right
            ' after the clearing loop.
            Text.Encoding.UTF8.GetBytes(abrevEquipa, 0, abrevEquipa.Length, formationData, &H462)
        End Set
    End Property

    ''' <summary>
    ''' Slot 1 of the order table; slot n of Po1 to Po32 sits at Offset_Players_Order + (n − 1),
    ''' here &amp;H468.
    ''' </summary>
    Public Property Po1() As Integer
        Get
            Return formationData(Offset_Players_Order)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Slot 2 at &amp;H469; the setter writes one byte, so values must fit in 0 to 255.
    ''' </summary>
    Public Property Po2() As Integer
        Get
            Return formationData(Offset_Players_Order + 1)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 1) = CByte(value)
        End Set
    End Property

    Public Property Po3() As Integer
        Get
            Return formationData(Offset_Players_Order + 2)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 2) = CByte(value)
        End Set
    End Property

    Public Property Po4() As Integer
        Get
            Return formationData(Offset_Players_Order + 3)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 3) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Slot 5 at Offset_Players_Order + 4 = &amp;H46C.
    ''' </summary>
    Public Property Po5() As Integer
        Get
            Return formationData(Offset_Players_Order + 4)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 4) = CByte(value)
        End Set
    End Property

    Public Property Po6() As Integer
        Get
            Return formationData(Offset_Players_Order + 5)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 5) = CByte(value)
        End Set
    End Property

    Public Property Po7() As Integer
        Get
            Return formationData(Offset_Players_Order + 6)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 6) = CByte(value)
        End Set
    End Property

    Public Property Po8() As Integer
        Get
            Return formationData(Offset_Players_Order + 7)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 7) = CByte(value)
        End Set
    End Property

    Public Property Po9() As Integer
        Get
            Return formationData(Offset_Players_Order + 8)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 8) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Slot 10 at Offset_Players_Order + 9 = &amp;H471.
    ''' </summary>
    Public Property Po10() As Integer
        Get
            Return formationData(Offset_Players_Order + 9)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 9) = CByte(value)
        End Set
    End Property

    Public Property Po11() As Integer
        Get
            Return formationData(Offset_Players_Order + 10)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 10) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Slot 12 at Offset_Players_Order + 11 = &amp;H473.
    ''' </summary>
    Public Property Po12() As Integer
        Get
            Return formationData(Offset_Players_Order + 11)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 11) = CByte(value)
        End Set
    End Property

    Public Property Po13() As Integer
        Get
            Return formationData(Offset_Players_Order + 12)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 12) = CByte(value)
        End Set
    End Property

    Public Property Po14() As Integer
        Get
            Return formationData(Offset_Players_Order + 13)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 13) = CByte(value)
        End Set
    End Property

    Public Property Po15() As Integer
        Get
            Return formationData(Offset_Players_Order + 14)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 14) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Slot 16 at Offset_Players_Order + 15 = &amp;H477.
    ''' </summary>
    Public Property Po16() As Integer
        Get
            Return formationData(Offset_Players_Order + 15)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 15) = CByte(value)
        End Set
    End Property

    Public Property Po17() As Integer
        Get
            Return formationData(Offset_Players_Order + 16)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 16) = CByte(value)
        End Set
    End Property

    Public Property Po18() As Integer
        Get
            Return formationData(Offset_Players_Order + 17)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 17) = CByte(value)
        End Set
    End Property

    Public Property Po19() As Integer
        Get
            Return formationData(Offset_Players_Order + 18)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 18) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Slot 20 at Offset_Players_Order + 19 = &amp;H47B.
    ''' </summary>
    Public Property Po20() As Integer
        Get
            Return formationData(Offset_Players_Order + 19)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 19) = CByte(value)
        End Set
    End Property

    Public Property Po21() As Integer
        Get
            Return formationData(Offset_Players_Order + 20)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 20) = CByte(value)
        End Set
    End Property

    Public Property Po22() As Integer
        Get
            Return formationData(Offset_Players_Order + 21)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 21) = CByte(value)
        End Set
    End Property

    Public Property Po23() As Integer
        Get
            Return formationData(Offset_Players_Order + 22)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 22) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Slot 24 at Offset_Players_Order + 23 = &amp;H47F.
    ''' </summary>
    Public Property Po24() As Integer
        Get
            Return formationData(Offset_Players_Order + 23)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 23) = CByte(value)
        End Set
    End Property

    Public Property Po25() As Integer
        Get
            Return formationData(Offset_Players_Order + 24)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 24) = CByte(value)
        End Set
    End Property

    Public Property Po26() As Integer
        Get
            Return formationData(Offset_Players_Order + 25)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 25) = CByte(value)
        End Set
    End Property

    Public Property Po27() As Integer
        Get
            Return formationData(Offset_Players_Order + 26)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 26) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Slot 28 at Offset_Players_Order + 27 = &amp;H483.
    ''' </summary>
    Public Property Po28() As Integer
        Get
            Return formationData(Offset_Players_Order + 27)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 27) = CByte(value)
        End Set
    End Property

    Public Property Po29() As Integer
        Get
            Return formationData(Offset_Players_Order + 28)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 28) = CByte(value)
        End Set
    End Property

    Public Property Po30() As Integer
        Get
            Return formationData(Offset_Players_Order + 29)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 29) = CByte(value)
        End Set
    End Property

    Public Property Po31() As Integer
        Get
            Return formationData(Offset_Players_Order + 30)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 30) = CByte(value)
        End Set
    End Property
    ''' <summary>
    ''' Slot 32 at Offset_Players_Order + 31 = &amp;H487, the last byte before the Rosters block at
    ''' &amp;H488.
    ''' </summary>
    Public Property Po32() As Integer
        Get
            Return formationData(Offset_Players_Order + 31)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 31) = CByte(value)
        End Set
    End Property
    ''' <summary>
    ''' First of the four strategy bytes at &amp;H508. In the buffer the order is B, A, Y, X, not
    ''' the order the names might suggest.
    ''' </summary>
    Public Property ModifierPlanJeuB() As Integer
        Get
            Return formationData(Offset_Strategy)
        End Get
        Set(ByVal planJeubase As Integer)
            formationData(Offset_Strategy) = CByte(planJeubase)
        End Set
    End Property
    ''' <summary>
    ''' Second strategy byte at &amp;H509.
    ''' </summary>
    Public Property ModifierPlanJeuA() As Integer
        Get
            Return formationData(Offset_Strategy + 1)
        End Get
        Set(ByVal planJeubase As Integer)
            formationData(Offset_Strategy + 1) = CByte(planJeubase)
        End Set
    End Property
    ''' <summary>
    ''' Third strategy byte at &amp;H50A.
    ''' </summary>
    Public Property ModifierPlanJeuY() As Integer
        Get
            Return formationData(Offset_Strategy + 2)
        End Get
        Set(ByVal planJeubase As Integer)
            formationData(Offset_Strategy + 2) = CByte(planJeubase)
        End Set
    End Property
    ''' <summary>
    ''' Fourth strategy byte at &amp;H50B, directly before Offset_Extra_Takers at &amp;H50C.
    ''' </summary>
    Public Property ModifierPlanJeuX() As Integer
        Get
            Return formationData(Offset_Strategy + 3)
        End Get
        Set(ByVal planJeubase As Integer)
            formationData(Offset_Strategy + 3) = CByte(planJeubase)
        End Set
    End Property


    ''' <summary>
    ''' First takers byte at &amp;H514; the seven takers properties follow one byte apart in the
    ''' order declared below.
    ''' </summary>
    Public Property FKL() As Integer
        Get
            Return formationData(Offset_Takers)
        End Get
        Set(ByVal fkLeft As Integer)
            formationData(Offset_Takers) = CByte(fkLeft)
        End Set
    End Property

    ''' <summary>
    ''' Takers + 1 = &amp;H515.
    ''' </summary>
    Public Property FKS() As Integer
        Get
            Return formationData(Offset_Takers + 1)
        End Get
        Set(ByVal fklS As Integer)
            formationData(Offset_Takers + 1) = CByte(fklS)
        End Set
    End Property

    ''' <summary>
    ''' Takers + 2 = &amp;H516.
    ''' </summary>
    Public Property FK2() As Integer
        Get
            Return formationData(Offset_Takers + 2)
        End Get
        Set(ByVal fkl2 As Integer)
            formationData(Offset_Takers + 2) = CByte(fkl2)
        End Set
    End Property

    ''' <summary>
    ''' Takers + 3 = &amp;H517.
    ''' </summary>
    Public Property CKL() As Integer
        Get
            Return formationData(Offset_Takers + 3)
        End Get
        Set(ByVal cL As Integer)
            formationData(Offset_Takers + 3) = CByte(cL)
        End Set
    End Property

    ''' <summary>
    ''' Takers + 4 = &amp;H518.
    ''' </summary>
    Public Property CKR() As Integer
        Get
            Return formationData(Offset_Takers + 4)
        End Get
        Set(ByVal cR As Integer)
            formationData(Offset_Takers + 4) = CByte(cR)
        End Set
    End Property

    ''' <summary>
    ''' Takers + 5 = &amp;H519.
    ''' </summary>
    Public Property Penalties() As Integer
        Get
            Return formationData(Offset_Takers + 5)
        End Get
        Set(ByVal p As Integer)
            formationData(Offset_Takers + 5) = CByte(p)
        End Set
    End Property

    ''' <summary>
    ''' Takers + 6 = &amp;H51A, the last of the seven takers bytes.
    ''' </summary>
    Public Property Capitaine() As Integer
        Get
            Return formationData(Offset_Takers + 6)
        End Get
        Set(ByVal cap As Integer)
            formationData(Offset_Takers + 6) = CByte(cap)
        End Set
    End Property

    ''' <summary>
    ''' Offset_Extra_Takers + 0 = &amp;H50C. Although declared after the takers properties, this
    ''' block lies before them in the buffer, directly after the strategy bytes.
    ''' </summary>
    Public Property DebordAC() As Integer
        Get
            Return formationData(Offset_Extra_Takers)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Extra_Takers) = CByte(value)
        End Set
    End Property


    ''' <summary>
    ''' Extra_Takers + 1 = &amp;H50D.
    ''' </summary>
    Public Property JoueurMontantAtt1() As Integer
        Get
            Return formationData(Offset_Extra_Takers + 1)
        End Get
        Set(ByVal JMA1 As Integer)
            formationData(Offset_Extra_Takers + 1) = CByte(JMA1)
        End Set
    End Property

    ''' <summary>
    ''' Extra_Takers + 2 = &amp;H50E.
    ''' </summary>
    Public Property JoueurMontantAtt2() As Integer
        Get
            Return formationData(Offset_Extra_Takers + 2)
        End Get
        Set(ByVal JMA2 As Integer)
            formationData(Offset_Extra_Takers + 2) = CByte(JMA2)
        End Set
    End Property

    ''' <summary>
    ''' Extra_Takers + 3 = &amp;H50F, the last byte of that block.
    ''' </summary>
    Public Property JoueurMontantAtt3() As Integer
        Get
            Return formationData(Offset_Extra_Takers + 3)
        End Get
        Set(ByVal JMA3 As Integer)
            formationData(Offset_Extra_Takers + 3) = CByte(JMA3)
        End Set
    End Property

    ''' <summary>
    ''' The XY table starts at player 2, with no goalkeeper pair: X of player n is at + 2 × (n − 2)
    ''' and Y one byte after, so player 2's X is at &amp;H520.
    ''' </summary>
    Public Property PlayerPosition2X() As Integer
        Get
            Return formationData(Offset_Players_PositionXY)
        End Get
        Set(ByVal p2X As Integer)
            formationData(Offset_Players_PositionXY) = CByte(p2X)
        End Set
    End Property

    Public Property PlayerPosition2Y() As Integer
        Get
            Return formationData(Offset_Players_PositionXY + 1)
        End Get
        Set(ByVal p2Y As Integer)
            formationData(Offset_Players_PositionXY + 1) = CByte(p2Y)
        End Set
    End Property

    ''' <summary>
    ''' Player 3's X is at + 2 × (3 − 2) = + 2, that is &amp;H522.
    ''' </summary>
    Public Property PlayerPosition3X() As Integer
        Get
            Return formationData(Offset_Players_PositionXY + 2)
        End Get
        Set(ByVal p3X As Integer)
            formationData(Offset_Players_PositionXY + 2) = CByte(p3X)
        End Set
    End Property

    Public Property PlayerPosition3Y() As Integer
        Get
            Return formationData(Offset_Players_PositionXY + 3)
        End Get
        Set(ByVal p3Y As Integer)
            formationData(Offset_Players_PositionXY + 3) = CByte(p3Y)
        End Set
    End Property

    Public Property PlayerPosition4X() As Integer
        Get
            Return formationData(Offset_Players_PositionXY + 4)
        End Get
        Set(ByVal p4X As Integer)
            formationData(Offset_Players_PositionXY + 4) = CByte(p4X)
        End Set
    End Property

    Public Property PlayerPosition4Y() As Integer
        Get
            Return formationData(Offset_Players_PositionXY + 5)
        End Get
        Set(ByVal p4Y As Integer)
            formationData(Offset_Players_PositionXY + 5) = CByte(p4Y)
        End Set
    End Property

    ''' <summary>
    ''' Player 5's X is at + 2 × (5 − 2) = + 6, that is &amp;H526.
    ''' </summary>
    Public Property PlayerPosition5X() As Integer
        Get
            Return formationData(Offset_Players_PositionXY + 6)
        End Get
        Set(ByVal p5X As Integer)
            formationData(Offset_Players_PositionXY + 6) = CByte(p5X)
        End Set
    End Property

    Public Property PlayerPosition5Y() As Integer
        Get
            Return formationData(Offset_Players_PositionXY + 7)
        End Get
        Set(ByVal p5Y As Integer)
            formationData(Offset_Players_PositionXY + 7) = CByte(p5Y)
        End Set
    End Property

    Public Property PlayerPosition6X() As Integer
        Get
            Return formationData(Offset_Players_PositionXY + 8)
        End Get
        Set(ByVal p6X As Integer)
            formationData(Offset_Players_PositionXY + 8) = CByte(p6X)
        End Set
    End Property

    Public Property PlayerPosition6Y() As Integer
        Get
            Return formationData(Offset_Players_PositionXY + 9)
        End Get
        Set(ByVal p6Y As Integer)
            formationData(Offset_Players_PositionXY + 9) = CByte(p6Y)
        End Set
    End Property

    ''' <summary>
    ''' Player 7's X is at + 2 × (7 − 2) = + 10, that is &amp;H52A.
    ''' </summary>
    Public Property PlayerPosition7X() As Integer
        Get
            Return formationData(Offset_Players_PositionXY + 10)
        End Get
        Set(ByVal p7x As Integer)
            formationData(Offset_Players_PositionXY + 10) = CByte(p7x)
        End Set
    End Property

    Public Property PlayerPosition7Y() As Integer
        Get
            Return formationData(Offset_Players_PositionXY + 11)
        End Get
        Set(ByVal p7y As Integer)
            formationData(Offset_Players_PositionXY + 11) = CByte(p7y)
        End Set
    End Property

    Public Property PlayerPosition8X() As Integer
        Get
            Return formationData(Offset_Players_PositionXY + 12)
        End Get
        Set(ByVal p8x As Integer)
            formationData(Offset_Players_PositionXY + 12) = CByte(p8x)
        End Set
    End Property

    Public Property PlayerPosition8Y() As Integer
        Get
            Return formationData(Offset_Players_PositionXY + 13)
        End Get
        Set(ByVal p8y As Integer)
            formationData(Offset_Players_PositionXY + 13) = CByte(p8y)
        End Set
    End Property

    ''' <summary>
    ''' Player 9's X is at + 2 × (9 − 2) = + 14, that is &amp;H52E.
    ''' </summary>
    Public Property PlayerPosition9X() As Integer
        Get
            Return formationData(Offset_Players_PositionXY + 14)
        End Get
        Set(ByVal p9x As Integer)
            formationData(Offset_Players_PositionXY + 14) = CByte(p9x)
        End Set
    End Property

    Public Property PlayerPosition9Y() As Integer
        Get
            Return formationData(Offset_Players_PositionXY + 15)
        End Get
        Set(ByVal p9y As Integer)
            formationData(Offset_Players_PositionXY + 15) = CByte(p9y)
        End Set
    End Property

    Public Property PlayerPosition10X() As Integer
        Get
            Return formationData(Offset_Players_PositionXY + 16)
        End Get
        Set(ByVal p10x As Integer)
            formationData(Offset_Players_PositionXY + 16) = CByte(p10x)
        End Set
    End Property

    Public Property PlayerPosition10Y() As Integer
        Get
            Return formationData(Offset_Players_PositionXY + 17)
        End Get
        Set(ByVal p10y As Integer)
            formationData(Offset_Players_PositionXY + 17) = CByte(p10y)
        End Set
    End Property

    ''' <summary>
    ''' Player 11's X is at + 18, that is &amp;H532.
    ''' </summary>
    Public Property PlayerPosition11X() As Integer
        Get
            Return formationData(Offset_Players_PositionXY + 18)
        End Get
        Set(ByVal p11x As Integer)
            formationData(Offset_Players_PositionXY + 18) = CByte(p11x)
        End Set
    End Property

    ''' <summary>
    ''' Player 11's Y is at + 19, that is &amp;H533, the last XY byte before
    ''' Offset_Players_Position.
    ''' </summary>
    Public Property PlayerPosition11Y() As Integer
        Get
            Return formationData(Offset_Players_PositionXY + 19)
        End Get
        Set(ByVal p11y As Integer)
            formationData(Offset_Players_PositionXY + 19) = CByte(p11y)
        End Set
    End Property
    ''' <summary>
    ''' Unlike the XY table, the position table gives the goalkeeper a slot: player n is at
    ''' Offset_Players_Position + (n − 1), so the goalkeeper is at &amp;H534.
    ''' </summary>
    Public Property PlayerPositionGK() As Integer
        Get
            Return formationData(Offset_Players_Position)
        End Get
        Set(ByVal pG1 As Integer)
            formationData(Offset_Players_Position) = CByte(pG1)
        End Set
    End Property

    ''' <summary>
    ''' Player 2 is at + 1, that is &amp;H535; the indexing differs from the XY table, where player
    ''' 2 starts at + 0.
    ''' </summary>
    Public Property PlayerPosition2() As Integer
        Get
            Return formationData(Offset_Players_Position + 1)
        End Get
        Set(ByVal player2 As Integer)
            formationData(Offset_Players_Position + 1) = CByte(player2)
        End Set
    End Property

    Public Property PlayerPosition3() As Integer
        Get
            Return formationData(Offset_Players_Position + 2)
        End Get
        Set(ByVal player3 As Integer)
            formationData(Offset_Players_Position + 2) = CByte(player3)
        End Set
    End Property

    Public Property PlayerPosition4() As Integer
        Get
            Return formationData(Offset_Players_Position + 3)
        End Get
        Set(ByVal player4 As Integer)
            formationData(Offset_Players_Position + 3) = CByte(player4)
        End Set
    End Property

    Public Property PlayerPosition5() As Integer
        Get
            Return formationData(Offset_Players_Position + 4)
        End Get
        Set(ByVal player5 As Integer)
            formationData(Offset_Players_Position + 4) = CByte(player5)
        End Set
    End Property

    Public Property PlayerPosition6() As Integer
        Get
            Return formationData(Offset_Players_Position + 5)
        End Get
        Set(ByVal player6 As Integer)
            formationData(Offset_Players_Position + 5) = CByte(player6)
        End Set
    End Property

    Public Property PlayerPosition7() As Integer
        Get
            Return formationData(Offset_Players_Position + 6)
        End Get
        Set(ByVal player7 As Integer)
            formationData(Offset_Players_Position + 6) = CByte(player7)
        End Set
    End Property

    Public Property PlayerPosition8() As Integer
        Get
            Return formationData(Offset_Players_Position + 7)
        End Get
        Set(ByVal player8 As Integer)
            formationData(Offset_Players_Position + 7) = CByte(player8)
        End Set
    End Property

    Public Property PlayerPosition9() As Integer
        Get
            Return formationData(Offset_Players_Position + 8)
        End Get
        Set(ByVal player9 As Integer)
            formationData(Offset_Players_Position + 8) = CByte(player9)
        End Set
    End Property

    Public Property PlayerPosition10() As Integer
        Get
            Return formationData(Offset_Players_Position + 9)
        End Get
        Set(ByVal player10 As Integer)
            formationData(Offset_Players_Position + 9) = CByte(player10)
        End Set
    End Property

    ''' <summary>
    ''' Player 11 is at + 10, that is &amp;H53E, the last of the eleven position bytes.
    ''' </summary>
    Public Property PlayerPosition11() As Integer
        Get
            Return formationData(Offset_Players_Position + 10)
        End Get
        Set(ByVal player11 As Integer)
            formationData(Offset_Players_Position + 10) = CByte(player11)
        End Set
    End Property

    ''' <summary>
    ''' First of eight tactics bytes at &amp;H5D0; the remaining seven follow at + 1 to + 7 in
    ''' declaration order.
    ''' </summary>
    Public Property Player_Support() As Integer
        Get
            Return formationData(Offset_Tactics)
        End Get
        Set(ByVal playersupport As Integer)
            formationData(Offset_Tactics) = CByte(playersupport)
        End Set
    End Property

    Public Property Support_Range() As Integer
        Get
            Return formationData(Offset_Tactics + 1)
        End Get
        Set(ByVal playerRange As Integer)
            formationData(Offset_Tactics + 1) = CByte(playerRange)
        End Set
    End Property

    Public Property Position_Switch() As Integer
        Get
            Return formationData(Offset_Tactics + 2)
        End Get
        Set(ByVal positionswitch As Integer)
            formationData(Offset_Tactics + 2) = CByte(positionswitch)
        End Set
    End Property

    Public Property Attacking_Style() As Integer
        Get
            Return formationData(Offset_Tactics + 3)
        End Get
        Set(ByVal attstyle As Integer)
            formationData(Offset_Tactics + 3) = CByte(attstyle)
        End Set
    End Property

    ''' <summary>
    ''' Tactics + 4 = &amp;H5D4.
    ''' </summary>
    Public Property Pressing() As Integer
        Get
            Return formationData(Offset_Tactics + 4)
        End Get
        Set(ByVal press As Integer)
            formationData(Offset_Tactics + 4) = CByte(press)
        End Set
    End Property

    Public Property Defensive_Line() As Integer
        Get
            Return formationData(Offset_Tactics + 5)
        End Get
        Set(ByVal defLine As Integer)
            formationData(Offset_Tactics + 5) = CByte(defLine)
        End Set
    End Property

    Public Property Compactness() As Integer
        Get
            Return formationData(Offset_Tactics + 6)
        End Get
        Set(ByVal compact As Integer)
            formationData(Offset_Tactics + 6) = CByte(compact)
        End Set
    End Property

    ''' <summary>
    ''' Tactics + 7 = &amp;H5D7, the last main tactics byte.
    ''' </summary>
    Public Property Defensive_Strategy() As Integer
        Get
            Return formationData(Offset_Tactics + 7)
        End Get
        Set(ByVal defstrat As Integer)
            formationData(Offset_Tactics + 7) = CByte(defstrat)
        End Set
    End Property
    ''' <summary>
    ''' Moves a fixed 128-byte window between formationData and a separate array, rather than single
    ''' bytes.
    ''' </summary>
    Public Property Rosters() As Byte()
        Get
            ' New Byte(127) gives an upper bound of 127, so the array has 128 elements, matching
            ' the copy length.
            Dim roster As Byte() = New Byte(127) {}
            ' The getter returns a fresh copy, so changes to the returned array do not reach
            ' formationData until it is assigned back through the setter.
            Buffer.BlockCopy(formationData, Offset_Rosters, roster, 0, 128)
            Return roster
        End Get
        Set(ByVal Value As Byte())
            ' Only the first 128 bytes of Value are copied and any extra bytes are ignored;
            ' Buffer.BlockCopy raises ArgumentException if Value is shorter and
            ' ArgumentNullException if it is Nothing.
            Buffer.BlockCopy(Value, 0, formationData, Offset_Rosters, 128)
        End Set
    End Property
#End Region


#Region " Partner A "

    ''' <summary>
    ''' Partner A uses the same XY layout as the main table, starting at &amp;H5E4: player n's X is
    ''' at + 2 × (n − 2) and its Y one byte after.
    ''' </summary>
    Public Property PlayerPosition2XPA() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PA)
        End Get
        Set(ByVal p2X As Integer)
            formationData(Offset_Players_PositionXY_PA) = CByte(p2X)
        End Set
    End Property

    Public Property PlayerPosition2YPA() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PA + 1)
        End Get
        Set(ByVal p2Y As Integer)
            formationData(Offset_Players_PositionXY_PA + 1) = CByte(p2Y)
        End Set
    End Property

    Public Property PlayerPosition3XPA() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PA + 2)
        End Get
        Set(ByVal p3X As Integer)
            formationData(Offset_Players_PositionXY_PA + 2) = CByte(p3X)
        End Set
    End Property

    Public Property PlayerPosition3YPA() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PA + 3)
        End Get
        Set(ByVal p3Y As Integer)
            formationData(Offset_Players_PositionXY_PA + 3) = CByte(p3Y)
        End Set
    End Property

    Public Property PlayerPosition4XPA() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PA + 4)
        End Get
        Set(ByVal p4X As Integer)
            formationData(Offset_Players_PositionXY_PA + 4) = CByte(p4X)
        End Set
    End Property

    Public Property PlayerPosition4YPA() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PA + 5)
        End Get
        Set(ByVal p4Y As Integer)
            formationData(Offset_Players_PositionXY_PA + 5) = CByte(p4Y)
        End Set
    End Property

    Public Property PlayerPosition5XPA() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PA + 6)
        End Get
        Set(ByVal p5X As Integer)
            formationData(Offset_Players_PositionXY_PA + 6) = CByte(p5X)
        End Set
    End Property

    Public Property PlayerPosition5YPA() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PA + 7)
        End Get
        Set(ByVal p5Y As Integer)
            formationData(Offset_Players_PositionXY_PA + 7) = CByte(p5Y)
        End Set
    End Property

    Public Property PlayerPosition6XPA() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PA + 8)
        End Get
        Set(ByVal p6X As Integer)
            formationData(Offset_Players_PositionXY_PA + 8) = CByte(p6X)
        End Set
    End Property

    Public Property PlayerPosition6YPA() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PA + 9)
        End Get
        Set(ByVal p6Y As Integer)
            formationData(Offset_Players_PositionXY_PA + 9) = CByte(p6Y)
        End Set
    End Property

    ''' <summary>
    ''' Player 7's X for Partner A is at &amp;H5E4 + 10 = &amp;H5EE.
    ''' </summary>
    Public Property PlayerPosition7XPA() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PA + 10)
        End Get
        Set(ByVal p7x As Integer)
            formationData(Offset_Players_PositionXY_PA + 10) = CByte(p7x)
        End Set
    End Property

    Public Property PlayerPosition7YPA() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PA + 11)
        End Get
        Set(ByVal p7y As Integer)
            formationData(Offset_Players_PositionXY_PA + 11) = CByte(p7y)
        End Set
    End Property

    Public Property PlayerPosition8XPA() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PA + 12)
        End Get
        Set(ByVal p8x As Integer)
            formationData(Offset_Players_PositionXY_PA + 12) = CByte(p8x)
        End Set
    End Property

    Public Property PlayerPosition8YPA() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PA + 13)
        End Get
        Set(ByVal p8y As Integer)
            formationData(Offset_Players_PositionXY_PA + 13) = CByte(p8y)
        End Set
    End Property

    Public Property PlayerPosition9XPA() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PA + 14)
        End Get
        Set(ByVal p9x As Integer)
            formationData(Offset_Players_PositionXY_PA + 14) = CByte(p9x)
        End Set
    End Property

    Public Property PlayerPosition9YPA() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PA + 15)
        End Get
        Set(ByVal p9y As Integer)
            formationData(Offset_Players_PositionXY_PA + 15) = CByte(p9y)
        End Set
    End Property

    Public Property PlayerPosition10XPA() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PA + 16)
        End Get
        Set(ByVal p10x As Integer)
            formationData(Offset_Players_PositionXY_PA + 16) = CByte(p10x)
        End Set
    End Property

    Public Property PlayerPosition10YPA() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PA + 17)
        End Get
        Set(ByVal p10y As Integer)
            formationData(Offset_Players_PositionXY_PA + 17) = CByte(p10y)
        End Set
    End Property

    Public Property PlayerPosition11XPA() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PA + 18)
        End Get
        Set(ByVal p11x As Integer)
            formationData(Offset_Players_PositionXY_PA + 18) = CByte(p11x)
        End Set
    End Property

    ''' <summary>
    ''' Player 11's Y for Partner A is at &amp;H5E4 + 19 = &amp;H5F7, directly before
    ''' Offset_Players_Position_PA.
    ''' </summary>
    Public Property PlayerPosition11YPA() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PA + 19)
        End Get
        Set(ByVal p11y As Integer)
            formationData(Offset_Players_PositionXY_PA + 19) = CByte(p11y)
        End Set
    End Property
    ''' <summary>
    ''' Partner A's position table at &amp;H5F8, again with the goalkeeper at + 0 and player n at +
    ''' (n − 1).
    ''' </summary>
    Public Property PlayerPositionGKPA() As Integer
        Get
            Return formationData(Offset_Players_Position_PA)
        End Get
        Set(ByVal pG1 As Integer)
            formationData(Offset_Players_Position_PA) = CByte(pG1)
        End Set
    End Property

    Public Property PlayerPosition2PA() As Integer
        Get
            Return formationData(Offset_Players_Position_PA + 1)
        End Get
        Set(ByVal player2 As Integer)
            formationData(Offset_Players_Position_PA + 1) = CByte(player2)
        End Set
    End Property

    Public Property PlayerPosition3PA() As Integer
        Get
            Return formationData(Offset_Players_Position_PA + 2)
        End Get
        Set(ByVal player3 As Integer)
            formationData(Offset_Players_Position_PA + 2) = CByte(player3)
        End Set
    End Property

    Public Property PlayerPosition4PA() As Integer
        Get
            Return formationData(Offset_Players_Position_PA + 3)
        End Get
        Set(ByVal player4 As Integer)
            formationData(Offset_Players_Position_PA + 3) = CByte(player4)
        End Set
    End Property

    Public Property PlayerPosition5PA() As Integer
        Get
            Return formationData(Offset_Players_Position_PA + 4)
        End Get
        Set(ByVal player5 As Integer)
            formationData(Offset_Players_Position_PA + 4) = CByte(player5)
        End Set
    End Property

    Public Property PlayerPosition6PA() As Integer
        Get
            Return formationData(Offset_Players_Position_PA + 5)
        End Get
        Set(ByVal player6 As Integer)
            formationData(Offset_Players_Position_PA + 5) = CByte(player6)
        End Set
    End Property

    Public Property PlayerPosition7PA() As Integer
        Get
            Return formationData(Offset_Players_Position_PA + 6)
        End Get
        Set(ByVal player7 As Integer)
            formationData(Offset_Players_Position_PA + 6) = CByte(player7)
        End Set
    End Property

    Public Property PlayerPosition8PA() As Integer
        Get
            Return formationData(Offset_Players_Position_PA + 7)
        End Get
        Set(ByVal player8 As Integer)
            formationData(Offset_Players_Position_PA + 7) = CByte(player8)
        End Set
    End Property

    Public Property PlayerPosition9PA() As Integer
        Get
            Return formationData(Offset_Players_Position_PA + 8)
        End Get
        Set(ByVal player9 As Integer)
            formationData(Offset_Players_Position_PA + 8) = CByte(player9)
        End Set
    End Property

    Public Property PlayerPosition10PA() As Integer
        Get
            Return formationData(Offset_Players_Position_PA + 9)
        End Get
        Set(ByVal player10 As Integer)
            formationData(Offset_Players_Position_PA + 9) = CByte(player10)
        End Set
    End Property

    ''' <summary>
    ''' Player 11 for Partner A is at &amp;H5F8 + 10 = &amp;H602.
    ''' </summary>
    Public Property PlayerPosition11PA() As Integer
        Get
            Return formationData(Offset_Players_Position_PA + 10)
        End Get
        Set(ByVal player11 As Integer)
            formationData(Offset_Players_Position_PA + 10) = CByte(player11)
        End Set
    End Property

    ''' <summary>
    ''' Partner A's eight tactics bytes start at &amp;H694 and keep the same order as the main
    ''' tactics block.
    ''' </summary>
    Public Property Player_SupportPA() As Integer
        Get
            Return formationData(Offset_Tactics_PA)
        End Get
        Set(ByVal playersupport As Integer)
            formationData(Offset_Tactics_PA) = CByte(playersupport)
        End Set
    End Property

    Public Property Support_RangePA() As Integer
        Get
            Return formationData(Offset_Tactics_PA + 1)
        End Get
        Set(ByVal playerRange As Integer)
            formationData(Offset_Tactics_PA + 1) = CByte(playerRange)
        End Set
    End Property

    Public Property Position_SwitchPA() As Integer
        Get
            Return formationData(Offset_Tactics_PA + 2)
        End Get
        Set(ByVal positionswitch As Integer)
            formationData(Offset_Tactics_PA + 2) = CByte(positionswitch)
        End Set
    End Property

    Public Property Attacking_StylePA() As Integer
        Get
            Return formationData(Offset_Tactics_PA + 3)
        End Get
        Set(ByVal attstyle As Integer)
            formationData(Offset_Tactics_PA + 3) = CByte(attstyle)
        End Set
    End Property

    Public Property PressingPA() As Integer
        Get
            Return formationData(Offset_Tactics_PA + 4)
        End Get
        Set(ByVal press As Integer)
            formationData(Offset_Tactics_PA + 4) = CByte(press)
        End Set
    End Property

    Public Property Defensive_LinePA() As Integer
        Get
            Return formationData(Offset_Tactics_PA + 5)
        End Get
        Set(ByVal defLine As Integer)
            formationData(Offset_Tactics_PA + 5) = CByte(defLine)
        End Set
    End Property

    Public Property CompactnessPA() As Integer
        Get
            Return formationData(Offset_Tactics_PA + 6)
        End Get
        Set(ByVal compact As Integer)
            formationData(Offset_Tactics_PA + 6) = CByte(compact)
        End Set
    End Property

    ''' <summary>
    ''' Partner A's Tactics + 7 = &amp;H69B, its last tactics byte.
    ''' </summary>
    Public Property Defensive_StrategyPA() As Integer
        Get
            Return formationData(Offset_Tactics_PA + 7)
        End Get
        Set(ByVal defstrat As Integer)
            formationData(Offset_Tactics_PA + 7) = CByte(defstrat)
        End Set
    End Property

#End Region

#Region " Partner B "

    ''' <summary>
    ''' Partner B's XY table at &amp;H6A8, with the same pairing rule as the main table and Partner
    ''' A.
    ''' </summary>
    Public Property PlayerPosition2XPB() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PB)
        End Get
        Set(ByVal p2X As Integer)
            formationData(Offset_Players_PositionXY_PB) = CByte(p2X)
        End Set
    End Property

    Public Property PlayerPosition2YPB() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PB + 1)
        End Get
        Set(ByVal p2Y As Integer)
            formationData(Offset_Players_PositionXY_PB + 1) = CByte(p2Y)
        End Set
    End Property

    Public Property PlayerPosition3XPB() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PB + 2)
        End Get
        Set(ByVal p3X As Integer)
            formationData(Offset_Players_PositionXY_PB + 2) = CByte(p3X)
        End Set
    End Property

    Public Property PlayerPosition3YPB() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PB + 3)
        End Get
        Set(ByVal p3Y As Integer)
            formationData(Offset_Players_PositionXY_PB + 3) = CByte(p3Y)
        End Set
    End Property

    Public Property PlayerPosition4XPB() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PB + 4)
        End Get
        Set(ByVal p4X As Integer)
            formationData(Offset_Players_PositionXY_PB + 4) = CByte(p4X)
        End Set
    End Property

    Public Property PlayerPosition4YPB() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PB + 5)
        End Get
        Set(ByVal p4Y As Integer)
            formationData(Offset_Players_PositionXY_PB + 5) = CByte(p4Y)
        End Set
    End Property

    Public Property PlayerPosition5XPB() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PB + 6)
        End Get
        Set(ByVal p5X As Integer)
            formationData(Offset_Players_PositionXY_PB + 6) = CByte(p5X)
        End Set
    End Property

    Public Property PlayerPosition5YPB() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PB + 7)
        End Get
        Set(ByVal p5Y As Integer)
            formationData(Offset_Players_PositionXY_PB + 7) = CByte(p5Y)
        End Set
    End Property

    Public Property PlayerPosition6XPB() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PB + 8)
        End Get
        Set(ByVal p6X As Integer)
            formationData(Offset_Players_PositionXY_PB + 8) = CByte(p6X)
        End Set
    End Property

    Public Property PlayerPosition6YPB() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PB + 9)
        End Get
        Set(ByVal p6Y As Integer)
            formationData(Offset_Players_PositionXY_PB + 9) = CByte(p6Y)
        End Set
    End Property

    ''' <summary>
    ''' Player 7's X for Partner B is at &amp;H6A8 + 10 = &amp;H6B2.
    ''' </summary>
    Public Property PlayerPosition7XPB() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PB + 10)
        End Get
        Set(ByVal p7x As Integer)
            formationData(Offset_Players_PositionXY_PB + 10) = CByte(p7x)
        End Set
    End Property

    Public Property PlayerPosition7YPB() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PB + 11)
        End Get
        Set(ByVal p7y As Integer)
            formationData(Offset_Players_PositionXY_PB + 11) = CByte(p7y)
        End Set
    End Property

    Public Property PlayerPosition8XPB() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PB + 12)
        End Get
        Set(ByVal p8x As Integer)
            formationData(Offset_Players_PositionXY_PB + 12) = CByte(p8x)
        End Set
    End Property

    Public Property PlayerPosition8YPB() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PB + 13)
        End Get
        Set(ByVal p8y As Integer)
            formationData(Offset_Players_PositionXY_PB + 13) = CByte(p8y)
        End Set
    End Property

    Public Property PlayerPosition9XPB() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PB + 14)
        End Get
        Set(ByVal p9x As Integer)
            formationData(Offset_Players_PositionXY_PB + 14) = CByte(p9x)
        End Set
    End Property

    Public Property PlayerPosition9YPB() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PB + 15)
        End Get
        Set(ByVal p9y As Integer)
            formationData(Offset_Players_PositionXY_PB + 15) = CByte(p9y)
        End Set
    End Property

    Public Property PlayerPosition10XPB() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PB + 16)
        End Get
        Set(ByVal p10x As Integer)
            formationData(Offset_Players_PositionXY_PB + 16) = CByte(p10x)
        End Set
    End Property

    Public Property PlayerPosition10YPB() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PB + 17)
        End Get
        Set(ByVal p10y As Integer)
            formationData(Offset_Players_PositionXY_PB + 17) = CByte(p10y)
        End Set
    End Property

    Public Property PlayerPosition11XPB() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PB + 18)
        End Get
        Set(ByVal p11x As Integer)
            formationData(Offset_Players_PositionXY_PB + 18) = CByte(p11x)
        End Set
    End Property

    ''' <summary>
    ''' Player 11's Y for Partner B is at &amp;H6A8 + 19 = &amp;H6BB, directly before
    ''' Offset_Players_Position_PB.
    ''' </summary>
    Public Property PlayerPosition11YPB() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PB + 19)
        End Get
        Set(ByVal p11y As Integer)
            formationData(Offset_Players_PositionXY_PB + 19) = CByte(p11y)
        End Set
    End Property
    ''' <summary>
    ''' Partner B's position table at &amp;H6BC, with the goalkeeper first.
    ''' </summary>
    Public Property PlayerPositionGKPB() As Integer
        Get
            Return formationData(Offset_Players_Position_PB)
        End Get
        Set(ByVal pG1 As Integer)
            formationData(Offset_Players_Position_PB) = CByte(pG1)
        End Set
    End Property

    Public Property PlayerPosition2PB() As Integer
        Get
            Return formationData(Offset_Players_Position_PB + 1)
        End Get
        Set(ByVal player2 As Integer)
            formationData(Offset_Players_Position_PB + 1) = CByte(player2)
        End Set
    End Property

    Public Property PlayerPosition3PB() As Integer
        Get
            Return formationData(Offset_Players_Position_PB + 2)
        End Get
        Set(ByVal player3 As Integer)
            formationData(Offset_Players_Position_PB + 2) = CByte(player3)
        End Set
    End Property

    Public Property PlayerPosition4PB() As Integer
        Get
            Return formationData(Offset_Players_Position_PB + 3)
        End Get
        Set(ByVal player4 As Integer)
            formationData(Offset_Players_Position_PB + 3) = CByte(player4)
        End Set
    End Property

    Public Property PlayerPosition5PB() As Integer
        Get
            Return formationData(Offset_Players_Position_PB + 4)
        End Get
        Set(ByVal player5 As Integer)
            formationData(Offset_Players_Position_PB + 4) = CByte(player5)
        End Set
    End Property

    Public Property PlayerPosition6PB() As Integer
        Get
            Return formationData(Offset_Players_Position_PB + 5)
        End Get
        Set(ByVal player6 As Integer)
            formationData(Offset_Players_Position_PB + 5) = CByte(player6)
        End Set
    End Property

    Public Property PlayerPosition7PB() As Integer
        Get
            Return formationData(Offset_Players_Position_PB + 6)
        End Get
        Set(ByVal player7 As Integer)
            formationData(Offset_Players_Position_PB + 6) = CByte(player7)
        End Set
    End Property

    Public Property PlayerPosition8PB() As Integer
        Get
            Return formationData(Offset_Players_Position_PB + 7)
        End Get
        Set(ByVal player8 As Integer)
            formationData(Offset_Players_Position_PB + 7) = CByte(player8)
        End Set
    End Property

    Public Property PlayerPosition9PB() As Integer
        Get
            Return formationData(Offset_Players_Position_PB + 8)
        End Get
        Set(ByVal player9 As Integer)
            formationData(Offset_Players_Position_PB + 8) = CByte(player9)
        End Set
    End Property

    Public Property PlayerPosition10PB() As Integer
        Get
            Return formationData(Offset_Players_Position_PB + 9)
        End Get
        Set(ByVal player10 As Integer)
            formationData(Offset_Players_Position_PB + 9) = CByte(player10)
        End Set
    End Property

    ''' <summary>
    ''' Player 11 for Partner B is at &amp;H6BC + 10 = &amp;H6C6.
    ''' </summary>
    Public Property PlayerPosition11PB() As Integer
        Get
            Return formationData(Offset_Players_Position_PB + 10)
        End Get
        Set(ByVal player11 As Integer)
            formationData(Offset_Players_Position_PB + 10) = CByte(player11)
        End Set
    End Property

    ''' <summary>
    ''' Partner B's eight tactics bytes start at &amp;H758, in the same order as the other two
    ''' tactics blocks.
    ''' </summary>
    Public Property Player_SupportPB() As Integer
        Get
            Return formationData(Offset_Tactics_PB)
        End Get
        Set(ByVal playersupport As Integer)
            formationData(Offset_Tactics_PB) = CByte(playersupport)
        End Set
    End Property

    Public Property Support_RangePB() As Integer
        Get
            Return formationData(Offset_Tactics_PB + 1)
        End Get
        Set(ByVal playerRange As Integer)
            formationData(Offset_Tactics_PB + 1) = CByte(playerRange)
        End Set
    End Property

    Public Property Position_SwitchPB() As Integer
        Get
            Return formationData(Offset_Tactics_PB + 2)
        End Get
        Set(ByVal positionswitch As Integer)
            formationData(Offset_Tactics_PB + 2) = CByte(positionswitch)
        End Set
    End Property

    Public Property Attacking_StylePB() As Integer
        Get
            Return formationData(Offset_Tactics_PB + 3)
        End Get
        Set(ByVal attstyle As Integer)
            formationData(Offset_Tactics_PB + 3) = CByte(attstyle)
        End Set
    End Property

    Public Property PressingPB() As Integer
        Get
            Return formationData(Offset_Tactics_PB + 4)
        End Get
        Set(ByVal press As Integer)
            formationData(Offset_Tactics_PB + 4) = CByte(press)
        End Set
    End Property

    Public Property Defensive_LinePB() As Integer
        Get
            Return formationData(Offset_Tactics_PB + 5)
        End Get
        Set(ByVal defLine As Integer)
            formationData(Offset_Tactics_PB + 5) = CByte(defLine)
        End Set
    End Property

    Public Property CompactnessPB() As Integer
        Get
            Return formationData(Offset_Tactics_PB + 6)
        End Get
        Set(ByVal compact As Integer)
            formationData(Offset_Tactics_PB + 6) = CByte(compact)
        End Set
    End Property

    ''' <summary>
    ''' Partner B's Tactics + 7 = &amp;H75F is the highest index any property in the class uses,
    ''' which is why formationData needs at least 1888 bytes.
    ''' </summary>
    Public Property Defensive_StrategyPB() As Integer
        Get
            Return formationData(Offset_Tactics_PB + 7)
        End Get
        Set(ByVal defstrat As Integer)
            formationData(Offset_Tactics_PB + 7) = CByte(defstrat)
        End Set
    End Property

#End Region

End Class
