''' <summary>
''' Gives named integer access to single bytes of one formation record held in formationData, an
''' array the caller supplies through TeamByte. Every property except TeamByte reads or writes
''' exactly one byte at a fixed index. Nothing is decoded, cached or validated, so each change lands
''' straight in that array. The record must be loaded before any property is used and must span at
''' least 110 bytes, because the highest index used is 109. The used indexes fall into groups: 0–1
''' for the identifiers, 2–8 for FKL through Capitaine, 24–27 for the four ModifierPlanJeu values,
''' 56–63 for the style settings, and 79–109 for the player slots.
''' </summary>
Public Class Formation10DB


#Region "ID"
    ''' <summary>
    ''' The field is public and starts as an empty array, so any property access fails with an index
    ''' error until TeamByte has supplied a record. Outside code can also read or replace the array
    ''' directly, which is the only way to get the record back out.
    ''' </summary>
    Public formationData As Byte() = New Byte() {}
    Public Sub New()

    End Sub
    ''' <summary>
    ''' Keeps the caller's array reference rather than a copy, so every setter below edits that same
    ''' array and the caller sees each change with no save step. The property is write-only, so the
    ''' record is read back through formationData.
    ''' </summary>
    Public WriteOnly Property TeamByte() As Byte()
        Set(ByVal value As Byte())
            formationData = value
        End Set
    End Property
    ''' <summary>
    ''' The getter widens byte 0 to Integer, so the result is always 0 to 255.
    ''' </summary>
    Public Property TeamID() As Integer
        Get
            Return formationData(0)
        End Get
        Set(ByVal value As Integer)
            ' The value is narrowed to Byte on assignment, so anything outside 0 to 255 raises an
            ' overflow error under default integer checks instead of wrapping. No other byte of
            ' the record is affected.
            formationData(0) = value
        End Set
    End Property
    ''' <summary>
    ''' Byte 1 is kept as its own value beside TeamID at byte 0. No property here combines the two
    ''' into a 16-bit number.
    ''' </summary>
    Public Property IDActiv() As Integer
        Get
            Return formationData(1)
        End Get
        Set(ByVal value As Integer)
            formationData(1) = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' The four modifier bytes fill 24 to 27 in the order B, A, Y, X. Bytes 9 to 23, between
    ''' Capitaine and this block, are not reached by any property.
    ''' </summary>
    Public Property ModifierPlanJeuB() As Integer
        Get
            Return formationData(24)
        End Get
        Set(ByVal value As Integer)
            formationData(24) = value
        End Set
    End Property
    Public Property ModifierPlanJeuA() As Integer
        Get
            Return formationData(25)
        End Get
        Set(ByVal value As Integer)
            formationData(25) = value
        End Set
    End Property
    ''' <summary>
    ''' Y sits at 26, ahead of X at 27, the reverse of the order in which the coordinate runs below
    ''' store their axes.
    ''' </summary>
    Public Property ModifierPlanJeuY() As Integer
        Get
            Return formationData(26)
        End Get
        Set(ByVal value As Integer)
            formationData(26) = value
        End Set
    End Property
    ''' <summary>
    ''' X at 27 is the last byte of the modifier block. Bytes 28 to 55 are not exposed by any
    ''' property.
    ''' </summary>
    Public Property ModifierPlanJeuX() As Integer
        Get
            Return formationData(27)
        End Get
        Set(ByVal value As Integer)
            formationData(27) = value
        End Set
    End Property

    ''' <summary>
    ''' FKL, FKS, FK2, CKL, CKR, Penalties and Capitaine fill the consecutive bytes 2 through 8.
    ''' Each holds one raw value with no range check beyond the byte limit.
    ''' </summary>
    Public Property FKL() As Integer
        Get
            Return formationData(2)
        End Get
        Set(ByVal value As Integer)
            formationData(2) = value
        End Set
    End Property
    Public Property FKS() As Integer
        Get
            Return formationData(3)
        End Get
        Set(ByVal value As Integer)
            formationData(3) = value
        End Set
    End Property
    Public Property FK2() As Integer
        Get
            Return formationData(4)
        End Get
        Set(ByVal value As Integer)
            formationData(4) = value
        End Set
    End Property
    Public Property CKL() As Integer
        Get
            Return formationData(5)
        End Get
        Set(ByVal value As Integer)
            formationData(5) = value
        End Set
    End Property
    Public Property CKR() As Integer
        Get
            Return formationData(6)
        End Get
        Set(ByVal value As Integer)
            formationData(6) = value
        End Set
    End Property

    ''' <summary>
    ''' Like the set before it, this property exposes the stored byte as is, so any meaning given to
    ''' a particular number is left to the caller.
    ''' </summary>
    Public Property Penalties() As Integer
        Get
            Return formationData(7)
        End Get
        Set(ByVal value As Integer)
            formationData(7) = value
        End Set
    End Property
    ''' <summary>
    ''' Capitaine at byte 8 closes the run that starts at FKL.
    ''' </summary>
    Public Property Capitaine() As Integer
        Get
            Return formationData(8)
        End Get
        Set(ByVal value As Integer)
            formationData(8) = value
        End Set
    End Property

#Region "Position"
    ''' <summary>
    ''' Coordinates are kept in two parallel runs: the X values of slots 2 to 11 are at 90 to 99,
    ''' and the Y values are at 100 to 109. Slot n therefore has X at 88 + n and Y at 98 + n; slot
    ''' 5, for example, uses 93 and 103. The GK slot has no coordinate pair in this class.
    ''' </summary>
    Public Property PlayerPosition2X() As Integer
        Get
            Return formationData(90)
        End Get
        Set(ByVal value As Integer)
            formationData(90) = value
        End Set
    End Property
    ''' <summary>
    ''' Each Y byte lies exactly 10 bytes past its X byte. Moving one run without the other would
    ''' pair a slot with another slot's coordinate.
    ''' </summary>
    Public Property PlayerPosition2Y() As Integer
        Get
            Return formationData(100)
        End Get
        Set(ByVal value As Integer)
            formationData(100) = value
        End Set
    End Property

    Public Property PlayerPosition3X() As Integer
        Get
            Return formationData(91)
        End Get
        Set(ByVal value As Integer)
            formationData(91) = value
        End Set
    End Property
    Public Property PlayerPosition3Y() As Integer
        Get
            Return formationData(101)
        End Get
        Set(ByVal value As Integer)
            formationData(101) = value
        End Set
    End Property

    Public Property PlayerPosition4X() As Integer
        Get
            Return formationData(92)
        End Get
        Set(ByVal value As Integer)
            formationData(92) = value
        End Set
    End Property
    Public Property PlayerPosition4Y() As Integer
        Get
            Return formationData(102)
        End Get
        Set(ByVal value As Integer)
            formationData(102) = value
        End Set
    End Property

    Public Property PlayerPosition5X() As Integer
        Get
            Return formationData(93)
        End Get
        Set(ByVal value As Integer)
            formationData(93) = value
        End Set
    End Property
    Public Property PlayerPosition5Y() As Integer
        Get
            Return formationData(103)
        End Get
        Set(ByVal value As Integer)
            formationData(103) = value
        End Set
    End Property

    Public Property PlayerPosition6X() As Integer
        Get
            Return formationData(94)
        End Get
        Set(ByVal value As Integer)
            formationData(94) = value
        End Set
    End Property
    Public Property PlayerPosition6Y() As Integer
        Get
            Return formationData(104)
        End Get
        Set(ByVal value As Integer)
            formationData(104) = value
        End Set
    End Property

    Public Property PlayerPosition7X() As Integer
        Get
            Return formationData(95)
        End Get
        Set(ByVal value As Integer)
            formationData(95) = value
        End Set
    End Property
    Public Property PlayerPosition7Y() As Integer
        Get
            Return formationData(105)
        End Get
        Set(ByVal value As Integer)
            formationData(105) = value
        End Set
    End Property

    Public Property PlayerPosition8X() As Integer
        Get
            Return formationData(96)
        End Get
        Set(ByVal value As Integer)
            formationData(96) = value
        End Set
    End Property
    Public Property PlayerPosition8Y() As Integer
        Get
            Return formationData(106)
        End Get
        Set(ByVal value As Integer)
            formationData(106) = value
        End Set
    End Property

    Public Property PlayerPosition9X() As Integer
        Get
            Return formationData(97)
        End Get
        Set(ByVal value As Integer)
            formationData(97) = value
        End Set
    End Property
    Public Property PlayerPosition9Y() As Integer
        Get
            Return formationData(107)
        End Get
        Set(ByVal value As Integer)
            formationData(107) = value
        End Set
    End Property

    Public Property PlayerPosition10X() As Integer
        Get
            Return formationData(98)
        End Get
        Set(ByVal value As Integer)
            formationData(98) = value
        End Set
    End Property
    Public Property PlayerPosition10Y() As Integer
        Get
            Return formationData(108)
        End Get
        Set(ByVal value As Integer)
            formationData(108) = value
        End Set
    End Property

    ''' <summary>
    ''' Slot 11 takes the last X byte, 99, directly before the Y run begins at 100.
    ''' </summary>
    Public Property PlayerPosition11X() As Integer
        Get
            Return formationData(99)
        End Get
        Set(ByVal value As Integer)
            formationData(99) = value
        End Set
    End Property
    ''' <summary>
    ''' Byte 109 is the highest index this class touches, which is why a formation record must be at
    ''' least 110 bytes long.
    ''' </summary>
    Public Property PlayerPosition11Y() As Integer
        Get
            Return formationData(109)
        End Get
        Set(ByVal value As Integer)
            formationData(109) = value
        End Set
    End Property


    ''' <summary>
    ''' The eleven per-slot bytes at 79 to 89 use the same slot numbering as the coordinates, with
    ''' slot n at 78 + n and GK as slot 1 at 79. Thus PlayerPosition5 at 83 pairs with
    ''' PlayerPosition5X at 93 and PlayerPosition5Y at 103.
    ''' </summary>
    Public Property PlayerPositionGK() As Integer
        Get
            Return formationData(79)
        End Get
        Set(ByVal value As Integer)
            formationData(79) = value
        End Set
    End Property
    Public Property PlayerPosition2() As Integer
        Get
            Return formationData(80)
        End Get
        Set(ByVal value As Integer)
            formationData(80) = value
        End Set
    End Property
    Public Property PlayerPosition3() As Integer
        Get
            Return formationData(81)
        End Get
        Set(ByVal value As Integer)
            formationData(81) = value
        End Set
    End Property
    Public Property PlayerPosition4() As Integer
        Get
            Return formationData(82)
        End Get
        Set(ByVal value As Integer)
            formationData(82) = value
        End Set
    End Property
    Public Property PlayerPosition5() As Integer
        Get
            Return formationData(83)
        End Get
        Set(ByVal value As Integer)
            formationData(83) = value
        End Set
    End Property
    Public Property PlayerPosition6() As Integer
        Get
            Return formationData(84)
        End Get
        Set(ByVal value As Integer)
            formationData(84) = value
        End Set
    End Property
    Public Property PlayerPosition7() As Integer
        Get
            Return formationData(85)
        End Get
        Set(ByVal value As Integer)
            formationData(85) = value
        End Set
    End Property
    Public Property PlayerPosition8() As Integer
        Get
            Return formationData(86)
        End Get
        Set(ByVal value As Integer)
            formationData(86) = value
        End Set
    End Property
    Public Property PlayerPosition9() As Integer
        Get
            Return formationData(87)
        End Get
        Set(ByVal value As Integer)
            formationData(87) = value
        End Set
    End Property
    Public Property PlayerPosition10() As Integer
        Get
            Return formationData(88)
        End Get
        Set(ByVal value As Integer)
            formationData(88) = value
        End Set
    End Property
    ''' <summary>
    ''' Byte 89 ends this run right before the X run starts at 90, so the three runs form one
    ''' contiguous block from 79 to 109.
    ''' </summary>
    Public Property PlayerPosition11() As Integer
        Get
            Return formationData(89)
        End Get
        Set(ByVal value As Integer)
            formationData(89) = value
        End Set
    End Property
#End Region
#Region "TempsDePose"
#End Region

#Region "StyleEquipe"
    ''' <summary>
    ''' The eight style settings are consecutive single bytes from 56 to 63, in the order listed
    ''' here. Each getter returns the stored byte unchanged, so any scale for these values is
    ''' applied by the caller.
    ''' </summary>
    Public Property Player_Support() As Integer
        Get
            Return formationData(56)
        End Get
        Set(ByVal value As Integer)
            formationData(56) = value
        End Set
    End Property
    Public Property Support_Range() As Integer
        Get
            Return formationData(57)
        End Get
        Set(ByVal value As Integer)
            formationData(57) = value
        End Set
    End Property
    Public Property Position_Switch() As Integer
        Get
            Return formationData(58)
        End Get
        Set(ByVal value As Integer)
            formationData(58) = value
        End Set
    End Property
    Public Property Attacking_Style() As Integer
        Get
            Return formationData(59)
        End Get
        Set(ByVal value As Integer)
            formationData(59) = value
        End Set
    End Property
    Public Property Pressing() As Integer
        Get
            Return formationData(60)
        End Get
        Set(ByVal value As Integer)
            formationData(60) = value
        End Set
    End Property
    Public Property Defensive_Line() As Integer
        Get
            Return formationData(61)
        End Get
        Set(ByVal value As Integer)
            formationData(61) = value
        End Set
    End Property
    Public Property Compactness() As Integer
        Get
            Return formationData(62)
        End Get
        Set(ByVal value As Integer)
            formationData(62) = value
        End Set
    End Property
    ''' <summary>
    ''' Byte 63 is the last of the style block. Bytes 64 to 78, between here and the player slots,
    ''' are not reached by any property.
    ''' </summary>
    Public Property Defensive_Strategy() As Integer
        Get
            Return formationData(63)
        End Get
        Set(ByVal value As Integer)
            formationData(63) = value
        End Set
    End Property
#End Region

#Region "PositionPerso"
#End Region

End Class
