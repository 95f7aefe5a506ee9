' Resets the application's saved configuration to an empty state when the user confirms a
' clear-all on the options form. A single click handler blanks the profile counter, the visible
' path fields, six profile slots named Profil0 to Profil5 and a set of global path and auto-load
' settings in My.Settings. It then empties the profile list on the form and calls TestFiles last,
' so that call runs against settings that are already blank.
Partial Public Class Options
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works in a fixed order: first the counter and on-screen fields, then the six profile slots,
    ''' then the global settings, and finally the profile list and TestFiles. The profile slots are
    ''' written by index and no entries are added, so each ProfilN setting must already hold at
    ''' least 35 entries (indices 0 to 34) or the assignment fails partway through the reset.
    ''' </summary>
    Private Sub ButtonClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClearAll.Click

        ' / Tout effacer les profiles

        My.Settings.CountProfiles = 0
        ' Only the profile label and four text boxes are cleared here; the rest of the reset works
        ' on stored settings rather than on controls.
        LabelProfile.Text = ""
        TextBoxPathOF1.Text = ""
        TextBoxKitserver.Text = ""
        TextBoxPathPES2010.Text = ""
        TextBoxEXEPes2010.Text = ""

        ' Every slot uses the same 35-entry layout: indices 0 to 12 and 21 to 27 get an empty
        ' string, and indices 13 to 20 and 28 to 34 get False. For example, index 12 becomes ""
        ' while index 13 becomes False.
        My.Settings.Profil0(0) = ""
        My.Settings.Profil0(1) = ""
        My.Settings.Profil0(2) = ""
        My.Settings.Profil0(3) = ""
        My.Settings.Profil0(4) = ""
        My.Settings.Profil0(5) = ""
        My.Settings.Profil0(6) = ""
        My.Settings.Profil0(7) = ""
        My.Settings.Profil0(8) = ""
        My.Settings.Profil0(9) = ""
        My.Settings.Profil0(10) = ""
        My.Settings.Profil0(11) = ""
        My.Settings.Profil0(12) = ""
        ' Indices 13 to 20 are reset to False rather than to an empty string, matching the
        ' Boolean-style entries in this part of the layout.
        My.Settings.Profil0(13) = False
        My.Settings.Profil0(14) = False
        My.Settings.Profil0(15) = False
        My.Settings.Profil0(16) = False
        My.Settings.Profil0(17) = False
        My.Settings.Profil0(18) = False
        My.Settings.Profil0(19) = False
        My.Settings.Profil0(20) = False
        ' The second string range runs from index 21 to index 27 and is blanked like indices 0 to
        ' 12.
        My.Settings.Profil0(21) = ""
        My.Settings.Profil0(22) = ""
        My.Settings.Profil0(23) = ""
        My.Settings.Profil0(24) = ""
        My.Settings.Profil0(25) = ""
        My.Settings.Profil0(26) = ""
        My.Settings.Profil0(27) = ""
        ' The second False range runs from 28 to 34, which is the last index written in every
        ' slot.
        My.Settings.Profil0(28) = False
        My.Settings.Profil0(29) = False
        My.Settings.Profil0(30) = False
        My.Settings.Profil0(31) = False
        My.Settings.Profil0(32) = False
        My.Settings.Profil0(33) = False
        My.Settings.Profil0(34) = False

        ' Profil1 is cleared with exactly the same index pattern as Profil0, so a change to the
        ' slot layout has to be repeated in all six blocks.
        My.Settings.Profil1(0) = ""
        My.Settings.Profil1(1) = ""
        My.Settings.Profil1(2) = ""
        My.Settings.Profil1(3) = ""
        My.Settings.Profil1(4) = ""
        My.Settings.Profil1(5) = ""
        My.Settings.Profil1(6) = ""
        My.Settings.Profil1(7) = ""
        My.Settings.Profil1(8) = ""
        My.Settings.Profil1(9) = ""
        My.Settings.Profil1(10) = ""
        My.Settings.Profil1(11) = ""
        My.Settings.Profil1(12) = ""
        My.Settings.Profil1(13) = False
        My.Settings.Profil1(14) = False
        My.Settings.Profil1(15) = False
        My.Settings.Profil1(16) = False
        My.Settings.Profil1(17) = False
        My.Settings.Profil1(18) = False
        My.Settings.Profil1(19) = False
        My.Settings.Profil1(20) = False
        My.Settings.Profil1(21) = ""
        My.Settings.Profil1(22) = ""
        My.Settings.Profil1(23) = ""
        My.Settings.Profil1(24) = ""
        My.Settings.Profil1(25) = ""
        My.Settings.Profil1(26) = ""
        My.Settings.Profil1(27) = ""
        My.Settings.Profil1(28) = False
        My.Settings.Profil1(29) = False
        My.Settings.Profil1(30) = False
        My.Settings.Profil1(31) = False
        My.Settings.Profil1(32) = False
        My.Settings.Profil1(33) = False
        My.Settings.Profil1(34) = False

        ' Profil2 follows the same 35-entry pattern.
        My.Settings.Profil2(0) = ""
        My.Settings.Profil2(1) = ""
        My.Settings.Profil2(2) = ""
        My.Settings.Profil2(3) = ""
        My.Settings.Profil2(4) = ""
        My.Settings.Profil2(5) = ""
        My.Settings.Profil2(6) = ""
        My.Settings.Profil2(7) = ""
        My.Settings.Profil2(8) = ""
        My.Settings.Profil2(9) = ""
        My.Settings.Profil2(10) = ""
        My.Settings.Profil2(11) = ""
        My.Settings.Profil2(12) = ""
        My.Settings.Profil2(13) = False
        My.Settings.Profil2(14) = False
        My.Settings.Profil2(15) = False
        My.Settings.Profil2(16) = False
        My.Settings.Profil2(17) = False
        My.Settings.Profil2(18) = False
        My.Settings.Profil2(19) = False
        My.Settings.Profil2(20) = False
        My.Settings.Profil2(21) = ""
        My.Settings.Profil2(22) = ""
        My.Settings.Profil2(23) = ""
        My.Settings.Profil2(24) = ""
        My.Settings.Profil2(25) = ""
        My.Settings.Profil2(26) = ""
        My.Settings.Profil2(27) = ""
        My.Settings.Profil2(28) = False
        My.Settings.Profil2(29) = False
        My.Settings.Profil2(30) = False
        My.Settings.Profil2(31) = False
        My.Settings.Profil2(32) = False
        My.Settings.Profil2(33) = False
        My.Settings.Profil2(34) = False

        ' Profil3 follows the same 35-entry pattern.
        My.Settings.Profil3(0) = ""
        My.Settings.Profil3(1) = ""
        My.Settings.Profil3(2) = ""
        My.Settings.Profil3(3) = ""
        My.Settings.Profil3(4) = ""
        My.Settings.Profil3(5) = ""
        My.Settings.Profil3(6) = ""
        My.Settings.Profil3(7) = ""
        My.Settings.Profil3(8) = ""
        My.Settings.Profil3(9) = ""
        My.Settings.Profil3(10) = ""
        My.Settings.Profil3(11) = ""
        My.Settings.Profil3(12) = ""
        My.Settings.Profil3(13) = False
        My.Settings.Profil3(14) = False
        My.Settings.Profil3(15) = False
        My.Settings.Profil3(16) = False
        My.Settings.Profil3(17) = False
        My.Settings.Profil3(18) = False
        My.Settings.Profil3(19) = False
        My.Settings.Profil3(20) = False
        My.Settings.Profil3(21) = ""
        My.Settings.Profil3(22) = ""
        My.Settings.Profil3(23) = ""
        My.Settings.Profil3(24) = ""
        My.Settings.Profil3(25) = ""
        My.Settings.Profil3(26) = ""
        My.Settings.Profil3(27) = ""
        My.Settings.Profil3(28) = False
        My.Settings.Profil3(29) = False
        My.Settings.Profil3(30) = False
        My.Settings.Profil3(31) = False
        My.Settings.Profil3(32) = False
        My.Settings.Profil3(33) = False
        My.Settings.Profil3(34) = False

        ' Profil4 follows the same 35-entry pattern.
        My.Settings.Profil4(0) = ""
        My.Settings.Profil4(1) = ""
        My.Settings.Profil4(2) = ""
        My.Settings.Profil4(3) = ""
        My.Settings.Profil4(4) = ""
        My.Settings.Profil4(5) = ""
        My.Settings.Profil4(6) = ""
        My.Settings.Profil4(7) = ""
        My.Settings.Profil4(8) = ""
        My.Settings.Profil4(9) = ""
        My.Settings.Profil4(10) = ""
        My.Settings.Profil4(11) = ""
        My.Settings.Profil4(12) = ""
        My.Settings.Profil4(13) = False
        My.Settings.Profil4(14) = False
        My.Settings.Profil4(15) = False
        My.Settings.Profil4(16) = False
        My.Settings.Profil4(17) = False
        My.Settings.Profil4(18) = False
        My.Settings.Profil4(19) = False
        My.Settings.Profil4(20) = False
        My.Settings.Profil4(21) = ""
        My.Settings.Profil4(22) = ""
        My.Settings.Profil4(23) = ""
        My.Settings.Profil4(24) = ""
        My.Settings.Profil4(25) = ""
        My.Settings.Profil4(26) = ""
        My.Settings.Profil4(27) = ""
        My.Settings.Profil4(28) = False
        My.Settings.Profil4(29) = False
        My.Settings.Profil4(30) = False
        My.Settings.Profil4(31) = False
        My.Settings.Profil4(32) = False
        My.Settings.Profil4(33) = False
        My.Settings.Profil4(34) = False

        ' Profil5 is the last of six slots (Profil0 to Profil5) that this handler resets; any
        ' other slot would stay untouched.
        My.Settings.Profil5(0) = ""
        My.Settings.Profil5(1) = ""
        My.Settings.Profil5(2) = ""
        My.Settings.Profil5(3) = ""
        My.Settings.Profil5(4) = ""
        My.Settings.Profil5(5) = ""
        My.Settings.Profil5(6) = ""
        My.Settings.Profil5(7) = ""
        My.Settings.Profil5(8) = ""
        My.Settings.Profil5(9) = ""
        My.Settings.Profil5(10) = ""
        My.Settings.Profil5(11) = ""
        My.Settings.Profil5(12) = ""
        My.Settings.Profil5(13) = False
        My.Settings.Profil5(14) = False
        My.Settings.Profil5(15) = False
        My.Settings.Profil5(16) = False
        My.Settings.Profil5(17) = False
        My.Settings.Profil5(18) = False
        My.Settings.Profil5(19) = False
        My.Settings.Profil5(20) = False
        My.Settings.Profil5(21) = ""
        My.Settings.Profil5(22) = ""
        My.Settings.Profil5(23) = ""
        My.Settings.Profil5(24) = ""
        My.Settings.Profil5(25) = ""
        My.Settings.Profil5(26) = ""
        My.Settings.Profil5(27) = ""
        My.Settings.Profil5(28) = False
        My.Settings.Profil5(29) = False
        My.Settings.Profil5(30) = False
        My.Settings.Profil5(31) = False
        My.Settings.Profil5(32) = False
        My.Settings.Profil5(33) = False
        My.Settings.Profil5(34) = False

        ' These are the global path settings outside the profile slots, and each one is set to an
        ' empty string.
        My.Settings.PathOF1 = ""
        My.Settings.PathKitserver = ""
        My.Settings.PathPES2010 = ""
        My.Settings.PathUn04_Players = ""
        My.Settings.PathUn10_Formations = ""
        My.Settings.PathUn11_TeamNames = ""
        My.Settings.PathMapFaces = ""
        My.Settings.PathMapBoots = ""
        My.Settings.PathMapBalls = ""
        My.Settings.PathMapStadiums = ""
        My.Settings.PathMapUni = ""
        My.Settings.PathKitsUni = ""

        ' Every auto-load flag is turned off, so nothing is marked for automatic loading after the
        ' reset.
        My.Settings.AutoLoadOF1 = False
        My.Settings.AutoLoadUn11_Teamnames = False
        My.Settings.AutoLoadGDBFaces = False
        My.Settings.AutoLoadGDBBoots = False
        My.Settings.AutoLoadGDBBalls = False
        My.Settings.AutoLoadGDBStadiums = False
        My.Settings.AutoLoadGDBUni = False
        ' ShowProfileManager is switched off together with the auto-load flags.
        My.Settings.ShowProfileManager = False
        ' This group mixes further paths, set to "", with further auto-load flags, set to False,
        ' and it is reset in the same pass as the ones above.
        My.Settings.PathPES2010_EXE = ""
        My.Settings.Path_Kitserver_img = ""
        My.Settings.PathUn06_NBPlayers = ""
        My.Settings.PathUn07_LockedPlayers = ""
        My.Settings.PathUn09_Boots = ""
        My.Settings.PathUn12_Leagues = ""
        My.Settings.PathUn01_Balls = ""
        My.Settings.AutoLoadUn04_Players = False
        My.Settings.AutoLoadUn10_Formations = False
        My.Settings.AutoLoadUn06_NBPlayers = False
        My.Settings.AutoLoadUn07_LockedPlayers = False
        My.Settings.AutoLoadUn09_Boots = False
        My.Settings.AutoLoadUn12_Leagues = False
        My.Settings.AutoLoadUn01_Balls = False

        ' The profile list is emptied only after the stored slots are blank, which keeps the list
        ' consistent with a profile count of zero.
        ComboBoxProfiles.Items.Clear()

        ' TestFiles is called last, once every path and flag has been reset, so it works on the
        ' cleared values and not on the old ones.
        TestFiles()

    End Sub

End Class
