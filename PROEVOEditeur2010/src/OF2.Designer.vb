<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OF2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSelec As System.Windows.Forms.ComboBox
    Friend WithEvents ListPlayer As System.Windows.Forms.ListBox
    Friend WithEvents LabelNumberPlayers As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Chart_Player1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents Label944 As System.Windows.Forms.Label
    Friend WithEvents Label945 As System.Windows.Forms.Label
    Friend WithEvents Label946 As System.Windows.Forms.Label
    Friend WithEvents Label911 As System.Windows.Forms.Label
    Friend WithEvents Label912 As System.Windows.Forms.Label
    Friend WithEvents Label913 As System.Windows.Forms.Label
    Friend WithEvents Label914 As System.Windows.Forms.Label
    Friend WithEvents Label915 As System.Windows.Forms.Label
    Friend WithEvents Label916 As System.Windows.Forms.Label
    Friend WithEvents Label920 As System.Windows.Forms.Label
    Friend WithEvents Label921 As System.Windows.Forms.Label
    Friend WithEvents Label924 As System.Windows.Forms.Label
    Friend WithEvents Label925 As System.Windows.Forms.Label
    Friend WithEvents Label926 As System.Windows.Forms.Label
    Friend WithEvents Label927 As System.Windows.Forms.Label
    Friend WithEvents Label928 As System.Windows.Forms.Label
    Friend WithEvents Label936 As System.Windows.Forms.Label
    Friend WithEvents Label937 As System.Windows.Forms.Label
    Friend WithEvents Label938 As System.Windows.Forms.Label
    Friend WithEvents Label939 As System.Windows.Forms.Label
    Friend WithEvents Label940 As System.Windows.Forms.Label
    Friend WithEvents Label941 As System.Windows.Forms.Label
    Friend WithEvents Label942 As System.Windows.Forms.Label
    Friend WithEvents Label943 As System.Windows.Forms.Label
    Friend WithEvents Label902 As System.Windows.Forms.Label
    Friend WithEvents Label904 As System.Windows.Forms.Label
    Friend WithEvents Label905 As System.Windows.Forms.Label
    Friend WithEvents Label906 As System.Windows.Forms.Label
    Friend WithEvents Label907 As System.Windows.Forms.Label
    Friend WithEvents Label908 As System.Windows.Forms.Label
    Friend WithEvents Label909 As System.Windows.Forms.Label
    Friend WithEvents Label910 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label692 As System.Windows.Forms.Label
    Friend WithEvents GroupBox155 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxSkinColor2 As System.Windows.Forms.TextBox
    Friend WithEvents Label497 As System.Windows.Forms.Label
    Friend WithEvents Label496 As System.Windows.Forms.Label
    Friend WithEvents Label603 As System.Windows.Forms.Label
    Friend WithEvents Label596 As System.Windows.Forms.Label
    Friend WithEvents Label597 As System.Windows.Forms.Label
    Friend WithEvents Label598 As System.Windows.Forms.Label
    Friend WithEvents Label600 As System.Windows.Forms.Label
    Friend WithEvents Label601 As System.Windows.Forms.Label
    Friend WithEvents Label602 As System.Windows.Forms.Label
    Friend WithEvents Label579 As System.Windows.Forms.Label
    Friend WithEvents Label580 As System.Windows.Forms.Label
    Friend WithEvents Label581 As System.Windows.Forms.Label
    Friend WithEvents Label582 As System.Windows.Forms.Label
    Friend WithEvents Label583 As System.Windows.Forms.Label
    Friend WithEvents Label584 As System.Windows.Forms.Label
    Friend WithEvents Label585 As System.Windows.Forms.Label
    Friend WithEvents Label586 As System.Windows.Forms.Label
    Friend WithEvents Label587 As System.Windows.Forms.Label
    Friend WithEvents Label588 As System.Windows.Forms.Label
    Friend WithEvents Label589 As System.Windows.Forms.Label
    Friend WithEvents Label591 As System.Windows.Forms.Label
    Friend WithEvents Label592 As System.Windows.Forms.Label
    Friend WithEvents Label593 As System.Windows.Forms.Label
    Friend WithEvents Label594 As System.Windows.Forms.Label
    Friend WithEvents Label595 As System.Windows.Forms.Label
    Friend WithEvents Label553 As System.Windows.Forms.Label
    Friend WithEvents Label554 As System.Windows.Forms.Label
    Friend WithEvents Label555 As System.Windows.Forms.Label
    Friend WithEvents Label556 As System.Windows.Forms.Label
    Friend WithEvents Label557 As System.Windows.Forms.Label
    Friend WithEvents Label558 As System.Windows.Forms.Label
    Friend WithEvents Label559 As System.Windows.Forms.Label
    Friend WithEvents Label560 As System.Windows.Forms.Label
    Friend WithEvents Label561 As System.Windows.Forms.Label
    Friend WithEvents Label562 As System.Windows.Forms.Label
    Friend WithEvents Label563 As System.Windows.Forms.Label
    Friend WithEvents Label564 As System.Windows.Forms.Label
    Friend WithEvents Label565 As System.Windows.Forms.Label
    Friend WithEvents Label566 As System.Windows.Forms.Label
    Friend WithEvents Label567 As System.Windows.Forms.Label
    Friend WithEvents Label568 As System.Windows.Forms.Label
    Friend WithEvents Label569 As System.Windows.Forms.Label
    Friend WithEvents Label570 As System.Windows.Forms.Label
    Friend WithEvents Label571 As System.Windows.Forms.Label
    Friend WithEvents Label572 As System.Windows.Forms.Label
    Friend WithEvents Label573 As System.Windows.Forms.Label
    Friend WithEvents Label574 As System.Windows.Forms.Label
    Friend WithEvents Label575 As System.Windows.Forms.Label
    Friend WithEvents Label576 As System.Windows.Forms.Label
    Friend WithEvents Label577 As System.Windows.Forms.Label
    Friend WithEvents Label578 As System.Windows.Forms.Label
    Friend WithEvents Label499 As System.Windows.Forms.Label
    Friend WithEvents Label500 As System.Windows.Forms.Label
    Friend WithEvents Label501 As System.Windows.Forms.Label
    Friend WithEvents Label502 As System.Windows.Forms.Label
    Friend WithEvents Label503 As System.Windows.Forms.Label
    Friend WithEvents Label504 As System.Windows.Forms.Label
    Friend WithEvents Label505 As System.Windows.Forms.Label
    Friend WithEvents Label506 As System.Windows.Forms.Label
    Friend WithEvents Label507 As System.Windows.Forms.Label
    Friend WithEvents Label508 As System.Windows.Forms.Label
    Friend WithEvents Label509 As System.Windows.Forms.Label
    Friend WithEvents Label427 As System.Windows.Forms.Label
    Friend WithEvents Label482 As System.Windows.Forms.Label
    Friend WithEvents Label483 As System.Windows.Forms.Label
    Friend WithEvents Label484 As System.Windows.Forms.Label
    Friend WithEvents Label485 As System.Windows.Forms.Label
    Friend WithEvents Label486 As System.Windows.Forms.Label
    Friend WithEvents Label487 As System.Windows.Forms.Label
    Friend WithEvents Label488 As System.Windows.Forms.Label
    Friend WithEvents Label489 As System.Windows.Forms.Label
    Friend WithEvents Label490 As System.Windows.Forms.Label
    Friend WithEvents Label491 As System.Windows.Forms.Label
    Friend WithEvents Label492 As System.Windows.Forms.Label
    Friend WithEvents Label493 As System.Windows.Forms.Label
    Friend WithEvents Label494 As System.Windows.Forms.Label
    Friend WithEvents Label495 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelNOther As System.Windows.Forms.Label
    Friend WithEvents LabelOther As System.Windows.Forms.Label
    Friend WithEvents LabelNClassic As System.Windows.Forms.Label
    Friend WithEvents LabelClassic As System.Windows.Forms.Label
    Friend WithEvents LabelNClub As System.Windows.Forms.Label
    Friend WithEvents LabelNSelNat As System.Windows.Forms.Label
    Friend WithEvents LabelTeam As System.Windows.Forms.Label
    Friend WithEvents LabelSelNat As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBoxPos As System.Windows.Forms.PictureBox
    Friend WithEvents Label705 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label704 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxGB As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label699 As System.Windows.Forms.Label
    Friend WithEvents Label702 As System.Windows.Forms.Label
    Friend WithEvents Label703 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxLAC As System.Windows.Forms.CheckBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxAR As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSAC As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label700 As System.Windows.Forms.Label
    Friend WithEvents Label701 As System.Windows.Forms.Label
    Friend WithEvents Label696 As System.Windows.Forms.Label
    Friend WithEvents Label697 As System.Windows.Forms.Label
    Friend WithEvents Label698 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxMDf As System.Windows.Forms.CheckBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxAL As System.Windows.Forms.CheckBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxMC As System.Windows.Forms.CheckBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxMO As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxML As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label695 As System.Windows.Forms.Label
    Friend WithEvents Label694 As System.Windows.Forms.Label
    Friend WithEvents Label693 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxAI As System.Windows.Forms.CheckBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxAV As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSA As System.Windows.Forms.CheckBox
    Friend WithEvents ComboPosEnreg As System.Windows.Forms.ComboBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents ComboCotePref As System.Windows.Forms.ComboBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox227 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBoxStronger_Foot As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Nation As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBoxGrowthType As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxCommentaire As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBoxIndex As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPlayerType As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxID As System.Windows.Forms.TextBox
    Friend WithEvents Label405 As System.Windows.Forms.Label
    Friend WithEvents NUDPrecPiedFai As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDTaille As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDPoids As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents NUDAge As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDEndu As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDSpacing As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents ComboFreqBles As System.Windows.Forms.ComboBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents NUDFrPiedFai As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextProgres As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents ComboPiedFort As System.Windows.Forms.ComboBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents ComboNation As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextNomDos As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextNom As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
End Class
