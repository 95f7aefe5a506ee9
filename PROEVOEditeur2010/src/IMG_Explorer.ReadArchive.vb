' Reads an AFS archive's table of entries into a DataTable and a ListView, guesses each entry's
' kind from its first bytes, and lets the user view, export or decompress one entry. Read_IMG
' fills tableOpenIMGFile so that row i and list item i both describe entry i. The selection
' handler uses that row's Offset and Taille to read the entry again from Full_Path_IMG into the
' shared SubFile_Niveau_0 field. Export and Decompress write that field, so they act on the entry
' loaded by the most recent selection change. The shared inputStream is opened and closed again in
' each of these steps, and the Type text stored per row decides which menu items are enabled and
' which viewer receives the bytes.
Imports PESLib.Misc
Imports System.IO
Imports System.Text
Imports System.Threading
Imports Microsoft.Office.Interop
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.TaskDialog

Partial Public Class IMG_Explorer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds tableOpenIMGFile and ListViewIMG from imgFileName. Only a file whose first three
    ''' bytes read "AFS" gets rows. Any other file leaves a table that has columns and no rows, and
    ''' NB_Subfile keeps its earlier value. Stream and reader are closed in the Finally, so if an
    ''' exception is thrown, Info_IMG and the grid binding at the end are skipped, while the partly
    ''' filled table stays assigned.
    ''' </summary>
    Private Sub Read_IMG(ByVal imgFileName As String)
        Dim Offset0 As Long
        Dim Size0 As Int64
        ' displaySize is set only in the steps for entries 1 and later, so during step 0 it is
        ' still 0.
        Dim displaySize As Int64
        Dim columnOpenIMGFile As DataColumn

        Dim LoadIMGtableinfo As Boolean = False

        ToolStripProgressBar1.Minimum = 0
        ToolStripProgressBar1.Value = 0

        ListViewIMG.Items.Clear()

        Dim _fileInfo As New FileInfo(imgFileName)
        ' inputStream is the form's shared stream field, and here it stays open only until the
        ' Finally below.
        inputStream = New FileStream(imgFileName, FileMode.Open, FileAccess.Read)

        ' BinaryReader reads integers little-endian, so each table offset and size is taken from
        ' its four bytes in low-to-high order.
        Dim _endianReader As New BinaryReader(inputStream)
        Try

        'Check if file is AFS file
        tableOpenIMGFile = New DataTable
        ' Nom gets the generated entry name and Offset and Taille get the two table values.
        ' TailleMax gets the distance to the next entry's offset or to the end of file, and Type
        ' gets the text label that ListViewIMG_SelectedIndexChanged switches on.
        columnOpenIMGFile = tableOpenIMGFile.Columns.Add("Nom", Type.GetType("System.String"))
        tableOpenIMGFile.Columns.Add("Offset", Type.GetType("System.Int64"))
        tableOpenIMGFile.Columns.Add("Taille", Type.GetType("System.Int64"))
        tableOpenIMGFile.Columns.Add("TailleMax", Type.GetType("System.Int64"))
        tableOpenIMGFile.Columns.Add("Type", Type.GetType("System.String"))
        tableOpenIMGFile.Columns.Add("Description", Type.GetType("System.String"))

        tableOpenIMGFile.Columns.Add("OtherInfo", Type.GetType("System.String"))

        Dim header As String
        Dim utf8 As UTF8Encoding = New UTF8Encoding()
        ' Only bytes 0 to 2 are compared. Byte 3 is skipped by the seek to offset 4 below.
        header = utf8.GetString(_endianReader.ReadBytes(3), 0, 3)

        If (header = "AFS") Then

            ' The answer only decides whether each entry's Description is looked up. Rows, names
            ' and types are built either way.
            Dim resultat As DialogResult = MessageBox.Show("Do you want to load IMG file table description ?" & vbCrLf &
                                                               "(This can take many time !)", "Open IMG files ...", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If (resultat = DialogResult.Yes) Then
                LoadIMGtableinfo = True
            Else
                LoadIMGtableinfo = False
            End If

            ' The entry count is the UInt32 at offset 4, and the offset/size pairs start right
            ' after it at offset 8.
            inputStream.Seek(4, SeekOrigin.Begin)
            Dim EntryCount As Long = _endianReader.ReadUInt32
            ' Caps the count at the number of 8-byte pairs that fit after the 8-byte header, and
            ' also keeps CInt below and 8 + i * 8 within Integer range. Example: a 1,000-byte file
            ' allows (1000 - 8) \ 8 = 124 entries, so a header count of 500 becomes 124.
            Dim MaxEntries As Long = Math.Min(Math.Max(0L, (_fileInfo.Length - 8) \ 8), CLng((Integer.MaxValue - 8) \ 8))
            If EntryCount > MaxEntries Then
                EntryCount = MaxEntries
            End If
            ' With a count of 0 the loop bound becomes -1 and no step runs, which keeps the final
            ' step from reaching Rows(i - 1) at i = 0.
            Dim MaxSubFile As Integer = CInt(EntryCount)
            ' NB_Subfile is the value Info_IMG shows as the subfile count.
            NB_Subfile = MaxSubFile

            ' The loop runs one step past the last entry. Steps 0 to MaxSubFile - 1 each add one
            ' row and one list item. The final step (Case MaxSubFile) adds nothing and only sets
            ' TailleMax of the last row. So table row i and list item i both describe entry i.
            For i = 0 To If(MaxSubFile = 0, -1, MaxSubFile)
                ToolStripProgressBar1.Maximum = MaxSubFile
                ' A fresh row is created in every step, but the final step never adds it to the
                ' table.
                rowOpenIMGFile = tableOpenIMGFile.NewRow

                Dim FileName As String = ""
                Dim typ As String = ""
                Dim otherinfo As String = ""

                Dim itm As New ListViewItem
                Select Case i
                    Case 0
                        ' There is no seek before the first pair, because reading the count left
                        ' the stream at offset 8, where entry 0's offset and size are stored.
                        Offset0 = _endianReader.ReadUInt32()
                        rowOpenIMGFile("Offset") = Offset0
                        Size0 = _endianReader.ReadUInt32()
                        rowOpenIMGFile("Taille") = Size0
                        ' Starts at 0 and is overwritten in step 1, or in the final step when this
                        ' is the only entry.
                        rowOpenIMGFile("TailleMax") = 0

                        ' Moving into the entry's data means every later step has to seek back
                        ' into the table before reading its own pair.
                        inputStream.Seek(CType(Offset0, Long), IO.SeekOrigin.Begin)
                        ' ReadableLength clips the read to the bytes that exist, so an entry whose
                        ' offset lies past the end of file yields an empty array and the type "-".
                        Dim SubFile_Niveau_0 As Byte() = _endianReader.ReadBytes(ReadableLength(Offset0, Size0, inputStream.Length))

                        If SubFile_Niveau_0.Length = 0 Then
                            ' Empty entries get type "-" and leave the item's ImageIndex unset.
                            typ = "-"
                            rowOpenIMGFile("Type") = typ
                            FileName = "unnamed_" & i & ".bin"
                            rowOpenIMGFile("Nom") = FileName
                        Else
                            ' Bytes 3 and 2 are placed swapped into a little-endian UInt16, so
                            ' this reads bytes 2-3 as a big-endian value. For example, bytes 2 =
                            ' 0x01 and 3 = 0x20 give 0x0120 = 288, and the "CRI" test then looks
                            ' at byte 289. Only the first two of the three bytes are used.
                            ' Entries shorter than eight bytes are tested on a zero-padded copy.
                            If SubFile_Niveau_0.Length < 8 Then Array.Resize(SubFile_Niveau_0, 8)
                            Dim UnzTest As Byte() = New Byte(2) {}
                            Buffer.BlockCopy(SubFile_Niveau_0, 3, UnzTest, 0, 1)
                            Buffer.BlockCopy(SubFile_Niveau_0, 2, UnzTest, 1, 1)
                            Dim UnzOffsetInt16 As Integer = BitConverter.ToUInt16(UnzTest, 0)
                            Dim UnzOffset As Integer = UnzOffsetInt16 + 1

                            ' If three bytes at the computed position do not fit in the data, the
                            ' "CRI" test falls back to the start of the entry.
                            If UnzOffset > SubFile_Niveau_0.Length - 3 Then
                                UnzOffset = 0
                            End If

                            ' The WESYS test runs first, so a match is never checked for the other
                            ' markers. Bytes 2 and 1 then pick the kind. For example, byte 2 = 1
                            ' with byte 1 = 1 gives "Packed Multi Files", and byte 2 = 0 with byte
                            ' 1 = 1 gives "Multi Files". Pairs with no case of their own give
                            ' "System File".
                            If (utf8.GetString(SubFile_Niveau_0, 3, 5) = "WESYS") Then
                                Select Case SubFile_Niveau_0(2)
                                    Case 0
                                        Select Case SubFile_Niveau_0(1)
                                            Case 1
                                                typ = "Multi Files"
                                                rowOpenIMGFile("Type") = typ
                                                FileName = "unnamed_" & i & ".bin"
                                                rowOpenIMGFile("Nom") = FileName
                                                ' ImageIndex picks the item's icon from the list
                                                ' view's image list. The Unknown branch sets none.
                                                itm.ImageIndex = 8

                                            Case Else
                                                typ = "System File"
                                                rowOpenIMGFile("Type") = typ
                                                FileName = "unnamed_" & i & ".bin"
                                                rowOpenIMGFile("Nom") = FileName
                                                itm.ImageIndex = 3
                                        End Select
                                    Case 1
                                        Select Case SubFile_Niveau_0(1)
                                            Case 0
                                                typ = "Packed File"
                                                rowOpenIMGFile("Type") = typ
                                                FileName = "unnamed_" & i & ".bin"
                                                rowOpenIMGFile("Nom") = FileName
                                                itm.ImageIndex = 0

                                            Case 1
                                                typ = "Packed Multi Files"
                                                rowOpenIMGFile("Type") = typ
                                                FileName = "unnamed_" & i & ".bin"
                                                rowOpenIMGFile("Nom") = FileName
                                                itm.ImageIndex = 7

                                            Case Else
                                                typ = "System File"
                                                rowOpenIMGFile("Type") = typ
                                                FileName = "unnamed_" & i & ".bin"
                                                rowOpenIMGFile("Nom") = FileName
                                                itm.ImageIndex = 3
                                        End Select
                                    Case Else
                                        typ = "System File"
                                        rowOpenIMGFile("Type") = typ
                                        FileName = "unnamed_" & i & ".bin"
                                        rowOpenIMGFile("Nom") = FileName
                                        itm.ImageIndex = 3
                                End Select


                            ElseIf utf8.GetString(SubFile_Niveau_0, 0, 3) = "AIX" Then
                                typ = "AIX Audio File"
                                rowOpenIMGFile("Type") = typ
                                FileName = "unnamed_" & i & ".aix"
                                rowOpenIMGFile("Nom") = FileName
                                itm.ImageIndex = 1
                                ' The count shown is the UInt16 at offset 0x40, read
                                ' little-endian, followed by " ADX files".
                                otherinfo = BitConverter.ToUInt16(SubFile_Niveau_0, &H40) & " ADX files".ToString
                                rowOpenIMGFile("OtherInfo") = BitConverter.ToUInt16(SubFile_Niveau_0, &H40) & " ADX files".ToString

                            ElseIf utf8.GetString(SubFile_Niveau_0, UnzOffset, 3) = "CRI" Then
                                ' This branch is reached only after the WESYS and AIX tests
                                ' failed, and its "CRI" marker was searched at the computed
                                ' UnzOffset rather than at a fixed position.
                                typ = "ADX Audio File"
                                rowOpenIMGFile("Type") = typ
                                FileName = "unnamed_" & i & ".adx"
                                rowOpenIMGFile("Nom") = FileName
                                itm.ImageIndex = 1
                                ' Byte 0x27 decides where the 15 bytes of OtherInfo text are read:
                                ' offset 0x40 when it equals 1, otherwise offset 0x2C.
                                Dim infoaudio As Integer = SubFile_Niveau_0(&H27)
                                Select Case infoaudio
                                    Case 1
                                        otherinfo = utf8.GetString(SubFile_Niveau_0, &H40, 15)
                                        rowOpenIMGFile("OtherInfo") = otherinfo
                                    Case Else
                                        otherinfo = utf8.GetString(SubFile_Niveau_0, &H2C, 15)
                                        rowOpenIMGFile("OtherInfo") = otherinfo
                                End Select

                            ElseIf utf8.GetString(SubFile_Niveau_0, 0, 4) = "@UTF" Then
                                typ = "CSB Multi Audio File"
                                rowOpenIMGFile("Type") = typ
                                FileName = "unnamed_" & i & ".csb"
                                rowOpenIMGFile("Nom") = FileName
                                itm.ImageIndex = 1

                            ElseIf BitConverter.ToUInt16(SubFile_Niveau_0, 0) = &H9C78 Then

                                ' The test matches first bytes 0x78 then 0x9C, which ToUInt16
                                ' reads little-endian as 0x9C78.
                                typ = "Zlib High Compressed File"
                                rowOpenIMGFile("Type") = typ
                                FileName = "unnamed_" & i & ".bin"
                                rowOpenIMGFile("Nom") = FileName
                                itm.ImageIndex = 0

                            Else
                                ' An entry that matches no marker gets the ".unk" extension and no
                                ' icon.
                                typ = "Unknown File"
                                rowOpenIMGFile("Type") = typ
                                FileName = "unnamed_" & i & ".unk"
                                rowOpenIMGFile("Nom") = FileName
                            End If

                        End If

                        ' When the user declined, Description is an empty string rather than
                        ' DBNull.
                        If LoadIMGtableinfo = False Then
                            rowOpenIMGFile("Description") = ""

                        Else
                            ' The lookup passes Filename_IMG, the entry index i as text, and the
                            ' path of PES2010.dat in the program's startup folder, so descriptions
                            ' are keyed by entry position.
                            rowOpenIMGFile("Description") = ModuleBase.LireINI4(Filename_IMG, CStr(i), Application.StartupPath & "\PES2010.dat")

                        End If

                        ' Rows are added in entry order, so Rows(i) just below reads back the row
                        ' added in this step.
                        tableOpenIMGFile.Rows.Add(rowOpenIMGFile)

                        itm.Text = FileName
                        ' The "##,##0" format groups thousands. For example, 65536 shows as 65,536
                        ' under a culture that uses commas.
                        itm.SubItems.Add((Offset0).ToString("##,##0"))
                        itm.SubItems.Add((Size0).ToString("##,##0"))
                        ' The third number is displaySize as it stands in this step: 0 for entry
                        ' 0, and for later entries the current offset minus the previous entry's
                        ' offset.
                        itm.SubItems.Add((displaySize).ToString("##,##0"))
                        itm.SubItems.Add(typ)

                        If Not (tableOpenIMGFile.Rows(i)("Description") Is DBNull.Value) Then
                            itm.SubItems.Add(tableOpenIMGFile.Rows(i)("Description"))
                        Else
                            itm.SubItems.Add("")
                        End If

                        itm.SubItems.Add(otherinfo)
                        ListViewIMG.Items.Add(itm)

                    Case 1 To MaxSubFile - 1
                        ' Entry i's pair sits at 8 + i * 8, so entry 3 is at byte 32. The seek is
                        ' needed because the previous step left the stream inside that entry's
                        ' data.
                        inputStream.Seek(CType(8 + (i * 8), Long), IO.SeekOrigin.Begin)

                        Offset0 = _endianReader.ReadUInt32()
                        rowOpenIMGFile("Offset") = Offset0

                        Size0 = _endianReader.ReadUInt32()
                        rowOpenIMGFile("Taille") = Size0

                        ' The previous row's TailleMax is the gap between the two offsets.
                        ' Example: offsets 0x80000 then 0x90000 give 0x10000 = 65,536. Rows(i - 1)
                        ' exists because every earlier step added its row.
                        displaySize = (Offset0 - tableOpenIMGFile.Rows(i - 1)("Offset"))
                        tableOpenIMGFile.Rows(i - 1)("TailleMax") = displaySize

                        inputStream.Seek(CType(Offset0, Long), IO.SeekOrigin.Begin)
                        ' The same clipped read and the same ordered type tests as for entry 0
                        ' follow.
                        Dim SubFile_Niveau_0 As Byte() = _endianReader.ReadBytes(ReadableLength(Offset0, Size0, inputStream.Length))

                        If SubFile_Niveau_0.Length = 0 Then
                            typ = "-"
                            rowOpenIMGFile("Type") = typ
                            FileName = "unnamed_" & i & ".bin"
                            rowOpenIMGFile("Nom") = FileName
                        Else
                            ' Padding to eight bytes keeps the fixed-position tests (the WESYS
                            ' bytes 3 to 7, "@UTF" and the first UInt16) inside the array.
                            If SubFile_Niveau_0.Length < 8 Then Array.Resize(SubFile_Niveau_0, 8)
                            Dim UnzTest As Byte() = New Byte(2) {}
                            Buffer.BlockCopy(SubFile_Niveau_0, 3, UnzTest, 0, 1)
                            Buffer.BlockCopy(SubFile_Niveau_0, 2, UnzTest, 1, 1)
                            Dim UnzOffsetInt16 As Integer = BitConverter.ToUInt16(UnzTest, 0)
                            Dim UnzOffset As Integer = UnzOffsetInt16 + 1

                            If UnzOffset > SubFile_Niveau_0.Length - 3 Then
                                UnzOffset = 0
                            End If

                            ' WESYS again takes precedence, with byte 2 and then byte 1 choosing
                            ' the same labels and icons as for entry 0.
                            If (utf8.GetString(SubFile_Niveau_0, 3, 5) = "WESYS") Then
                                Select Case SubFile_Niveau_0(2)
                                    Case 0
                                        Select Case SubFile_Niveau_0(1)
                                            Case 1
                                                typ = "Multi Files"
                                                rowOpenIMGFile("Type") = typ
                                                FileName = "unnamed_" & i & ".bin"
                                                rowOpenIMGFile("Nom") = FileName
                                                itm.ImageIndex = 8

                                            Case Else
                                                typ = "System File"
                                                rowOpenIMGFile("Type") = typ
                                                FileName = "unnamed_" & i & ".bin"
                                                rowOpenIMGFile("Nom") = FileName
                                                itm.ImageIndex = 3
                                        End Select
                                    Case 1
                                        Select Case SubFile_Niveau_0(1)
                                            Case 0
                                                typ = "Packed File"
                                                rowOpenIMGFile("Type") = typ
                                                FileName = "unnamed_" & i & ".bin"
                                                rowOpenIMGFile("Nom") = FileName
                                                itm.ImageIndex = 0

                                            Case 1
                                                typ = "Packed Multi Files"
                                                rowOpenIMGFile("Type") = typ
                                                FileName = "unnamed_" & i & ".bin"
                                                rowOpenIMGFile("Nom") = FileName
                                                itm.ImageIndex = 7

                                            Case Else
                                                typ = "System File"
                                                rowOpenIMGFile("Type") = typ
                                                FileName = "unnamed_" & i & ".bin"
                                                rowOpenIMGFile("Nom") = FileName
                                                itm.ImageIndex = 3
                                        End Select
                                    Case Else
                                        typ = "System File"
                                        rowOpenIMGFile("Type") = typ
                                        FileName = "unnamed_" & i & ".bin"
                                        rowOpenIMGFile("Nom") = FileName
                                        itm.ImageIndex = 3
                                End Select


                            ElseIf utf8.GetString(SubFile_Niveau_0, 0, 3) = "AIX" Then
                                typ = "AIX Audio File"
                                rowOpenIMGFile("Type") = typ
                                FileName = "unnamed_" & i & ".aix"
                                rowOpenIMGFile("Nom") = FileName
                                itm.ImageIndex = 1
                                otherinfo = BitConverter.ToUInt16(SubFile_Niveau_0, &H40) & " ADX files".ToString
                                rowOpenIMGFile("OtherInfo") = BitConverter.ToUInt16(SubFile_Niveau_0, &H40) & " ADX files".ToString

                            ElseIf utf8.GetString(SubFile_Niveau_0, UnzOffset, 3) = "CRI" Then
                                typ = "ADX Audio File"
                                rowOpenIMGFile("Type") = typ
                                FileName = "unnamed_" & i & ".adx"
                                rowOpenIMGFile("Nom") = FileName
                                itm.ImageIndex = 1
                                Dim infoaudio As Integer = SubFile_Niveau_0(&H27)
                                Select Case infoaudio
                                    Case 1
                                        otherinfo = utf8.GetString(SubFile_Niveau_0, &H40, 15)
                                        rowOpenIMGFile("OtherInfo") = otherinfo
                                    Case Else
                                        otherinfo = utf8.GetString(SubFile_Niveau_0, &H2C, 15)
                                        rowOpenIMGFile("OtherInfo") = otherinfo
                                End Select

                            ElseIf utf8.GetString(SubFile_Niveau_0, 0, 4) = "@UTF" Then
                                typ = "CSB Multi Audio File"
                                rowOpenIMGFile("Type") = typ
                                FileName = "unnamed_" & i & ".csb"
                                rowOpenIMGFile("Nom") = FileName
                                itm.ImageIndex = 1

                            ElseIf BitConverter.ToUInt16(SubFile_Niveau_0, 0) = &H9C78 Then

                                typ = "Zlib High Compressed File"
                                rowOpenIMGFile("Type") = typ
                                FileName = "unnamed_" & i & ".bin"
                                rowOpenIMGFile("Nom") = FileName
                                itm.ImageIndex = 0

                            Else
                                typ = "Unknown File"
                                rowOpenIMGFile("Type") = typ
                                FileName = "unnamed_" & i & ".unk"
                                rowOpenIMGFile("Nom") = FileName
                            End If
                        End If

                        If LoadIMGtableinfo = False Then
                            rowOpenIMGFile("Description") = ""

                        Else
                            rowOpenIMGFile("Description") = ModuleBase.LireINI4(Filename_IMG, CStr(i), Application.StartupPath & "\PES2010.dat")
                        End If

                        tableOpenIMGFile.Rows.Add(rowOpenIMGFile)

                        itm.Text = FileName
                        itm.SubItems.Add((Offset0).ToString("##,##0"))
                        itm.SubItems.Add((Size0).ToString("##,##0"))
                        itm.SubItems.Add((displaySize).ToString("##,##0"))
                        itm.SubItems.Add(typ)

                        If Not (tableOpenIMGFile.Rows(i)("Description") Is DBNull.Value) Then
                            itm.SubItems.Add(tableOpenIMGFile.Rows(i)("Description"))
                        Else
                            itm.SubItems.Add("")
                        End If

                        itm.SubItems.Add(otherinfo)
                        ListViewIMG.Items.Add(itm)

                    Case MaxSubFile

                        ' Offset0 still holds the last entry's offset, so the last row's TailleMax
                        ' runs to the end of file. Example: a 1,000,000-byte file whose last
                        ' offset is 900,000 gives 100,000.
                        tableOpenIMGFile.Rows(i - 1)("TailleMax") = _fileInfo.Length - Offset0

                End Select
                ' The progress bar steps once per loop pass, the final pass included.
                ToolStripProgressBar1.PerformStep()
            Next i

        End If

        Finally
            ' Both are closed whether or not a step threw, and any rows added before the failure
            ' remain in tableOpenIMGFile.
            inputStream.Close()
            _endianReader.Close()
        End Try

        ' Info_IMG reads Full_Path_IMG and Filename_IMG rather than imgFileName, so the labels
        ' describe whatever file those fields name.
        Info_IMG()
        ' The grid on the Show_Tables form is bound to the new table, which also holds columns the
        ' list does not show, such as TailleMax.
        Show_Tables.DataGridView1.DataSource = tableOpenIMGFile

    End Sub

    ''' <summary>
    ''' Returns how many bytes of an entry can be read. The result is 0 when the offset is negative
    ''' or at or past the end, or when the size is not positive. Otherwise it is the size clipped to
    ''' the bytes remaining and to Integer.MaxValue. Example: offset 100, size 50 and stream length
    ''' 120 give 20.
    ''' </summary>
    Private Shared Function ReadableLength(ByVal offset As Long, ByVal size As Long, ByVal streamLength As Long) As Integer
        If offset < 0 OrElse offset >= streamLength OrElse size <= 0 Then
            Return 0
        End If
        Return CInt(Math.Min(Math.Min(size, streamLength - offset), CLng(Integer.MaxValue)))
    End Function

    ''' <summary>
    ''' Fills the info labels. Date shows only the date part of the file's creation time, and
    ''' Subfiles shows NB_Subfile as set by the last AFS read.
    ''' </summary>
    Private Sub Info_IMG()
        Dim fic As New System.IO.FileInfo(Full_Path_IMG)
        Label7.Text = Filename_IMG
        Label8.Text = "Date : " & fic.CreationTime.Date
        Label9.Text = "Size : " & GetDisplayBytes(fic.Length)
        Label12.Text = "Subfiles : " & NB_Subfile

    End Sub

    Private Sub CompressToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CompressToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Writes the bytes from the last selection to the chosen path and passes that file to
    ''' Editeur.BeforeDecompress. It then reads the file back, so whatever that call leaves in the
    ''' file is what Zlib decompresses, and the result replaces the file at the same path.
    ''' </summary>
    Private Sub DecompressToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DecompressToolStripMenuItem.Click
        Dim Unz_Index As Integer = ListViewIMG.SelectedIndices(0)
        Dim saveFileDialog1 As New SaveFileDialog()
        saveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        saveFileDialog1.Title = "Decompress archive"
        ' The selected index only supplies the default name, for example "unnamed_5.bin.unz".
        saveFileDialog1.FileName = tableOpenIMGFile.Rows(Unz_Index)("Nom") & ".unz"
        If saveFileDialog1.ShowDialog(Me) = DialogResult.OK Then

            Dim Output_Path As String = saveFileDialog1.FileName
            ' SubFile_Niveau_0 is filled by ListViewIMG_SelectedIndexChanged, not looked up from
            ' Unz_Index, so it holds the entry loaded by the most recent selection change.
            My.Computer.FileSystem.WriteAllBytes(saveFileDialog1.FileName, SubFile_Niveau_0, False)
            Editeur.BeforeDecompress(saveFileDialog1.FileName)
            Dim Src_Unz As Byte()
            Dim Dest_Unz As Byte()
            Src_Unz = File.ReadAllBytes(saveFileDialog1.FileName)
            Dest_Unz = (New Zlib).DeCompress(Src_Unz)
            File.WriteAllBytes(saveFileDialog1.FileName, Dest_Unz)

        End If
    End Sub

    ''' <summary>
    ''' Saves the raw bytes held in SubFile_Niveau_0 under the entry's generated name, with no
    ''' decompression. sel_bin is set to the first selected index before the dialog opens.
    ''' </summary>
    Private Sub ExportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportToolStripMenuItem.Click
        Dim Export_Index As Integer = ListViewIMG.SelectedIndices(0)
        sel_bin = Export_Index

        Dim saveFileDialog1 As New SaveFileDialog()
        saveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        saveFileDialog1.Title = "Export file"
        saveFileDialog1.FileName = tableOpenIMGFile.Rows(sel_bin)("Nom")

        If saveFileDialog1.ShowDialog(Me) = DialogResult.OK Then
            Dim Output_Path As String = saveFileDialog1.FileName

            My.Computer.FileSystem.WriteAllBytes(saveFileDialog1.FileName, SubFile_Niveau_0, False)
        End If
        ' The shared stream is closed here whether or not the dialog was confirmed. A FileStream
        ' may be closed more than once.
        inputStream.Close()
    End Sub

    Private Sub ToolStripButtonExport_Click(sender As Object, e As EventArgs) Handles ToolStripButtonExport.Click

    End Sub

    Private Sub ExportFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportFileToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' For each selected index, reads that entry's bytes directly from the archive file and stores
    ''' them in SubFile_Niveau_0. Then, based on the row's Type text, it enables menu items, writes
    ''' the bytes to a temp file for the hex viewer and, for compressed kinds, fills
    ''' Unz_SubFile_Niveau_0. With several items selected, each pass overwrites these shared fields,
    ''' so the last index processed wins.
    ''' </summary>
    Private Sub ListViewIMG_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListViewIMG.SelectedIndexChanged

        Dim items = Me.ListViewIMG.SelectedIndices
        Dim asubFile_Niveau0 As Byte()
        Dim taille As Integer
        Dim index As Long

        For Each item As Integer In items

            sel_bin = item
            inputStream = New FileStream(Full_Path_IMG, FileMode.Open, FileAccess.Read) 'used to not lock the file
            Dim SubF As Object = tableOpenIMGFile.Rows(sel_bin)("Nom")
            Subfile = SubF

            index = CLng(tableOpenIMGFile.Rows(sel_bin)("Offset"))
            ' Size is clipped by ReadableLength against the file as it is now, so a file that
            ' shrank since Read_IMG gives a shorter or empty read.
            taille = ReadableLength(index, CLng(tableOpenIMGFile.Rows(sel_bin)("Taille")), inputStream.Length)
            ' VB array bounds are upper indices, so New Byte(taille - 1) holds taille bytes. For
            ' an empty entry, New Byte(-1) makes an empty buffer, so exports of empty entries are
            ' empty too.
            If taille = 0 Then
                ' Both branches make a buffer of exactly taille bytes, so Read below never asks
                ' for more than the array holds.
                asubFile_Niveau0 = New Byte(-1) {}
            Else
                asubFile_Niveau0 = New Byte((taille - 1)) {}
            End If


            inputStream.Seek(index, SeekOrigin.Begin)
            inputStream.Read(asubFile_Niveau0, 0, taille)
            ' This shared field is what the Export and Decompress handlers write out.
            SubFile_Niveau_0 = asubFile_Niveau0
            ' The column was declared as "Type". DataRow lookup by name falls back to a
            ' case-insensitive match, so "type" finds it. The case texts below have to equal the
            ' labels Read_IMG stores.
            Select Case tableOpenIMGFile.Rows(sel_bin)("type").ToString

                Case "Packed Multi Files"
                    DecompressToolStripMenuItem.Enabled = True
                    ZlibEditorToolStripMenuItem1.Enabled = True
                    STREditorToolStripMenuItem.Enabled = False
                    AudioPlayerConverterToolStripMenuItem.Enabled = False

                    ' Every case writes to the same temp path, so each selection overwrites the
                    ' previous hexa.tmp.
                    Dim Temp_File As String = Application.StartupPath & "\tmp\tmp2\hexa.tmp"
                    My.Computer.FileSystem.WriteAllBytes(Temp_File, asubFile_Niveau0, False)
                    ' The whole entry is decompressed with the Zlib class before the decompressing
                    ' hex viewer opens on the temp file of raw bytes.
                    Unz_SubFile_Niveau_0 = (New Zlib).DeCompress(asubFile_Niveau0)

                    hexa_editor_decompress(Temp_File)
                    Info_subfile()

                Case "Multi Files"
                    DecompressToolStripMenuItem.Enabled = False
                    ZlibEditorToolStripMenuItem1.Enabled = True
                    STREditorToolStripMenuItem.Enabled = False
                    AudioPlayerConverterToolStripMenuItem.Enabled = False

                    Dim Temp_File As String = Application.StartupPath & "\tmp\tmp2\hexa.tmp"
                    My.Computer.FileSystem.WriteAllBytes(Temp_File, asubFile_Niveau0, False)
                    hexa_editor(Temp_File)
                    Info_subfile()

                Case "AIX Audio File"
                    DecompressToolStripMenuItem.Enabled = False
                    ZlibEditorToolStripMenuItem1.Enabled = False
                    STREditorToolStripMenuItem.Enabled = False
                    AudioPlayerConverterToolStripMenuItem.Enabled = True

                    Dim Temp_File As String = Application.StartupPath & "\tmp\tmp2\hexa.tmp"
                    My.Computer.FileSystem.WriteAllBytes(Temp_File, asubFile_Niveau0, False)
                    hexa_editor(Temp_File)
                    Info_subfile()

                Case "ADX Audio File"
                    DecompressToolStripMenuItem.Enabled = False
                    ZlibEditorToolStripMenuItem1.Enabled = False
                    STREditorToolStripMenuItem.Enabled = False
                    AudioPlayerConverterToolStripMenuItem.Enabled = True

                    Dim Temp_File As String = Application.StartupPath & "\tmp\tmp2\hexa.tmp"
                    My.Computer.FileSystem.WriteAllBytes(Temp_File, asubFile_Niveau0, False)
                    hexa_editor(Temp_File)
                    Info_subfile()

                Case "CSB Multi Audio File"
                    DecompressToolStripMenuItem.Enabled = False
                    ZlibEditorToolStripMenuItem1.Enabled = False
                    STREditorToolStripMenuItem.Enabled = False
                    AudioPlayerConverterToolStripMenuItem.Enabled = False

                    Dim Temp_File As String = Application.StartupPath & "\tmp\tmp2\hexa.tmp"
                    My.Computer.FileSystem.WriteAllBytes(Temp_File, asubFile_Niveau0, False)
                    hexa_editor(Temp_File)
                    Info_subfile()

                Case "Zlib High Compressed File"
                    DecompressToolStripMenuItem.Enabled = True
                    ZlibEditorToolStripMenuItem1.Enabled = True
                    STREditorToolStripMenuItem.Enabled = False
                    AudioPlayerConverterToolStripMenuItem.Enabled = False

                    Dim Temp_File As String = Application.StartupPath & "\tmp\tmp2\hexa.tmp"
                    My.Computer.FileSystem.WriteAllBytes(Temp_File, asubFile_Niveau0, False)
                    ' For this type decompression goes through mZlib.Uncompress rather than the
                    ' Zlib class used for Packed Multi Files.
                    mZlib.Uncompress(asubFile_Niveau0, Unz_SubFile_Niveau_0)
                    hexa_editor_decompress(Temp_File)

                    Info_subfile()


                Case "System File"
                    DecompressToolStripMenuItem.Enabled = False
                    ZlibEditorToolStripMenuItem1.Enabled = False
                    STREditorToolStripMenuItem.Enabled = False
                    AudioPlayerConverterToolStripMenuItem.Enabled = False

                    Dim Temp_File As String = Application.StartupPath & "\tmp\tmp2\hexa.tmp"
                    My.Computer.FileSystem.WriteAllBytes(Temp_File, asubFile_Niveau0, False)
                    hexa_editor(Temp_File)
                    Info_subfile()

                Case "Unknown File"
                    DecompressToolStripMenuItem.Enabled = False
                    ZlibEditorToolStripMenuItem1.Enabled = False
                    STREditorToolStripMenuItem.Enabled = False
                    AudioPlayerConverterToolStripMenuItem.Enabled = False

                    Dim Temp_File As String = Application.StartupPath & "\tmp\tmp2\hexa.tmp"
                    My.Computer.FileSystem.WriteAllBytes(Temp_File, asubFile_Niveau0, False)
                    hexa_editor(Temp_File)
                    Info_subfile()

                ' Types without a case, such as "-" for empty entries and "Packed File", leave the
                ' menu items as they were and open no viewer. Info_subfile is not called for them
                ' either.
                Case Else
            End Select


            ' A DBNull Description is shown as an empty box.
            If Not (tableOpenIMGFile.Rows(sel_bin)("Description") Is DBNull.Value) Then
                ToolStripTextBox4.Text = tableOpenIMGFile.Rows(sel_bin)("Description")
            Else
                ToolStripTextBox4.Text = ""
            End If


            With ZlibEditor
                ' ZlibEditor receives the raw, undecompressed bytes together with the entry's name
                ' and Type text.
                .ReadZlib_Bytes(asubFile_Niveau0, tableOpenIMGFile.Rows(sel_bin)("Nom"), tableOpenIMGFile.Rows(sel_bin)("type"))
            End With

            ListViewIMG.Items(sel_bin).Selected = True
            ' Each pass closes the stream it opened, so the archive is not held open between
            ' selections.
            inputStream.Close()

        Next item

        ' After the loop this closes inputStream once more. When nothing is selected, it is the
        ' stream left by an earlier step that gets closed.
        inputStream.Close()

    End Sub


End Class
