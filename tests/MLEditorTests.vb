Imports PROEVOEditeur2010

''' <summary>
''' Drives the ML_Editor form through its Private handlers with BALEditorTests.Run, each test
''' working on a fresh temporary save built by MakeSave.
''' </summary>
Public Class MLEditorTests

    ' The lists and pictures the form reads beside the exe: BALEditorTests copies them there.
    Shared Sub New()
        ' Forcing BALEditorTests' shared constructor here makes the copy happen whatever order the
        ' tests run in; the runtime runs a type initialiser at most once, so calling it again has
        ' no further effect.
        Runtime.CompilerServices.RuntimeHelpers.RunClassConstructor(GetType(BALEditorTests).TypeHandle)
    End Sub

    ''' <summary>
    ''' An ML save in the layout ML_Editor reads (README "Layouts chosen here"): team 5 "Olympique"
    ''' (OLY, stadium 3, chant on), the player away kit yellow on kit 12, the GK home collar 4.
    ''' </summary>
    Private Shared Function MakeSave() As String
        ' The save ends where the kits block ends; the 100-byte file in
        ' AFileOfAnotherSizeIsRefused is refused, so this length has to stay the one the form
        ' accepts.
        Dim save(ML.Offset_Kits + ML.Size_Kits - 1) As Byte
        ' The ML object is used only for its setters, which write the header values straight into
        ' save through DataBAL; the first test reads back 1234567, 3 and 2.
        Dim header As New ML With {.DataBAL = save, .BAL_Name = "Master", .ML_Money = 1234567, .ML_Season = 3, .ML_League = 2}
        Dim team(ML.Size_Team - 1) As Byte
        BitConverter.GetBytes(5).CopyTo(team, 4)
        Dim t As New PES2009Lib.Team09OF2 With {.TeamByte = team, .TeamName = "Olympique", .TeamAbrev = "OLY", .Stadium = 3, .ActivChant = True}
        ' The setters wrote into team, not into save, so this copy must come after them; a setter
        ' called after the copy would never reach the file.
        Buffer.BlockCopy(team, 0, save, ML.Offset_Team, ML.Size_Team)
        Dim kits(ML.Size_Kits - 1) As Byte
        ' 31 Or 31 << 5 is 1023: red and green at their five-bit top, blue zero, which the open
        ' test reads back as 248, 248, 0 because each five-bit value shows times eight.
        Dim k As New PES2009Lib.Kits09 With {.PlayerByte = kits, .PlAwayColor = 31 Or 31 << 5, .PlAwayLocation = 12, .GKHomeCollar = 4}
        Buffer.BlockCopy(kits, 0, save, ML.Offset_Kits, ML.Size_Kits)
        Dim path As String = IO.Path.GetTempFileName()
        IO.File.WriteAllBytes(path, save)
        Return path
    End Function

    Private Shared Function Opened(ByVal path As String) As ML_Editor
        Dim form As New ML_Editor
        form.Show()
        BALEditorTests.Run(form, "OpenToolStripMenuItem_Click", path)
        Return form
    End Function

    ''' <summary>
    ''' The order here is the order of both expected arrays in the tests, so one cannot change
    ''' without the other.
    ''' </summary>
    Private Shared Function Texts(ByVal form As ML_Editor) As String()
        Return {form.TextBoxMLName.Text, form.TextBoxMLTeamName.Text, form.TextBoxMLTeamAbrev.Text, form.TextBoxML_Season.Text, form.TextBoxML_League.Text, form.ComboBoxLogoML.Text, form.ComboBoxChantsML.Text, form.NUDMLMoney.Value.ToString()}
    End Function

    <Fact>
    Public Sub OpenShowsTheTeamTheMoneyTheSeasonAndTheKits()
        Dim path As String = MakeSave()
        Dim form As ML_Editor = Opened(path)
        Assert.Equal(path, form.PathSaveML)
        Assert.Equal({"Master", "Olympique", "OLY", "3", "2", "5", "On", "1234567"}, Texts(form))
        Assert.Equal(3, form.ComboBoxStadeML.SelectedIndex)
        Assert.NotNull(form.PictureBoxStadeML.Image)
        Assert.NotNull(form.PictureBoxLogo128ML.Image)
        Assert.Equal(Color.FromArgb(248, 248, 0), form.PictureBoxPlAwayColorML.BackColor)
        ' The GK home colour bytes were left at zero, so the colour shows as black.
        Assert.Equal(Color.FromArgb(0, 0, 0), form.PictureBoxGKHomeColorML.BackColor)
        ' ComboBox63 shows the player away location and ComboBox93 the GK home collar.
        Assert.Equal({12, 4}, {form.ComboBox63.SelectedIndex, form.ComboBox93.SelectedIndex})
        form.Close()
    End Sub

    <Fact>
    Public Sub EditsAndAPickedColourAreSavedAndShowAgain()
        Dim path As String = MakeSave()
        Dim form As ML_Editor = Opened(path)
        form.TextBoxMLTeamName.Text = "Marseille"
        form.TextBoxMLTeamAbrev.Text = "OM"
        form.TextBoxML_Season.Text = "4"
        form.ComboBoxChantsML.SelectedIndex = 0
        form.NUDMLMoney.Value = -500
        form.ComboBoxGKH_cv06.SelectedIndex = 7
        form.ComboBox66.SelectedIndex = 9
        ' The colour is placed in the dialog before the click so the handler takes it as the
        ' picked colour.
        form.ColorDialog1.Color = Color.FromArgb(200, 40, 8)
        BALEditorTests.Run(form, "PictureBoxPlAwayColorML_Click", , form.PictureBoxPlAwayColorML)
        BALEditorTests.Run(form, "SaveToolStripMenuItem_Click")
        form.Close()
        Dim save As Byte() = IO.File.ReadAllBytes(path)
        Dim crc As New Ionic.Crc.CRC32
        ' The save handler must have written a CRC-32 of every byte after the first four into
        ' those four bytes.
        crc.SlurpBlock(save, 4, save.Length - 4)
        Assert.Equal(crc.Crc32Result, BitConverter.ToInt32(save, 0))
        ' Red, green and blue in five bits each: 200, 40, 8 are kept as 25, 5, 1.
        Dim kits As New PES2009Lib.Kits09 With {.PlayerByte = save.Skip(ML.Offset_Kits).Take(ML.Size_Kits).ToArray()}
        ' Worked through: 25 + 5 * 32 + 1 * 1024 = 1209; ComboBox66 wrote the away collar and
        ' ComboBoxGKH_cv06 the GK home 3D model.
        Assert.Equal({25 Or 5 << 5 Or 1 << 10, 9, 7}, {kits.PlAwayColor, kits.PlAwayCollar, kits.GKHome3DModel})
        form = Opened(path)
        Assert.Equal({"Master", "Marseille", "OM", "4", "2", "5", "Off", "-500"}, Texts(form))
        ' 25, 5 and 1 times eight give back exactly 200, 40 and 8, since these three values are
        ' multiples of eight.
        Assert.Equal(Color.FromArgb(200, 40, 8), form.PictureBoxPlAwayColorML.BackColor)
        ' ComboBox63 still at 12 shows the save kept the kit fields that no control changed.
        Assert.Equal({9, 7, 12}, {form.ComboBox66.SelectedIndex, form.ComboBoxGKH_cv06.SelectedIndex, form.ComboBox63.SelectedIndex})
        form.Close()
    End Sub

    <Fact>
    Public Sub AFileOfAnotherSizeIsRefused()
        Dim path As String = IO.Path.GetTempFileName()
        IO.File.WriteAllBytes(path, New Byte(99) {})
        Dim form As ML_Editor = Opened(path)
        ' With the wrong size nothing is loaded and no path is kept, so a later save has nowhere
        ' to write.
        Assert.Null(form.srcML)
        Assert.Null(form.PathSaveML)
        form.Close()
    End Sub

    <Fact>
    Public Sub MenuOpensTheEditorThatSavesNothingBeforeAnOpen()
        ' The menu of the main form's default instance opens the default ML_Editor, which is the
        ' instance read on the next line.
        BALEditorTests.Run(PROEVOEditeur2010.My.Forms.Editeur, "MLEditorToolStripMenuItem_Click")
        Dim form As ML_Editor = PROEVOEditeur2010.My.Forms.ML_Editor
        Assert.True(form.Visible)
        ' Saving before any open must not throw, and it leaves srcML empty.
        BALEditorTests.Run(form, "SaveToolStripMenuItem_Click")
        Assert.Null(form.srcML)
        BALEditorTests.Run(form, "AboutToolStripMenuItem_Click")
        BALEditorTests.Run(form, "ExitToolStripMenuItem_Click")
        ' Exit disposes the form rather than only hiding it.
        Assert.True(form.IsDisposed)
    End Sub

End Class
