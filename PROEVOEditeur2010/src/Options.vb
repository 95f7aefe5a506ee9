' Declares the Options form's private state, shared across all of its partial declarations: a byte
' buffer, a profile table with a current row and an index, and a set of path strings.
Imports PES2008Lib.PES6
Imports checksum
Imports System.Security.Cryptography
Imports Microsoft.Win32
Imports zlib
Imports System.Data.OleDb
Imports System.Runtime.Serialization.Formatters.Binary

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Options
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Dim at class level is Private, and the array stays Nothing until one is assigned.
    ''' </summary>
    Dim src() As Byte
    Private tableProfile As DataTable
    Private rowProfile As DataRow
    Private SelProfile As Integer

    ''' <summary>
    ''' Every path field starts as Nothing, not an empty string, until assigned.
    ''' </summary>
    Private path_cv0f As String
    Private path_un1 As String
    Private path_un4 As String
    Private path_un6 As String
    Private path_un7 As String
    Private path_un9 As String
    Private path_un10 As String
    Private path_un11 As String
    Private path_un12 As String
    Private path_Banners As String
    Private PathLanguage As String

End Class
