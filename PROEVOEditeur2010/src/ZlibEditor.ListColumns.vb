' Adds to the ZlibEditor form a list view and four column headers, declared WithEvents so the
' form's methods can take their events through Handles clauses.
Imports System
Imports System.IO.Path
Imports System.Security.Cryptography
Imports ComponentAce.Compression.Libs.zlib
Imports System.Windows.Forms.DataVisualization.Charting
Imports checksum
Imports System.Data.OleDb
Imports System.IO.Directory
Imports Microsoft.Office
Imports System.Resources

Partial Public Class ZlibEditor
    Inherits System.Windows.Forms.Form


    Protected WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Protected WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Protected WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Protected WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' Being Protected, the list and its columns are also reachable from forms derived from
    ''' ZlibEditor.
    ''' </summary>
    Protected WithEvents ListView1 As System.Windows.Forms.ListView

End Class
