''' <summary>
''' A dialog for choosing which of 110 chant slots the team selected on the Editeur form uses, and
''' for copying a folder of sound files into numbered .adx files. On load it reads the selected team
''' index and fills the list with every chant row, plus the names of the teams linked to each one.
''' It also copies the team's chant settings from Editeur. Double-clicking a row, or pressing the
''' use-slot button, writes that row index into the team's Chants column, updates the pattern combo
''' box and rebuilds the list. Copying needs a folder chosen first with the browse button.
''' </summary>
Public Class ChantsRelink
    Public row As System.Data.DataRow
    Private SI, IDchant As Integer
    Dim path As String = ""
    Private Sub ChantsRelink_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "PEES | Chants Relink " & Chants_Relink_Version
        ' SI is used directly as the DtTeam row index, so the team list order is assumed to match
        ' the table rows.
        SI = Editeur.ListTeam.SelectedIndex
        AfficherAllListChants()
        Label1.Text = Editeur.DtTeam.Rows(SI).Item("Teamname1").ToString
        CheckBoxActivChants.Checked = Editeur.RadioButtonDefaultChant.Checked
        TextBox2.Text = Editeur.ComboBoxPatternChants.Text
    End Sub
    Private Sub AfficherAllListChants()
        ListViewChants.Items.Clear()
        ' Rows 0 to 109 give 110 items, so each item's index equals its chant number, which the
        ' second loop relies on.
        For I As Integer = 0 To 109
            Dim ListViewChantstItem As New ListViewItem
            ListViewChantstItem.Text = Editeur.TableChants.Rows(I).Item("ID")
            ListViewChantstItem.SubItems.Add(Editeur.TableChants.Rows(I).Item("Slot"))
            ListViewChantstItem.SubItems.Add("")
            ListViewChantstItem.SubItems.Add(Editeur.TableChants.Rows(I).Item("DefaultTeam"))
            ListViewChants.Items.Add(ListViewChantstItem)
        Next
        ' Team rows 0 to 340 are scanned. A Chants value of 110 or more has no list item and is
        ' skipped. Teams sharing a slot are joined with ", ", so two teams on slot 5 show "A, B".
        For II = 0 To 340
            If Editeur.DtTeam.Rows(II).Item("Chants") < 110 Then
                If ListViewChants.Items(Editeur.DtTeam.Rows(II).Item("Chants")).SubItems(2).Text = "" Then
                    ListViewChants.Items(Editeur.DtTeam.Rows(II).Item("Chants")).SubItems(2).Text = Editeur.DtTeam.Rows(II).Item("Teamname1")
                Else
                    ListViewChants.Items(Editeur.DtTeam.Rows(II).Item("Chants")).SubItems(2).Text = ListViewChants.Items(Editeur.DtTeam.Rows(II).Item("Chants")).SubItems(2).Text & ", " & Editeur.DtTeam.Rows(II).Item("Teamname1")
                End If
            End If
        Next
    End Sub

    Private Sub ListViewChants_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListViewChants.DoubleClick
        SI = Editeur.ListTeam.SelectedIndex
        ' The list index is stored as the chant number, which relies on item i being TableChants
        ' row i.
        IDchant = (ListViewChants.SelectedIndices(0))
        TextBox2.Text = Editeur.TableChants.Rows(IDchant).Item("Slot")
        Editeur.DtTeam.Rows(SI).Item("Chants") = IDchant
        Dim tmp As Integer = Editeur.DtTeam.Rows(SI).Item("Chants")
        ' The stored value is read back to pick the combo entry by that row's ID. Rebuilding the
        ' list then moves the team name to its new slot.
        Editeur.ComboBoxPatternChants.SelectedIndex = Editeur.TableChants.Rows(tmp).Item("ID")
        AfficherAllListChants()

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim dlg As New FolderBrowserDialog
        dlg.SelectedPath = "D:\Mes documents\- V1 Patch 2009\Sounds\Karel\chants pes09"
        If dlg.ShowDialog() = DialogResult.Cancel Then Exit Sub
        path = dlg.SelectedPath

        ' Both boxes are cleared so a new name and start number are entered for the new folder.
        TextBox1.Text = ""
        TextBox3.Text = ""

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If String.IsNullOrEmpty(path) Then
            MsgBox("Select a folder before !")
            Exit Sub
        End If
        Dim recherche As String = TextBox1.Text
        ' The text is converted implicitly to Integer, so non-numeric text throws here.
        Dim startslottext As Integer = TextBox3.Text
        ' Each top-level file is copied, overwriting, into the kitserver cs0d.img folder as
        ' name_N.adx. N counts up from the start number, so start 3 with three files gives _3, _4
        ' and _5, in the order GetFiles returns them.
        For Each FileName As String In My.Computer.FileSystem.GetFiles(path, FileIO.SearchOption.SearchTopLevelOnly)
            My.Computer.FileSystem.CopyFile(FileName, My.Settings.PathKitserver & "\img\cs0d.img\" & recherche & "_" & startslottext & ".adx", True)
            startslottext += 1
        Next
    End Sub

    Private Sub ButtonUseSlot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUseSlot.Click
        ' These are the same steps as the double-click. With no row selected, SelectedIndices(0)
        ' throws and the catch shows a prompt instead.
        Try
            SI = Editeur.ListTeam.SelectedIndex
            IDchant = (ListViewChants.SelectedIndices(0))
            TextBox2.Text = Editeur.TableChants.Rows(IDchant).Item("Slot")
            Editeur.DtTeam.Rows(SI).Item("Chants") = IDchant
            Dim tmp As Integer = Editeur.DtTeam.Rows(SI).Item("Chants")
            Editeur.ComboBoxPatternChants.SelectedIndex = Editeur.TableChants.Rows(tmp).Item("ID")
            AfficherAllListChants()
        Catch ex As Exception
            MsgBox("Select a slot before !")
        End Try
    End Sub
End Class
