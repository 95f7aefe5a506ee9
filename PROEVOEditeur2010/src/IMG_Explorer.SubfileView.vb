' Shows details for one subfile of an opened IMG archive and hands it to the right viewer: the
' zlib editor, the music player or the embedded hex box. Each handler first stores the chosen row
' index in sel_bin and its name in Subfile, then branches on the row's "type" text. The same index
' is used for tableOpenIMGFile rows and ListViewIMG items, so both must stay in the same order.
' The raw subfile bytes are read from SubFile_Niveau_0 and the decompressed bytes from
' Unz_SubFile_Niveau_0, and ToolStripButton1 chooses which of the two the hex view decodes.
Imports PESLib

Partial Public Class IMG_Explorer
    Inherits System.Windows.Forms.Form

    Private Sub Info_subfile()

        ' The "Taille" column is the subfile size in bytes. It is shown both raw here and
        ' formatted through GetDisplayBytes on the next label.
        Me.ToolStripTextBox1.Text = (tableOpenIMGFile.Rows(sel_bin)("Taille")) & " bytes"
        ToolStripLabel1.Text = Subfile
        Label13.Text = Subfile

        Me.Label15.Text = "Size : " & IMG_Explorer.GetDisplayBytes(tableOpenIMGFile.Rows(sel_bin)("Taille"))

        ' Type names are matched exactly, case and spacing included. A type not listed here, such
        ' as "Zlib High Compressed File", leaves Label14 and Label20 to Label22 showing the
        ' previous subfile's text.
        Select Case tableOpenIMGFile.Rows(sel_bin)("type").ToString
            Case "Packed Multi Files"
                Label14.Text = "Packed Multi Files"
                ' For packed files, the UInt32 at offset 8 of the raw bytes is shown as the
                ' compressed size and the one at offset 12 as the decompressed size. The subfile
                ' count is the first UInt32 of the decompressed buffer, so that buffer must
                ' already be filled.
                Me.Label20.Text = "Compressed : " & IMG_Explorer.GetDisplayBytes(BitConverter.ToUInt32(SubFile_Niveau_0, 8))
                Me.Label21.Text = "Decompressed : " & IMG_Explorer.GetDisplayBytes(BitConverter.ToUInt32(SubFile_Niveau_0, 12))
                Me.Label22.Text = "Subfiles : " & BitConverter.ToUInt32(Unz_SubFile_Niveau_0, 0)
            Case "Multi Files"
                Label14.Text = "Multi Files"
                ' Unpacked multi-file containers keep their subfile count at offset 16 of the raw
                ' bytes.
                Me.Label20.Text = "Subfiles : " & BitConverter.ToUInt32(SubFile_Niveau_0, 16)
                Me.Label21.Text = ""
                Me.Label22.Text = ""
            Case "AIX Audio File"
                Label14.Text = "AIX Audio File"
                Me.Label20.Text = ""
                Me.Label21.Text = ""
                Me.Label22.Text = ""
            Case "ADX Audio File"
                Label14.Text = "ADX Audio File"
                Me.Label20.Text = ""
                Me.Label21.Text = ""
                Me.Label22.Text = ""
            Case "CSB Multi Audio File"
                Label14.Text = "CSB Multi Audio File"
                Me.Label20.Text = ""
                Me.Label21.Text = ""
                Me.Label22.Text = ""
            Case "System File"
                Label14.Text = "System File"
                Me.Label20.Text = ""
                Me.Label21.Text = ""
                Me.Label22.Text = ""
            Case "Unknown File"
                Label14.Text = "Unknown File"
                Me.Label20.Text = ""
                Me.Label21.Text = ""
                Me.Label22.Text = ""
        End Select

    End Sub

    Private Sub ListViewIMG_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListViewIMG.DoubleClick
        ' Reads the first selected index, so an item must be selected when this runs. Subfile is
        ' set before any editor opens.
        sel_bin = ListViewIMG.SelectedIndices(0)
        Subfile = tableOpenIMGFile.Rows(sel_bin)("Nom")

        ' All three container types go to the zlib editor with the raw bytes, the name and the
        ' type. Audio types are written to disk for the player, and other types do nothing.
        Select Case tableOpenIMGFile.Rows(sel_bin)("type").ToString
            Case "Packed Multi Files"
                ZlibEditor.Show()
                ZlibEditor.ReadZlib_Bytes(SubFile_Niveau_0, tableOpenIMGFile.Rows(sel_bin)("Nom"), tableOpenIMGFile.Rows(sel_bin)("type"))
                ListViewIMG.Items(sel_bin).Selected = True
            Case "Multi Files"
                ZlibEditor.Show()
                ZlibEditor.ReadZlib_Bytes(SubFile_Niveau_0, tableOpenIMGFile.Rows(sel_bin)("Nom"), tableOpenIMGFile.Rows(sel_bin)("type"))
                ListViewIMG.Items(sel_bin).Selected = True
            Case "AIX Audio File"
                ' The same temporary path is reused and overwritten on every play (append is
                ' False). The tmp\tmp2 folder under the startup path must already exist, or the
                ' write throws.
                Dim FileLast = System.Windows.Forms.Application.StartupPath & "\tmp\tmp2\music_tmp.aix"
                My.Computer.FileSystem.WriteAllBytes(FileLast, SubFile_Niveau_0, False)
                ' For AIX only, the UInt16 at offset 64 of the raw bytes is stored in SubADX
                ' before the player is shown and given the file.
                SubADX = BitConverter.ToUInt16(SubFile_Niveau_0, 64)
                PlayerMusic.Show()
                PlayerMusic.OpenAndRead_Music(FileLast)
                ListViewIMG.Items(sel_bin).Selected = True
            Case "ADX Audio File"
                Dim FileLast = System.Windows.Forms.Application.StartupPath & "\tmp\tmp2\music_tmp.adx"
                My.Computer.FileSystem.WriteAllBytes(FileLast, SubFile_Niveau_0, False)
                PlayerMusic.Show()
                PlayerMusic.OpenAndRead_Music(FileLast)
                ListViewIMG.Items(sel_bin).Selected = True
            Case "Zlib High Compressed File"
                ZlibEditor.Show()
                ZlibEditor.ReadZlib_Bytes(SubFile_Niveau_0, tableOpenIMGFile.Rows(sel_bin)("Nom"), tableOpenIMGFile.Rows(sel_bin)("type"))
                ListViewIMG.Items(sel_bin).Selected = True
        End Select

    End Sub

    Private Sub ZlibEditorToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZlibEditorToolStripMenuItem1.Click
        sel_bin = ListViewIMG.SelectedIndices(0)
        Subfile = tableOpenIMGFile.Rows(sel_bin)("Nom")

        ' Same routing as the double-click for container types. The audio cases are deliberately
        ' empty, so this menu item never starts playback.
        Select Case tableOpenIMGFile.Rows(sel_bin)("type").ToString
            Case "Packed Multi Files"
                ZlibEditor.Show()
                ZlibEditor.ReadZlib_Bytes(SubFile_Niveau_0, tableOpenIMGFile.Rows(sel_bin)("Nom"), tableOpenIMGFile.Rows(sel_bin)("type"))
                ListViewIMG.Items(sel_bin).Selected = True
            Case "Multi Files"
                ZlibEditor.Show()
                ZlibEditor.ReadZlib_Bytes(SubFile_Niveau_0, tableOpenIMGFile.Rows(sel_bin)("Nom"), tableOpenIMGFile.Rows(sel_bin)("type"))
                ListViewIMG.Items(sel_bin).Selected = True
            Case "Zlib High Compressed File"
                ZlibEditor.Show()
                ZlibEditor.ReadZlib_Bytes(SubFile_Niveau_0, tableOpenIMGFile.Rows(sel_bin)("Nom"), tableOpenIMGFile.Rows(sel_bin)("type"))
                ListViewIMG.Items(sel_bin).Selected = True
            Case "AIX Audio File"
            Case "ADX Audio File"
        End Select

    End Sub

    Private Sub STREditorToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles STREditorToolStripMenuItem.Click
    End Sub

    Private Sub AudioPlayerConverterToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AudioPlayerConverterToolStripMenuItem.Click


        sel_bin = ListViewIMG.SelectedIndices(0)
        Subfile = tableOpenIMGFile.Rows(sel_bin)("Nom")

        ' Only the two audio types act here. "Packed Multi Files" and any other type fall through
        ' with no effect.
        Select Case tableOpenIMGFile.Rows(sel_bin)("type").ToString
            Case "Packed Multi Files"


            Case "AIX Audio File"
                Dim FileLast = System.Windows.Forms.Application.StartupPath & "\tmp\tmp2\music_tmp.aix"
                My.Computer.FileSystem.WriteAllBytes(FileLast, SubFile_Niveau_0, False)
                SubADX = BitConverter.ToUInt16(SubFile_Niveau_0, 64)
                PlayerMusic.Show()
                PlayerMusic.OpenAndRead_Music(FileLast)
                ListViewIMG.Items(sel_bin).Selected = True
            Case "ADX Audio File"
                Dim FileLast = System.Windows.Forms.Application.StartupPath & "\tmp\tmp2\music_tmp.adx"
                My.Computer.FileSystem.WriteAllBytes(FileLast, SubFile_Niveau_0, False)
                PlayerMusic.Show()
                PlayerMusic.OpenAndRead_Music(FileLast)
                ListViewIMG.Items(sel_bin).Selected = True
        End Select
    End Sub

    Private Sub hexa_editor(ByVal filename As String)
        Dim dataProvider As Be.Windows.Forms.DynamicFileByteProvider
        ' The second argument opens the file read-only, so hex edits are not written back to it.
        dataProvider = New Be.Windows.Forms.DynamicFileByteProvider(filename, True)
        SetHexProvider(dataProvider)
    End Sub

    Private Sub SetHexProvider(ByVal dataProvider As Be.Windows.Forms.DynamicFileByteProvider)
        ' The new provider is attached before the old one is disposed, so the hex box never holds
        ' a disposed provider. The check skips disposal when the same instance is passed again.
        Dim oldProvider As IDisposable = TryCast(hexBox.ByteProvider, IDisposable)
        hexBox.ByteProvider = dataProvider
        If oldProvider IsNot Nothing AndAlso oldProvider IsNot dataProvider Then oldProvider.Dispose()
    End Sub

    Private Sub hexa_editor_decompress(ByVal filename As String)
        ' Unchecked shows the file as it is. Checked decompresses first, but only for the two
        ' compressed types; for any other type the view is left unchanged.
        Select Case ToolStripButton1.Checked
            Case False
                Dim dataProvider As Be.Windows.Forms.DynamicFileByteProvider
                dataProvider = New Be.Windows.Forms.DynamicFileByteProvider(filename, True)
                SetHexProvider(dataProvider)
            Case True
                Select Case tableOpenIMGFile.Rows(sel_bin)("type").ToString
                    Case "Packed Multi Files"
                        Editeur.BeforeDecompress(filename)
                        Dim zl As New PESLib.Misc.Zlib
                        Dim ByteOut As Byte()
                        ' The file is read, decompressed in memory and written back over the same
                        ' path. From then on the file holds the decompressed data, not the
                        ' original.
                        ByteOut = zl.DeCompress(System.IO.File.ReadAllBytes(filename))
                        System.IO.File.WriteAllBytes(filename, ByteOut)

                        Dim dataProvider As Be.Windows.Forms.DynamicFileByteProvider
                        dataProvider = New Be.Windows.Forms.DynamicFileByteProvider(filename, True)
                        SetHexProvider(dataProvider)
                    Case "Zlib High Compressed File"
                        ' This branch works from the in-memory raw bytes, not from the file's
                        ' current content.
                        mZlib.UncompressFile(SubFile_Niveau_0, filename)
                        Dim dataProvider As Be.Windows.Forms.DynamicFileByteProvider
                        dataProvider = New Be.Windows.Forms.DynamicFileByteProvider(filename, True)
                        SetHexProvider(dataProvider)
                End Select
        End Select
    End Sub

    Private Sub Position_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles hexBox.CurrentLineChanged, hexBox.CurrentPositionInLineChanged
        Try
            Dim bytePos As Long
            bytePos = (hexBox.CurrentLine - 1) * hexBox.BytesPerLine + hexBox.CurrentPositionInLine - 1
            ToolStripTextBox3.Text = "Offset: " & bytePos.ToString
            Dim val As Long

            ' The single byte comes from the hex box's provider, but the wider values below come
            ' from the in-memory arrays. They agree only while the displayed file matches the
            ' array that is chosen.
            val = hexBox.ByteProvider.ReadByte(bytePos)
            ToolStripTextBox2.Text = "Value: " & val

            Select Case ToolStripButton1.Checked
                Case False
                    Label19.Text = val
                    Label18.Text = val
                    ' The 16- and 32-bit values are read in the machine's byte order, starting at
                    ' the cursor.
                    Label17.Text = BitConverter.ToInt16(SubFile_Niveau_0, bytePos)
                    Label16.Text = BitConverter.ToUInt16(SubFile_Niveau_0, bytePos)
                    Label11.Text = BitConverter.ToInt32(SubFile_Niveau_0, bytePos)
                    Label10.Text = BitConverter.ToUInt32(SubFile_Niveau_0, bytePos)
                Case True
                    Label19.Text = val
                    Label18.Text = val
                    Label17.Text = BitConverter.ToInt16(Unz_SubFile_Niveau_0, bytePos)
                    Label16.Text = BitConverter.ToUInt16(Unz_SubFile_Niveau_0, bytePos)
                    Label11.Text = BitConverter.ToInt32(Unz_SubFile_Niveau_0, bytePos)
                    Label10.Text = BitConverter.ToUInt32(Unz_SubFile_Niveau_0, bytePos)
            End Select
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Picks the largest unit the size reaches, using powers of 1024. For example, 1536 gives "1.5
    ''' KB (1,536 Bytes)" and 2048 gives "2 KB (2,048 Bytes)" with en-US separators; sizes under
    ''' 1024 are shown as plain bytes.
    ''' </summary>
    Public Shared Function GetDisplayBytes(size As Long) As String
        Dim KB As Long = 1024
        Dim MB As Long = KB * 1024
        Dim GB As Long = MB * 1024
        Dim TB As Long = GB * 1024

        If size < KB Then
            Return String.Format("{0} {1}", size, "Bytes")
        ElseIf size < MB Then
            Return String.Format("{0} {1} ({2} Bytes)", ConvertToOneDigit(size, KB), "KB", ConvertBytesDisplay(size))
        ElseIf size < GB Then
            Return String.Format("{0} {1} ({2} Bytes)", ConvertToOneDigit(size, MB), "MB", ConvertBytesDisplay(size))
        ElseIf size < TB Then
            Return String.Format("{0} {1} ({2} Bytes)", ConvertToOneDigit(size, GB), "GB", ConvertBytesDisplay(size))
        Else
            Return String.Format("{0} {1} ({2} Bytes)", ConvertToOneDigit(size, TB), "TB", ConvertBytesDisplay(size))
        End If
    End Function

    Private Shared Function ConvertBytesDisplay(size As Long) As String
        ' Group separators follow the current culture. A value of 0 would give an empty string,
        ' but GetDisplayBytes sends 0 down the plain-bytes branch, so it never reaches this
        ' function.
        Return size.ToString("###,###,###,###,###", System.Globalization.CultureInfo.CurrentCulture)
    End Function

    Private Shared Function ConvertToOneDigit(size As Long, quan As Long) As String
        ' Dividing one Long by another with "/" gives a Double. The "0.#" format then rounds to
        ' one decimal and drops a trailing zero.
        Dim quotient As Double = size / quan
        Return quotient.ToString("0.#", System.Globalization.CultureInfo.CurrentCulture)
    End Function

    Private Sub ToolStripTextBox4_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox4.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' On Enter, the description is stored in three places: the .dat file in the startup
            ' folder (keyed by the IMG file name and the row index), list column 5 and the table's
            ' "Description" field. All three must be updated together to stay in step.
            EcrireINI(System.Windows.Forms.Application.StartupPath & "\PES2010.dat", Filename_IMG, sel_bin, ToolStripTextBox4.Text)
            ListViewIMG.Items(sel_bin).SubItems.Item(5).Text = ToolStripTextBox4.Text
            tableOpenIMGFile.Rows(sel_bin)("Description") = ToolStripTextBox4.Text
        End If
    End Sub


    Private Sub ToolStripTextBox4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox4.Click
        ' Selecting all of the text on click lets typing replace the old description in one go.
        ToolStripTextBox4.Select(0, ToolStripTextBox4.Text.Length)
    End Sub

    Private Sub Lire_IMG_Description()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' The dialog text combines the IMG_Explorer_Version value with a fixed credit line.
        Dim MessageFinal = "IMG Explorer " & IMG_Explorer_Version & vbNewLine & "GalneTo© 2008/2009"
        MessageBox.Show(MessageFinal, "About P.E.E.S. | IMG Explorer", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

End Class
