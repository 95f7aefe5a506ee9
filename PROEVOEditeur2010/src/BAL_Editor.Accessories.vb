' Event handlers for the BAL_Editor form that keep the display in step with what the user picks.
' Each checkbox and colour combo pair tints a swatch text box, and the checkbox handler and the
' combo handler use the same index-to-colour table so either control can change it. Other handlers
' highlight the chosen radio option, switch the face and hair controls by face mode, and fill a
' list of face files found near the save path. Export writes the playerBALNow bytes unchanged to a
' file, so that field must be filled before Button9 is clicked. Import reads a whole file and
' passes its bytes to Lire_Player.
Imports System.IO
Imports Tao.DevIl
Imports Un4seen.Bass
Imports System.Security.Cryptography

Partial Public Class BAL_Editor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Raw player bytes that the export button writes to disk exactly as they are; the shown code
    ''' only reads this field and never assigns it.
    ''' </summary>
    Public playerBALNow As Byte()

    ''' <summary>
    ''' Uses the same index-to-colour table as ComboBoxCWBR_SelectedIndexChanged, so checking the
    ''' box shows the colour already chosen without needing a new selection. With no selection,
    ''' SelectedIndex is -1 and the swatch falls to the Control colour.
    ''' </summary>
    Private Sub CheckBoxWBR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxWBR.CheckedChanged

        Dim ColorMaillotUse As Integer

        ColorMaillotUse = ComboBoxCWBR.SelectedIndex

        ' A checked box turns the label bold and unlocks the combo. Unchecking restores the form
        ' font, locks the combo and resets the swatch, whatever colour was chosen.
        If CheckBoxWBR.Checked = True Then
            CheckBoxWBR.Font = New Font("Arial", 9, FontStyle.Bold)
            ComboBoxCWBR.Enabled = True
            ' Index 0 to 7 maps to White, Black, Red, Blue, Yellow, Green, Purple, Cyan; for
            ' example, index 3 gives Blue. Any other index, including -1, gives the system Control
            ' colour.
            Select Case ColorMaillotUse
                Case 0
                    TextBoxCWBR.BackColor = Color.White

                Case 1
                    TextBoxCWBR.BackColor = Color.Black

                Case 2
                    TextBoxCWBR.BackColor = Color.Red

                Case 3
                    TextBoxCWBR.BackColor = Color.Blue

                Case 4
                    TextBoxCWBR.BackColor = Color.Yellow

                Case 5
                    TextBoxCWBR.BackColor = Color.Green

                Case 6
                    TextBoxCWBR.BackColor = Color.Purple

                Case 7
                    TextBoxCWBR.BackColor = Color.Cyan

                Case Else
                    TextBoxCWBR.BackColor = Color.FromName("Control")

            End Select
        Else
            ' Me.Font brings back the form's own font rather than a fixed one, so the label
            ' matches its unhighlighted neighbours.
            CheckBoxWBR.Font = Me.Font
            ComboBoxCWBR.Enabled = False
            TextBoxCWBR.BackColor = Color.FromName("Control")

        End If
    End Sub

    ''' <summary>
    ''' Left-side twin of CheckBoxWBR_CheckedChanged with the same colour table. It reads the
    ''' ComboBoxCWBL index and tints TextBoxCWBL.
    ''' </summary>
    Private Sub CheckBoxWBL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxWBL.CheckedChanged

        Dim ColorMaillotUse As Integer

        ColorMaillotUse = ComboBoxCWBL.SelectedIndex

        If CheckBoxWBL.Checked = True Then
            CheckBoxWBL.Font = New Font("Arial", 9, FontStyle.Bold)
            ComboBoxCWBL.Enabled = True
            Select Case ColorMaillotUse
                Case 0
                    TextBoxCWBL.BackColor = Color.White

                Case 1
                    TextBoxCWBL.BackColor = Color.Black

                Case 2
                    TextBoxCWBL.BackColor = Color.Red

                Case 3
                    TextBoxCWBL.BackColor = Color.Blue

                Case 4
                    TextBoxCWBL.BackColor = Color.Yellow

                Case 5
                    TextBoxCWBL.BackColor = Color.Green

                Case 6
                    TextBoxCWBL.BackColor = Color.Purple

                Case 7
                    TextBoxCWBL.BackColor = Color.Cyan

                Case Else
                    TextBoxCWBL.BackColor = Color.FromName("Control")

            End Select
        Else
            CheckBoxWBL.Font = Me.Font
            ComboBoxCWBL.Enabled = False
            TextBoxCWBL.BackColor = Color.FromName("Control")

        End If
    End Sub

    ''' <summary>
    ''' Turns the position abbreviation shown in the combo into a numeric code in CPOS. It also
    ''' decides whether ComboCotePref can be used.
    ''' </summary>
    Private Sub ComboStart_Pos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboStart_Pos.SelectedIndexChanged
        Dim CPOS As Integer

        Dim START_POS As String
        ' SelectedItem is assigned to a String, so the items are expected to be the plain
        ' abbreviations matched below. Text that matches no case leaves CPOS at 0 and
        ' ComboCotePref as it was.
        START_POS = ComboStart_Pos.SelectedItem

        Select Case START_POS
            Case "GK"
                CPOS = &H0
                ComboCotePref.Enabled = False

            Case "SWP"
                CPOS = &H2
                ComboCotePref.Enabled = False

            Case "CB"
                CPOS = &H1
                ComboCotePref.Enabled = False

            ' Only SB, WB, SMF and WF enable ComboCotePref; every other listed position disables
            ' it.
            Case "SB"
                CPOS = &H10
                ComboCotePref.Enabled = True

            Case "DMF"
                CPOS = &H5
                ComboCotePref.Enabled = False

            Case "WB"
                CPOS = &H11
                ComboCotePref.Enabled = True

            Case "CMF"
                CPOS = &H8
                ComboCotePref.Enabled = False

            Case "SMF"
                CPOS = &H12
                ComboCotePref.Enabled = True

            Case "AMF"
                CPOS = &HB
                ComboCotePref.Enabled = False

            Case "WF"
                CPOS = &H13
                ComboCotePref.Enabled = True

            Case "SS"
                CPOS = &HE
                ComboCotePref.Enabled = False

            Case "CF"
                CPOS = &HF
                ComboCotePref.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' Colours the combo itself by its index: 0 gives red, 1 gives orange, and anything else,
    ''' including -1 with no selection, gives white.
    ''' </summary>
    Private Sub ComboFreqBles_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboFreqBles.SelectedIndexChanged
        Dim Prof As Integer
        Prof = ComboFreqBles.SelectedIndex

        Select Case Prof
            Case 0
                ComboFreqBles.BackColor = Color.Red

            Case 1
                ComboFreqBles.BackColor = Color.Orange

            Case Else
                ComboFreqBles.BackColor = Color.White

        End Select

    End Sub

    ''' <summary>
    ''' Uses the same three-way colouring as ComboFreqBles_SelectedIndexChanged, applied to
    ''' ComboBox3.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        Dim Prof As Integer
        Prof = ComboBox3.SelectedIndex

        Select Case Prof
            Case 0
                ComboBox3.BackColor = Color.Red

            Case 1
                ComboBox3.BackColor = Color.Orange

            Case Else
                ComboBox3.BackColor = Color.White

        End Select
    End Sub

    ''' <summary>
    ''' Tints the undershort swatch only while CheckBoxUndershort is checked; otherwise the swatch
    ''' stays the Control colour.
    ''' </summary>
    Private Sub ComboBoxCUS_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCUS.SelectedIndexChanged
        Dim ColorUNDERSHORTUse As Integer

        'ON PREND L'INDEX
        ColorUNDERSHORTUse = ComboBoxCUS.SelectedIndex

        If CheckBoxUndershort.Checked = True Then
            ' This table stops at index 6 (Purple), so index 7 and above take the Case Else
            ' Control colour here, unlike the jersey tables that reach Cyan.
            Select Case ColorUNDERSHORTUse
                Case 0
                    TextBoxCUS.BackColor = Color.White

                Case 1
                    TextBoxCUS.BackColor = Color.Black

                Case 2
                    TextBoxCUS.BackColor = Color.Red

                Case 3
                    TextBoxCUS.BackColor = Color.Blue

                Case 4
                    TextBoxCUS.BackColor = Color.Yellow

                Case 5
                    TextBoxCUS.BackColor = Color.Green

                Case 6
                    TextBoxCUS.BackColor = Color.Purple

                Case Else
                    TextBoxCUS.BackColor = Color.FromName("Control")
            End Select

        Else
            TextBoxCUS.BackColor = Color.FromName("Control")

        End If

    End Sub

    ''' <summary>
    ''' Runs the same colour table as the wing handlers for ComboBoxCFBR. The swatch is tinted only
    ''' when CheckBoxFBR is checked.
    ''' </summary>
    Private Sub ComboBoxCFBR_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCFBR.SelectedIndexChanged
        Dim ColorMaillotUse As Integer

        'ON PREND L'INDEX
        ColorMaillotUse = ComboBoxCFBR.SelectedIndex

        If CheckBoxFBR.Checked = True Then
            Select Case ColorMaillotUse
                Case 0
                    TextBoxCFBR.BackColor = Color.White

                Case 1
                    TextBoxCFBR.BackColor = Color.Black

                Case 2
                    TextBoxCFBR.BackColor = Color.Red

                Case 3
                    TextBoxCFBR.BackColor = Color.Blue

                Case 4
                    TextBoxCFBR.BackColor = Color.Yellow

                Case 5
                    TextBoxCFBR.BackColor = Color.Green

                Case 6
                    TextBoxCFBR.BackColor = Color.Purple

                Case 7
                    TextBoxCFBR.BackColor = Color.Cyan

                Case Else
                    TextBoxCFBR.BackColor = Color.FromName("Control")
            End Select

        Else
            TextBoxCFBR.BackColor = Color.FromName("Control")

        End If
    End Sub

    ''' <summary>
    ''' Left-side twin of ComboBoxCFBR_SelectedIndexChanged, gated by CheckBoxFBL and tinting
    ''' TextBoxCFBL.
    ''' </summary>
    Private Sub ComboBoxCFBL_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCFBL.SelectedIndexChanged

        Dim ColorMaillotUse As Integer

        'ON PREND L'INDEX
        ColorMaillotUse = ComboBoxCFBL.SelectedIndex

        If CheckBoxFBL.Checked = True Then
            Select Case ColorMaillotUse
                Case 0
                    TextBoxCFBL.BackColor = Color.White

                Case 1
                    TextBoxCFBL.BackColor = Color.Black

                Case 2
                    TextBoxCFBL.BackColor = Color.Red

                Case 3
                    TextBoxCFBL.BackColor = Color.Blue

                Case 4
                    TextBoxCFBL.BackColor = Color.Yellow

                Case 5
                    TextBoxCFBL.BackColor = Color.Green

                Case 6
                    TextBoxCFBL.BackColor = Color.Purple

                Case 7
                    TextBoxCFBL.BackColor = Color.Cyan

                Case Else
                    TextBoxCFBL.BackColor = Color.FromName("Control")
            End Select

        Else
            TextBoxCFBL.BackColor = Color.FromName("Control")

        End If
    End Sub

    ''' <summary>
    ''' Runs when the colour changes while CheckBoxWBR may already be checked.
    ''' CheckBoxWBR_CheckedChanged covers the opposite order, where the box is checked after the
    ''' colour was picked.
    ''' </summary>
    Private Sub ComboBoxCWBR_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCWBR.SelectedIndexChanged
        Dim ColorMaillotUse As Integer

        'ON PREND L'INDEX
        ColorMaillotUse = ComboBoxCWBR.SelectedIndex

        If CheckBoxWBR.Checked = True Then
            Select Case ColorMaillotUse
                Case 0
                    TextBoxCWBR.BackColor = Color.White

                Case 1
                    TextBoxCWBR.BackColor = Color.Black

                Case 2
                    TextBoxCWBR.BackColor = Color.Red

                Case 3
                    TextBoxCWBR.BackColor = Color.Blue

                Case 4
                    TextBoxCWBR.BackColor = Color.Yellow

                Case 5
                    TextBoxCWBR.BackColor = Color.Green

                Case 6
                    TextBoxCWBR.BackColor = Color.Purple

                Case 7
                    TextBoxCWBR.BackColor = Color.Cyan

                Case Else
                    TextBoxCWBR.BackColor = Color.FromName("Control")
            End Select

        Else
            TextBoxCWBR.BackColor = Color.FromName("Control")

        End If
    End Sub

    ''' <summary>
    ''' Left-side counterpart of ComboBoxCWBR_SelectedIndexChanged. It pairs with
    ''' CheckBoxWBL_CheckedChanged in the same way.
    ''' </summary>
    Private Sub ComboBoxCWBL_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCWBL.SelectedIndexChanged
        Dim ColorMaillotUse As Integer

        'ON PREND L'INDEX
        ColorMaillotUse = ComboBoxCWBL.SelectedIndex

        If CheckBoxWBL.Checked = True Then
            Select Case ColorMaillotUse
                Case 0
                    TextBoxCWBL.BackColor = Color.White

                Case 1
                    TextBoxCWBL.BackColor = Color.Black

                Case 2
                    TextBoxCWBL.BackColor = Color.Red

                Case 3
                    TextBoxCWBL.BackColor = Color.Blue

                Case 4
                    TextBoxCWBL.BackColor = Color.Yellow

                Case 5
                    TextBoxCWBL.BackColor = Color.Green

                Case 6
                    TextBoxCWBL.BackColor = Color.Purple

                Case 7
                    TextBoxCWBL.BackColor = Color.Cyan

                Case Else
                    TextBoxCWBL.BackColor = Color.FromName("Control")

            End Select

        Else
            TextBoxCWBL.BackColor = Color.FromName("Control")

        End If
    End Sub

    Private Sub ComboBoxBoots_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxBoots.SelectedIndexChanged
        ' Passes the raw SelectedIndex, which is -1 when nothing is selected, straight to
        ' AfficherBoot.
        AfficherBoot(ComboBoxBoots.SelectedIndex)

    End Sub

    ''' <summary>
    ''' Matches on the visible text, so these exact strings must stay as the combo's items. Text
    ''' outside these four values leaves all four controls unchanged.
    ''' </summary>
    Private Sub ComboBoxFaceMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFaceMode.SelectedIndexChanged

        Select Case ComboBoxFaceMode.Text

            Case "Default"
                CheckBoxSpecialFace.Checked = False
                CheckBoxSpecialHair.Checked = False
                ComboBoxSpecialFace.Enabled = False
                ComboBoxSpecialHair.Enabled = False

            ' Only "Special" checks both special boxes and unlocks their combos. "Default",
            ' "Build" and "Scan" all reset them the same way.
            Case "Special"
                CheckBoxSpecialFace.Checked = True
                CheckBoxSpecialHair.Checked = True
                ComboBoxSpecialFace.Enabled = True
                ComboBoxSpecialHair.Enabled = True

            Case "Build"
                CheckBoxSpecialFace.Checked = False
                CheckBoxSpecialHair.Checked = False
                ComboBoxSpecialFace.Enabled = False
                ComboBoxSpecialHair.Enabled = False

            Case "Scan"
                CheckBoxSpecialFace.Checked = False
                CheckBoxSpecialHair.Checked = False
                ComboBoxSpecialFace.Enabled = False
                ComboBoxSpecialHair.Enabled = False

        End Select

    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when this option is checked and when it is unchecked. The Else
    ''' branch therefore removes the bold font, clears the image (ImageIndex -1) and disables the
    ''' companion label.
    ''' </summary>
    Private Sub RadioButton_C01_Def_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_C01_Def.CheckedChanged
        If RadioButton_C01_Def.Checked = True Then
            RadioButton_C01_Def.Font = New Font("Arial", 9, FontStyle.Bold)
            Label896.ImageIndex = 11
            Label944.Enabled = True
        Else
            RadioButton_C01_Def.Font = Me.Font
            Label896.ImageIndex = -1
            Label944.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Same highlight pattern as RadioButton_C01_Def, using Label895 and Label945.
    ''' </summary>
    Private Sub RadioButton_C01_Bal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_C01_Bal.CheckedChanged
        If RadioButton_C01_Bal.Checked = True Then
            RadioButton_C01_Bal.Font = New Font("Arial", 9, FontStyle.Bold)
            Label895.ImageIndex = 11
            Label945.Enabled = True
        Else
            RadioButton_C01_Bal.Font = Me.Font
            Label895.ImageIndex = -1
            Label945.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Same highlight pattern as RadioButton_C01_Def, using Label894 and Label946.
    ''' </summary>
    Private Sub RadioButton_C01_Att_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_C01_Att.CheckedChanged
        If RadioButton_C01_Att.Checked = True Then
            RadioButton_C01_Att.Font = New Font("Arial", 9, FontStyle.Bold)
            Label894.ImageIndex = 11
            Label946.Enabled = True
        Else
            RadioButton_C01_Att.Font = Me.Font
            Label894.ImageIndex = -1
            Label946.Enabled = False

        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' BAL_Editor_Version is joined into the message, so the dialog shows whatever that value
        ' holds when the item is clicked.
        MessageBox.Show("Become A Legend Editor " & BAL_Editor_Version & vbCrLf & "Sample Author© 2008/2009", "About P.E.E.S. | Become A Legend Editor", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub ButtonFacesRelink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFacesRelink.Click
        ' Show opens FaceRelinkBAL without blocking, so this form stays usable while it is open.
        FaceRelinkBAL.Show()

    End Sub

    ''' <summary>
    ''' Fills ComboBoxScanFaceFile with the .bin files whose full path contains PES2010_FACE,
    ''' searching every folder under the directory of PathSaveBAL.
    ''' </summary>
    Private Sub ChargerFaceScan()
        Try
            ' The list is cleared first, so each call rebuilds it rather than adding to it. If an
            ' exception is thrown part way through, the entries added before it remain.
            ComboBoxScanFaceFile.Items.Clear()
            Dim FileSPath As New IO.FileInfo(PathSaveBAL)
            For Each phyFile As String In My.Computer.FileSystem.GetFiles(FileSPath.DirectoryName, FileIO.SearchOption.SearchAllSubDirectories, "*.bin")
                ' Contains is case-sensitive, while the IndexOf below ignores case.
                If phyFile.Contains("PES2010_FACE") Then
                    'Substring
                    Dim indexx As Integer = phyFile.IndexOf("Save", StringComparison.InvariantCultureIgnoreCase)
                    ' The 5 skips the four letters of "Save" plus the separator after it. For
                    ' example, D:\Save\PES2010_FACE01.bin gives indexx 3 and keeps
                    ' PES2010_FACE01.bin. If "Save" is absent, IndexOf returns -1 and the text is
                    ' cut from position 4 instead.
                    Dim lastFile As String = phyFile.Substring(indexx + 5)
                    ComboBoxScanFaceFile.Items.Add(lastFile)
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Exports the current player by writing playerBALNow to a chosen .player10 file, named by
    ''' default after TextNom.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

        Dim save As New SaveFileDialog

        'Le répertoire de base affiché est ?
        save.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments

        'Le nom du dialogue
        save.Title = "Export Player .player10"

        'Le contenu du nom de fichier proposé
        save.FileName = TextNom.Text & ".player10"

        'Le filtre appliqué pour N'AFFICHER QUE les fichiers '*.player10'
        save.Filter = "(*.player10)|*.player10"

        'Si il y a un fichier sélectionné ET un bouton OK
        If save.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' 1
            Dim strFilePath As String
            ' The file is written only after OK; cancelling writes nothing. Passing False to
            ' WriteAllBytes replaces any existing file instead of appending to it.
            strFilePath = save.FileName
            ' 2
            My.Computer.FileSystem.WriteAllBytes(strFilePath, playerBALNow, False)
            ' 3
            MessageBox.Show("Done !")
        End If
    End Sub

    ''' <summary>
    ''' Imports a player file, accepting .player10, .PES10_Player or any file through the third
    ''' filter.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' 1 : on instancie le dialogue et on le place sous le nom de ofd
        Dim ofd As New OpenFileDialog
        ' 2 : on spécifie où va se trouver l'explorateur
        '     (initial directory veut dire "répertoire de base" bien sûr)
        '     SpecialDirectories.MyDocuments correspond au dossier Mes Documents
        ofd.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        ' 3 : on donne un petit nom de dialogue (optionnel)
        ofd.Title = "Import Player file .player10 or .PES10_Player"
        ' 4 : on va avoir certainement envie de pré-renseigner un nom de fichier à importer
        '     on laisse ici vide, pour le moment
        ofd.FileName = ""

        '     le filtre sera réduit à TES DONNEES
        ofd.Filter = "(*.player10)|*.player10|(*.PES10_Player)|*.PES10_Player|Tous les fichiers (*.*)|*.*"

        ' 5 : CODE d'OUVERTURE !
        '     si tu fais Annuler --> on sort, on teste ici
        If ofd.ShowDialog() = DialogResult.Cancel Then
            ' A Cancel result leaves the handler before any file access, so Lire_Player is not
            ' called.
            Exit Sub ' on exit tout de suite en sortie du clic bouton ; et si tu veux m'envoyer
            ' l'explorateur pour recommencer... hein ? BAP ON RECOMMENCE !!!!
        End If

        ' 6 : le code d'ouverture
        Dim strFilePath As String
        strFilePath = ofd.FileName

        Dim lecture As Byte()
        ' The whole file is loaded into memory in one call and passed to Lire_Player with no size
        ' or format check in this handler. The OK message appears only after Lire_Player returns.
        lecture = File.ReadAllBytes(strFilePath)
        Lire_Player(lecture)
        MessageBox.Show("OK !")

    End Sub


End Class
