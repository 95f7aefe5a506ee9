Partial Public Class Options
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The setting and the profile slot that each database or map file button fills; the banners
    ''' file has no profile slot.
    ''' </summary>
    Private Shared ReadOnly CheminsFichiers As New Dictionary(Of String, Object()) From {
        {"BtnLoadUn4", {"PathUn04_Players", 4}}, {"BtnLoadUn6", {"PathUn06_NBPlayers", 23}},
        {"BtnLoadUn10", {"PathUn10_Formations", 5}}, {"BtnLoadUn11", {"PathUn11_TeamNames", 6}},
        {"ButnLoadUn12", {"PathUn12_Leagues", 26}}, {"BtnLoadFacesMap", {"PathMapFaces", 7}},
        {"BtnLoadBootsMap", {"PathMapBoots", 8}}, {"BtnLoadBallsMap", {"PathMapBalls", 9}},
        {"BtnLoadStadiumsMap", {"PathMapStadiums", 10}}, {"BtnLoadUniMap", {"PathMapUni", 11}},
        {"BtnLoadBanners", {"Path_Banners_2306_dt07"}}}

    ' The profile slots of the files that the backup boxes choose, in the order of CasesBackup.
    Private Shared ReadOnly SlotsBackup As Integer() = {1, 4, 5, 6, 7, 8, 9, 10, 11}

    ''' <summary>
    ''' A new array is built on every call. Position i must stay paired with SlotsBackup(i):
    ''' CheckBoxOF goes with slot 1, CheckBoxUn1160 with slot 4, and so on up to CheckBoxMapUni with
    ''' slot 11. Adding a box without adding a slot (or the reverse) breaks BtnCreateBackup_Click.
    ''' </summary>
    Private ReadOnly Property CasesBackup() As CheckBox()
        Get
            Return New CheckBox() {CheckBoxOF, CheckBoxUn1160, CheckBoxUn1164, CheckBoxUn1165, CheckBoxMapFaces, CheckBoxMapBoots, CheckBoxMapBalls, CheckBoxMapStadiums, CheckBoxMapUni}
        End Get
    End Property

    ' The encoding boxes in the order of the EncodingExport / EncodingImport values 0 to 3.
    Private ReadOnly Property RadiosEncodage() As RadioButton()()
        Get
            ' Row 0 is export and row 1 is import. A button's position in its row is the value
            ' stored in the setting. Options_Load and RadioButtonEncoding_CheckedChanged both
            ' depend on this order.
            Return New RadioButton()() {New RadioButton() {RadioButtonDefaultExport, RadioButtonAsciiExport, RadioButtonUnicodeExport, RadioButtonUTF8Export},
                                        New RadioButton() {RadioButtonDefaultImport, RadioButtonAsciiImport, RadioButtonUnicodeImport, RadioButtonUTF8Import}}
        End Get
    End Property

    ''' <summary>
    ''' Each box maps to the setting "Search" plus its name after the first 8 characters. For
    ''' example, CheckBoxAge maps to SearchAge. Renaming a box therefore breaks both the load and
    ''' the Click handler.
    ''' </summary>
    Private ReadOnly Property CasesRecherche() As CheckBox()
        Get
            Return New CheckBox() {CheckBoxName, CheckBoxNationality, CheckBoxAge, CheckBoxHeight, CheckBoxWeight, CheckBoxPosition}
        End Get
    End Property

    ''' <summary>
    ''' The setting name is built from n: n = 2 reads "Profil2". Slot 0 of each collection holds the
    ''' profile's display name. The other slots are addressed by fixed indexes throughout this
    ''' class.
    ''' </summary>
    Friend Shared Function Profil(ByVal n As Integer) As System.Collections.Specialized.StringCollection
        Return My.Settings("Profil" & n)
    End Function

    Private Function DossierBackup() As String
        ' The path ends with a backslash so that a file name can be appended directly. It reads
        ' SelectedItems(0), so it throws when no backup is selected. The restore and delete
        ' buttons check Count first.
        Return Application.StartupPath & "\Backup\" & ListViewBackup.SelectedItems(0).Text & "\"
    End Function

    Private Sub Options_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ListerProfils()
        TextBoxCSVSeparator.Text = My.Settings.csvSeparator
        ' The stored value (0 to 3) is used directly as the position in the row, so a value
        ' outside that range throws. Checking the button raises CheckedChanged, which writes the
        ' same value back.
        RadiosEncodage(0)(My.Settings.EncodingExport).Checked = True
        RadiosEncodage(1)(My.Settings.EncodingImport).Checked = True
        For Each c As CheckBox In CasesRecherche
            ' Setting Checked from code does not raise Click, so loading these boxes does not
            ' write the settings back.
            c.Checked = My.Settings("Search" & c.Name.Substring(8))
        Next
        TextBox_Output_Directory.Text = My.Settings.Output_Directory
        CheckBox1.Checked = My.Settings.Auto_update
        ComboBox1.Text = My.Settings.Language_OF
        ComboBox2.Text = My.Settings.Language_DB
        ComboBox3.Text = My.Settings.Language_OF2
        CheckBoxShowProfileManager.Checked = My.Settings.ShowProfileManager

        ' Each language file becomes one row. Its ID is the image index, so an ID that is not
        ' numeric makes CInt throw. The sub-items are Name, Version, Author and file name.
        ' Sub-item 4 (the file name) is read back by ListViewLanguage_Click.
        For Each f As String In IO.Directory.GetFiles(Application.StartupPath & "\Language", "*.ini")
            ListViewLanguage.Items.Add("", CInt(LireINI("Language", "ID", f))).SubItems.AddRange(New String() {LireINI("Language", "Name", f), LireINI("Language", "Version", f), LireINI("Language", "Author", f), IO.Path.GetFileName(f)})
        Next
        ListerBackups()

        ' The saved index is applied only when it names an existing profile. For example, with
        ' CountProfiles = 3, a stored "5" leaves the box with no selection.
        If Val(My.Settings.SelectedProfile) < My.Settings.CountProfiles Then ComboBoxProfiles.SelectedIndex = Val(My.Settings.SelectedProfile)
        ' Runs last so that it sees the path text boxes after the profile has been selected.
        TestFiles()
    End Sub

    ''' <summary>
    ''' Lists the names of the profiles in use, Profil0 to Profil(CountProfiles - 1), in both
    ''' profile boxes; item n is profile n.
    ''' </summary>
    Friend Sub ListerProfils()
        ComboBoxProfiles.Items.Clear()
        ComboBoxProfilesBackup.Items.Clear()
        ' Both boxes are refilled in the same order, so index n in either box is profile n. Save,
        ' delete and backup all rely on this.
        For i As Integer = 0 To My.Settings.CountProfiles - 1
            ComboBoxProfiles.Items.Add(Profil(i)(0))
            ComboBoxProfilesBackup.Items.Add(Profil(i)(0))
        Next
    End Sub

    ''' <summary>
    ''' Sorts the files of the current paths into the found and not found lists and colours their
    ''' indicators: green where the file exists, red where not.
    ''' </summary>
    Private Sub TestFiles()
        ListBoxFileExiste.Items.Clear()
        ListBoxFileNotFound.Items.Clear()
        ' Each row holds a label, a path and an indicator. The option file and exe paths come from
        ' the text boxes, so unsaved edits are tested too. The other paths come from the settings.
        For Each f As Object() In New Object()() {
                New Object() {"Option File", TextBoxPathOF1.Text, PictureBoxOF1}, New Object() {"PES2010 exe", TextBoxEXEPes2010.Text, Nothing},
                New Object() {"Unnamed_1", My.Settings.PathUn01_Balls, PictureBoxU1}, New Object() {"Unnamed_4", My.Settings.PathUn04_Players, PictureBoxU4},
                New Object() {"Unnamed_6", My.Settings.PathUn06_NBPlayers, PictureBoxU6}, New Object() {"Unnamed_7", My.Settings.PathUn07_LockedPlayers, PictureBoxU7},
                New Object() {"Unnamed_9", My.Settings.PathUn09_Boots, PictureBoxU9}, New Object() {"Unnamed_10", My.Settings.PathUn10_Formations, PictureBoxU10},
                New Object() {"Unnamed_11", My.Settings.PathUn11_TeamNames, PictureBoxU11}, New Object() {"Unnamed_12", My.Settings.PathUn12_Leagues, PictureBoxU12},
                New Object() {"Faces Map", My.Settings.PathMapFaces, PictureBoxFacesMap}, New Object() {"Boots Map", My.Settings.PathMapBoots, PictureBoxBootsMap},
                New Object() {"Balls Map", My.Settings.PathMapBalls, PictureBoxBallsMap}, New Object() {"Stadiums Map", My.Settings.PathMapStadiums, PictureBoxStadiumsMap},
                New Object() {"Uni Map", My.Settings.PathMapUni, PictureBoxUniMap}}
            ' File.Exists returns False for an empty path, so a file that was never chosen is
            ' listed as not found.
            If IO.File.Exists(f(1)) Then
                ListBoxFileExiste.Items.Add(f(0) & " : " & f(1))
            Else
                ListBoxFileNotFound.Items.Add(f(0) & " : " & f(1))
            End If
            ' The exe row has no indicator (Nothing), so only the list shows it.
            If f(2) IsNot Nothing Then f(2).BackColor = If(IO.File.Exists(f(1)), Color.LimeGreen, Color.Red)
        Next
    End Sub

#Region "Profiles"
    ''' <summary>
    ''' Writes the controls into the selected profile, the reverse of
    ''' ComboBoxProfiles_SelectedIndexChanged: slots 0 to 3 and 13 to 22.
    ''' </summary>
    Private Sub BtnSaveProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveProfile.Click
        ' With no selection, SelectedItem is Nothing. VB compares Nothing = "" as True, so this
        ' also catches an empty selection.
        If (Me.ComboBoxProfiles.SelectedItem = "") Then
            MsgBox("Create a profile before !")
        Else
            ' The order of this array is what fixes each slot: text values take slots 0 to 3, and
            ' the check boxes and the last two text boxes take 13 to 22.
            Dim valeurs As Object() = {LabelProfile.Text, TextBoxPathOF1.Text, TextBoxKitserver.Text, TextBoxPathPES2010.Text,
                                       CheckBoxAutoLoadOF1.Checked, CheckBoxAutoLoadUn11.Checked, CheckBoxAutoLoadGDBFaces.Checked,
                                       CheckBoxAutoLoadGDBBoots.Checked, CheckBoxAutoLoadGDBBalls.Checked, CheckBoxAutoLoadGDBStadiums.Checked,
                                       CheckBoxAutoLoadGDBUni.Checked, CheckBoxShowProfileManager.Checked, TextBoxEXEPes2010.Text, TextBoxKitserverIMG.Text}
            For k As Integer = 0 To 13
                ' k below 4 keeps its index, and later values move up by 9. For example, k = 4
                ' (AutoLoadOF1) goes to slot 13, k = 11 (ShowProfileManager) to 20, and k = 13 to
                ' 22. Slots 4 to 12 hold file paths set by ChoisirFichier and are left alone.
                ' Booleans are stored as "True" or "False".
                Profil(ComboBoxProfiles.SelectedIndex)(If(k < 4, k, k + 9)) = valeurs(k)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected profile: the profiles after it move down one place, the last one is
    ''' cleared as ButtonClearAll_Click clears them, and CountProfiles goes down by one.
    ''' </summary>
    Private Sub BtnDelProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelProfile.Click
        If (Me.ComboBoxProfiles.SelectedItem = "") Then
            MsgBox("Select a profile before !")
        Else
            ' Each later profile is copied one place down, entry by entry. With 4 profiles and
            ' index 1 deleted, 2 goes to 1 and 3 goes to 2, and then slot 3 is cleared below.
            For i As Integer = ComboBoxProfiles.SelectedIndex To My.Settings.CountProfiles - 2
                For k As Integer = 0 To Profil(i).Count - 1
                    Profil(i)(k) = Profil(i + 1)(k)
                Next
            Next
            ' Assumes 35 entries. Slots 13 to 20 and 28 upward get "False"; all others, including
            ' the name, get "".
            For k As Integer = 0 To 34
                Profil(My.Settings.CountProfiles - 1)(k) = If((k >= 13 And k <= 20) Or k >= 28, "False", "")
            Next
            ' Lowering the count hides the cleared last profile from ListerProfils.
            ' SelectedProfile is not changed here.
            My.Settings.CountProfiles -= 1
            LabelProfile.Text = ""
            ListerProfils()
        End If
    End Sub

    ''' <summary>
    ''' Looks for the game in its usual install folder under Program Files (there is no registry to
    ''' ask here) and says so where it is not found.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If (Me.ComboBoxProfiles.SelectedItem = "") Then
            MsgBox("Create a profile before !")
        Else
            ' When the ProgramFiles(x86) variable is not set, it is Nothing. The tested path then
            ' becomes "\KONAMI\...", which is relative to the root of the current drive.
            For Each dossier As String In {Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), Environment.GetEnvironmentVariable("ProgramFiles(x86)")}
                If IO.File.Exists(dossier & "\KONAMI\Pro Evolution Soccer 2010\pes2010.exe") Then
                    ' The folder keeps its trailing backslash so that the exe name can be appended
                    ' on the next line. Only the text boxes change; the profile stays as it was
                    ' until Save.
                    TextBoxPathPES2010.Text = dossier & "\KONAMI\Pro Evolution Soccer 2010\"
                    TextBoxEXEPes2010.Text = TextBoxPathPES2010.Text + "pes2010.exe"
                    ' Refreshes the exe row, which reads TextBoxEXEPes2010.
                    Call TestFiles()
                    Exit Sub
                End If
            Next
            MsgBox("PES 2010 folder not found : select it with the ""..."" button")
        End If
    End Sub

    ''' <summary>
    ''' The database and kitserver map buttons: the chosen file goes in its setting and in its slot
    ''' of the selected profile. A database file (not a map) must be a packed file (WESYS at byte 3).
    ''' </summary>
    Private Sub BtnLoadFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLoadUn4.Click, BtnLoadUn6.Click, BtnLoadUn10.Click, BtnLoadUn11.Click, ButnLoadUn12.Click, BtnLoadFacesMap.Click, BtnLoadBootsMap.Click, BtnLoadBallsMap.Click, BtnLoadStadiumsMap.Click, BtnLoadUniMap.Click, BtnLoadBanners.Click
        If (Me.ComboBoxProfiles.SelectedItem = "") Then
            MsgBox("Create a profile before !")
        Else
            Dim Fichier As OpenFileDialog = New OpenFileDialog
            ' sender.Name is late-bound. It must be a key of CheminsFichiers, and the title shows
            ' the setting name, for example "Select PathUn04_Players".
            Fichier.Title = "Select " & CheminsFichiers(sender.Name)(0)
            Fichier.Filter = "PES 2010 files (*.bin;*.txt)|*.bin;*.txt|Tous les fichiers (*.*)|*.*"
            If Fichier.ShowDialog = DialogResult.Cancel Then Exit Sub
            ChoisirFichier(sender.Name, Fichier.FileName)
        End If
    End Sub

    Private Sub ChoisirFichier(ByVal bouton As String, ByVal path As String)
        ' Only map settings skip the signature check. Every other button, the banners one
        ' included, must load a WESYS file.
        If Not CheminsFichiers(bouton)(0).StartsWith("PathMap") Then
            src = System.IO.File.ReadAllBytes(path)
            ' OrElse keeps GetString from running on a file shorter than 8 bytes. The 5 bytes at
            ' offsets 3 to 7 must read "WESYS". The file is kept in src either way.
            If src.Length < 8 OrElse System.Text.Encoding.ASCII.GetString(src, 3, 5) <> "WESYS" Then
                MessageBox.Show("WRONG FILE" + ControlChars.Lf + "The file is not a packed PES 2010 database file")
                Exit Sub
            End If
        End If
        ' The setting is written first, so it is updated for the banners button too.
        My.Settings(CheminsFichiers(bouton)(0)) = path
        ' The banners entry has no element 1, so it goes to path_Banners instead. Indexing it
        ' would throw. The other buttons write their path into the slot from CheminsFichiers, for
        ' example slot 4 for BtnLoadUn4.
        If bouton = "BtnLoadBanners" Then path_Banners = path Else Profil(ComboBoxProfiles.SelectedIndex)(CheminsFichiers(bouton)(1)) = path
        Call TestFiles()
    End Sub
#End Region

#Region "Backups"
    ''' <summary>
    ''' Copies the chosen files of the profile picked in ComboBoxProfilesBackup into a new folder
    ''' Backup\date under the program's folder; backup.ini there names the profile, the date and,
    ''' in [Files], the place each copy came from.
    ''' </summary>
    Private Sub BtnCreateBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCreateBackup.Click
        ' This box is checked by index rather than by the empty-text test used in the profile
        ' buttons.
        If ComboBoxProfilesBackup.SelectedIndex < 0 Then
            MsgBox("Select a profile before !")
        Else
            Dim p As System.Collections.Specialized.StringCollection = Profil(ComboBoxProfilesBackup.SelectedIndex)
            ' The folder is named to the second. Two backups made within the same second share one
            ' folder, and their copies and ini keys overwrite each other.
            Dim dossier As String = Application.StartupPath & "\Backup\" & Now.ToString("yyyy-MM-dd_HH-mm-ss") & "\"
            IO.Directory.CreateDirectory(dossier)
            ' backup.ini stores the profile's name (slot 0), which ListerBackups shows.
            EcrireINI(dossier & "backup.ini", "Backup", "Profile", p(0))
            EcrireINI(dossier & "backup.ini", "Backup", "Date", Now.ToString("yyyy-MM-dd HH:mm:ss"))
            For i As Integer = 0 To SlotsBackup.Length - 1
                Dim fichier As String = p(SlotsBackup(i))
                ' A slot is copied only when its box is ticked and its file exists. Empty or
                ' missing paths are skipped without a message.
                If CasesBackup(i).Checked AndAlso IO.File.Exists(fichier) Then
                    ' Each copy is named slot plus "_" plus file name. For example, slot 4 with
                    ' unnamed_4.bin becomes 4_unnamed_4.bin. The prefix keeps two slots whose
                    ' files share a name apart.
                    IO.File.Copy(fichier, dossier & SlotsBackup(i) & "_" & IO.Path.GetFileName(fichier), True)
                    ' The key is the copy's name and the value is the original full path.
                    ' BtnRestoreBackup_Click copies from the first to the second.
                    EcrireINI(dossier & "backup.ini", "Files", SlotsBackup(i) & "_" & IO.Path.GetFileName(fichier), fichier)
                End If
            Next
            ListerBackups()
        End If
    End Sub

    Private Sub ListerBackups()
        ListViewBackup.Items.Clear()
        ListViewBackupContent.Items.Clear()
        ' CreateDirectory also returns an existing folder. This makes sure the Backup folder
        ' exists before its subfolders are read, even on the first run.
        For Each d As String In IO.Directory.GetDirectories(IO.Directory.CreateDirectory(Application.StartupPath & "\Backup").FullName)
            ListViewBackup.Items.Add(IO.Path.GetFileName(d)).SubItems.AddRange(New String() {LireINI("Backup", "Profile", d & "\backup.ini"), LireINI("Backup", "Date", d & "\backup.ini")})
        Next
    End Sub

    Private Sub ListViewBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewBackup.Click
        ListViewBackupContent.Items.Clear()
        ' f(0) is the copy's name and f(1) is the original path. Only the original's name and
        ' folder are shown.
        For Each f As String() In LireSectionINI("Files", DossierBackup() & "backup.ini")
            ListViewBackupContent.Items.Add(IO.Path.GetFileName(f(1))).SubItems.Add(IO.Path.GetDirectoryName(f(1)))
        Next
    End Sub

    ''' <summary>
    ''' Copies each file of the selected backup back to where it came from, over the file there.
    ''' </summary>
    Private Sub BtnRestoreBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRestoreBackup.Click
        If ListViewBackup.SelectedItems.Count = 0 Then
            MsgBox("Select a backup before !")
        Else
            For Each f As String() In LireSectionINI("Files", DossierBackup() & "backup.ini")
                ' Copies over the existing file (True). The original folder must still exist.
                IO.File.Copy(DossierBackup() & f(0), f(1), True)
            Next
        End If
    End Sub

    Private Sub BtnDelBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelBackup.Click
        If ListViewBackup.SelectedItems.Count = 0 Then
            MsgBox("Select a backup before !")
        Else
            ' Deletes the whole backup folder, including backup.ini and every copy.
            IO.Directory.Delete(DossierBackup(), True)
            ListerBackups()
        End If
    End Sub

    Private Sub CheckBoxAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAll.CheckedChanged
        For Each c As CheckBox In CasesBackup
            ' Each box is set in turn. There is no handler on the individual boxes, so nothing
            ' else runs.
            c.Checked = CheckBoxAll.Checked
        Next
    End Sub
#End Region

#Region "Languages and preferences"
    ''' <summary>
    ''' A language is a file Language\*.ini beside the exe: [Language] ID (its flag in
    ''' ImageListLanguage), Name, Version, Author, Comment.
    ''' </summary>
    Private Sub ListViewLanguage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewLanguage.Click
        ' Sub-item 4 holds the file name that Options_Load put there.
        PathLanguage = Application.StartupPath & "\Language\" & ListViewLanguage.SelectedItems(0).SubItems(4).Text
        TextBoxCommentaire.Text = LireINI("Language", "Comment", PathLanguage)
        BtnSaveLanguage.Enabled = True
    End Sub

    Private Sub BtnSaveLanguage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveLanguage.Click
        ' Name and ID are read again from the chosen file, not from the list row.
        My.Settings.Langue = LireINI("Language", "Name", PathLanguage)
        My.Settings.IDLanguage = LireINI("Language", "ID", PathLanguage)
    End Sub

    Private Sub ButtonLanguage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click, Button3.Click, Button4.Click
        ' Each button saves the text of its own combo box as it stands, even if that text was
        ' typed.
        If sender Is Button2 Then My.Settings.Language_OF = ComboBox1.Text
        If sender Is Button3 Then My.Settings.Language_DB = ComboBox2.Text
        If sender Is Button4 Then My.Settings.Language_OF2 = ComboBox3.Text
    End Sub

    Private Sub RadioButtonEncoding_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonDefaultExport.CheckedChanged, RadioButtonAsciiExport.CheckedChanged, RadioButtonUnicodeExport.CheckedChanged, RadioButtonUTF8Export.CheckedChanged, RadioButtonDefaultImport.CheckedChanged, RadioButtonAsciiImport.CheckedChanged, RadioButtonUnicodeImport.CheckedChanged, RadioButtonUTF8Import.CheckedChanged
        ' Unticking a button also raises CheckedChanged. Only the button that becomes checked
        ' writes its value.
        If sender.Checked Then
            ' IndexOf returns -1 for a button in the other row. For example,
            ' RadioButtonUnicodeImport is found only in row 1, at position 2, so EncodingImport =
            ' 2.
            If Array.IndexOf(RadiosEncodage(0), sender) >= 0 Then My.Settings.EncodingExport = Array.IndexOf(RadiosEncodage(0), sender)
            If Array.IndexOf(RadiosEncodage(1), sender) >= 0 Then My.Settings.EncodingImport = Array.IndexOf(RadiosEncodage(1), sender)
        End If
    End Sub

    ''' <summary>
    ''' Click rather than CheckedChanged: the designer ticks most of these boxes while it builds the
    ''' form, which must not write the settings.
    ''' </summary>
    Private Sub CheckBoxSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxName.Click, CheckBoxNationality.Click, CheckBoxAge.Click, CheckBoxHeight.Click, CheckBoxWeight.Click, CheckBoxPosition.Click
        ' Uses the same name mapping as Options_Load: CheckBoxName maps to SearchName.
        My.Settings("Search" & sender.Name.Substring(8)) = sender.Checked
    End Sub

    Private Sub CheckBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.Click
        My.Settings.Auto_update = CheckBox1.Checked
    End Sub

    ''' <summary>
    ''' "..." picks the output folder; Reset puts back the program's folder.
    ''' </summary>
    Private Sub Button_Output_Directory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Output_Directory.Click, Button_reset.Click
        ' The default is the program's folder, which Reset uses directly.
        Dim dossier As String = Application.StartupPath
        If sender Is Button_Output_Directory Then
            Dim OutputSelect As FolderBrowserDialog = New FolderBrowserDialog
            OutputSelect.Description = "Select the output folder"
            If OutputSelect.ShowDialog = DialogResult.Cancel Then Exit Sub
            dossier = OutputSelect.SelectedPath
        End If
        TextBox_Output_Directory.Text = dossier
        My.Settings.Output_Directory = dossier
    End Sub
#End Region

End Class
