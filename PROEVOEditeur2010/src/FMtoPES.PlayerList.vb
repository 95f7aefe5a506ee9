' Loads a player table from a chosen .mdb file over OleDb and lets the user list, sort and filter
' those players in ListView1. A load click does two things at once: it starts BackgroundWorker1,
' which builds the DataSet that all later sorting and filtering reads, and it fills ListView1
' directly through its own data reader. When the worker completes, DataSet1 is replaced and the
' shared view fields vuetriee, vuetriee2 and vuetriee3 are rebuilt from its first table. ComboBox1
' chooses the listing mode, ComboSelec chooses the nationality, club or position inside that mode,
' and NUDMinimumAge re-runs whichever listing is active.
Imports System.Data.OleDb
Imports System.ComponentModel

Partial Public Class FMtoPES
    Inherits System.Windows.Forms.Form


#Region "FM"
    ''' <summary>
    ''' Puts the converter version from ModuleBase into the window title.
    ''' </summary>
    Private Sub FMtoPES_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "PEES | FM to PES Converter " & ModuleBase.FMTOPES_Converter_Version
    End Sub

 'FM09DB 901 :
 Private Sub BtnLoadFMDatabase903_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLoadFMDatabase903.Click, BtnLoadFMDatabase902.Click


        ' The 9.0.3 file is the default path, and only a click on the 9.0.2 button swaps it, since
        ' one handler serves both buttons.
        Dim FM903database As String
        FM903database = Application.StartupPath & "\FM09\FM09DB9.0.3.mdb"
        If sender Is BtnLoadFMDatabase902 Then FM903database = Application.StartupPath & "\FM09\FM09DB9.0.2.mdb"

        ' Loading stops here with a message when the chosen .mdb is absent, before any connection
        ' or worker is started.
        If My.Computer.FileSystem.FileExists(FM903database) Then

        Else
            MessageBox.Show(IO.Path.GetFileName(FM903database) & " file is missing !" & vbCrLf & _
                "You have to download it on evo-web forum !", _
                "File missing !", _
                MessageBoxButtons.OK, _
                MessageBoxIcon.Information)

            Exit Sub
        End If

        ' The worker reads DataSet1's rows on a background thread while the loop below fills ListView1
        ' through its own reader, so the same file is opened by two connections at once.
        ParamConnexion = "Provider=Microsoft.Jet.OLEDB.4.0;Data source=" & FM903database
        BackgroundWorker1.RunWorkerAsync()

 
        ' The list is emptied first so that rows from an earlier load are not kept.
        ListView1.Items.Clear()

        ' The dialog's OK button stays hidden until RunWorkerCompleted shows it, so it only
        ' appears once the DataSet is ready.
        Dialog1.OK_Button.Visible = False
        Dialog1.Show()


        Dim maxindex As Integer


        ' * INFO : http://www.databasedev.co.uk/vb_db_connection.html 


        Dim connection As New Data.OleDb.OleDbConnection(ParamConnexion)

        ' This second command counts rows, and the loop below uses that count as the progress bar
        ' maximum and the label total.
        Dim read_data As Data.OleDb.OleDbCommand = connection.CreateCommand()

        Dim maxline As Data.OleDb.OleDbCommand = connection.CreateCommand()
        read_data.CommandText = "SELECT LastName, FirstName, Nationality, Club, Index FROM FM09DB"

        maxline.CommandText = "SELECT COUNT(Index) FROM FM09DB"


        Dim myReader As OleDbDataReader
        Try
            ' A failed open shows the error and leaves this handler, but the worker started above
            ' keeps running on its own connection.
            connection.Open()


        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        myReader = read_data.ExecuteReader()


        ' COUNT(Index) counts only rows with a non-null Index, so the label total can differ from
        ' the number of rows the reader returns.
        maxindex = CInt(maxline.ExecuteScalar)

        ProgressBar1.Step = 1
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = 0



        Dim newItem As ListViewItem
        Dim sp As String()


        While myReader.Read
            ' The maximum is set again on every pass and is always the same count, so PerformStep
            ' moves the bar one unit per row.
            ProgressBar1.Maximum = maxindex

            ' Column order follows the SELECT: LastName, FirstName, Nationality, Club, Index,
            ' which matches the subitem order that every listing routine below uses.
            sp = New String() {myReader(0).ToString, myReader(1).ToString, _
                               myReader(2).ToString, myReader(3).ToString, myReader(4).ToString}

            newItem = New ListViewItem(sp)

            ListView1.Items.Add(newItem)


            ProgressBar1.PerformStep()
        End While

        myReader.Close()
        connection.Close()
        ' The label shows the COUNT result, not the number of items that were actually added.
        Label13.Text = maxindex & " players in list"

    End Sub

    ''' <summary>
    ''' Runs on the worker thread, and its only output is e.Result, which RunWorkerCompleted reads.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try

            ' The sort, filter and search routines all build their views from DataSet1.Tables(0),
            ' so they see the database only after RunWorkerCompleted, on the form's thread, has
            ' replaced DataSet1 with this result.
            e.Result = GenererDataSet903("select * from FM09DB")


        Catch ex As Exception
            ' Because the exception is caught, e.Result stays Nothing and RunWorkerCompleted keeps
            ' the existing DataSet1.
            MessageBox.Show(ex.Message, "Erreur...")
        End Try
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged

    End Sub

    ''' <summary>
    ''' Runs on the form's thread after DoWork, so DataSet1 and the controls can be touched here
    ''' without marshalling.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' The old table is cleared before the check, so a failed load leaves an empty table rather
        ' than the previous data.
        DataSet1.Tables(0).Clear()
        If e.Result IsNot Nothing Then DataSet1 = CType(e.Result, DataSet)

        '(cette DataView sert à gérer les tris )
        vuetriee = New DataView(DataSet1.Tables(0))

        ' Show_Tables' grid is bound to the same table, so it shows whatever DataSet1 now holds.
        Show_Tables.DataGridView1.DataSource = DataSet1.Tables(0)
        Dialog1.Label1.Text = "Done !"
        Dialog1.OK_Button.Visible = True
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Before a database is loaded, DataSet1's table has no player columns to sort or filter.
        If Not DataSet1.Tables(0).Columns.Contains("LastName") Then Exit Sub

        ' The index selects the listing mode. Modes 0 and 1 list straight away, while modes 2 to 4
        ' fill ComboSelec and let its own handler do the listing.
        Select Case ComboBox1.SelectedIndex

            Case 0 'Sort by index ID

                'Players by levels "index"
                ComboSelec.Enabled = False

                TriJoueursParIndex()
            Case 1 'Sort A-Z

                ComboSelec.Enabled = False
                TriJoueursParOrdreAlpha()
            Case 2 ' Sort by Nationality
                ComboSelec.Enabled = True
                ComboSelec.Items.Clear()


                AfficherNationalites()


                ' Setting the index to 0 raises ComboSelec_SelectedIndexChanged, which lists the
                ' first nationality in the combo.
                ComboSelec.SelectedIndex = 0

            Case 3

                ComboSelec.Enabled = True
                ComboSelec.Items.Clear()


                AfficherEquipes()

                ''''''''''''''''''''''''''
                ''''''' SECURITY '''''''''
                ''''''''''''''''''''''''''

                Dim TeamsComboSelectorIndex As Integer

                ' Label6 only shows a message based on the editor's filter mode; the listing still
                ' goes ahead either way.
                TeamsComboSelectorIndex = Editeur.ComboBox1.SelectedIndex

                If TeamsComboSelectorIndex = 3 Then
                    Label6.Text = "ok !"
                Else
                    Label6.Text = "You have to filter by Teams in editor !"
                End If
                ' As in mode 2, this selection fires ComboSelec's handler, which lists the first
                ' club.
                ComboSelec.SelectedIndex = 0


            Case 4

                ComboSelec.Enabled = True
                ComboSelec.Items.Clear()


                AfficherPositionComboSelec()

                ComboSelec.SelectedIndex = 0

        End Select

    End Sub

    ''' <summary>
    ''' The mode in ComboBox1 decides how the ComboSelec value is read: as a nationality, a club or
    ''' a position code.
    ''' </summary>
    Private Sub ComboSelec_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboSelec.SelectedIndexChanged
        Select Case ComboBox1.SelectedIndex

            Case 2 ' Sort by Nationality

                TriJoueursParNationalite()

            Case 3 'Sort by Team
                TriJoueursParEquipe()


                ''''''''''''''''''''''''''
                ''''''' SECURITY '''''''''
                ''''''''''''''''''''''''''

                Dim TeamsComboSelectorIndex As Integer

                ' Same check as in ComboBox1's handler, repeated so Label6 stays current whenever
                ' a different club is picked.
                TeamsComboSelectorIndex = Editeur.ComboBox1.SelectedIndex

                If TeamsComboSelectorIndex = 3 Then
                    Label6.Text = "ok !"
                Else
                    Label6.Text = "You have to filter by Teams in editor !"
                End If

            Case 4 'Sort by postion

                TriJoueursParPosition()

        End Select
    End Sub

    ''' <summary>
    ''' Rebuilds the list sorted by Index. Checkboxes and the team import button are turned off
    ''' because they apply only to the club listing.
    ''' </summary>
    Public Sub TriJoueursParIndex()
        CheckBoxSelectAll.Enabled = False
        ButtonImportTeam.Enabled = False
        ListView1.CheckBoxes = False

        ListView1.Items.Clear()


        ' The spinner value is turned into text so it can be spliced into the RowFilter
        ' expression.
        Dim MinimumAge As String = NUDMinimumAge.Value.ToString

        vuetriee = New DataView(DataSet1.Tables(0)) 'cette DataView sert à gérer les tris 
        vuetriee.Sort = "Index ASC"


        ' The comparison is strict, so with the spinner at 17 a row with Age 17 is dropped and a
        ' row with Age 18 is kept.
        vuetriee.RowFilter = "Age >  '" & MinimumAge & "' "


        ProgressBar1.Step = 1
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = 0

        Dim fin As Integer, i As Integer

        ' Count is taken after the filter, so the loop and the label cover only the rows that
        ' pass.
        fin = vuetriee.Count

        For i = 0 To fin - 1

            ProgressBar1.Maximum = fin

            Dim newItem As New ListViewItem
            newItem.Text = vuetriee(i)("LastName").ToString
            newItem.SubItems.Add(vuetriee(i)("FirstName").ToString)
            newItem.SubItems.Add(vuetriee(i)("Nationality").ToString)
            newItem.SubItems.Add(vuetriee(i)("Club").ToString)
            newItem.SubItems.Add(vuetriee(i)("Index").ToString)


            ListView1.Items.Add(newItem)

            ProgressBar1.PerformStep()
        Next

        Label13.Text = fin & " players in list"
        ' OK is set to 0 by every listing routine except the club listing, which sets it to 1.
        OK = 0
    End Sub
    ''' <summary>
    ''' Same flow as the index listing, but sorted by last name.
    ''' </summary>
    Private Sub TriJoueursParOrdreAlpha()

        CheckBoxSelectAll.Enabled = False
        ButtonImportTeam.Enabled = False
        ListView1.CheckBoxes = False
        ListView1.Items.Clear()

        Dim MinimumAge As String = NUDMinimumAge.Value.ToString
        vuetriee = New DataView(DataSet1.Tables(0)) 'cette DataView sert à gérer les tris 
        vuetriee.Sort = "LastName ASC"

        'TRI PAR NOM DE FAMILLE

        vuetriee.RowFilter = "Age >  '" & MinimumAge & "' "


        ProgressBar1.Step = 1
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = 0

     

        Dim fin As Integer, i As Integer

        fin = vuetriee.Count

        For i = 0 To fin - 1

            ProgressBar1.Maximum = fin

            Dim newItem As New ListViewItem
            newItem.Text = vuetriee(i)("LastName").ToString
            newItem.SubItems.Add(vuetriee(i)("FirstName").ToString)
            newItem.SubItems.Add(vuetriee(i)("Nationality").ToString)
            newItem.SubItems.Add(vuetriee(i)("Club").ToString)
            newItem.SubItems.Add(vuetriee(i)("Index").ToString)


            ListView1.Items.Add(newItem)

            ProgressBar1.PerformStep()
        Next


        Label13.Text = fin & " players in list"
        OK = 0
    End Sub

    ''' <summary>
    ''' Fills ComboSelec with each distinct nationality. No age filter is applied here, so the whole
    ''' table is scanned.
    ''' </summary>
    Private Sub AfficherNationalites()

        ComboSelec.Items.Clear()

        vuetriee3 = New DataView(DataSet1.Tables(0)) 'cette DataView sert à gérer les tris 
        vuetriee3.Sort = "Nationality ASC"

        Dim fin As Integer, i As Integer

        fin = vuetriee3.Count

        For i = 0 To fin - 1

            ' Sorting puts equal values next to each other, so comparing each row with the one
            ' before it adds each value once; sorted A, A, B gives the items A and B.
            If i = 0 OrElse Not vuetriee3(i)("Nationality").ToString = vuetriee3(i - 1)("Nationality").ToString Then
                ComboSelec.Items.Add(vuetriee3(i)("Nationality").ToString)
            End If

        Next

    End Sub

    ''' <summary>
    ''' Builds the distinct club list the same way as the nationality list, by comparing each sorted
    ''' row with the one before it.
    ''' </summary>
    Private Sub AfficherEquipes()

        ComboSelec.Items.Clear()

        vuetriee2 = New DataView(DataSet1.Tables(0)) 'cette DataView sert à gérer les tris 
        vuetriee2.Sort = "Club ASC"

        Dim fin As Integer, i As Integer

        fin = vuetriee2.Count

        For i = 0 To fin - 1

            If i = 0 OrElse Not vuetriee2(i)("Club").ToString = vuetriee2(i - 1)("Club").ToString Then
                ComboSelec.Items.Add(vuetriee2(i)("Club").ToString)



            End If

        Next 
    End Sub

    ''' <summary>
    ''' Fills ComboSelec with fixed position codes, and TriJoueursParPosition maps each code to a
    ''' rating column.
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
    ''' Lists the players of the selected nationality. Unlike the other listings it applies no
    ''' minimum-age filter.
    ''' </summary>
    Private Sub TriJoueursParNationalite()

        CheckBoxSelectAll.Enabled = False
        ButtonImportTeam.Enabled = False
        ListView1.CheckBoxes = False
        ListView1.Items.Clear()

        Dim Nationality As String = ComboSelec.SelectedItem.ToString



        vuetriee = New DataView(DataSet1.Tables(0)) 'cette DataView sert à gérer les tris 
        vuetriee.Sort = "Nationality ASC"


        ' Single quotes are doubled so the value stays one literal inside the filter; Côte
        ' d'Ivoire becomes 'Côte d''Ivoire'.
        vuetriee.RowFilter = "Nationality =  '" & Replace(Nationality, "'", "''") & "' "

        ' This Sort replaces the earlier one, so rows are shown in last-name order.
        vuetriee.Sort = "LastName ASC"
        'TRI PAR NOM DE FAMILLE

        ProgressBar1.Step = 1
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = 0

     
        Dim fin As Integer, i As Integer

        fin = vuetriee.Count

        For i = 0 To fin - 1

            ProgressBar1.Maximum = fin

            Dim newItem As New ListViewItem
            newItem.Text = vuetriee(i)("LastName").ToString
            newItem.SubItems.Add(vuetriee(i)("FirstName").ToString)
            newItem.SubItems.Add(vuetriee(i)("Nationality").ToString)
            newItem.SubItems.Add(vuetriee(i)("Club").ToString)
            newItem.SubItems.Add(vuetriee(i)("Index").ToString)


            ListView1.Items.Add(newItem)

            ProgressBar1.PerformStep()
        Next

        Label13.Text = fin & " players in list"
        OK = 0
    End Sub

    ''' <summary>
    ''' The only listing that turns on checkboxes, select-all and team import, so players can be
    ''' ticked for import.
    ''' </summary>
    Private Sub TriJoueursParEquipe()

        CheckBoxSelectAll.Enabled = True

        ButtonImportTeam.Enabled = True
        ListView1.CheckBoxes = True
        ListView1.Items.Clear()

        Dim Equipe As String = ComboSelec.SelectedItem.ToString
        Dim MinimumAge As String = NUDMinimumAge.Value.ToString

        vuetriee = New DataView(DataSet1.Tables(0)) 'cette DataView sert à gérer les tris 
        vuetriee.Sort = "Club ASC"


        ' The club is escaped like the nationality, and the age test is combined with it, so both
        ' conditions must hold.
        vuetriee.RowFilter = "Club =  '" & Replace(Equipe, "'", "''") & "' And Age >  '" & MinimumAge & "' "

        vuetriee.Sort = "LastName ASC"
        'TRI PAR NOM DE FAMILLE

        ProgressBar1.Step = 1
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = 0
        Dim fin As Integer, i As Integer

        fin = vuetriee.Count

        For i = 0 To fin - 1

            ProgressBar1.Maximum = fin

            Dim newItem As New ListViewItem
            newItem.Text = vuetriee(i)("LastName").ToString
            newItem.SubItems.Add(vuetriee(i)("FirstName").ToString)
            newItem.SubItems.Add(vuetriee(i)("Nationality").ToString)
            newItem.SubItems.Add(vuetriee(i)("Club").ToString)
            newItem.SubItems.Add(vuetriee(i)("Index").ToString)


            ListView1.Items.Add(newItem)

            ProgressBar1.PerformStep()
        Next

        Label13.Text = fin & " players in list"
        ' Set to 1 only here, marking that the current list came from the club listing.
        OK = 1
    End Sub

    ''' <summary>
    ''' Lists players whose rating column for the chosen position code equals 20 and who are older
    ''' than the spinner value. The Equipe variable here holds the position code.
    ''' </summary>
    Private Sub TriJoueursParPosition()

        CheckBoxSelectAll.Enabled = False
        ButtonImportTeam.Enabled = False
        ListView1.CheckBoxes = False
        ListView1.Items.Clear()

        Dim Equipe As String = ComboSelec.SelectedItem.ToString
        Dim MinimumAge As String = NUDMinimumAge.Value.ToString


        vuetriee = New DataView(DataSet1.Tables(0)) 'cette DataView sert à gérer les tris 

        ' Each code maps to one column name. A code outside these cases leaves RowFilter empty, so
        ' every row would be listed.
        Select Case ComboSelec.SelectedItem.ToString
            Case = "GK"
                vuetriee.RowFilter = "Goalkeeper = 20 And Age >  '" & MinimumAge & "' "
            Case = "SW"
                vuetriee.RowFilter = "Sweeper = 20 And Age >  '" & MinimumAge & "' "
            Case = "DL"
                vuetriee.RowFilter = "DefenderLeft = 20 And Age >  '" & MinimumAge & "' "
            Case = "DC"
                vuetriee.RowFilter = "DefenderCentral = 20 And Age >  '" & MinimumAge & "' "
            Case = "DR"
                vuetriee.RowFilter = "DefenderRight = 20 And Age >  '" & MinimumAge & "' "
            Case = "DM"
                vuetriee.RowFilter = "DefensiveMidfielderCentral = 20 And Age >  '" & MinimumAge & "' "
            Case = "WBL"
                vuetriee.RowFilter = "WingBackLeft = 20 And Age >  '" & MinimumAge & "' "
            Case = "WBR"
                vuetriee.RowFilter = "WingBackRight = 20 And Age >  '" & MinimumAge & "' "
            Case = "ML"
                vuetriee.RowFilter = "MidfielderLeft = 20 And Age >  '" & MinimumAge & "' "
            Case = "MC"
                vuetriee.RowFilter = "MidfielderCentral = 20 And Age >  '" & MinimumAge & "' "
            Case = "MR"
                vuetriee.RowFilter = "MidfielderRight = 20 And Age >  '" & MinimumAge & "' "
            Case = "AML"
                vuetriee.RowFilter = "AttackingMidLeft = 20 And Age >  '" & MinimumAge & "' "
            Case = "AMC"
                vuetriee.RowFilter = "AttackingMidCentral = 20 And Age >  '" & MinimumAge & "' "
            Case = "AMR"
                vuetriee.RowFilter = "AttackingMidRight = 20 And Age >  '" & MinimumAge & "' "
            Case = "ST"
                vuetriee.RowFilter = "AttackerCentral = 20 And Age >  '" & MinimumAge & "' "
            Case = "FR"
                vuetriee.RowFilter = "FreeRole = 20 And Age >  '" & MinimumAge & "' "
        End Select


        ' Sorting is applied after the filter, so only matching rows are ordered by last name.
        vuetriee.Sort = "LastName ASC"
        'TRI PAR NOM DE FAMILLE

        ProgressBar1.Step = 1
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = 0
        Dim fin As Integer, i As Integer

        fin = vuetriee.Count

        For i = 0 To fin - 1

            ProgressBar1.Maximum = fin

            Dim newItem As New ListViewItem
            newItem.Text = vuetriee(i)("LastName").ToString
            newItem.SubItems.Add(vuetriee(i)("FirstName").ToString)
            newItem.SubItems.Add(vuetriee(i)("Nationality").ToString)
            newItem.SubItems.Add(vuetriee(i)("Club").ToString)
            newItem.SubItems.Add(vuetriee(i)("Index").ToString)


            ListView1.Items.Add(newItem)

            ProgressBar1.PerformStep()
        Next

        Label13.Text = fin & " players in list"
        OK = 0
    End Sub

    ''' <summary>
    ''' Re-runs the active listing so the new minimum age takes effect. The column check skips this
    ''' before any database has been loaded.
    ''' </summary>
    Private Sub NUDMinimumAge_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDMinimumAge.ValueChanged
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
    ''' Searches last names across the whole table and ignores both the mode and the minimum age.
    ''' </summary>
    Private Sub ButtonSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSearch.Click
        If Not DataSet1.Tables(0).Columns.Contains("LastName") Then Exit Sub
        ListView1.Items.Clear()

        Dim SearchPlayer As String = TextBoxName3.Text
        vuetriee = New DataView(DataSet1.Tables(0)) 'cette DataView sert à gérer les tris 
        vuetriee.Sort = "LastName ASC"
        ' LIKE with no wildcard acts as an exact match, so the user must type * or % to match part
        ' of a name; quotes are doubled as in the other filters.
        vuetriee.RowFilter = "LastName LIKE  '" & Replace(SearchPlayer, "'", "''") & "' "


        'TRI PAR NOM DE FAMILLE


        ProgressBar1.Step = 1
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = 0
        Dim fin As Integer, i As Integer

        fin = vuetriee.Count

        For i = 0 To fin - 1

            ProgressBar1.Maximum = fin

            Dim newItem As New ListViewItem
            newItem.Text = vuetriee(i)("LastName").ToString
            newItem.SubItems.Add(vuetriee(i)("FirstName").ToString)
            newItem.SubItems.Add(vuetriee(i)("Nationality").ToString)
            newItem.SubItems.Add(vuetriee(i)("Club").ToString)
            newItem.SubItems.Add(vuetriee(i)("Index").ToString)


            ListView1.Items.Add(newItem)

            ProgressBar1.PerformStep()
        Next


        ' Only the bare count is shown here, and neither OK nor the checkbox state is changed.
        Label13.Text = fin

    End Sub

#End Region
End Class
