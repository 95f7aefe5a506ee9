''' <summary>
''' Exposes a league name held as a 30-byte UTF-8 field at offsets 76 to 105 of a public byte array,
''' plus an on/off flag at offset 152. Callers must put a large enough array in LeagueData2 before
''' using either property.
''' </summary>
Public Class League09OF2
    Public LeagueData2() As Byte = New Byte() {}

    Property LeagueName() As String
        Get
            Dim LeName As String = New System.Text.UTF8Encoding().GetString(LeagueData2, 76, 30)
            ' The text stops at the first NUL. So "ABC", stored as 41 42 43 followed by zeros,
            ' reads back as "ABC". A name that fills all 30 bytes has no NUL and comes back whole.
            Dim SplitLeagueName = LeName.Split(New [Char]() {ChrW(&H0)})
            Dim LeName1 As String = SplitLeagueName(0)
            Return LeName1
        End Get

        Set(ByVal value As String)
            For i As Integer = 76 To 105
                LeagueData2(i) = &H0
            Next
            Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, LeagueData2, 76, 30, True, 0, 0, False)
        End Set
    End Property

    Property ActivationName As [Boolean]
        Get

            If (LeagueData2(152) = &H2) Then
                Return True
            ElseIf (LeagueData2(152) = &H0) Then
                Return False
            Else
                Dim result As [Boolean]
                Return result
            End If
        End Get
        Set(ByVal value As Boolean)
            ' True always stores 02. False clears only 02; any other value already reads False
            ' and is left as found.
            If value Then
                LeagueData2(152) = &H2

            ElseIf Not (value) And (LeagueData2(152) = &H2) Then
                LeagueData2(152) = &H0
            End If
        End Set
    End Property

End Class
