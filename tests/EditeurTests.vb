Imports PROEVOEditeur2010
Imports PESLib.Misc

Public Class EditeurTests

    ''' <summary>
    ''' A team file in the layout Editeur reads (README "Layouts chosen here"), team 5 filled in.
    ''' </summary>
    Friend Shared Function MakeTeamFile() As String
        ' Bound Offset_DB_11_Chants + 340 makes the decompressed file end right after one chant
        ' byte for each of 341 teams.
        Dim unz(Editeur.Offset_DB_11_Chants + 341 - 1) As Byte
        ' Every chant byte starts at 200; team 6 keeps it and the form shows it as the default
        ' chant, while team 5 gets 12.
        For i As Integer = 0 To 340
            unz(Editeur.Offset_DB_11_Chants + i) = 200
        Next
        Dim team As New PES2010Lib.Team10
        ' Team records are 1137 bytes each from offset 0; Team10 fills the array it is given,
        ' which is then copied to team 5's place.
        Dim record(1136) As Byte
        team.TeamByte = record
        team.TeamName = "Olympique"
        team.TeamName_French = "OM"
        team.IDTeam = 77
        Buffer.BlockCopy(record, 0, unz, 1137 * 5, 1137)
        ' Flag entries are 12 bytes per team: byte 0 gives SlotFlag 7 and byte 10 gives Flags 2
        ' for team 5.
        unz(Offset_DB_11_Flags + 12 * 5) = 7
        unz(Offset_DB_11_Flags + 12 * 5 + 10) = 2
        unz(Editeur.Offset_DB_11_Chants + 5) = 12
        Dim path As String = IO.Path.GetTempFileName()
        ' The file is stored compressed, in the WESYS container checked in the last test.
        IO.File.WriteAllBytes(path, New Zlib().Compress(unz))
        Return path
    End Function

    <Fact>
    Public Sub StartLoadsTheTeamFileOfTheSettings()
        PROEVOEditeur2010.My.Settings.PathUn11_TeamNames = MakeTeamFile()
        ' AutoLoad is a string setting; True makes the form load PathUn11_TeamNames when shown, so
        ' it is reset to False at the end to keep later forms from loading it.
        PROEVOEditeur2010.My.Settings.AutoLoadUn11_Teamnames = "True"
        Dim form As New Editeur
        form.Show()
        Assert.Equal(341, form.ListTeam.Items.Count)
        Assert.Equal("Olympique", form.ListTeam.Items(5))
        Dim row As DataRow = form.DtTeam.Rows(5)
        Assert.Equal(77, row("ID"))
        Assert.Equal("OM", row("TeamName_French"))
        Assert.Equal(7, row("SlotFlag"))
        Assert.Equal(2, row("Flags"))
        Assert.Equal(12, row("Chants"))
        Assert.Equal("Olympique", form.TableChants.Rows(12)("DefaultTeam"))
        Assert.Equal(110, form.TableChants.Rows.Count)
        Assert.Equal(PROEVOEditeur2010.My.Settings.PathUn11_TeamNames, form.PathFile65)
        form.ListTeam.SelectedIndex = 5
        Assert.Equal(7, form.ComboBox29.SelectedIndex)
        Assert.Equal(12, form.ComboBoxPatternChants.SelectedIndex)
        Assert.False(form.RadioButtonDefaultChant.Checked)
        form.ListTeam.SelectedIndex = 6
        Assert.True(form.RadioButtonDefaultChant.Checked)
        form.Close()
        PROEVOEditeur2010.My.Settings.AutoLoadUn11_Teamnames = "False"
    End Sub

    <Fact>
    Public Sub IniKeysAreWrittenAndReadBack()
        Dim path As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(path, "[Other]" & vbCrLf & "1=x" & vbCrLf & "[unnamed.img]" & vbCrLf & "0 = ""first""" & vbCrLf & vbCrLf & "[Last]" & vbCrLf)
        ' Key 3 is passed as an Integer; sections match without regard to case, so UNNAMED.IMG
        ' updates key 0, written with spaces and quotes, and New is added as a section.
        EcrireINI(path, "unnamed.img", 3, "third")
        EcrireINI(path, "UNNAMED.IMG", "0", "changed")
        EcrireINI(path, "New", "k", "v")
        Assert.Equal("changed", LireINI4("unnamed.img", "0", path))
        Assert.Equal("third", LireINI("unnamed.img", 3, path))
        Assert.Equal("x", LireINI3("Other", "1", path))
        Assert.Equal("v", LireINI("new", "K", path))
        ' An empty section, a missing key and a missing file all read as an empty string.
        Assert.Equal("", LireINI("Last", "0", path))
        Assert.Equal("", LireINI("unnamed.img", "0", path & ".missing"))
        ' unnamed.img then holds two keys, 0 and 3.
        Assert.Equal(2, LireSectionINI("unnamed.img", path).Count)
    End Sub

    <Fact>
    Public Sub ZlibReadsWesysContainersAndBareStreams()
        Dim data As Byte() = System.Text.Encoding.ASCII.GetBytes(New String("a"c, 500) & "end")
        Dim packed As Byte() = New Zlib().Compress(data)
        ' Header: byte 2 is 1, bytes 3 to 7 read WESYS, bytes 8 to 11 hold the compressed length
        ' and bytes 12 to 15 the original length; the stream starts at byte 16.
        Assert.Equal("WESYS", System.Text.Encoding.ASCII.GetString(packed, 3, 5))
        Assert.Equal(CByte(1), packed(2))
        Assert.Equal(CUInt(data.Length), BitConverter.ToUInt32(packed, 12))
        Assert.Equal(CUInt(packed.Length - 16), BitConverter.ToUInt32(packed, 8))
        Assert.Equal(data, New Zlib().DeCompress(packed))
        ' Bound packed.Length - 17 gives the packed length less the 16-byte header.
        Dim bare(packed.Length - 17) As Byte
        Array.Copy(packed, 16, bare, 0, bare.Length)
        Assert.Equal(New Byte() {&H78, &H9C}, bare.Take(2))
        Dim unz As Byte() = Nothing
        ' mZlib.Uncompress reads the stream without the header and fills unz by reference.
        mZlib.Uncompress(bare, unz)
        Assert.Equal(data, unz)
    End Sub

End Class
