''' <summary>
''' Exposes two single-byte values of FlagData: SlotFlag at byte 0 and Flag at byte 10. The array
''' therefore needs at least 11 bytes.
''' </summary>
Public Class Flag10
    Public FlagData As Byte() = New Byte(-1) {}
    Public Property Flag() As Integer
        Get
            Dim vv As Integer = FlagData(10)
            Return vv
        End Get
        Set(ByVal value As Integer)
            FlagData(10) = value
        End Set
    End Property
    Public Property SlotFlag() As Integer

        Get
            Dim vv As Integer = FlagData(0)
            Return vv
        End Get
        Set(ByVal value As Integer)
            FlagData(0) = value
        End Set
    End Property

End Class
