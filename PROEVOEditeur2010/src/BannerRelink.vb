''' <summary>
''' Lets the user view and edit, for each of 341 team rows in Editeur.DtTeam, which banner slot of
''' unnamed_2306.bin the team uses and its banner density, then writes them back into the flags
''' block of the game database. The Load handler fills the slot choices and builds the list view.
''' Double-clicking a slot or banner cell edits it in place through a combo box whose change handler
''' writes straight into DtTeam. Two buttons apply bulk changes and rebuild the list, and Save packs
''' every row into 12-byte records, compresses the whole buffer and writes it to Editeur.PathFile65.
''' </summary>
Public Class BannerRelink
    Dim Editors() As Control

    Public Sub New()

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().

    End Sub

    Private Sub BannerRelink_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "PEES | Banners Relink " & Banners_Relink_Version

        Label1.Text = "There are " & Editeur.nbFile2306 & " banners slots in unnamed_2306.bin"

        'DoubleClick Activation
        listViewEx1.DoubleClickActivation = True

        ' Indexed by list-view column: column 3 edits with ComboBoxSlot and column 4 with
        ' ComboBoxBanners.
        Editors = New Control() {Me.TextBoxSlot, Me.TextBoxSlot, Me.TextBoxSlot, Me.ComboBoxSlot, Me.ComboBoxBanners}

        ' The banner slots of unnamed_2306.bin, named as in Editeur.ComboBox29; without that file, the
        ' 256 a SlotFlag byte can hold.
        For i As Integer = 0 To If(Editeur.nbFile2306 > 0, Editeur.nbFile2306, 256) - 1
            ComboBoxSlot.Items.Add("Slot " & i)
        Next

        ' Must run after ComboBoxSlot is filled, because each row looks up its slot name in those
        ' items.
        AfficherAllListBanners()

        ' Preselects the third banner density for the bulk fill of Button2.
        ComboBox1.SelectedIndex = 2


    End Sub

    Private Sub listViewEx1_SubItemClicked(ByVal sender As Object, ByVal e As ListViewEx.SubItemEventArgs) Handles listViewEx1.SubItemClicked
        'DoubleClick activation ListView.
        Select Case e.SubItem
            Case 0
            Case 1
            Case 2

            Case 3 To 4
                ' Only the slot and banner columns are editable; the other columns ignore clicks.
                listViewEx1.StartEditing(Editors(e.SubItem), e.Item, e.SubItem)
        End Select

    End Sub

    Private Sub ComboBoxSlot_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSlot.SelectedIndexChanged

        ' Needs a selected row; the first selected index is the DtTeam row edited.
        Dim IDTeam As Integer = listViewEx1.SelectedIndices(0).ToString

        ' Stores the slot relative to the team's Offset_Banner, inverting the display formula
        ' (SlotFlag + Offset_Banner - 1). Example: Offset_Banner 5 and "Slot 10" chosen gives
        ' SlotFlag 6, shown again as 6 + 5 - 1 = 10.
        Editeur.DtTeam.Rows(IDTeam)("SlotFlag") = ComboBoxSlot.SelectedIndex - Editeur.DtTeam.Rows(IDTeam)("Offset_Banner") + 1

        Editeur.ComboBox29.SelectedIndex = Editeur.DtTeam.Rows(IDTeam)("SlotFlag")


    End Sub

    Private Sub ComboBoxBanners_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxBanners.SelectedIndexChanged

        Dim IDTeam As Integer = listViewEx1.SelectedIndices(0).ToString

        ' The banner combo's index is stored directly as the Flags value.
        Editeur.DtTeam.Rows(IDTeam)("Flags") = ComboBoxBanners.SelectedIndex

        Editeur.ComboBox29.SelectedIndex = Editeur.DtTeam.Rows(IDTeam)("Flags")


    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click

        ' For each of the 341 teams, the team's 12-byte record is cut from Flags_Data at offset 12
        ' × i, given to flag10 with that row's Flags and SlotFlag, then copied back to the same
        ' offset.
        For i As Integer = 0 To 340
            Flags(i) = New Byte(11) {}
            Buffer.BlockCopy(Flags_Data, 12 * i, Flags(i), 0, 12)

            flag10.FlagData = Flags(i)
            flag10.Flag = Editeur.DtTeam.Rows(i)("Flags")
            flag10.SlotFlag = Editeur.DtTeam.Rows(i)("SlotFlag")

            Buffer.BlockCopy(Flags(i), 0, Flags_Data, 12 * i, 12)

        Next

        ' Flags_Data must be fully rewritten before this copy places it at Offset_DB_11_Flags in
        ' the uncompressed file image.
        Buffer.BlockCopy(Flags_Data, 0, Un11_Unz, Offset_DB_11_Flags, Flags_Data.Length)

        IO.File.WriteAllBytes(Editeur.PathFile65, New PESLib.Misc.Zlib().Compress(Un11_Unz))

        MsgBox("File saved")

    End Sub

    Private Sub ButtonQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQuit.Click

        Me.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Renumbers consecutive slots: row j gets slot NumericUpDown1.Value + j. Example: start
        ' 100 and row 3 gives slot 103. It covers rows 0 to nbFile2306 − 40 and runs for no row
        ' when nbFile2306 is below 40.
        For j As Integer = 0 To Editeur.nbFile2306 - 1 - 39
            Editeur.DtTeam.Rows(j)("SlotFlag") = (NumericUpDown1.Value + j) - Editeur.DtTeam.Rows(j)("Offset_Banner") + 1
        Next

        AfficherAllListBanners()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Try
            ' RadioButton1 sets the chosen density on all rows. Otherwise the rows from
            ' NumericUpDown2 to NumericUpDown3, both included, are set, and none are set if the
            ' first value is larger.
            If RadioButton1.Checked Then
                For i As Integer = 0 To 340
                    Editeur.DtTeam.Rows(i)("Flags") = ComboBox1.SelectedIndex
                Next
            Else
                Dim Valueto As Integer = NumericUpDown2.Value
                Dim Valuefrom As Integer = NumericUpDown3.Value

                For i As Integer = Valueto To Valuefrom
                    Editeur.DtTeam.Rows(i)("Flags") = ComboBox1.SelectedIndex
                Next
            End If
        Catch ex As Exception

        End Try

        AfficherAllListBanners()

    End Sub

    Private Sub AfficherAllListBanners()

        ' Rebuilds all 341 rows from DtTeam, so it reflects every change made in the table.
        listViewEx1.Items.Clear()

        For a As Integer = 0 To 340
            Dim n As New ListViewItem

            n.Text = CType(a, String)
            n.SubItems.Add(Editeur.DtTeam.Rows(a)("ID"))
            ' The team name column follows the language setting.
            Select Case My.Settings.Language_OF
                Case "English"
                    n.SubItems.Add(Editeur.DtTeam.Rows(a)("TeamName1"))
                Case "French"
                    n.SubItems.Add(Editeur.DtTeam.Rows(a)("TeamName_French"))
                Case "German"
                    n.SubItems.Add(Editeur.DtTeam.Rows(a)("TeamName_German"))
                Case "Italian"
                    n.SubItems.Add(Editeur.DtTeam.Rows(a)("TeamName_Italian"))
                Case "Spanish"
                    n.SubItems.Add(Editeur.DtTeam.Rows(a)("TeamName_Spanish"))
                Case "Japanese"
                    n.SubItems.Add(Editeur.DtTeam.Rows(a)("TeamName_Japanese"))
                Case "Korean"
                    n.SubItems.Add(Editeur.DtTeam.Rows(a)("TeamName_Korean"))
                Case "Chinese"
                    n.SubItems.Add(Editeur.DtTeam.Rows(a)("TeamName_Chinese"))
                Case "USA"
                    n.SubItems.Add(Editeur.DtTeam.Rows(a)("TeamName_USA"))
                Case "Polish"
                    n.SubItems.Add(Editeur.DtTeam.Rows(a)("TeamName_Polish"))
                Case "Portugues"
                    n.SubItems.Add(Editeur.DtTeam.Rows(a)("TeamName_Portugues"))
                Case "Mexican"
                    n.SubItems.Add(Editeur.DtTeam.Rows(a)("TeamName_Mexican"))
                Case "Russian"
                    n.SubItems.Add(Editeur.DtTeam.Rows(a)("TeamName_Russian"))
                Case "Greek"
                    n.SubItems.Add(Editeur.DtTeam.Rows(a)("TeamName_Greek"))
                Case "Swedish"
                    n.SubItems.Add(Editeur.DtTeam.Rows(a)("TeamName_Swedish"))
                Case "Dutch"
                    n.SubItems.Add(Editeur.DtTeam.Rows(a)("TeamName_Dutch"))
            End Select

            ' Turns the stored relative SlotFlag back into an absolute index into ComboBoxSlot's
            ' items, which it must not exceed.
            Dim c As Integer = (Editeur.DtTeam.Rows(a)("SlotFlag") + Editeur.DtTeam.Rows(a)("Offset_Banner")) - 1

            n.SubItems.Add((ComboBoxSlot.Items(c)))

            'Banner Density
            Dim y As Object = Editeur.DtTeam.Rows(a)("Flags")
            ' Flags is used directly as the index of the banner density name.
            n.SubItems.Add(ComboBoxBanners.Items(y))

            listViewEx1.Items.Add(n)

        Next


    End Sub


    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged

    End Sub

    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged

    End Sub
End Class
