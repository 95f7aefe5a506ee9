''' <summary>
''' Reads and writes a boots record held in BootsData. Bytes 0–63 hold a UTF-8 name padded with NUL
''' bytes, byte 64 holds the ID, and bytes 68 to 72 hold five one-byte values. Every property reads
''' or writes the array in place, so changes land directly in whatever buffer was assigned. The
''' array starts empty and needs at least 73 bytes. The byte setters throw under VB's default
''' overflow checks when given values outside 0–255.
''' </summary>
Public Class Boots10
    Public BootsData As Byte() = New Byte(-1) {}

    Public Property BootsName() As String
        Get
            Dim encode As System.Text.UTF8Encoding = New System.Text.UTF8Encoding
            ' Decodes all 64 bytes and keeps the text before the first NUL. A name that uses every
            ' byte has no NUL and comes back whole.
            Dim longname As String = encode.GetString(BootsData, 0, 64)
            Dim shortname As String
            shortname = longname.Split(Chr(0))(0)
            Return shortname
        End Get
        Set(ByVal value As String)
            'Reset the string to 0
            For i As Integer = 0 To 63
                BootsData(i) = &H0
            Next

            'Add the string
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, BootsData, 0, 64, True, 0, 0, False)
        End Set
    End Property

    Public Property ID() As Integer
        Get
            Dim vv As Integer = BootsData(64)
            Return vv
        End Get
        Set(ByVal value As Integer)
            BootsData(64) = value
        End Set
    End Property

    ''' <summary>
    ''' No property here touches bytes 65 to 67. The five values run without gaps from 68 to 72.
    ''' </summary>
    Public Property Shot_Power() As Integer
        Get
            Dim vv As Integer = BootsData(68)
            Return vv
        End Get
        Set(ByVal value As Integer)
            BootsData(68) = value
        End Set
    End Property
    Public Property Shot_Accuracy() As Integer
        Get
            Dim vv As Integer = BootsData(69)
            Return vv
        End Get
        Set(ByVal value As Integer)
            BootsData(69) = value
        End Set
    End Property
    Public Property Acceleration() As Integer
        Get
            Dim vv As Integer = BootsData(70)
            Return vv
        End Get
        Set(ByVal value As Integer)
            BootsData(70) = value
        End Set
    End Property
    Public Property Top_Speed() As Integer
        Get
            Dim vv As Integer = BootsData(71)
            Return vv
        End Get
        Set(ByVal value As Integer)
            BootsData(71) = value
        End Set
    End Property
    Public Property Swerve() As Integer
        Get
            Dim vv As Integer = BootsData(72)
            Return vv
        End Get
        Set(ByVal value As Integer)
            BootsData(72) = value
        End Set
    End Property

End Class
