''' <summary>
''' Maps 32 one-byte numeric slots at the start of a byte buffer to the properties NPl1 to NPl32,
''' where NPlN always reads and writes offset N minus 1. TeamByte installs the caller's array by
''' reference, so edits go straight into that array and no copy is kept. Getters widen the byte to
''' Int32, so they return only 0 to 255. Setters pass through CByte, which throws OverflowException
''' for anything outside that range. NPl32 touches offset 31, so the buffer needs at least 32 bytes,
''' and the initial empty array makes every property fail until TeamByte runs.
''' </summary>
Public Class Numbers09OF2
    Public NumberData2() As Byte = New Byte() {}

    WriteOnly Property TeamByte() As Byte()
        Set(ByVal value As Byte())
            NumberData2 = value
        End Set
    End Property

    Property NPl1() As Int32
        Get
            ' Example: a byte of FF at offset 0 reads as 255, never as -1, because Byte is
            ' unsigned.
            Return NumberData2(0)
        End Get

        Set(ByVal value As Int32)
            ' CByte makes the range check explicit. 12 stores 0C, while 256 or -1 throws before
            ' the buffer is touched, which leaves the old byte in place.
            NumberData2(0) = CByte(value)
        End Set
    End Property

    Property NPl2() As Int32
        Get
            Return NumberData2(1)
        End Get

        Set(ByVal value As Int32)
            ' Each setter writes one byte only, so changing NPl2 at offset 1 leaves its neighbours
            ' at offsets 0 and 2 untouched.
            NumberData2(1) = CByte(value)
        End Set
    End Property

    Property NPl3() As Int32
        Get
            Return NumberData2(2)
        End Get

        Set(ByVal value As Int32)
            NumberData2(2) = CByte(value)
        End Set
    End Property

    Property NPl4() As Int32
        Get
            Return NumberData2(3)
        End Get

        Set(ByVal value As Int32)
            NumberData2(3) = CByte(value)
        End Set
    End Property

    Property NPl5() As Int32
        Get
            Return NumberData2(4)
        End Get

        Set(ByVal value As Int32)
            ' Writing 0 to NPl5 stores 00 at offset 4. No value gets special handling here, so
            ' zero is stored like any other number.
            NumberData2(4) = CByte(value)
        End Set
    End Property

    Property NPl6() As Int32
        Get
            Return NumberData2(5)
        End Get

        Set(ByVal value As Int32)
            NumberData2(5) = CByte(value)
        End Set
    End Property

    Property NPl7() As Int32
        Get
            Return NumberData2(6)
        End Get

        Set(ByVal value As Int32)
            NumberData2(6) = CByte(value)
        End Set
    End Property

    Property NPl8() As Int32
        Get
            Return NumberData2(7)
        End Get

        Set(ByVal value As Int32)
            NumberData2(7) = CByte(value)
        End Set
    End Property

    Property NPl9() As Int32
        Get
            Return NumberData2(8)
        End Get

        Set(ByVal value As Int32)
            NumberData2(8) = CByte(value)
        End Set
    End Property

    Property NPl10() As Int32
        Get
            Return NumberData2(9)
        End Get

        Set(ByVal value As Int32)
            ' NPl10 is the first two-digit name but still follows the N minus 1 rule at offset 9.
            ' Keeping that rule is what stops two properties sharing a byte.
            NumberData2(9) = CByte(value)
        End Set
    End Property

    Property NPl11() As Int32
        Get
            Return NumberData2(10)
        End Get

        Set(ByVal value As Int32)
            NumberData2(10) = CByte(value)
        End Set
    End Property

    Property NPl12() As Int32
        Get
            Return NumberData2(11)
        End Get

        Set(ByVal value As Int32)
            NumberData2(11) = CByte(value)
        End Set
    End Property

    Property NPl13() As Int32
        Get
            Return NumberData2(12)
        End Get

        Set(ByVal value As Int32)
            NumberData2(12) = CByte(value)
        End Set
    End Property

    Property NPl14() As Int32
        Get
            Return NumberData2(13)
        End Get

        Set(ByVal value As Int32)
            NumberData2(13) = CByte(value)
        End Set
    End Property

    Property NPl15() As Int32
        Get
            Return NumberData2(14)
        End Get

        Set(ByVal value As Int32)
            NumberData2(14) = CByte(value)
        End Set
    End Property

    Property NPl16() As Int32
        Get
            ' NPl16 at offset 15 ends the first 16 slots. NPl17 continues at offset 16 with no gap
            ' or header between them.
            Return NumberData2(15)
        End Get

        Set(ByVal value As Int32)
            NumberData2(15) = CByte(value)
        End Set
    End Property

    Property NPl17() As Int32
        Get
            Return NumberData2(16)
        End Get

        Set(ByVal value As Int32)
            NumberData2(16) = CByte(value)
        End Set
    End Property

    Property NPl18() As Int32
        Get
            Return NumberData2(17)
        End Get

        Set(ByVal value As Int32)
            NumberData2(17) = CByte(value)
        End Set
    End Property

    Property NPl19() As Int32
        Get
            Return NumberData2(18)
        End Get

        Set(ByVal value As Int32)
            NumberData2(18) = CByte(value)
        End Set
    End Property

    Property NPl20() As Int32
        Get
            Return NumberData2(19)
        End Get

        Set(ByVal value As Int32)
            NumberData2(19) = CByte(value)
        End Set
    End Property

    Property NPl21() As Int32
        Get
            ' Example: setting NPl21 to 99 stores 63 at offset 20, and reading it back returns 99.
            Return NumberData2(20)
        End Get

        Set(ByVal value As Int32)
            NumberData2(20) = CByte(value)
        End Set
    End Property

    Property NPl22() As Int32
        Get
            Return NumberData2(21)
        End Get

        Set(ByVal value As Int32)
            NumberData2(21) = CByte(value)
        End Set
    End Property

    Property NPl23() As Int32
        Get
            Return NumberData2(22)
        End Get

        Set(ByVal value As Int32)
            NumberData2(22) = CByte(value)
        End Set
    End Property

    Property NPl24() As Int32
        Get
            Return NumberData2(23)
        End Get

        Set(ByVal value As Int32)
            NumberData2(23) = CByte(value)
        End Set
    End Property

    Property NPl25() As Int32
        Get
            Return NumberData2(24)
        End Get

        Set(ByVal value As Int32)
            NumberData2(24) = CByte(value)
        End Set
    End Property

    Property NPl26() As Int32
        Get
            Return NumberData2(25)
        End Get

        Set(ByVal value As Int32)
            NumberData2(25) = CByte(value)
        End Set
    End Property

    Property NPl27() As Int32
        Get
            Return NumberData2(26)
        End Get

        Set(ByVal value As Int32)
            NumberData2(26) = CByte(value)
        End Set
    End Property

    Property NPl28() As Int32
        Get
            Return NumberData2(27)
        End Get

        Set(ByVal value As Int32)
            NumberData2(27) = CByte(value)
        End Set
    End Property

    Property NPl29() As Int32
        Get
            Return NumberData2(28)
        End Get

        Set(ByVal value As Int32)
            NumberData2(28) = CByte(value)
        End Set
    End Property

    Property NPl30() As Int32
        Get
            Return NumberData2(29)
        End Get

        Set(ByVal value As Int32)
            NumberData2(29) = CByte(value)
        End Set
    End Property

    Property NPl31() As Int32
        Get
            Return NumberData2(30)
        End Get

        Set(ByVal value As Int32)
            NumberData2(30) = CByte(value)
        End Set
    End Property

    Property NPl32() As Int32
        Get
            ' This is the highest offset any property uses. A buffer of exactly 32 bytes supports
            ' every property, and bytes after offset 31 are never read or written by this class.
            Return NumberData2(31)
        End Get

        Set(ByVal value As Int32)
            NumberData2(31) = CByte(value)
        End Set
    End Property

End Class
