' Loads a player database into a Windows form and lets the user list players by index, surname,
' nationality, club or position, with a minimum-age filter and a surname search. Clicking a load
' button checks for the Access file beside the application and starts BackgroundWorker1 to build a
' full DataSet. Meanwhile it fills ListView1 directly from the Players table over OLE DB. When the
' worker completes, DataSet1 and the shared vuetriee view are replaced, and each later listing
' builds a fresh DataView over DataSet1's first table. ComboBox1 picks the listing mode; for modes
' 2 to 4 ComboSelec is refilled with choices, and picking one rebuilds ListView1, ProgressBar1,
' Label13 and the OK field.
Imports System.Data.OleDb
Imports System.ComponentModel

Partial Public Class FIFAtoPES
    Inherits System.Windows.Forms.Form


#Region "Bouton Load DB"

    ''' <summary>
    ''' Handles both load buttons. It returns with a message when the file is missing; otherwise it
    ''' starts the background DataSet build and, on the form's thread, fills ListView1 with four
    ''' columns per player: surname, first name, nationality and player id. The sort routines below
    ''' add five columns instead: LastName, FirstName, Nationality, Club and Index.
    ''' </summary>
    Private Sub BtnLoadFMDatabase903_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnLoadFMDatabase903.Click, BtnLoadFMDatabase902.Click
        Dim PathToFile As String = System.Windows.Forms.Application.StartupPath & "\FIFA\bdd_fifa.mdb"
        If My.Computer.FileSystem.FileExists(PathToFile) Then
        Else
            MessageBox.Show("bdd_fifa.mdb file is missing !" & vbNewLine & "You have to download it on evo-web forum !", "File missing !", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' Jet 4.0 OLE DB connection string for the .mdb path, stored in the form field
        ' ParamConnexion before the worker is started and reused for the connection below.
        ParamConnexion = "Provider=Microsoft.Jet.OLEDB.4.0;Data source=" & PathToFile
        ' The worker runs alongside the reading below, and its result reaches DataSet1 only in
        ' RunWorkerCompleted, so until then the sort and search handlers still see the previous
        ' table.
        BackgroundWorker1.RunWorkerAsync()
        ListView1.Items.Clear()

        ' The dialog's OK button stays hidden until RunWorkerCompleted shows it together with
        ' "Done !".
        Dialog1.OK_Button.Visible = False
        Dialog1.Show()

        ' Chargement des joueurs dans la Listview
        Dim cn As New System.Data.OleDb.OleDbConnection(ParamConnexion)
        Dim cmd As OleDbCommand = cn.CreateCommand
        Dim cmd2 As OleDbCommand = cn.CreateCommand
        Dim cmd3 As OleDbCommand = cn.CreateCommand
        cmd.CommandText = "SELECT surname, firstname, nationality, playerid FROM Players"
        ' The count is read in a separate query so that the progress bar's Maximum is known before
        ' rows are added; with 500 players the bar advances one step per row up to 500.
        cmd2.CommandText = "SELECT COUNT(playerid) FROM Players"
        Try
            cn.Open()
        Catch ex As Exception
            MessageBox.Show((ex.Message))
            ' Leaving here does not stop the worker or close the dialog that were already started
            ' above.
            Exit Sub
        End Try

        Dim dr2 As OleDbDataReader = cmd.ExecuteReader

        Dim nbjoueurs As Integer
        nbjoueurs = CInt(cmd2.ExecuteScalar)

        ProgressBar1.Step = 1
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = 0

        Do While dr2.Read

            ' Maximum is reassigned on every pass with the same value; it only has to be set
            ' before the first PerformStep.
            ProgressBar1.Maximum = nbjoueurs

            ' Item indexes follow the column order of the SELECT, so Item(3) is the player id.
            Dim item As New ListViewItem(New String() {dr2.Item(0).ToString, dr2.Item(1).ToString, dr2.Item(2).ToString, dr2.Item(3).ToString})

            ListView1.Items.Add(item)

            ProgressBar1.PerformStep()
        Loop
        dr2.Close()
        cn.Close()

        ' The label shows the COUNT result, not the number of rows the reader actually returned.
        Label13.Text = CStr(nbjoueurs) & " players in list"

    End Sub

#End Region


#Region "Create DataSet"

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' The new DataSet goes to RunWorkerCompleted, which replaces DataSet1 on the form's
        ' thread, so no sort, filter or search reads it while it changes.
        Try
            e.Result = GenererDataSet903("select * from Players")
        Catch ex As Exception
            ' When the build throws, e.Result is left Nothing, which RunWorkerCompleted checks
            ' before replacing DataSet1.
            MessageBox.Show(ex.Message, "Erreur...")
        End Try

    End Sub

    ''' <summary>
    ''' Nothing is reported here, so the progress bar does not follow the background build.
    ''' </summary>
    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
    End Sub

    ''' <summary>
    ''' This runs on the thread that called RunWorkerAsync, so the dialog and DataSet1 can be
    ''' updated here.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' The old table is cleared before DataSet1 is replaced. If GenererDataSet903 threw,
        ' DataSet1 keeps that emptied table, so every view built from it afterwards is empty.
        DataSet1.Tables(0).Clear()
        If e.Result IsNot Nothing Then DataSet1 = CType(e.Result, DataSet)
        ' vuetriee is rebuilt over the new table, so it does not keep pointing at rows of the
        ' replaced DataSet; the grid below is bound to that same table object.
        vuetriee = New DataView(DataSet1.Tables(0))
        Show_Tables.DataGridView1.DataSource = DataSet1.Tables(0)
        Dialog1.Label1.Text = "Done !"
        Dialog1.OK_Button.Visible = True
    End Sub

#End Region


#Region "Sort players"

    ' Recherche Joueur en fonction du mode de tri ou de la position
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Before a database is loaded, DataSet1's table has no player columns to sort or filter.
        If Not DataSet1.Tables(0).Columns.Contains("LastName") Then Exit Sub
        ' Modes 0 and 1 list players at once and disable ComboSelec. Modes 2 to 4 clear and refill
        ' ComboSelec, which resets its index to -1. Setting the index to 0 afterwards then raises
        ' ComboSelec_SelectedIndexChanged, which produces the first listing.
        Dim SelectedIndex As Integer = ComboBox1.SelectedIndex
        Select Case SelectedIndex
            Case 0 ' Tri par index
                ComboSelec.Enabled = False
                TriJoueursParIndex()
            Case 1 ' Affichage par ordre alphabétique
                ComboSelec.Enabled = False
                TriJoueursParOrdreAlpha()
            Case 2 ' Affichage par nationalité
                ComboSelec.Enabled = True
                ComboSelec.Items.Clear()
                AfficherNationalites()
                ComboSelec.SelectedIndex = 0

            Case 3 ' Affichage par équipe
                ComboSelec.Enabled = True
                ComboSelec.Items.Clear()
                AfficherEquipes()
                ' Label6 reports "ok !" only when the editor form's ComboBox1 is at index 3; any
                ' other index shows the warning.
                Dim SelectedIndexEditor As Integer = Editeur.ComboBox1.SelectedIndex

                Select Case SelectedIndexEditor
                    Case 3 ' AFFICHAGE PAR EQUIPES OK
                        Label6.Text = "ok !"
                    Case Else
                        Label6.Text = "You have to filter by Teams in editor !"
                End Select
                ComboSelec.SelectedIndex = 0

            Case 4 ' Affichage par position
                ComboSelec.Enabled = True
                ComboSelec.Items.Clear()
                AfficherPositionComboSelec()
                ComboSelec.SelectedIndex = 0


        End Select
    End Sub
    ''' <summary>
    ''' Dispatches on ComboBox1's mode rather than on ComboSelec's index, and does nothing in modes
    ''' 0 and 1.
    ''' </summary>
    Private Sub ComboSelec_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboSelec.SelectedIndexChanged
        Dim SelectedIndex As Integer = ComboBox1.SelectedIndex
        Select Case SelectedIndex
            Case 2
                TriJoueursParNationalite()
            Case 3
                TriJoueursParEquipe()

                ' The editor check is repeated here so that Label6 is refreshed each time a club
                ' is picked.
                Dim SelectedIndexEditor As Integer = Editeur.ComboBox1.SelectedIndex
                Select Case SelectedIndexEditor
                    Case 3 ' AFFICHAGE PAR EQUIPES OK
                        Label6.Text = "ok !"
                    Case Else
                        Label6.Text = "You have to filter by Teams in editor !"
                End Select


            Case 4
                TriJoueursParPosition()
        End Select
    End Sub

    ''' <summary>
    ''' Lists every player older than the spinner value, sorted by Index. Checkboxes and team import
    ''' are turned off, and the count is shown in Label13.
    ''' </summary>
    Sub TriJoueursParIndex()
        ' Vide liste et stocke Age
        CheckBoxSelectAll.Enabled = False
        ButtonImportTeam.Enabled = False
        ListView1.CheckBoxes = False
        ListView1.Items.Clear()
        vuetriee = New DataView(DataSet1.Tables(0))
        Dim agemini As String = NUDMinimumAge.Value.ToString
        vuetriee.Sort = "Index ASC"
        ' The spinner value goes into a quoted literal: with 18 the filter reads "Age >  '18' ".
        ' The test is strictly greater-than, so a row equal to the spinner value is left out.
        vuetriee.RowFilter = "Age >  '" & agemini & "' "

        ProgressBar1.Step = 1
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = 0
        Dim totaljoueurs As Integer
        totaljoueurs = vuetriee.Count
        Dim i As Integer
        For i = 0 To totaljoueurs - 1
            ProgressBar1.Maximum = totaljoueurs
            Dim item As New ListViewItem()
            item.Text = vuetriee(i).Item("LastName").ToString
            item.SubItems.Add(vuetriee(i).Item("FirstName").ToString)
            item.SubItems.Add(vuetriee(i).Item("Nationality").ToString)
            item.SubItems.Add(vuetriee(i).Item("Club").ToString)
            item.SubItems.Add(vuetriee(i).Item("Index").ToString)

            ListView1.Items.Add(item)
            ProgressBar1.PerformStep()
        Next
        Label13.Text = CStr(totaljoueurs) & " players in list"

        ' OK is 0 for listings without checkboxes; only TriJoueursParEquipe sets it to 1.
        OK = 0
    End Sub

    ''' <summary>
    ''' Same steps as TriJoueursParIndex, but the view is sorted by LastName.
    ''' </summary>
    Private Sub TriJoueursParOrdreAlpha()
        ' Vide liste et stocke Age
        CheckBoxSelectAll.Enabled = False
        ButtonImportTeam.Enabled = False
        ListView1.CheckBoxes = False
        ListView1.Items.Clear()
        vuetriee = New DataView(DataSet1.Tables(0))
        Dim agemini As String = NUDMinimumAge.Value.ToString
        vuetriee.Sort = "LastName ASC"
        vuetriee.RowFilter = "Age >  '" & agemini & "' "

        ProgressBar1.Step = 1
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = 0
        Dim totaljoueurs As Integer
        totaljoueurs = vuetriee.Count
        Dim i As Integer
        For i = 0 To totaljoueurs - 1
            ProgressBar1.Maximum = totaljoueurs
            Dim item As New ListViewItem()
            item.Text = vuetriee(i).Item("LastName").ToString
            item.SubItems.Add(vuetriee(i).Item("FirstName").ToString)
            item.SubItems.Add(vuetriee(i).Item("Nationality").ToString)
            item.SubItems.Add(vuetriee(i).Item("Club").ToString)
            item.SubItems.Add(vuetriee(i).Item("Index").ToString)
            ListView1.Items.Add(item)
            ProgressBar1.PerformStep()
        Next
        Label13.Text = CStr(totaljoueurs) & " players in list"

        OK = 0
    End Sub

    ''' <summary>
    ''' Collects distinct nationalities. After sorting, a value is added only when it differs from
    ''' the previous row's, so "ARG", "ARG", "BRA" adds ARG and then BRA. Nationality2 is unset at i
    ''' = 0, but OrElse skips that comparison there. No age filter is applied, so every nationality
    ''' in the table appears.
    ''' </summary>
    Private Sub AfficherNationalites()
        ComboSelec.Items.Clear()
        vuetriee3 = New DataView(DataSet1.Tables(0))
        vuetriee3.Sort = "Nationality ASC"

        Dim Nationality, Nationality2 As String

        Dim totaljoueurs As Integer
        totaljoueurs = vuetriee3.Count
        Dim i As Integer
        For i = 0 To totaljoueurs - 1
            Nationality = vuetriee3(i).Item("Nationality").ToString
            If i > 0 Then
                Nationality2 = vuetriee3(i - 1).Item("Nationality").ToString
            End If
            If i = 0 OrElse Nationality <> Nationality2 Then
                ComboSelec.Items.Add(vuetriee3(i).Item("Nationality").ToString)
            End If

        Next

    End Sub

    ''' <summary>
    ''' Same adjacent-duplicate pass as AfficherNationalites, applied to the Club column of a view
    ''' sorted by club.
    ''' </summary>
    Private Sub AfficherEquipes()
        ComboSelec.Items.Clear()
        vuetriee2 = New DataView(DataSet1.Tables(0))
        vuetriee2.Sort = "Club ASC"

        Dim Equipe, Equipe2 As String

        Dim totaljoueurs As Integer
        totaljoueurs = vuetriee2.Count
        Dim i As Integer
        For i = 0 To totaljoueurs - 1
            Equipe = vuetriee2(i).Item("Club").ToString
            If i > 0 Then
                Equipe2 = vuetriee2(i - 1).Item("Club").ToString
            End If
            If i = 0 OrElse Equipe <> Equipe2 Then
                ComboSelec.Items.Add(vuetriee2(i).Item("Club").ToString)
            End If

        Next

    End Sub

    ''' <summary>
    ''' Fixed position codes. Each must match a Case in TriJoueursParPosition, because an unmatched
    ''' code leaves that view with no filter at all.
    ''' </summary>
    Private Sub AfficherPositionComboSelec()
        ComboSelec.Items.Clear()
        ComboSelec.Items.Add("GK")
        ComboSelec.Items.Add("SW")
        ComboSelec.Items.Add("DL")
        ComboSelec.Items.Add("DC")
        ComboSelec.Items.Add("DR")
        ComboSelec.Items.Add("DM")
        ComboSelec.Items.Add("WBL")
        ComboSelec.Items.Add("WBR")
        ComboSelec.Items.Add("ML")
        ComboSelec.Items.Add("MC")
        ComboSelec.Items.Add("MR")
        ComboSelec.Items.Add("AML")
        ComboSelec.Items.Add("AMC")
        ComboSelec.Items.Add("AMR")
        ComboSelec.Items.Add("ST")
        ComboSelec.Items.Add("FR")


    End Sub

    ''' <summary>
    ''' Unlike the other listings, this one applies no minimum-age condition.
    ''' </summary>
    Private Sub TriJoueursParNationalite()

        ' Vide liste et stocke Nationalite
        CheckBoxSelectAll.Enabled = False
        ButtonImportTeam.Enabled = False
        ListView1.CheckBoxes = False
        ListView1.Items.Clear()
        Dim NationalitéChoisie As String = ComboSelec.SelectedItem.ToString

        vuetriee = New DataView(DataSet1.Tables(0))
        vuetriee.Sort = "Nationality ASC"
        ' Doubling single quotes keeps the value a valid filter literal: d'Ivoire becomes
        ' d''Ivoire.
        vuetriee.RowFilter = "Nationality =  '" & Replace(NationalitéChoisie, "'", "''") & "' "
        ' Only this last Sort takes effect, because the Nationality sort above is overwritten
        ' before the view is read.
        vuetriee.Sort = "LastName ASC"

        ProgressBar1.Step = 1
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = 0

        Dim totaljoueurs As Integer
        totaljoueurs = vuetriee.Count

        Dim i As Integer
        For i = 0 To totaljoueurs - 1

            ProgressBar1.Maximum = totaljoueurs

            Dim item As New ListViewItem()
            item.Text = vuetriee(i).Item("LastName").ToString
            item.SubItems.Add(vuetriee(i).Item("FirstName").ToString)
            item.SubItems.Add(vuetriee(i).Item("Nationality").ToString)
            item.SubItems.Add(vuetriee(i).Item("Club").ToString)
            item.SubItems.Add(vuetriee(i).Item("Index").ToString)
            ListView1.Items.Add(item)
            ProgressBar1.PerformStep()
        Next
        Label13.Text = CStr(totaljoueurs) & " players in list"

        OK = 0
    End Sub

    ''' <summary>
    ''' The only listing that enables checkboxes, Select All and team import, and the only one that
    ''' sets OK to 1.
    ''' </summary>
    Private Sub TriJoueursParEquipe()
        CheckBoxSelectAll.Enabled = True
        ButtonImportTeam.Enabled = True
        ListView1.CheckBoxes = True

        ' Vide liste et stocke Club
        ListView1.Items.Clear()
        Dim EquipeChoisie As String = ComboSelec.SelectedItem.ToString

        Dim AgeMini As String = NUDMinimumAge.Value.ToString ' Restriction de l'affichage à l'age minimum des joueurs

        vuetriee = New DataView(DataSet1.Tables(0))
        vuetriee.Sort = "Club ASC"
        ' Club and age conditions are combined with And, and the club name is quote-escaped as in
        ' the nationality filter.
        vuetriee.RowFilter = "Club =  '" & Replace(EquipeChoisie, "'", "''") & "' And Age >  '" & AgeMini & "' "
        vuetriee.Sort = "LastName ASC"

        ProgressBar1.Step = 1
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = 0

        Dim totaljoueurs As Integer
        totaljoueurs = vuetriee.Count

        Dim i As Integer
        For i = 0 To totaljoueurs - 1

            ProgressBar1.Maximum = totaljoueurs

            Dim item As New ListViewItem()
            item.Text = vuetriee(i).Item("LastName").ToString
            item.SubItems.Add(vuetriee(i).Item("FirstName").ToString)
            item.SubItems.Add(vuetriee(i).Item("Nationality").ToString)
            item.SubItems.Add(vuetriee(i).Item("Club").ToString)
            item.SubItems.Add(vuetriee(i).Item("Index").ToString)
            ListView1.Items.Add(item)
            ProgressBar1.PerformStep()
        Next
        Label13.Text = CStr(totaljoueurs) & " players in list"

        OK = 1
    End Sub

    ''' <summary>
    ''' Lists players whose column for the chosen position code equals 20 and who are older than the
    ''' spinner value, sorted by surname.
    ''' </summary>
    Private Sub TriJoueursParPosition()
        CheckBoxSelectAll.Enabled = False
        ButtonImportTeam.Enabled = False
        ListView1.CheckBoxes = False
        ListView1.Items.Clear()
        Dim EquipeChoisie As String = ComboSelec.SelectedItem.ToString
        Dim AgeMini As String = NUDMinimumAge.Value.ToString ' Restriction de l'affichage à l'age minimum des joueurs
        vuetriee = New DataView(DataSet1.Tables(0))

        ' Each code maps to exactly one column tested against 20, plus the same age condition used
        ' elsewhere.
        Select Case ComboSelec.SelectedItem.ToString
            Case "GK"
                vuetriee.RowFilter = "Goalkeeper = 20 And Age >  '" & AgeMini & "' "
            Case "SW"
                vuetriee.RowFilter = "Sweeper = 20 And Age >  '" & AgeMini & "' "
            Case "DL"
                vuetriee.RowFilter = "DefenderLeft = 20 And Age >  '" & AgeMini & "' "
            Case "DC"
                vuetriee.RowFilter = "DefenderCentral = 20 And Age >  '" & AgeMini & "' "
            Case "DR"
                vuetriee.RowFilter = "DefenderRight = 20 And Age >  '" & AgeMini & "' "
            Case "DM"
                vuetriee.RowFilter = "DefensiveMidfielderCentral = 20 And Age >  '" & AgeMini & "' "
            Case "WBL"
                vuetriee.RowFilter = "WingBackLeft = 20 And Age >  '" & AgeMini & "' "
            Case "WBR"
                vuetriee.RowFilter = "WingBackRight = 20 And Age >  '" & AgeMini & "' "
            Case "ML"
                vuetriee.RowFilter = "MidfielderLeft = 20 And Age >  '" & AgeMini & "' "
            Case "MC"
                vuetriee.RowFilter = "MidfielderCentral = 20 And Age >  '" & AgeMini & "' "
            Case "MR"
                vuetriee.RowFilter = "MidfielderRight = 20 And Age >  '" & AgeMini & "' "
            Case "AML"
                vuetriee.RowFilter = "AttackingMidLeft = 20 And Age >  '" & AgeMini & "' "
            Case "AMC"
                vuetriee.RowFilter = "AttackingMidCentral = 20 And Age >  '" & AgeMini & "' "
            Case "AMR"
                vuetriee.RowFilter = "AttackingMidRight = 20 And Age >  '" & AgeMini & "' "
            Case "ST"
                vuetriee.RowFilter = "AttackerCentral = 20 And Age >  '" & AgeMini & "' "
            Case "FR"
                vuetriee.RowFilter = "FreeRole = 20 And Age >  '" & AgeMini & "' "


        End Select

        vuetriee.Sort = "LastName ASC"

        ProgressBar1.Step = 1
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = 0
        Dim totaljoueurs As Integer
        totaljoueurs = vuetriee.Count
        Dim i As Integer
        For i = 0 To totaljoueurs - 1
            ProgressBar1.Maximum = totaljoueurs
            Dim item As New ListViewItem()
            item.Text = vuetriee(i).Item("LastName").ToString
            item.SubItems.Add(vuetriee(i).Item("FirstName").ToString)
            item.SubItems.Add(vuetriee(i).Item("Nationality").ToString)
            item.SubItems.Add(vuetriee(i).Item("Club").ToString)
            item.SubItems.Add(vuetriee(i).Item("Index").ToString)
            ListView1.Items.Add(item)
            ProgressBar1.PerformStep()
        Next
        Label13.Text = CStr(totaljoueurs) & " players in list"

        OK = 0
    End Sub

    ''' <summary>
    ''' Re-runs the current mode's listing so that a new minimum age takes effect at once. Mode 2
    ''' has no age condition, so its list comes back unchanged.
    ''' </summary>
    Private Sub NUDMinimumAge_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NUDMinimumAge.ValueChanged
        If Not DataSet1.Tables(0).Columns.Contains("LastName") Then Exit Sub
        Select Case ComboBox1.SelectedIndex
            Case 0
                TriJoueursParIndex()
            Case 1
                TriJoueursParOrdreAlpha()
            Case 2
                TriJoueursParNationalite()
            Case 3
                TriJoueursParEquipe()
            Case 4
                TriJoueursParPosition()
        End Select
    End Sub

    ''' <summary>
    ''' Search ignores the current mode and the age spinner, and it leaves the checkbox state, the
    ''' import button and OK as they were. Label13 shows the bare count without its usual text.
    ''' </summary>
    Private Sub ButtonSearch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonSearch.Click
        If Not DataSet1.Tables(0).Columns.Contains("LastName") Then Exit Sub
        ListView1.Items.Clear()
        Dim Recherche As String = TextBoxName3.Text
        vuetriee = New DataView(DataSet1.Tables(0))
        vuetriee.Sort = "LastName ASC"
        ' LIKE adds no wildcards here, so a plain entry must match the whole surname; typing Sm*
        ' or Sm% matches Smith. The entry is quote-escaped like the other filters.
        vuetriee.RowFilter = "LastName LIKE  '" & Replace(Recherche, "'", "''") & "' "

        ProgressBar1.Step = 1
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = 0
        Dim totaljoueurs As Integer
        totaljoueurs = vuetriee.Count
        Dim i As Integer
        For i = 0 To totaljoueurs - 1
            ProgressBar1.Maximum = totaljoueurs
            Dim item As New ListViewItem()
            item.Text = vuetriee(i).Item("LastName").ToString
            item.SubItems.Add(vuetriee(i).Item("FirstName").ToString)
            item.SubItems.Add(vuetriee(i).Item("Nationality").ToString)
            item.SubItems.Add(vuetriee(i).Item("Club").ToString)
            item.SubItems.Add(vuetriee(i).Item("Index").ToString)
            ListView1.Items.Add(item)
            ProgressBar1.PerformStep()
        Next
        Label13.Text = CStr(totaljoueurs)

    End Sub

#End Region

End Class
