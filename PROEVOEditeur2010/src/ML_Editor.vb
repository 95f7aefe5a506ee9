' Declares a Windows Forms window made of labels, text boxes, combo boxes, a picture box and a
' color dialog, each held in a WithEvents field. It also holds public fields for byte buffers, a
' save path, and objects of the ML, Kits09 and Team09OF2 types.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ML_Editor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stays Nothing until a container is assigned, so any code using it must check for Nothing
    ''' first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Declaring controls WithEvents lets methods bind to their events with Handles clauses, and
    ''' assigning a new control to a field moves those bindings to it.
    ''' </summary>
    Friend WithEvents Label976 As System.Windows.Forms.Label
    Friend WithEvents TextBox223 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox224 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxGKH_cv0f As System.Windows.Forms.ComboBox
    Friend WithEvents Label977 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxGKHomeColorML As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox225 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox226 As System.Windows.Forms.TextBox
    Friend WithEvents Label978 As System.Windows.Forms.Label
    Friend WithEvents Label979 As System.Windows.Forms.Label
    Friend WithEvents Label980 As System.Windows.Forms.Label
    Friend WithEvents Label981 As System.Windows.Forms.Label
    Friend WithEvents Label982 As System.Windows.Forms.Label
    Friend WithEvents Label983 As System.Windows.Forms.Label
    Friend WithEvents Label984 As System.Windows.Forms.Label
    Friend WithEvents Label985 As System.Windows.Forms.Label
    Friend WithEvents Label986 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxGKH_cv06 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox92 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox93 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox94 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox95 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox96 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox97 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox98 As System.Windows.Forms.ComboBox
    Friend WithEvents Label987 As System.Windows.Forms.Label
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog

    ''' <summary>
    ''' These public fields start as Nothing and any caller may replace them, so code reading them
    ''' must allow for an unset value.
    ''' </summary>
    Public srcML As Byte()
    Public PathSaveML As String
    Public tLM As ML
    Public kits09LM As PES2009Lib.Kits09
    Public kitsLM As Byte()
    Public t09LM As PES2009Lib.Team09OF2
    Public teamLM As Byte()

End Class
