Partial Public Class ML_Editor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Kits09 members behind a kit's nine boxes, in the order of Kits(); {0} is the kit's name.
    ''' </summary>
    Private Shared ReadOnly Champs As String() = {"{0}Location", "{0}3DModel", "Activ{0}", "{0}Collar", "{0}Flag", "{0}BackNameLoc", "{0}NameShape", "{0}ShortNumLoc", "{0}FrontNumLoc"}

    ''' <summary>
    ''' Each kit by its name in Kits09: its two model boxes (cv0f, cv06), its seven other boxes, then
    ''' its colour.
    ''' </summary>
    Private Function Kits() As Dictionary(Of String, Object())
        Return New Dictionary(Of String, Object()) From {
            {"PlAway", New Object() {ComboBox63, ComboBox64, ComboBox65, ComboBox66, ComboBox67, ComboBox68, ComboBox69, ComboBox70, ComboBox71, PictureBoxPlAwayColorML}},
            {"GKAway", New Object() {ComboBox72, ComboBox73, ComboBox74, ComboBox75, ComboBox76, ComboBox77, ComboBox78, ComboBox79, ComboBox80, PictureBoxGKAwayColorML}},
            {"PlHome", New Object() {ComboBoxPLH_cv0f, ComboBoxPLH_cv06, ComboBox83, ComboBox84, ComboBox85, ComboBox86, ComboBox87, ComboBox88, ComboBox89, PictureBoxPlHomeColorML}},
            {"GKHome", New Object() {ComboBoxGKH_cv0f, ComboBoxGKH_cv06, ComboBox92, ComboBox93, ComboBox94, ComboBox95, ComboBox96, ComboBox97, ComboBox98, PictureBoxGKHomeColorML}}}
    End Function

    ''' <summary>
    ''' A kit colour as the record holds it (README, "Layouts chosen here"): red in bits 0-4, green
    ''' in 5-9, blue in 10-14.
    ''' </summary>
    Private Shared Function Couleur(ByVal valeur As Integer) As Color
        Return Color.FromArgb((valeur And 31) * 8, (valeur >> 5 And 31) * 8, (valeur >> 10 And 31) * 8)
    End Function

    Private Shared Function Couleur(ByVal c As Color) As Integer
        Return c.R \ 8 Or (c.G \ 8) << 5 Or (c.B \ 8) << 10
    End Function

    ''' <summary>
    ''' The numbers n of the pictures Ressources\folder\n.Png beside the exe, from 0.
    ''' </summary>
    Private Shared Function Images(ByVal folder As String) As Object()
        Dim n As Integer = 0
        While IO.File.Exists(Application.StartupPath & "\Ressources\" & folder & n & ".Png")
            n += 1
        End While
        Return Enumerable.Range(0, n).Cast(Of Object).ToArray()
    End Function

    Private Sub ML_Editor_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        For Each kit As Object() In Kits().Values
            For i As Integer = 0 To 8
                kit(i).Items.AddRange(Enumerable.Range(0, 256).Cast(Of Object).ToArray())
            Next
        Next
        ComboBoxLogoML.Items.AddRange(Images("Flags\64x64\"))
        ComboBoxStadeML.Items.AddRange(Images("Stadiums\"))
    End Sub

    ''' <summary>
    ''' Opens an ML save into srcML (PathSaveML is where Save writes it back) and shows it: the ML
    ''' fields, the team record and the kit record, the two records copied out of srcML.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click, ToolStripBtnOpen.Click
        OpenFileDialog1.Title = "Open a Master League Save File"
        OpenFileDialog1.Filter = "Master League save (*.bin)|*.bin|Tous les fichiers (*.*)|*.*"
        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then Exit Sub
        ' Only a file of exactly 840 bytes is accepted, as the BAL editor accepts its saves.
        If New IO.FileInfo(OpenFileDialog1.FileName).Length <> 840 Then
            MessageBox.Show("WRONG FILE" & vbLf & "The file is corrupted or not a Master League save")
            MsgBox("The file should have : " & 840 & " octets")
            Exit Sub
        End If

        srcML = IO.File.ReadAllBytes(OpenFileDialog1.FileName)
        PathSaveML = OpenFileDialog1.FileName
        ToolStripStatusLabel1.Text = PathSaveML
        tLM = New ML With {.DataBAL = srcML}
        teamLM = New Byte(ML.Size_Team - 1) {}
        Buffer.BlockCopy(srcML, ML.Offset_Team, teamLM, 0, ML.Size_Team)
        t09LM = New PES2009Lib.Team09OF2 With {.TeamByte = teamLM}
        kitsLM = New Byte(ML.Size_Kits - 1) {}
        Buffer.BlockCopy(srcML, ML.Offset_Kits, kitsLM, 0, ML.Size_Kits)
        kits09LM = New PES2009Lib.Kits09 With {.PlayerByte = kitsLM}

        TextBoxMLName.Text = tLM.BAL_Name
        NUDMLMoney.Value = tLM.ML_Money
        TextBoxML_Season.Text = tLM.ML_Season
        TextBoxML_Week.Text = tLM.ML_Week
        TextBoxML_Fixture.Text = tLM.ML_Fixture
        TextBoxML_Division.Text = tLM.ML_Division
        TextBoxML_League.Text = tLM.ML_League
        TextBoxMLTeamName.Text = t09LM.TeamName
        TextBoxMLTeamAbrev.Text = t09LM.TeamAbrev
        ' The save holds no logo: the team's logo is the one Logos.ini gives, as in the BAL editor.
        ComboBoxLogoML.Text = LireINI("LOGOS", t09LM.TeamID, Application.StartupPath & "\Logos.ini")
        ComboBoxChantsML.SelectedIndex = If(t09LM.ActivChant, 1, 0)
        ComboBoxStadeML.SelectedIndex = t09LM.Stadium
        For Each kit In Kits()
            For i As Integer = 0 To 8
                kit.Value(i).SelectedIndex = CallByName(kits09LM, String.Format(Champs(i), kit.Key), CallType.Get)
            Next
            kit.Value(9).BackColor = Couleur(CInt(CallByName(kits09LM, kit.Key & "Color", CallType.Get)))
        Next
    End Sub

    ''' <summary>
    ''' Writes the controls back into srcML (the ML fields, the team record, the kits), writes it to
    ''' PathSaveML and refreshes the file's checksum.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click, ToolStripBtnSave.Click
        If srcML Is Nothing Then Exit Sub
        tLM.BAL_Name = TextBoxMLName.Text
        tLM.ML_Money = NUDMLMoney.Value
        tLM.ML_Season = TextBoxML_Season.Text
        tLM.ML_Week = TextBoxML_Week.Text
        tLM.ML_Fixture = TextBoxML_Fixture.Text
        tLM.ML_Division = TextBoxML_Division.Text
        tLM.ML_League = TextBoxML_League.Text
        t09LM.TeamName = TextBoxMLTeamName.Text
        t09LM.TeamAbrev = TextBoxMLTeamAbrev.Text
        t09LM.ActivChant = ComboBoxChantsML.SelectedIndex = 1
        t09LM.Stadium = ComboBoxStadeML.SelectedIndex
        Buffer.BlockCopy(teamLM, 0, srcML, ML.Offset_Team, ML.Size_Team)
        ButtonSavekitsML_Click(sender, e)
        IO.File.WriteAllBytes(PathSaveML, srcML)
        Editeur.make_crc(PathSaveML)
    End Sub

    ''' <summary>
    ''' Writes the kits' other boxes and colours into the kit record, and the record back into srcML.
    ''' The models are in already (ComboBox63_SelectedIndexChanged).
    ''' </summary>
    Private Sub ButtonSavekitsML_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonSavekitsML.Click
        If kitsLM Is Nothing Then Exit Sub
        For Each kit In Kits()
            For i As Integer = 2 To 8
                CallByName(kits09LM, String.Format(Champs(i), kit.Key), CallType.Let, kit.Value(i).SelectedIndex)
            Next
            CallByName(kits09LM, kit.Key & "Color", CallType.Let, Couleur(CType(kit.Value(9).BackColor, Color)))
        Next
        Buffer.BlockCopy(kitsLM, 0, srcML, ML.Offset_Kits, ML.Size_Kits)
    End Sub

    ''' <summary>
    ''' A kit model (cv0f, cv06) goes into the kit record as soon as it is chosen.
    ''' </summary>
    Private Sub ComboBox63_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox63.SelectedIndexChanged, ComboBox64.SelectedIndexChanged, ComboBox72.SelectedIndexChanged, ComboBox73.SelectedIndexChanged, ComboBoxPLH_cv0f.SelectedIndexChanged, ComboBoxPLH_cv06.SelectedIndexChanged, ComboBoxGKH_cv0f.SelectedIndexChanged, ComboBoxGKH_cv06.SelectedIndexChanged
        If kitsLM Is Nothing Then Exit Sub
        For Each kit In Kits()
            Dim i As Integer = Array.IndexOf(kit.Value, sender)
            If i >= 0 Then CallByName(kits09LM, String.Format(Champs(i), kit.Key), CallType.Let, sender.SelectedIndex)
        Next
    End Sub

    ''' <summary>
    ''' Picks a kit's colour. The dialog opens on the colour picked last.
    ''' </summary>
    Private Sub PictureBoxPlAwayColorML_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxPlAwayColorML.Click, PictureBoxGKAwayColorML.Click, PictureBoxPlHomeColorML.Click, PictureBoxGKHomeColorML.Click
        If ColorDialog1.ShowDialog() = DialogResult.OK Then sender.BackColor = ColorDialog1.Color
    End Sub

    ' File.OpenRead, as in the BAL editor: GDI+ takes no path with backslashes under Mono.
    Private Sub ComboBoxLogoML_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxLogoML.SelectedIndexChanged
        PictureBoxLogo128ML.Image = Image.FromStream(IO.File.OpenRead(Application.StartupPath & "\Ressources\Flags\128x128\" & ComboBoxLogoML.SelectedItem & ".Png"))
        PictureBoxLogo64ML.Image = Image.FromStream(IO.File.OpenRead(Application.StartupPath & "\Ressources\Flags\64x64\" & ComboBoxLogoML.SelectedItem & ".Png"))
    End Sub

    Private Sub ComboBoxStadeML_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxStadeML.SelectedIndexChanged
        PictureBoxStadeML.Image = Image.FromStream(IO.File.OpenRead(Application.StartupPath & "\Ressources\Stadiums\" & ComboBoxStadeML.SelectedItem & ".Png"))
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        MessageBox.Show("Master League Editor" & vbCrLf & "Sample Author© 2008/2009", "About | Master League Editor", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

End Class
