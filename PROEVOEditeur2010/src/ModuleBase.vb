''' <summary>
''' What the forms share: the INI helpers, the position names, the tools' versions and the banner
''' data of the team file that Editeur loads.
''' </summary>
Public Module ModuleBase

    Public tb4(11) As String

    Public BAL_Editor_Version As String = "v1.00"
    Public FMTOPES_Converter_Version As String = "v1.00"
    Public Zlib_Editor_Version As String = "v1.00"
    Public IMG_Explorer_Version As String = "v1.00"
    Public Banners_Relink_Version As String = "v1.00"
    Public Chants_Relink_Version As String = "v1.00"

    ' The team file, decompressed, and its 341 banner records of 12 bytes (Flag10).
    Public Un11_Unz As Byte()
    Public Const Offset_DB_11_Flags As Integer = 341 * 1137
    Public Flags_Data As Byte()
    Public Flags(340)() As Byte
    Public flag10 As New PES2010Lib.Flag10

    ''' <summary>
    ''' The key=value lines of [section] of an INI file, in file order, each as {key, value}; none
    ''' when the file or the section is missing. Names are matched without regard to case, and each
    ''' value is trimmed of spaces and quotes.
    ''' </summary>
    Public Function LireSectionINI(ByVal section As String, ByVal path As String) As List(Of String())
        Dim pairs As New List(Of String())
        If Not IO.File.Exists(path) Then Return pairs
        Dim inSection As Boolean = False
        For Each line As String In IO.File.ReadAllLines(path, System.Text.Encoding.Default)
            Dim l As String = line.Trim()
            If l.StartsWith("[") AndAlso l.EndsWith("]") Then
                inSection = String.Equals(l.Substring(1, l.Length - 2).Trim(), section, StringComparison.OrdinalIgnoreCase)
            ElseIf inSection AndAlso l.Contains("=") Then
                pairs.Add(New String() {l.Substring(0, l.IndexOf("=")).Trim(), l.Substring(l.IndexOf("=") + 1).Trim().Trim(""""c)})
            End If
        Next
        Return pairs
    End Function

    ''' <summary>
    ''' Reads key in [section] of an INI file; "" when the file, the section or the key is missing.
    ''' </summary>
    Public Function LireINI(ByVal section As String, ByVal key As String, ByVal path As String) As String
        For Each pair As String() In LireSectionINI(section, path)
            If String.Equals(pair(0), key, StringComparison.OrdinalIgnoreCase) Then Return pair(1)
        Next
        Return ""
    End Function

    Public Function LireINI3(ByVal section As String, ByVal key As String, ByVal path As String) As String
        Return LireINI(section, key, path)
    End Function

    Public Function LireINI4(ByVal section As String, ByVal key As String, ByVal path As String) As String
        Return LireINI(section, key, path)
    End Function

    ''' <summary>
    ''' Writes key=value in [section] of an INI file, replacing the key where it stands, else adding
    ''' it at the end of the section, else adding the section at the end of the file.
    ''' </summary>
    Public Sub EcrireINI(ByVal path As String, ByVal section As String, ByVal key As String, ByVal value As String)
        Dim lines As New List(Of String)
        If IO.File.Exists(path) Then lines.AddRange(IO.File.ReadAllLines(path, System.Text.Encoding.Default))
        Dim start As Integer = -1
        Dim insertAt As Integer = lines.Count
        For i As Integer = 0 To lines.Count - 1
            Dim l As String = lines(i).Trim()
            If l.StartsWith("[") AndAlso l.EndsWith("]") Then
                If start >= 0 Then Exit For
                If String.Equals(l.Substring(1, l.Length - 2).Trim(), section, StringComparison.OrdinalIgnoreCase) Then start = i
            ElseIf start >= 0 AndAlso l.Contains("=") AndAlso String.Equals(l.Substring(0, l.IndexOf("=")).Trim(), key, StringComparison.OrdinalIgnoreCase) Then
                lines(i) = key & "=" & value
                IO.File.WriteAllLines(path, lines.ToArray(), System.Text.Encoding.Default)
                Exit Sub
            End If
            If start >= 0 AndAlso l <> "" Then insertAt = i + 1
        Next
        If start < 0 Then
            lines.Add("[" & section & "]")
            insertAt = lines.Count
        End If
        lines.Insert(insertAt, key & "=" & value)
        IO.File.WriteAllLines(path, lines.ToArray(), System.Text.Encoding.Default)
    End Sub

End Module
