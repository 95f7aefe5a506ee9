' Declares part of a designer-generated form: toolbar buttons, menu items, labels and an image
' list, plus state fields for file names and paths, integer counters, a DataTable with a single
' DataRow, a FileStream and byte buffers.
Imports System.IO
Imports Tao.DevIl
Imports System.Media
Imports System.Runtime.InteropServices
Imports System.Security
Imports System.Drawing.Drawing2D
Imports Un4seen.Bass
Imports Un4seen.Bass.AddOn
Imports Un4seen.Bass.AddOn.Flac
Imports Un4seen.Bass.AddOn.Mix
Imports Un4seen.Bass.AddOn.Mpc
Imports Un4seen.Bass.AddOn.Ogg
Imports Un4seen.Bass.AddOn.Opus
Imports Un4seen.Bass.AddOn.Tags
Imports Un4seen.Bass.AddOn.Wma
Imports Un4seen.Bass.Misc
Imports Microsoft.Win32
Imports PES2010Lib.PES2010FILE
Imports PES2010Lib
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class IMG_Explorer
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, methods with Handles clauses on them receive
    ''' the controls' events, and assigning a new control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ToolStripTextBox4 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButtonExport As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonImport As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripBtnDecompress As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnCompress As System.Windows.Forms.ToolStripButton
    Friend WithEvents ExportFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DecompressFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompressFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ImageListFileType As System.Windows.Forms.ImageList

    ''' <summary>
    ''' These strings hold Nothing, not an empty string, until some code assigns them.
    ''' </summary>
    Public Filename_IMG As String
    Public Full_Path_IMG As String
    Public Path_IMG As String
    ''' <summary>
    ''' Integer fields start at zero, so an unset value reads the same as a stored zero.
    ''' </summary>
    Public SubADX As Integer
    Public Subfile As String
    Public tableOpenIMGFile As DataTable
    Public rowOpenIMGFile As DataRow
    Public sel_bin As Integer
    ''' <summary>
    ''' The stream stays Nothing until it is assigned.
    ''' </summary>
    Private inputStream As FileStream
    Private FileTmp() As Byte
    Public NB_Subfile As Integer
    ''' <summary>
    ''' Unassigned arrays are Nothing, so reading them before assignment gives Nothing rather than a
    ''' zero-length array.
    ''' </summary>
    Private SubFile_Niveau_0() As Byte
    Private Unz_SubFile_Niveau_0() As Byte
End Class
