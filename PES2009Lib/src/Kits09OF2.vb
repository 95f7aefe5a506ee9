''' <summary>
''' Reads and writes four pairs of bytes inside a byte buffer that PlayerByte installs by reference,
''' so every change lands in the caller's array and not in a copy. Each pair is a one-byte location
''' value followed by an on/off flag byte. The pairs sit 82 bytes apart, at offsets 80, 162, 244 and
''' 326. The buffer starts empty, so every property fails with an index error until PlayerByte or
''' the public field supplies an array of at least 328 bytes.
''' </summary>
Public Class Kits09OF2
    Public KitsData2() As Byte = New Byte() {}

    WriteOnly Property PlayerByte() As Byte()
        Set(ByVal value As Byte())
            KitsData2 = value
        End Set
    End Property

    Property GKHomeLocation() As Int32
        Get
            Return KitsData2(80)
        End Get
        Set(ByVal value As Int32)
            ' The Int32 is narrowed implicitly to a byte, so only 0 to 255 can be stored here. The
            ' getter widens it back unchanged.
            KitsData2(80) = value
        End Set
    End Property

    Property ActivGKHome As [Boolean]
        Get
            ' Zero means on. Any non-zero byte reads False, not just FF, so a stored 01 reads
            ' False and becomes FF if False is written back.
            Return CBool((KitsData2(81) = &H0))
        End Get
        Set(ByVal value As [Boolean])
            If value Then
                KitsData2(81) = &H0
            Else
                KitsData2(81) = &HFF
            End If
        End Set
    End Property

    Property GKAwayLocation() As Int32
        Get
            Return KitsData2(162)
        End Get
        Set(ByVal value As Int32)
            KitsData2(162) = value
        End Set
    End Property

    Property ActivGKAway As [Boolean]
        Get
            Return CBool((KitsData2(163) = &H0))
        End Get
        Set(ByVal value As [Boolean])
            If value Then
                KitsData2(163) = &H0
            Else
                KitsData2(163) = &HFF
            End If
        End Set
    End Property

    Property PlHomeLocation() As Int32
        Get
            Return KitsData2(244)
        End Get
        Set(ByVal value As Int32)
            KitsData2(244) = value
        End Set
    End Property

    Property ActivPlHome As [Boolean]
        Get
            Return CBool((KitsData2(245) = &H0))
        End Get
        Set(ByVal value As [Boolean])
            If value Then
                KitsData2(245) = &H0
            Else
                KitsData2(245) = &HFF
            End If
        End Set
    End Property

    Property PlAwayLocation() As Int32
        Get
            Return KitsData2(326)
        End Get
        Set(ByVal value As Int32)
            KitsData2(326) = value
        End Set
    End Property

    Property ActivPlAway As [Boolean]
        Get
            Return CBool((KitsData2(327) = &H0))
        End Get
        Set(ByVal value As [Boolean])
            If value Then
                KitsData2(327) = &H0
            Else
                KitsData2(327) = &HFF
            End If
        End Set
    End Property

End Class
