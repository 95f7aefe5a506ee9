Imports PROEVOEditeur2010.Globals_PES2008
Imports PES2008Lib

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BAL_Editor
    Inherits System.Windows.Forms.Form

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
    
    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BAL_Editor))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripBtnOpen = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripBtnSave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ImageListTab = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ComboFreqBles = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.NUDAttaque = New System.Windows.Forms.NumericUpDown
        Me.ButtonFacesRelink = New System.Windows.Forms.Button
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown26 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown39 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown52 = New System.Windows.Forms.NumericUpDown
        Me.Label106 = New System.Windows.Forms.Label
        Me.NumericUpDown78 = New System.Windows.Forms.NumericUpDown
        Me.Button7 = New System.Windows.Forms.Button
        Me.NumericUpDown91 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown104 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TextBoxBALName = New System.Windows.Forms.TextBox
        Me.TabControlPlayers = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox37 = New System.Windows.Forms.GroupBox
        Me.Label944 = New System.Windows.Forms.Label
        Me.Label945 = New System.Windows.Forms.Label
        Me.Label946 = New System.Windows.Forms.Label
        Me.Label911 = New System.Windows.Forms.Label
        Me.Label912 = New System.Windows.Forms.Label
        Me.Label913 = New System.Windows.Forms.Label
        Me.Label914 = New System.Windows.Forms.Label
        Me.Label915 = New System.Windows.Forms.Label
        Me.Label916 = New System.Windows.Forms.Label
        Me.Label920 = New System.Windows.Forms.Label
        Me.Label921 = New System.Windows.Forms.Label
        Me.Label924 = New System.Windows.Forms.Label
        Me.Label925 = New System.Windows.Forms.Label
        Me.Label926 = New System.Windows.Forms.Label
        Me.Label927 = New System.Windows.Forms.Label
        Me.Label928 = New System.Windows.Forms.Label
        Me.Label936 = New System.Windows.Forms.Label
        Me.Label937 = New System.Windows.Forms.Label
        Me.Label938 = New System.Windows.Forms.Label
        Me.Label939 = New System.Windows.Forms.Label
        Me.Label940 = New System.Windows.Forms.Label
        Me.Label941 = New System.Windows.Forms.Label
        Me.Label942 = New System.Windows.Forms.Label
        Me.Label943 = New System.Windows.Forms.Label
        Me.Label902 = New System.Windows.Forms.Label
        Me.Label904 = New System.Windows.Forms.Label
        Me.Label905 = New System.Windows.Forms.Label
        Me.Label906 = New System.Windows.Forms.Label
        Me.Label907 = New System.Windows.Forms.Label
        Me.Label908 = New System.Windows.Forms.Label
        Me.Label909 = New System.Windows.Forms.Label
        Me.Label910 = New System.Windows.Forms.Label
        Me.GroupBox155 = New System.Windows.Forms.GroupBox
        Me.TextBoxSkinColor2 = New System.Windows.Forms.TextBox
        Me.Label497 = New System.Windows.Forms.Label
        Me.Label496 = New System.Windows.Forms.Label
        Me.Label603 = New System.Windows.Forms.Label
        Me.Label596 = New System.Windows.Forms.Label
        Me.Label597 = New System.Windows.Forms.Label
        Me.Label598 = New System.Windows.Forms.Label
        Me.Label600 = New System.Windows.Forms.Label
        Me.Label601 = New System.Windows.Forms.Label
        Me.Label602 = New System.Windows.Forms.Label
        Me.Label579 = New System.Windows.Forms.Label
        Me.Label580 = New System.Windows.Forms.Label
        Me.Label581 = New System.Windows.Forms.Label
        Me.Label587 = New System.Windows.Forms.Label
        Me.Label589 = New System.Windows.Forms.Label
        Me.Label592 = New System.Windows.Forms.Label
        Me.Label553 = New System.Windows.Forms.Label
        Me.Label554 = New System.Windows.Forms.Label
        Me.Label555 = New System.Windows.Forms.Label
        Me.Label556 = New System.Windows.Forms.Label
        Me.Label557 = New System.Windows.Forms.Label
        Me.Label558 = New System.Windows.Forms.Label
        Me.Label559 = New System.Windows.Forms.Label
        Me.Label560 = New System.Windows.Forms.Label
        Me.Label561 = New System.Windows.Forms.Label
        Me.Label562 = New System.Windows.Forms.Label
        Me.Label563 = New System.Windows.Forms.Label
        Me.Label564 = New System.Windows.Forms.Label
        Me.Label565 = New System.Windows.Forms.Label
        Me.Label566 = New System.Windows.Forms.Label
        Me.Label567 = New System.Windows.Forms.Label
        Me.Label568 = New System.Windows.Forms.Label
        Me.Label569 = New System.Windows.Forms.Label
        Me.Label570 = New System.Windows.Forms.Label
        Me.Label571 = New System.Windows.Forms.Label
        Me.Label572 = New System.Windows.Forms.Label
        Me.Label573 = New System.Windows.Forms.Label
        Me.Label574 = New System.Windows.Forms.Label
        Me.Label575 = New System.Windows.Forms.Label
        Me.Label576 = New System.Windows.Forms.Label
        Me.Label577 = New System.Windows.Forms.Label
        Me.Label578 = New System.Windows.Forms.Label
        Me.Label499 = New System.Windows.Forms.Label
        Me.Label500 = New System.Windows.Forms.Label
        Me.Label501 = New System.Windows.Forms.Label
        Me.Label502 = New System.Windows.Forms.Label
        Me.Label503 = New System.Windows.Forms.Label
        Me.Label504 = New System.Windows.Forms.Label
        Me.Label505 = New System.Windows.Forms.Label
        Me.Label506 = New System.Windows.Forms.Label
        Me.Label507 = New System.Windows.Forms.Label
        Me.Label508 = New System.Windows.Forms.Label
        Me.Label509 = New System.Windows.Forms.Label
        Me.Label427 = New System.Windows.Forms.Label
        Me.Label482 = New System.Windows.Forms.Label
        Me.Label483 = New System.Windows.Forms.Label
        Me.Label484 = New System.Windows.Forms.Label
        Me.Label485 = New System.Windows.Forms.Label
        Me.Label486 = New System.Windows.Forms.Label
        Me.Label487 = New System.Windows.Forms.Label
        Me.Label488 = New System.Windows.Forms.Label
        Me.Label489 = New System.Windows.Forms.Label
        Me.Label490 = New System.Windows.Forms.Label
        Me.Label491 = New System.Windows.Forms.Label
        Me.Label492 = New System.Windows.Forms.Label
        Me.Label493 = New System.Windows.Forms.Label
        Me.Label494 = New System.Windows.Forms.Label
        Me.Label495 = New System.Windows.Forms.Label
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.PictureBoxLogo64 = New System.Windows.Forms.PictureBox
        Me.PictureBoxLogo128 = New System.Windows.Forms.PictureBox
        Me.GroupBox178 = New System.Windows.Forms.GroupBox
        Me.TextBox_Match = New System.Windows.Forms.TextBox
        Me.Label161 = New System.Windows.Forms.Label
        Me.TextBox_League = New System.Windows.Forms.TextBox
        Me.Label160 = New System.Windows.Forms.Label
        Me.TextBox_Team = New System.Windows.Forms.TextBox
        Me.Label993 = New System.Windows.Forms.Label
        Me.TextBox_Week = New System.Windows.Forms.TextBox
        Me.Label992 = New System.Windows.Forms.Label
        Me.TextBox_Season = New System.Windows.Forms.TextBox
        Me.Label874 = New System.Windows.Forms.Label
        Me.GroupBox154 = New System.Windows.Forms.GroupBox
        Me.Label848 = New System.Windows.Forms.Label
        Me.Label849 = New System.Windows.Forms.Label
        Me.Label846 = New System.Windows.Forms.Label
        Me.Label847 = New System.Windows.Forms.Label
        Me.Label845 = New System.Windows.Forms.Label
        Me.Label844 = New System.Windows.Forms.Label
        Me.NUDPt6 = New System.Windows.Forms.NumericUpDown
        Me.NUDPt5 = New System.Windows.Forms.NumericUpDown
        Me.NUDPt4 = New System.Windows.Forms.NumericUpDown
        Me.NUDPt3 = New System.Windows.Forms.NumericUpDown
        Me.NUDPt2 = New System.Windows.Forms.NumericUpDown
        Me.NUDPt1 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label159 = New System.Windows.Forms.Label
        Me.CheckBoxGK = New System.Windows.Forms.CheckBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label158 = New System.Windows.Forms.Label
        Me.CheckBoxCWP = New System.Windows.Forms.CheckBox
        Me.CheckBoxSB = New System.Windows.Forms.CheckBox
        Me.CheckBoxCB = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.CheckBoxDMF = New System.Windows.Forms.CheckBox
        Me.CheckBoxWB = New System.Windows.Forms.CheckBox
        Me.CheckBoxCMF = New System.Windows.Forms.CheckBox
        Me.CheckBoxAMF = New System.Windows.Forms.CheckBox
        Me.CheckBoxSMF = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.CheckBoxWF = New System.Windows.Forms.CheckBox
        Me.CheckBoxCF = New System.Windows.Forms.CheckBox
        Me.CheckBoxSS = New System.Windows.Forms.CheckBox
        Me.ComboStart_Pos = New System.Windows.Forms.ComboBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.ComboCotePref = New System.Windows.Forms.ComboBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label163 = New System.Windows.Forms.Label
        Me.NumericUpDown105 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown106 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown107 = New System.Windows.Forms.NumericUpDown
        Me.ComboBoxGrowthType = New System.Windows.Forms.ComboBox
        Me.ComboBoxCommentaire = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBoxID = New System.Windows.Forms.TextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.NUDPrecPiedFai = New System.Windows.Forms.NumericUpDown
        Me.NUDTaille = New System.Windows.Forms.NumericUpDown
        Me.NUDPoids = New System.Windows.Forms.NumericUpDown
        Me.Label28 = New System.Windows.Forms.Label
        Me.NUDAge = New System.Windows.Forms.NumericUpDown
        Me.NUDEndu = New System.Windows.Forms.NumericUpDown
        Me.NUDSpacing = New System.Windows.Forms.NumericUpDown
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.NUDFrPiedFai = New System.Windows.Forms.NumericUpDown
        Me.Label39 = New System.Windows.Forms.Label
        Me.ComboPiedFort = New System.Windows.Forms.ComboBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.ComboNation = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextNomDos = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextNom = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LabelIndex = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Chart_BAL = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.GroupBox112 = New System.Windows.Forms.GroupBox
        Me.Label829 = New System.Windows.Forms.Label
        Me.CheckBox74 = New System.Windows.Forms.CheckBox
        Me.Label830 = New System.Windows.Forms.Label
        Me.Label831 = New System.Windows.Forms.Label
        Me.Label832 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label883 = New System.Windows.Forms.Label
        Me.Label884 = New System.Windows.Forms.Label
        Me.Label885 = New System.Windows.Forms.Label
        Me.CheckBox76 = New System.Windows.Forms.CheckBox
        Me.Label886 = New System.Windows.Forms.Label
        Me.CheckBox77 = New System.Windows.Forms.CheckBox
        Me.Label887 = New System.Windows.Forms.Label
        Me.CheckBox78 = New System.Windows.Forms.CheckBox
        Me.Label888 = New System.Windows.Forms.Label
        Me.CheckBox79 = New System.Windows.Forms.CheckBox
        Me.Label889 = New System.Windows.Forms.Label
        Me.Label890 = New System.Windows.Forms.Label
        Me.CheckBox80 = New System.Windows.Forms.CheckBox
        Me.Label891 = New System.Windows.Forms.Label
        Me.CheckBox81 = New System.Windows.Forms.CheckBox
        Me.Label892 = New System.Windows.Forms.Label
        Me.CheckBox82 = New System.Windows.Forms.CheckBox
        Me.Label893 = New System.Windows.Forms.Label
        Me.CheckBox83 = New System.Windows.Forms.CheckBox
        Me.CheckBox84 = New System.Windows.Forms.CheckBox
        Me.CheckBox85 = New System.Windows.Forms.CheckBox
        Me.CheckBox86 = New System.Windows.Forms.CheckBox
        Me.CheckBox87 = New System.Windows.Forms.CheckBox
        Me.CheckBox88 = New System.Windows.Forms.CheckBox
        Me.CheckBox89 = New System.Windows.Forms.CheckBox
        Me.CheckBox90 = New System.Windows.Forms.CheckBox
        Me.CheckBox91 = New System.Windows.Forms.CheckBox
        Me.CheckBox92 = New System.Windows.Forms.CheckBox
        Me.CheckBox93 = New System.Windows.Forms.CheckBox
        Me.CheckBox94 = New System.Windows.Forms.CheckBox
        Me.CheckBox95 = New System.Windows.Forms.CheckBox
        Me.GroupBox92 = New System.Windows.Forms.GroupBox
        Me.Label828 = New System.Windows.Forms.Label
        Me.CheckBox_S21 = New System.Windows.Forms.CheckBox
        Me.Label766 = New System.Windows.Forms.Label
        Me.Label767 = New System.Windows.Forms.Label
        Me.Label768 = New System.Windows.Forms.Label
        Me.Label769 = New System.Windows.Forms.Label
        Me.Label170 = New System.Windows.Forms.Label
        Me.Label770 = New System.Windows.Forms.Label
        Me.Label171 = New System.Windows.Forms.Label
        Me.Label771 = New System.Windows.Forms.Label
        Me.Label172 = New System.Windows.Forms.Label
        Me.Label173 = New System.Windows.Forms.Label
        Me.Label773 = New System.Windows.Forms.Label
        Me.Label174 = New System.Windows.Forms.Label
        Me.CheckBoxScooping = New System.Windows.Forms.CheckBox
        Me.Label175 = New System.Windows.Forms.Label
        Me.CheckBoxQuickScissors = New System.Windows.Forms.CheckBox
        Me.Label176 = New System.Windows.Forms.Label
        Me.CheckBoxMarseilleRoulette = New System.Windows.Forms.CheckBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.CheckBoxOneFootedRoulette = New System.Windows.Forms.CheckBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.CheckBoxCruyffTurn = New System.Windows.Forms.CheckBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.CheckBoxElastico = New System.Windows.Forms.CheckBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.CheckBoxCrossOverTurn = New System.Windows.Forms.CheckBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.CheckBoxReflexe = New System.Windows.Forms.CheckBox
        Me.CheckBoxToucheLg = New System.Windows.Forms.CheckBox
        Me.CheckBoxPasseur = New System.Windows.Forms.CheckBox
        Me.CheckBoxGB1vs1 = New System.Windows.Forms.CheckBox
        Me.CheckBoxBut1vs1 = New System.Windows.Forms.CheckBox
        Me.CheckBoxGBTab = New System.Windows.Forms.CheckBox
        Me.CheckBoxTirPenalty = New System.Windows.Forms.CheckBox
        Me.CheckBoxDefenLigne = New System.Windows.Forms.CheckBox
        Me.CheckBoxPasseSSCont = New System.Windows.Forms.CheckBox
        Me.CheckBoxCouv = New System.Windows.Forms.CheckBox
        Me.CheckBoxExt = New System.Windows.Forms.CheckBox
        Me.CheckBoxTacleGlis = New System.Windows.Forms.CheckBox
        Me.CheckBoxMarquage = New System.Windows.Forms.CheckBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label896 = New System.Windows.Forms.Label
        Me.Label895 = New System.Windows.Forms.Label
        Me.Label894 = New System.Windows.Forms.Label
        Me.RadioButton_C01_Def = New System.Windows.Forms.RadioButton
        Me.RadioButton_C01_Bal = New System.Windows.Forms.RadioButton
        Me.RadioButton_C01_Att = New System.Windows.Forms.RadioButton
        Me.GroupBox79 = New System.Windows.Forms.GroupBox
        Me.ButtonM10 = New System.Windows.Forms.Button
        Me.ButtonM5 = New System.Windows.Forms.Button
        Me.ButtonP10 = New System.Windows.Forms.Button
        Me.ButtonM2 = New System.Windows.Forms.Button
        Me.ButtonP5 = New System.Windows.Forms.Button
        Me.ButtonP2 = New System.Windows.Forms.Button
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.NumericUpDown79 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown80 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown81 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown82 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown83 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown84 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown85 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown86 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown87 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown88 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown89 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown90 = New System.Windows.Forms.NumericUpDown
        Me.Label131 = New System.Windows.Forms.Label
        Me.NumericUpDown92 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown93 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown94 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown95 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown96 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown97 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown98 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown99 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown100 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown101 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown102 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown103 = New System.Windows.Forms.NumericUpDown
        Me.Label66 = New System.Windows.Forms.Label
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown17 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown18 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown19 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown20 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown21 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown22 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown23 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown24 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown25 = New System.Windows.Forms.NumericUpDown
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown
        Me.Label37 = New System.Windows.Forms.Label
        Me.NUDPrecTir = New System.Windows.Forms.NumericUpDown
        Me.Label38 = New System.Windows.Forms.Label
        Me.NUDVitPasLg = New System.Windows.Forms.NumericUpDown
        Me.Label32 = New System.Windows.Forms.Label
        Me.NUDJeuEquipe = New System.Windows.Forms.NumericUpDown
        Me.Label33 = New System.Windows.Forms.Label
        Me.NUDTechGB = New System.Windows.Forms.NumericUpDown
        Me.Label34 = New System.Windows.Forms.Label
        Me.NUDMental = New System.Windows.Forms.NumericUpDown
        Me.Label29 = New System.Windows.Forms.Label
        Me.NUDPrecPasLg = New System.Windows.Forms.NumericUpDown
        Me.Label30 = New System.Windows.Forms.Label
        Me.NUDVitPasCt = New System.Windows.Forms.NumericUpDown
        Me.Label31 = New System.Windows.Forms.Label
        Me.NUDPrecPasCt = New System.Windows.Forms.NumericUpDown
        Me.Label19 = New System.Windows.Forms.Label
        Me.NUDAgres = New System.Windows.Forms.NumericUpDown
        Me.Label20 = New System.Windows.Forms.Label
        Me.NUDTech = New System.Windows.Forms.NumericUpDown
        Me.Label21 = New System.Windows.Forms.Label
        Me.NUDDetente = New System.Windows.Forms.NumericUpDown
        Me.Label22 = New System.Windows.Forms.Label
        Me.NUDTete = New System.Windows.Forms.NumericUpDown
        Me.Label23 = New System.Windows.Forms.Label
        Me.NUDEffet = New System.Windows.Forms.NumericUpDown
        Me.Label24 = New System.Windows.Forms.Label
        Me.NUDPrecCF = New System.Windows.Forms.NumericUpDown
        Me.Label25 = New System.Windows.Forms.Label
        Me.NUDTechTir = New System.Windows.Forms.NumericUpDown
        Me.Label26 = New System.Windows.Forms.Label
        Me.NUDPuisTir = New System.Windows.Forms.NumericUpDown
        Me.Label14 = New System.Windows.Forms.Label
        Me.NUDVitDrib = New System.Windows.Forms.NumericUpDown
        Me.Label15 = New System.Windows.Forms.Label
        Me.NUDPrecDrib = New System.Windows.Forms.NumericUpDown
        Me.Label16 = New System.Windows.Forms.Label
        Me.NUDAgilite = New System.Windows.Forms.NumericUpDown
        Me.Label17 = New System.Windows.Forms.Label
        Me.NUDReac = New System.Windows.Forms.NumericUpDown
        Me.Label18 = New System.Windows.Forms.Label
        Me.NUDAccel = New System.Windows.Forms.NumericUpDown
        Me.Label13 = New System.Windows.Forms.Label
        Me.NUDVitMax = New System.Windows.Forms.NumericUpDown
        Me.Label12 = New System.Windows.Forms.Label
        Me.NUDCondPhys = New System.Windows.Forms.NumericUpDown
        Me.Label11 = New System.Windows.Forms.Label
        Me.NUDEqui = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.NUDDefense = New System.Windows.Forms.NumericUpDown
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.NUDCF = New System.Windows.Forms.NumericUpDown
        Me.NUDDribble = New System.Windows.Forms.NumericUpDown
        Me.NUDTAB = New System.Windows.Forms.NumericUpDown
        Me.NUDDeg = New System.Windows.Forms.NumericUpDown
        Me.NUDDAB1 = New System.Windows.Forms.NumericUpDown
        Me.NUDDAB2 = New System.Windows.Forms.NumericUpDown
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.GroupBox100 = New System.Windows.Forms.GroupBox
        Me.TextBoxSkinColor = New System.Windows.Forms.TextBox
        Me.NUDSkinTexture = New System.Windows.Forms.NumericUpDown
        Me.NUDSkinColor = New System.Windows.Forms.NumericUpDown
        Me.Label408 = New System.Windows.Forms.Label
        Me.Label355 = New System.Windows.Forms.Label
        Me.GroupBox95 = New System.Windows.Forms.GroupBox
        Me.CheckBox_Untucked = New System.Windows.Forms.CheckBox
        Me.PictureBoxBoots = New System.Windows.Forms.PictureBox
        Me.GroupBox109 = New System.Windows.Forms.GroupBox
        Me.Label410 = New System.Windows.Forms.Label
        Me.ComboBoxUniSleeves = New System.Windows.Forms.ComboBox
        Me.Label424 = New System.Windows.Forms.Label
        Me.ComboBoxUniSocks = New System.Windows.Forms.ComboBox
        Me.TextBoxCUS = New System.Windows.Forms.TextBox
        Me.GroupBox96 = New System.Windows.Forms.GroupBox
        Me.TextBoxCWBL = New System.Windows.Forms.TextBox
        Me.TextBoxCWBR = New System.Windows.Forms.TextBox
        Me.ComboBoxCWBL = New System.Windows.Forms.ComboBox
        Me.CheckBoxWBL = New System.Windows.Forms.CheckBox
        Me.ComboBoxCWBR = New System.Windows.Forms.ComboBox
        Me.CheckBoxWBR = New System.Windows.Forms.CheckBox
        Me.GroupBox98 = New System.Windows.Forms.GroupBox
        Me.TextBoxCFBL = New System.Windows.Forms.TextBox
        Me.TextBoxCFBR = New System.Windows.Forms.TextBox
        Me.ComboBoxCFBL = New System.Windows.Forms.ComboBox
        Me.CheckBoxFBL = New System.Windows.Forms.CheckBox
        Me.ComboBoxCFBR = New System.Windows.Forms.ComboBox
        Me.CheckBoxFBR = New System.Windows.Forms.CheckBox
        Me.ComboBoxCUS = New System.Windows.Forms.ComboBox
        Me.Label425 = New System.Windows.Forms.Label
        Me.ComboBoxBoots = New System.Windows.Forms.ComboBox
        Me.CheckBoxGloves = New System.Windows.Forms.CheckBox
        Me.LabelGloves = New System.Windows.Forms.Label
        Me.CheckBoxUndershort = New System.Windows.Forms.CheckBox
        Me.CheckBoxTape = New System.Windows.Forms.CheckBox
        Me.GroupBox91 = New System.Windows.Forms.GroupBox
        Me.ComboBoxScanFaceFile = New System.Windows.Forms.ComboBox
        Me.ComboBoxSpecialHair = New System.Windows.Forms.ComboBox
        Me.Label550 = New System.Windows.Forms.Label
        Me.ComboBoxSpecialFace = New System.Windows.Forms.ComboBox
        Me.Label549 = New System.Windows.Forms.Label
        Me.TextBoxBinHair = New System.Windows.Forms.TextBox
        Me.Label498 = New System.Windows.Forms.Label
        Me.TextBoxBinFace = New System.Windows.Forms.TextBox
        Me.TextBoxActivation2 = New System.Windows.Forms.TextBox
        Me.CheckBoxSpecialHair = New System.Windows.Forms.CheckBox
        Me.CheckBoxSpecialFace = New System.Windows.Forms.CheckBox
        Me.Label406 = New System.Windows.Forms.Label
        Me.ComboBoxFaceMode = New System.Windows.Forms.ComboBox
        Me.TextBoxActivation = New System.Windows.Forms.TextBox
        Me.Label401 = New System.Windows.Forms.Label
        Me.Label402 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.NumericUpDown27 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown28 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown29 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown30 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown31 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown32 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown33 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown34 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown35 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown36 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown37 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown38 = New System.Windows.Forms.NumericUpDown
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.NumericUpDown40 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown41 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown42 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown43 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown44 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown45 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown46 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown47 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown48 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown49 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown50 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown51 = New System.Windows.Forms.NumericUpDown
        Me.Label81 = New System.Windows.Forms.Label
        Me.NumericUpDown53 = New System.Windows.Forms.NumericUpDown
        Me.Label82 = New System.Windows.Forms.Label
        Me.NumericUpDown54 = New System.Windows.Forms.NumericUpDown
        Me.Label83 = New System.Windows.Forms.Label
        Me.NumericUpDown55 = New System.Windows.Forms.NumericUpDown
        Me.Label84 = New System.Windows.Forms.Label
        Me.NumericUpDown56 = New System.Windows.Forms.NumericUpDown
        Me.Label85 = New System.Windows.Forms.Label
        Me.NumericUpDown57 = New System.Windows.Forms.NumericUpDown
        Me.Label86 = New System.Windows.Forms.Label
        Me.NumericUpDown58 = New System.Windows.Forms.NumericUpDown
        Me.Label87 = New System.Windows.Forms.Label
        Me.NumericUpDown59 = New System.Windows.Forms.NumericUpDown
        Me.Label88 = New System.Windows.Forms.Label
        Me.NumericUpDown60 = New System.Windows.Forms.NumericUpDown
        Me.Label89 = New System.Windows.Forms.Label
        Me.NumericUpDown61 = New System.Windows.Forms.NumericUpDown
        Me.Label90 = New System.Windows.Forms.Label
        Me.NumericUpDown62 = New System.Windows.Forms.NumericUpDown
        Me.Label91 = New System.Windows.Forms.Label
        Me.NumericUpDown63 = New System.Windows.Forms.NumericUpDown
        Me.Label92 = New System.Windows.Forms.Label
        Me.NumericUpDown64 = New System.Windows.Forms.NumericUpDown
        Me.Label93 = New System.Windows.Forms.Label
        Me.NumericUpDown65 = New System.Windows.Forms.NumericUpDown
        Me.Label94 = New System.Windows.Forms.Label
        Me.NumericUpDown66 = New System.Windows.Forms.NumericUpDown
        Me.Label95 = New System.Windows.Forms.Label
        Me.NumericUpDown67 = New System.Windows.Forms.NumericUpDown
        Me.Label96 = New System.Windows.Forms.Label
        Me.NumericUpDown68 = New System.Windows.Forms.NumericUpDown
        Me.Label97 = New System.Windows.Forms.Label
        Me.NumericUpDown69 = New System.Windows.Forms.NumericUpDown
        Me.Label98 = New System.Windows.Forms.Label
        Me.NumericUpDown70 = New System.Windows.Forms.NumericUpDown
        Me.Label99 = New System.Windows.Forms.Label
        Me.NumericUpDown71 = New System.Windows.Forms.NumericUpDown
        Me.Label100 = New System.Windows.Forms.Label
        Me.NumericUpDown72 = New System.Windows.Forms.NumericUpDown
        Me.Label101 = New System.Windows.Forms.Label
        Me.NumericUpDown73 = New System.Windows.Forms.NumericUpDown
        Me.Label102 = New System.Windows.Forms.Label
        Me.NumericUpDown74 = New System.Windows.Forms.NumericUpDown
        Me.Label103 = New System.Windows.Forms.Label
        Me.NumericUpDown75 = New System.Windows.Forms.NumericUpDown
        Me.Label104 = New System.Windows.Forms.Label
        Me.NumericUpDown76 = New System.Windows.Forms.NumericUpDown
        Me.Label105 = New System.Windows.Forms.Label
        Me.NumericUpDown77 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.CheckBox30 = New System.Windows.Forms.CheckBox
        Me.CheckBox31 = New System.Windows.Forms.CheckBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.MenuStrip.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.NUDAttaque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown104, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TabControlPlayers.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox155.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.PictureBoxLogo64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLogo128, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox178.SuspendLayout()
        Me.GroupBox154.SuspendLayout()
        CType(Me.NUDPt6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDPt5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDPt4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDPt3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDPt2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDPt1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDown105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDPrecPiedFai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDTaille, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDPoids, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDEndu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDSpacing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDFrPiedFai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.Chart_BAL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox112.SuspendLayout()
        Me.GroupBox92.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox79.SuspendLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDown79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDPrecTir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDVitPasLg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDJeuEquipe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDTechGB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDMental, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDPrecPasLg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDVitPasCt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDPrecPasCt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDAgres, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDTech, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDDetente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDTete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDEffet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDPrecCF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDTechTir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDPuisTir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDVitDrib, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDPrecDrib, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDAgilite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDReac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDAccel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDVitMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDCondPhys, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDEqui, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDDefense, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.NUDCF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDDribble, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDTAB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDDeg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDDAB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDDAB2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox100.SuspendLayout()
        CType(Me.NUDSkinTexture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDSkinColor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox95.SuspendLayout()
        CType(Me.PictureBoxBoots, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox109.SuspendLayout()
        Me.GroupBox96.SuspendLayout()
        Me.GroupBox98.SuspendLayout()
        Me.GroupBox91.SuspendLayout()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown77, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ToolsMenu, Me.HelpMenu})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip.Size = New System.Drawing.Size(1063, 24)
        Me.MenuStrip.TabIndex = 15
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.ToolStripSeparator1, Me.SaveToolStripMenuItem, Me.ToolStripSeparator4, Me.ExitToolStripMenuItem})
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(35, 20)
        Me.FileMenu.Text = "&File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = Global.PROEVOEditeur2010.My.Resources.Resources.open
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.OpenToolStripMenuItem.Text = "&Open"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(148, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = Global.PROEVOEditeur2010.My.Resources.Resources.Save2
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(148, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = Global.PROEVOEditeur2010.My.Resources.Resources.exit2
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Size = New System.Drawing.Size(44, 20)
        Me.ToolsMenu.Text = "&Tools"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(24, 20)
        Me.HelpMenu.Text = "?"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = Global.PROEVOEditeur2010.My.Resources.Resources.BAL2
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.AboutToolStripMenuItem.Text = "&About ..."
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 773)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1063, 22)
        Me.StatusStrip1.TabIndex = 16
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(11, 17)
        Me.ToolStripStatusLabel1.Text = "."
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripBtnOpen, Me.ToolStripSeparator2, Me.ToolStripBtnSave, Me.ToolStripSeparator3})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1063, 25)
        Me.ToolStrip1.TabIndex = 17
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripBtnOpen
        '
        Me.ToolStripBtnOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnOpen.Image = Global.PROEVOEditeur2010.My.Resources.Resources.open
        Me.ToolStripBtnOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnOpen.Name = "ToolStripBtnOpen"
        Me.ToolStripBtnOpen.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripBtnOpen.Text = "Open File"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripBtnSave
        '
        Me.ToolStripBtnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnSave.Image = Global.PROEVOEditeur2010.My.Resources.Resources.Save2
        Me.ToolStripBtnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnSave.Name = "ToolStripBtnSave"
        Me.ToolStripBtnSave.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripBtnSave.Text = "Save File"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ImageListTab
        '
        Me.ImageListTab.ImageStream = CType(resources.GetObject("ImageListTab.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListTab.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListTab.Images.SetKeyName(0, "info.png")
        Me.ImageListTab.Images.SetKeyName(1, "caractéristiques.png")
        Me.ImageListTab.Images.SetKeyName(2, "face.png")
        Me.ImageListTab.Images.SetKeyName(3, "favorites.png")
        '
        'ComboFreqBles
        '
        Me.ComboFreqBles.FormattingEnabled = True


        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()
        Call InitializeComponentPart6()
        Call InitializeComponentPart7()
        Call InitializeComponentPart8()
        Call InitializeComponentPart9()
        Call InitializeComponentPart10()

    End Sub

End Class
