''' <summary>
''' Reads and writes two 29-byte UTF-8 name slots in teamDBData, using the same
''' zero-fill-then-encode pattern as the Team10 names. TeamByte must first supply an array of at
''' least 103 bytes.
''' </summary>
Public Class Team10DB
    Public teamDBData As Byte() = New Byte() {}
    Public Sub New()

    End Sub
    Public WriteOnly Property TeamByte() As Byte()
        Set(ByVal value As Byte())
            teamDBData = value
        End Set
    End Property


#Region "Noms"
    Public Property TeamName() As String
        Get
            Return New System.Text.UTF8Encoding().GetString(teamDBData, 0, 29).Split(ChrW(0))(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = 0 To 28
                teamDBData(i) = 0
            Next
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, teamDBData, 0, 29, True, 0, 0, False)
        End Set
    End Property
    ''' <summary>
    ''' The second slot spans 74 to 102, and bytes 29 to 73 are left untouched.
    ''' </summary>
    Public Property TeamName2() As String
        Get
            Return New System.Text.UTF8Encoding().GetString(teamDBData, 74, 29).Split(ChrW(0))(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = 74 To 102
                teamDBData(i) = 0
            Next
            System.Text.Encoding.UTF8.GetEncoder().Convert(value.ToCharArray(), 0, value.Length, teamDBData, 74, 29, True, 0, 0, False)
        End Set
    End Property
#End Region

End Class
