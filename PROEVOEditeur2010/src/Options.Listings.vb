Partial Public Class Options
    Inherits System.Windows.Forms.Form

    ' The squads in the team file: after the chant bytes, one Rosters10 record of 128 bytes a team
    ' (32 player IDs, 0 for an empty place), team i at Offset_DB_11_Rosters + 128 * i.
    Public Const Offset_DB_11_Rosters As Integer = Editeur.Offset_DB_11_Chants + 341

    ''' <summary>
    ''' The player IDs of the squad of team i, in roster order.
    ''' </summary>
    Private Function Effectif(ByVal i As Integer) As List(Of Integer)
        Dim roster As New PES2010Lib.Rosters10
        roster.TeamByte = New Byte(127) {}
        Buffer.BlockCopy(Un11_Unz, Offset_DB_11_Rosters + 128 * i, roster.RosterData, 0, 128)
        Dim ids As New List(Of Integer)
        For k As Integer = 1 To 32
            If CallByName(roster, "Pl" & k, CallType.Get) <> 0 Then ids.Add(CallByName(roster, "Pl" & k, CallType.Get))
        Next
        Return ids
    End Function

    ''' <summary>
    ''' The team file of the settings, where Editeur has none loaded yet.
    ''' </summary>
    Private Sub ChargerEquipes()
        If Editeur.DtTeam.Rows.Count = 0 AndAlso IO.File.Exists(My.Settings.PathUn11_TeamNames) Then Editeur.LireTeams(My.Settings.PathUn11_TeamNames)
    End Sub

    ''' <summary>
    ''' Writes a list into the output folder, as the button's name without "Button" and ".csv": a
    ''' heading line, then a line a row, fields parted by csvSeparator, in the EncodingExport
    ''' encoding (0 Default, 1 ASCII, 2 Unicode, 3 UTF8).
    ''' </summary>
    Private Sub EcrireListe(ByVal bouton As Object, ByVal entete As String(), ByVal lignes As IEnumerable(Of Object()))
        Dim texte As New List(Of String) From {String.Join(My.Settings.csvSeparator, entete)}
        For Each l As Object() In lignes
            texte.Add(String.Join(My.Settings.csvSeparator, l))
        Next
        IO.File.WriteAllLines(IO.Path.Combine(My.Settings.Output_Directory, bouton.Name.Substring(6) & ".csv"), texte,
                              New System.Text.Encoding() {System.Text.Encoding.Default, System.Text.Encoding.ASCII, System.Text.Encoding.Unicode, System.Text.Encoding.UTF8}(My.Settings.EncodingExport))
    End Sub

    ''' <summary>
    ''' The list of the players of the players file that pass the filter: ID, Name, Team (the first
    ''' team whose squad holds the player), then the list's own columns. In file order, or with
    ''' "Sort by Team" in the order of their teams in the team file, players of no team last.
    ''' </summary>
    Private Sub ListerJoueurs(ByVal bouton As Object, ByVal filtre As Func(Of PlayerBAL_Now, Boolean), ByVal colonnes As String(), ByVal valeurs As Func(Of PlayerBAL_Now, Object()))
        ChargerEquipes()
        Editeur.LireIDPlayers()
        ' Teams from the last to the first, so a player in several squads keeps the first one.
        Dim equipe As New Dictionary(Of Integer, Integer)
        For i As Integer = Editeur.DtTeam.Rows.Count - 1 To 0 Step -1
            For Each id As Integer In Effectif(i)
                equipe(id) = i
            Next
        Next
        Dim lignes As New List(Of KeyValuePair(Of Integer, Object()))
        Dim player As New PlayerBAL_Now
        For i As Integer = 0 To Editeur.TableIDPlayers.Rows.Count - 1
            Dim record(Editeur.Size_Player_Record - 1) As Byte
            Buffer.BlockCopy(Editeur.Un04_Unz, Editeur.Size_Player_Record * i, record, 0, Editeur.Size_Player_Record)
            player.PlayerByte = record
            If filtre(player) Then
                Dim t As Integer = If(equipe.ContainsKey(player.PlayedID2), equipe(player.PlayedID2), 341)
                lignes.Add(New KeyValuePair(Of Integer, Object())(t, New Object() {player.PlayedID2, player.PlayerName12, If(t < 341, Editeur.DtTeam.Rows(t)("TeamName1"), "")}.Concat(valeurs(player)).ToArray()))
            End If
        Next
        If RBtnSortTeam.Checked Then lignes = lignes.OrderBy(Function(l) l.Key).ToList()
        EcrireListe(bouton, New String() {"ID", "Name", "Team"}.Concat(colonnes).ToArray(), lignes.Select(Function(l) l.Value))
    End Sub

    Private Sub ButtonListPlayersID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonListPlayersID.Click
        ListerJoueurs(sender, Function(p) True, {}, Function(p) New Object() {})
    End Sub

    Private Sub ButtonListFacesHairsRelink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonListFacesHairsRelink.Click
        ListerJoueurs(sender, Function(p) p.HasLinkedFace2 Or p.HasLinkedHair2, {"FaceSlot", "HairSlot"},
                      Function(p) New Object() {If(p.HasLinkedFace2, CStr(p.FaceSlot2), ""), If(p.HasLinkedHair2, CStr(p.HairSlot2), "")})
    End Sub

    Private Sub ButtonListCallnames_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonListCallnames.Click
        ListerJoueurs(sender, Function(p) True, {"Callname"}, Function(p) New Object() {p.CallName2})
    End Sub

    Private Sub ButtonListGrowthType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonListGrowthType.Click
        ListerJoueurs(sender, Function(p) True, {"GrowthType"}, Function(p) New Object() {p.GrowthType2})
    End Sub

    ''' <summary>
    ''' The special dribble lists: the players having that dribble (Elastico is the flip-flap).
    ''' </summary>
    Private Sub ButtonListDribble_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonListCR7Dribble.Click, ButtonListElastico.Click, ButtonListCruyffTurn.Click, ButtonListSpecialCurling.Click, ButtonListClassicalRoulette.Click, ButtonListOneFootedRoulette.Click, ButtonListSpecialStepOver.Click, ButtonListChipBall.Click
        Dim filtres As New Dictionary(Of Object, Func(Of PlayerBAL_Now, Boolean)) From {
            {ButtonListCR7Dribble, Function(p) p.CR72}, {ButtonListElastico, Function(p) p.FlipFlap2},
            {ButtonListCruyffTurn, Function(p) p.Cruyff_Turn2}, {ButtonListSpecialCurling, Function(p) p.Special_Curling_Shot2},
            {ButtonListClassicalRoulette, Function(p) p.Classical_Roulette2}, {ButtonListOneFootedRoulette, Function(p) p.One_Footed_Roulette2},
            {ButtonListSpecialStepOver, Function(p) p.Special_Step_Over2}, {ButtonListChipBall, Function(p) p.Chip_Ball2}}
        ListerJoueurs(sender, filtres(sender), {}, Function(p) New Object() {})
    End Sub

    Private Sub ButtonCreateListTeamsID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCreateListTeamsID.Click
        ChargerEquipes()
        EcrireListe(sender, {"ID", "Team"}, From r As DataRow In Editeur.DtTeam.Rows Select New Object() {r("ID"), r("TeamName1")})
    End Sub

    ''' <summary>
    ''' Each team's squad (Rosters10), a line a player: the team's ID and name, the player's ID and
    ''' his name in the players file.
    ''' </summary>
    Private Sub ButtonCreateListTeamSquad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCreateListTeamSquad.Click
        ChargerEquipes()
        Editeur.LireIDPlayers()
        Dim lignes As New List(Of Object())
        For i As Integer = 0 To Editeur.DtTeam.Rows.Count - 1
            For Each id As Integer In Effectif(i)
                Dim joueur As DataRow() = Editeur.TableIDPlayers.Select("ID = " & id)
                lignes.Add({Editeur.DtTeam.Rows(i)("ID"), Editeur.DtTeam.Rows(i)("TeamName1"), id, If(joueur.Length > 0, joueur(0)("Name"), "")})
            Next
        Next
        EcrireListe(sender, {"TeamID", "Team", "PlayerID", "Player"}, lignes)
    End Sub

End Class
