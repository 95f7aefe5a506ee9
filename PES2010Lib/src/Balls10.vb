''' <summary>
''' Reads and writes a ball record held in BallsData. Bytes 0–63 hold a UTF-8 name padded with NUL
''' bytes, and byte 64 holds the ID. The array starts empty, so assign it at least 65 bytes before
''' using any property.
''' </summary>
Public Class Balls10
    Public BallsData As Byte() = New Byte(-1) {}

    Public Property Name() As String
        Get
            Dim encode As System.Text.UTF8Encoding = New System.Text.UTF8Encoding
            Dim longname As String = encode.GetString(BallsData, 0, 64)
            Dim ballsname As String
            ' If the 64 bytes contain no NUL, Split returns the whole decoded text, so a name that
            ' fills the field comes back in full.
            ballsname = longname.Split(Chr(0))(0)
            Return ballsname
        End Get
        Set(ByVal value As String)
            'Reset the string to 0
            For i As Integer = 0 To 63
                BallsData(i) = &H0
            Next

            'Add the string
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, BallsData, 0, 64, True, 0, 0, False)
        End Set
    End Property
    Public Property ID() As Integer
        Get
            Dim vv As Integer = BallsData(64)
            Return vv
        End Get
        Set(ByVal value As Integer)
            ' The value is narrowed to a Byte. Under VB's default overflow checks, anything
            ' outside 0–255 throws instead of wrapping.
            BallsData(64) = value
        End Set
    End Property
End Class
