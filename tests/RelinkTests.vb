Imports PROEVOEditeur2010
Imports System.Reflection

Public Class RelinkTests

    ''' <summary>
    ''' Counts the message boxes that AnswerMessageBoxes' timer has closed. It is reset to 0 each
    ''' time the timer is armed, so a test's check of it only covers the boxes opened after that
    ''' call.
    ''' </summary>
    Private Shared boxes As Integer
    ''' <summary>
    ''' The Editeur that Loaded fills with teams. It is shared by every test, and each test reloads
    ''' it through Loaded or LireTeams before reading DtTeam.
    ''' </summary>
    Private Shared ed As Editeur

    ' Editeur (the default instance the relink forms use) holding MakeTeamFile's teams, 60 banner slots.
    Private Shared Sub Loaded()
        ' nbFile2306 is set after LireTeams, so any value LireTeams leaves there is replaced. The
        ' 60 slot labels and combo items, and the range arithmetic of the auto-attribution test,
        ' all depend on this 60.
        ed = PROEVOEditeur2010.My.Forms.Editeur
        ed.Show()
        ed.LireTeams(EditeurTests.MakeTeamFile())
        ed.nbFile2306 = 60
    End Sub

    Private Shared Sub Run(ByVal target As Object, ByVal name As String, Optional ByVal e As EventArgs = Nothing)
        ' Calls a (sender, e) handler by name, with target as the sender and EventArgs.Empty when
        ' e is omitted. GetMethod returns Nothing for a name it does not find, so a misspelt
        ' handler fails here with a null reference.
        target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public).Invoke(target, {target, If(e, EventArgs.Empty)})
    End Sub

    Private Shared Function Member(ByVal target As Object, ByVal name As String) As Object
        ' Reads only properties, public or not, and never fields. The designer controls asked for
        ' here, such as listViewEx1, must therefore be reachable as properties.
        Return target.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(target)
    End Function

    ' MsgBox waits for a click: a timer closes the message boxes the next handler opens.
    Private Shared Sub AnswerMessageBoxes()
        ' The count starts again from zero, so the asserted value is the number of boxes that the
        ' handler run after this call opened.
        boxes = 0
        ' A Windows Forms timer ticks on the UI thread inside the message loop of the modal
        ' MsgBox, so it can close the box while the handler call is still blocked on it.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       ' Each tick closes at most one box and then stops the
                                       ' timer, so only the first box after arming is answered; a
                                       ' second box would stay open.
                                       If f.GetType().Name = "MessageBoxForm" Then
                                           boxes += 1
                                           timer.Stop()
                                           f.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

    Private Shared Function OpenBanners() As BannerRelink
        Loaded()
        ' The menu handler shows the default BannerRelink instance, so the form returned here is
        ' the one that handler filled from ed.
        Run(ed, "BannersRelinkToolStripMenuItem_Click")
        Return PROEVOEditeur2010.My.Forms.BannerRelink
    End Function

    Private Shared Function Cells(ByVal form As BannerRelink, ByVal row As Integer) As String
        ' Joins every cell of the row with "|". For example, row 5 gives "5|77|OM|Slot 7|All
        ' Banners": the row index, then the columns in their display order.
        Dim item As ListViewItem = CType(Member(form, "listViewEx1"), ListView).Items(row)
        Return String.Join("|", item.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))
    End Function

    <Fact>
    Public Sub BannersLoadListsTheSlotsAndTheTeams()
        ' The language is French only while the form loads, and it is put back at once so later
        ' tests see English. The English Label1 text is still expected from this French load.
        PROEVOEditeur2010.My.Settings.Language_OF = "French"
        Dim form As BannerRelink = OpenBanners()
        PROEVOEditeur2010.My.Settings.Language_OF = "English"
        Assert.Equal("There are 60 banners slots in unnamed_2306.bin", form.Label1.Text)
        Assert.Equal(60, form.ComboBoxSlot.Items.Count)
        ' One list row is expected for each of the 341 teams in the file MakeTeamFile writes. Row
        ' 340 is the last one, and the save test edits it.
        Assert.Equal(341, CType(Member(form, "listViewEx1"), ListView).Items.Count)
        Assert.Equal("5|77|OM|Slot 7|All Banners", Cells(form, 5))
        Assert.Equal("6|0||Slot 0|No Banners", Cells(form, 6))
        ' ComboBox1 starts on index 2, which is the "All Banners" density that row 5 shows.
        Assert.Equal(2, form.ComboBox1.SelectedIndex)
        form.Close()
    End Sub

    <Fact>
    Public Sub BannersCellIsEditedInPlace()
        Dim form As BannerRelink = OpenBanners()
        Dim list As ListViewEx.ListViewEx = Member(form, "listViewEx1")
        ' Designer's Handles alone wires the click: one start of the editing a click.
        Assert.Single(CType(GetType(ListViewEx.ListViewEx).GetField("SubItemClickedEvent", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(list), [Delegate]).GetInvocationList())
        list.Items(5).Selected = True
        ' A click on column 2 opens no text editor. Column 3 shows ComboBoxSlot preset to the
        ' row's slot text, and column 4 hides it again.
        Run(form, "listViewEx1_SubItemClicked", New ListViewEx.SubItemEventArgs(list.Items(5), 2))
        Assert.False(form.TextBoxSlot.Visible)
        Run(form, "listViewEx1_SubItemClicked", New ListViewEx.SubItemEventArgs(list.Items(5), 3))
        Assert.True(form.ComboBoxSlot.Visible)
        Assert.Equal("Slot 7", form.ComboBoxSlot.Text)
        ' Choosing index 9 writes straight through to DtTeam's SlotFlag and to Editeur's
        ' ComboBox29, with no separate save step.
        form.ComboBoxSlot.SelectedIndex = 9
        Assert.Equal(9, ed.DtTeam.Rows(5)("SlotFlag"))
        Assert.Equal(9, ed.ComboBox29.SelectedIndex)
        Run(form, "listViewEx1_SubItemClicked", New ListViewEx.SubItemEventArgs(list.Items(5), 4))
        Assert.False(form.ComboBoxSlot.Visible)
        ' Banner index 1 is stored as Flags 1, which the row later shows as "Few Banners".
        form.ComboBoxBanners.SelectedIndex = 1
        Assert.Equal(1, ed.DtTeam.Rows(5)("Flags"))
        ' Control.OnLeave is invoked by reflection to raise Leave without moving focus. That hides
        ' the combo and redraws the row.
        GetType(Control).GetMethod("OnLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.ComboBoxBanners, {EventArgs.Empty})
        Assert.False(form.ComboBoxBanners.Visible)
        ' After the redraw, column 2 shows Olympique, the TeamName1 value the save test also
        ' reads, where the load had shown OM.
        Assert.Equal("5|77|Olympique|Slot 9|Few Banners", Cells(form, 5))
        form.Close()
    End Sub

    <Fact>
    Public Sub BannersAreAutoAttributedAndDensitiesSetOnARange()
        Dim form As BannerRelink = OpenBanners()
        form.NumericUpDown1.Value = 39
        Run(form, "Button1_Click")
        ' Rows 0 to nbFile2306 - 40 get the slots from 39 on, the last row the last slot; SlotFlag
        ' is the slot less Offset_Banner (1), plus 1.
        Assert.Equal({39, 40, 59, 0}, {0, 1, 20, 21}.Select(Function(i) CInt(ed.DtTeam.Rows(i)("SlotFlag"))))
        ' The list cells show the new slots, so Button1 redraws rows from DtTeam. Flags were not
        ' touched, so they still read No Banners.
        Assert.Equal("0|0||Slot 39|No Banners", Cells(form, 0))
        Assert.Equal("20|0||Slot 59|No Banners", Cells(form, 20))
        ' RadioButton10 limits Button2 to the rows from NumericUpDown2 to NumericUpDown3
        ' inclusive. Rows 4 to 6 get density 1, while rows 3 and 7 keep 0.
        form.RadioButton10.Checked = True
        form.NumericUpDown2.Value = 4
        form.NumericUpDown3.Value = 6
        form.ComboBox1.SelectedIndex = 1
        Run(form, "Button2_Click")
        Assert.Equal({0, 1, 1, 1, 0}, {3, 4, 5, 6, 7}.Select(Function(i) CInt(ed.DtTeam.Rows(i)("Flags"))))
        Assert.Equal("Few Banners", Cells(form, 5).Split("|"c)(4))
        ' RadioButton1 applies the density to every team row, so all Flags become 2.
        form.RadioButton1.Checked = True
        form.ComboBox1.SelectedIndex = 2
        Run(form, "Button2_Click")
        Assert.All(ed.DtTeam.Rows.Cast(Of DataRow), Sub(r) Assert.Equal(2, r("Flags")))
        form.Close()
    End Sub

    <Fact>
    Public Sub BannersAreSavedIntoTheTeamFile()
        Dim form As BannerRelink = OpenBanners()
        ' The values are put straight into DtTeam, without going through the form, so ButtonSave
        ' must write from DtTeam itself.
        ed.DtTeam.Rows(5)("SlotFlag") = 33
        ed.DtTeam.Rows(5)("Flags") = 0
        ed.DtTeam.Rows(340)("SlotFlag") = 59
        ' The save shows exactly one message box, so the timer is armed first or the Run call
        ' would not return.
        AnswerMessageBoxes()
        Run(form, "ButtonSave_Click")
        Assert.Equal(1, boxes)
        form.Close()
        ' Re-reading from PathFile65 proves the values were written to disk. The unchanged
        ' TeamName1 and Chants show that the save keeps the other fields of each team.
        ed.LireTeams(ed.PathFile65)
        Assert.Equal({33, 0, 59}, {ed.DtTeam.Rows(5)("SlotFlag"), ed.DtTeam.Rows(5)("Flags"), ed.DtTeam.Rows(340)("SlotFlag")})
        Assert.Equal("Olympique", ed.DtTeam.Rows(5)("TeamName1"))
        Assert.Equal(12, ed.DtTeam.Rows(5)("Chants"))
    End Sub

    Private Shared Function OpenChants() As ChantsRelink
        Loaded()
        ' ChantsRelink works on the team selected in ListTeam, so the index is set before the form
        ' is created. A new instance is used here, not the default one.
        ed.ListTeam.SelectedIndex = 5
        Dim form As New ChantsRelink
        form.Show()
        Return form
    End Function

    Private Shared Function Linked(ByVal form As ChantsRelink, ByVal slot As Integer) As String
        Return form.ListViewChants.Items(slot).SubItems(2).Text
    End Function

    <Fact>
    Public Sub ChantsLoadListsTheSlotsWithTheirTeams()
        Dim form As ChantsRelink = OpenChants()
        ' There are 110 chant slots. Slot 12 shows Olympique because team 5's Chants is 12, and
        ' slot 11 has no team.
        Assert.Equal(110, form.ListViewChants.Items.Count)
        Assert.Equal("Olympique", form.Label1.Text)
        Assert.Equal("12|12|Olympique|Olympique", String.Join("|", form.ListViewChants.Items(12).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text)))
        Assert.Equal("", Linked(form, 11))
        ' The checkbox is unchecked and TextBox2 shows the team's current slot, 12.
        Assert.False(form.CheckBoxActivChants.Checked)
        Assert.Equal("12", form.TextBox2.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ChantSlotIsGivenToTheTeam()
        Dim form As ChantsRelink = OpenChants()
        AnswerMessageBoxes()
        ' With no list item picked by the test, ButtonUseSlot shows one box and leaves Chants at
        ' 12.
        Run(form, "ButtonUseSlot_Click")
        Assert.Equal(1, boxes)
        Assert.Equal(12, ed.DtTeam.Rows(5)("Chants"))
        ' A double-click on slot 30 moves the team together in DtTeam, Editeur's combo, TextBox2
        ' and both link cells.
        form.ListViewChants.Items(30).Selected = True
        Run(form, "ListViewChants_DoubleClick")
        Assert.Equal(30, ed.DtTeam.Rows(5)("Chants"))
        Assert.Equal(30, ed.ComboBoxPatternChants.SelectedIndex)
        Assert.Equal("30", form.TextBox2.Text)
        Assert.Equal("Olympique", Linked(form, 30))
        Assert.Equal("", Linked(form, 12))
        ' OK sets DialogResult to OK and hides the form, as a dialog button does.
        Run(form, "OK_Button_Click")
        Assert.Equal(DialogResult.OK, form.DialogResult)
        Assert.False(form.Visible)
    End Sub

    <Fact>
    Public Sub ChantSlotGivenWithOKIsWrittenToTheTeamFileAndWithCancelIsNot()
        Loaded()
        ' In the dialog, team 5 is given slot 40, then Cancel; team 6 (default chants) slot 30, then OK.
        For Each choice As Object() In {New Object() {5, 40, "Cancel_Button_Click"}, New Object() {6, 30, "OK_Button_Click"}}
            ed.ListTeam.SelectedIndex = choice(0)
            ' The menu handler shows ChantsRelink modally, so the Run below does not return until
            ' the form closes. The timer acts inside that modal loop: it picks the slot, uses it,
            ' then presses the chosen button.
            Dim timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       Dim form As ChantsRelink = Application.OpenForms.OfType(Of ChantsRelink).FirstOrDefault()
                                       ' Ticks before the dialog appears find no ChantsRelink and
                                       ' wait for the next tick.
                                       If form Is Nothing Then Exit Sub
                                       timer.Stop()
                                       form.ListViewChants.Items(choice(1)).Selected = True
                                       Run(form, "ButtonUseSlot_Click")
                                       Run(form, choice(2))
                                   End Sub
            timer.Start()
            Run(ed, "ChantsRelinkToolStripMenuItem_Click")
            ' Disposed after each round, so only the timer armed for the current team is left to
            ' act.
            timer.Dispose()
        Next
        Assert.False(ed.RadioButtonDefaultChant.Checked)
        ' Team 6 reads back 30, written by OK. Team 5 reads back 12, because its slot 40 was
        ' dropped by Cancel.
        ed.LireTeams(ed.PathFile65)
        Assert.Equal({30, 12}, {ed.DtTeam.Rows(6)("Chants"), ed.DtTeam.Rows(5)("Chants")})
        Assert.Equal("Olympique", ed.DtTeam.Rows(5)("TeamName1"))
    End Sub

    <Fact>
    Public Sub ChantFilesAreCopiedUnderTheKitserver()
        ' GetTempFileName creates a file, so ".d" gives a fresh directory name beside it.
        Dim source As String = IO.Directory.CreateDirectory(IO.Path.GetTempFileName() & ".d").FullName
        IO.File.WriteAllText(source & "/a.adx", "a")
        IO.File.WriteAllText(source & "/b.adx", "b")
        Dim kitserver As String = IO.Directory.CreateDirectory(source & ".ks").FullName
        Dim before As String = PROEVOEditeur2010.My.Settings.PathKitserver
        ' The kitserver path points at a scratch folder during Button2_Click only, and is restored
        ' before the assertions run.
        PROEVOEditeur2010.My.Settings.PathKitserver = kitserver
        Dim form As ChantsRelink = OpenChants()
        ' The private path field is set by reflection to the source folder, in place of a folder a
        ' user would pick.
        GetType(ChantsRelink).GetField("path", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, source)
        ' With prefix "chant" and start number 5, the two files become chant_5.adx and
        ' chant_6.adx. Contents are compared sorted, so which source file gets which number is not
        ' fixed.
        form.TextBox1.Text = "chant"
        form.TextBox3.Text = "5"
        Run(form, "Button2_Click")
        PROEVOEditeur2010.My.Settings.PathKitserver = before
        ' Each copied file is read as "name=content", and the list is sorted so the order on disk
        ' does not matter.
        Dim copied As String() = IO.Directory.GetFiles(kitserver & "/img/cs0d.img").Select(Function(f) IO.Path.GetFileName(f) & "=" & IO.File.ReadAllText(f)).OrderBy(Function(s) s).ToArray()
        Assert.Equal(2, copied.Length)
        Assert.Equal({"chant_5.adx", "chant_6.adx"}, copied.Select(Function(s) s.Split("="c)(0)))
        Assert.Equal({"a", "b"}, copied.Select(Function(s) s.Split("="c)(1)).OrderBy(Function(s) s))
        form.Close()
    End Sub

End Class
