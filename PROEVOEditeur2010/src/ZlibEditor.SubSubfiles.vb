' Shows and exports the entries of a nested archive. When an entry is picked in ListView2, its
' bytes are cut from the level-1 buffer or taken whole. The bytes are decompressed if the entry's
' type calls for it, then described in labels. The selection handler fills the shared fields
' sel_bin3, FileTmp, SubFile_Niveau_2 and Unz_SubFile_Niveau_2, and Info_subfile2 reads them, so
' it must run after they are set. The export and decompress handlers write one of these buffers to
' a path from a save dialog. The decompress handlers then rewrite that file with its
' Zlib-decompressed content.
Imports PESLib.Misc
Imports PESLib.Game
Imports System.IO
Imports System.BitConverter


Partial Public Class ZlibEditor
    Inherits System.Windows.Forms.Form

    'Niveau 1

    'Niveau 2

    Private Sub ListView2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView2.SelectedIndexChanged
        ' Each selected index runs the whole extraction in turn, so when several rows are selected
        ' the shared fields end up holding the data of the last one.
        Dim mycollection2 As ListView.SelectedIndexCollection
        mycollection2 = ListView2.SelectedIndices
        Dim fileOffset, fileSize, index As Integer
        For Each index In mycollection2
            ' sel_bin3 is used as a row index into tableOpenIMG3File here, in Info_subfile2 and in
            ' the export handler, so ListView2 positions must match table row order.
            sel_bin3 = index

            ' The parent's type decides the source of the entry's bytes. A compressed multi-file
            ' parent is sliced from its decompressed copy Unz_SubFile_Niveau_1. A single packed
            ' file is taken whole. Any other parent is sliced from the raw SubFile_Niveau_1.
            Select Case type_file_Niveau_1
                Case "Packed Multi Files"
                    inputStream = New MemoryStream(Me.Unz_SubFile_Niveau_1)
                    ' Offset and Taille are positions inside the decompressed parent buffer, so
                    ' Offset 64 with Taille 256 copies bytes 64 through 319.
                    fileOffset = tableOpenIMG3File.Rows(Me.sel_bin3).Item("Offset")
                    fileSize = tableOpenIMG3File.Rows(Me.sel_bin3).Item("Taille")
                    ' ReDim takes the upper index, not the length, so fileSize - 1 gives exactly
                    ' fileSize bytes. A size of 0 gives an empty buffer.
                    If fileSize = 0 Then
                        ReDim FileTmp(-1)
                    Else
                        ReDim FileTmp(fileSize - 1)
                    End If
                    inputStream.Seek(fileOffset, SeekOrigin.Begin)
                    ' MemoryStream.Read copies at most what lies after the offset, so if Offset
                    ' plus Taille passes the end, the tail of FileTmp stays zero.
                    inputStream.Read(FileTmp, 0, fileSize)
                    ' After this assignment SubFile_Niveau_2 and FileTmp refer to the same array.
                    SubFile_Niveau_2 = FileTmp

                Case "Packed File"
                    ' A single packed parent holds one entry, so the level-2 view is the whole
                    ' decompressed parent. FileTmp shares it so the type switch below tests the
                    ' same bytes.
                    SubFile_Niveau_2 = Unz_SubFile_Niveau_1
                    FileTmp = Unz_SubFile_Niveau_1

                Case Else
                    ' Same slicing as above, but from the parent's raw bytes, since no
                    ' decompressed copy is used for these parent types.
                    inputStream = New MemoryStream(Me.SubFile_Niveau_1)
                    fileOffset = tableOpenIMG3File.Rows(Me.sel_bin3).Item("Offset")
                    fileSize = tableOpenIMG3File.Rows(Me.sel_bin3).Item("Taille")
                    If fileSize = 0 Then
                        ReDim FileTmp(-1)
                    Else
                        ReDim FileTmp(fileSize - 1)
                    End If
                    inputStream.Seek(fileOffset, SeekOrigin.Begin)
                    inputStream.Read(FileTmp, 0, fileSize)
                    SubFile_Niveau_2 = FileTmp

            End Select


            ' This switch is on the entry's own type, not the parent's. The three compressed kinds
            ' are decompressed into Unz_SubFile_Niveau_2 and enable the Decompress item, and the
            ' rest disable it. A type string not listed here leaves the labels and menu state as
            ' they were.
            Select Case tableOpenIMG3File.Rows(Me.sel_bin3).Item("Type")
                Case "Packed Multi Files"
                    Me.DecompressToolStripMenuItem.Enabled = True
                    ' Empty entries skip decompression, so Unz_SubFile_Niveau_2 keeps whatever an
                    ' earlier selection left in it.
                    If FileTmp.Length <> 0 Then
                        Unz_SubFile_Niveau_2 = New PESLib.Misc.Zlib().DeCompress(FileTmp)
                    End If
                    Info_subfile2()

                Case "Multi Files"
                    Me.DecompressToolStripMenuItem.Enabled = False
                    Info_subfile2()

                Case "Packed File"
                    Me.DecompressToolStripMenuItem.Enabled = True
                    If FileTmp.Length <> 0 Then
                        Unz_SubFile_Niveau_2 = New PESLib.Misc.Zlib().DeCompress(FileTmp)
                    End If
                    Info_subfile2()

                Case "Zlib High Compressed File"
                    Me.DecompressToolStripMenuItem.Enabled = True
                    If FileTmp.Length <> 0 Then
                        Unz_SubFile_Niveau_2 = New PESLib.Misc.Zlib().DeCompress(FileTmp)
                    End If
                    Info_subfile2()


                Case "Texture File"
                    Me.DecompressToolStripMenuItem.Enabled = False
                    Info_subfile2()

                Case "System File"
                    Me.DecompressToolStripMenuItem.Enabled = False
                    Info_subfile2()

                Case "3D model File"
                    Me.DecompressToolStripMenuItem.Enabled = False
                    Info_subfile2()

                Case "3D animation File"
                    Me.DecompressToolStripMenuItem.Enabled = False
                    Info_subfile2()

                Case "Compiled Vertex Shader File"
                    Me.DecompressToolStripMenuItem.Enabled = False
                    Info_subfile2()

                Case "String File"
                    Me.DecompressToolStripMenuItem.Enabled = False
                    Info_subfile2()

                Case "Unknown File"
                    Me.DecompressToolStripMenuItem.Enabled = False
                    Info_subfile2()

                Case "-"
                    Me.DecompressToolStripMenuItem.Enabled = False
                    Info_subfile2()

            End Select

        Next index

        inputStream.Close()
    End Sub

    ''' <summary>
    ''' Fills Label8 to Label16 from the buffers the selection handler prepared and records the
    ''' entry's type in type_file_Niveau_2. It must not be called before SubFile_Niveau_2, and for
    ''' packed or high-compressed entries Unz_SubFile_Niveau_2, hold the current entry.
    ''' </summary>
    Private Sub Info_subfile2()
        type_file_Niveau_2 = tableOpenIMG3File.Rows(Me.sel_bin3).Item("Type").ToString
        Label8.Text = tableOpenIMG3File.Rows(Me.sel_bin3).Item("Nom").ToString

        Select Case type_file_Niveau_2
            Case "Packed Multi Files"
                Label9.Text = "Packed Multi Files"
                Label10.Text = "Size : " & IMG_Explorer.GetDisplayBytes(Me.SubFile_Niveau_2.Length)
                ' A packed entry's header keeps the compressed size as a UInt32 at byte 8 and the
                ' decompressed size at byte 12, read by BitConverter in machine byte order. The
                ' entry therefore needs at least 16 bytes.
                Label11.Text = "Compressed : " & IMG_Explorer.GetDisplayBytes(BitConverter.ToUInt32(Me.SubFile_Niveau_2, 8))
                Label12.Text = "Decompressed : " & IMG_Explorer.GetDisplayBytes(BitConverter.ToUInt32(Me.SubFile_Niveau_2, 12))
                ' The subfile count is the first UInt32 of the decompressed data, so this needs
                ' Unz_SubFile_Niveau_2 to hold at least 4 bytes.
                Label16.Text = "Subfiles : " & BitConverter.ToUInt32(Me.Unz_SubFile_Niveau_2, 0)


            Case "Multi Files"
                Label9.Text = "Multi Files"
                Label10.Text = "Size : " & IMG_Explorer.GetDisplayBytes(Me.SubFile_Niveau_2.Length)
                ' An uncompressed multi-file container keeps its subfile count as a UInt32 at byte
                ' 16 of its raw bytes.
                Label11.Text = "Subfiles : " & BitConverter.ToUInt32(Me.SubFile_Niveau_2, 16)
                Label12.Text = ""
                Label16.Text = ""

            Case "Packed File"
                Label9.Text = "Packed File"
                Label10.Text = "Size : " & IMG_Explorer.GetDisplayBytes(Me.SubFile_Niveau_2.Length)
                Label11.Text = "Compressed : " & IMG_Explorer.GetDisplayBytes(BitConverter.ToUInt32(Me.SubFile_Niveau_2, 8))
                Label12.Text = "Decompressed : " & IMG_Explorer.GetDisplayBytes(BitConverter.ToUInt32(Me.SubFile_Niveau_2, 12))
                Label16.Text = ""

            Case "Zlib High Compressed File"
                Label9.Text = "Zlib High Compressed File"
                Label10.Text = "Size : " & IMG_Explorer.GetDisplayBytes(Me.SubFile_Niveau_2.Length)
                ' No size header is read for this type: the compressed size is the raw length, and
                ' the decompressed size is the length of the Zlib output.
                Label11.Text = "Compressed : " & IMG_Explorer.GetDisplayBytes(Me.SubFile_Niveau_2.Length)
                Label12.Text = "Decompressed : " & IMG_Explorer.GetDisplayBytes(Me.Unz_SubFile_Niveau_2.Length)
                Label16.Text = "Subfiles : " & BitConverter.ToUInt32(Me.Unz_SubFile_Niveau_2, 0)

            ' The remaining types show only the raw size and blank the other labels, so values
            ' from an earlier selection do not linger.
            Case "Texture File"
                Label9.Text = "Texture File"
                Label10.Text = "Size : " & IMG_Explorer.GetDisplayBytes(Me.SubFile_Niveau_2.Length)
                Label11.Text = ""
                Label12.Text = ""
                Label16.Text = ""

            Case "System File"
                Label9.Text = "System File"
                Label10.Text = "Size : " & IMG_Explorer.GetDisplayBytes(Me.SubFile_Niveau_2.Length)
                Label11.Text = ""
                Label12.Text = ""
                Label16.Text = ""

            Case "3D model File"
                Label9.Text = "3D model File"
                Label10.Text = "Size : " & IMG_Explorer.GetDisplayBytes(Me.SubFile_Niveau_2.Length)
                Label11.Text = ""
                Label12.Text = ""
                Label16.Text = ""

            Case "3D animation File"
                Label9.Text = "3D animation File"
                Label10.Text = "Size : " & IMG_Explorer.GetDisplayBytes(Me.SubFile_Niveau_2.Length)
                Label11.Text = ""
                Label12.Text = ""
                Label16.Text = ""

            Case "Compiled Vertex Shader File"
                Label9.Text = "Compiled Vertex Shader File"
                Label10.Text = "Size : " & IMG_Explorer.GetDisplayBytes(Me.SubFile_Niveau_2.Length)
                Label11.Text = ""
                Label12.Text = ""
                Label16.Text = ""

            Case "String File"
                Label9.Text = "String File"
                Label10.Text = "Size : " & IMG_Explorer.GetDisplayBytes(Me.SubFile_Niveau_2.Length)
                Label11.Text = ""
                Label12.Text = ""
                Label16.Text = ""

            Case "Unknown File"
                Label9.Text = "Unknown File"
                Label10.Text = "Size : " & IMG_Explorer.GetDisplayBytes(Me.SubFile_Niveau_2.Length)
                Label11.Text = ""
                Label12.Text = ""
                Label16.Text = ""

            Case "-"
                Label9.Text = "-"
                Label10.Text = "Size : " & IMG_Explorer.GetDisplayBytes(Me.SubFile_Niveau_2.Length)
                Label11.Text = ""
                Label12.Text = ""
                Label16.Text = ""

        End Select
    End Sub

    ''' <summary>
    ''' Saves the level-1 buffer SubFile_Niveau_1 under the default name _filename.
    ''' </summary>
    Private Sub ToolStripButtonExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonExport.Click
        Dim saveFile As New SaveFileDialog
        With saveFile
            .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            .Title = "Export file"
            .FileName = _filename
            If .ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                Dim save_path As String = .FileName

                ' The append flag is False, so an existing file at the chosen path is replaced
                ' rather than extended.
                My.Computer.FileSystem.WriteAllBytes(.FileName, Me.SubFile_Niveau_1, False)
            End If
        End With
    End Sub

    Private Sub ToolStripButtonImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonImport.Click
    End Sub

    Private Sub ExportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToolStripMenuItem.Click
        ' Focus decides which level is exported. With ListView1 focused, SubFile_Niveau_1 is saved
        ' under Label2's text. Otherwise the ListView2 entry's SubFile_Niveau_2 is saved under
        ' Label8's text. SelectedIndices.Item(0) needs at least one selected row in the chosen
        ' list.
        If ListView1.Focused = True Then
            sel_bin2 = Me.ListView1.SelectedIndices.Item(0)

            Dim saveFile As New SaveFileDialog
            With saveFile
                .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
                .Title = "Export file"
                .FileName = Label2.Text
                If .ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    Dim save_path As String = .FileName

                    My.Computer.FileSystem.WriteAllBytes(.FileName, Me.SubFile_Niveau_1, False)
                End If
            End With
        Else
            ' sel_bin3 is refreshed from the current selection, but the bytes written are whatever
            ' SubFile_Niveau_2 holds from the last run of the selection handler.
            sel_bin3 = Me.ListView2.SelectedIndices.Item(0)

            Dim saveFile As New SaveFileDialog
            With saveFile
                .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
                .Title = "Export file"
                .FileName = Label8.Text
                If .ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    Dim save_path As String = .FileName

                    My.Computer.FileSystem.WriteAllBytes(.FileName, Me.SubFile_Niveau_2, False)
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Behaves the same as the toolbar export button: SubFile_Niveau_1 under _filename.
    ''' </summary>
    Private Sub ExportFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportFileToolStripMenuItem.Click
        Dim saveFile As New SaveFileDialog
        With saveFile
            .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            .Title = "Export file"
            .FileName = _filename
            If .ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                Dim save_path As String = .FileName

                My.Computer.FileSystem.WriteAllBytes(.FileName, Me.SubFile_Niveau_1, False)
            End If
        End With
    End Sub

    Private Sub ImportFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportFileToolStripMenuItem.Click
    End Sub

    ''' <summary>
    ''' Decompression goes through disk in three steps. The raw SubFile_Niveau_1 is written to the
    ''' chosen path, and that path is passed to Editeur.BeforeDecompress. The file is then read
    ''' back, run through Zlib.DeCompress and overwritten with the result. The default name is the
    ''' first column of ListView1 row sel_bin2 plus ".unz", so sel_bin2 must be a valid row.
    ''' </summary>
    Private Sub ToolStripBtnDecompress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripBtnDecompress.Click
        Dim saveFile As New SaveFileDialog
        With saveFile
            .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            .Title = "Decompress file"
            .FileName = ListView1.Items(sel_bin2).SubItems(0).Text.ToString & ".unz"
            If .ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                Dim save_path As String = .FileName

                My.Computer.FileSystem.WriteAllBytes(.FileName, Me.SubFile_Niveau_1, False)
                Editeur.BeforeDecompress(.FileName)
                ' Reading the bytes back from disk means any change BeforeDecompress makes to the
                ' file is included in what gets decompressed.
                File.WriteAllBytes(.FileName, New PESLib.Misc.Zlib().DeCompress(File.ReadAllBytes(.FileName)))
            End If
        End With

    End Sub

    Private Sub ToolStripBtnCompress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripBtnCompress.Click

    End Sub

    ''' <summary>
    ''' Same three-step write, call and decompress sequence as the toolbar Decompress button.
    ''' </summary>
    Private Sub DecompressFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecompressFileToolStripMenuItem.Click
        Dim saveFile As New SaveFileDialog
        With saveFile
            .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            .Title = "Decompress file"
            .FileName = ListView1.Items(sel_bin2).SubItems(0).Text.ToString & ".unz"
            If .ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                Dim save_path As String = .FileName

                My.Computer.FileSystem.WriteAllBytes(.FileName, Me.SubFile_Niveau_1, False)
                Editeur.BeforeDecompress(.FileName)
                File.WriteAllBytes(.FileName, New PESLib.Misc.Zlib().DeCompress(File.ReadAllBytes(.FileName)))
            End If
        End With
    End Sub

    Private Sub CompressFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompressFileToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Menu entry enabled by the ListView2 selection handler for compressed types, yet it
    ''' decompresses the level-1 buffer SubFile_Niveau_1 with the same three steps as the toolbar
    ''' button.
    ''' </summary>
    Private Sub DecompressToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecompressToolStripMenuItem.Click
        Dim saveFile As New SaveFileDialog
        With saveFile
            .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            .Title = "Decompress file"
            .FileName = ListView1.Items(sel_bin2).SubItems(0).Text.ToString & ".unz"
            If .ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                Dim save_path As String = .FileName

                My.Computer.FileSystem.WriteAllBytes(.FileName, Me.SubFile_Niveau_1, False)
                Editeur.BeforeDecompress(.FileName)
                File.WriteAllBytes(.FileName, New PESLib.Misc.Zlib().DeCompress(File.ReadAllBytes(.FileName)))
            End If
        End With
    End Sub

    Private Sub ToolStripBtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripBtnSave.Click

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' The version shown comes from Zlib_Editor_Version.
        MessageBox.Show("Zlib Editor " & Zlib_Editor_Version & vbCrLf & "GalneTo© 2008/2009", "About P.E.E.S. | Zlib Editor", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Opens STREditor on the fully decompressed Unz_SubFile_Niveau_0. Each selected ListView1
    ''' index becomes sel_bin2 and selects the block at the same position in ComboBoxBlock.
    ''' ListView1 rows and combo box blocks must therefore line up, and with several rows selected
    ''' the last one stays selected.
    ''' </summary>
    Private Sub STREditorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STREditorToolStripMenuItem.Click
        STREditor.Show()
        STREditor.ReadSTR_bytes(Me.Unz_SubFile_Niveau_0)
        Dim mycollection As ListView.SelectedIndexCollection
        mycollection = ListView1.SelectedIndices
        For Each i In mycollection
            sel_bin2 = i
            STREditor.ComboBoxBlock.SelectedIndex = sel_bin2
        Next i
    End Sub

    Private Sub ZlibEditorToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZlibEditorToolStripMenuItem1.Click
    End Sub

End Class
