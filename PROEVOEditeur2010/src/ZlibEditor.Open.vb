' Lets the user pick a file from either the Open menu item or the toolbar button, stores its full
' path and short name in _path and _filename, and shows the path in the status bar. The file's
' bytes go first to Type_File_0, which sorts it by its header bytes into a type label. Type_File_0
' also clears ListView1 and rebuilds tableOpenIMGFile with a single row. That label is then passed
' with the bytes and path to ReadZlib_Bytes, so the classification must finish before reading
' starts.
Partial Public Class ZlibEditor
    Inherits System.Windows.Forms.Form

    Protected WithEvents ListView2 As System.Windows.Forms.ListView
    Protected WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Protected WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Protected WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Protected WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader

    Private Sub ZlibEditor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "PEES | Zlib Editor " & Zlib_Editor_Version
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click

        ' The dialog is reset on each open: FileName is cleared so no earlier choice is
        ' preselected, and the .bin filter is listed first so it is the default.
        OFD1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        OFD1.Title = "Open file"
        OFD1.FileName = ""
        OFD1.Filter = "(*.bin)|*.bin|Tous les fichiers (*.*)|*.*"
        ' On Cancel nothing changes: _path, _filename and the status label keep their earlier
        ' values.
        If OFD1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub

        _path = OFD1.FileName
        _filename = OFD1.SafeFileName

        ToolStripStatusLabel1.Text = OFD1.FileName

        ' Type_File_0 has to run first because its returned label is ReadZlib_Bytes' third
        ' argument, and it replaces tableOpenIMGFile before the read begins.
        Dim b As String = Type_File_0(OFD1.FileName, IO.File.ReadAllBytes(OFD1.FileName))
        ReadZlib_Bytes(IO.File.ReadAllBytes(OFD1.FileName), OFD1.FileName, b)

    End Sub

    ''' <summary>
    ''' Does the same steps as the Open menu item, so a change to one handler should be made in
    ''' both.
    ''' </summary>
    Private Sub ToolStripBtnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripBtnOpen.Click

        OFD1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        OFD1.Title = "Open file"
        OFD1.FileName = ""
        OFD1.Filter = "(*.bin)|*.bin|Tous les fichiers (*.*)|*.*"
        If OFD1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub

        _path = OFD1.FileName
        _filename = OFD1.SafeFileName

        ToolStripStatusLabel1.Text = OFD1.FileName

        Dim b As String = Type_File_0(OFD1.FileName, IO.File.ReadAllBytes(OFD1.FileName))
        ReadZlib_Bytes(IO.File.ReadAllBytes(OFD1.FileName), OFD1.FileName, b)

    End Sub

    'Read

    Public Function Type_File_0(ByVal filename As String, ByVal source As Byte()) As String

        Dim infosCSB_TOC As IO.FileInfo
        Dim column As DataColumn

        ' Clearing ListView1 and making a new tableOpenIMGFile drops everything shown for the file
        ' opened before.
        ListView1.Items.Clear()

        infosCSB_TOC = New IO.FileInfo(filename)

        tableOpenIMGFile = New DataTable

        'Basics informations for each file
        column = tableOpenIMGFile.Columns.Add("Nom", Type.GetType("System.String"))
        ' Only Nom and Type are filled in below, so Offset, Taille, TailleMax, Description and
        ' OtherInfo stay DBNull in the row.
        tableOpenIMGFile.Columns.Add("Offset", Type.GetType("System.Int64"))
        tableOpenIMGFile.Columns.Add("Taille", Type.GetType("System.Int64"))
        tableOpenIMGFile.Columns.Add("TailleMax", Type.GetType("System.Int64"))
        tableOpenIMGFile.Columns.Add("Type", Type.GetType("System.String"))
        tableOpenIMGFile.Columns.Add("Description", Type.GetType("System.String"))
        tableOpenIMGFile.Columns.Add("OtherInfo", Type.GetType("System.String"))

        ' index is never changed here, so every name comes out as unnamed_0 with an extension
        ' chosen by type.
        Dim index As Integer = 0
        Dim FName As String
        Dim FileExt As String
        Dim FileType As String
        Dim unicodeEncoding As New System.Text.UTF8Encoding()
        FName = ""
        FileType = ""
        FileExt = ""

        rowOpenIMGFile = tableOpenIMGFile.NewRow()

        ' Bytes 3 to 7 must spell WESYS, so the file must be at least 8 bytes long; a shorter file
        ' skips this check and goes on to the other checks.
        If source.Length >= 8 AndAlso unicodeEncoding.GetString(source, 3, 5) = "WESYS" Then
            ' Byte 2 picks the group and byte 1 the kind. For example, byte 2 = 1 with byte 1 = 0
            ' gives Packed File, 1 and 1 give Packed Multi Files, and 0 and 1 give Multi Files.
            ' Every other pair gives System File.
            Select Case source(2)
                Case 0
                    Select Case source(1)
                        Case 1
                            FileType = "Multi Files"
                            rowOpenIMGFile("Type") = FileType
                            FName = "unnamed_" & index & ".bin"
                            rowOpenIMGFile("Nom") = FName
                        Case Else
                            FileType = "System File"
                            rowOpenIMGFile("Type") = FileType
                            FName = "unnamed_" & index & ".bin"
                            rowOpenIMGFile("Nom") = FName
                    End Select
                Case 1
                    Select Case source(1)
                        Case 0
                            FileType = "Packed File"
                            rowOpenIMGFile("Type") = FileType
                            FName = "unnamed_" & index & ".bin"
                            rowOpenIMGFile("Nom") = FName
                        Case 1
                            FileType = "Packed Multi Files"
                            rowOpenIMGFile("Type") = FileType
                            FName = "unnamed_" & index & ".bin"
                            rowOpenIMGFile("Nom") = FName
                        Case Else
                            FileType = "System File"
                            rowOpenIMGFile("Type") = FileType
                            FName = "unnamed_" & index & ".bin"
                            rowOpenIMGFile("Nom") = FName
                    End Select
                Case Else
                    FileType = "System File"
                    rowOpenIMGFile("Type") = FileType
                    FName = "unnamed_" & index & ".bin"
                    rowOpenIMGFile("Nom") = FName
            End Select
        ElseIf source.Length >= 4 AndAlso unicodeEncoding.GetString(source, 0, 4) = "@UTF" Then
            FileType = "CSB Multi Audio File"
            rowOpenIMGFile("Type") = FileType
            FName = "unnamed_" & index & ".csb"
            rowOpenIMGFile("Nom") = FName
        ElseIf source.Length >= 2 AndAlso BitConverter.ToUInt16(source, 0) = &H9C78 Then
            FileType = "Zlib High Compressed File"
            rowOpenIMGFile("Type") = FileType
            FName = "unnamed_" & index & ".bin"
            rowOpenIMGFile("Nom") = FName
        Else
            ' The fallback also covers empty files and files shorter than two bytes, since every
            ' earlier test checks the length first.
            FileType = "Unknown File"
            rowOpenIMGFile("Type") = FileType
            FName = "unnamed_" & index & ".unk"
            rowOpenIMGFile("Nom") = FName
        End If

        ' After each call the table holds exactly one row.
        tableOpenIMGFile.Rows.Add(rowOpenIMGFile)

        Return FileType

    End Function

End Class
