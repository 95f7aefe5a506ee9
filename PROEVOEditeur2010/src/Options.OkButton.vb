Partial Public Class Options
    Inherits System.Windows.Forms.Form

#Region "OK"
    ''' <summary>
    ''' Confirms the dialog: saves the profile choice and CSV separator, then loads the chosen
    ''' profile's slots into the active path and auto-load settings. If any read or conversion below
    ''' throws, the settings already assigned keep their new values and the form stays open.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Set before Close so the caller reads OK as the dialog's result.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

        ' SelectedIndex is -1 when no item is selected. It is stored as is, and -1 matches no Case
        ' below, so no profile is copied in that case.
        My.Settings.SelectedProfile = ComboBoxProfiles.SelectedIndex

        ' The separator is saved whatever the profile outcome, even when the profile copy below is
        ' skipped. The text is taken as typed, so an empty box stores an empty separator.
        My.Settings.csvSeparator = TextBoxCSVSeparator.Text

        ' Empty or single-space combo text skips the profile copy. The profile index and separator
        ' above are already stored by then. Text of two or more spaces does not count as blank
        ' here.
        If ComboBoxProfiles.Text = "" Or ComboBoxProfiles.Text = " " Then

        Else
            ' The Case labels are the strings "0" to "5", one per stored profile. Any other value,
            ' including -1, falls through with nothing copied. A seventh profile needs its own
            ' Case here.
            Select Case My.Settings.SelectedProfile
                ' SelectedIndex counts from 0, so the first combo entry stores 0 and runs this
                ' branch, and picking the fourth entry stores 3 and runs the Case "3" branch,
                ' which reads Profil3. Each branch reads only its own ProfilN setting, and the six
                ' branches differ in nothing else, so the order of the combo items must match the
                ' order of the stored profiles.
                Case "0"
                    ' Slot layout shared by all six branches: 1-12 are paths, 13-19 auto-load
                    ' switches, 20 the profile-manager switch, 21-27 more paths and 28-34 more
                    ' auto-load switches. Slot 0 is never read here. Entries up to index 34 must
                    ' exist, or the read throws partway through the copy. Changing one branch
                    ' without the others makes profiles load into the wrong settings.
                    My.Settings.PathOF1 = My.Settings.Profil0(1)
                    ' Slot 2 is one of five path slots, with 3, 12, 21 and 22, for which no
                    ' AutoLoad setting is assigned from the profile. Only the path changes for
                    ' these five; no switch is copied alongside them.
                    My.Settings.PathKitserver = My.Settings.Profil0(2)
                    ' Slots 3 and 21 fill two separate settings, PathPES2010 and PathPES2010_EXE.
                    ' A profile that filled only one of them still overwrites the other with
                    ' whatever text its own slot holds.
                    My.Settings.PathPES2010 = My.Settings.Profil0(3)
                    ' Slots 4 and 5 pair with the switches read from slots 28 and 29, so moving
                    ' either entry also means moving its switch index, in all six branches.
                    My.Settings.PathUn04_Players = My.Settings.Profil0(4)
                    My.Settings.PathUn10_Formations = My.Settings.Profil0(5)
                    My.Settings.PathUn11_TeamNames = My.Settings.Profil0(6)
                    ' Slots 7 to 11 are read in the same order as the switches in slots 15 to 19,
                    ' whose names match them one to one: faces, boots, balls, stadiums and uni.
                    My.Settings.PathMapFaces = My.Settings.Profil0(7)
                    My.Settings.PathMapBoots = My.Settings.Profil0(8)
                    My.Settings.PathMapBalls = My.Settings.Profil0(9)
                    My.Settings.PathMapStadiums = My.Settings.Profil0(10)
                    My.Settings.PathMapUni = My.Settings.Profil0(11)
                    ' Slot 12 is the last path before the first switch block. Inserting a new
                    ' entry anywhere before slot 34 shifts every later index, the CBool reads
                    ' included, so profiles stored with the old layout would load into the wrong
                    ' settings.
                    My.Settings.PathKitsUni = My.Settings.Profil0(12)
                    ' Slots 13-19 are assigned without CBool, unlike slot 20 and slots 28-34. Any
                    ' conversion here is left to the assignment itself.
                    My.Settings.AutoLoadOF1 = My.Settings.Profil0(13)
                    My.Settings.AutoLoadUn11_Teamnames = My.Settings.Profil0(14)
                    My.Settings.AutoLoadGDBFaces = My.Settings.Profil0(15)
                    My.Settings.AutoLoadGDBBoots = My.Settings.Profil0(16)
                    My.Settings.AutoLoadGDBBalls = My.Settings.Profil0(17)
                    My.Settings.AutoLoadGDBStadiums = My.Settings.Profil0(18)
                    My.Settings.AutoLoadGDBUni = My.Settings.Profil0(19)
                    ' CBool accepts "True"/"False" in any letter case and numeric text, where "0"
                    ' gives False and other numbers give True. Any other text, including an empty
                    ' entry, throws InvalidCastException.
                    My.Settings.ShowProfileManager = CBool(My.Settings.Profil0(20))
                    ' Slots 21-27 were appended after the switch in slot 20, so paths and switches
                    ' alternate in blocks rather than being grouped by kind.
                    My.Settings.PathPES2010_EXE = My.Settings.Profil0(21)
                    ' If the CBool above threw, for example on an empty slot 20, none of the lines
                    ' from here down run. Slots 1 to 19 then already hold this profile's values,
                    ' while ShowProfileManager and the settings for slots 21 to 34 keep their
                    ' previous values, leaving a mix of two profiles.
                    My.Settings.Path_Kitserver_img = My.Settings.Profil0(22)
                    My.Settings.PathUn06_NBPlayers = My.Settings.Profil0(23)
                    My.Settings.PathUn07_LockedPlayers = My.Settings.Profil0(24)
                    My.Settings.PathUn09_Boots = My.Settings.Profil0(25)
                    My.Settings.PathUn12_Leagues = My.Settings.Profil0(26)
                    ' Slot 27 is the last path. The second path block lines up with the second
                    ' switch block at a fixed offset of 7: 23 goes to 30, 24 to 31, 25 to 32, 26
                    ' to 33 and 27 to 34. Slots 4 and 5 instead pair with 28 and 29, an offset of
                    ' 24.
                    My.Settings.PathUn01_Balls = My.Settings.Profil0(27)
                    ' Slots 28-34 are the auto-load switches for the files in slots 4, 5 and
                    ' 23-27, in that order except for slot 6's switch, which sits at 14.
                    My.Settings.AutoLoadUn04_Players = CBool(My.Settings.Profil0(28))
                    ' A profile stored with only 29 entries, indexes 0 to 28, copies everything
                    ' through AutoLoadUn04_Players and then fails here when it reads index 29.
                    My.Settings.AutoLoadUn10_Formations = CBool(My.Settings.Profil0(29))
                    My.Settings.AutoLoadUn06_NBPlayers = CBool(My.Settings.Profil0(30))
                    My.Settings.AutoLoadUn07_LockedPlayers = CBool(My.Settings.Profil0(31))
                    My.Settings.AutoLoadUn09_Boots = CBool(My.Settings.Profil0(32))
                    My.Settings.AutoLoadUn12_Leagues = CBool(My.Settings.Profil0(33))
                    ' Slot 34 is the highest index read, so a stored profile needs at least 35
                    ' entries, counting the unread slot 0. This handler makes no Save call, so
                    ' after this last assignment the new values sit in the in-memory settings
                    ' object.
                    My.Settings.AutoLoadUn01_Balls = CBool(My.Settings.Profil0(34))

                ' Same mapping as profile 0, reading Profil1.
                Case "1"
                    ' Profile 1 is the second combo entry. Like every branch, this one overwrites
                    ' the same 34 settings, so once it completes no value from the previously
                    ' active profile remains in those settings.
                    My.Settings.PathOF1 = My.Settings.Profil1(1)
                    My.Settings.PathKitserver = My.Settings.Profil1(2)
                    My.Settings.PathPES2010 = My.Settings.Profil1(3)
                    My.Settings.PathUn04_Players = My.Settings.Profil1(4)
                    My.Settings.PathUn10_Formations = My.Settings.Profil1(5)
                    My.Settings.PathUn11_TeamNames = My.Settings.Profil1(6)
                    My.Settings.PathMapFaces = My.Settings.Profil1(7)
                    My.Settings.PathMapBoots = My.Settings.Profil1(8)
                    My.Settings.PathMapBalls = My.Settings.Profil1(9)
                    My.Settings.PathMapStadiums = My.Settings.Profil1(10)
                    My.Settings.PathMapUni = My.Settings.Profil1(11)
                    My.Settings.PathKitsUni = My.Settings.Profil1(12)
                    My.Settings.AutoLoadOF1 = My.Settings.Profil1(13)
                    My.Settings.AutoLoadUn11_Teamnames = My.Settings.Profil1(14)
                    My.Settings.AutoLoadGDBFaces = My.Settings.Profil1(15)
                    My.Settings.AutoLoadGDBBoots = My.Settings.Profil1(16)
                    My.Settings.AutoLoadGDBBalls = My.Settings.Profil1(17)
                    My.Settings.AutoLoadGDBStadiums = My.Settings.Profil1(18)
                    My.Settings.AutoLoadGDBUni = My.Settings.Profil1(19)
                    ' ShowProfileManager comes from the profile, not from the dialog. A profile
                    ' whose slot 20 holds "0" sets it to False, and one holding "True" sets it to
                    ' True.
                    My.Settings.ShowProfileManager = CBool(My.Settings.Profil1(20))
                    My.Settings.PathPES2010_EXE = My.Settings.Profil1(21)
                    My.Settings.Path_Kitserver_img = My.Settings.Profil1(22)
                    My.Settings.PathUn06_NBPlayers = My.Settings.Profil1(23)
                    My.Settings.PathUn07_LockedPlayers = My.Settings.Profil1(24)
                    My.Settings.PathUn09_Boots = My.Settings.Profil1(25)
                    My.Settings.PathUn12_Leagues = My.Settings.Profil1(26)
                    My.Settings.PathUn01_Balls = My.Settings.Profil1(27)
                    My.Settings.AutoLoadUn04_Players = CBool(My.Settings.Profil1(28))
                    My.Settings.AutoLoadUn10_Formations = CBool(My.Settings.Profil1(29))
                    My.Settings.AutoLoadUn06_NBPlayers = CBool(My.Settings.Profil1(30))
                    My.Settings.AutoLoadUn07_LockedPlayers = CBool(My.Settings.Profil1(31))
                    My.Settings.AutoLoadUn09_Boots = CBool(My.Settings.Profil1(32))
                    My.Settings.AutoLoadUn12_Leagues = CBool(My.Settings.Profil1(33))
                    My.Settings.AutoLoadUn01_Balls = CBool(My.Settings.Profil1(34))
                ' Case "2" reads Profil2 at the same indexes. Each line names its source setting
                ' separately, so all 34 lines of a branch must name the same ProfilN for the
                ' profile to load as a whole.
                Case "2"
                    My.Settings.PathOF1 = My.Settings.Profil2(1)
                    My.Settings.PathKitserver = My.Settings.Profil2(2)
                    My.Settings.PathPES2010 = My.Settings.Profil2(3)
                    My.Settings.PathUn04_Players = My.Settings.Profil2(4)
                    My.Settings.PathUn10_Formations = My.Settings.Profil2(5)
                    My.Settings.PathUn11_TeamNames = My.Settings.Profil2(6)
                    My.Settings.PathMapFaces = My.Settings.Profil2(7)
                    My.Settings.PathMapBoots = My.Settings.Profil2(8)
                    My.Settings.PathMapBalls = My.Settings.Profil2(9)
                    My.Settings.PathMapStadiums = My.Settings.Profil2(10)
                    My.Settings.PathMapUni = My.Settings.Profil2(11)
                    My.Settings.PathKitsUni = My.Settings.Profil2(12)
                    My.Settings.AutoLoadOF1 = My.Settings.Profil2(13)
                    My.Settings.AutoLoadUn11_Teamnames = My.Settings.Profil2(14)
                    My.Settings.AutoLoadGDBFaces = My.Settings.Profil2(15)
                    My.Settings.AutoLoadGDBBoots = My.Settings.Profil2(16)
                    My.Settings.AutoLoadGDBBalls = My.Settings.Profil2(17)
                    My.Settings.AutoLoadGDBStadiums = My.Settings.Profil2(18)
                    My.Settings.AutoLoadGDBUni = My.Settings.Profil2(19)
                    My.Settings.ShowProfileManager = CBool(My.Settings.Profil2(20))
                    My.Settings.PathPES2010_EXE = My.Settings.Profil2(21)
                    My.Settings.Path_Kitserver_img = My.Settings.Profil2(22)
                    My.Settings.PathUn06_NBPlayers = My.Settings.Profil2(23)
                    My.Settings.PathUn07_LockedPlayers = My.Settings.Profil2(24)
                    My.Settings.PathUn09_Boots = My.Settings.Profil2(25)
                    My.Settings.PathUn12_Leagues = My.Settings.Profil2(26)
                    My.Settings.PathUn01_Balls = My.Settings.Profil2(27)
                    ' These seven reads come last, so a failure in this block still leaves every
                    ' path of profile 2 copied. Only the switch that failed and the ones after it
                    ' keep their old values.
                    My.Settings.AutoLoadUn04_Players = CBool(My.Settings.Profil2(28))
                    My.Settings.AutoLoadUn10_Formations = CBool(My.Settings.Profil2(29))
                    My.Settings.AutoLoadUn06_NBPlayers = CBool(My.Settings.Profil2(30))
                    My.Settings.AutoLoadUn07_LockedPlayers = CBool(My.Settings.Profil2(31))
                    My.Settings.AutoLoadUn09_Boots = CBool(My.Settings.Profil2(32))
                    My.Settings.AutoLoadUn12_Leagues = CBool(My.Settings.Profil2(33))
                    My.Settings.AutoLoadUn01_Balls = CBool(My.Settings.Profil2(34))
                ' This branch runs when the fourth combo entry is chosen and the combo text is not
                ' blank. With blank text the index is still stored as 3, but nothing from Profil3
                ' is copied.
                Case "3"
                    My.Settings.PathOF1 = My.Settings.Profil3(1)
                    My.Settings.PathKitserver = My.Settings.Profil3(2)
                    My.Settings.PathPES2010 = My.Settings.Profil3(3)
                    My.Settings.PathUn04_Players = My.Settings.Profil3(4)
                    My.Settings.PathUn10_Formations = My.Settings.Profil3(5)
                    My.Settings.PathUn11_TeamNames = My.Settings.Profil3(6)
                    My.Settings.PathMapFaces = My.Settings.Profil3(7)
                    My.Settings.PathMapBoots = My.Settings.Profil3(8)
                    My.Settings.PathMapBalls = My.Settings.Profil3(9)
                    My.Settings.PathMapStadiums = My.Settings.Profil3(10)
                    My.Settings.PathMapUni = My.Settings.Profil3(11)
                    My.Settings.PathKitsUni = My.Settings.Profil3(12)
                    My.Settings.AutoLoadOF1 = My.Settings.Profil3(13)
                    My.Settings.AutoLoadUn11_Teamnames = My.Settings.Profil3(14)
                    My.Settings.AutoLoadGDBFaces = My.Settings.Profil3(15)
                    My.Settings.AutoLoadGDBBoots = My.Settings.Profil3(16)
                    My.Settings.AutoLoadGDBBalls = My.Settings.Profil3(17)
                    My.Settings.AutoLoadGDBStadiums = My.Settings.Profil3(18)
                    My.Settings.AutoLoadGDBUni = My.Settings.Profil3(19)
                    My.Settings.ShowProfileManager = CBool(My.Settings.Profil3(20))
                    My.Settings.PathPES2010_EXE = My.Settings.Profil3(21)
                    My.Settings.Path_Kitserver_img = My.Settings.Profil3(22)
                    My.Settings.PathUn06_NBPlayers = My.Settings.Profil3(23)
                    My.Settings.PathUn07_LockedPlayers = My.Settings.Profil3(24)
                    My.Settings.PathUn09_Boots = My.Settings.Profil3(25)
                    My.Settings.PathUn12_Leagues = My.Settings.Profil3(26)
                    My.Settings.PathUn01_Balls = My.Settings.Profil3(27)
                    My.Settings.AutoLoadUn04_Players = CBool(My.Settings.Profil3(28))
                    My.Settings.AutoLoadUn10_Formations = CBool(My.Settings.Profil3(29))
                    My.Settings.AutoLoadUn06_NBPlayers = CBool(My.Settings.Profil3(30))
                    My.Settings.AutoLoadUn07_LockedPlayers = CBool(My.Settings.Profil3(31))
                    My.Settings.AutoLoadUn09_Boots = CBool(My.Settings.Profil3(32))
                    My.Settings.AutoLoadUn12_Leagues = CBool(My.Settings.Profil3(33))
                    My.Settings.AutoLoadUn01_Balls = CBool(My.Settings.Profil3(34))
                ' A stored index of 6 or more, which happens if the combo list holds more than six
                ' entries, matches none of these labels. The index is saved, no profile is loaded,
                ' and the dialog still closes with OK.
                Case "4"
                    My.Settings.PathOF1 = My.Settings.Profil4(1)
                    My.Settings.PathKitserver = My.Settings.Profil4(2)
                    My.Settings.PathPES2010 = My.Settings.Profil4(3)
                    My.Settings.PathUn04_Players = My.Settings.Profil4(4)
                    My.Settings.PathUn10_Formations = My.Settings.Profil4(5)
                    My.Settings.PathUn11_TeamNames = My.Settings.Profil4(6)
                    My.Settings.PathMapFaces = My.Settings.Profil4(7)
                    My.Settings.PathMapBoots = My.Settings.Profil4(8)
                    My.Settings.PathMapBalls = My.Settings.Profil4(9)
                    My.Settings.PathMapStadiums = My.Settings.Profil4(10)
                    My.Settings.PathMapUni = My.Settings.Profil4(11)
                    My.Settings.PathKitsUni = My.Settings.Profil4(12)
                    My.Settings.AutoLoadOF1 = My.Settings.Profil4(13)
                    My.Settings.AutoLoadUn11_Teamnames = My.Settings.Profil4(14)
                    My.Settings.AutoLoadGDBFaces = My.Settings.Profil4(15)
                    My.Settings.AutoLoadGDBBoots = My.Settings.Profil4(16)
                    My.Settings.AutoLoadGDBBalls = My.Settings.Profil4(17)
                    My.Settings.AutoLoadGDBStadiums = My.Settings.Profil4(18)
                    My.Settings.AutoLoadGDBUni = My.Settings.Profil4(19)
                    My.Settings.ShowProfileManager = CBool(My.Settings.Profil4(20))
                    My.Settings.PathPES2010_EXE = My.Settings.Profil4(21)
                    My.Settings.Path_Kitserver_img = My.Settings.Profil4(22)
                    My.Settings.PathUn06_NBPlayers = My.Settings.Profil4(23)
                    My.Settings.PathUn07_LockedPlayers = My.Settings.Profil4(24)
                    My.Settings.PathUn09_Boots = My.Settings.Profil4(25)
                    My.Settings.PathUn12_Leagues = My.Settings.Profil4(26)
                    My.Settings.PathUn01_Balls = My.Settings.Profil4(27)
                    My.Settings.AutoLoadUn04_Players = CBool(My.Settings.Profil4(28))
                    My.Settings.AutoLoadUn10_Formations = CBool(My.Settings.Profil4(29))
                    My.Settings.AutoLoadUn06_NBPlayers = CBool(My.Settings.Profil4(30))
                    My.Settings.AutoLoadUn07_LockedPlayers = CBool(My.Settings.Profil4(31))
                    My.Settings.AutoLoadUn09_Boots = CBool(My.Settings.Profil4(32))
                    My.Settings.AutoLoadUn12_Leagues = CBool(My.Settings.Profil4(33))
                    My.Settings.AutoLoadUn01_Balls = CBool(My.Settings.Profil4(34))
                ' Case "5" is the highest label, so the sixth combo entry maps to Profil5.
                ' Reordering the combo items changes which stored profile each entry loads,
                ' because nothing here compares the item text with the profile data.
                Case "5"
                    My.Settings.PathOF1 = My.Settings.Profil5(1)
                    My.Settings.PathKitserver = My.Settings.Profil5(2)
                    My.Settings.PathPES2010 = My.Settings.Profil5(3)
                    My.Settings.PathUn04_Players = My.Settings.Profil5(4)
                    My.Settings.PathUn10_Formations = My.Settings.Profil5(5)
                    My.Settings.PathUn11_TeamNames = My.Settings.Profil5(6)
                    My.Settings.PathMapFaces = My.Settings.Profil5(7)
                    My.Settings.PathMapBoots = My.Settings.Profil5(8)
                    My.Settings.PathMapBalls = My.Settings.Profil5(9)
                    My.Settings.PathMapStadiums = My.Settings.Profil5(10)
                    My.Settings.PathMapUni = My.Settings.Profil5(11)
                    My.Settings.PathKitsUni = My.Settings.Profil5(12)
                    My.Settings.AutoLoadOF1 = My.Settings.Profil5(13)
                    My.Settings.AutoLoadUn11_Teamnames = My.Settings.Profil5(14)
                    My.Settings.AutoLoadGDBFaces = My.Settings.Profil5(15)
                    My.Settings.AutoLoadGDBBoots = My.Settings.Profil5(16)
                    My.Settings.AutoLoadGDBBalls = My.Settings.Profil5(17)
                    My.Settings.AutoLoadGDBStadiums = My.Settings.Profil5(18)
                    My.Settings.AutoLoadGDBUni = My.Settings.Profil5(19)
                    My.Settings.ShowProfileManager = CBool(My.Settings.Profil5(20))
                    My.Settings.PathPES2010_EXE = My.Settings.Profil5(21)
                    My.Settings.Path_Kitserver_img = My.Settings.Profil5(22)
                    My.Settings.PathUn06_NBPlayers = My.Settings.Profil5(23)
                    My.Settings.PathUn07_LockedPlayers = My.Settings.Profil5(24)
                    My.Settings.PathUn09_Boots = My.Settings.Profil5(25)
                    My.Settings.PathUn12_Leagues = My.Settings.Profil5(26)
                    My.Settings.PathUn01_Balls = My.Settings.Profil5(27)
                    ' CBool works on the text as stored. A switch saved as "True" or "1" sets the
                    ' setting to True. One saved as "yes" throws here, and then this setting and
                    ' the ones for slots 29 to 34 keep their previous values.
                    My.Settings.AutoLoadUn04_Players = CBool(My.Settings.Profil5(28))
                    My.Settings.AutoLoadUn10_Formations = CBool(My.Settings.Profil5(29))
                    My.Settings.AutoLoadUn06_NBPlayers = CBool(My.Settings.Profil5(30))
                    My.Settings.AutoLoadUn07_LockedPlayers = CBool(My.Settings.Profil5(31))
                    My.Settings.AutoLoadUn09_Boots = CBool(My.Settings.Profil5(32))
                    My.Settings.AutoLoadUn12_Leagues = CBool(My.Settings.Profil5(33))
                    ' This is the last read of the last branch. The copied paths are stored only
                    ' as text; nothing here opens them or tests that they exist before Close runs.
                    My.Settings.AutoLoadUn01_Balls = CBool(My.Settings.Profil5(34))
            End Select
        End If

        ' Only reached when every assignment above succeeded.
        Me.Close()
    End Sub
#End Region

End Class
