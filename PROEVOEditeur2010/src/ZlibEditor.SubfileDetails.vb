' Shows details of an opened container and of the entry picked from its list, filling the form's
' labels and status bar. Info_Mainfile describes the level-0 buffer according to
' type_file_Niveau_0. Selecting rows in ListView1 copies each entry's bytes into SubFile_Niveau_1,
' located by the Offset and Taille columns of tableOpenIMG2File, taking them from either the raw
' or the decompressed level-0 buffer. Compressed entries are then inflated into
' Unz_SubFile_Niveau_1, and Info_subfile describes the entry. The handler and Info_subfile share
' sel_bin2, FileTmp and the level-1 buffers, so all of them must be set before Info_subfile runs.
Imports PESLib.Misc
Partial Public Class ZlibEditor
    Inherits System.Windows.Forms.Form

    Private Sub Info_Mainfile()
        ' The status bar shows the container path followed by the open file's name in brackets.
        ToolStripStatusLabel1.Text = IMG_Explorer.Full_Path_IMG & " [" & _filename & "]" 'Base le chemain d'acces au fichier dans le status bar
        Label13.Text = _filename

        ' Which header fields can be shown depends on the container type chosen when the file was
        ' opened.
        Select Case type_file_Niveau_0

            Case "Packed Multi Files"
                Label14.Text = "Packed Multi Files"
                Label15.Text = "Size : " & IMG_Explorer.GetDisplayBytes(SubFile_Niveau_0.Length)
                ' Bytes 8 to 11 and 12 to 15 of the raw header hold the compressed and
                ' decompressed sizes. BitConverter reads them in the machine's byte order, so on
                ' little-endian hardware the bytes 00 10 00 00 give 4096. The buffer needs at
                ' least 16 bytes or BitConverter throws.
                Label20.Text = "Compressed : " & IMG_Explorer.GetDisplayBytes(BitConverter.ToUInt32(SubFile_Niveau_0, 8))
                Label21.Text = "Decompressed : " & IMG_Explorer.GetDisplayBytes(BitConverter.ToUInt32(SubFile_Niveau_0, 12))
                ' The subfile count is the first 32-bit value of the inflated buffer, not the raw
                ' one, so Unz_SubFile_Niveau_0 must already hold the decompressed data.
                Label1.Text = "Subfiles : " & BitConverter.ToUInt32(Unz_SubFile_Niveau_0, 0)

            Case "Multi Files"
                Label14.Text = "Multi Files"
                Label15.Text = "Size : " & IMG_Explorer.GetDisplayBytes(SubFile_Niveau_0.Length)
                ' Unpacked containers keep their entry count at byte 16 of the raw data.
                Label20.Text = "Subfiles : " & BitConverter.ToUInt32(SubFile_Niveau_0, 16) 'nombre de subfiles
                Label21.Text = ""
                Label1.Text = ""


            Case "AIX Audio File"
                Label14.Text = "AIX Audio File"
                ' Audio and unknown files have no header fields to show, so the extra labels are
                ' blanked.
                Label20.Text = ""
                Label21.Text = ""
                Label1.Text = ""


            Case "ADX Audio File"
                Label14.Text = "ADX Audio File"
                Label20.Text = ""
                Label21.Text = ""
                Label1.Text = ""


            Case "Unknown File"
                Label14.Text = "Unknown File"
                Label20.Text = ""
                Label21.Text = ""
                Label1.Text = ""
        End Select



    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
    End Sub


    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        ListView2.Items.Clear()

        ' Each selected index is used directly as a row number in tableOpenIMG2File, so the table
        ' rows must follow the same order as ListView1's items. With several rows selected, the
        ' labels end up describing the last one.
        For Each index As Integer In ListView1.SelectedIndices
            sel_bin2 = index

            ' Entries of a packed container are addressed inside the inflated level-0 buffer; for
            ' every other container type the offsets point into the raw bytes.
            Select Case type_file_Niveau_0
                Case "Packed Multi Files"
                    Dim fs As New IO.MemoryStream(Unz_SubFile_Niveau_0)
                    inputStream = fs

                    Dim off5, len5 As Integer
                    off5 = CInt(tableOpenIMG2File.Rows(sel_bin2)("Offset"))
                    len5 = CInt(tableOpenIMG2File.Rows(sel_bin2)("Taille"))
                    ' A Taille of 0 gives an empty array; otherwise the array holds exactly Taille
                    ' bytes, so Offset 2048 with Taille 512 copies bytes 2048 through 2559.
                    If len5 = 0 Then
                        ReDim FileTmp(-1)
                    Else
                        ReDim FileTmp(len5 - 1)
                    End If
                    inputStream.Seek(off5, IO.SeekOrigin.Begin)
                    ' MemoryStream.Read copies fewer bytes when the entry runs past the end of the
                    ' buffer, leaving the rest of FileTmp as zeros, and the returned count is not
                    ' checked.
                    inputStream.Read(FileTmp, 0, len5)
                    ' After this assignment SubFile_Niveau_1 and FileTmp refer to the same array,
                    ' so a change made through either name is seen through both.
                    SubFile_Niveau_1 = FileTmp

                Case Else
                    Dim fs As New IO.MemoryStream(SubFile_Niveau_0)
                    inputStream = fs

                    Dim off4, len4 As Integer
                    off4 = CInt(tableOpenIMG2File.Rows(sel_bin2)("Offset"))
                    len4 = CInt(tableOpenIMG2File.Rows(sel_bin2)("Taille"))
                    If len4 = 0 Then
                        ReDim FileTmp(-1)
                    Else
                        ReDim FileTmp(len4 - 1)
                    End If
                    inputStream.Seek(off4, IO.SeekOrigin.Begin)
                    inputStream.Read(FileTmp, 0, len4)
                    SubFile_Niveau_1 = FileTmp

            End Select

            ' The entry's own Type column, not the container's, decides whether Decompress is
            ' enabled and whether the bytes are inflated.
            Select Case tableOpenIMG2File.Rows(sel_bin2)("Type")

                Case "Packed Multi Files"
                    DecompressToolStripMenuItem.Enabled = True
                    ' Inflation is skipped for an empty entry, so Unz_SubFile_Niveau_1 keeps
                    ' whatever it held before.
                    If FileTmp.Length = 0 Then
                        'essai de corriger crash
                    Else
                        Dim Zlib2 As New Zlib
                        Unz_SubFile_Niveau_1 = Zlib2.DeCompress(FileTmp)
                    End If
                    Info_subfile()

                Case "Multi Files"
                    DecompressToolStripMenuItem.Enabled = False
                    Info_subfile()

                Case "Packed File"
                    DecompressToolStripMenuItem.Enabled = True
                    If FileTmp.Length = 0 Then
                        'essai de corriger crash
                    Else
                        Dim Zlib2 As New Zlib
                        Unz_SubFile_Niveau_1 = Zlib2.DeCompress(FileTmp)
                    End If
                    Info_subfile()

                Case "Zlib High Compressed File"
                    DecompressToolStripMenuItem.Enabled = True
                    If FileTmp.Length = 0 Then
                        'essai de corriger crash
                    Else
                        Dim Zlib2 As New Zlib
                        Unz_SubFile_Niveau_1 = Zlib2.DeCompress(FileTmp)
                    End If
                    Info_subfile()

                Case "Texture File"
                    DecompressToolStripMenuItem.Enabled = False
                    Info_subfile()

                Case "System File"
                    DecompressToolStripMenuItem.Enabled = False
                    Info_subfile()

                Case "3D model File"
                    DecompressToolStripMenuItem.Enabled = False
                    Info_subfile()

                Case "3D animation File"
                    DecompressToolStripMenuItem.Enabled = False
                    Info_subfile()

                Case "Compiled Vertex Shader File"
                    DecompressToolStripMenuItem.Enabled = False
                    Info_subfile()

                Case "String File"
                    DecompressToolStripMenuItem.Enabled = False
                    Info_subfile()
                    ' The string editor is loaded from the whole inflated level-0 buffer rather
                    ' than the selected entry, and its block selector is set to the same index as
                    ' the selected row.
                    STREditor.ReadSTR_bytes(Unz_SubFile_Niveau_0)

                    For Each index2 As Integer In ListView1.SelectedIndices
                        STREditor.ComboBoxBlock.SelectedIndex = sel_bin2
                    Next


                Case "Unknown File"
                    DecompressToolStripMenuItem.Enabled = False
                    Info_subfile()

                Case "-"
                    DecompressToolStripMenuItem.Enabled = False
                    Info_subfile()

            End Select


        Next
        inputStream.Close()


    End Sub

    Private Sub Info_subfile()
        ' Type and Nom are read from the row chosen by sel_bin2, so the caller must set sel_bin2
        ' and SubFile_Niveau_1 first; the type is kept in type_file_Niveau_1.
        type_file_Niveau_1 = tableOpenIMG2File.Rows(sel_bin2)("Type").ToString
        Label2.Text = tableOpenIMG2File.Rows(sel_bin2)("Nom").ToString
        Select Case type_file_Niveau_1

            Case "Packed Multi Files"


                Label3.Text = "Packed Multi Files"
                Label4.Text = "Size : " & IMG_Explorer.GetDisplayBytes(SubFile_Niveau_1.Length)
                ' Packed entries use the same header layout as a packed container: sizes at bytes
                ' 8 and 12 of the raw entry, and the count at the start of the inflated data. An
                ' entry shorter than 16 bytes makes BitConverter throw.
                Label5.Text = "Compressed : " & IMG_Explorer.GetDisplayBytes(BitConverter.ToUInt32(SubFile_Niveau_1, 8))
                Label6.Text = "Decompressed : " & IMG_Explorer.GetDisplayBytes(BitConverter.ToUInt32(SubFile_Niveau_1, 12))
                Label7.Text = "Subfiles : " & BitConverter.ToUInt32(Unz_SubFile_Niveau_1, 0)

            Case "Multi Files"

                Label3.Text = "Multi Files"
                Label4.Text = "Size : " & IMG_Explorer.GetDisplayBytes(SubFile_Niveau_1.Length)
                Label5.Text = "Subfiles : " & BitConverter.ToUInt32(SubFile_Niveau_1, 16)
                Label6.Text = ""
                Label7.Text = ""


            Case "Packed File"
                Label3.Text = "Packed File"
                Label4.Text = "Size : " & IMG_Explorer.GetDisplayBytes(SubFile_Niveau_1.Length)
                ' Packed single files show both header sizes but no subfile count.
                Label5.Text = "Compressed : " & IMG_Explorer.GetDisplayBytes(BitConverter.ToUInt32(SubFile_Niveau_1, 8))
                Label6.Text = "Decompressed : " & IMG_Explorer.GetDisplayBytes(BitConverter.ToUInt32(SubFile_Niveau_1, 12))
                Label7.Text = ""


            Case "Zlib High Compressed File"
                Label3.Text = "Zlib High Compressed File"
                Label4.Text = "Size : " & IMG_Explorer.GetDisplayBytes(SubFile_Niveau_1.Length)
                ' For this type the sizes come from the array lengths rather than a header, so
                ' Compressed always equals Size; the subfile count still comes from the first 4
                ' inflated bytes.
                Label5.Text = "Compressed : " & IMG_Explorer.GetDisplayBytes(SubFile_Niveau_1.Length)
                Label6.Text = "Decompressed : " & IMG_Explorer.GetDisplayBytes(Unz_SubFile_Niveau_1.Length)
                Label7.Text = "Subfiles : " & BitConverter.ToUInt32(Unz_SubFile_Niveau_1, 0)


            Case "Texture File"
                Label3.Text = "Texture File"
                ' Types with no known header show only their raw size and blank the other labels.
                Label4.Text = "Size : " & IMG_Explorer.GetDisplayBytes(SubFile_Niveau_1.Length)
                Label5.Text = ""
                Label6.Text = ""
                Label7.Text = ""

            Case "System File"
                Label3.Text = "System File"
                Label4.Text = "Size : " & IMG_Explorer.GetDisplayBytes(SubFile_Niveau_1.Length)
                Label5.Text = ""
                Label6.Text = ""
                Label7.Text = ""


            Case "3D model File"
                Label3.Text = "3D model File"
                Label4.Text = "Size : " & IMG_Explorer.GetDisplayBytes(SubFile_Niveau_1.Length)
                Label5.Text = ""
                Label6.Text = ""
                Label7.Text = ""


            Case "3D animation File"
                Label3.Text = "3D animation File"
                Label4.Text = "Size : " & IMG_Explorer.GetDisplayBytes(SubFile_Niveau_1.Length)
                Label5.Text = ""
                Label6.Text = ""
                Label7.Text = ""


            Case "Compiled Vertex Shader File"
                Label3.Text = "Compiled Vertex Shader File"
                Label4.Text = "Size : " & IMG_Explorer.GetDisplayBytes(SubFile_Niveau_1.Length)
                Label5.Text = ""
                Label6.Text = ""
                Label7.Text = ""


            Case "String File"
                Label3.Text = "String File"
                Label4.Text = "Size : " & IMG_Explorer.GetDisplayBytes(SubFile_Niveau_1.Length)
                Label5.Text = ""
                Label6.Text = ""
                Label7.Text = ""


            Case "Unknown File"
                Label3.Text = "Unknown File"
                Label4.Text = "Size : " & IMG_Explorer.GetDisplayBytes(SubFile_Niveau_1.Length)
                Label5.Text = ""
                Label6.Text = ""
                Label7.Text = ""

            Case "-"
                Label3.Text = "-"
                Label4.Text = "Size : " & IMG_Explorer.GetDisplayBytes(SubFile_Niveau_1.Length)
                Label5.Text = ""
                Label6.Text = ""
                Label7.Text = ""


        End Select

    End Sub


End Class
