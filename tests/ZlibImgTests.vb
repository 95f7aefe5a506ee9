Imports System.Reflection
Imports System.Text
Imports PROEVOEditeur2010
Imports PESLib.Misc

Public Class ZlibImgTests

    ''' <summary>
    ''' These flags cover public and non-public instance members, and both Member and Run use them.
    ''' </summary>
    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
    ''' <summary>
    ''' The tick count makes a new folder on each run, and it holds every img and bin file that the
    ''' tests write.
    ''' </summary>
    Private Shared ReadOnly Dir As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "zlibimg" & Now.Ticks)).FullName
    ''' <summary>
    ''' Plain is 303 bytes: 300 'a' characters, then "end".
    ''' </summary>
    Private Shared ReadOnly Plain As Byte() = Encoding.ASCII.GetBytes(New String("a"c, 300) & "end")
    ''' <summary>
    ''' Zlib.Compress gives the packed form that the readers list as "Packed File".
    ''' </summary>
    Private Shared ReadOnly Packed As Byte() = New Zlib().Compress(Plain)
    ''' <summary>The bare zlib stream of Packed (78 9C ...).</summary>
    Private Shared ReadOnly Bare As Byte() = Packed.Skip(16).ToArray()
    ''' <summary>
    ''' Str is "STR" followed by null-terminated strings. STREditor later lists them as "Bonjour"
    ''' and "Hola".
    ''' </summary>
    Private Shared ReadOnly Str As Byte() = Encoding.UTF8.GetBytes("STR" & ChrW(0) & "Bonjour" & ChrW(0) & "Hola" & ChrW(0))
    ''' <summary>
    ''' Inner is a multi file of two subfiles, of 3 and 5 bytes.
    ''' </summary>
    Private Shared ReadOnly Inner As Byte() = Multi(Payload(Encoding.ASCII.GetBytes("abc"), Encoding.ASCII.GetBytes("defgh")))

    ''' <summary>
    ''' The forms use PES2010.dat and tmp\tmp2\ beside the exe (Application.StartupPath), which under
    ''' the test host is not the output folder that holds them.
    ''' </summary>
    Shared Sub New()
        Dim bin As String = AppDomain.CurrentDomain.BaseDirectory
        ' Both copies overwrite, so a rerun replaces anything left from an earlier run.
        My.Computer.FileSystem.CopyDirectory(IO.Path.Combine(bin, "tmp"), IO.Path.Combine(Application.StartupPath, "tmp"), True)
        IO.File.Copy(IO.Path.Combine(bin, "PES2010.dat"), IO.Path.Combine(Application.StartupPath, "PES2010.dat"), True)
    End Sub

    ''' <summary>Content of a multi file (README "Layouts chosen here").</summary>
    Private Shared Function Payload(ParamArray subs As Byte()()) As Byte()
        ' Worked example for subfiles of 3 and 5 bytes: the count is 2, the table ends at 4 + 8 *
        ' 2 = 20, the entries are (20, 3) and (23, 5), and then the data follows.
        Dim table As New List(Of Byte)(BitConverter.GetBytes(CUInt(subs.Length)))
        Dim offset As Integer = 4 + 8 * subs.Length
        For Each s In subs
            table.AddRange(BitConverter.GetBytes(CUInt(offset)).Concat(BitConverter.GetBytes(CUInt(s.Length))))
            offset += s.Length
        Next
        Return table.Concat(subs.SelectMany(Function(s) s)).ToArray()
    End Function

    Private Shared Function Multi(ByVal content As Byte()) As Byte()
        ' The header is 16 bytes: 0, 1, 0, "WESYS" and eight zero bytes. So with Payload(Packed,
        ' Str), the first subfile sits at 16 + 4 + 16 = 36.
        Return New Byte() {0, 1, 0}.Concat(Encoding.ASCII.GetBytes("WESYS")).Concat(New Byte(7) {}).Concat(content).ToArray()
    End Function

    Private Shared Function PackedMulti() As Byte()
        Dim result As Byte() = New Zlib().Compress(Payload(Packed, Str, Inner))
        ' Setting byte 1 to 1 changes the type the readers report from Packed File to Packed Multi
        ' Files, as wesys(1, 1) against wesys(0, 1) shows in ImgReadDetectsEachEntryType.
        result(1) = 1
        Return result
    End Function

    ''' <summary>An AFS archive of the entries; an entry Nothing has offset = file end, size 0.</summary>
    Private Shared Function Img(ByVal name As String, ParamArray entries As Byte()()) As String
        ' The header is "AFS" plus a null, then the entry count. Then come 8 bytes per entry
        ' (offset, size), then the data back to back. For Packed, Bare and Nothing, the first
        ' offset is 8 + 24 = 32.
        Dim data As New List(Of Byte)(Encoding.ASCII.GetBytes("AFS" & ChrW(0)).Concat(BitConverter.GetBytes(entries.Length)))
        Dim offset As Integer = 8 + 8 * entries.Length
        Dim total As Integer = offset + entries.Sum(Function(e) If(e Is Nothing, 0, e.Length))
        For Each e In entries
            data.AddRange(BitConverter.GetBytes(If(e Is Nothing, total, offset)).Concat(BitConverter.GetBytes(If(e Is Nothing, 0, e.Length))))
            If e IsNot Nothing Then offset += e.Length
        Next
        For Each e In entries.Where(Function(x) x IsNot Nothing)
            data.AddRange(e)
        Next
        Dim path As String = IO.Path.Combine(Dir, name)
        IO.File.WriteAllBytes(path, data.ToArray())
        Return path
    End Function

    Private Shared Function Member(ByVal o As Object, ByVal name As String) As Object
        ' The property is tried first, then the field, so private fields such as SubFile_Niveau_0
        ' can be read too.
        Dim p As PropertyInfo = o.GetType().GetProperty(name, Flags)
        Return If(p IsNot Nothing, p.GetValue(o), o.GetType().GetField(name, Flags).GetValue(o))
    End Function

    Private Shared Sub Run(ByVal o As Object, ByVal name As String, ParamArray args As Object())
        ' With no args it passes (Nothing, EventArgs.Empty) for a handler. Otherwise the args go
        ' through as they are, as for Read_IMG(path) or a KeyUp with a KeyEventArgs.
        o.GetType().GetMethod(name, Flags).Invoke(o, If(args.Length = 0, New Object() {Nothing, EventArgs.Empty}, args))
    End Sub

    ''' <summary>
    ''' Answers the next modal window as a user would: a message box with result, a file dialog by
    ''' typing path and pressing its Open/Save button.
    ''' </summary>
    Private Shared Sub Answer(ByVal result As DialogResult, Optional ByVal path As String = Nothing)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' The tick runs inside the modal loop of the dialog that the
                                   ' next Run opens. Setting DialogResult closes a message box,
                                   ' while a file dialog gets its editable combo filled and then
                                   ' its Open or Save button pressed.
                                   Dim f As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Modal)
                                   If f Is Nothing Then Exit Sub
                                   timer.Stop()
                                   If path Is Nothing Then f.DialogResult = result : Exit Sub
                                   Dim all = Descendants(f)
                                   all.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                                   all.OfType(Of Button).First(Function(b) b.Text.Contains("Open") OrElse b.Text.Contains("Save")).PerformClick()
                               End Sub
        ' Mono's file dialog breaks its recently-used list past ten entries (see BALEditorTests).
        IO.File.Delete(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), ".recently-used"))
        ' The timer starts only after the file has been deleted, so the dialog it answers never
        ' sees the old list.
        timer.Start()
    End Sub

    Private Shared Function Descendants(ByVal c As Control) As List(Of Control)
        ' This walks the whole control tree depth-first, with each control placed before its
        ' children.
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) New Control() {x}.Concat(Descendants(x))).ToList()
    End Function

    Private Shared Function OpenImg(ByVal path As String, ByVal withDescriptions As Boolean) As IMG_Explorer
        Dim form As IMG_Explorer = PROEVOEditeur2010.My.Forms.IMG_Explorer
        form.Show()
        form.Filename_IMG = IO.Path.GetFileName(path)
        form.Full_Path_IMG = path
        ' Read_IMG asks a question. Only the test that passes True expects descriptions in column
        ' 5, and with No, Description stays empty.
        Answer(If(withDescriptions, DialogResult.Yes, DialogResult.No))
        Run(form, "Read_IMG", path)
        Return form
    End Function

    Private Shared Sub SelectItem(ByVal list As ListView, ByVal index As Integer)
        ' Clearing first leaves exactly one item selected, and that selection raises the form's
        ' selection handlers.
        list.SelectedIndices.Clear()
        list.Items(index).Selected = True
    End Sub

    Private Shared Function OpenBin(ByVal data As Byte()) As ZlibEditor
        ' The tick count in the name gives each call a new file, so a second open in the same test
        ' does not overwrite the first.
        Dim path As String = IO.Path.Combine(Dir, "file" & Now.Ticks & ".bin")
        IO.File.WriteAllBytes(path, data)
        Dim form As ZlibEditor = PROEVOEditeur2010.My.Forms.ZlibEditor
        form.Show()
        Answer(DialogResult.OK, path)
        Run(form, "OpenToolStripMenuItem_Click")
        Return form
    End Function

    <Fact>
    Public Sub ImgOpenListsEntriesWithDescriptionsAndEnterSavesOne()
        Dim path As String = Img("open" & Now.Ticks & ".img", Packed, Bare, Nothing)
        Dim dat As String = Application.StartupPath & "\PES2010.dat"
        ' The description "bare one" is written under the img's file name and key "1", and the
        ' list shows it in column 5 of entry 1.
        EcrireINI(dat, IO.Path.GetFileName(path), "1", "bare one")
        Dim form As IMG_Explorer = OpenImg(path, True)
        Dim list As ListView = Member(form, "ListViewIMG")
        Assert.Equal({"unnamed_0.bin", "unnamed_1.bin", "unnamed_2.bin"}, list.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
        Assert.Equal({"Packed File", "Zlib High Compressed File", "-"}, list.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(4).Text))
        Assert.Equal(Bare.Length.ToString(), list.Items(1).SubItems(2).Text)
        Assert.Equal("bare one", list.Items(1).SubItems(5).Text)
        Assert.Equal("Subfiles : 3", form.Label12.Text)
        ' With sel_bin set to 2, Enter in the text box writes under key "2" and updates that row's
        ' description cell.
        form.sel_bin = 2
        form.ToolStripTextBox4.Text = "empty one"
        Run(form, "ToolStripTextBox4_KeyUp", Nothing, New KeyEventArgs(Keys.Enter))
        Assert.Equal("empty one", LireINI4(IO.Path.GetFileName(path), "2", dat))
        Assert.Equal("empty one", list.Items(2).SubItems(5).Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ImgReadDetectsEachEntryType()
        ' Each entry is 20 bytes: 0, b1, b2, "WESYS" and twelve zero bytes. The expected types
        ' show (1,0) as Multi, (1,1) as Packed Multi, (0,1) as Packed, and both (0,0) and (2,1) as
        ' System.
        Dim wesys = Function(b1 As Byte, b2 As Byte) New Byte() {0, b1, b2}.Concat(Encoding.ASCII.GetBytes("WESYS")).Concat(New Byte(11) {}).ToArray()
        ' The value 3 at offset &H40 is what the row reports as "3 ADX files".
        Dim aix As Byte() = Encoding.ASCII.GetBytes("AIX").Concat(New Byte(&H3F) {}).ToArray()
        aix(&H40) = 3
        ' This is an 80-byte entry. The text placed at &H2C comes back as its OtherInfo.
        Dim adx(&H4F) As Byte
        adx(0) = &H80 : adx(3) = &H20
        Encoding.ASCII.GetBytes("CRI").CopyTo(adx, &H21)
        Encoding.ASCII.GetBytes("info at 2C here").CopyTo(adx, &H2C)
        ' Besides the WESYS and audio entries, "@UTF" reads as CSB and Bare as Zlib High
        ' Compressed. The 8-byte and 3-byte entries are Unknown, and the empty entry is "-" with a
        ' .bin name.
        Dim form As IMG_Explorer = OpenImg(Img("types.img", wesys(1, 0), wesys(0, 0), wesys(0, 1), wesys(1, 1), wesys(2, 1), aix, adx, Encoding.ASCII.GetBytes("@UTF...."), Bare, New Byte() {1, 2, 3, 4, 5, 6, 7, 8}, New Byte() {1, 2, 3}, Nothing), False)
        Assert.Equal({"Multi Files", "System File", "Packed File", "Packed Multi Files", "System File", "AIX Audio File", "ADX Audio File", "CSB Multi Audio File", "Zlib High Compressed File", "Unknown File", "Unknown File", "-"},
                     form.tableOpenIMGFile.Rows.Cast(Of DataRow).Select(Function(r) r("Type")))
        Assert.Equal({".bin", ".bin", ".bin", ".bin", ".bin", ".aix", ".adx", ".csb", ".bin", ".unk", ".unk", ".bin"}, form.tableOpenIMGFile.Rows.Cast(Of DataRow).Select(Function(r) IO.Path.GetExtension(r("Nom"))))
        Assert.Equal("3 ADX files", form.tableOpenIMGFile.Rows(5)("OtherInfo"))
        Assert.Equal("info at 2C here", form.tableOpenIMGFile.Rows(6)("OtherInfo"))
        ' TailleMax of row 0 is the 20-byte length of the first wesys entry.
        Assert.Equal(20L, form.tableOpenIMGFile.Rows(0)("TailleMax"))
        Assert.Equal("", form.tableOpenIMGFile.Rows(0)("Description"))
        form.Close()
    End Sub

    <Fact>
    Public Sub ImgSelectionShowsHexViewDetailsAndSendsTheEntryToZlibEditor()
        Dim form As IMG_Explorer = OpenImg(Img("select.img", Packed, Bare, Nothing), False)
        SelectItem(Member(form, "ListViewIMG"), 1)
        ' Selecting entry 1 keeps the raw bytes and writes them to hexa.tmp. It also inflates them
        ' to Plain and names the entry in ZlibEditor as well.
        Assert.Equal(Bare, Member(form, "SubFile_Niveau_0"))
        Assert.Equal(Bare, IO.File.ReadAllBytes(Application.StartupPath & "\tmp\tmp2\hexa.tmp"))
        Assert.Equal(Plain, Member(form, "Unz_SubFile_Niveau_0"))
        ' The hex view's first byte is &H78, shown as its decimal "Value: 120".
        Assert.Equal(&H78, CType(Member(form, "hexBox"), Be.Windows.Forms.HexBox).ByteProvider.ReadByte(0))
        Assert.Equal("Value: 120", form.ToolStripTextBox2.Text)
        Assert.Equal("Size : " & Bare.Length & " Bytes", form.Label15.Text)
        Assert.Equal("unnamed_1.bin", form.Label13.Text)
        Assert.Equal("unnamed_1.bin", PROEVOEditeur2010.My.Forms.ZlibEditor.Label13.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ImgExportAndDecompressWriteTheEntry()
        ' Bare comes first here, so item 1 is Packed. Export writes it unchanged, and Decompress
        ' writes Plain.
        Dim form As IMG_Explorer = OpenImg(Img("export.img", Bare, Packed), False)
        SelectItem(Member(form, "ListViewIMG"), 1)
        Dim exported As String = IO.Path.Combine(Dir, "exported.bin")
        Answer(DialogResult.OK, exported)
        Run(form, "ExportToolStripMenuItem_Click")
        Assert.Equal(Packed, IO.File.ReadAllBytes(exported))
        Dim unz As String = IO.Path.Combine(Dir, "unnamed_1.bin.unz")
        Answer(DialogResult.OK, unz)
        Run(form, "DecompressToolStripMenuItem_Click")
        Assert.Equal(Plain, IO.File.ReadAllBytes(unz))
        form.Close()
    End Sub

    <Fact>
    Public Sub ImgDoubleClickOpensZlibEditorOrPlayerMusic()
        Dim aix As Byte() = Encoding.ASCII.GetBytes("AIX").Concat(New Byte(&H3F) {}).ToArray()
        aix(&H40) = 2
        ' The AIX entry carries 2 at &H40, which is why the player reports two ADX files.
        Dim form As IMG_Explorer = OpenImg(Img("open.img", PackedMulti(), aix), False)
        Dim list As ListView = Member(form, "ListViewIMG")
        SelectItem(list, 0)
        Run(form, "ListViewIMG_DoubleClick")
        Dim zlibEditor As ZlibEditor = PROEVOEditeur2010.My.Forms.ZlibEditor
        Assert.True(zlibEditor.Visible)
        ' The double-click hands PackedMulti to ZlibEditor, which lists the three subfiles of its
        ' payload.
        Assert.Equal(3, CType(Member(zlibEditor, "ListView1"), ListView).Items.Count)
        SelectItem(list, 1)
        Run(form, "AudioPlayerConverterToolStripMenuItem_Click")
        ' The audio player works from the entry copied to music_tmp.aix.
        Assert.Equal(aix, IO.File.ReadAllBytes(Application.StartupPath & "\tmp\tmp2\music_tmp.aix"))
        Assert.Equal("ADX files : 2", PROEVOEditeur2010.My.Forms.PlayerMusic.LabelInfo.Text)
        PROEVOEditeur2010.My.Forms.PlayerMusic.Close()
        zlibEditor.Close()
        form.Close()
    End Sub

    <Fact>
    Public Sub ZlibOpenListsThePackedMultiFile()
        Dim form As ZlibEditor = OpenBin(PackedMulti())
        Assert.Equal({"unnamed_0.bin", "unnamed_1.bin", "unnamed_2.bin"}, CType(Member(form, "ListView1"), ListView).Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
        ' The subfiles are typed by content: Packed as Packed File, Str as String File and Inner
        ' as Multi Files.
        Assert.Equal({"Packed File", "String File", "Multi Files"}, form.tableOpenIMG2File.Rows.Cast(Of DataRow).Select(Function(r) r("Type")))
        Assert.Equal("Packed Multi Files", form.Label14.Text)
        Assert.Equal("Subfiles : 3", form.Label1.Text)
        ' A file shorter than a WESYS header opens as an unknown file.
        OpenBin(New Byte() {1, 2, 3})
        Assert.Equal("Unknown File", form.Label14.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ZlibReadsAMultiFileAndPassesOtherTypes()
        Dim form As ZlibEditor = PROEVOEditeur2010.My.Forms.ZlibEditor
        form.Show()
        Dim data As Byte() = Multi(Payload(Packed, Str))
        ' The type is passed in directly, so no dialog or detection is involved.
        form.ReadZlib_Bytes(data, "multi.bin", "Multi Files")
        ' The offset is 36: a 16-byte header, a 4-byte count and a 16-byte table for two subfiles.
        Assert.Equal(16L + 4 + 16, form.tableOpenIMG2File.Rows(0)("Offset"))
        Assert.Equal(CLng(Str.Length), form.tableOpenIMG2File.Rows(1)("Taille"))
        Assert.Equal("Subfiles : 2", form.Label20.Text)
        SelectItem(Member(form, "ListView1"), 1)
        Assert.Equal(Str, Member(form, "SubFile_Niveau_1"))
        For Each type In {"-", "AIX Audio File", "CSB Multi Audio File"}
            ' For these types, a one-byte file gives exactly one row carrying the type it was
            ' given.
            form.ReadZlib_Bytes(New Byte(0) {}, "x.bin", type)
            Assert.Equal(type, form.tableOpenIMG2File.Rows.Cast(Of DataRow).Single()("Type"))
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub ZlibLevelOneExportAndDecompressWriteTheEntry()
        Dim form As ZlibEditor = OpenBin(PackedMulti())
        ' Item 0 is Packed. The export writes it unchanged, and each of the three decompress
        ' handlers writes Plain.
        SelectItem(Member(form, "ListView1"), 0)
        Assert.Equal("Packed File", form.Label3.Text)
        Dim exported As String = IO.Path.Combine(Dir, "level1.bin")
        Answer(DialogResult.OK, exported)
        Run(form, "ExportFileToolStripMenuItem_Click")
        Assert.Equal(Packed, IO.File.ReadAllBytes(exported))
        For Each handler In {"ToolStripBtnDecompress_Click", "DecompressFileToolStripMenuItem_Click", "DecompressToolStripMenuItem_Click"}
            Dim unz As String = IO.Path.Combine(Dir, handler & ".unz")
            Answer(DialogResult.OK, unz)
            Run(form, handler)
            Assert.Equal(Plain, IO.File.ReadAllBytes(unz))
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub ZlibDoubleClickListsTheSubfilesOfTheEntry()
        Dim form As ZlibEditor = OpenBin(PackedMulti())
        Dim list1 As ListView = Member(form, "ListView1")
        Dim list2 As ListView = Member(form, "ListView2")
        SelectItem(list1, 2)
        ' Double-clicking Inner lists its two subfiles. Item 1 is "defgh", 5 bytes long.
        Run(form, "ListView1_DoubleClick")
        Assert.Equal(2, list2.Items.Count)
        SelectItem(list2, 1)
        Assert.Equal(Encoding.ASCII.GetBytes("defgh"), Member(form, "SubFile_Niveau_2"))
        Assert.Equal("unnamed_1.bin", form.Label8.Text)
        Assert.Equal("Size : 5 Bytes", form.Label10.Text)
        SelectItem(list1, 0)
        ' Double-clicking Packed lists its inflated content as one entry, named with ".unz" added.
        Run(form, "ListView1_DoubleClick")
        SelectItem(list2, 0)
        Assert.Equal("unnamed_0.bin.unz", form.Label8.Text)
        Assert.Equal(Plain, Member(form, "SubFile_Niveau_2"))
        form.Close()
    End Sub

    <Fact>
    Public Sub ZlibStringEntryGoesToStrEditor()
        Dim form As ZlibEditor = OpenBin(PackedMulti())
        ' Selecting the String entry fills the default STREditor with its block and its two
        ' strings.
        SelectItem(Member(form, "ListView1"), 1)
        Dim editor As STREditor = PROEVOEditeur2010.My.Forms.STREditor
        Assert.Equal(1, editor.ComboBoxBlock.SelectedIndex)
        Assert.Equal({"Bonjour", "Hola"}, editor.ListBoxStrings.Items.Cast(Of String))
        editor.Close()
        form.Close()
    End Sub

End Class
