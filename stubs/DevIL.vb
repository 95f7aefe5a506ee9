' Stand-in for DevIL.DevIL, the outside image library (with native DLLs) that can't be had here.
' LoadBitmap reads an image file into a Bitmap, or gives Nothing when there is none: DDS files are
' decoded by the NuGet package Pfim, other formats (PNG ...) by System.Drawing. The file is read
' through System.IO, which takes the program's backslash paths under Mono (GDI+ would not).
Imports System.Drawing
Imports System.Drawing.Imaging

Namespace DevIL

    Public Class DevIL

        Public Shared Function LoadBitmap(ByVal path As String) As Bitmap
            If Not IO.File.Exists(path) Then Return Nothing
            If Not path.EndsWith(".dds", StringComparison.OrdinalIgnoreCase) Then Return New Bitmap(New IO.MemoryStream(IO.File.ReadAllBytes(path)))
            Dim dds As Pfim.IImage = Pfim.Pfim.FromFile(path)
            Dim format As PixelFormat
            Select Case dds.Format
                Case Pfim.ImageFormat.Rgb24 : format = PixelFormat.Format24bppRgb
                Case Pfim.ImageFormat.R5g6b5 : format = PixelFormat.Format16bppRgb565
                Case Pfim.ImageFormat.R5g5b5 : format = PixelFormat.Format16bppRgb555
                Case Pfim.ImageFormat.R5g5b5a1 : format = PixelFormat.Format16bppArgb1555
                Case Else : format = PixelFormat.Format32bppArgb
            End Select
            Dim bitmap As New Bitmap(dds.Width, dds.Height, format)
            Dim bits As BitmapData = bitmap.LockBits(New Rectangle(0, 0, dds.Width, dds.Height), ImageLockMode.WriteOnly, format)
            For y As Integer = 0 To dds.Height - 1
                Runtime.InteropServices.Marshal.Copy(dds.Data, y * dds.Stride, bits.Scan0 + y * bits.Stride, Math.Min(dds.Stride, bits.Stride))
            Next
            bitmap.UnlockBits(bits)
            Return bitmap
        End Function

    End Class

End Namespace
