Imports System.IO.Compression
Imports System.Security.Cryptography
Imports System.Media
Imports System.Resources
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Runtime.CompilerServices

Partial Public Class FMtoPES
    Inherits System.Windows.Forms.Form

End Class
