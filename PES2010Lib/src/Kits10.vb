''' <summary>
''' Maps a kit record held in KitsData. It starts with a 16-bit team ID at bytes 0–1, followed by
''' four blocks with the same layout: goalkeeper home, player home, goalkeeper away and player away.
''' A field's offset equals its goalkeeper-home offset plus 96 times the block number (0 to 3). For
''' example, PlAwayFlag is 75 + 96 × 3 = 363. Single-byte fields read as 0–255, and colours are
''' unsigned 16-bit values in the platform's byte order. The highest offset used is 385, so the
''' buffer must hold at least 386 bytes; it starts empty and is normally supplied through
''' PlayerByte.
''' </summary>
Public Class Kits10
    Public KitsData As Byte() = New Byte(-1) {}

    ''' <summary>
    ''' Stores the caller's array reference rather than a copy, so later property writes change that
    ''' same array.
    ''' </summary>
    Public WriteOnly Property PlayerByte() As Byte()
        Set(ByVal value As Byte())
            KitsData = value
        End Set
    End Property
    'GoalkeeperHome
    Public Property IDTeam() As Integer
        Get
            ' Reads bytes 0 and 1 as an unsigned 16-bit number, so the result always lies in
            ' 0–65535.
            Dim val As Integer = BitConverter.ToUInt16(KitsData, 0)
            Return val
        End Get
        Set(ByVal value As Integer)
            ' Copies only the low two bytes of the Integer. For example, 70000 (0x11170) is stored
            ' as 0x1170 and reads back as 4464.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, 0, 2)
        End Set
    End Property
    ''' <summary>
    ''' This is block 0. Its offsets are the base to which the other three blocks add 96, 192 and
    ''' 288.
    ''' </summary>
    Public Property GKHomeLocation() As Integer
        Get
            Dim vv As Integer = KitsData(96)
            Return vv
        End Get
        Set(ByVal value As Integer)
            ' Narrowing to Byte means values outside 0–255 throw under VB's default overflow
            ' checks. The same holds for every single-byte setter in this class.
            KitsData(96) = value
        End Set
    End Property
    ''' <summary>
    ''' The pairing of location byte then activation byte repeats in each block, at 192/193, 288/289
    ''' and 384/385.
    ''' </summary>
    Public Property ActivGKHome() As Integer
        Get
            Dim vv As Integer = KitsData(97)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(97) = value
        End Set
    End Property
    ''' <summary>
    ''' Offset 94 sits two bytes below the location byte. In the later blocks it moves to 190, 286
    ''' and 382.
    ''' </summary>
    Public Property GKHome3DModel() As Integer
        Get
            Dim vv As Integer = KitsData(94)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(94) = value
        End Set
    End Property
    ''' <summary>
    ''' At 56, the collar has the lowest single-byte offset in the block. For player away it becomes
    ''' 56 + 288 = 344.
    ''' </summary>
    Public Property GKHomeCollar() As Integer
        Get
            Dim vv As Integer = KitsData(56)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(56) = value
        End Set
    End Property
    ''' <summary>
    ''' The flag at 75 directly follows the sleeve byte at 74.
    ''' </summary>
    Public Property GKHomeFlag() As Integer
        Get
            Dim vv As Integer = KitsData(75)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(75) = value
        End Set
    End Property
    ''' <summary>
    ''' The back-name location at 67 and the name shape at 69 leave byte 68 untouched by this class.
    ''' </summary>
    Public Property GKHomeBackNameLoc() As Integer
        Get
            Dim vv As Integer = KitsData(67)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(67) = value
        End Set
    End Property
    Public Property GKHomeNameShape() As Integer
        Get
            Dim vv As Integer = KitsData(69)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(69) = value
        End Set
    End Property
    ''' <summary>
    ''' Byte 72 is one past the front-number location at 71. The two stay adjacent in every block,
    ''' for example at 359 and 360 for player away.
    ''' </summary>
    Public Property GKHomeShortNumLoc() As Integer
        Get
            Dim vv As Integer = KitsData(72)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(72) = value
        End Set
    End Property
    Public Property GKHomeFrontNumLoc() As Integer
        Get
            Dim vv As Integer = KitsData(71)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(71) = value
        End Set
    End Property

    ''' <summary>
    ''' The colour occupies bytes 10–11, far below the other fields, but it shifts with the block
    ''' like the rest: to 106, 202 and 298.
    ''' </summary>
    Public Property GKHomeColor() As Integer
        Get
            Dim vv As Integer = BitConverter.ToUInt16(KitsData, 10)
            Return vv
        End Get
        Set(ByVal value As Integer)
            ' Writes the low two bytes in the same byte order ToUInt16 reads, so values 0–65535
            ' round-trip exactly.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, 10, 2)
        End Set
    End Property

    ''' <summary>
    ''' The sleeve at 74 lies between the short-number byte at 72 and the flag at 75, and byte 73 is
    ''' left alone.
    ''' </summary>
    Public Property GKHomeSleeve() As Integer
        Get
            Dim vv As Integer = KitsData(74)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(74) = value
        End Set
    End Property
    'END_GoalkeeperHome

    'PlayersHome
    Public Property PlHomeLocation() As Integer
        Get
            ' Block 1, player home, starts its location byte at 96 + 96 = 192.
            Dim vv As Integer = KitsData(192)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(192) = value
        End Set
    End Property
    ''' <summary>
    ''' The activation byte is 97 + 96 = 193.
    ''' </summary>
    Public Property ActivPlHome() As Integer
        Get
            Dim vv As Integer = KitsData(193)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(193) = value
        End Set
    End Property
    ''' <summary>
    ''' The 3D model byte is 94 + 96 = 190.
    ''' </summary>
    Public Property PlHome3DModel() As Integer
        Get
            Dim vv As Integer = KitsData(190)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(190) = value
        End Set
    End Property
    ''' <summary>
    ''' The collar byte is 56 + 96 = 152.
    ''' </summary>
    Public Property PlHomeCollar() As Integer
        Get
            Dim vv As Integer = KitsData(152)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(152) = value
        End Set
    End Property
    ''' <summary>
    ''' The flag byte is 75 + 96 = 171.
    ''' </summary>
    Public Property PlHomeFlag() As Integer
        Get
            Dim vv As Integer = KitsData(171)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(171) = value
        End Set
    End Property
    ''' <summary>
    ''' The back-name location is 67 + 96 = 163, and the name shape follows two bytes later at 165.
    ''' </summary>
    Public Property PlHomeBackNameLoc() As Integer
        Get
            Dim vv As Integer = KitsData(163)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(163) = value
        End Set
    End Property
    Public Property PlHomeNameShape() As Integer
        Get
            Dim vv As Integer = KitsData(165)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(165) = value
        End Set
    End Property
    ''' <summary>
    ''' The short number is at 72 + 96 = 168, one past the front number at 167.
    ''' </summary>
    Public Property PlHomeShortNumLoc() As Integer
        Get
            Dim vv As Integer = KitsData(168)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(168) = value
        End Set
    End Property
    Public Property PlHomeFrontNumLoc() As Integer
        Get
            Dim vv As Integer = KitsData(167)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(167) = value
        End Set
    End Property

    ''' <summary>
    ''' The player-home colour occupies bytes 106–107, which is 10 + 96.
    ''' </summary>
    Public Property PlHomeColor() As Integer
        Get
            Dim vv As Integer = BitConverter.ToUInt16(KitsData, 106)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, 106, 2)
        End Set
    End Property

    ''' <summary>
    ''' The sleeve byte is 74 + 96 = 170.
    ''' </summary>
    Public Property PlHomeSleeve() As Integer
        Get
            Dim vv As Integer = KitsData(170)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(170) = value
        End Set
    End Property
    'END_PlayersHome

    'GoalkeeperAway
    Public Property GKAwayLocation() As Integer
        Get
            ' Block 2, goalkeeper away, puts its location byte at 96 + 192 = 288.
            Dim vv As Integer = KitsData(288)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(288) = value
        End Set
    End Property
    ''' <summary>
    ''' The activation byte is 97 + 192 = 289.
    ''' </summary>
    Public Property ActivGKAway() As Integer
        Get
            Dim vv As Integer = KitsData(289)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(289) = value
        End Set
    End Property
    ''' <summary>
    ''' The 3D model byte is 94 + 192 = 286.
    ''' </summary>
    Public Property GKAway3DModel() As Integer
        Get
            Dim vv As Integer = KitsData(286)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(286) = value
        End Set
    End Property
    ''' <summary>
    ''' The collar byte is 56 + 192 = 248.
    ''' </summary>
    Public Property GKAwayCollar() As Integer
        Get
            Dim vv As Integer = KitsData(248)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(248) = value
        End Set
    End Property
    ''' <summary>
    ''' The flag byte is 75 + 192 = 267.
    ''' </summary>
    Public Property GKAwayFlag() As Integer
        Get
            Dim vv As Integer = KitsData(267)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(267) = value
        End Set
    End Property
    ''' <summary>
    ''' The back-name location is 67 + 192 = 259, and the name shape is at 69 + 192 = 261.
    ''' </summary>
    Public Property GKAwayBackNameLoc() As Integer
        Get
            Dim vv As Integer = KitsData(259)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(259) = value
        End Set
    End Property
    Public Property GKAwayNameShape() As Integer
        Get
            Dim vv As Integer = KitsData(261)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(261) = value
        End Set
    End Property
    ''' <summary>
    ''' The short number is at 72 + 192 = 264, next to the front number at 263.
    ''' </summary>
    Public Property GKAwayShortNumLoc() As Integer
        Get
            Dim vv As Integer = KitsData(264)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(264) = value
        End Set
    End Property
    Public Property GKAwayFrontNumLoc() As Integer
        Get
            Dim vv As Integer = KitsData(263)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(263) = value
        End Set
    End Property

    ''' <summary>
    ''' The goalkeeper-away colour occupies bytes 202–203, which is 10 + 192.
    ''' </summary>
    Public Property GKAwayColor() As Integer
        Get
            Dim vv As Integer = BitConverter.ToUInt16(KitsData, 202)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, 202, 2)
        End Set
    End Property

    ''' <summary>
    ''' The sleeve byte is 74 + 192 = 266.
    ''' </summary>
    Public Property GKAwaySleeve() As Integer
        Get
            Dim vv As Integer = KitsData(266)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(266) = value
        End Set
    End Property
    'END_GoalkeeperAway

    'PlayersAway
    Public Property PlAwayLocation() As Integer
        Get
            ' Block 3, player away, puts its location byte at 96 + 288 = 384.
            Dim vv As Integer = KitsData(384)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(384) = value
        End Set
    End Property
    ''' <summary>
    ''' At 97 + 288 = 385, this is the highest offset in the class and sets the 386-byte minimum.
    ''' </summary>
    Public Property ActivPlAway() As Integer
        Get
            Dim vv As Integer = KitsData(385)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(385) = value
        End Set
    End Property
    ''' <summary>
    ''' The 3D model byte is 94 + 288 = 382.
    ''' </summary>
    Public Property PlAway3DModel() As Integer
        Get
            Dim vv As Integer = KitsData(382)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(382) = value
        End Set
    End Property
    ''' <summary>
    ''' The collar byte is 56 + 288 = 344.
    ''' </summary>
    Public Property PlAwayCollar() As Integer
        Get
            Dim vv As Integer = KitsData(344)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(344) = value
        End Set
    End Property
    ''' <summary>
    ''' The flag byte is 75 + 288 = 363.
    ''' </summary>
    Public Property PlAwayFlag() As Integer
        Get
            Dim vv As Integer = KitsData(363)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(363) = value
        End Set
    End Property
    ''' <summary>
    ''' The back-name location is 67 + 288 = 355, and the name shape is at 357.
    ''' </summary>
    Public Property PlAwayBackNameLoc() As Integer
        Get
            Dim vv As Integer = KitsData(355)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(355) = value
        End Set
    End Property
    Public Property PlAwayNameShape() As Integer
        Get
            Dim vv As Integer = KitsData(357)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(357) = value
        End Set
    End Property
    ''' <summary>
    ''' The short number is at 72 + 288 = 360, and the front number is at 359.
    ''' </summary>
    Public Property PlAwayShortNumLoc() As Integer
        Get
            Dim vv As Integer = KitsData(360)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(360) = value
        End Set
    End Property
    Public Property PlAwayFrontNumLoc() As Integer
        Get
            Dim vv As Integer = KitsData(359)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(359) = value
        End Set
    End Property

    ''' <summary>
    ''' The player-away colour occupies bytes 298–299, which is 10 + 288.
    ''' </summary>
    Public Property PlAwayColor() As Integer
        Get
            Dim vv As Integer = BitConverter.ToUInt16(KitsData, 298)
            Return vv
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, 298, 2)
        End Set
    End Property

    ''' <summary>
    ''' The sleeve byte is 74 + 288 = 362.
    ''' </summary>
    Public Property PlAwaySleeve() As Integer
        Get
            Dim vv As Integer = KitsData(362)
            Return vv
        End Get
        Set(ByVal value As Integer)
            KitsData(362) = value
        End Set
    End Property
    'END_PlayersAway

End Class
