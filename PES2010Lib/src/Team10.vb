''' <summary>
''' Classe représentant les équipes de sélection de PES 2010
''' </summary>
Public Class Team10

    ''' <summary>
    ''' The field starts empty, so every property fails with an index error until TeamByte supplies
    ''' a record. The highest byte any property touches is 1136, so a record needs at least 1137
    ''' bytes.
    ''' </summary>
    Public teamData As Byte() = New Byte() {}
    Public Sub New()

    End Sub
    ''' <summary>
    ''' Stores the caller's array reference, not a copy, so all setters write straight into the
    ''' caller's record.
    ''' </summary>
    Public WriteOnly Property TeamByte() As Byte()
        Set(ByVal value As Byte())
            teamData = value
        End Set
    End Property

#Region "Noms des équipes"
    ''' <summary>
    ''' The getter decodes all 29 bytes of the slot as UTF-8 and keeps only the text before the
    ''' first zero byte, so a short name reads back without its padding. If the slot holds no zero
    ''' byte, all 29 decoded bytes are returned.
    ''' </summary>
    Public Property TeamName() As String
        Get
            Return New System.Text.UTF8Encoding().GetString(teamData, 0, 29).Split(ChrW(0))(0)
        End Get
        Set(ByVal value As String)
            ' The slot is zeroed first because the encoder writes only as many bytes as the new
            ' name needs. Without this, writing "Ab" over "Abcdef" would leave "cdef" in place,
            ' and the name would read back as "Abcdef".
            For i As Integer = 0 To 28
                teamData(i) = 0
            Next
            ' Only the whole characters whose UTF-8 form fits in the 29 bytes are written, so a
            ' longer name is cut short and the bytes after the slot stay intact. Passing Nothing
            ' as the value raises an exception.
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, teamData, 0, 29, True, 0, 0, False)
        End Set
    End Property
    ''' <summary>
    ''' Each language slot is 29 bytes wide and starts 70 bytes after the previous one, so slot k
    ''' begins at 70 × k, running from 0 up to 1050 for the sixteenth. The 41 bytes after each slot
    ''' are never touched by this class.
    ''' </summary>
    Public Property TeamName_French() As String
        Get
            Return New System.Text.UTF8Encoding().GetString(teamData, 70, 29).Split(ChrW(0))(0)
        End Get
        Set(ByVal value As String)
            ' The loop bounds 70 to 98 and the count of 29 passed to Convert describe the same
            ' bytes and must change together. Otherwise stale bytes from an older name stay
            ' readable after a new one is written.
            For i As Integer = 70 To 98
                teamData(i) = 0
            Next
            ' A name that fills all 29 bytes leaves no zero terminator, so the getter then returns
            ' the whole slot.
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, teamData, 70, 29, True, 0, 0, False)
        End Set
    End Property
    Public Property TeamName_German() As String
        Get
            Return New System.Text.UTF8Encoding().GetString(teamData, 140, 29).Split(ChrW(0))(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = 140 To 168
                teamData(i) = 0
            Next
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, teamData, 140, 29, True, 0, 0, False)
        End Set
    End Property
    Public Property TeamName_Italian() As String
        Get
            Return New System.Text.UTF8Encoding().GetString(teamData, 210, 29).Split(ChrW(0))(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = 210 To 238
                teamData(i) = 0
            Next
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, teamData, 210, 29, True, 0, 0, False)
        End Set
    End Property
    Public Property TeamName_Spanish() As String
        Get
            Return New System.Text.UTF8Encoding().GetString(teamData, 280, 29).Split(ChrW(0))(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = 280 To 308
                teamData(i) = 0
            Next
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, teamData, 280, 29, True, 0, 0, False)
        End Set
    End Property
    Public Property TeamName_Japanese() As String
        Get
            Return New System.Text.UTF8Encoding().GetString(teamData, 350, 29).Split(ChrW(0))(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = 350 To 378
                teamData(i) = 0
            Next
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, teamData, 350, 29, True, 0, 0, False)
        End Set
    End Property
    Public Property TeamName_Korean() As String
        Get
            Return New System.Text.UTF8Encoding().GetString(teamData, 420, 29).Split(ChrW(0))(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = 420 To 448
                teamData(i) = 0
            Next
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, teamData, 420, 29, True, 0, 0, False)
        End Set
    End Property
    Public Property TeamName_Chinese() As String
        Get
            Return New System.Text.UTF8Encoding().GetString(teamData, 490, 29).Split(ChrW(0))(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = 490 To 518
                teamData(i) = 0
            Next
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, teamData, 490, 29, True, 0, 0, False)
        End Set
    End Property
    Public Property TeamName_USA() As String
        Get
            Return New System.Text.UTF8Encoding().GetString(teamData, 560, 29).Split(ChrW(0))(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = 560 To 588
                teamData(i) = 0
            Next
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, teamData, 560, 29, True, 0, 0, False)
        End Set
    End Property
    Public Property TeamName_Polish() As String
        Get
            Return New System.Text.UTF8Encoding().GetString(teamData, 630, 29).Split(ChrW(0))(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = 630 To 658
                teamData(i) = 0
            Next
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, teamData, 630, 29, True, 0, 0, False)
        End Set
    End Property
    Public Property TeamName_Portugues() As String
        Get
            Return New System.Text.UTF8Encoding().GetString(teamData, 700, 29).Split(ChrW(0))(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = 700 To 728
                teamData(i) = 0
            Next
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, teamData, 700, 29, True, 0, 0, False)
        End Set
    End Property
    Public Property TeamName_Mexican() As String
        Get
            Return New System.Text.UTF8Encoding().GetString(teamData, 770, 29).Split(ChrW(0))(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = 770 To 798
                teamData(i) = 0
            Next
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, teamData, 770, 29, True, 0, 0, False)
        End Set
    End Property
    Public Property TeamName_Russian() As String
        Get
            Return New System.Text.UTF8Encoding().GetString(teamData, 840, 29).Split(ChrW(0))(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = 840 To 868
                teamData(i) = 0
            Next
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, teamData, 840, 29, True, 0, 0, False)
        End Set
    End Property
    Public Property TeamName_Greek() As String
        Get
            Return New System.Text.UTF8Encoding().GetString(teamData, 910, 29).Split(ChrW(0))(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = 910 To 938
                teamData(i) = 0
            Next
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, teamData, 910, 29, True, 0, 0, False)
        End Set
    End Property
    Public Property TeamName_Swedish() As String
        Get
            Return New System.Text.UTF8Encoding().GetString(teamData, 980, 29).Split(ChrW(0))(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = 980 To 1008
                teamData(i) = 0
            Next
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, teamData, 980, 29, True, 0, 0, False)
        End Set
    End Property
    ''' <summary>
    ''' The Dutch slot at 1050 to 1078 is the last name slot. Bytes from 1079 up to the abbreviation
    ''' at 1120 are not used here.
    ''' </summary>
    Public Property TeamName_Dutch() As String
        Get
            Return New System.Text.UTF8Encoding().GetString(teamData, 1050, 29).Split(ChrW(0))(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = 1050 To 1078
                teamData(i) = 0
            Next
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, teamData, 1050, 29, True, 0, 0, False)
        End Set
    End Property
#End Region

    ''' <summary>
    ''' The abbreviation follows the same pattern as the names but in only 3 bytes, 1120 to 1122.
    ''' ASCII text keeps three characters, but "ÉTA" is stored as "ÉT" because É takes two UTF-8
    ''' bytes and A no longer fits.
    ''' </summary>
    Public Property TeamAbrev() As String
        Get
            Return New System.Text.UTF8Encoding().GetString(teamData, 1120, 3).Split(ChrW(0))(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = 1120 To 1122
                teamData(i) = 0
            Next
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, teamData, 1120, 3, True, 0, 0, False)
        End Set
    End Property
    ''' <summary>
    ''' Stadium is a single byte at 1134, placed after the three colours and before the flag byte at
    ''' 1135.
    ''' </summary>
    Public Property Stadium() As Integer
        Get
            Return teamData(1134)
        End Get
        Set(ByVal value As Integer)
            teamData(1134) = value
        End Set
    End Property
    ''' <summary>
    ''' Only the top bit of byte 1135 is used. Integer division of a byte by 128 gives only 0 or 1,
    ''' so the two cases cover every value; 133 reads as True and 5 reads as False.
    ''' </summary>
    Public Property ActivChant() As Boolean
        Get
            Select Case teamData(1135) \ 128
                Case 0
                    Return False
                Case 1
                    Return True
            End Select
        End Get
        Set(ByVal value As Boolean)
            ' The setter adds or removes 128 only when the top bit differs from the requested
            ' value, so the lower 7 bits are preserved and repeated sets change nothing. Setting
            ' True on 5 stores 133, and setting False on 133 restores 5; neither step can leave
            ' the 0 to 255 range.
            Select Case teamData(1135) \ 128
                Case 0
                    If value = True Then
                        teamData(1135) += 128
                    End If
                Case 1
                    If value = False Then
                        teamData(1135) -= 128
                    End If
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Reads a 16-bit unsigned value from bytes 1128–1129 in the machine's byte order, so the
    ''' result is always 0 to 65535.
    ''' </summary>
    Public Property Color1() As Integer
        Get
            Return BitConverter.ToUInt16(teamData, 1128)
        End Get
        Set(ByVal value As Integer)
            ' GetBytes on an Integer yields four bytes, and only the first two are copied. On a
            ' little-endian machine this stores just the low 16 bits, so 70000 is saved as 4464
            ' and −1 reads back as 65535.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, teamData, 1128, 2)
        End Set
    End Property
    ''' <summary>
    ''' Color2 uses 1130–1131 and Color3 uses 1132–1133, so the three colours fill 1128 to 1133 with
    ''' no gaps.
    ''' </summary>
    Public Property Color2() As Integer
        Get
            Return BitConverter.ToUInt16(teamData, 1130)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, teamData, 1130, 2)
        End Set
    End Property
    Public Property Color3() As Integer
        Get
            Return BitConverter.ToUInt16(teamData, 1132)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, teamData, 1132, 2)
        End Set
    End Property

    ''' <summary>
    ''' IDTeam shares bytes 1124 and 1125 with ID1 and ID1Activ. On a little-endian machine IDTeam
    ''' equals ID1 + 256 × ID1Activ, so ID1 = 5 with ID1Activ = 1 reads as 261. Setting IDTeam
    ''' rewrites both of those byte properties.
    ''' </summary>
    Public Property IDTeam() As Integer
        Get
            Return BitConverter.ToUInt16(teamData, 1124)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, teamData, 1124, 2)
        End Set
    End Property
    ''' <summary>
    ''' ID1 is the low byte of IDTeam, so changing it alone also changes IDTeam.
    ''' </summary>
    Public Property ID1() As Integer
        Get
            Return teamData(1124)
        End Get
        Set(ByVal value As Integer)
            teamData(1124) = value
        End Set
    End Property
    Public Property ID1Activ() As Integer
        Get
            Return teamData(1125)
        End Get
        Set(ByVal value As Integer)
            teamData(1125) = value
        End Set
    End Property
    ''' <summary>
    ''' IDLogo overlaps ID2 at 1126 and ID2Activ at 1127 in the same way, so on a little-endian
    ''' machine ID2 = 2 with ID2Activ = 3 reads as 770.
    ''' </summary>
    Public Property IDLogo() As Integer
        Get
            Return BitConverter.ToUInt16(teamData, 1126)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, teamData, 1126, 2)
        End Set
    End Property
    ''' <summary>
    ''' ID2 is the low byte of IDLogo, so writing it also changes IDLogo.
    ''' </summary>
    Public Property ID2() As Integer
        Get
            Return teamData(1126)
        End Get
        Set(ByVal value As Integer)
            teamData(1126) = value
        End Set
    End Property
    Public Property ID2Activ() As Integer
        Get
            Return teamData(1127)
        End Get
        Set(ByVal value As Integer)
            teamData(1127) = value
        End Set
    End Property

    ''' <summary>
    ''' ID3 at 1136 lies outside both 16-bit pairs and is the highest index read or written in the
    ''' record.
    ''' </summary>
    Public Property ID3() As Integer
        Get
            Return teamData(1136)
        End Get
        Set(ByVal value As Integer)
            teamData(1136) = value
        End Set
    End Property
End Class
