' Handles the window's file actions for IMG files. The load handler puts the version into the
' title bar, and Exit closes the form. The menu Open item and the toolbar Open button run
' identical steps: let the user pick a file, record its name, full path and folder in shared
' fields, show the path in the status bar, then pass the path to Read_IMG.
Imports System
Imports System.Drawing.Imaging
Imports System.Runtime
Imports System.IO
Imports System.Text.UTF8Encoding
Imports System.Security.Cryptography
Imports System.IO.Compression
Imports System.Xml.Serialization
Imports System.ComponentModel

Partial Public Class IMG_Explorer
    Inherits System.Windows.Forms.Form

    Private Sub IMG_Explorer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "PEES | IMG Explorer " + IMG_Explorer_Version
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click

        '☺ Open File With OpenDialog and Select Index //
        OpenFileDialog1.Title = "Open IMG file"
        ' Clearing the name stops the dialog from pre-selecting the previously opened file.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "(*.img)|*.img|Tous les fichiers (*.*)|*.*"
        ' On cancel nothing is changed, so the shared fields still describe the last file opened.
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        Else

            Filename_IMG = OpenFileDialog1.SafeFileName
            Full_Path_IMG = OpenFileDialog1.FileName

            ToolStripStatusLabel1.Text = Full_Path_IMG
            ' The folder is the full path minus the trailing file name, keeping the final
            ' separator: for C:\data\a.img (13 characters) and a.img (5), Substring(0, 8) gives
            ' C:\data\.
            Path_IMG = Full_Path_IMG.Substring(0, Full_Path_IMG.Length - Filename_IMG.Length)

            ' The shared name and path fields are already filled before reading starts.
            Read_IMG(OpenFileDialog1.FileName)

        End If

    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Repeats the menu Open handler step for step, so a change to one open path should be made to
    ''' both.
    ''' </summary>
    Private Sub ToolStripBtnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripBtnOpen.Click
        '☺ Open File With OpenDialog and Select Index //
        OpenFileDialog1.Title = "Open IMG file"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "(*.img)|*.img|Tous les fichiers (*.*)|*.*"
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        Else

            Filename_IMG = OpenFileDialog1.SafeFileName
            Full_Path_IMG = OpenFileDialog1.FileName

            ToolStripStatusLabel1.Text = Full_Path_IMG
            ' Same folder derivation as in the menu handler.
            Path_IMG = Full_Path_IMG.Substring(0, Full_Path_IMG.Length - Filename_IMG.Length)

            Read_IMG(OpenFileDialog1.FileName)

        End If
    End Sub

    Private Sub ToolStripBtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripBtnSave.Click

    End Sub

#Region "Designer"


    Protected WithEvents ColumnHeader40 As System.Windows.Forms.ColumnHeader
    Protected WithEvents ColumnHeader41 As System.Windows.Forms.ColumnHeader
    Protected WithEvents ColumnHeader42 As System.Windows.Forms.ColumnHeader
    Protected WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Protected WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader

    ''' <summary>
    ''' Declared WithEvents so that handlers can bind to the list through Handles clauses.
    ''' </summary>
    Protected WithEvents ListViewIMG As System.Windows.Forms.ListView

#End Region

End Class
