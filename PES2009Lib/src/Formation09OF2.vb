Option Strict On

''' <summary>
''' Wraps one team-tactics record held as a byte array and gives named Integer access to single
''' bytes at fixed offsets. Nothing is parsed or copied. Every getter reads formationData2 at that
''' moment, and every setter writes straight into it. The highest offset used is 570, so the array
''' must be at least 571 bytes long before all members work. A shorter array still works for members
''' whose offset fits, and the rest throw IndexOutOfRangeException.
''' </summary>
Public Class Formation09OF2
    ''' <summary>
    ''' Public and writable, so callers can read the edited bytes back here or swap the array
    ''' without going through TeamByte. Members do no length or null check, so whatever is stored
    ''' here must already be a full record.
    ''' </summary>
    Public formationData2 As Byte()

    ''' <summary>
    ''' The constructor takes no record, so the order of use is New, then TeamByte or a direct
    ''' assignment to formationData2, then reads and writes. No member here grows, fills or checks
    ''' the array on its own.
    ''' </summary>
    Sub New()
        ' Starts as an empty array rather than Nothing. Until TeamByte or the field is set, every
        ' byte property throws IndexOutOfRangeException and Relink throws from BitConverter.
        ReDim formationData2(-1)
    End Sub

    ''' <summary>
    ''' Write-only, with no getter. Edits are read back through formationData2.
    ''' </summary>
    Public WriteOnly Property TeamByte() As Byte()
        Set(ByVal value As Byte())
            ' Arrays are reference types, so this keeps the caller's array itself. Every later
            ' setter changes the caller's bytes in place. Assigning Nothing makes every member
            ' throw until a new array is set.
            formationData2 = value
        End Set
    End Property

    ''' <summary>
    ''' Read-only. Nothing in this class writes bytes 0 and 1.
    ''' </summary>
    Public ReadOnly Property Relink() As Integer
        Get
            ' Reads bytes 0 and 1 as a signed 16-bit value in the machine's byte order, which is
            ' little-endian on the usual .NET platforms. For example, bytes 34 12 hex give 4660,
            ' and FF FF gives -1 rather than 65535, because the sign is kept when widened to
            ' Integer. BitConverter throws if fewer than two bytes are present.
            Return BitConverter.ToInt16(formationData2, 0)
        End Get
    End Property

    ''' <summary>
    ''' Po1 to Po32 are one contiguous run of 32 bytes, with PoN at offset 147 + N: Po1 is 148 and
    ''' Po32 is 179. All single-byte members share the same pattern. The getter widens the byte to
    ''' Integer, so it returns only 0 to 255 and never a negative number.
    ''' </summary>
    Property Po1() As Integer
        Get
            ' Option Strict allows this Return without CInt because Byte to Integer is a widening
            ' conversion, so a getter can never raise OverflowException. On a short array it
            ' raises IndexOutOfRangeException, and if formationData2 is Nothing it raises
            ' NullReferenceException instead.
            Return formationData2(148)
        End Get
        Set(ByVal value As Integer)
            ' CByte accepts only 0 to 255. With Visual Basic's default integer overflow checking,
            ' a value outside that range raises OverflowException and the byte is left unchanged.
            ' It is not wrapped or clamped. The same holds for every setter in this class.
            formationData2(148) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po2 is 147 + 2 = 149, one byte after Po1. The getter and the setter each name the index on
    ''' their own, so changing one without the other makes reads and writes reach different bytes.
    ''' </summary>
    Property Po2() As Integer
        Get
            ' Nothing is cached between calls. If the array is edited through formationData2 or
            ' through another wrapper holding it, the next read here shows the new byte at once.
            Return formationData2(149)
        End Get
        Set(ByVal value As Integer)
            ' The write reaches byte 149 alone. Po1 at 148 and Po3 at 150 keep their values, and
            ' the array length never changes through any setter.
            formationData2(149) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po3 sits at 147 + 3 = 150.
    ''' </summary>
    Property Po3() As Integer
        Get
            Return formationData2(150)
        End Get
        Set(ByVal value As Integer)
            ' A value inside 0 to 255 survives a round trip unchanged. For example, setting 200
            ' stores byte 200, and Po3 then returns 200.
            formationData2(150) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po4 sits at 151. Writing 0 stores a zero byte and does nothing else. It does not clear,
    ''' remove or shorten anything in the record.
    ''' </summary>
    Property Po4() As Integer
        Get
            Return formationData2(151)
        End Get
        Set(ByVal value As Integer)
            formationData2(151) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po5 sits at 147 + 5 = 152.
    ''' </summary>
    Property Po5() As Integer
        Get
            ' Two instances given the same array through TeamByte read this same byte, so a write
            ' made through one is seen by the other without any copy step.
            Return formationData2(152)
        End Get
        Set(ByVal value As Integer)
            formationData2(152) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po6 sits at 153.
    ''' </summary>
    Property Po6() As Integer
        Get
            Return formationData2(153)
        End Get
        Set(ByVal value As Integer)
            formationData2(153) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po7 sits at 147 + 7 = 154.
    ''' </summary>
    Property Po7() As Integer
        Get
            Return formationData2(154)
        End Get
        Set(ByVal value As Integer)
            formationData2(154) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po8 sits at 155.
    ''' </summary>
    Property Po8() As Integer
        Get
            Return formationData2(155)
        End Get
        Set(ByVal value As Integer)
            formationData2(155) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po9 sits at 147 + 9 = 156.
    ''' </summary>
    Property Po9() As Integer
        Get
            Return formationData2(156)
        End Get
        Set(ByVal value As Integer)
            formationData2(156) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po10 sits at 157. The two-digit members follow the same rule, so Po10 is 147 + 10.
    ''' </summary>
    Property Po10() As Integer
        Get
            Return formationData2(157)
        End Get
        Set(ByVal value As Integer)
            formationData2(157) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po11 sits at 158.
    ''' </summary>
    Property Po11() As Integer
        Get
            Return formationData2(158)
        End Get
        Set(ByVal value As Integer)
            formationData2(158) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po12 sits at 159.
    ''' </summary>
    Property Po12() As Integer
        Get
            Return formationData2(159)
        End Get
        Set(ByVal value As Integer)
            formationData2(159) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po13 sits at 147 + 13 = 160.
    ''' </summary>
    Property Po13() As Integer
        Get
            Return formationData2(160)
        End Get
        Set(ByVal value As Integer)
            formationData2(160) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po14 sits at 161.
    ''' </summary>
    Property Po14() As Integer
        Get
            Return formationData2(161)
        End Get
        Set(ByVal value As Integer)
            formationData2(161) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po15 sits at 162.
    ''' </summary>
    Property Po15() As Integer
        Get
            Return formationData2(162)
        End Get
        Set(ByVal value As Integer)
            formationData2(162) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po16 sits at 163 and ends the first half of the run of 32. Po17 opens the second half at
    ''' 164.
    ''' </summary>
    Property Po16() As Integer
        Get
            Return formationData2(163)
        End Get
        Set(ByVal value As Integer)
            formationData2(163) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po17 sits at 147 + 17 = 164.
    ''' </summary>
    Property Po17() As Integer
        Get
            Return formationData2(164)
        End Get
        Set(ByVal value As Integer)
            formationData2(164) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po18 sits at 165.
    ''' </summary>
    Property Po18() As Integer
        Get
            Return formationData2(165)
        End Get
        Set(ByVal value As Integer)
            formationData2(165) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po19 sits at 166.
    ''' </summary>
    Property Po19() As Integer
        Get
            Return formationData2(166)
        End Get
        Set(ByVal value As Integer)
            formationData2(166) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po20 sits at 147 + 20 = 167.
    ''' </summary>
    Property Po20() As Integer
        Get
            Return formationData2(167)
        End Get
        Set(ByVal value As Integer)
            formationData2(167) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po21 sits at 168.
    ''' </summary>
    Property Po21() As Integer
        Get
            Return formationData2(168)
        End Get
        Set(ByVal value As Integer)
            formationData2(168) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po22 sits at 169.
    ''' </summary>
    Property Po22() As Integer
        Get
            Return formationData2(169)
        End Get
        Set(ByVal value As Integer)
            formationData2(169) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po23 sits at 170.
    ''' </summary>
    Property Po23() As Integer
        Get
            Return formationData2(170)
        End Get
        Set(ByVal value As Integer)
            formationData2(170) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po24 sits at 147 + 24 = 171.
    ''' </summary>
    Property Po24() As Integer
        Get
            Return formationData2(171)
        End Get
        Set(ByVal value As Integer)
            formationData2(171) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po25 sits at 172.
    ''' </summary>
    Property Po25() As Integer
        Get
            Return formationData2(172)
        End Get
        Set(ByVal value As Integer)
            formationData2(172) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po26 sits at 173.
    ''' </summary>
    Property Po26() As Integer
        Get
            Return formationData2(173)
        End Get
        Set(ByVal value As Integer)
            formationData2(173) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po27 sits at 174.
    ''' </summary>
    Property Po27() As Integer
        Get
            Return formationData2(174)
        End Get
        Set(ByVal value As Integer)
            formationData2(174) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po28 sits at 147 + 28 = 175.
    ''' </summary>
    Property Po28() As Integer
        Get
            Return formationData2(175)
        End Get
        Set(ByVal value As Integer)
            formationData2(175) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po29 sits at 176.
    ''' </summary>
    Property Po29() As Integer
        Get
            Return formationData2(176)
        End Get
        Set(ByVal value As Integer)
            formationData2(176) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po30 sits at 177.
    ''' </summary>
    Property Po30() As Integer
        Get
            Return formationData2(177)
        End Get
        Set(ByVal value As Integer)
            formationData2(177) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Po31 sits at 178, one byte below the last Po offset.
    ''' </summary>
    Property Po31() As Integer
        Get
            Return formationData2(178)
        End Get
        Set(ByVal value As Integer)
            formationData2(178) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Last of the Po run. Offsets 180 to 307 are not exposed, and they keep whatever bytes the
    ''' array already holds.
    ''' </summary>
    Property Po32() As Integer
        Get
            ' 179 is 147 + 32. A Po33 built by the same rule would land at 180, inside the range
            ' this class leaves untouched, so the rule stops at 32.
            Return formationData2(179)
        End Get
        Set(ByVal value As Integer)
            formationData2(179) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Offsets 308 to 326 form one contiguous run of single-byte options, from ModifierPlanJeuB to
    ''' Capitaine. Each is stored and returned as given, with no range check beyond CByte's 0 to
    ''' 255.
    ''' </summary>
    Property ModifierPlanJeuB() As Integer
        Get
            ' 308 is the first mapped byte after the untouched run that ends at 307. The four
            ' ModifierPlanJeu members take 308 to 311 in the order B, A, X, Y, which is not
            ' alphabetical.
            Return formationData2(308)
        End Get
        Set(ByVal value As Integer)
            formationData2(308) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' A sits at 309, one byte after B. If the indexes of A and B were swapped, each name would
    ''' edit the other's byte, and nothing here would detect it.
    ''' </summary>
    Property ModifierPlanJeuA() As Integer
        Get
            Return formationData2(309)
        End Get
        Set(ByVal value As Integer)
            formationData2(309) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' X sits at 310, the third of the four ModifierPlanJeu bytes.
    ''' </summary>
    Property ModifierPlanJeuX() As Integer
        Get
            Return formationData2(310)
        End Get
        Set(ByVal value As Integer)
            formationData2(310) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Y sits at 311, the last of the four. The next byte, 312, belongs to DebordAC.
    ''' </summary>
    Property ModifierPlanJeuY() As Integer
        Get
            Return formationData2(311)
        End Get
        Set(ByVal value As Integer)
            formationData2(311) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' DebordAC sits at 312, between the ModifierPlanJeu group and the JoueurMontantAtt group, with
    ''' no spare byte on either side.
    ''' </summary>
    Property DebordAC() As Integer
        Get
            Return formationData2(312)
        End Get
        Set(ByVal value As Integer)
            formationData2(312) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' The three JoueurMontantAtt members take 313, 314 and 315, so JoueurMontantAttN is at 312 +
    ''' N. For N = 1 that gives 313.
    ''' </summary>
    Property JoueurMontantAtt1() As Integer
        Get
            Return formationData2(313)
        End Get
        Set(ByVal value As Integer)
            formationData2(313) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' N = 2 gives 312 + 2 = 314.
    ''' </summary>
    Property JoueurMontantAtt2() As Integer
        Get
            Return formationData2(314)
        End Get
        Set(ByVal value As Integer)
            formationData2(314) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' N = 3 gives 315, the last of the three numbered members.
    ''' </summary>
    Property JoueurMontantAtt3() As Integer
        Get
            Return formationData2(315)
        End Get
        Set(ByVal value As Integer)
            formationData2(315) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' SupportManetteMPJ sits at 316, directly after the JoueurMontantAtt group.
    ''' </summary>
    Property SupportManetteMPJ() As Integer
        Get
            Return formationData2(316)
        End Get
        Set(ByVal value As Integer)
            formationData2(316) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' SupportManetteChgtAD sits at 317, the next byte.
    ''' </summary>
    Property SupportManetteChgtAD() As Integer
        Get
            Return formationData2(317)
        End Get
        Set(ByVal value As Integer)
            formationData2(317) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' ChgtADMatchAuto sits at 318.
    ''' </summary>
    Property ChgtADMatchAuto() As Integer
        Get
            Return formationData2(318)
        End Get
        Set(ByVal value As Integer)
            formationData2(318) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' This is a separate byte at 319, not a bit inside 318, so setting either of the two
    ''' ChgtADMatchAuto members never changes the other.
    ''' </summary>
    Property ChgtADMatchAutoChangeFormation() As Integer
        Get
            Return formationData2(319)
        End Get
        Set(ByVal value As Integer)
            formationData2(319) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' FKL, FKS and FK2 take 320, 321 and 322 in that order.
    ''' </summary>
    Property FKL() As Integer
        Get
            Return formationData2(320)
        End Get
        Set(ByVal value As Integer)
            formationData2(320) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' FKS sits at 321.
    ''' </summary>
    Property FKS() As Integer
        Get
            Return formationData2(321)
        End Get
        Set(ByVal value As Integer)
            formationData2(321) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' FK2 sits at 322, the last of the FK group.
    ''' </summary>
    Property FK2() As Integer
        Get
            Return formationData2(322)
        End Get
        Set(ByVal value As Integer)
            formationData2(322) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' CKL at 323 and CKR at 324 are adjacent and written on their own.
    ''' </summary>
    Property CKL() As Integer
        Get
            Return formationData2(323)
        End Get
        Set(ByVal value As Integer)
            formationData2(323) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' CKR sits at 324.
    ''' </summary>
    Property CKR() As Integer
        Get
            Return formationData2(324)
        End Get
        Set(ByVal value As Integer)
            formationData2(324) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Penalties sits at 325, one byte before Capitaine.
    ''' </summary>
    Property Penalties() As Integer
        Get
            Return formationData2(325)
        End Get
        Set(ByVal value As Integer)
            formationData2(325) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Offset 326 closes the option run. The main formation block starts at the next byte, 327.
    ''' </summary>
    Property Capitaine() As Integer
        Get
            ' The position rule X = 324 + 2n gives 326 for n = 1, which is this byte. That is why
            ' the rule holds only for players 2 to 11 and cannot be stretched to the GK slot.
            Return formationData2(326)
        End Get
        Set(ByVal value As Integer)
            formationData2(326) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Start of the main formation block, which covers 327 to 406. The same layout is repeated for
    ''' PA at 409 to 488 and for PB at 491 to 570. Each copy is shifted by 82 bytes, so a member at
    ''' main offset k sits at k + 82 in PA and at k + 164 in PB. For example, 327 maps to 409 and
    ''' 491. A field added to one block needs the matching offsets in the other two. This member has
    ''' no setter, so this class never changes byte 327.
    ''' </summary>
    ReadOnly Property PlayerPositionGKXY() As Integer
        Get
            ' The GK entry is a single byte at 327, while every other slot has an X byte and a Y
            ' byte. Code that loops over slots 1 to 11 with the pair rule would read the wrong
            ' bytes for slot 1.
            Return formationData2(327)
        End Get
    End Property

    ''' <summary>
    ''' Positions 2 to 11 are stored as X then Y pairs. Player n has X at 324 + 2n and Y at 325 +
    ''' 2n: player 2 is 328 and 329, and player 11 is 346 and 347. Each coordinate is a single byte,
    ''' 0 to 255.
    ''' </summary>
    Property PlayerPosition2X() As Integer
        Get
            ' For n = 2, X is at 324 + 4 = 328. Writing X leaves Y at 329 untouched, so moving a
            ' player on both axes takes two setter calls.
            Return formationData2(328)
        End Get
        Set(ByVal value As Integer)
            ' Only the main copy changes. The PA and PB copies of this value, at 410 and 492, keep
            ' whatever they held before.
            formationData2(328) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' For n = 2, Y is at 325 + 4 = 329.
    ''' </summary>
    Property PlayerPosition2Y() As Integer
        Get
            Return formationData2(329)
        End Get
        Set(ByVal value As Integer)
            formationData2(329) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Player 3's X sits at 330. Its PA and PB twins are 330 + 82 = 412 and 330 + 164 = 494.
    ''' </summary>
    Property PlayerPosition3X() As Integer
        Get
            Return formationData2(330)
        End Get
        Set(ByVal value As Integer)
            formationData2(330) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Player 3's Y sits at 325 + 6 = 331.
    ''' </summary>
    Property PlayerPosition3Y() As Integer
        Get
            Return formationData2(331)
        End Get
        Set(ByVal value As Integer)
            formationData2(331) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Player 4's X sits at 324 + 8 = 332.
    ''' </summary>
    Property PlayerPosition4X() As Integer
        Get
            Return formationData2(332)
        End Get
        Set(ByVal value As Integer)
            formationData2(332) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Player 4's Y sits at 333.
    ''' </summary>
    Property PlayerPosition4Y() As Integer
        Get
            Return formationData2(333)
        End Get
        Set(ByVal value As Integer)
            formationData2(333) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Player 5's X sits at 334, with twins at 416 in PA and 498 in PB.
    ''' </summary>
    Property PlayerPosition5X() As Integer
        Get
            Return formationData2(334)
        End Get
        Set(ByVal value As Integer)
            formationData2(334) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Player 5's Y sits at 335.
    ''' </summary>
    Property PlayerPosition5Y() As Integer
        Get
            Return formationData2(335)
        End Get
        Set(ByVal value As Integer)
            formationData2(335) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Player 6's X sits at 324 + 12 = 336.
    ''' </summary>
    Property PlayerPosition6X() As Integer
        Get
            Return formationData2(336)
        End Get
        Set(ByVal value As Integer)
            formationData2(336) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Player 6's Y sits at 337.
    ''' </summary>
    Property PlayerPosition6Y() As Integer
        Get
            Return formationData2(337)
        End Get
        Set(ByVal value As Integer)
            formationData2(337) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Player 7's X sits at 338.
    ''' </summary>
    Property PlayerPosition7X() As Integer
        Get
            Return formationData2(338)
        End Get
        Set(ByVal value As Integer)
            formationData2(338) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Player 7's Y sits at 325 + 14 = 339.
    ''' </summary>
    Property PlayerPosition7Y() As Integer
        Get
            Return formationData2(339)
        End Get
        Set(ByVal value As Integer)
            formationData2(339) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Player 8's X sits at 324 + 16 = 340.
    ''' </summary>
    Property PlayerPosition8X() As Integer
        Get
            Return formationData2(340)
        End Get
        Set(ByVal value As Integer)
            formationData2(340) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Player 8's Y sits at 341.
    ''' </summary>
    Property PlayerPosition8Y() As Integer
        Get
            Return formationData2(341)
        End Get
        Set(ByVal value As Integer)
            formationData2(341) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Player 9's X sits at 342.
    ''' </summary>
    Property PlayerPosition9X() As Integer
        Get
            Return formationData2(342)
        End Get
        Set(ByVal value As Integer)
            formationData2(342) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Player 9's Y sits at 343.
    ''' </summary>
    Property PlayerPosition9Y() As Integer
        Get
            Return formationData2(343)
        End Get
        Set(ByVal value As Integer)
            formationData2(343) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Player 10's X sits at 324 + 20 = 344.
    ''' </summary>
    Property PlayerPosition10X() As Integer
        Get
            Return formationData2(344)
        End Get
        Set(ByVal value As Integer)
            formationData2(344) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Player 10's Y sits at 345.
    ''' </summary>
    Property PlayerPosition10Y() As Integer
        Get
            Return formationData2(345)
        End Get
        Set(ByVal value As Integer)
            formationData2(345) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Player 11's X sits at 346, with twins at 428 in PA and 510 in PB.
    ''' </summary>
    Property PlayerPosition11X() As Integer
        Get
            Return formationData2(346)
        End Get
        Set(ByVal value As Integer)
            formationData2(346) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' 347 is the last position byte. The per-slot run starts at the very next byte, 348, so a new
    ''' position member cannot be added here without moving into that run.
    ''' </summary>
    Property PlayerPosition11Y() As Integer
        Get
            Return formationData2(347)
        End Get
        Set(ByVal value As Integer)
            formationData2(347) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Eleven one-byte values follow, one per slot in the same order as the positions: GK at 348,
    ''' then players 2 to 11 at 349 to 358.
    ''' </summary>
    Property PlayerPositionGK() As Integer
        Get
            ' With GK counted as slot 1, the per-slot byte for slot n is at 347 + n. GK is 348,
            ' and player 5 is 352.
            Return formationData2(348)
        End Get
        Set(ByVal value As Integer)
            formationData2(348) = CByte(value)
        End Set
    End Property

    Property PlayerPosition2() As Integer
        Get
            ' Slot 2 sits at 347 + 2 = 349.
            Return formationData2(349)
        End Get
        Set(ByVal value As Integer)
            formationData2(349) = CByte(value)
        End Set
    End Property

    Property PlayerPosition3() As Integer
        Get
            ' Slot 3 sits at 350.
            Return formationData2(350)
        End Get
        Set(ByVal value As Integer)
            formationData2(350) = CByte(value)
        End Set
    End Property

    Property PlayerPosition4() As Integer
        Get
            ' Slot 4 sits at 351.
            Return formationData2(351)
        End Get
        Set(ByVal value As Integer)
            formationData2(351) = CByte(value)
        End Set
    End Property

    Property PlayerPosition5() As Integer
        Get
            ' Slot 5 sits at 352.
            Return formationData2(352)
        End Get
        Set(ByVal value As Integer)
            formationData2(352) = CByte(value)
        End Set
    End Property

    Property PlayerPosition6() As Integer
        Get
            ' Slot 6 sits at 353.
            Return formationData2(353)
        End Get
        Set(ByVal value As Integer)
            formationData2(353) = CByte(value)
        End Set
    End Property

    Property PlayerPosition7() As Integer
        Get
            ' Slot 7 sits at 354.
            Return formationData2(354)
        End Get
        Set(ByVal value As Integer)
            formationData2(354) = CByte(value)
        End Set
    End Property

    Property PlayerPosition8() As Integer
        Get
            ' Slot 8 sits at 355.
            Return formationData2(355)
        End Get
        Set(ByVal value As Integer)
            formationData2(355) = CByte(value)
        End Set
    End Property

    Property PlayerPosition9() As Integer
        Get
            ' Slot 9 sits at 356.
            Return formationData2(356)
        End Get
        Set(ByVal value As Integer)
            formationData2(356) = CByte(value)
        End Set
    End Property

    Property PlayerPosition10() As Integer
        Get
            ' Slot 10 sits at 357.
            Return formationData2(357)
        End Get
        Set(ByVal value As Integer)
            formationData2(357) = CByte(value)
        End Set
    End Property

    Property PlayerPosition11() As Integer
        Get
            ' Slot 11 sits at 347 + 11 = 358, which ends the per-slot run. Attack arrows begin at
            ' 359.
            Return formationData2(358)
        End Get
        Set(ByVal value As Integer)
            formationData2(358) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Eleven attack-arrow bytes at 359 to 369, in the same slot order. The defence arrows follow
    ''' directly at 370.
    ''' </summary>
    Property AttackArrowGK() As Integer
        Get
            ' With GK as slot 1, the attack arrow for slot n is at 358 + n. For player 7 that
            ' gives 365.
            Return formationData2(359)
        End Get
        Set(ByVal value As Integer)
            formationData2(359) = CByte(value)
        End Set
    End Property

    Property AttackArrow2() As Integer
        Get
            ' Slot 2's attack arrow sits at 360.
            Return formationData2(360)
        End Get
        Set(ByVal value As Integer)
            formationData2(360) = CByte(value)
        End Set
    End Property

    Property AttackArrow3() As Integer
        Get
            ' Slot 3's attack arrow sits at 361.
            Return formationData2(361)
        End Get
        Set(ByVal value As Integer)
            formationData2(361) = CByte(value)
        End Set
    End Property

    Property AttackArrow4() As Integer
        Get
            ' Slot 4's attack arrow sits at 362.
            Return formationData2(362)
        End Get
        Set(ByVal value As Integer)
            formationData2(362) = CByte(value)
        End Set
    End Property

    Property AttackArrow5() As Integer
        Get
            ' Slot 5's attack arrow sits at 363.
            Return formationData2(363)
        End Get
        Set(ByVal value As Integer)
            formationData2(363) = CByte(value)
        End Set
    End Property

    Property AttackArrow6() As Integer
        Get
            ' Slot 6's attack arrow sits at 364.
            Return formationData2(364)
        End Get
        Set(ByVal value As Integer)
            formationData2(364) = CByte(value)
        End Set
    End Property

    Property AttackArrow7() As Integer
        Get
            ' Slot 7's attack arrow sits at 358 + 7 = 365.
            Return formationData2(365)
        End Get
        Set(ByVal value As Integer)
            formationData2(365) = CByte(value)
        End Set
    End Property

    Property AttackArrow8() As Integer
        Get
            ' Slot 8's attack arrow sits at 366.
            Return formationData2(366)
        End Get
        Set(ByVal value As Integer)
            formationData2(366) = CByte(value)
        End Set
    End Property

    Property AttackArrow9() As Integer
        Get
            ' Slot 9's attack arrow sits at 367.
            Return formationData2(367)
        End Get
        Set(ByVal value As Integer)
            formationData2(367) = CByte(value)
        End Set
    End Property

    Property AttackArrow10() As Integer
        Get
            ' Slot 10's attack arrow sits at 368.
            Return formationData2(368)
        End Get
        Set(ByVal value As Integer)
            formationData2(368) = CByte(value)
        End Set
    End Property

    Property AttackArrow11() As Integer
        Get
            ' Slot 11's attack arrow sits at 369. The defence run starts at 370 with no gap.
            Return formationData2(369)
        End Get
        Set(ByVal value As Integer)
            formationData2(369) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Eleven defence-arrow bytes at 370 to 380. Offsets 381 to 403 in this block are not exposed.
    ''' </summary>
    Property DefenceArrowGK() As Integer
        Get
            ' With GK as slot 1, the defence arrow for slot n is at 369 + n. For player 4 that
            ' gives 373.
            Return formationData2(370)
        End Get
        Set(ByVal value As Integer)
            formationData2(370) = CByte(value)
        End Set
    End Property

    Property DefenceArrow2() As Integer
        Get
            ' Slot 2's defence arrow sits at 371.
            Return formationData2(371)
        End Get
        Set(ByVal value As Integer)
            formationData2(371) = CByte(value)
        End Set
    End Property

    Property DefenceArrow3() As Integer
        Get
            ' Slot 3's defence arrow sits at 372.
            Return formationData2(372)
        End Get
        Set(ByVal value As Integer)
            formationData2(372) = CByte(value)
        End Set
    End Property

    Property DefenceArrow4() As Integer
        Get
            ' Slot 4's defence arrow sits at 369 + 4 = 373.
            Return formationData2(373)
        End Get
        Set(ByVal value As Integer)
            formationData2(373) = CByte(value)
        End Set
    End Property

    Property DefenceArrow5() As Integer
        Get
            ' Slot 5's defence arrow sits at 374.
            Return formationData2(374)
        End Get
        Set(ByVal value As Integer)
            formationData2(374) = CByte(value)
        End Set
    End Property

    Property DefenceArrow6() As Integer
        Get
            ' Slot 6's defence arrow sits at 375.
            Return formationData2(375)
        End Get
        Set(ByVal value As Integer)
            formationData2(375) = CByte(value)
        End Set
    End Property

    Property DefenceArrow7() As Integer
        Get
            ' Slot 7's defence arrow sits at 376.
            Return formationData2(376)
        End Get
        Set(ByVal value As Integer)
            formationData2(376) = CByte(value)
        End Set
    End Property

    Property DefenceArrow8() As Integer
        Get
            ' Slot 8's defence arrow sits at 377.
            Return formationData2(377)
        End Get
        Set(ByVal value As Integer)
            formationData2(377) = CByte(value)
        End Set
    End Property

    Property DefenceArrow9() As Integer
        Get
            ' Slot 9's defence arrow sits at 378.
            Return formationData2(378)
        End Get
        Set(ByVal value As Integer)
            formationData2(378) = CByte(value)
        End Set
    End Property

    Property DefenceArrow10() As Integer
        Get
            ' Slot 10's defence arrow sits at 379.
            Return formationData2(379)
        End Get
        Set(ByVal value As Integer)
            formationData2(379) = CByte(value)
        End Set
    End Property

    Property DefenceArrow11() As Integer
        Get
            ' 380 ends the defence run. The next byte this class maps is 404.
            Return formationData2(380)
        End Get
        Set(ByVal value As Integer)
            formationData2(380) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Offset 404. Byte 405 between this and StrategieEquipeHorsJeu is not exposed, and writes here
    ''' do not touch it.
    ''' </summary>
    Property StrategieEquipeLigneArriere() As Integer
        Get
            ' Its twins are 404 + 82 = 486 in PA and 404 + 164 = 568 in PB, and setting this
            ' member changes neither of them.
            Return formationData2(404)
        End Get
        Set(ByVal value As Integer)
            formationData2(404) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Offset 406 is the last mapped byte of the main block. Bytes 407 and 408 are not exposed, and
    ''' the PA block begins at 409.
    ''' </summary>
    Property StrategieEquipeHorsJeu() As Integer
        Get
            ' Its twins are 406 + 82 = 488 and 406 + 164 = 570. The PB twin is the highest index
            ' anywhere in the class.
            Return formationData2(406)
        End Get
        Set(ByVal value As Integer)
            formationData2(406) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' PA copy of the main block, at main offset + 82. Like the main block's 327, byte 409 has no
    ''' setter.
    ''' </summary>
    ReadOnly Property PlayerPositionGKXYPA() As Integer
        Get
            ' 409 is 327 + 82. Reading it changes nothing, and no member in this class writes it.
            Return formationData2(409)
        End Get
    End Property

    Property PlayerPosition2XPA() As Integer
        Get
            ' 410 is 328 + 82. In PA, player n has X at 406 + 2n and Y at 407 + 2n.
            Return formationData2(410)
        End Get
        Set(ByVal value As Integer)
            ' Only the PA copy changes. 328 in the main block and 492 in PB stay as they were, so
            ' the three copies drift apart unless each one is set.
            formationData2(410) = CByte(value)
        End Set
    End Property

    Property PlayerPosition2YPA() As Integer
        Get
            ' For n = 2, Y is at 407 + 4 = 411.
            Return formationData2(411)
        End Get
        Set(ByVal value As Integer)
            formationData2(411) = CByte(value)
        End Set
    End Property

    Property PlayerPosition3XPA() As Integer
        Get
            ' Player 3's X in PA is 406 + 6 = 412.
            Return formationData2(412)
        End Get
        Set(ByVal value As Integer)
            formationData2(412) = CByte(value)
        End Set
    End Property

    Property PlayerPosition3YPA() As Integer
        Get
            Return formationData2(413)
        End Get
        Set(ByVal value As Integer)
            formationData2(413) = CByte(value)
        End Set
    End Property

    Property PlayerPosition4XPA() As Integer
        Get
            ' Player 4's X in PA is 414.
            Return formationData2(414)
        End Get
        Set(ByVal value As Integer)
            formationData2(414) = CByte(value)
        End Set
    End Property

    Property PlayerPosition4YPA() As Integer
        Get
            Return formationData2(415)
        End Get
        Set(ByVal value As Integer)
            formationData2(415) = CByte(value)
        End Set
    End Property

    Property PlayerPosition5XPA() As Integer
        Get
            ' Player 5's X in PA is 416, which is 334 + 82.
            Return formationData2(416)
        End Get
        Set(ByVal value As Integer)
            formationData2(416) = CByte(value)
        End Set
    End Property

    Property PlayerPosition5YPA() As Integer
        Get
            Return formationData2(417)
        End Get
        Set(ByVal value As Integer)
            formationData2(417) = CByte(value)
        End Set
    End Property

    Property PlayerPosition6XPA() As Integer
        Get
            ' Player 6's X in PA is 418.
            Return formationData2(418)
        End Get
        Set(ByVal value As Integer)
            formationData2(418) = CByte(value)
        End Set
    End Property

    Property PlayerPosition6YPA() As Integer
        Get
            Return formationData2(419)
        End Get
        Set(ByVal value As Integer)
            formationData2(419) = CByte(value)
        End Set
    End Property

    Property PlayerPosition7XPA() As Integer
        Get
            ' Player 7's X in PA is 420.
            Return formationData2(420)
        End Get
        Set(ByVal value As Integer)
            formationData2(420) = CByte(value)
        End Set
    End Property

    Property PlayerPosition7YPA() As Integer
        Get
            Return formationData2(421)
        End Get
        Set(ByVal value As Integer)
            formationData2(421) = CByte(value)
        End Set
    End Property

    Property PlayerPosition8XPA() As Integer
        Get
            ' Player 8's X in PA is 422.
            Return formationData2(422)
        End Get
        Set(ByVal value As Integer)
            formationData2(422) = CByte(value)
        End Set
    End Property

    Property PlayerPosition8YPA() As Integer
        Get
            Return formationData2(423)
        End Get
        Set(ByVal value As Integer)
            formationData2(423) = CByte(value)
        End Set
    End Property

    Property PlayerPosition9XPA() As Integer
        Get
            ' Player 9's X in PA is 424.
            Return formationData2(424)
        End Get
        Set(ByVal value As Integer)
            formationData2(424) = CByte(value)
        End Set
    End Property

    Property PlayerPosition9YPA() As Integer
        Get
            Return formationData2(425)
        End Get
        Set(ByVal value As Integer)
            formationData2(425) = CByte(value)
        End Set
    End Property

    Property PlayerPosition10XPA() As Integer
        Get
            ' Player 10's X in PA is 426.
            Return formationData2(426)
        End Get
        Set(ByVal value As Integer)
            formationData2(426) = CByte(value)
        End Set
    End Property

    Property PlayerPosition10YPA() As Integer
        Get
            Return formationData2(427)
        End Get
        Set(ByVal value As Integer)
            formationData2(427) = CByte(value)
        End Set
    End Property

    Property PlayerPosition11XPA() As Integer
        Get
            ' Player 11's X in PA is 406 + 22 = 428.
            Return formationData2(428)
        End Get
        Set(ByVal value As Integer)
            formationData2(428) = CByte(value)
        End Set
    End Property

    Property PlayerPosition11YPA() As Integer
        Get
            ' 429 is the last PA position byte and matches 347 + 82 in the main block.
            Return formationData2(429)
        End Get
        Set(ByVal value As Integer)
            formationData2(429) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' 348 + 82. The eleven PA per-slot bytes run from 430 to 440, in the same slot order as the
    ''' main block.
    ''' </summary>
    Property PlayerPositionGKPA() As Integer
        Get
            Return formationData2(430)
        End Get
        Set(ByVal value As Integer)
            formationData2(430) = CByte(value)
        End Set
    End Property

    Property PlayerPosition2PA() As Integer
        Get
            ' In PA, the per-slot byte for slot n is at 429 + n, so player 2 is 431.
            Return formationData2(431)
        End Get
        Set(ByVal value As Integer)
            formationData2(431) = CByte(value)
        End Set
    End Property

    Property PlayerPosition3PA() As Integer
        Get
            Return formationData2(432)
        End Get
        Set(ByVal value As Integer)
            formationData2(432) = CByte(value)
        End Set
    End Property

    Property PlayerPosition4PA() As Integer
        Get
            Return formationData2(433)
        End Get
        Set(ByVal value As Integer)
            formationData2(433) = CByte(value)
        End Set
    End Property

    Property PlayerPosition5PA() As Integer
        Get
            Return formationData2(434)
        End Get
        Set(ByVal value As Integer)
            formationData2(434) = CByte(value)
        End Set
    End Property

    Property PlayerPosition6PA() As Integer
        Get
            Return formationData2(435)
        End Get
        Set(ByVal value As Integer)
            formationData2(435) = CByte(value)
        End Set
    End Property

    Property PlayerPosition7PA() As Integer
        Get
            Return formationData2(436)
        End Get
        Set(ByVal value As Integer)
            formationData2(436) = CByte(value)
        End Set
    End Property

    Property PlayerPosition8PA() As Integer
        Get
            Return formationData2(437)
        End Get
        Set(ByVal value As Integer)
            formationData2(437) = CByte(value)
        End Set
    End Property

    Property PlayerPosition9PA() As Integer
        Get
            Return formationData2(438)
        End Get
        Set(ByVal value As Integer)
            formationData2(438) = CByte(value)
        End Set
    End Property

    Property PlayerPosition10PA() As Integer
        Get
            Return formationData2(439)
        End Get
        Set(ByVal value As Integer)
            formationData2(439) = CByte(value)
        End Set
    End Property

    Property PlayerPosition11PA() As Integer
        Get
            ' 440 is 358 + 82 and ends the PA per-slot run.
            Return formationData2(440)
        End Get
        Set(ByVal value As Integer)
            formationData2(440) = CByte(value)
        End Set
    End Property

    Property AttackArrowGKPA() As Integer
        Get
            ' 441 is 359 + 82. In PA, the attack arrow for slot n is at 440 + n, so player 6 is
            ' 446.
            Return formationData2(441)
        End Get
        Set(ByVal value As Integer)
            formationData2(441) = CByte(value)
        End Set
    End Property

    Property AttackArrow2PA() As Integer
        Get
            Return formationData2(442)
        End Get
        Set(ByVal value As Integer)
            formationData2(442) = CByte(value)
        End Set
    End Property

    Property AttackArrow3PA() As Integer
        Get
            Return formationData2(443)
        End Get
        Set(ByVal value As Integer)
            formationData2(443) = CByte(value)
        End Set
    End Property

    Property AttackArrow4PA() As Integer
        Get
            Return formationData2(444)
        End Get
        Set(ByVal value As Integer)
            formationData2(444) = CByte(value)
        End Set
    End Property

    Property AttackArrow5PA() As Integer
        Get
            Return formationData2(445)
        End Get
        Set(ByVal value As Integer)
            formationData2(445) = CByte(value)
        End Set
    End Property

    Property AttackArrow6PA() As Integer
        Get
            Return formationData2(446)
        End Get
        Set(ByVal value As Integer)
            formationData2(446) = CByte(value)
        End Set
    End Property

    Property AttackArrow7PA() As Integer
        Get
            Return formationData2(447)
        End Get
        Set(ByVal value As Integer)
            formationData2(447) = CByte(value)
        End Set
    End Property

    Property AttackArrow8PA() As Integer
        Get
            Return formationData2(448)
        End Get
        Set(ByVal value As Integer)
            formationData2(448) = CByte(value)
        End Set
    End Property

    Property AttackArrow9PA() As Integer
        Get
            Return formationData2(449)
        End Get
        Set(ByVal value As Integer)
            formationData2(449) = CByte(value)
        End Set
    End Property

    Property AttackArrow10PA() As Integer
        Get
            Return formationData2(450)
        End Get
        Set(ByVal value As Integer)
            formationData2(450) = CByte(value)
        End Set
    End Property

    Property AttackArrow11PA() As Integer
        Get
            ' 451 ends the PA attack run. The PA defence arrows follow at 452.
            Return formationData2(451)
        End Get
        Set(ByVal value As Integer)
            formationData2(451) = CByte(value)
        End Set
    End Property

    Property DefenceArrowGKPA() As Integer
        Get
            ' 452 is 370 + 82. In PA, the defence arrow for slot n is at 451 + n, so player 9 is
            ' 460.
            Return formationData2(452)
        End Get
        Set(ByVal value As Integer)
            formationData2(452) = CByte(value)
        End Set
    End Property

    Property DefenceArrow2PA() As Integer
        Get
            Return formationData2(453)
        End Get
        Set(ByVal value As Integer)
            formationData2(453) = CByte(value)
        End Set
    End Property

    Property DefenceArrow3PA() As Integer
        Get
            Return formationData2(454)
        End Get
        Set(ByVal value As Integer)
            formationData2(454) = CByte(value)
        End Set
    End Property

    Property DefenceArrow4PA() As Integer
        Get
            Return formationData2(455)
        End Get
        Set(ByVal value As Integer)
            formationData2(455) = CByte(value)
        End Set
    End Property

    Property DefenceArrow5PA() As Integer
        Get
            Return formationData2(456)
        End Get
        Set(ByVal value As Integer)
            formationData2(456) = CByte(value)
        End Set
    End Property

    Property DefenceArrow6PA() As Integer
        Get
            Return formationData2(457)
        End Get
        Set(ByVal value As Integer)
            formationData2(457) = CByte(value)
        End Set
    End Property

    Property DefenceArrow7PA() As Integer
        Get
            Return formationData2(458)
        End Get
        Set(ByVal value As Integer)
            formationData2(458) = CByte(value)
        End Set
    End Property

    Property DefenceArrow8PA() As Integer
        Get
            Return formationData2(459)
        End Get
        Set(ByVal value As Integer)
            formationData2(459) = CByte(value)
        End Set
    End Property

    Property DefenceArrow9PA() As Integer
        Get
            Return formationData2(460)
        End Get
        Set(ByVal value As Integer)
            formationData2(460) = CByte(value)
        End Set
    End Property

    Property DefenceArrow10PA() As Integer
        Get
            Return formationData2(461)
        End Get
        Set(ByVal value As Integer)
            formationData2(461) = CByte(value)
        End Set
    End Property

    Property DefenceArrow11PA() As Integer
        Get
            ' 462 closes the PA defence run. Bytes 463 to 485 match the main block's unmapped 381
            ' to 403 and are left as they are.
            Return formationData2(462)
        End Get
        Set(ByVal value As Integer)
            formationData2(462) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' 404 + 82. As in the main block, byte 487 is skipped and the companion value sits two bytes
    ''' later at 488.
    ''' </summary>
    Property StrategieEquipeLigneArrierePA() As Integer
        Get
            Return formationData2(486)
        End Get
        Set(ByVal value As Integer)
            ' The write reaches 486 alone and leaves 487 and 488 unchanged. 488 has its own member
            ' below.
            formationData2(486) = CByte(value)
        End Set
    End Property

    Property StrategieEquipeHorsJeuPA() As Integer
        Get
            ' 488 is the last mapped PA byte. 489 and 490 lie between the PA and PB blocks, and no
            ' member reads or writes them.
            Return formationData2(488)
        End Get
        Set(ByVal value As Integer)
            formationData2(488) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' PB copy of the main block, at main offset + 164. Byte 491 has no setter, like 327 and 409.
    ''' </summary>
    ReadOnly Property PlayerPositionGKXYPB() As Integer
        Get
            Return formationData2(491)
        End Get
    End Property

    Property PlayerPosition2XPB() As Integer
        Get
            ' 492 is 328 + 164. In PB, player n has X at 488 + 2n and Y at 489 + 2n, so player 2
            ' gives 492 and 493.
            Return formationData2(492)
        End Get
        Set(ByVal value As Integer)
            ' Only the PB copy changes. The main block's 328 and PA's 410 keep their values.
            formationData2(492) = CByte(value)
        End Set
    End Property

    Property PlayerPosition2YPB() As Integer
        Get
            Return formationData2(493)
        End Get
        Set(ByVal value As Integer)
            formationData2(493) = CByte(value)
        End Set
    End Property

    Property PlayerPosition3XPB() As Integer
        Get
            ' Player 3's X in PB is 488 + 6 = 494.
            Return formationData2(494)
        End Get
        Set(ByVal value As Integer)
            formationData2(494) = CByte(value)
        End Set
    End Property

    Property PlayerPosition3YPB() As Integer
        Get
            Return formationData2(495)
        End Get
        Set(ByVal value As Integer)
            formationData2(495) = CByte(value)
        End Set
    End Property

    Property PlayerPosition4XPB() As Integer
        Get
            Return formationData2(496)
        End Get
        Set(ByVal value As Integer)
            formationData2(496) = CByte(value)
        End Set
    End Property

    Property PlayerPosition4YPB() As Integer
        Get
            Return formationData2(497)
        End Get
        Set(ByVal value As Integer)
            formationData2(497) = CByte(value)
        End Set
    End Property

    Property PlayerPosition5XPB() As Integer
        Get
            ' Player 5's X in PB is 498, which is 334 + 164.
            Return formationData2(498)
        End Get
        Set(ByVal value As Integer)
            formationData2(498) = CByte(value)
        End Set
    End Property

    Property PlayerPosition5YPB() As Integer
        Get
            Return formationData2(499)
        End Get
        Set(ByVal value As Integer)
            formationData2(499) = CByte(value)
        End Set
    End Property

    Property PlayerPosition6XPB() As Integer
        Get
            Return formationData2(500)
        End Get
        Set(ByVal value As Integer)
            formationData2(500) = CByte(value)
        End Set
    End Property

    Property PlayerPosition6YPB() As Integer
        Get
            Return formationData2(501)
        End Get
        Set(ByVal value As Integer)
            formationData2(501) = CByte(value)
        End Set
    End Property

    Property PlayerPosition7XPB() As Integer
        Get
            Return formationData2(502)
        End Get
        Set(ByVal value As Integer)
            formationData2(502) = CByte(value)
        End Set
    End Property

    Property PlayerPosition7YPB() As Integer
        Get
            Return formationData2(503)
        End Get
        Set(ByVal value As Integer)
            formationData2(503) = CByte(value)
        End Set
    End Property

    Property PlayerPosition8XPB() As Integer
        Get
            Return formationData2(504)
        End Get
        Set(ByVal value As Integer)
            formationData2(504) = CByte(value)
        End Set
    End Property

    Property PlayerPosition8YPB() As Integer
        Get
            Return formationData2(505)
        End Get
        Set(ByVal value As Integer)
            formationData2(505) = CByte(value)
        End Set
    End Property

    Property PlayerPosition9XPB() As Integer
        Get
            Return formationData2(506)
        End Get
        Set(ByVal value As Integer)
            formationData2(506) = CByte(value)
        End Set
    End Property

    Property PlayerPosition9YPB() As Integer
        Get
            Return formationData2(507)
        End Get
        Set(ByVal value As Integer)
            formationData2(507) = CByte(value)
        End Set
    End Property

    Property PlayerPosition10XPB() As Integer
        Get
            Return formationData2(508)
        End Get
        Set(ByVal value As Integer)
            formationData2(508) = CByte(value)
        End Set
    End Property

    Property PlayerPosition10YPB() As Integer
        Get
            Return formationData2(509)
        End Get
        Set(ByVal value As Integer)
            formationData2(509) = CByte(value)
        End Set
    End Property

    Property PlayerPosition11XPB() As Integer
        Get
            ' Player 11's X in PB is 488 + 22 = 510.
            Return formationData2(510)
        End Get
        Set(ByVal value As Integer)
            formationData2(510) = CByte(value)
        End Set
    End Property

    Property PlayerPosition11YPB() As Integer
        Get
            ' 511 is 347 + 164, the last PB position byte.
            Return formationData2(511)
        End Get
        Set(ByVal value As Integer)
            formationData2(511) = CByte(value)
        End Set
    End Property

    Property PlayerPositionGKPB() As Integer
        Get
            ' In PB, the per-slot byte for slot n is at 511 + n. GK is 512 and player 11 is 522.
            Return formationData2(512)
        End Get
        Set(ByVal value As Integer)
            formationData2(512) = CByte(value)
        End Set
    End Property

    Property PlayerPosition2PB() As Integer
        Get
            Return formationData2(513)
        End Get
        Set(ByVal value As Integer)
            formationData2(513) = CByte(value)
        End Set
    End Property

    Property PlayerPosition3PB() As Integer
        Get
            Return formationData2(514)
        End Get
        Set(ByVal value As Integer)
            formationData2(514) = CByte(value)
        End Set
    End Property

    Property PlayerPosition4PB() As Integer
        Get
            Return formationData2(515)
        End Get
        Set(ByVal value As Integer)
            formationData2(515) = CByte(value)
        End Set
    End Property

    Property PlayerPosition5PB() As Integer
        Get
            Return formationData2(516)
        End Get
        Set(ByVal value As Integer)
            formationData2(516) = CByte(value)
        End Set
    End Property

    Property PlayerPosition6PB() As Integer
        Get
            Return formationData2(517)
        End Get
        Set(ByVal value As Integer)
            formationData2(517) = CByte(value)
        End Set
    End Property

    Property PlayerPosition7PB() As Integer
        Get
            Return formationData2(518)
        End Get
        Set(ByVal value As Integer)
            formationData2(518) = CByte(value)
        End Set
    End Property

    Property PlayerPosition8PB() As Integer
        Get
            Return formationData2(519)
        End Get
        Set(ByVal value As Integer)
            formationData2(519) = CByte(value)
        End Set
    End Property

    Property PlayerPosition9PB() As Integer
        Get
            Return formationData2(520)
        End Get
        Set(ByVal value As Integer)
            formationData2(520) = CByte(value)
        End Set
    End Property

    Property PlayerPosition10PB() As Integer
        Get
            Return formationData2(521)
        End Get
        Set(ByVal value As Integer)
            formationData2(521) = CByte(value)
        End Set
    End Property

    Property PlayerPosition11PB() As Integer
        Get
            ' 522 is 358 + 164 and ends the PB per-slot run.
            Return formationData2(522)
        End Get
        Set(ByVal value As Integer)
            formationData2(522) = CByte(value)
        End Set
    End Property

    Property AttackArrowGKPB() As Integer
        Get
            ' 523 is 359 + 164. In PB, the attack arrow for slot n is at 522 + n, so player 11 is
            ' 533.
            Return formationData2(523)
        End Get
        Set(ByVal value As Integer)
            formationData2(523) = CByte(value)
        End Set
    End Property

    Property AttackArrow2PB() As Integer
        Get
            Return formationData2(524)
        End Get
        Set(ByVal value As Integer)
            formationData2(524) = CByte(value)
        End Set
    End Property

    Property AttackArrow3PB() As Integer
        Get
            Return formationData2(525)
        End Get
        Set(ByVal value As Integer)
            formationData2(525) = CByte(value)
        End Set
    End Property

    Property AttackArrow4PB() As Integer
        Get
            Return formationData2(526)
        End Get
        Set(ByVal value As Integer)
            formationData2(526) = CByte(value)
        End Set
    End Property

    Property AttackArrow5PB() As Integer
        Get
            Return formationData2(527)
        End Get
        Set(ByVal value As Integer)
            formationData2(527) = CByte(value)
        End Set
    End Property

    Property AttackArrow6PB() As Integer
        Get
            Return formationData2(528)
        End Get
        Set(ByVal value As Integer)
            formationData2(528) = CByte(value)
        End Set
    End Property

    Property AttackArrow7PB() As Integer
        Get
            Return formationData2(529)
        End Get
        Set(ByVal value As Integer)
            formationData2(529) = CByte(value)
        End Set
    End Property

    Property AttackArrow8PB() As Integer
        Get
            Return formationData2(530)
        End Get
        Set(ByVal value As Integer)
            formationData2(530) = CByte(value)
        End Set
    End Property

    Property AttackArrow9PB() As Integer
        Get
            Return formationData2(531)
        End Get
        Set(ByVal value As Integer)
            formationData2(531) = CByte(value)
        End Set
    End Property

    Property AttackArrow10PB() As Integer
        Get
            Return formationData2(532)
        End Get
        Set(ByVal value As Integer)
            formationData2(532) = CByte(value)
        End Set
    End Property

    Property AttackArrow11PB() As Integer
        Get
            Return formationData2(533)
        End Get
        Set(ByVal value As Integer)
            formationData2(533) = CByte(value)
        End Set
    End Property

    Property DefenceArrowGKPB() As Integer
        Get
            ' 534 is 370 + 164. In PB, the defence arrow for slot n is at 533 + n, so player 11 is
            ' 544.
            Return formationData2(534)
        End Get
        Set(ByVal value As Integer)
            formationData2(534) = CByte(value)
        End Set
    End Property

    Property DefenceArrow2PB() As Integer
        Get
            Return formationData2(535)
        End Get
        Set(ByVal value As Integer)
            formationData2(535) = CByte(value)
        End Set
    End Property

    Property DefenceArrow3PB() As Integer
        Get
            Return formationData2(536)
        End Get
        Set(ByVal value As Integer)
            formationData2(536) = CByte(value)
        End Set
    End Property

    Property DefenceArrow4PB() As Integer
        Get
            Return formationData2(537)
        End Get
        Set(ByVal value As Integer)
            formationData2(537) = CByte(value)
        End Set
    End Property

    Property DefenceArrow5PB() As Integer
        Get
            Return formationData2(538)
        End Get
        Set(ByVal value As Integer)
            formationData2(538) = CByte(value)
        End Set
    End Property

    Property DefenceArrow6PB() As Integer
        Get
            Return formationData2(539)
        End Get
        Set(ByVal value As Integer)
            formationData2(539) = CByte(value)
        End Set
    End Property

    Property DefenceArrow7PB() As Integer
        Get
            Return formationData2(540)
        End Get
        Set(ByVal value As Integer)
            formationData2(540) = CByte(value)
        End Set
    End Property

    Property DefenceArrow8PB() As Integer
        Get
            Return formationData2(541)
        End Get
        Set(ByVal value As Integer)
            formationData2(541) = CByte(value)
        End Set
    End Property

    Property DefenceArrow9PB() As Integer
        Get
            Return formationData2(542)
        End Get
        Set(ByVal value As Integer)
            formationData2(542) = CByte(value)
        End Set
    End Property

    Property DefenceArrow10PB() As Integer
        Get
            Return formationData2(543)
        End Get
        Set(ByVal value As Integer)
            formationData2(543) = CByte(value)
        End Set
    End Property

    Property DefenceArrow11PB() As Integer
        Get
            ' 544 ends the PB defence run. Bytes 545 to 567 are not mapped, matching 381 to 403 in
            ' the main block.
            Return formationData2(544)
        End Get
        Set(ByVal value As Integer)
            formationData2(544) = CByte(value)
        End Set
    End Property

    Property StrategieEquipeLigneArrierePB() As Integer
        Get
            ' 568 is 404 + 164. Byte 569 is skipped, just as 405 and 487 are in the other two
            ' blocks.
            Return formationData2(568)
        End Get
        Set(ByVal value As Integer)
            formationData2(568) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Offset 570 is the highest index read or written anywhere in this class. It sets the 571-byte
    ''' minimum for the whole record.
    ''' </summary>
    Property StrategieEquipeHorsJeuPB() As Integer
        Get
            ' On an array shorter than 571 bytes this read fails, even though every member with a
            ' lower offset still works.
            Return formationData2(570)
        End Get
        Set(ByVal value As Integer)
            ' On an array of exactly 570 bytes, this index is one past the end. The write throws
            ' and no byte of the record changes.
            formationData2(570) = CByte(value)
        End Set
    End Property

End Class
