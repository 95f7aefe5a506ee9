' Sets up the Become A Legend editor window and opens a save file chosen by the user. On load, it
' calls Editeur's four Lire routines, then copies the Name column of TableCallnames,
' TableNationalite and TableBoots into three combo boxes. Opening goes through a dialog rooted in
' the game's save folder and rejects any file of the wrong size. Only an accepted file updates the
' status label and PathSaveBAL before being handed to ChargerBAL.
Imports System.IO
Imports PROEVOEditeur2010.ModuleBase

Partial Class BAL_Editor
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBoxDefenLigne As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPasseSSCont As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxCouv As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxExt As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTacleGlis As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMarquage As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label896 As System.Windows.Forms.Label
    Friend WithEvents Label895 As System.Windows.Forms.Label
    Friend WithEvents Label894 As System.Windows.Forms.Label
    Friend WithEvents RadioButton_C01_Def As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_C01_Bal As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_C01_Att As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox_Untucked As System.Windows.Forms.CheckBox
    Friend WithEvents Chart_BAL As System.Windows.Forms.DataVisualization.Charting.Chart

    Public srcBAL() As Byte
    ''' <summary>
    ''' In this file PathSaveBAL is assigned only after a file passes the size check.
    ''' </summary>
    Public PathSaveBAL As String

    Private Sub BAL_Editor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "PEES | Become A Legend Editor " & BAL_Editor_Version

        ' These reads come first because the lists filled below read Editeur's tables straight
        ' after them.
        Editeur.LireNationalite()
        Editeur.LireIDPlayers()
        Editeur.LireCallnames()
        Editeur.LireBoots()
        ' Save takes the row of the selected index, so each list follows its table's row order.
        Dim noms = Function(table As DataTable) table.Rows.Cast(Of DataRow).Select(Function(r) r("Name")).ToArray()
        ComboBoxCommentaire.Items.AddRange(noms(Editeur.TableCallnames))
        ComboNation.Items.AddRange(noms(Editeur.TableNationalite))
        ComboBoxBoots.Items.AddRange(noms(Editeur.TableBoots))

    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\KONAMI\Pro Evolution Soccer 2010\save"

        OpenFileDialog1.Title = "Open a PES 2010 Become A Legend Save File"
        OpenFileDialog1.FileName = "PES2010_BL01.bin"
        OpenFileDialog1.Filter = "PES2010_BLxx.bin (*.bin)|*.bin|Tous les fichiers (*.*)|*.*"

        ' Any result other than Cancel, such as OK, carries on to the checks below.
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        Dim l As String = New FileInfo(OpenFileDialog1.FileName).Length

        ' Only a file of exactly 4513920 bytes is accepted; srcBAL, PathSaveBAL and the status
        ' label keep the previous save until ChargerBAL reads the file.
        If l <> 4513920 Then
            ' Two boxes appear in turn: first the error, then the expected size.
            MessageBox.Show("WRONG FILE" & vbLf & "The file is corrupted or open [PC] PES2010_BLxx.bin")
            MsgBox("The file should have : " & "4513920" & " octets")
            Exit Sub
        End If

        ' The status label and path are set before ChargerBAL runs, so both already name the new
        ' file while it is read.
        ToolStripStatusLabel1.Text = OpenFileDialog1.FileName
        PathSaveBAL = OpenFileDialog1.FileName
        ChargerBAL(OpenFileDialog1.FileName)

    End Sub

End Class
