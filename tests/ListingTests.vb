Imports PESLib.Misc
Imports PROEVOEditeur2010

''' <summary>
''' The Players Listing and Teams Listing buttons, on a players file and a team file made here:
''' players 101 "Alpha" (callname 3, growth 55, face relinked to slot 7, in no squad), 102 "Beta"
''' (in team 5's squad) and one player a special dribble; the lists are written in Unicode with ",".
''' </summary>
Public Class ListingTests
    Inherits OptionsSetup

    ''' <summary>
    ''' Each pair links a dribble list button to the PlayerBAL_Now property of that dribble; the
    ''' property name also becomes the player's name.
    ''' </summary>
    Private Shared ReadOnly Dribbles As String()() = {
        New String() {"ButtonListCR7Dribble", "CR72"}, New String() {"ButtonListElastico", "FlipFlap2"},
        New String() {"ButtonListCruyffTurn", "Cruyff_Turn2"}, New String() {"ButtonListSpecialCurling", "Special_Curling_Shot2"},
        New String() {"ButtonListClassicalRoulette", "Classical_Roulette2"}, New String() {"ButtonListOneFootedRoulette", "One_Footed_Roulette2"},
        New String() {"ButtonListSpecialStepOver", "Special_Step_Over2"}, New String() {"ButtonListChipBall", "Chip_Ball2"}}

    Private ReadOnly f As Options

    ''' <summary>
    ''' Builds Dribbles.Length + 2 = 10 player records with IDs 101 to 110: Alpha, Beta, then one
    ''' per dribble with only that dribble set.
    ''' </summary>
    Public Sub New()
        Dim players As New List(Of Byte)
        For i As Integer = 0 To Dribbles.Length + 1
            Dim record(Editeur.Size_Player_Record - 1) As Byte
            Dim player As New PlayerBAL_Now With {.PlayerByte = record}
            BitConverter.GetBytes(101 + i).CopyTo(record, 0)
            ' ElementAtOrDefault gives Nothing past Beta, which concatenates as empty, so from
            ' player 103 on the name is the property name alone.
            player.PlayerName12 = {"Alpha", "Beta"}.ElementAtOrDefault(i) & If(i > 1, Dribbles(i - 2)(1), "")
            If i > 1 Then CallByName(player, Dribbles(i - 2)(1), CallType.Let, True)
            players.AddRange(record)
        Next
        ' These indexes fall in the first record, player 101, which the listings show with
        ' callname 3, growth type 55 and face slot 7.
        players(112) = 3
        players(150) = 55
        players(163) = 17
        players(166) = 7
        Settings.PathUn04_Players = IO.Path.GetTempFileName()
        IO.File.WriteAllBytes(Settings.PathUn04_Players, New Zlib().Compress(players.ToArray()))

        ' The team file of EditeurTests (team 5 "Olympique", ID 77) with the squads after it.
        Dim teams As New List(Of Byte)(New Zlib().DeCompress(IO.File.ReadAllBytes(EditeurTests.MakeTeamFile())))
        ' Squads follow the team data, 128 bytes per team for 341 teams.
        teams.AddRange(New Byte(341 * 128 - 1) {})
        Dim buffer As Byte() = teams.ToArray()
        ' Team 5's squad lists player 102 and then 999, an ID no record has, which the squad list
        ' writes with an empty name.
        BitConverter.GetBytes(102).CopyTo(buffer, Options.Offset_DB_11_Rosters + 128 * 5)
        BitConverter.GetBytes(999).CopyTo(buffer, Options.Offset_DB_11_Rosters + 128 * 5 + 4)
        Settings.PathUn11_TeamNames = IO.Path.GetTempFileName()
        IO.File.WriteAllBytes(Settings.PathUn11_TeamNames, New Zlib().Compress(buffer))

        ' A new directory named after a fresh temp file, so each run writes its CSV files into an
        ' empty folder.
        Settings.Output_Directory = IO.Directory.CreateDirectory(IO.Path.GetTempFileName() & "d").FullName
        Settings.csvSeparator = ","
        ' EncodingExport 2 gives Unicode files, checked in Liste by the FF FE byte order mark.
        Settings.EncodingExport = 2
        ' Clears the default Editeur instance so its next use creates a new one.
        PROEVOEditeur2010.My.Forms.Editeur = Nothing
        f = New Options
    End Sub

    Private Function Liste(ByVal bouton As String) As String()
        ' Dribble buttons share ButtonListDribble and are told apart by the sender; the file is
        ' named after the button without Button, so ButtonListCallnames writes ListCallnames.csv.
        Dim handler As String = If(Dribbles.Any(Function(d) d(0) = bouton), "ButtonListDribble", bouton)
        Clic(f, handler & "_Click", f.Controls.Find(bouton, True)(0))
        Dim path As String = IO.Path.Combine(Settings.Output_Directory, bouton.Substring(6) & ".csv")
        Assert.Equal({&HFF, &HFE}, IO.File.ReadAllBytes(path).Take(2).Select(Function(b) CInt(b)))
        Return IO.File.ReadAllLines(path, System.Text.Encoding.Unicode)
    End Function

    <Fact>
    Public Sub PlayersListingButtonsWriteTheirLists()
        ' The players file chosen with the Unnamed_4 button, the team file with Unnamed_11's.
        Dim files As String() = {Settings.PathUn04_Players, Settings.PathUn11_TeamNames}
        Dim o As Options = AvecProfil()
        Assert.True(o.BtnLoadUn4.Enabled)
        ' The sender picks which setting the shared load handler fills: BtnLoadUn4 the players
        ' file, BtnLoadUn11 the team file.
        BALEditorTests.Run(o, "BtnLoadFile_Click", files(0), o.BtnLoadUn4)
        BALEditorTests.Run(o, "BtnLoadFile_Click", files(1), o.BtnLoadUn11)
        o.Dispose()
        Dim tous As String() = Liste("ButtonListPlayersID")
        ' A header and one line per player, 10 in all; only Beta is in a squad, so only it has a
        ' team.
        Assert.Equal(11, tous.Length)
        Assert.Equal({"ID,Name,Team", "101,Alpha,", "102,Beta,Olympique"}, tous.Take(3))
        f.RBtnSortTeam.Checked = True
        ' Sorting by team puts the player that has one first.
        Assert.Equal({"102,Beta,Olympique", "101,Alpha,"}, Liste("ButtonListPlayersID").Skip(1).Take(2))
        f.RBtnDefault.Checked = True
        ' Only Alpha has a relinked face, so the list holds it alone, with an empty hair slot.
        Assert.Equal({"ID,Name,Team,FaceSlot,HairSlot", "101,Alpha,,7,"}, Liste("ButtonListFacesHairsRelink"))
        Assert.Equal({"ID,Name,Team,Callname", "101,Alpha,,3", "102,Beta,Olympique,0"}, Liste("ButtonListCallnames").Take(3))
        Assert.Equal({"ID,Name,Team,GrowthType", "101,Alpha,,55", "102,Beta,Olympique,0"}, Liste("ButtonListGrowthType").Take(3))
    End Sub

    <Fact>
    Public Sub EachDribbleListHoldsThePlayersHavingThatDribble()
        For i As Integer = 0 To Dribbles.Length - 1
            ' Player 103 + i holds dribble i alone, so each list has its header and that single
            ' player.
            Assert.Equal({"ID,Name,Team", (103 + i) & "," & Dribbles(i)(1) & ","}, Liste(Dribbles(i)(0)))
        Next
    End Sub

    <Fact>
    Public Sub TeamsListingButtonsWriteTheirLists()
        Dim equipes As String() = Liste("ButtonCreateListTeamsID")
        ' The header and one line per team, 342 lines; teams 0 to 4 are blank records, so their ID
        ' reads 0 and their name is empty.
        Assert.Equal(342, equipes.Length)
        Assert.Equal({"ID,Team", "0,", "0,", "0,", "0,", "0,", "77,Olympique"}, equipes.Take(7))
        Assert.Equal({"TeamID,Team,PlayerID,Player", "77,Olympique,102,Beta", "77,Olympique,999,"}, Liste("ButtonCreateListTeamSquad"))
    End Sub

End Class
