Imports PESLib.Misc

''' <summary>
''' Decompression of bare zlib streams (78 9C), on the same code as PESLib.Misc.Zlib.
''' </summary>
Public Module mZlib

    Public Sub Uncompress(ByVal source As Byte(), ByRef destination As Byte())
        destination = New Zlib().DeCompress(source)
    End Sub

    Public Sub UncompressFile(ByVal source As Byte(), ByVal path As String)
        IO.File.WriteAllBytes(path, New Zlib().DeCompress(source))
    End Sub

End Module
