' Lets the user pick, per profile, the paths of an option file, the game folder, a kitserver
' folder, its IMG folder and the game executable, and edit auto-load flags. Each path handler
' first checks that the profile combo box has a selected item with text, then shows a file or
' folder dialog, fills the matching text box and finally calls TestFiles so it sees the new paths.
' Choosing the game or kitserver folder also fills TextBoxKitserverIMG from a temporary copy of
' the kitserver's config.txt. Changing the profile selection reloads every text box and check box
' from the numbered My.Settings.ProfilN slots.
Partial Public Class Options
    Inherits System.Windows.Forms.Form

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) _
                                    Handles Cancel_Button.Click

        ' The code that opened this form with ShowDialog sees Cancel, and Close then dismisses it.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub BtnLoadOF1_Click(sender As System.Object, e As System.EventArgs) Handles BtnLoadOF1.Click

        ' An item whose text is empty blocks the dialog, so a profile must exist before any path
        ' is chosen.
        If (Me.ComboBoxProfiles.SelectedItem = "") Then
            MsgBox("Create a profile before !")
        Else
            Dim o As String

            Dim OFPES2010 As OpenFileDialog = New OpenFileDialog
            OFPES2010.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\KONAMI\Pro Evolution Soccer 2010\save"
            OFPES2010.Title = "Ouvrir PES 2010 Option File"
            OFPES2010.FileName = "PES2010_EDIT.bin"
            OFPES2010.Filter = "PES 2010 Option File (*.bin)|*.bin|Tous les fichiers (*.*)|*.*"
            ' Cancelling leaves src and every text box as they were.
            If OFPES2010.ShowDialog = DialogResult.Cancel Then Exit Sub
            ' The whole file is read into the form-level src before its size is checked, so a
            ' rejected file has already replaced src's contents.
            src = System.IO.File.ReadAllBytes(OFPES2010.FileName)
            ' o is a String, so Length is converted to text here and converted back to a number
            ' for the comparison below; a 5,260,168-byte file gives "5260168", which equals
            ' 5260168.0.
            o = src.Length
            ' The empty Then branch means the file is accepted, and any other size shows two
            ' messages and stops.
            If o = 5260168.0 Then
            Else
                MessageBox.Show("WRONG FILE" + ControlChars.Lf + "The file is corrupted or open [PC] PES2010_EDIT.bin")
                MsgBox("The file should have : " + "5260168" + " octets")
                Exit Sub
            End If
            ' The path text box changes only after the size check passes, so a wrong file keeps
            ' the previous path.
            TextBoxPathOF1.Text = OFPES2010.FileName

            Call TestFiles()

        End If

    End Sub

    Private Sub BtnSelPES2010_Click(sender As System.Object, e As System.EventArgs) Handles BtnSelPES2010.Click
        Dim sPath As String
        Dim PESSelect As FolderBrowserDialog

        ' SelProfile is stored before the empty-profile check, so it updates even when the handler
        ' then refuses.
        SelProfile = ComboBoxProfiles.SelectedIndex

        If (Me.ComboBoxProfiles.SelectedItem = "") Then
            MsgBox("Create a profile before !")
        Else
            PESSelect = New FolderBrowserDialog
            PESSelect.Description = "Select the Pro Evolution Soccer 2010 folder"
            If PESSelect.ShowDialog() = DialogResult.Cancel Then Exit Sub
            ' A trailing backslash is added so the plain concatenations below form paths;
            ' "C:\Games\PES" becomes "C:\Games\PES\" and then "C:\Games\PES\kitserver".
            TextBoxPathPES2010.Text = PESSelect.SelectedPath + "\"

            ' If there is no kitserver subfolder, TextBoxKitserver and TextBoxKitserverIMG keep
            ' their earlier values.
            If (System.IO.Directory.Exists(TextBoxPathPES2010.Text + "kitserver") = True) Then

                TextBoxKitserver.Text = TextBoxPathPES2010.Text + "kitserver\"

                If (System.IO.File.Exists(TextBoxKitserver.Text + "config.txt") = True) Then

                    ' The config is copied, overwriting any earlier copy, so the re-encoding below
                    ' never touches the kitserver's own file; the tmp\tmp2 folder under the
                    ' startup path must already exist, because File.Copy does not create it.
                    System.IO.File.Copy(TextBoxKitserver.Text + "config.txt", Application.StartupPath + "\tmp\tmp2\config.txt", True)

                    ' The copy is read with the system default code page and written back as
                    ' ASCII, so any character outside ASCII becomes "?" in the copy that LireINI4
                    ' reads.
                    Dim sconfig As String = My.Computer.FileSystem.ReadAllText(Application.StartupPath + "\tmp\tmp2\config.txt", System.Text.Encoding.Default)

                    Dim sconfig2 As String = sconfig
                    My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\tmp\tmp2\config.txt", sconfig2, False, System.Text.Encoding.ASCII)

                    ' The IMG path is the kitserver folder, then the afs2fs/img.dir value, then
                    ' "\img\"; with a value of "X" and kitserver at "C:\PES\kitserver\" it becomes
                    ' "C:\PES\kitserver\X\img\".
                    sPath = TextBoxKitserver.Text + LireINI4("afs2fs", "img.dir", Application.StartupPath + "\tmp\tmp2\config.txt") + "\img\"

                    TextBoxKitserverIMG.Text = sPath
                End If


            End If


            ' The executable text box is filled only when pes2010.exe is found in the chosen
            ' folder; otherwise it keeps its earlier value.
            If (System.IO.File.Exists(TextBoxPathPES2010.Text + "pes2010.exe") = True) Then
                TextBoxEXEPes2010.Text = TextBoxPathPES2010.Text + "pes2010.exe"
            End If


            ' TestFiles runs whether or not the kitserver folder or the executable was found.
            Call TestFiles()

        End If

    End Sub


    Private Sub BtnSelKitserver_Click(sender As System.Object, e As System.EventArgs) Handles BtnSelKitserver.Click
        SelProfile = ComboBoxProfiles.SelectedIndex

        If (Me.ComboBoxProfiles.SelectedItem = "") Then
            MsgBox("Create a profile before !")
        Else
            Dim sPath As String
            Dim KitserverSelect As FolderBrowserDialog = New FolderBrowserDialog


            KitserverSelect.Description = "Select the Kitserver folder !"
            If KitserverSelect.ShowDialog() = DialogResult.Cancel Then Exit Sub

            ' Same trailing-backslash rule as for the game folder, so "config.txt" can be appended
            ' directly.
            TextBoxKitserver.Text = KitserverSelect.SelectedPath + "\"
            If (System.IO.File.Exists(TextBoxKitserver.Text + "config.txt") = True) Then

                ' Same copy-and-re-encode sequence as in BtnSelPES2010_Click; both must stay in
                ' step if the config handling changes.
                System.IO.File.Copy(TextBoxKitserver.Text + "config.txt", Application.StartupPath + "\tmp\tmp2\config.txt", True)

                Dim sconfig As String = My.Computer.FileSystem.ReadAllText(Application.StartupPath + "\tmp\tmp2\config.txt", System.Text.Encoding.Default)

                Dim sconfig2 As String = sconfig
                My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\tmp\tmp2\config.txt", sconfig2, False, System.Text.Encoding.ASCII)

                sPath = TextBoxKitserver.Text + LireINI4("afs2fs", "img.dir", Application.StartupPath + "\tmp\tmp2\config.txt") + "\img\"

                TextBoxKitserverIMG.Text = sPath
            End If
            ' TestFiles is called even when config.txt is absent and the IMG path was left
            ' unchanged.
            Call TestFiles()
        End If

    End Sub

    Private Sub ButtonSel_Kitserver_IMG_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSel_Kitserver_IMG.Click
        If (Me.ComboBoxProfiles.SelectedItem = "") Then
            MsgBox("Create a profile before !")
        Else
            Dim KitserverIMGSelect As FolderBrowserDialog

            KitserverIMGSelect = New FolderBrowserDialog
            KitserverIMGSelect.Description = "Select the Kitserver IMG folder !"
            If KitserverIMGSelect.ShowDialog() = DialogResult.Cancel Then Exit Sub

            ' The trailing backslash keeps this value in the same form as the one built from
            ' config.txt.
            TextBoxKitserverIMG.Text = KitserverIMGSelect.SelectedPath + "\"
            Call TestFiles()
        End If
    End Sub

    Private Sub ButtonSelEXEPes2010_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSelEXEPes2010.Click
        If (Me.ComboBoxProfiles.SelectedItem = "") Then
            MsgBox("Create a profile before !")
        Else
            Dim EXEPES2010 As OpenFileDialog = New OpenFileDialog
            ' The dialog opens in the kitserver folder, not the game folder; an empty
            ' TextBoxKitserver leaves the start folder to the dialog.
            EXEPES2010.InitialDirectory = TextBoxKitserver.Text
            EXEPES2010.Title = "Select your PES2010 EXE File"
            ' Clearing FileName means no default name is pre-filled.
            EXEPES2010.FileName = ""
            EXEPES2010.Filter = "PES 2010 EXE (*.exe)|*.exe|Tous les fichiers (*.*)|*.*"

            If EXEPES2010.ShowDialog = DialogResult.Cancel Then Exit Sub

            TextBoxEXEPes2010.Text = EXEPES2010.FileName
            Call TestFiles()

        End If

    End Sub

    Private Sub BtnAddProfiles_Click(sender As System.Object, e As System.EventArgs) Handles BtnAddProfiles.Click
        ' Adding is refused once CountProfiles reaches 6, matching the six ProfilN slots read
        ' below; NewProfile is shown modally.
        If My.Settings.CountProfiles < 6 Then
            NewProfile.ShowDialog()
        Else
            MsgBox("You can't add more profile (limited to 6 profiles)")
        End If

    End Sub

    Private Sub CheckBoxShowProfileManager_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxShowProfileManager.CheckedChanged
        If CheckBoxShowProfileManager.Checked = True Then
            ' Checked shows the label in bold Arial 9, and unchecking puts back the form's own
            ' Font, so the two states can be told apart.
            CheckBoxShowProfileManager.Font = New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Bold)
            ' The setting changes at once, including when a profile load sets Checked below.
            My.Settings.ShowProfileManager = True
        Else
            CheckBoxShowProfileManager.Font = Font
            My.Settings.ShowProfileManager = False
        End If
    End Sub

    Private Sub CheckBoxAutoLoadAll_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxAutoLoadAll.CheckedChanged
        ' The master box drives all seven auto-load boxes both ways, so unchecking it clears any
        ' box the user had ticked by hand; ticking a single box does not change the master.
        If CheckBoxAutoLoadAll.Checked = True Then
            CheckBoxAutoLoadOF1.Checked = True
            CheckBoxAutoLoadUn11.Checked = True
            CheckBoxAutoLoadGDBFaces.Checked = True
            CheckBoxAutoLoadGDBBoots.Checked = True
            CheckBoxAutoLoadGDBBalls.Checked = True
            CheckBoxAutoLoadGDBStadiums.Checked = True
            CheckBoxAutoLoadGDBUni.Checked = True
        Else
            CheckBoxAutoLoadOF1.Checked = False
            CheckBoxAutoLoadUn11.Checked = False
            CheckBoxAutoLoadGDBFaces.Checked = False
            CheckBoxAutoLoadGDBBoots.Checked = False
            CheckBoxAutoLoadGDBBalls.Checked = False
            CheckBoxAutoLoadGDBStadiums.Checked = False
            CheckBoxAutoLoadGDBUni.Checked = False

        End If

    End Sub

    Private Sub ComboBoxProfiles_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxProfiles.SelectedIndexChanged
        ' SelectedIndex is -1 when nothing is selected, and then no slot is read.
        If ComboBoxProfiles.SelectedIndex >= 0 Then

            ' The chosen index is remembered in My.Settings.SelectedProfile and picks which
            ' ProfilN collection is read.
            My.Settings.SelectedProfile = ComboBoxProfiles.SelectedIndex

            ' Every case reads the same slot layout: 0 profile name, 1 option file, 2 kitserver
            ' folder, 3 game folder, 13 to 19 the seven auto-load flags, 20 the profile-manager
            ' flag, 21 executable, 22 IMG folder; slots 4 to 12 are not read here, and a new slot
            ' must be added to all six cases.
            Select Case My.Settings.SelectedProfile
                Case 0
                    LabelProfile.Text = My.Settings.Profil0(0)
                    TextBoxPathOF1.Text = My.Settings.Profil0(1)
                    TextBoxKitserver.Text = My.Settings.Profil0(2)
                    TextBoxPathPES2010.Text = My.Settings.Profil0(3)

                    'Load Settings
                    CheckBoxAutoLoadOF1.Checked = My.Settings.Profil0(13)
                    ' Each Checked assignment converts the stored element to Boolean implicitly,
                    ' so a slot holding text that does not convert throws here.
                    CheckBoxAutoLoadUn11.Checked = My.Settings.Profil0(14)
                    CheckBoxAutoLoadGDBFaces.Checked = My.Settings.Profil0(15)
                    CheckBoxAutoLoadGDBBoots.Checked = My.Settings.Profil0(16)
                    CheckBoxAutoLoadGDBBalls.Checked = My.Settings.Profil0(17)
                    CheckBoxAutoLoadGDBStadiums.Checked = My.Settings.Profil0(18)
                    CheckBoxAutoLoadGDBUni.Checked = My.Settings.Profil0(19)
                    CheckBoxShowProfileManager.Checked = My.Settings.Profil0(20)
                    TextBoxEXEPes2010.Text = My.Settings.Profil0(21)
                    TextBoxKitserverIMG.Text = My.Settings.Profil0(22)

                Case 1
                    LabelProfile.Text = My.Settings.Profil1(0)
                    TextBoxPathOF1.Text = My.Settings.Profil1(1)
                    TextBoxKitserver.Text = My.Settings.Profil1(2)
                    TextBoxPathPES2010.Text = My.Settings.Profil1(3)

                    'Load Settings
                    CheckBoxAutoLoadOF1.Checked = My.Settings.Profil1(13)
                    CheckBoxAutoLoadUn11.Checked = My.Settings.Profil1(14)
                    CheckBoxAutoLoadGDBFaces.Checked = My.Settings.Profil1(15)
                    CheckBoxAutoLoadGDBBoots.Checked = My.Settings.Profil1(16)
                    CheckBoxAutoLoadGDBBalls.Checked = My.Settings.Profil1(17)
                    CheckBoxAutoLoadGDBStadiums.Checked = My.Settings.Profil1(18)
                    CheckBoxAutoLoadGDBUni.Checked = My.Settings.Profil1(19)
                    ' Setting this box raises its CheckedChanged handler when the value changes,
                    ' which also rewrites My.Settings.ShowProfileManager.
                    CheckBoxShowProfileManager.Checked = My.Settings.Profil1(20)
                    TextBoxEXEPes2010.Text = My.Settings.Profil1(21)
                    TextBoxKitserverIMG.Text = My.Settings.Profil1(22)

                Case 2
                    LabelProfile.Text = My.Settings.Profil2(0)
                    TextBoxPathOF1.Text = My.Settings.Profil2(1)
                    TextBoxKitserver.Text = My.Settings.Profil2(2)
                    TextBoxPathPES2010.Text = My.Settings.Profil2(3)

                    'Load Settings
                    CheckBoxAutoLoadOF1.Checked = My.Settings.Profil2(13)
                    CheckBoxAutoLoadUn11.Checked = My.Settings.Profil2(14)
                    CheckBoxAutoLoadGDBFaces.Checked = My.Settings.Profil2(15)
                    CheckBoxAutoLoadGDBBoots.Checked = My.Settings.Profil2(16)
                    CheckBoxAutoLoadGDBBalls.Checked = My.Settings.Profil2(17)
                    CheckBoxAutoLoadGDBStadiums.Checked = My.Settings.Profil2(18)
                    CheckBoxAutoLoadGDBUni.Checked = My.Settings.Profil2(19)
                    CheckBoxShowProfileManager.Checked = My.Settings.Profil2(20)
                    TextBoxEXEPes2010.Text = My.Settings.Profil2(21)
                    TextBoxKitserverIMG.Text = My.Settings.Profil2(22)

                Case 3
                    LabelProfile.Text = My.Settings.Profil3(0)
                    TextBoxPathOF1.Text = My.Settings.Profil3(1)
                    TextBoxKitserver.Text = My.Settings.Profil3(2)
                    TextBoxPathPES2010.Text = My.Settings.Profil3(3)

                    'Load Settings
                    CheckBoxAutoLoadOF1.Checked = My.Settings.Profil3(13)
                    CheckBoxAutoLoadUn11.Checked = My.Settings.Profil3(14)
                    CheckBoxAutoLoadGDBFaces.Checked = My.Settings.Profil3(15)
                    CheckBoxAutoLoadGDBBoots.Checked = My.Settings.Profil3(16)
                    CheckBoxAutoLoadGDBBalls.Checked = My.Settings.Profil3(17)
                    CheckBoxAutoLoadGDBStadiums.Checked = My.Settings.Profil3(18)
                    CheckBoxAutoLoadGDBUni.Checked = My.Settings.Profil3(19)
                    CheckBoxShowProfileManager.Checked = My.Settings.Profil3(20)
                    TextBoxEXEPes2010.Text = My.Settings.Profil3(21)
                    TextBoxKitserverIMG.Text = My.Settings.Profil3(22)

                Case 4
                    LabelProfile.Text = My.Settings.Profil4(0)
                    TextBoxPathOF1.Text = My.Settings.Profil4(1)
                    TextBoxKitserver.Text = My.Settings.Profil4(2)
                    TextBoxPathPES2010.Text = My.Settings.Profil4(3)

                    'Load Settings
                    CheckBoxAutoLoadOF1.Checked = My.Settings.Profil4(13)
                    CheckBoxAutoLoadUn11.Checked = My.Settings.Profil4(14)
                    CheckBoxAutoLoadGDBFaces.Checked = My.Settings.Profil4(15)
                    CheckBoxAutoLoadGDBBoots.Checked = My.Settings.Profil4(16)
                    CheckBoxAutoLoadGDBBalls.Checked = My.Settings.Profil4(17)
                    CheckBoxAutoLoadGDBStadiums.Checked = My.Settings.Profil4(18)
                    CheckBoxAutoLoadGDBUni.Checked = My.Settings.Profil4(19)
                    CheckBoxShowProfileManager.Checked = My.Settings.Profil4(20)
                    TextBoxEXEPes2010.Text = My.Settings.Profil4(21)
                    TextBoxKitserverIMG.Text = My.Settings.Profil4(22)

                Case 5
                    LabelProfile.Text = My.Settings.Profil5(0)
                    TextBoxPathOF1.Text = My.Settings.Profil5(1)
                    TextBoxKitserver.Text = My.Settings.Profil5(2)
                    TextBoxPathPES2010.Text = My.Settings.Profil5(3)

                    'Load Settings
                    CheckBoxAutoLoadOF1.Checked = My.Settings.Profil5(13)
                    CheckBoxAutoLoadUn11.Checked = My.Settings.Profil5(14)
                    CheckBoxAutoLoadGDBFaces.Checked = My.Settings.Profil5(15)
                    CheckBoxAutoLoadGDBBoots.Checked = My.Settings.Profil5(16)
                    CheckBoxAutoLoadGDBBalls.Checked = My.Settings.Profil5(17)
                    CheckBoxAutoLoadGDBStadiums.Checked = My.Settings.Profil5(18)
                    CheckBoxAutoLoadGDBUni.Checked = My.Settings.Profil5(19)
                    CheckBoxShowProfileManager.Checked = My.Settings.Profil5(20)
                    TextBoxEXEPes2010.Text = My.Settings.Profil5(21)
                    TextBoxKitserverIMG.Text = My.Settings.Profil5(22)

            End Select

            ' TestFiles runs after all fields are loaded, so it sees the full set of paths for the
            ' new profile.
            Call TestFiles()

        End If

    End Sub

End Class
