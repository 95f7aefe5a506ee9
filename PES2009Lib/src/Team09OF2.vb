' Reads and edits one team record held in a byte array, with each property tied to a fixed offset
' in it. TeamByte must be set before any other property is used, because every getter and setter
' indexes teamData2. Setters write into that same array, so the caller's buffer sees each change.
' Text fields are zero-padded UTF-8, and numbers go through BitConverter.
Imports System.BitConverter
Imports System.Text
Public Class Team09OF2

    ''' <summary>
    ''' Empty until TeamByte is set; offsets below reach byte 155, so the record needs at least 156
    ''' bytes.
    ''' </summary>
    Public teamData2(-1) As Byte

    Public WriteOnly Property TeamByte As Byte()
        Set(ByVal value As Byte())
            teamData2 = value
        End Set
    End Property

    Public ReadOnly Property TeamID() As Integer
        Get
            Return ToInt32(teamData2, 4)
        End Get
    End Property

    Public Property TeamName() As String
        Get

            ' Decodes the 29-byte field at offset 70 and keeps only the text before the first zero
            ' byte, which drops the padding.
            Dim teamname1 As String = New UTF8Encoding().GetString(teamData2, 70, 29).Split(Chr(0))(0)
            Return teamname1
        End Get
        Set(ByVal value As String)

            ' Zeroing the whole field first keeps the tail of a longer earlier name from surviving
            ' a shorter one; the encoder then writes only whole characters that fit in 29 bytes.
            For i1 As Integer = 70 To 98
                teamData2(i1) = 0
            Next
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, teamData2, 70, 29, True, 0, 0, False)
        End Set
    End Property

    Public Property TeamAbrev() As String
        Get

            Dim teamname1 As String = New UTF8Encoding().GetString(teamData2, 140, 3).Split(Chr(0))(0)
            Return teamname1
        End Get
        Set(ByVal value As String)

            For i1 As Integer = 140 To 142
                teamData2(i1) = 0
            Next
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, teamData2, 140, 3, True, 0, 0, False)
        End Set
    End Property

    Public Property Stadium() As Integer
        Get
            Return teamData2(154)
        End Get
        Set(ByVal Value As Integer)
            teamData2(154) = Value
        End Set
    End Property

    Public Property ActivChant() As Boolean
        Get
            ' Integer division by 128 isolates the top bit: 133 \ 128 = 1 and 5 \ 128 = 0.
            Select Case teamData2(155) \ 128
                Case 0
                    Return False
                Case 1
                    Return True
            End Select
        End Get
        Set(ByVal Value As Boolean)
            Dim i1 = teamData2(155) \ 128
            ' Only the top bit changes and the low seven bits stay, so 5 becomes 133 when set and
            ' 133 returns to 5 when cleared.
            If Value = True And i1 < 1 Then
                teamData2(155) += 128
            ElseIf Value = False And i1 > 0 Then
                teamData2(155) -= 128
            End If
        End Set
    End Property

    Public Property Color1() As Integer
        Get
            Return ToUInt16(teamData2, 148)
        End Get
        Set(ByVal value As Integer)
            ' GetBytes yields four bytes of the Integer and only the first two are copied, so
            ' 0x1234 stores 0x34 then 0x12 on a little-endian machine.
            Buffer.BlockCopy(GetBytes(value), 0, teamData2, 148, 2)
        End Set
    End Property

    Public Property Color2() As Integer
        Get
            Return ToUInt16(teamData2, 150)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(GetBytes(value), 0, teamData2, 150, 2)
        End Set
    End Property

    Public Property Color3() As Integer
        Get
            Return ToUInt16(teamData2, 152)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(GetBytes(value), 0, teamData2, 152, 2)
        End Set
    End Property

    Public Property ID1() As Integer
        Get
            ' Read as signed, so stored bytes FF FF give -1, where the colour getters would give
            ' 65535.
            Return ToInt16(teamData2, 144)
        End Get
        Set(ByVal value As Integer)
            Dim tmp(2) As Byte
            tmp = GetBytes(value)
            Buffer.BlockCopy(tmp, 0, teamData2, 144, 2)
        End Set
    End Property

    Public Property ID2() As Integer
        Get
            Return ToInt16(teamData2, 146)
        End Get
        Set(ByVal value As Integer)
            Dim tmp(2) As Byte
            tmp = GetBytes(value)
            Buffer.BlockCopy(tmp, 0, teamData2, 146, 2)
        End Set
    End Property

End Class
