Imports PESLib.Misc
Imports PES2010Lib

Public Class Editeur

    ' One row per team of the team file (row i = team i), and the 110 chant slots.
    Public DtTeam As New DataTable
    Public TableChants As New DataTable
    Public TableCallnames As New DataTable
    Public TableNationalite As New DataTable
    Public TableBoots As New DataTable
    Public TableIDPlayers As New DataTable
    ' The players file, decompressed: records of Size_Player_Record bytes from offset 0.
    Public Un04_Unz As Byte()
    Public Const Size_Player_Record As Integer = 220
    ' Banner slots in unnamed_2306.bin, and the team file that Banners Relink writes back.
    Public nbFile2306 As Integer
    Public PathFile65 As String = ""
    ' In the decompressed team file: 341 Team10 records of 1137 bytes from 0, the banners at
    ' Offset_DB_11_Flags, then one chant byte (Other10_DB) a team.
    Public Const Offset_DB_11_Chants As Integer = Offset_DB_11_Flags + 341 * 12
    Public Const Size_Boots_Record As Integer = 73

    Private Sub Editeur_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For i As Integer = 0 To 255
            ComboBox29.Items.Add("Slot " & i)
        Next
        ComboBox1.SelectedIndex = 0
        If IO.File.Exists(My.Settings.Path_Banners_2306_dt07) Then
            nbFile2306 = BitConverter.ToUInt32(New Zlib().DeCompress(IO.File.ReadAllBytes(My.Settings.Path_Banners_2306_dt07)), 0)
        End If
        If My.Settings.AutoLoadUn11_Teamnames = "True" AndAlso IO.File.Exists(My.Settings.PathUn11_TeamNames) Then
            LireTeams(My.Settings.PathUn11_TeamNames)
        End If
    End Sub

    ''' <summary>
    ''' Loads the team file: DtTeam, the banner records, the chant slots and the list of teams.
    ''' </summary>
    Public Sub LireTeams(ByVal path As String)
        Un11_Unz = New Zlib().DeCompress(IO.File.ReadAllBytes(path))
        PathFile65 = path
        Flags_Data = New Byte(341 * 12 - 1) {}
        Buffer.BlockCopy(Un11_Unz, Offset_DB_11_Flags, Flags_Data, 0, Flags_Data.Length)

        DtTeam = New DataTable
        DtTeam.Columns.Add("ID", GetType(Integer))
        For Each name As String In New String() {"TeamName1", "TeamName_French", "TeamName_German", "TeamName_Italian", "TeamName_Spanish", "TeamName_Japanese", "TeamName_Korean", "TeamName_Chinese", "TeamName_USA", "TeamName_Polish", "TeamName_Portugues", "TeamName_Mexican", "TeamName_Russian", "TeamName_Greek", "TeamName_Swedish", "TeamName_Dutch"}
            DtTeam.Columns.Add(name)
        Next
        For Each name As String In New String() {"SlotFlag", "Flags", "Offset_Banner", "Chants"}
            DtTeam.Columns.Add(name, GetType(Integer))
        Next

        TableChants = New DataTable
        TableChants.Columns.Add("ID", GetType(Integer))
        TableChants.Columns.Add("Slot")
        TableChants.Columns.Add("DefaultTeam")
        For i As Integer = 0 To 109
            TableChants.Rows.Add(i, CStr(i), "")
        Next

        Dim team As New Team10
        Dim chant As New Other10_DB
        ListTeam.Items.Clear()
        For i As Integer = 0 To 340
            Dim record(1136) As Byte
            Buffer.BlockCopy(Un11_Unz, 1137 * i, record, 0, 1137)
            team.TeamByte = record
            Flags(i) = New Byte(11) {}
            Buffer.BlockCopy(Flags_Data, 12 * i, Flags(i), 0, 12)
            flag10.FlagData = Flags(i)
            chant.OtherData = New Byte() {Un11_Unz(Offset_DB_11_Chants + i)}
            DtTeam.Rows.Add(team.IDTeam, team.TeamName, team.TeamName_French, team.TeamName_German, team.TeamName_Italian, team.TeamName_Spanish, team.TeamName_Japanese, team.TeamName_Korean, team.TeamName_Chinese, team.TeamName_USA, team.TeamName_Polish, team.TeamName_Portugues, team.TeamName_Mexican, team.TeamName_Russian, team.TeamName_Greek, team.TeamName_Swedish, team.TeamName_Dutch, flag10.SlotFlag, flag10.Flag, 1, chant.Chant)
            ' A slot's default team is the first team that holds it in the file.
            If chant.Chant < 110 AndAlso TableChants.Rows(chant.Chant)("DefaultTeam") = "" Then
                TableChants.Rows(chant.Chant)("DefaultTeam") = team.TeamName
            End If
            ListTeam.Items.Add(team.TeamName)
        Next

        ComboBoxPatternChants.Items.Clear()
        For Each row As DataRow In TableChants.Rows
            ComboBoxPatternChants.Items.Add(row("Slot"))
        Next
    End Sub

    Private Sub ListTeam_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListTeam.SelectedIndexChanged
        If ListTeam.SelectedIndex < 0 Then Exit Sub
        Dim row As DataRow = DtTeam.Rows(ListTeam.SelectedIndex)
        ComboBox29.SelectedIndex = row("SlotFlag")
        RadioButtonDefaultChant.Checked = row("Chants") >= 110
        ComboBoxPatternChants.SelectedIndex = If(row("Chants") < 110, row("Chants"), -1)
    End Sub

    ''' <summary>
    ''' A table of (key column, Name) from the key=value lines of an INI section, in file order.
    ''' </summary>
    Private Function LireListeINI(ByVal section As String, ByVal keyColumn As String, ByVal file As String) As DataTable
        Dim table As New DataTable
        table.Columns.Add(keyColumn)
        table.Columns.Add("Name")
        For Each pair As String() In LireSectionINI(section, Application.StartupPath & "\" & file)
            table.Rows.Add(pair(0), pair(1))
        Next
        Return table
    End Function

    Public Sub LireCallnames()
        TableCallnames = LireListeINI("Callnames", "Value", "Callnames.ini")
    End Sub

    Public Sub LireNationalite()
        TableNationalite = LireListeINI("Nationality", "ID", "nationality.ini")
    End Sub

    ''' <summary>
    ''' The players of the players file (PathUn04_Players), in file order: ID and name.
    ''' </summary>
    Public Sub LireIDPlayers()
        TableIDPlayers = New DataTable
        TableIDPlayers.Columns.Add("ID", GetType(Integer))
        TableIDPlayers.Columns.Add("Name")
        If Not IO.File.Exists(My.Settings.PathUn04_Players) Then Exit Sub
        Un04_Unz = New Zlib().DeCompress(IO.File.ReadAllBytes(My.Settings.PathUn04_Players))
        Dim player As New PlayerBAL_Now
        For i As Integer = 0 To Un04_Unz.Length \ Size_Player_Record - 1
            Dim record(Size_Player_Record - 1) As Byte
            Buffer.BlockCopy(Un04_Unz, Size_Player_Record * i, record, 0, Size_Player_Record)
            player.PlayerByte = record
            TableIDPlayers.Rows.Add(player.PlayedID2, player.PlayerName12)
        Next
    End Sub

    ''' <summary>
    ''' The boots by number: the names of the boots file (PathUn09_Boots) where it is set, else one
    ''' row for each picture Ressources\Boots\n.png, from 0.
    ''' </summary>
    Public Sub LireBoots()
        TableBoots = New DataTable
        TableBoots.Columns.Add("ID", GetType(Integer))
        TableBoots.Columns.Add("Name")
        If IO.File.Exists(My.Settings.PathUn09_Boots) Then
            Dim data As Byte() = New Zlib().DeCompress(IO.File.ReadAllBytes(My.Settings.PathUn09_Boots))
            Dim boots As New Boots10
            For i As Integer = 0 To data.Length \ Size_Boots_Record - 1
                boots.BootsData = New Byte(Size_Boots_Record - 1) {}
                Buffer.BlockCopy(data, Size_Boots_Record * i, boots.BootsData, 0, Size_Boots_Record)
                TableBoots.Rows.Add(i, boots.BootsName)
            Next
        Else
            Dim n As Integer = 0
            While IO.File.Exists(Application.StartupPath & "\Ressources\Boots\" & n & ".png")
                TableBoots.Rows.Add(n, "Boots " & n)
                n += 1
            End While
        End If
    End Sub

    ''' <summary>
    ''' Writes the save's checksum in place: the CRC-32 of bytes 4 to the end, stored little-endian
    ''' in bytes 0-3.
    ''' </summary>
    Public Sub make_crc(ByVal path As String)
        Dim data As Byte() = IO.File.ReadAllBytes(path)
        Dim crc As New Ionic.Crc.CRC32
        crc.SlurpBlock(data, 4, data.Length - 4)
        BitConverter.GetBytes(crc.Crc32Result).CopyTo(data, 0)
        IO.File.WriteAllBytes(path, data)
    End Sub

    ''' <summary>
    ''' Called when a raw entry has been written to path and is about to be decompressed in place.
    ''' Zlib.DeCompress reads both the WESYS container and the bare zlib stream as they are, so the
    ''' file needs no preparation.
    ''' </summary>
    Public Sub BeforeDecompress(ByVal path As String)
    End Sub

    Private Sub FIFAtoPESToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FIFAtoPESToolStripMenuItem.Click, FMtoPESToolStripMenuItem.Click
        If sender Is FIFAtoPESToolStripMenuItem Then FIFAtoPES.Show() Else FMtoPES.Show()
    End Sub

    Private Sub BannersRelinkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BannersRelinkToolStripMenuItem.Click
        ' Both relinkers work on the loaded teams, Chants Relink on the one selected.
        If ListTeam.Items.Count > 0 Then BannerRelink.Show()
    End Sub

    ''' <summary>
    ''' On OK, each team's chant byte goes back into the team file, written over PathFile65 as Banners
    ''' Relink saves the banners; on Cancel, each team takes its chant byte back from the file. Then
    ''' the selected team shows its chant again.
    ''' </summary>
    Private Sub ChantsRelinkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChantsRelinkToolStripMenuItem.Click
        If ListTeam.SelectedIndex < 0 Then Exit Sub
        Dim ok As Boolean = ChantsRelink.ShowDialog() = DialogResult.OK
        For i As Integer = 0 To 340
            If ok Then Un11_Unz(Offset_DB_11_Chants + i) = DtTeam.Rows(i)("Chants") Else DtTeam.Rows(i)("Chants") = Un11_Unz(Offset_DB_11_Chants + i)
        Next
        If ok Then IO.File.WriteAllBytes(PathFile65, New Zlib().Compress(Un11_Unz))
        ListTeam_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub BALEditorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BALEditorToolStripMenuItem.Click
        BAL_Editor.Show()
    End Sub

    Private Sub ZlibEditorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZlibEditorToolStripMenuItem.Click
        ZlibEditor.Show()
    End Sub

    Private Sub IMGExplorerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMGExplorerToolStripMenuItem.Click
        IMG_Explorer.Show()
    End Sub

    Private Sub MLEditorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MLEditorToolStripMenuItem.Click
        ML_Editor.Show()
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OptionsToolStripMenuItem.Click
        Options.ShowDialog()
        Options.Dispose()
    End Sub

End Class
