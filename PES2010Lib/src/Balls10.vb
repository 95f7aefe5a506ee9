Public Class Balls10
    Public BallsData As Byte() = New Byte(-1) {}

    Public Property Name() As String
        Get
            Dim encode As System.Text.UTF8Encoding = New System.Text.UTF8Encoding
            ' The name occupies bytes 0 to 63 and ends at the first zero byte. The ID byte follows
            ' directly at 64.
            Dim longname As String = encode.GetString(BallsData, 0, 64)
            Dim ballsname As String
            ballsname = longname.Split(Chr(0))(0)
            Return ballsname
        End Get
        Set(ByVal value As String)
            'Reset the string to 0
            For i As Integer = 0 To 63
                ' Clearing first keeps a shorter name from ending in the old tail.
                BallsData(i) = &H0
            Next

            'Add the string
            Dim bytes As Byte() = System.Text.Encoding.UTF8.GetBytes(value)
            Dim n As Integer = Math.Min(bytes.Length, 64)
            While n > 0 AndAlso n < bytes.Length AndAlso (bytes(n) And &HC0) = &H80
                n -= 1
            End While
            Array.Copy(bytes, 0, BallsData, 0, n)
        End Set
    End Property
    Public Property ID() As Integer
        Get
            Dim vv As Integer = BallsData(64)
            Return vv
        End Get
        Set(ByVal value As Integer)
            BallsData(64) = value
        End Set
    End Property
End Class
