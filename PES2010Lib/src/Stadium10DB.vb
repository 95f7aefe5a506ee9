Public Class Stadium10DB
    Public StadiumDataDB As Byte() = New Byte(-1) {}

    Public Property StadiumName() As String
        Get
            Dim encode As System.Text.UTF8Encoding = New System.Text.UTF8Encoding
            ' The name window spans 99 bytes, from 137 to 235, and is read up to the first zero
            ' byte.
            Dim longname As String = encode.GetString(StadiumDataDB, 137, 99)
            Dim shortname As String
            shortname = longname.Split(Chr(0))(0)
            Return shortname
        End Get
        Set(ByVal value As String)
            'Reset the string to 0
            For i As Integer = 137 To 235
                ' Zeroing first leaves no stale characters. Non-ASCII characters take two to four
                ' UTF-8 bytes each; only the whole characters that fit in the 99 bytes are written.
                StadiumDataDB(i) = &H0
            Next

            'Add the string
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, StadiumDataDB, 137, 99, True, 0, 0, False)
        End Set
    End Property

    Public Property Construction() As Integer
        Get
            ' Stored values above 2147483647 do not fit an Integer, and the conversion raises an
            ' OverflowException.
            Dim value As Integer = BitConverter.ToUInt32(StadiumDataDB, 36)
            Return value
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, StadiumDataDB, 36, 4)
        End Set
    End Property
    Public Property Seats() As Integer
        Get
            ' Seats at bytes 32 to 35 sits directly before Construction at bytes 36 to 39.
            Dim value As Integer = BitConverter.ToUInt32(StadiumDataDB, 32)
            Return value
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, StadiumDataDB, 32, 4)
        End Set
    End Property

End Class
