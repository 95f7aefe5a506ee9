''' <summary>
''' Stores a stadium name as up to 30 UTF-8 bytes at offsets 97 to 126 of a public buffer. Reads
''' stop at the first NUL, and the field is zeroed before each write.
''' </summary>
Public Class Stadium09OF2
    Public StadiumData2() As Byte = New Byte() {}

    Property StadiumName() As String
        Get
            Dim StName As String = New System.Text.UTF8Encoding().GetString(StadiumData2, 97, 30)
            Dim SplitStadiumName = StName.Split(New [Char]() {ChrW(&H0)})
            Dim StName1 As String = SplitStadiumName(0)
            Return StName1

        End Get

        Set(ByVal value As String)
            For i As Integer = 97 To 126
                StadiumData2(i) = &H0
            Next
            ' &H61 is offset 97, matching the cleared range, so no stale bytes survive a shorter
            ' name.
            Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, StadiumData2, &H61, 30, True, 0, 0, False)
        End Set
    End Property
End Class
