Imports System.Collections.Specialized
Imports System.Reflection
Imports PROEVOEditeur2010

''' <summary>
''' For the tests that open Options: every setting is put back after each test, and where the test
''' host is not the program's folder, the Language files are put beside it for the time of a test.
''' </summary>
Public MustInherit Class OptionsSetup
    Implements IDisposable

    ''' <summary>
    ''' Every setting's value by name, taken at construction and written back by Dispose.
    ''' </summary>
    Private ReadOnly avant As New Dictionary(Of String, Object)
    ''' <summary>
    ''' True when no Language folder sits beside Application.StartupPath; field initialisers run
    ''' before the constructor body, so the value is ready when the body tests it.
    ''' </summary>
    Private ReadOnly ailleurs As Boolean = Not IO.Directory.Exists(Application.StartupPath & "/Language")

    Public Sub New()
        For Each p As System.Configuration.SettingsProperty In PROEVOEditeur2010.My.Settings.Properties
            Dim v As Object = PROEVOEditeur2010.My.Settings(p.Name)
            ' A StringCollection is held by reference, so its strings are copied into a new
            ' collection; otherwise a test adding to Profil0 would change the snapshot as well.
            If TypeOf v Is StringCollection Then
                Dim copie As New StringCollection
                copie.AddRange(CType(v, StringCollection).Cast(Of String).ToArray())
                v = copie
            End If
            avant(p.Name) = v
        Next
        ' Files are copied only when the folder was missing, and since the folder was just created
        ' File.Copy meets no existing file.
        If ailleurs Then
            IO.Directory.CreateDirectory(Application.StartupPath & "/Language")
            For Each f As String In IO.Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory & "/Language")
                IO.File.Copy(f, Application.StartupPath & "/Language/" & IO.Path.GetFileName(f))
            Next
        End If
    End Sub

    ''' <summary>
    ''' xUnit makes a new instance for each test and disposes it afterwards, so settings are
    ''' restored after every single test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each kv As KeyValuePair(Of String, Object) In avant
            PROEVOEditeur2010.My.Settings(kv.Key) = kv.Value
        Next
        ' Assigning Nothing to a My.Forms entry disposes the default instance, so the next use of
        ' My.Forms.Editeur builds a fresh form.
        PROEVOEditeur2010.My.Forms.Editeur = Nothing
        If ailleurs Then
            ' The folders are removed only when this class created Language, leaving a real
            ' program folder as it was; Backup is what the backup test writes under StartupPath.
            IO.Directory.Delete(Application.StartupPath & "/Language", True)
            If IO.Directory.Exists(Application.StartupPath & "/Backup") Then IO.Directory.Delete(Application.StartupPath & "/Backup", True)
        End If
    End Sub

    ''' <summary>Calls a Private member of a form, by default a handler with (sender, EventArgs).</summary>
    Friend Shared Sub Clic(ByVal form As Object, ByVal name As String, Optional ByVal sender As Object = Nothing)
        ' EventArgs.Empty is passed as the handler's second argument, after sender.
        Appel(form, name, sender, EventArgs.Empty)
    End Sub

    Friend Shared Sub Appel(ByVal form As Object, ByVal name As String, ByVal ParamArray args As Object())
        ' GetMethod searches only non-public instance methods; a missing name yields Nothing and a
        ' NullReferenceException, and Invoke wraps any exception of the handler in a
        ' TargetInvocationException.
        form.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form, args)
    End Sub

    ''' <summary>The Options form (default instance) shown with one profile, "Main", selected.</summary>
    Friend Shared Function AvecProfil() As Options
        ' The default instance is used so that code reaching My.Forms.Options works on this same
        ' form.
        Dim f As Options = PROEVOEditeur2010.My.Forms.Options
        f.Show()
        ' Clearing every profile first makes "Main" the only profile, at index 0, which the tests
        ' rely on.
        Clic(f, "ButtonClearAll_Click")
        Dim np As New NewProfile
        np.TextBoxName.Text = "Main"
        Clic(np, "OK_Button_Click")
        Return f
    End Function

    Friend Shared Function Settings() As PROEVOEditeur2010.My.MySettings
        Return PROEVOEditeur2010.My.Settings
    End Function

End Class

''' <summary>
''' The Options form's jobs, through its handlers.
''' </summary>
Public Class OptionsTests
    Inherits OptionsSetup

    <Fact>
    Public Sub ProfileIsCreatedSavedChosenAndDeleted()
        Dim f As Options = AvecProfil()
        ' An empty name makes no profile.
        For Each name As String In {"", "Other"}
            Dim np As New NewProfile
            np.TextBoxName.Text = name
            Clic(np, "OK_Button_Click")
        Next
        ' The empty name added nothing, so only "Main" and "Other" are counted.
        Assert.Equal(2, Settings.CountProfiles)
        ' A newly created profile becomes the one shown in the list.
        Assert.Equal("Other", f.ComboBoxProfiles.Text)
        f.ComboBoxProfiles.SelectedIndex = 0
        Assert.Equal("Main", f.LabelProfile.Text)

        ' The game found in its install folder, a team file chosen for the database.
        Dim programmes As String = IO.Path.GetTempFileName() & "d"
        ' programmes is a temporary file's name with "d" added, a path that does not exist yet, so
        ' a new folder tree can be made there.
        IO.Directory.CreateDirectory(programmes & "/KONAMI/Pro Evolution Soccer 2010")
        IO.File.WriteAllText(programmes & "/KONAMI/Pro Evolution Soccer 2010/pes2010.exe", "")
        Dim ancien As String = Environment.GetEnvironmentVariable("ProgramFiles(x86)")
        ' The handler is expected to search under ProgramFiles(x86); the old value is put back
        ' right after so nothing else sees the temporary folder.
        Environment.SetEnvironmentVariable("ProgramFiles(x86)", programmes)
        Clic(f, "Button1_Click")
        Environment.SetEnvironmentVariable("ProgramFiles(x86)", ancien)
        ' The expected path uses backslashes although the folders were made with slashes, so the
        ' handler joins the path parts itself.
        Assert.Equal(programmes & "\KONAMI\Pro Evolution Soccer 2010\pes2010.exe", f.TextBoxEXEPes2010.Text)
        Dim teams As String = EditeurTests.MakeTeamFile()
        ' ChoisirFichier takes the button's name and the file; the Unnamed_11 light turns green
        ' while OF1, with no file chosen, stays red.
        Appel(f, "ChoisirFichier", "BtnLoadUn11", teams)
        Assert.Equal(Color.LimeGreen, f.PictureBoxU11.BackColor)
        Assert.Equal(Color.Red, f.PictureBoxOF1.BackColor)
        Assert.Contains("Unnamed_11 : " & teams, f.ListBoxFileExiste.Items.Cast(Of String))
        f.CheckBoxAutoLoadUn11.Checked = True
        Clic(f, "BtnSaveProfile_Click")
        ' Profile entries by index: 3 holds the PES 2010 path, 6 the Unnamed_11 team file and 14
        ' the auto-load flag as text.
        Assert.Equal(f.TextBoxPathPES2010.Text, Options.Profil(0)(3))
        Assert.Equal("True", Options.Profil(0)(14))
        Assert.Equal(teams, Options.Profil(0)(6))

        ' OK: the settings take the profile's paths, and the next Editeur loads the team file.
        Settings.PathUn11_TeamNames = ""
        ' The team-names setting was cleared just before, so the check after OK proves OK copied
        ' the path from the profile.
        Clic(f, "OK_Button_Click")
        Assert.Equal(teams, Settings.PathUn11_TeamNames)
        Assert.Equal(f.TextBoxPathPES2010.Text, Settings.PathPES2010)
        Dim ed As New Editeur
        ed.Show()
        ' A new Editeur loads the team file from the settings when shown; index 5 holds the team
        ' name the file gives there.
        Assert.Equal("Olympique", ed.ListTeam.Items(5))
        ed.Close()

        ' Deleting the first profile moves the second one down.
        f = PROEVOEditeur2010.My.Forms.Options
        f.Show()
        ' "Main", chosen before OK, is shown again as the selected profile.
        Assert.Equal("Main", f.ComboBoxProfiles.Text)
        Clic(f, "BtnDelProfile_Click")
        Assert.Equal(1, Settings.CountProfiles)
        Assert.Equal({"Other"}, f.ComboBoxProfiles.Items.Cast(Of String))
        Assert.Equal("Other", Options.Profil(0)(0))
        ' The freed second slot is blanked: an empty name and a "False" flag.
        Assert.Equal("", Options.Profil(1)(0))
        Assert.Equal("False", Options.Profil(1)(14))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub BannersFileChosenGivesItsSlotsToBannersRelink()
        ' unnamed_2306.bin: a packed file whose content counts 60 subfiles.
        Dim banners As String = IO.Path.GetTempFileName()
        ' The banners file is written compressed with the same Zlib class the program uses,
        ' holding only the count 60.
        IO.File.WriteAllBytes(banners, New PESLib.Misc.Zlib().Compress(BitConverter.GetBytes(60)))
        Dim f As Options = AvecProfil()
        ' The load handler is shared by several buttons; BtnLoadBanners as sender makes it treat
        ' the file as the banners file.
        BALEditorTests.Run(f, "BtnLoadFile_Click", banners, f.BtnLoadBanners)
        Assert.Equal(banners, Settings.Path_Banners_2306_dt07)
        ' The banners path goes to the settings, and profile entry 4 stays empty.
        Assert.Equal("", Options.Profil(0)(4))
        f.Dispose()

        ' Editeur takes it at its next start.
        PROEVOEditeur2010.My.Forms.Editeur = Nothing
        Dim ed As Editeur = PROEVOEditeur2010.My.Forms.Editeur
        ed.Show()
        ed.LireTeams(EditeurTests.MakeTeamFile())
        BALEditorTests.Run(ed, "BannersRelinkToolStripMenuItem_Click")
        Dim relink As BannerRelink = PROEVOEditeur2010.My.Forms.BannerRelink
        ' The 60 comes from the decompressed content written at the start of the test.
        Assert.Equal("There are 60 banners slots in unnamed_2306.bin", relink.Label1.Text)
        relink.NumericUpDown1.Value = 39
        Clic(relink, "Button1_Click")
        Assert.Equal(59, ed.DtTeam.Rows(20)("SlotFlag"))
        relink.Close()
    End Sub

    <Fact>
    Public Sub BackupIsCreatedListedRestoredAndDeleted()
        Dim optionFile As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(optionFile, "saved")
        Dim teams As String = EditeurTests.MakeTeamFile()
        ' One profile is built in the settings directly: entry 1 is the option file, 6 the team
        ' file, the rest empty; SelectedProfile "-1" leaves none selected.
        Settings.CountProfiles = 1
        Settings.SelectedProfile = "-1"
        Settings.Profil0 = New StringCollection
        Settings.Profil0.AddRange({"Main", optionFile, "", "", "", "", teams, "", "", "", "", "", ""})
        Dim f As New Options
        f.Show()
        f.TabControl1.SelectedTab = f.TabPage3
        ' Backups left from earlier runs may exist, so the count is taken first and compared again
        ' after the delete.
        Dim avant As Integer = f.ListViewBackup.Items.Count
        f.ComboBoxProfilesBackup.SelectedIndex = 0
        f.CheckBoxAll.Checked = True
        ' Ticking All also ticks the single boxes, as MapUni shows.
        Assert.True(f.CheckBoxMapUni.Checked)
        Clic(f, "BtnCreateBackup_Click")

        ' The backup just created is taken to be the item whose name sorts last.
        Dim item As ListViewItem = f.ListViewBackup.Items.Cast(Of ListViewItem).OrderBy(Function(i) i.Text).Last()
        Assert.Equal("Main", item.SubItems(1).Text)
        item.Selected = True
        Clic(f, "ListViewBackup_Click")
        Dim noms = f.ListViewBackupContent.Items.Cast(Of ListViewItem).Select(Function(i) i.Text & "|" & i.SubItems(1).Text)
        ' The content lists each file as name and folder, the option file first and the team file
        ' second.
        Assert.Equal({IO.Path.GetFileName(optionFile) & "|" & IO.Path.GetDirectoryName(optionFile), IO.Path.GetFileName(teams) & "|" & IO.Path.GetDirectoryName(teams)}, noms)

        ' The team file's bytes are kept so the restore can be checked byte for byte.
        Dim octets As Byte() = IO.File.ReadAllBytes(teams)
        IO.File.WriteAllText(optionFile, "changed")
        IO.File.WriteAllText(teams, "changed")
        Clic(f, "BtnRestoreBackup_Click")
        Assert.Equal("saved", IO.File.ReadAllText(optionFile))
        Assert.Equal(octets, IO.File.ReadAllBytes(teams))

        Clic(f, "BtnDelBackup_Click")
        Assert.Equal(avant, f.ListViewBackup.Items.Count)
        ' Deleting removes the backup's folder, named by the item's text under Backup.
        Assert.False(IO.Directory.Exists(Application.StartupPath & "/Backup/" & item.Text))
        f.Close()
    End Sub

    <Fact>
    Public Sub LanguagesAreSaved()
        Dim f As New Options
        f.Show()
        f.TabControl1.SelectedTab = f.TabPage4
        ' Single fails unless exactly one row names French.
        Dim french As ListViewItem = f.ListViewLanguage.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(1).Text = "French")
        Assert.Equal(0, french.ImageIndex)
        french.Selected = True
        Clic(f, "ListViewLanguage_Click")
        Assert.Equal("The editor in French.", f.TextBoxCommentaire.Text)
        Clic(f, "BtnSaveLanguage_Click")
        Assert.Equal("French", Settings.Langue)
        ' The language ID is stored as text.
        Assert.Equal("0", Settings.IDLanguage)

        f.ComboBox1.Text = "German"
        f.ComboBox2.Text = "Italian"
        f.ComboBox3.Text = "Dutch"
        ' One handler serves the three buttons and picks the setting from its sender: Button2
        ' Language_OF, Button3 Language_DB, Button4 Language_OF2.
        Clic(f, "ButtonLanguage_Click", f.Button2)
        Clic(f, "ButtonLanguage_Click", f.Button3)
        Clic(f, "ButtonLanguage_Click", f.Button4)
        Assert.Equal({"German", "Italian", "Dutch"}, {Settings.Language_OF, Settings.Language_DB, Settings.Language_OF2})
        f.Close()
    End Sub

    <Fact>
    Public Sub EncodingsSearchOptionsAndOutputFolderAreSaved()
        Settings.EncodingExport = 2
        Settings.SearchAge = False
        Settings.Output_Directory = "out"
        Dim f As New Options
        ' The designer ticks the search boxes; building the form writes no setting.
        Assert.False(Settings.SearchAge)
        f.Show()
        ' EncodingExport 2 shows as the Unicode radio; below, UTF-8 export writes 3 and ASCII
        ' import writes 1.
        Assert.True(f.RadioButtonUnicodeExport.Checked)
        Assert.False(f.CheckBoxAge.Checked)
        Assert.Equal("out", f.TextBox_Output_Directory.Text)

        f.RadioButtonUTF8Export.Checked = True
        f.RadioButtonAsciiImport.Checked = True
        ' Checking a radio button writes its setting at once, with no save click.
        Assert.Equal({3, 1}, {Settings.EncodingExport, Settings.EncodingImport})
        f.CheckBoxPosition.Checked = True
        ' The box is changed before its click handler is called, because the handler reads the
        ' state of the sender.
        Clic(f, "CheckBoxSearch_Click", f.CheckBoxPosition)
        f.CheckBoxName.Checked = False
        Clic(f, "CheckBoxSearch_Click", f.CheckBoxName)
        Assert.True(Settings.SearchPosition)
        Assert.False(Settings.SearchName)
        f.CheckBox1.Checked = False
        Clic(f, "CheckBox1_Click")
        Assert.False(Settings.Auto_update)
        ' The reset button as sender makes the shared handler put the output folder back to
        ' StartupPath.
        Clic(f, "Button_Output_Directory_Click", f.Button_reset)
        Assert.Equal(Application.StartupPath, Settings.Output_Directory)
        Assert.Equal(Application.StartupPath, f.TextBox_Output_Directory.Text)
        f.Close()
    End Sub

End Class
