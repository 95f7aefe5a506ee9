''' <summary>
''' Where the parts of a Master League save sit (README, "Layouts chosen here"). The save begins
''' as the Become-A-Legend save does, checksum then a zero-padded UTF-8 name and little-endian
''' numbers, so its fields are read and written in place in DataBAL as SaveBAL does: the ML name
''' is BAL_Name (at 4, 46 bytes), then the money (Int32) at 50 and UInt16 season 54, week 56,
''' fixture 58, division 60, league 62. The team record (Team09OF2) and the kit record (Kits09)
''' follow.
''' </summary>
Public Class ML
    Inherits SaveBAL

    Public Const Offset_Team As Integer = 256
    Public Const Size_Team As Integer = 156
    Public Const Offset_Kits As Integer = 512
    Public Const Size_Kits As Integer = 328

    Public Property ML_Money() As Integer
        Get
            Return BitConverter.ToInt32(DataBAL, 50)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, DataBAL, 50, 4)
        End Set
    End Property

    Public Property ML_Season() As Integer
        Get
            Return Mot(54)
        End Get
        Set(ByVal value As Integer)
            Mot(54) = value
        End Set
    End Property

    Public Property ML_Week() As Integer
        Get
            Return Mot(56)
        End Get
        Set(ByVal value As Integer)
            Mot(56) = value
        End Set
    End Property

    Public Property ML_Fixture() As Integer
        Get
            Return Mot(58)
        End Get
        Set(ByVal value As Integer)
            Mot(58) = value
        End Set
    End Property

    Public Property ML_Division() As Integer
        Get
            Return Mot(60)
        End Get
        Set(ByVal value As Integer)
            Mot(60) = value
        End Set
    End Property

    Public Property ML_League() As Integer
        Get
            Return Mot(62)
        End Get
        Set(ByVal value As Integer)
            Mot(62) = value
        End Set
    End Property

End Class
