' Stand-in for PESLib.Misc.Zlib, the game-file zlib helper of an outside library that can't be had.
' It hands the zlib work on to DotNetZip's Ionic.Zlib. A game file is a WESYS container:
' bytes 0-2 = 00 00 01 (packed), bytes 3-7 "WESYS", UInt32 compressed size at 8,
' UInt32 decompressed size at 12, then the zlib stream (78 9C ...).
Namespace PESLib.Misc

    Public Class Zlib

        ''' <summary>Compresses data and returns it wrapped in a WESYS header.</summary>
        Public Function Compress(ByVal data As Byte()) As Byte()
            ' The default level gives the 78 9C stream header the game files and the program use.
            Dim stream As New IO.MemoryStream
            Using zlib As New Ionic.Zlib.ZlibStream(stream, Ionic.Zlib.CompressionMode.Compress, Ionic.Zlib.CompressionLevel.Default)
                zlib.Write(data, 0, data.Length)
            End Using
            Dim packed As Byte() = stream.ToArray()
            Dim result(16 + packed.Length - 1) As Byte
            result(2) = 1
            System.Text.Encoding.ASCII.GetBytes("WESYS").CopyTo(result, 3)
            BitConverter.GetBytes(CUInt(packed.Length)).CopyTo(result, 8)
            BitConverter.GetBytes(CUInt(data.Length)).CopyTo(result, 12)
            packed.CopyTo(result, 16)
            Return result
        End Function

        ''' <summary>Decompresses a WESYS container or a bare zlib stream (78 9C).</summary>
        Public Function DeCompress(ByVal data As Byte()) As Byte()
            If data.Length >= 16 AndAlso System.Text.Encoding.ASCII.GetString(data, 3, 5) = "WESYS" Then
                Dim packed(CInt(BitConverter.ToUInt32(data, 8)) - 1) As Byte
                Array.Copy(data, 16, packed, 0, packed.Length)
                Return Ionic.Zlib.ZlibStream.UncompressBuffer(packed)
            End If
            Return Ionic.Zlib.ZlibStream.UncompressBuffer(data)
        End Function

    End Class

End Namespace
