''' <summary>
''' Typed view over the header of a Become-A-Legend save, read and written in place in DataBAL
''' (README, "Layouts chosen here"): three zero-padded UTF-8 names, then unsigned 16-bit
''' little-endian numbers for the season, week, match, league, team, the six improvement points
''' and the 23 XP counters.
''' </summary>
Public Class SaveBAL
    ''' <summary>
    ''' Every property reads and writes this array in place. The caller must load a buffer of at
    ''' least 180 bytes first, because the last word ends at offset 179. On the empty default, any
    ''' access throws.
    ''' </summary>
    Public DataBAL As Byte() = {}

    ''' <summary>
    ''' The getter decodes the whole field and stops at the first zero byte. For example, "Abc"
    ''' followed by zeros reads as "Abc". A field filled completely, with no zero byte, is returned
    ''' whole.
    ''' </summary>
    Private Property Texte(ByVal offset As Integer, ByVal length As Integer) As String
        Get
            Return System.Text.Encoding.UTF8.GetString(DataBAL, offset, length).Split(vbNullChar)(0)
        End Get
        Set(ByVal value As String)
            ' The field is cleared first so that a shorter new text leaves no tail of the old one
            ' and ends with zeros.
            Array.Clear(DataBAL, offset, length)
            ' Convert writes at most length bytes. A text that is too long is cut at the last
            ' whole character that fits, without an error. The three trailing arguments receive
            ' the character count, the byte count and the completion flag, which are thrown away.
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, DataBAL, offset, length, True, 0, 0, False)
        End Set
    End Property

    ''' <summary>
    ''' A 2-byte unsigned word in BitConverter's byte order, which is little-endian on the usual
    ''' Windows machine. For example, 300 is stored as 2C 01.
    ''' </summary>
    Protected Property Mot(ByVal offset As Integer) As Integer
        Get
            Return BitConverter.ToUInt16(DataBAL, offset)
        End Get
        Set(ByVal value As Integer)
            ' CUShort throws OverflowException for values below 0 or above 65535, so out-of-range
            ' values never reach the buffer.
            Buffer.BlockCopy(BitConverter.GetBytes(CUShort(value)), 0, DataBAL, offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Bytes 0 to 3 are not touched by any property. The name occupies bytes 4 to 49.
    ''' </summary>
    Public Property BAL_Name() As String
        Get
            Return Texte(4, 46)
        End Get
        Set(ByVal value As String)
            Texte(4, 46) = value
        End Set
    End Property

    ''' <summary>
    ''' Bytes 50 to 95, directly after BAL_Name.
    ''' </summary>
    Public Property PlayerName3() As String
        Get
            Return Texte(50, 46)
        End Get
        Set(ByVal value As String)
            Texte(50, 46) = value
        End Set
    End Property

    ''' <summary>
    ''' Bytes 96 to 111. Only 16 bytes, so long names are cut there.
    ''' </summary>
    Public Property PlayerBackName4() As String
        Get
            Return Texte(96, 16)
        End Get
        Set(ByVal value As String)
            Texte(96, 16) = value
        End Set
    End Property

    ''' <summary>
    ''' The words begin here, at 112, each 2 bytes after the last.
    ''' </summary>
    Public Property BAL_Season() As Integer
        Get
            Return Mot(112)
        End Get
        Set(ByVal value As Integer)
            Mot(112) = value
        End Set
    End Property

    Public Property BAL_Week() As Integer
        Get
            Return Mot(114)
        End Get
        Set(ByVal value As Integer)
            Mot(114) = value
        End Set
    End Property

    Public Property BAL_Match() As Integer
        Get
            Return Mot(116)
        End Get
        Set(ByVal value As Integer)
            Mot(116) = value
        End Set
    End Property

    Public Property BAL_League() As Integer
        Get
            Return Mot(118)
        End Get
        Set(ByVal value As Integer)
            Mot(118) = value
        End Set
    End Property

    Public Property BAL_Team() As Integer
        Get
            Return Mot(120)
        End Get
        Set(ByVal value As Integer)
            Mot(120) = value
        End Set
    End Property

    ''' <summary>
    ''' The six improvement points occupy 122 to 133.
    ''' </summary>
    Public Property ImprovedPoint1() As Integer
        Get
            Return Mot(122)
        End Get
        Set(ByVal value As Integer)
            Mot(122) = value
        End Set
    End Property

    Public Property ImprovedPoint2() As Integer
        Get
            Return Mot(124)
        End Get
        Set(ByVal value As Integer)
            Mot(124) = value
        End Set
    End Property

    Public Property ImprovedPoint3() As Integer
        Get
            Return Mot(126)
        End Get
        Set(ByVal value As Integer)
            Mot(126) = value
        End Set
    End Property

    Public Property ImprovedPoint4() As Integer
        Get
            Return Mot(128)
        End Get
        Set(ByVal value As Integer)
            Mot(128) = value
        End Set
    End Property

    Public Property ImprovedPoint5() As Integer
        Get
            Return Mot(130)
        End Get
        Set(ByVal value As Integer)
            Mot(130) = value
        End Set
    End Property

    Public Property ImprovedPoint6() As Integer
        Get
            Return Mot(132)
        End Get
        Set(ByVal value As Integer)
            Mot(132) = value
        End Set
    End Property

    ''' <summary>
    ''' The 23 XP counters run from 134 to 179, in the order of the properties below.
    ''' </summary>
    Public Property XP_Attack() As Integer
        Get
            Return Mot(134)
        End Get
        Set(ByVal value As Integer)
            Mot(134) = value
        End Set
    End Property

    Public Property XP_Defense() As Integer
        Get
            Return Mot(136)
        End Get
        Set(ByVal value As Integer)
            Mot(136) = value
        End Set
    End Property

    Public Property XP_BodyBalance() As Integer
        Get
            Return Mot(138)
        End Get
        Set(ByVal value As Integer)
            Mot(138) = value
        End Set
    End Property

    Public Property XP_Stamina() As Integer
        Get
            Return Mot(140)
        End Get
        Set(ByVal value As Integer)
            Mot(140) = value
        End Set
    End Property

    Public Property XP_TopSpeed() As Integer
        Get
            Return Mot(142)
        End Get
        Set(ByVal value As Integer)
            Mot(142) = value
        End Set
    End Property

    Public Property XP_Acceleration() As Integer
        Get
            Return Mot(144)
        End Get
        Set(ByVal value As Integer)
            Mot(144) = value
        End Set
    End Property

    Public Property XP_Response() As Integer
        Get
            Return Mot(146)
        End Get
        Set(ByVal value As Integer)
            Mot(146) = value
        End Set
    End Property

    Public Property XP_DribbleAcc() As Integer
        Get
            Return Mot(148)
        End Get
        Set(ByVal value As Integer)
            Mot(148) = value
        End Set
    End Property

    Public Property XP_DribbleSpd() As Integer
        Get
            Return Mot(150)
        End Get
        Set(ByVal value As Integer)
            Mot(150) = value
        End Set
    End Property

    Public Property XP_SPassAcc() As Integer
        Get
            Return Mot(152)
        End Get
        Set(ByVal value As Integer)
            Mot(152) = value
        End Set
    End Property

    Public Property XP_SPassSpd() As Integer
        Get
            Return Mot(154)
        End Get
        Set(ByVal value As Integer)
            Mot(154) = value
        End Set
    End Property

    Public Property XP_LPassAcc() As Integer
        Get
            Return Mot(156)
        End Get
        Set(ByVal value As Integer)
            Mot(156) = value
        End Set
    End Property

    Public Property XP_LPassSpd() As Integer
        Get
            Return Mot(158)
        End Get
        Set(ByVal value As Integer)
            Mot(158) = value
        End Set
    End Property

    Public Property XP_ShotAcc() As Integer
        Get
            Return Mot(160)
        End Get
        Set(ByVal value As Integer)
            Mot(160) = value
        End Set
    End Property

    Public Property XP_ShotPower() As Integer
        Get
            Return Mot(162)
        End Get
        Set(ByVal value As Integer)
            Mot(162) = value
        End Set
    End Property

    Public Property XP_ShotTech() As Integer
        Get
            Return Mot(164)
        End Get
        Set(ByVal value As Integer)
            Mot(164) = value
        End Set
    End Property

    Public Property XP_FKAcc() As Integer
        Get
            Return Mot(166)
        End Get
        Set(ByVal value As Integer)
            Mot(166) = value
        End Set
    End Property

    Public Property XP_Swerve() As Integer
        Get
            Return Mot(168)
        End Get
        Set(ByVal value As Integer)
            Mot(168) = value
        End Set
    End Property

    Public Property XP_Header() As Integer
        Get
            Return Mot(170)
        End Get
        Set(ByVal value As Integer)
            Mot(170) = value
        End Set
    End Property

    Public Property XP_Jump() As Integer
        Get
            Return Mot(172)
        End Get
        Set(ByVal value As Integer)
            Mot(172) = value
        End Set
    End Property

    Public Property XP_Technique() As Integer
        Get
            Return Mot(174)
        End Get
        Set(ByVal value As Integer)
            Mot(174) = value
        End Set
    End Property

    Public Property XP_GKSkills() As Integer
        Get
            Return Mot(176)
        End Get
        Set(ByVal value As Integer)
            Mot(176) = value
        End Set
    End Property

    ''' <summary>
    ''' The last field, at bytes 178 and 179.
    ''' </summary>
    Public Property XP_Teamwork() As Integer
        Get
            Return Mot(178)
        End Get
        Set(ByVal value As Integer)
            Mot(178) = value
        End Set
    End Property

End Class
