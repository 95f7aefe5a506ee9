' Declares a Windows Forms editor window: its menu, tool strip, status strip, split containers,
' task panes and labels, plus the state the form keeps between operations. The constructor builds
' the controls through InitializeComponent before anything else can use them. Dispose releases the
' component container when the form is disposed. The other fields are plain storage: file name and
' path strings, an input stream, byte arrays and type strings grouped by a depth suffix, and
' public DataTable and DataRow fields that other classes can read or set directly. Importing
' MainForm and ParameterForm lets their shared members be used here without qualification.
Imports System.IO
Imports PROEVOEditeur2010.MainForm
Imports PROEVOEditeur2010.ParameterForm

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ZlibEditor
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in the partial class attach to these controls with Handles clauses,
    ''' and assigning a new object to one of these fields moves its handlers to that object.
    ''' </summary>
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripBtnOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripBtnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripBtnDecompress As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnCompress As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents OFD1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ImageListFileType As System.Windows.Forms.ImageList
    Friend WithEvents DecompressFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompressFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButtonExport As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonImport As System.Windows.Forms.ToolStripButton
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ContextMenuStripIMGExplorer As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DecompressToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompressToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenWithToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZlibEditorToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents STREditorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AudioPlayerConverterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The Expando and TaskPane controls come from the XPExplorerBar library, so building or
    ''' changing this layout needs that library.
    ''' </summary>
    Friend WithEvents Expando2 As XPExplorerBar.Expando
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents TaskPane1 As XPExplorerBar.TaskPane
    Friend WithEvents Expando3 As XPExplorerBar.Expando
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Expando1 As XPExplorerBar.Expando
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TaskPane2 As XPExplorerBar.TaskPane

    ''' <summary>
    ''' Both start as empty strings rather than Nothing, so string operations on them before a file
    ''' is chosen do not raise a null reference error.
    ''' </summary>
    Private _filename As String = ""
    Private _path As String = ""
    ''' <summary>
    ''' Dim at class level makes these fields private. The stream and byte arrays stay Nothing until
    ''' assigned, and the Integer fields start at zero.
    ''' </summary>
    Dim inputStream As Stream
    Dim FileTmp As Byte()
    Dim sel_bin2 As Integer
    Public sel_bin3 As Integer
    ''' <summary>
    ''' Arrays and type strings are grouped by the same depth suffix. None of the arrays is
    ''' initialised here, so reading Length or an element of a depth that was never filled throws a
    ''' NullReferenceException.
    ''' </summary>
    Dim SubFile_Niveau_0 As Byte()
    Dim Unz_SubFile_Niveau_0 As Byte()
    Dim type_file_Niveau_0 As String = ""
    Dim SubFile_Niveau_1 As Byte()
    Dim Unz_SubFile_Niveau_1 As Byte()
    ''' <summary>
    ''' These are Public, so other forms can read or replace the table and row directly. They are
    ''' Nothing until something assigns them.
    ''' </summary>
    Public tableOpenIMG2File As DataTable
    Public rowOpenIMG2File As DataRow
    Dim type_file_Niveau_1 As String = ""
    Dim type_subfile_Niveau_1 As String = ""
    Dim SubFile_Niveau_2 As Byte()
    Dim Unz_SubFile_Niveau_2 As Byte()
    Public tableOpenIMG3File As DataTable
    Public rowOpenIMG3File As DataRow
    Dim type_file_Niveau_2 As String = ""
    Dim type_subfile_Niveau_2 As String = ""
    Public tableOpenIMGFile As DataTable
    Public rowOpenIMGFile As DataRow
    ''' <summary>
    ''' Starts False. Because it is Public, code outside the form can change it.
    ''' </summary>
    Public activ_subfile As Boolean = False
    Dim SubSubFileTmp2 As Byte()
    Dim SubSubFile2 As Byte()
    Dim FileTmp2 As Byte()
    Dim type_sub_subfile As String = ""
    Dim srcZlibTmp2 As Byte()

    ''' <summary>
    ''' InitializeComponent creates and lays out the designer-declared controls. Code that touches
    ''' those fields must run after this call, or the fields are still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Form cleanup run even if disposing the container
        ' throws.
        Try
            ' disposing is True only for an explicit Dispose call. On the finalizer path, managed
            ' objects must not be touched. components is Nothing when no container-owned component
            ' was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing the same flag lets the Form base class release its window handle and child
            ' controls under the same rules.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
