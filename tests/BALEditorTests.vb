Imports PROEVOEditeur2010

Public Class BALEditorTests

    ''' <summary>
    ''' The form reads its lists and pictures beside the exe (Application.StartupPath), which under
    ''' the test host is not the output folder that holds them.
    ''' </summary>
    Shared Sub New()
        ' The test host's base directory holds the .ini lists and the Ressources folder the build
        ' produced; copying them to Application.StartupPath, overwriting on each run, puts them
        ' where the form looks.
        Dim bin As String = AppDomain.CurrentDomain.BaseDirectory
        For Each ini As String In IO.Directory.GetFiles(bin, "*.ini")
            IO.File.Copy(ini, IO.Path.Combine(Application.StartupPath, IO.Path.GetFileName(ini)), True)
        Next
        My.Computer.FileSystem.CopyDirectory(IO.Path.Combine(bin, "Ressources"), IO.Path.Combine(Application.StartupPath, "Ressources"), True)
    End Sub

    ''' <summary>
    ''' A save in the layout BAL_Editor reads (README "Layouts chosen here"): the header and the same
    ''' player, all ratings 70, in the Start and Now blocks; its face is Special with a linked hair.
    ''' </summary>
    Friend Shared Function MakeSave(ByVal name As String) As String
        ' Index bound 4513919 makes 4,513,920 bytes, the only size the open handler takes. SaveBAL
        ' and PlayerBAL_Now write into the arrays they are given, so setting their properties
        ' fills save and block in place.
        Dim save(4513919) As Byte
        Dim header As New SaveBAL With {.DataBAL = save}
        header.BAL_Name = "Legend"
        header.BAL_Team = 4
        header.BAL_Week = 5
        header.ImprovedPoint2 = 3
        header.XP_Attack = 35
        Dim block(219) As Byte
        Dim player As New PlayerBAL_Now With {.playerDataBAL = block}
        ' Bytes 118 to 143 are set directly; the opening test reads every rating, and each of the
        ' chart's six points, back as 70.
        For i As Integer = 118 To 143
            block(i) = 70
        Next
        player.PlayerName12 = name
        player.PlayerName22 = name
        player.ShirtName2 = "BACK"
        player.CallName2 = 2
        player.Nationality2 = 3
        player.Age2 = 24
        player.Height2 = 180
        player.Weight2 = 75
        player.Boot2 = 3
        player.Reaction2 = True
        ' Byte 163 is set with no property; together with HairSlot2 5 the form shows the special
        ' hair as 3837, that is slot 5 + 3832.
        block(163) = 81
        player.HairSlot2 = 5
        ' The same 220-byte player goes into both blocks, so the Start and Now ratings are equal
        ' and the XP shown is the stored XP alone: (70 - 70) * 100 + 35 = 35.
        Buffer.BlockCopy(block, 0, save, BAL_Editor.Offset_Player_Datas_Start, 220)
        Buffer.BlockCopy(block, 0, save, BAL_Editor.Offset_Player_Datas_Now, 220)
        ' GetTempFileName creates an empty file, which WriteAllBytes overwrites; the file stays in
        ' the temp folder.
        Dim path As String = IO.Path.GetTempFileName()
        IO.File.WriteAllBytes(path, save)
        Return path
    End Function

    ''' <summary>
    ''' Runs a handler of the form (sender: the form, or the control given) while a timer answers
    ''' the dialogs it opens: a file dialog gets path and its Open/Save button, another dialog its OK
    ''' button (a colour dialog) or else is closed (a message box).
    ''' </summary>
    Friend Shared Sub Run(ByVal form As Form, ByVal handler As String, Optional ByVal path As String = "", Optional ByVal sender As Object = Nothing)
        ' A Windows Forms timer ticks on the UI thread, so it still fires inside the modal loop of
        ' a dialog the handler opens while Invoke below is blocked.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' Only forms whose type is in System.Windows.Forms are
                                   ' answered, which leaves the editor's own forms alone; ToArray
                                   ' takes a snapshot because closing a dialog changes
                                   ' Application.OpenForms during the loop.
                                   For Each dialog As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Namespace = "System.Windows.Forms").ToArray()
                                       ' An editable drop-down combo marks a file dialog's name
                                       ' box; a dialog without one is confirmed by its OK button
                                       ' if it has one, else closed.
                                       Dim nom As ComboBox = dialog.Controls.OfType(Of ComboBox).FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                                       Dim ok As Button = dialog.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text = "OK")
                                       If nom Is Nothing AndAlso ok IsNot Nothing Then
                                           ok.PerformClick()
                                       ElseIf nom Is Nothing Then
                                           dialog.Close()
                                       Else
                                           ' The path is typed into the name box, then Open or
                                           ' Save confirms it; First throws if neither button is
                                           ' there.
                                           nom.Text = path
                                           dialog.Controls.OfType(Of Button).First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
                                       End If
                                   Next
                               End Sub
        ' Mono's file dialog rewrites this list without truncating it: past ten entries the file is
        ' left broken and the next dialog fails.
        IO.File.Delete(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), ".recently-used"))
        ' Started before the handler, so it is running when a dialog blocks the call.
        timer.Start()
        ' Handlers are found by name among non-public instance methods; sender defaults to the
        ' form, and Invoke returns only once the handler, and each dialog it opened, is done.
        form.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, {If(sender, form), EventArgs.Empty})
        ' Disposing stops the timer so it answers no dialog opened by later code.
        timer.Dispose()
    End Sub

    ''' <summary>
    ''' Reads a non-public instance field by name, for state no control shows, such as the card
    ''' count.
    ''' </summary>
    Private Shared Function Field(ByVal form As BAL_Editor, ByVal name As String) As Object
        Return GetType(BAL_Editor).GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form)
    End Function

    ''' <summary>
    ''' Show runs the form's load before the open handler is driven through Run with the given path.
    ''' </summary>
    Private Shared Function Opened(ByVal path As String) As BAL_Editor
        Dim form As New BAL_Editor
        form.Show()
        Run(form, "OpenToolStripMenuItem_Click", path)
        Return form
    End Function

    <Fact>
    Public Sub OpenShowsThePlayer()
        Dim path As String = MakeSave("Zidan")
        Dim form As BAL_Editor = Opened(path)
        Assert.Equal(path, form.PathSaveBAL)
        Assert.Equal("Zidan", form.TextNom.Text)
        Assert.Equal("BACK", form.TextNomDos.Text)
        Assert.Equal("Legend", form.TextBoxBALName.Text)
        Assert.Equal("5", form.TextBox_Week.Text)
        Assert.Equal("Team 4", form.TextBox_Team.Text)
        Assert.Equal("Callname 2", form.ComboBoxCommentaire.Text)
        Assert.Equal(3, form.ComboNation.SelectedIndex)
        Assert.Equal(3, form.ComboBoxBoots.SelectedIndex)
        ' NUDAttaque and NumericUpDown13 show the attack of the Start and Now blocks;
        ' NumericUpDown26 shows XP_Attack.
        Assert.Equal(3D, form.NUDPt2.Value)
        Assert.Equal(70D, form.NUDAttaque.Value)
        Assert.Equal(70D, form.NumericUpDown13.Value)
        Assert.Equal(35D, form.NumericUpDown26.Value)
        Assert.True(form.CheckBoxReflexe.Checked)
        Assert.Equal("3837", form.ComboBoxSpecialHair.Text)
        Assert.Equal({70.0, 70.0, 70.0, 70.0, 70.0, 70.0}, form.Chart_BAL.Series.FindByName("Main").Points.Select(Function(p) p.YValues(0)))
        form.Close()
        ' Only a file of 4,513,920 bytes is taken.
        Dim other As String = IO.Path.GetTempFileName()
        ' The empty temp file has the wrong size, so the new form leaves PathSaveBAL as Nothing.
        form = Opened(other)
        Assert.Null(form.PathSaveBAL)
        form.Close()
    End Sub

    <Fact>
    Public Sub AnotherSaveReplacesTheOpenOneAndARejectedFileDoesNot()
        ' The first save's Teamwork (byte 139) is above the second's.
        Dim first As String = MakeSave("Zidan")
        Dim save As Byte() = IO.File.ReadAllBytes(first)
        ' Start 80 and Now 85 make 80 the base, which the form uses as the trained rating's
        ' Minimum.
        save(BAL_Editor.Offset_Player_Datas_Start + 139) = 80
        save(BAL_Editor.Offset_Player_Datas_Now + 139) = 85
        IO.File.WriteAllBytes(first, save)
        Dim form As BAL_Editor = Opened(first)
        Assert.Equal(80D, form.NumericUpDown92.Minimum)
        Dim second As String = MakeSave("Henri")
        Run(form, "OpenToolStripMenuItem_Click", second)
        ' A NumericUpDown can't hold a value below its Minimum, so reading 70 shows the second
        ' open replaced the first save's minimum of 80.
        Assert.Equal(70D, form.NumericUpDown92.Value)
        ' A file of another size, from the menu or the toolbar, leaves the second save to Save.
        Dim rejected As String = IO.Path.GetTempFileName()
        IO.File.WriteAllBytes(rejected, New Byte(999) {})
        Run(form, "OpenToolStripMenuItem_Click", rejected)
        Run(form, "ToolStripBtnOpen_Click", rejected)
        ' Save then writes to the second save's path, which must still be full size with Henri as
        ' its name, while the rejected file keeps its 1000 bytes.
        Run(form, "SaveToolStripMenuItem_Click")
        form.Close()
        Assert.Equal(4513920, IO.File.ReadAllBytes(second).Length)
        Assert.Equal("Henri", New PlayerBAL_Now With {.playerDataBAL = IO.File.ReadAllBytes(second).Skip(BAL_Editor.Offset_Player_Datas_Now).Take(220).ToArray()}.PlayerName12)
        Assert.Equal(1000, IO.File.ReadAllBytes(rejected).Length)
    End Sub

    <Fact>
    Public Sub EditsRecomputeTheXpAndCountTheCards()
        Dim form As BAL_Editor = Opened(MakeSave("Zidan"))
        ' XP = (trained - base) * 100 + the stored XP; the trained rating can't go below the base.
        form.NumericUpDown13.Value = 72
        ' 72 against base 70: (72 - 70) * 100 + 35 = 235.
        Assert.Equal(235D, form.NumericUpDown26.Value)
        Assert.Equal(72.0, form.Chart_BAL.Series.FindByName("Main").Points(0).YValues(0))
        form.NUDAttaque.Value = 71
        form.NumericUpDown13.Value = 73
        ' Base 71 and trained 73 give (73 - 71) * 100 + 35 = 235 again; the Minimum follows the
        ' base to 71.
        Assert.Equal(235D, form.NumericUpDown26.Value)
        Assert.Equal(71D, form.NumericUpDown13.Minimum)
        ' Each card ticked counts one, each cleared one less.
        Dim count As Integer = Field(form, "Count_Cards")
        form.CheckBoxMarseilleRoulette.Checked = True
        form.CheckBox81.Checked = True
        Assert.Equal(count + 2, Field(form, "Count_Cards"))
        form.CheckBoxReflexe.Checked = False
        Assert.Equal(count + 1, Field(form, "Count_Cards"))
        form.Close()
    End Sub

    <Fact>
    Public Sub SaveWritesBothBlocksAndTheChecksum()
        Dim path As String = MakeSave("Zidan")
        Dim form As BAL_Editor = Opened(path)
        form.TextNom.Text = "Platin"
        form.NumericUpDown13.Value = 72
        ' The base moves to 71 only after the trained rating reached 72 against 70; the XP written
        ' is asserted below still at 235.
        form.NUDAttaque.Value = 71
        form.CheckBoxMarseilleRoulette.Checked = True
        Run(form, "SaveToolStripMenuItem_Click")
        form.Close()
        Dim save As Byte() = IO.File.ReadAllBytes(path)
        Dim crc As New Ionic.Crc.CRC32
        ' The first four bytes must hold the CRC-32 of everything after them, recomputed here over
        ' bytes 4 to the end with DotNetZip's CRC32.
        crc.SlurpBlock(save, 4, save.Length - 4)
        Assert.Equal(crc.Crc32Result, BitConverter.ToInt32(save, 0))
        Dim start As New PlayerBAL_Start With {.playerDataBALStart = save.Skip(BAL_Editor.Offset_Player_Datas_Start).Take(220).ToArray()}
        Dim now As New PlayerBAL_Now With {.playerDataBAL = save.Skip(BAL_Editor.Offset_Player_Datas_Now).Take(220).ToArray()}
        ' NUDAttaque is written to the Start block and NumericUpDown13 to the Now block; the
        ' roulette tick goes to both.
        Assert.Equal(71, start.Attack)
        Assert.True(start.Classical_Roulette)
        Assert.Equal(72, now.Attack2)
        Assert.True(now.Classical_Roulette2)
        Assert.Equal("Platin", now.PlayerName12)
        Assert.Equal(235, New SaveBAL With {.DataBAL = save}.XP_Attack)
        form = Opened(path)
        Assert.Equal("Platin", form.TextNom.Text)
        Assert.Equal(72D, form.NumericUpDown13.Value)
        Assert.True(form.CheckBoxMarseilleRoulette.Checked)
        Assert.Equal("Callname 2", form.ComboBoxCommentaire.Text)
        ' Each save writes the face mode, Special again with its linked hair.
        form.ComboBoxFaceMode.Text = "Build"
        Run(form, "SaveToolStripMenuItem_Click")
        form.ComboBoxFaceMode.Text = "Special"
        Run(form, "SaveToolStripMenuItem_Click")
        form.Close()
        form = Opened(path)
        ' Build then Special again must bring back the linked hair, so reopening shows 3837.
        Assert.Equal("Special", form.ComboBoxFaceMode.Text)
        Assert.Equal("3837", form.ComboBoxSpecialHair.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExportedPlayerImportsIntoAnotherSave()
        Dim form As BAL_Editor = Opened(MakeSave("Zidan"))
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".player10")
        Run(form, "Button9_Click", file)
        Assert.Equal(form.playerBALNow, IO.File.ReadAllBytes(file))
        form.Close()
        form = Opened(MakeSave("Henri"))
        ' The hair box is emptied first, so 3837 after the import shows the import itself filled
        ' it.
        form.ComboBoxSpecialHair.Text = ""
        Run(form, "Button8_Click", file)
        Assert.Equal("Zidan", form.TextNom.Text)
        ' A linked hair shows its slot + 3832, as on opening.
        Assert.Equal("3837", form.ComboBoxSpecialHair.Text)
        Assert.Equal(IO.File.ReadAllBytes(file), form.playerBALNow)
        form.Close()
    End Sub

    <Fact>
    Public Sub FacesRelinkAboutAndExit()
        Dim form As New BAL_Editor
        form.Show()
        Assert.StartsWith("PEES | Become A Legend Editor", form.Text)
        Run(form, "ButtonFacesRelink_Click")
        Assert.True(PROEVOEditeur2010.My.Forms.FaceRelinkBAL.Visible)
        PROEVOEditeur2010.My.Forms.FaceRelinkBAL.Close()
        ' Run's timer answers whatever dialogs About and Exit open; Exit then leaves the form
        ' disposed.
        Run(form, "AboutToolStripMenuItem_Click")
        Run(form, "ExitToolStripMenuItem_Click")
        Assert.True(form.IsDisposed)
    End Sub

End Class
