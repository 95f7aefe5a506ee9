''' <summary>
''' Wraps a block of 32 one-byte values. NPln lives at byte n - 1, so the block needs at least 32
''' bytes. NumberData starts empty, so every accessor throws until TeamByte or NumberData is set.
''' </summary>
Public Class Numbers10
    ''' <summary>
    ''' Indexing this zero-length array throws IndexOutOfRangeException rather than
    ''' NullReferenceException. Because the field is public, assigning a new array to it directly
    ''' has the same effect as setting TeamByte.
    ''' </summary>
    Public NumberData As Byte() = New Byte(-1) {}


    ''' <summary>
    ''' Keeps the caller's array itself, so edits made through the properties show up in that array.
    ''' </summary>
    Public WriteOnly Property TeamByte() As Byte()
        Set(ByVal value As Byte())
            ' There is no copy and no length check, so an array of any size, or Nothing, is
            ' accepted here. A problem only shows up later, when a property reaches a byte that is
            ' not there.
            NumberData = value
        End Set
    End Property
    ''' <summary>
    ''' Each NPl property reads and writes only its own byte, so setting one slot never disturbs its
    ''' neighbours; for example, setting NPl1 to 9 changes NumberData(0) and nothing else.
    ''' </summary>
    Public Property NPl1() As Integer
        Get
            ' A byte widens to an Integer, so the getter always returns 0 to 255.
            Dim vv As Integer = NumberData(0)
            ' Nothing is cached, so each get reads the array again, and edits made by any holder
            ' of the same array appear on the next read.
            Return vv
        End Get
        Set(ByVal value As Integer)
            ' The Integer is narrowed to a Byte. With the default overflow checks, a value below 0
            ' or above 255 raises an OverflowException instead of wrapping, and the byte keeps its
            ' old value.
            NumberData(0) = value
        End Set
    End Property
    Public Property NPl2() As Integer
        Get
            ' Bytes are unsigned, so a stored 200 reads back as 200, never as a negative number.
            Dim vv As Integer = NumberData(1)
            Return vv
        End Get
        Set(ByVal value As Integer)
            ' This implicit Integer-to-Byte narrowing compiles only with Option Strict Off, as
            ' does every other setter in the class.
            NumberData(1) = value
        End Set
    End Property
    Public Property NPl3() As Integer
        Get
            Dim vv As Integer = NumberData(2)
            Return vv
        End Get
        Set(ByVal value As Integer)
            NumberData(2) = value
        End Set
    End Property
    Public Property NPl4() As Integer
        Get
            Dim vv As Integer = NumberData(3)
            Return vv
        End Get
        Set(ByVal value As Integer)
            ' Setting NPl4 to 12 stores 12 at byte 3, and the array first handed to TeamByte now
            ' shows 12 at that index too.
            NumberData(3) = value
        End Set
    End Property
    Public Property NPl5() As Integer
        Get
            Dim vv As Integer = NumberData(4)
            Return vv
        End Get
        Set(ByVal value As Integer)
            NumberData(4) = value
        End Set
    End Property
    Public Property NPl6() As Integer
        Get
            Dim vv As Integer = NumberData(5)
            Return vv
        End Get
        Set(ByVal value As Integer)
            NumberData(5) = value
        End Set
    End Property
    Public Property NPl7() As Integer
        Get
            Dim vv As Integer = NumberData(6)
            Return vv
        End Get
        Set(ByVal value As Integer)
            ' The setter raises no event and sets no flag, so other code sees the change only by
            ' reading the array.
            NumberData(6) = value
        End Set
    End Property
    Public Property NPl8() As Integer
        Get
            Dim vv As Integer = NumberData(7)
            Return vv
        End Get
        Set(ByVal value As Integer)
            NumberData(7) = value
        End Set
    End Property
    Public Property NPl9() As Integer
        Get
            Dim vv As Integer = NumberData(8)
            Return vv
        End Get
        Set(ByVal value As Integer)
            NumberData(8) = value
        End Set
    End Property
    Public Property NPl10() As Integer
        Get
            Dim vv As Integer = NumberData(9)
            Return vv
        End Get
        Set(ByVal value As Integer)
            ' NPl10 ends at byte 9, so a 10-byte array is enough for NPl1 to NPl10 and fails first
            ' at NPl11.
            NumberData(9) = value
        End Set
    End Property
    ''' <summary>
    ''' The byte offset is always one less than the number in the property name, here byte 10.
    ''' </summary>
    Public Property NPl11() As Integer
        Get
            Dim vv As Integer = NumberData(10)
            Return vv
        End Get
        Set(ByVal value As Integer)
            NumberData(10) = value
        End Set
    End Property
    Public Property NPl12() As Integer
        Get
            Dim vv As Integer = NumberData(11)
            Return vv
        End Get
        Set(ByVal value As Integer)
            NumberData(11) = value
        End Set
    End Property
    Public Property NPl13() As Integer
        Get
            Dim vv As Integer = NumberData(12)
            Return vv
        End Get
        Set(ByVal value As Integer)
            ' Writing the value the byte already holds leaves the array as it was.
            NumberData(12) = value
        End Set
    End Property
    Public Property NPl14() As Integer
        Get
            Dim vv As Integer = NumberData(13)
            Return vv
        End Get
        Set(ByVal value As Integer)
            NumberData(13) = value
        End Set
    End Property
    Public Property NPl15() As Integer
        Get
            Dim vv As Integer = NumberData(14)
            Return vv
        End Get
        Set(ByVal value As Integer)
            NumberData(14) = value
        End Set
    End Property
    Public Property NPl16() As Integer
        Get
            Dim vv As Integer = NumberData(15)
            Return vv
        End Get
        Set(ByVal value As Integer)
            ' Setting 255 works here, but setting 256 fails in the narrowing step and byte 15
            ' keeps whatever it held before.
            NumberData(15) = value
        End Set
    End Property
    Public Property NPl17() As Integer
        Get
            Dim vv As Integer = NumberData(16)
            Return vv
        End Get
        Set(ByVal value As Integer)
            NumberData(16) = value
        End Set
    End Property
    Public Property NPl18() As Integer
        Get
            Dim vv As Integer = NumberData(17)
            Return vv
        End Get
        Set(ByVal value As Integer)
            NumberData(17) = value
        End Set
    End Property
    Public Property NPl19() As Integer
        Get
            Dim vv As Integer = NumberData(18)
            Return vv
        End Get
        Set(ByVal value As Integer)
            NumberData(18) = value
        End Set
    End Property
    Public Property NPl20() As Integer
        Get
            Dim vv As Integer = NumberData(19)
            Return vv
        End Get
        Set(ByVal value As Integer)
            NumberData(19) = value
        End Set
    End Property
    Public Property NPl21() As Integer
        Get
            ' With a 20-byte array, NPl20 at byte 19 still works, and this read of byte 20 is the
            ' first to throw IndexOutOfRangeException.
            Dim vv As Integer = NumberData(20)
            Return vv
        End Get
        Set(ByVal value As Integer)
            NumberData(20) = value
        End Set
    End Property
    Public Property NPl22() As Integer
        Get
            Dim vv As Integer = NumberData(21)
            Return vv
        End Get
        Set(ByVal value As Integer)
            NumberData(21) = value
        End Set
    End Property
    Public Property NPl23() As Integer
        Get
            Dim vv As Integer = NumberData(22)
            Return vv
        End Get
        Set(ByVal value As Integer)
            NumberData(22) = value
        End Set
    End Property
    Public Property NPl24() As Integer
        Get
            Dim vv As Integer = NumberData(23)
            Return vv
        End Get
        Set(ByVal value As Integer)
            ' Both the getter and the setter index the same byte, 23, so a value written through
            ' NPl24 reads back unchanged through NPl24.
            NumberData(23) = value
        End Set
    End Property
    Public Property NPl25() As Integer
        Get
            Dim vv As Integer = NumberData(24)
            Return vv
        End Get
        Set(ByVal value As Integer)
            NumberData(24) = value
        End Set
    End Property
    Public Property NPl26() As Integer
        Get
            Dim vv As Integer = NumberData(25)
            Return vv
        End Get
        Set(ByVal value As Integer)
            NumberData(25) = value
        End Set
    End Property
    Public Property NPl27() As Integer
        Get
            Dim vv As Integer = NumberData(26)
            Return vv
        End Get
        Set(ByVal value As Integer)
            ' Writes fail one at a time: a bad value given to NPl27 leaves every other slot as it
            ' was.
            NumberData(26) = value
        End Set
    End Property
    Public Property NPl28() As Integer
        Get
            Dim vv As Integer = NumberData(27)
            Return vv
        End Get
        Set(ByVal value As Integer)
            NumberData(27) = value
        End Set
    End Property
    Public Property NPl29() As Integer
        Get
            Dim vv As Integer = NumberData(28)
            Return vv
        End Get
        Set(ByVal value As Integer)
            NumberData(28) = value
        End Set
    End Property
    Public Property NPl30() As Integer
        Get
            Dim vv As Integer = NumberData(29)
            Return vv
        End Get
        Set(ByVal value As Integer)
            NumberData(29) = value
        End Set
    End Property
    Public Property NPl31() As Integer
        Get
            Dim vv As Integer = NumberData(30)
            Return vv
        End Get
        Set(ByVal value As Integer)
            ' NPl31 maps to byte 30, following the same minus-one rule as every slot before it.
            NumberData(30) = value
        End Set
    End Property
    ''' <summary>
    ''' The last slot, byte 31.
    ''' </summary>
    Public Property NPl32() As Integer
        Get
            Dim vv As Integer = NumberData(31)
            Return vv
        End Get
        Set(ByVal value As Integer)
            ' Byte 31 is the highest index any property touches, which is where the 32-byte
            ' minimum comes from.
            NumberData(31) = value
        End Set
    End Property
End Class
