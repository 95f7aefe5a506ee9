Public Class PlayerMusic

    ''' <summary>
    ''' Reads an AIX or ADX audio file and shows what its header holds (no sound is played).
    ''' </summary>
    Public Sub OpenAndRead_Music(ByVal path As String)
        Dim source As Byte() = IO.File.ReadAllBytes(path)
        LabelName.Text = IO.Path.GetFileName(path)
        LabelSize.Text = "Size : " & IMG_Explorer.GetDisplayBytes(source.Length)
        If System.Text.Encoding.ASCII.GetString(source, 0, 3) = "AIX" Then
            LabelType.Text = "AIX Audio File"
            LabelInfo.Text = "ADX files : " & IMG_Explorer.SubADX
        Else
            ' ADX header: channels at byte 7, sample rate (big-endian UInt32) at byte 8.
            LabelType.Text = "ADX Audio File"
            LabelInfo.Text = "Channels : " & source(7) & ", " & (source(8) * 16777216L + source(9) * 65536 + source(10) * 256 + source(11)) & " Hz"
        End If
    End Sub

End Class
