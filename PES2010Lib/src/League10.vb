Public Class League10
    Public LeagueData As Byte() = New Byte(-1) {}

    Public Property LeagueName() As String
        Get
            Dim encode As System.Text.UTF8Encoding = New System.Text.UTF8Encoding
            ' The name window is 30 bytes, from 76 to 105.
            Dim longname As String = encode.GetString(LeagueData, 76, 30)
            Dim stadiumname As String
            stadiumname = longname.Split(Chr(0))(0)
            Return stadiumname
        End Get
        Set(ByVal value As String)
            'Reset the string to 0
            For i As Integer = 76 To 105
                LeagueData(i) = &H0
            Next

            'Add the string
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, LeagueData, 76, 30, True, 0, 0, False)
        End Set
    End Property
    Public Property ActivationName() As Boolean
        Get
            ' Only 2 reads as True; 0 and any other byte read as False.
            If LeagueData(152) = &H2 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            ' True always stores 2. False clears only a 2; any other value already reads False
            ' and is left as it was.
            If value = True Then
                LeagueData(152) = &H2
            ElseIf value = False And LeagueData(152) = &H2 Then
                LeagueData(152) = &H0
            End If
        End Set
    End Property
End Class
