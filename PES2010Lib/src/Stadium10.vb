''' <summary>
''' Reads and writes a UTF-8 name in the 30-byte field at bytes 97–126 of StadiumData, padded with
''' NUL bytes. The array therefore needs at least 127 bytes.
''' </summary>
Public Class Stadium10
    Public StadiumData As Byte() = New Byte(-1) {}
    Public Property StadiumName() As String
        Get
            Dim encode As System.Text.UTF8Encoding = New System.Text.UTF8Encoding
            Dim longname As String = encode.GetString(StadiumData, 97, 30)
            Dim shortname As String
            ' Split keeps the text before the first NUL. A name that fills all 30 bytes has no NUL
            ' and comes back whole.
            shortname = longname.Split(Chr(0))(0)
            Return shortname
        End Get
        Set(ByVal value As String)
            'Reset the string to 0
            For i As Integer = 97 To 126
                StadiumData(i) = &H0
            Next

            'Add the string
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, StadiumData, 97, 30, True, 0, 0, False)
        End Set
    End Property
End Class
