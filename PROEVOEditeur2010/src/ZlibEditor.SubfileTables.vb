Imports PESLib.Misc

Partial Public Class ZlibEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Level 0: takes a file by its bytes (opened here or sent by IMG Explorer) with its name and
    ''' type, and lists its subfiles in ListView1 / tableOpenIMG2File.
    ''' </summary>
    Public Sub ReadZlib_Bytes(ByVal data As Byte(), ByVal name As String, ByVal type As String)
        SubFile_Niveau_0 = data
        _filename = IO.Path.GetFileName(name)
        type_file_Niveau_0 = type
        Unz_SubFile_Niveau_0 = Contenu(data, type)
        ListView2.Items.Clear()
        tableOpenIMG2File = Table_SubFiles(ListView1, type, Unz_SubFile_Niveau_0, _filename, data.Length, type)
        Info_Mainfile()
    End Sub

    ''' <summary>
    ''' Level 2: lists the subfiles of the level-1 entry chosen in ListView1 in ListView2 /
    ''' tableOpenIMG3File, for ListView2_SelectedIndexChanged.
    ''' </summary>
    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        Dim unz As Byte() = Contenu(SubFile_Niveau_1, type_file_Niveau_1)
        Dim nom As String = tableOpenIMG2File.Rows(sel_bin2)("Nom")
        ' The one subfile of a packed file is its decompressed content.
        If type_file_Niveau_1 = "Packed File" Then
            tableOpenIMG3File = Table_SubFiles(ListView2, "", unz, nom & ".unz", unz.Length, Type_SubFile(unz))
        Else
            tableOpenIMG3File = Table_SubFiles(ListView2, type_file_Niveau_1, unz, nom, SubFile_Niveau_1.Length, type_file_Niveau_1)
        End If
    End Sub

    ''' <summary>
    ''' What a file holds: decompressed for the packed and zlib kinds, the bytes after the 16-byte
    ''' header for a multi file, else the bytes themselves.
    ''' </summary>
    Private Shared Function Contenu(ByVal data As Byte(), ByVal type As String) As Byte()
        Select Case type
            Case "Packed Multi Files", "Packed File", "Zlib High Compressed File"
                Return New Zlib().DeCompress(data)
            Case "Multi Files"
                Return data.Skip(16).ToArray()
        End Select
        Return data
    End Function

    ''' <summary>
    ''' The subfiles {offset, size} in the content of a multi file: UInt32 count at 0, then count
    ''' times (UInt32 offset, UInt32 size) at 4, offsets counted from the start of the content.
    ''' </summary>
    Friend Shared Function Table_Multi(ByVal unz As Byte()) As List(Of Integer())
        Dim entries As New List(Of Integer())
        For i As Integer = 0 To CInt(BitConverter.ToUInt32(unz, 0)) - 1
            entries.Add(New Integer() {CInt(BitConverter.ToUInt32(unz, 4 + 8 * i)), CInt(BitConverter.ToUInt32(unz, 8 + 8 * i))})
        Next
        Return entries
    End Function

    ''' <summary>
    ''' The table (Nom, Offset, Taille, Type) and the list of a file's subfiles: those of a multi
    ''' file, with offsets in the bytes the selection handlers read (the decompressed ones of a
    ''' packed multi file, the stored ones of a multi file), else the file itself as one entry.
    ''' </summary>
    Private Shared Function Table_SubFiles(ByVal list As ListView, ByVal type As String, ByVal unz As Byte(), ByVal name As String, ByVal size As Integer, ByVal entryType As String) As DataTable
        Dim table As New DataTable
        table.Columns.Add("Nom", GetType(String))
        table.Columns.Add("Offset", GetType(Int64))
        table.Columns.Add("Taille", GetType(Int64))
        table.Columns.Add("Type", GetType(String))
        If type = "Packed Multi Files" OrElse type = "Multi Files" Then
            Dim entries As List(Of Integer()) = Table_Multi(unz)
            For i As Integer = 0 To entries.Count - 1
                table.Rows.Add("unnamed_" & i & ".bin", entries(i)(0) + If(type = "Multi Files", 16, 0), entries(i)(1), Type_SubFile(unz.Skip(entries(i)(0)).Take(entries(i)(1)).ToArray()))
            Next
        Else
            table.Rows.Add(name, 0, size, entryType)
        End If
        list.Items.Clear()
        For Each row As DataRow In table.Rows
            list.Items.Add(New ListViewItem(New String() {row("Nom"), CLng(row("Offset")).ToString("##,##0"), CLng(row("Taille")).ToString("##,##0"), row("Type")}))
        Next
        Return table
    End Function

    ''' <summary>
    ''' The type of a subfile from its first bytes (WESYS kinds as in Type_File_0; "STR" and a zero
    ''' byte: a string file).
    ''' </summary>
    Friend Shared Function Type_SubFile(ByVal source As Byte()) As String
        Dim head As String = System.Text.Encoding.ASCII.GetString(source, 0, Math.Min(8, source.Length)).PadRight(8)
        If source.Length = 0 Then Return "-"
        If head.Substring(3, 5) = "WESYS" Then
            Select Case source(2) * 256 + source(1)
                Case 1
                    Return "Multi Files"
                Case 256
                    Return "Packed File"
                Case 257
                    Return "Packed Multi Files"
            End Select
            Return "System File"
        End If
        If head.StartsWith("@UTF") Then Return "CSB Multi Audio File"
        If head.StartsWith("STR" & ChrW(0)) Then Return "String File"
        If source.Length >= 2 AndAlso BitConverter.ToUInt16(source, 0) = &H9C78 Then Return "Zlib High Compressed File"
        Return "Unknown File"
    End Function

End Class
