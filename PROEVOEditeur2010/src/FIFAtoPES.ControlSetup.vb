Partial Public Class FIFAtoPES
    Inherits System.Windows.Forms.Form
#Region "INITIALISATION DU COMPOSANT"

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Peut être modifiée à l'aide du Concepteur Windows Form. 
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBoxAcceleration = New System.Windows.Forms.TextBox
        Me.TextBoxAgility = New System.Windows.Forms.TextBox
        Me.LabelAcceleration = New System.Windows.Forms.Label
        Me.TextBoxBalance = New System.Windows.Forms.TextBox
        Me.LabelAgility = New System.Windows.Forms.Label
        Me.TextBoxJumping = New System.Windows.Forms.TextBox
        Me.LabelBalance = New System.Windows.Forms.Label
        Me.TextBoxNaturalFitness = New System.Windows.Forms.TextBox
        Me.LabelJumping = New System.Windows.Forms.Label
        Me.TextBoxPace = New System.Windows.Forms.TextBox
        Me.LabelNaturalFitness = New System.Windows.Forms.Label
        Me.TextBoxStamina = New System.Windows.Forms.TextBox
        Me.LabelPace = New System.Windows.Forms.Label
        Me.TextBoxStrength = New System.Windows.Forms.TextBox
        Me.LabelStamina = New System.Windows.Forms.Label
        Me.LabelStrenght = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBoxAggression = New System.Windows.Forms.TextBox
        Me.TextBoxAnticipation = New System.Windows.Forms.TextBox
        Me.LabelTeamWork = New System.Windows.Forms.Label
        Me.TextBoxBravery = New System.Windows.Forms.TextBox
        Me.LabelAggression = New System.Windows.Forms.Label
        Me.TextBoxComposure = New System.Windows.Forms.TextBox
        Me.LabelPositioning = New System.Windows.Forms.Label
        Me.TextBoxConcentration = New System.Windows.Forms.TextBox
        Me.LabelAnticipation = New System.Windows.Forms.Label
        Me.TextBoxCreativity = New System.Windows.Forms.TextBox
        Me.LabelWorkRate = New System.Windows.Forms.Label
        Me.TextBoxDecisions = New System.Windows.Forms.TextBox
        Me.LabelBravery = New System.Windows.Forms.Label
        Me.TextBoxDetermination = New System.Windows.Forms.TextBox
        Me.LabelComposure = New System.Windows.Forms.Label
        Me.TextBoxFlair = New System.Windows.Forms.TextBox
        Me.LabelConcentration = New System.Windows.Forms.Label
        Me.TextBoxInfluence = New System.Windows.Forms.TextBox
        Me.LabelOffTheBall = New System.Windows.Forms.Label
        Me.TextBoxOffTheBall = New System.Windows.Forms.TextBox
        Me.LabelCreativity = New System.Windows.Forms.Label
        Me.TextBoxPositionning = New System.Windows.Forms.TextBox
        Me.LabelInfluence = New System.Windows.Forms.Label
        Me.TextBoxTeamwork = New System.Windows.Forms.TextBox
        Me.LabelDecisions = New System.Windows.Forms.Label
        Me.TextBoxWorkRate = New System.Windows.Forms.TextBox
        Me.LabelFlair = New System.Windows.Forms.Label
        Me.LabelDetermination = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBoxTechnique = New System.Windows.Forms.TextBox
        Me.LabelTechnique = New System.Windows.Forms.Label
        Me.TextBoxTackling = New System.Windows.Forms.TextBox
        Me.LabelTackling = New System.Windows.Forms.Label
        Me.TextBoxPenTaking = New System.Windows.Forms.TextBox
        Me.LabelPenTaking = New System.Windows.Forms.Label
        Me.TextBoxPassing = New System.Windows.Forms.TextBox
        Me.LabelPassing = New System.Windows.Forms.Label
        Me.TextBoxMarking = New System.Windows.Forms.TextBox
        Me.LabelMarking = New System.Windows.Forms.Label
        Me.TextBoxLongThrows = New System.Windows.Forms.TextBox
        Me.LabelLongThrows = New System.Windows.Forms.Label
        Me.TextBoxLongShots = New System.Windows.Forms.TextBox
        Me.LabelLongShots = New System.Windows.Forms.Label
        Me.TextBoxHeading = New System.Windows.Forms.TextBox
        Me.LabelHeading = New System.Windows.Forms.Label
        Me.TextBoxFK = New System.Windows.Forms.TextBox
        Me.LabelFK = New System.Windows.Forms.Label
        Me.TextBoxFirstTouch = New System.Windows.Forms.TextBox
        Me.LabelFirstTouch = New System.Windows.Forms.Label
        Me.TextBoxFinishing = New System.Windows.Forms.TextBox
        Me.LabelFinishing = New System.Windows.Forms.Label
        Me.TextBoxDribbling = New System.Windows.Forms.TextBox
        Me.LabelDribbling = New System.Windows.Forms.Label
        Me.TextBoxCrossing = New System.Windows.Forms.TextBox
        Me.LabelCrossing = New System.Windows.Forms.Label
        Me.TextBoxCorners = New System.Windows.Forms.TextBox
        Me.LabelCorners = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.TextBoxLeftFoot = New System.Windows.Forms.TextBox
        Me.TextBoxRightFoot = New System.Windows.Forms.TextBox
        Me.LabelLeftFoot = New System.Windows.Forms.Label
        Me.LabelRightFoot = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.TextBoxAverage = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.TextBoxSquadNumber = New System.Windows.Forms.TextBox
        Me.TextBoxNickName = New System.Windows.Forms.TextBox
        Me.LabelNickName = New System.Windows.Forms.Label
        Me.TextBoxDateOfBirth = New System.Windows.Forms.TextBox
        Me.TextBoxClub2 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.TextBoxWeight2 = New System.Windows.Forms.TextBox
        Me.TextBoxHeight2 = New System.Windows.Forms.TextBox
        Me.TextBoxNationality2 = New System.Windows.Forms.TextBox
        Me.TextBoxFirstName = New System.Windows.Forms.TextBox
        Me.TextBoxAge2 = New System.Windows.Forms.TextBox
        Me.TextBoxLastName = New System.Windows.Forms.TextBox
        Me.Label652 = New System.Windows.Forms.Label
        Me.LabelFirstName = New System.Windows.Forms.Label
        Me.LabelLastName = New System.Windows.Forms.Label
        Me.Label658 = New System.Windows.Forms.Label
        Me.Label659 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBoxRight = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBoxCentre = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBoxLeft = New System.Windows.Forms.TextBox
        Me.TextBoxFR = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.TextBoxST = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.TextBoxAMC = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.TextBoxAML = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.TextBoxML = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.TextBoxAMR = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.TextBoxMR = New System.Windows.Forms.TextBox
        Me.Label103 = New System.Windows.Forms.Label
        Me.TextBoxMC = New System.Windows.Forms.TextBox
        Me.Label105 = New System.Windows.Forms.Label
        Me.TextBoxDM = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.TextBoxWBL = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.TextBoxWBR = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.TextBoxDL = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.TextBoxDR = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.TextBoxDC = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.TextBoxSW = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.TextBoxGK = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.TextBoxConsistency = New System.Windows.Forms.TextBox
        Me.TextBoxDirtiness = New System.Windows.Forms.TextBox
        Me.LabelConsistency = New System.Windows.Forms.Label
        Me.TextBoxImportantMatch = New System.Windows.Forms.TextBox
        Me.LabelDirtiness = New System.Windows.Forms.Label
        Me.TextBoxInjuryProness = New System.Windows.Forms.TextBox
        Me.LabelImpMaths = New System.Windows.Forms.Label
        Me.TextBoxVersatility = New System.Windows.Forms.TextBox
        Me.LabelInjuryProness = New System.Windows.Forms.Label
        Me.LabelVersatility = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.TextBoxRushingOut = New System.Windows.Forms.TextBox
        Me.TextBoxTendencyPunch = New System.Windows.Forms.TextBox
        Me.LabelRushingOut = New System.Windows.Forms.Label
        Me.TextBoxThrowing = New System.Windows.Forms.TextBox
        Me.LabelTendencyToPunch = New System.Windows.Forms.Label
        Me.LabelThrowing = New System.Windows.Forms.Label
        Me.TextBoxAerialAbility = New System.Windows.Forms.TextBox
        Me.TextBoxCommandofAera = New System.Windows.Forms.TextBox
        Me.LabelAerialAbility = New System.Windows.Forms.Label
        Me.TextBoxCommunication = New System.Windows.Forms.TextBox
        Me.LabelCommandOfAera = New System.Windows.Forms.Label
        Me.TextBoxEccentricity = New System.Windows.Forms.TextBox
        Me.LabelCommunication = New System.Windows.Forms.Label
        Me.TextBoxHandling = New System.Windows.Forms.TextBox
        Me.LabelEccentricity = New System.Windows.Forms.Label
        Me.TextBoxKicking = New System.Windows.Forms.TextBox
        Me.LabelHandling = New System.Windows.Forms.Label
        Me.TextBoxOneonOnes = New System.Windows.Forms.TextBox
        Me.LabelKicking = New System.Windows.Forms.Label
        Me.TextBoxReflexes = New System.Windows.Forms.TextBox
        Me.LabelOneonOnes = New System.Windows.Forms.Label
        Me.LabelReflexes = New System.Windows.Forms.Label
        Me.BtnLoadFMDatabase903 = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.BtnLoadFMDatabase902 = New System.Windows.Forms.Button
        Me.ButtonImportPlayer = New System.Windows.Forms.Button
        Me.ButtonImportTeam = New System.Windows.Forms.Button
        Me.ButtonUpdateStats = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.GroupBox107 = New System.Windows.Forms.GroupBox
        Me.ComboCotePref = New System.Windows.Forms.ComboBox
        Me.PictureBoxPos = New System.Windows.Forms.PictureBox
        Me.ComboPosEnreg = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label660 = New System.Windows.Forms.Label
        Me.CheckBoxSMF = New System.Windows.Forms.CheckBox
        Me.CheckBoxCF = New System.Windows.Forms.CheckBox
        Me.CheckBoxSB = New System.Windows.Forms.CheckBox
        Me.CheckBoxSS = New System.Windows.Forms.CheckBox
        Me.CheckBoxCMF = New System.Windows.Forms.CheckBox
        Me.CheckBoxCB = New System.Windows.Forms.CheckBox
        Me.CheckBoxWB = New System.Windows.Forms.CheckBox
        Me.CheckBoxWF = New System.Windows.Forms.CheckBox
        Me.CheckBoxCWP = New System.Windows.Forms.CheckBox
        Me.CheckBoxAMF = New System.Windows.Forms.CheckBox
        Me.CheckBoxDMF = New System.Windows.Forms.CheckBox
        Me.CheckBoxGK = New System.Windows.Forms.CheckBox
        Me.Label661 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.NUDTaille = New System.Windows.Forms.NumericUpDown
        Me.NUDPoids = New System.Windows.Forms.NumericUpDown
        Me.NUDAge = New System.Windows.Forms.NumericUpDown
        Me.ComboFreqBles = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboPiedFort = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboNation = New System.Windows.Forms.ComboBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.TextNom = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.NUDEndu = New System.Windows.Forms.NumericUpDown
        Me.NUDFrPiedFai = New System.Windows.Forms.NumericUpDown
        Me.NUDPrecPiedFai = New System.Windows.Forms.NumericUpDown
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.CheckBoxToucheLg = New System.Windows.Forms.CheckBox
        Me.CheckBoxGB1vs1 = New System.Windows.Forms.CheckBox
        Me.CheckBoxGBTab = New System.Windows.Forms.CheckBox
        Me.CheckBoxDefenLigne = New System.Windows.Forms.CheckBox
        Me.CheckBoxCouv = New System.Windows.Forms.CheckBox
        Me.CheckBoxTacleGlis = New System.Windows.Forms.CheckBox
        Me.CheckBoxMarquage = New System.Windows.Forms.CheckBox
        Me.CheckBoxExt = New System.Windows.Forms.CheckBox
        Me.CheckBoxPasseSSCont = New System.Windows.Forms.CheckBox
        Me.CheckBoxTirPenalty = New System.Windows.Forms.CheckBox
        Me.CheckBoxCentre = New System.Windows.Forms.CheckBox
        Me.CheckBoxCote = New System.Windows.Forms.CheckBox
        Me.CheckBoxTirCentre = New System.Windows.Forms.CheckBox
        Me.CheckBoxLignes = New System.Windows.Forms.CheckBox
        Me.CheckBoxJoueurPointe = New System.Windows.Forms.CheckBox
        Me.CheckBoxBut1vs1 = New System.Windows.Forms.CheckBox
        Me.CheckBoxButeur = New System.Windows.Forms.CheckBox
        Me.CheckBoxPasseur = New System.Windows.Forms.CheckBox
        Me.CheckBoxLeader = New System.Windows.Forms.CheckBox
        Me.CheckBoxReflexe = New System.Windows.Forms.CheckBox
        Me.CheckBoxPlacement = New System.Windows.Forms.CheckBox
        Me.CheckBoxGarderBalDrib = New System.Windows.Forms.CheckBox
        Me.CheckBoxDribble = New System.Windows.Forms.CheckBox
        Me.Label170 = New System.Windows.Forms.Label
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label171 = New System.Windows.Forms.Label
        Me.Label172 = New System.Windows.Forms.Label
        Me.Label173 = New System.Windows.Forms.Label
        Me.Label174 = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.Label176 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label166 = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.Label168 = New System.Windows.Forms.Label
        Me.Label169 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.NUDPrecTir = New System.Windows.Forms.NumericUpDown
        Me.NUDVitPasLg = New System.Windows.Forms.NumericUpDown
        Me.NUDJeuEquipe = New System.Windows.Forms.NumericUpDown
        Me.NUDTechGB = New System.Windows.Forms.NumericUpDown
        Me.NUDMental = New System.Windows.Forms.NumericUpDown
        Me.NUDPrecPasLg = New System.Windows.Forms.NumericUpDown
        Me.NUDVitPasCt = New System.Windows.Forms.NumericUpDown
        Me.NUDPrecPasCt = New System.Windows.Forms.NumericUpDown
        Me.NUDAgres = New System.Windows.Forms.NumericUpDown
        Me.NUDTech = New System.Windows.Forms.NumericUpDown
        Me.NUDDetente = New System.Windows.Forms.NumericUpDown
        Me.NUDTete = New System.Windows.Forms.NumericUpDown
        Me.NUDEffet = New System.Windows.Forms.NumericUpDown
        Me.NUDPrecCF = New System.Windows.Forms.NumericUpDown
        Me.NUDTechTir = New System.Windows.Forms.NumericUpDown
        Me.NUDPuisTir = New System.Windows.Forms.NumericUpDown
        Me.NUDVitDrib = New System.Windows.Forms.NumericUpDown
        Me.NUDPrecDrib = New System.Windows.Forms.NumericUpDown
        Me.NUDAgilite = New System.Windows.Forms.NumericUpDown
        Me.NUDReac = New System.Windows.Forms.NumericUpDown
        Me.NUDAccel = New System.Windows.Forms.NumericUpDown
        Me.NUDVitMax = New System.Windows.Forms.NumericUpDown
        Me.NUDCondPhys = New System.Windows.Forms.NumericUpDown
        Me.NUDEqui = New System.Windows.Forms.NumericUpDown
        Me.NUDDefense = New System.Windows.Forms.NumericUpDown
        Me.NUDAttaque = New System.Windows.Forms.NumericUpDown
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.TextBoxName3 = New System.Windows.Forms.TextBox
        Me.ComboSelec = New System.Windows.Forms.ComboBox
        Me.Label124 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ButtonSearch = New System.Windows.Forms.Button
        Me.DataSet1 = New System.Data.DataSet
        Me.DataTable1 = New System.Data.DataTable
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataTable2 = New System.Data.DataTable
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NUDMinimumAge = New System.Windows.Forms.NumericUpDown
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DataSet2 = New System.Data.DataSet
        Me.table = New System.Data.DataTable
        Me.DataColumn110 = New System.Data.DataColumn
        Me.DataColumn111 = New System.Data.DataColumn
        Me.DataColumn112 = New System.Data.DataColumn
        Me.DataColumn113 = New System.Data.DataColumn
        Me.DataColumn114 = New System.Data.DataColumn
        Me.DataColumn115 = New System.Data.DataColumn
        Me.DataColumn116 = New System.Data.DataColumn
        Me.DataColumn117 = New System.Data.DataColumn
        Me.DataColumn118 = New System.Data.DataColumn
        Me.DataColumn119 = New System.Data.DataColumn
        Me.DataColumn120 = New System.Data.DataColumn
        Me.DataColumn121 = New System.Data.DataColumn
        Me.DataColumn122 = New System.Data.DataColumn
        Me.DataColumn123 = New System.Data.DataColumn
        Me.DataColumn124 = New System.Data.DataColumn
        Me.DataColumn125 = New System.Data.DataColumn
        Me.DataColumn126 = New System.Data.DataColumn
        Me.DataColumn127 = New System.Data.DataColumn
        Me.DataColumn128 = New System.Data.DataColumn
        Me.DataColumn129 = New System.Data.DataColumn
        Me.DataColumn130 = New System.Data.DataColumn
        Me.DataColumn131 = New System.Data.DataColumn
        Me.DataColumn132 = New System.Data.DataColumn
        Me.DataColumn133 = New System.Data.DataColumn
        Me.DataColumn134 = New System.Data.DataColumn
        Me.DataColumn135 = New System.Data.DataColumn
        Me.DataColumn136 = New System.Data.DataColumn
        Me.DataColumn137 = New System.Data.DataColumn
        Me.DataColumn138 = New System.Data.DataColumn
        Me.DataColumn139 = New System.Data.DataColumn
        Me.DataColumn140 = New System.Data.DataColumn
        Me.DataColumn141 = New System.Data.DataColumn
        Me.DataColumn142 = New System.Data.DataColumn
        Me.DataColumn143 = New System.Data.DataColumn
        Me.DataColumn144 = New System.Data.DataColumn
        Me.DataColumn145 = New System.Data.DataColumn
        Me.DataColumn146 = New System.Data.DataColumn
        Me.DataColumn147 = New System.Data.DataColumn
        Me.DataColumn148 = New System.Data.DataColumn
        Me.DataColumn149 = New System.Data.DataColumn
        Me.DataColumn150 = New System.Data.DataColumn
        Me.DataColumn151 = New System.Data.DataColumn
        Me.DataColumn152 = New System.Data.DataColumn
        Me.DataColumn153 = New System.Data.DataColumn
        Me.DataColumn154 = New System.Data.DataColumn
        Me.DataColumn155 = New System.Data.DataColumn
        Me.DataColumn156 = New System.Data.DataColumn
        Me.DataColumn157 = New System.Data.DataColumn
        Me.DataColumn158 = New System.Data.DataColumn
        Me.DataColumn159 = New System.Data.DataColumn
        Me.DataColumn160 = New System.Data.DataColumn
        Me.DataColumn161 = New System.Data.DataColumn
        Me.DataColumn162 = New System.Data.DataColumn
        Me.DataColumn163 = New System.Data.DataColumn
        Me.DataColumn164 = New System.Data.DataColumn
        Me.DataColumn165 = New System.Data.DataColumn
        Me.DataColumn166 = New System.Data.DataColumn
        Me.DataColumn167 = New System.Data.DataColumn
        Me.DataColumn168 = New System.Data.DataColumn
        Me.DataColumn169 = New System.Data.DataColumn
        Me.DataColumn170 = New System.Data.DataColumn
        Me.DataColumn171 = New System.Data.DataColumn
        Me.DataColumn172 = New System.Data.DataColumn
        Me.DataColumn173 = New System.Data.DataColumn
        Me.DataColumn174 = New System.Data.DataColumn
        Me.DataColumn175 = New System.Data.DataColumn
        Me.DataColumn176 = New System.Data.DataColumn
        Me.DataColumn177 = New System.Data.DataColumn
        Me.DataColumn178 = New System.Data.DataColumn
        Me.DataColumn179 = New System.Data.DataColumn
        Me.DataColumn180 = New System.Data.DataColumn
        Me.DataColumn181 = New System.Data.DataColumn
        Me.DataColumn182 = New System.Data.DataColumn
        Me.DataColumn183 = New System.Data.DataColumn
        Me.DataColumn184 = New System.Data.DataColumn
        Me.DataColumn185 = New System.Data.DataColumn
        Me.DataColumn186 = New System.Data.DataColumn
        Me.DataColumn187 = New System.Data.DataColumn
        Me.DataColumn188 = New System.Data.DataColumn
        Me.DataColumn189 = New System.Data.DataColumn
        Me.DataColumn190 = New System.Data.DataColumn
        Me.DataColumn191 = New System.Data.DataColumn
        Me.DataColumn192 = New System.Data.DataColumn
        Me.DataColumn193 = New System.Data.DataColumn
        Me.DataColumn194 = New System.Data.DataColumn
        Me.DataColumn195 = New System.Data.DataColumn
        Me.DataColumn196 = New System.Data.DataColumn
        Me.DataColumn197 = New System.Data.DataColumn
        Me.DataColumn211 = New System.Data.DataColumn
        Me.DataColumn212 = New System.Data.DataColumn
        Me.DataColumn213 = New System.Data.DataColumn
        Me.DataColumn214 = New System.Data.DataColumn
        Me.DataColumn215 = New System.Data.DataColumn
        Me.DataColumn216 = New System.Data.DataColumn
        Me.DataColumn217 = New System.Data.DataColumn
        Me.DataColumn218 = New System.Data.DataColumn
        Me.DataColumn219 = New System.Data.DataColumn
        Me.DataColumn220 = New System.Data.DataColumn
        Me.DataColumn221 = New System.Data.DataColumn
        Me.DataColumn222 = New System.Data.DataColumn
        Me.DataColumn223 = New System.Data.DataColumn
        Me.DataColumn224 = New System.Data.DataColumn
        Me.DataColumn225 = New System.Data.DataColumn
        Me.DataColumn226 = New System.Data.DataColumn
        Me.DataColumn227 = New System.Data.DataColumn
        Me.DataColumn228 = New System.Data.DataColumn
        Me.DataColumn229 = New System.Data.DataColumn
        Me.DataColumn230 = New System.Data.DataColumn
        Me.DataColumn231 = New System.Data.DataColumn
        Me.DataColumn232 = New System.Data.DataColumn
        Me.DataColumn233 = New System.Data.DataColumn
        Me.DataColumn234 = New System.Data.DataColumn
        Me.DataColumn235 = New System.Data.DataColumn
        Me.DataColumn236 = New System.Data.DataColumn
        Me.DataColumn237 = New System.Data.DataColumn
        Me.DataColumn238 = New System.Data.DataColumn
        Me.DataColumn239 = New System.Data.DataColumn
        Me.DataColumn240 = New System.Data.DataColumn
        Me.DataColumn241 = New System.Data.DataColumn
        Me.DataColumn242 = New System.Data.DataColumn
        Me.DataColumn243 = New System.Data.DataColumn
        Me.DataColumn244 = New System.Data.DataColumn
        Me.DataColumn245 = New System.Data.DataColumn
        Me.DataColumn246 = New System.Data.DataColumn
        Me.DataColumn247 = New System.Data.DataColumn
        Me.DataColumn248 = New System.Data.DataColumn
        Me.DataColumn249 = New System.Data.DataColumn
        Me.DataColumn250 = New System.Data.DataColumn
        Me.DataColumn251 = New System.Data.DataColumn
        Me.DataColumn252 = New System.Data.DataColumn
        Me.DataColumn253 = New System.Data.DataColumn
        Me.DataColumn254 = New System.Data.DataColumn
        Me.DataColumn255 = New System.Data.DataColumn
        Me.DataColumn256 = New System.Data.DataColumn
        Me.CheckBoxSelectAll = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxSelectedPlayers = New System.Windows.Forms.TextBox
        Me.TextBoxNbPlayerDestTeam = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.BGW2 = New System.ComponentModel.BackgroundWorker
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox107.SuspendLayout()
        CType(Me.PictureBoxPos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.NUDTaille, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDPoids, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDEndu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDFrPiedFai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDPrecPiedFai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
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
        CType(Me.NUDAttaque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDMinimumAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.table, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBoxAcceleration)
        Me.GroupBox3.Controls.Add(Me.TextBoxAgility)
        Me.GroupBox3.Controls.Add(Me.LabelAcceleration)
        Me.GroupBox3.Controls.Add(Me.TextBoxBalance)
        Me.GroupBox3.Controls.Add(Me.LabelAgility)
        Me.GroupBox3.Controls.Add(Me.TextBoxJumping)
        Me.GroupBox3.Controls.Add(Me.LabelBalance)
        Me.GroupBox3.Controls.Add(Me.TextBoxNaturalFitness)
        Me.GroupBox3.Controls.Add(Me.LabelJumping)
        Me.GroupBox3.Controls.Add(Me.TextBoxPace)
        Me.GroupBox3.Controls.Add(Me.LabelNaturalFitness)
        Me.GroupBox3.Controls.Add(Me.TextBoxStamina)
        Me.GroupBox3.Controls.Add(Me.LabelPace)
        Me.GroupBox3.Controls.Add(Me.TextBoxStrength)
        Me.GroupBox3.Controls.Add(Me.LabelStamina)
        Me.GroupBox3.Controls.Add(Me.LabelStrenght)
        Me.GroupBox3.Location = New System.Drawing.Point(301, 194)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(142, 195)
        Me.GroupBox3.TabIndex = 27
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Physical Attributes"
        '
        'TextBoxAcceleration
        '
        Me.TextBoxAcceleration.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAcceleration.Location = New System.Drawing.Point(89, 17)
        Me.TextBoxAcceleration.Name = "TextBoxAcceleration"
        Me.TextBoxAcceleration.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxAcceleration.TabIndex = 108
        Me.TextBoxAcceleration.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxAgility
        '
        Me.TextBoxAgility.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAgility.Location = New System.Drawing.Point(89, 39)
        Me.TextBoxAgility.Name = "TextBoxAgility"
        Me.TextBoxAgility.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxAgility.TabIndex = 107
        Me.TextBoxAgility.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelAcceleration
        '
        Me.LabelAcceleration.AutoSize = True
        Me.LabelAcceleration.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelAcceleration.Location = New System.Drawing.Point(6, 20)
        Me.LabelAcceleration.Name = "LabelAcceleration"
        Me.LabelAcceleration.Size = New System.Drawing.Size(66, 13)
        Me.LabelAcceleration.TabIndex = 25
        Me.LabelAcceleration.Text = "Acceleration"
        '
        'TextBoxBalance
        '
        Me.TextBoxBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBalance.Location = New System.Drawing.Point(89, 61)
        Me.TextBoxBalance.Name = "TextBoxBalance"
        Me.TextBoxBalance.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxBalance.TabIndex = 106
        Me.TextBoxBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelAgility
        '
        Me.LabelAgility.AutoSize = True
        Me.LabelAgility.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelAgility.Location = New System.Drawing.Point(6, 42)
        Me.LabelAgility.Name = "LabelAgility"
        Me.LabelAgility.Size = New System.Drawing.Size(34, 13)
        Me.LabelAgility.TabIndex = 27
        Me.LabelAgility.Text = "Agility"
        '
        'TextBoxJumping
        '
        Me.TextBoxJumping.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxJumping.Location = New System.Drawing.Point(89, 83)
        Me.TextBoxJumping.Name = "TextBoxJumping"
        Me.TextBoxJumping.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxJumping.TabIndex = 105
        Me.TextBoxJumping.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelBalance
        '
        Me.LabelBalance.AutoSize = True
        Me.LabelBalance.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelBalance.Location = New System.Drawing.Point(6, 64)
        Me.LabelBalance.Name = "LabelBalance"
        Me.LabelBalance.Size = New System.Drawing.Size(46, 13)
        Me.LabelBalance.TabIndex = 29
        Me.LabelBalance.Text = "Balance"
        '
        'TextBoxNaturalFitness
        '
        Me.TextBoxNaturalFitness.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxNaturalFitness.Location = New System.Drawing.Point(89, 105)
        Me.TextBoxNaturalFitness.Name = "TextBoxNaturalFitness"
        Me.TextBoxNaturalFitness.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxNaturalFitness.TabIndex = 104
        Me.TextBoxNaturalFitness.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelJumping
        '
        Me.LabelJumping.AutoSize = True
        Me.LabelJumping.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelJumping.Location = New System.Drawing.Point(6, 86)
        Me.LabelJumping.Name = "LabelJumping"
        Me.LabelJumping.Size = New System.Drawing.Size(46, 13)
        Me.LabelJumping.TabIndex = 31
        Me.LabelJumping.Text = "Jumping"
        '
        'TextBoxPace
        '
        Me.TextBoxPace.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPace.Location = New System.Drawing.Point(89, 127)
        Me.TextBoxPace.Name = "TextBoxPace"
        Me.TextBoxPace.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxPace.TabIndex = 103
        Me.TextBoxPace.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelNaturalFitness
        '
        Me.LabelNaturalFitness.AutoSize = True
        Me.LabelNaturalFitness.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelNaturalFitness.Location = New System.Drawing.Point(6, 108)
        Me.LabelNaturalFitness.Name = "LabelNaturalFitness"
        Me.LabelNaturalFitness.Size = New System.Drawing.Size(77, 13)
        Me.LabelNaturalFitness.TabIndex = 33
        Me.LabelNaturalFitness.Text = "Natural Fitness"
        '
        'TextBoxStamina
        '
        Me.TextBoxStamina.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxStamina.Location = New System.Drawing.Point(89, 149)
        Me.TextBoxStamina.Name = "TextBoxStamina"
        Me.TextBoxStamina.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxStamina.TabIndex = 102
        Me.TextBoxStamina.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelPace
        '
        Me.LabelPace.AutoSize = True
        Me.LabelPace.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelPace.Location = New System.Drawing.Point(6, 130)
        Me.LabelPace.Name = "LabelPace"
        Me.LabelPace.Size = New System.Drawing.Size(32, 13)
        Me.LabelPace.TabIndex = 35
        Me.LabelPace.Text = "Pace"
        '
        'TextBoxStrength
        '
        Me.TextBoxStrength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxStrength.Location = New System.Drawing.Point(89, 171)
        Me.TextBoxStrength.Name = "TextBoxStrength"
        Me.TextBoxStrength.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxStrength.TabIndex = 101
        Me.TextBoxStrength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelStamina
        '
        Me.LabelStamina.AutoSize = True
        Me.LabelStamina.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelStamina.Location = New System.Drawing.Point(6, 152)
        Me.LabelStamina.Name = "LabelStamina"
        Me.LabelStamina.Size = New System.Drawing.Size(45, 13)
        Me.LabelStamina.TabIndex = 37
        Me.LabelStamina.Text = "Stamina"
        '
        'LabelStrenght
        '
        Me.LabelStrenght.AutoSize = True
        Me.LabelStrenght.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelStrenght.Location = New System.Drawing.Point(6, 174)
        Me.LabelStrenght.Name = "LabelStrenght"
        Me.LabelStrenght.Size = New System.Drawing.Size(47, 13)
        Me.LabelStrenght.TabIndex = 39
        Me.LabelStrenght.Text = "Strength"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBoxAggression)
        Me.GroupBox1.Controls.Add(Me.TextBoxAnticipation)
        Me.GroupBox1.Controls.Add(Me.LabelTeamWork)
        Me.GroupBox1.Controls.Add(Me.TextBoxBravery)
        Me.GroupBox1.Controls.Add(Me.LabelAggression)
        Me.GroupBox1.Controls.Add(Me.TextBoxComposure)
        Me.GroupBox1.Controls.Add(Me.LabelPositioning)
        Me.GroupBox1.Controls.Add(Me.TextBoxConcentration)
        Me.GroupBox1.Controls.Add(Me.LabelAnticipation)
        Me.GroupBox1.Controls.Add(Me.TextBoxCreativity)
        Me.GroupBox1.Controls.Add(Me.LabelWorkRate)
        Me.GroupBox1.Controls.Add(Me.TextBoxDecisions)
        Me.GroupBox1.Controls.Add(Me.LabelBravery)
        Me.GroupBox1.Controls.Add(Me.TextBoxDetermination)
        Me.GroupBox1.Controls.Add(Me.LabelComposure)
        Me.GroupBox1.Controls.Add(Me.TextBoxFlair)
        Me.GroupBox1.Controls.Add(Me.LabelConcentration)
        Me.GroupBox1.Controls.Add(Me.TextBoxInfluence)
        Me.GroupBox1.Controls.Add(Me.LabelOffTheBall)
        Me.GroupBox1.Controls.Add(Me.TextBoxOffTheBall)
        Me.GroupBox1.Controls.Add(Me.LabelCreativity)
        Me.GroupBox1.Controls.Add(Me.TextBoxPositionning)
        Me.GroupBox1.Controls.Add(Me.LabelInfluence)
        Me.GroupBox1.Controls.Add(Me.TextBoxTeamwork)
        Me.GroupBox1.Controls.Add(Me.LabelDecisions)
        Me.GroupBox1.Controls.Add(Me.TextBoxWorkRate)
        Me.GroupBox1.Controls.Add(Me.LabelFlair)
        Me.GroupBox1.Controls.Add(Me.LabelDetermination)
        Me.GroupBox1.Location = New System.Drawing.Point(155, 194)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(140, 330)
        Me.GroupBox1.TabIndex = 26
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Mentals Attributes"
        '
        'TextBoxAggression
        '
        Me.TextBoxAggression.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAggression.Location = New System.Drawing.Point(85, 17)
        Me.TextBoxAggression.Name = "TextBoxAggression"
        Me.TextBoxAggression.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxAggression.TabIndex = 94
        Me.TextBoxAggression.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxAnticipation
        '
        Me.TextBoxAnticipation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAnticipation.Location = New System.Drawing.Point(85, 39)
        Me.TextBoxAnticipation.Name = "TextBoxAnticipation"
        Me.TextBoxAnticipation.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxAnticipation.TabIndex = 93
        Me.TextBoxAnticipation.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTeamWork
        '
        Me.LabelTeamWork.AutoSize = True
        Me.LabelTeamWork.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelTeamWork.Location = New System.Drawing.Point(6, 284)
        Me.LabelTeamWork.Name = "LabelTeamWork"
        Me.LabelTeamWork.Size = New System.Drawing.Size(63, 13)
        Me.LabelTeamWork.TabIndex = 63
        Me.LabelTeamWork.Text = "Team Work"
        '
        'TextBoxBravery
        '
        Me.TextBoxBravery.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBravery.Location = New System.Drawing.Point(85, 61)
        Me.TextBoxBravery.Name = "TextBoxBravery"
        Me.TextBoxBravery.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxBravery.TabIndex = 92
        Me.TextBoxBravery.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelAggression
        '
        Me.LabelAggression.AutoSize = True
        Me.LabelAggression.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelAggression.Location = New System.Drawing.Point(6, 20)
        Me.LabelAggression.Name = "LabelAggression"
        Me.LabelAggression.Size = New System.Drawing.Size(59, 13)
        Me.LabelAggression.TabIndex = 25
        Me.LabelAggression.Text = "Aggression"
        '
        'TextBoxComposure
        '
        Me.TextBoxComposure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxComposure.Location = New System.Drawing.Point(85, 83)
        Me.TextBoxComposure.Name = "TextBoxComposure"
        Me.TextBoxComposure.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxComposure.TabIndex = 91
        Me.TextBoxComposure.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelPositioning
        '
        Me.LabelPositioning.AutoSize = True
        Me.LabelPositioning.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelPositioning.Location = New System.Drawing.Point(6, 262)
        Me.LabelPositioning.Name = "LabelPositioning"
        Me.LabelPositioning.Size = New System.Drawing.Size(58, 13)
        Me.LabelPositioning.TabIndex = 61
        Me.LabelPositioning.Text = "Positioning"
        '
        'TextBoxConcentration
        '
        Me.TextBoxConcentration.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxConcentration.Location = New System.Drawing.Point(85, 105)
        Me.TextBoxConcentration.Name = "TextBoxConcentration"
        Me.TextBoxConcentration.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxConcentration.TabIndex = 90
        Me.TextBoxConcentration.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelAnticipation
        '
        Me.LabelAnticipation.AutoSize = True
        Me.LabelAnticipation.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelAnticipation.Location = New System.Drawing.Point(6, 42)
        Me.LabelAnticipation.Name = "LabelAnticipation"
        Me.LabelAnticipation.Size = New System.Drawing.Size(62, 13)
        Me.LabelAnticipation.TabIndex = 27
        Me.LabelAnticipation.Text = "Anticipation"
        '
        'TextBoxCreativity
        '
        Me.TextBoxCreativity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCreativity.Location = New System.Drawing.Point(85, 127)
        Me.TextBoxCreativity.Name = "TextBoxCreativity"
        Me.TextBoxCreativity.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxCreativity.TabIndex = 89
        Me.TextBoxCreativity.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWorkRate
        '
        Me.LabelWorkRate.AutoSize = True
        Me.LabelWorkRate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelWorkRate.Location = New System.Drawing.Point(6, 307)
        Me.LabelWorkRate.Name = "LabelWorkRate"
        Me.LabelWorkRate.Size = New System.Drawing.Size(59, 13)
        Me.LabelWorkRate.TabIndex = 57
        Me.LabelWorkRate.Text = "Work Rate"
        '
        'TextBoxDecisions
        '
        Me.TextBoxDecisions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDecisions.Location = New System.Drawing.Point(85, 149)
        Me.TextBoxDecisions.Name = "TextBoxDecisions"
        Me.TextBoxDecisions.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxDecisions.TabIndex = 88
        Me.TextBoxDecisions.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelBravery
        '
        Me.LabelBravery.AutoSize = True
        Me.LabelBravery.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelBravery.Location = New System.Drawing.Point(6, 64)
        Me.LabelBravery.Name = "LabelBravery"
        Me.LabelBravery.Size = New System.Drawing.Size(43, 13)
        Me.LabelBravery.TabIndex = 29
        Me.LabelBravery.Text = "Bravery"
        '
        'TextBoxDetermination
        '
        Me.TextBoxDetermination.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDetermination.Location = New System.Drawing.Point(85, 171)
        Me.TextBoxDetermination.Name = "TextBoxDetermination"
        Me.TextBoxDetermination.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxDetermination.TabIndex = 87
        Me.TextBoxDetermination.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelComposure
        '
        Me.LabelComposure.AutoSize = True
        Me.LabelComposure.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelComposure.Location = New System.Drawing.Point(6, 86)
        Me.LabelComposure.Name = "LabelComposure"
        Me.LabelComposure.Size = New System.Drawing.Size(60, 13)
        Me.LabelComposure.TabIndex = 31
        Me.LabelComposure.Text = "Composure"
        '
        'TextBoxFlair
        '
        Me.TextBoxFlair.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxFlair.Location = New System.Drawing.Point(85, 193)
        Me.TextBoxFlair.Name = "TextBoxFlair"
        Me.TextBoxFlair.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxFlair.TabIndex = 86
        Me.TextBoxFlair.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelConcentration
        '
        Me.LabelConcentration.AutoSize = True
        Me.LabelConcentration.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelConcentration.Location = New System.Drawing.Point(6, 108)
        Me.LabelConcentration.Name = "LabelConcentration"
        Me.LabelConcentration.Size = New System.Drawing.Size(73, 13)
        Me.LabelConcentration.TabIndex = 33
        Me.LabelConcentration.Text = "Concentration"
        '
        'TextBoxInfluence
        '
        Me.TextBoxInfluence.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxInfluence.Location = New System.Drawing.Point(85, 215)
        Me.TextBoxInfluence.Name = "TextBoxInfluence"
        Me.TextBoxInfluence.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxInfluence.TabIndex = 85
        Me.TextBoxInfluence.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelOffTheBall
        '
        Me.LabelOffTheBall.AutoSize = True
        Me.LabelOffTheBall.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelOffTheBall.Location = New System.Drawing.Point(6, 240)
        Me.LabelOffTheBall.Name = "LabelOffTheBall"
        Me.LabelOffTheBall.Size = New System.Drawing.Size(63, 13)
        Me.LabelOffTheBall.TabIndex = 51
        Me.LabelOffTheBall.Text = "Off The Ball"
        '
        'TextBoxOffTheBall
        '
        Me.TextBoxOffTheBall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOffTheBall.Location = New System.Drawing.Point(85, 237)
        Me.TextBoxOffTheBall.Name = "TextBoxOffTheBall"
        Me.TextBoxOffTheBall.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxOffTheBall.TabIndex = 84
        Me.TextBoxOffTheBall.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelCreativity
        '
        Me.LabelCreativity.AutoSize = True
        Me.LabelCreativity.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelCreativity.Location = New System.Drawing.Point(6, 130)
        Me.LabelCreativity.Name = "LabelCreativity"
        Me.LabelCreativity.Size = New System.Drawing.Size(50, 13)
        Me.LabelCreativity.TabIndex = 35
        Me.LabelCreativity.Text = "Creativity"
        '
        'TextBoxPositionning
        '
        Me.TextBoxPositionning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPositionning.Location = New System.Drawing.Point(85, 259)
        Me.TextBoxPositionning.Name = "TextBoxPositionning"
        Me.TextBoxPositionning.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxPositionning.TabIndex = 83
        Me.TextBoxPositionning.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelInfluence
        '
        Me.LabelInfluence.AutoSize = True
        Me.LabelInfluence.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelInfluence.Location = New System.Drawing.Point(6, 218)
        Me.LabelInfluence.Name = "LabelInfluence"
        Me.LabelInfluence.Size = New System.Drawing.Size(51, 13)
        Me.LabelInfluence.TabIndex = 49
        Me.LabelInfluence.Text = "Influence"
        '
        'TextBoxTeamwork
        '
        Me.TextBoxTeamwork.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTeamwork.Location = New System.Drawing.Point(85, 281)
        Me.TextBoxTeamwork.Name = "TextBoxTeamwork"
        Me.TextBoxTeamwork.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxTeamwork.TabIndex = 82
        Me.TextBoxTeamwork.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelDecisions
        '
        Me.LabelDecisions.AutoSize = True
        Me.LabelDecisions.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelDecisions.Location = New System.Drawing.Point(6, 152)
        Me.LabelDecisions.Name = "LabelDecisions"
        Me.LabelDecisions.Size = New System.Drawing.Size(53, 13)
        Me.LabelDecisions.TabIndex = 37
        Me.LabelDecisions.Text = "Decisions"
        '
        'TextBoxWorkRate
        '
        Me.TextBoxWorkRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWorkRate.Location = New System.Drawing.Point(85, 304)
        Me.TextBoxWorkRate.Name = "TextBoxWorkRate"
        Me.TextBoxWorkRate.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxWorkRate.TabIndex = 81
        Me.TextBoxWorkRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelFlair
        '
        Me.LabelFlair.AutoSize = True
        Me.LabelFlair.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelFlair.Location = New System.Drawing.Point(6, 196)
        Me.LabelFlair.Name = "LabelFlair"
        Me.LabelFlair.Size = New System.Drawing.Size(26, 13)
        Me.LabelFlair.TabIndex = 47
        Me.LabelFlair.Text = "Flair"
        '
        'LabelDetermination
        '
        Me.LabelDetermination.AutoSize = True
        Me.LabelDetermination.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelDetermination.Location = New System.Drawing.Point(6, 174)
        Me.LabelDetermination.Name = "LabelDetermination"
        Me.LabelDetermination.Size = New System.Drawing.Size(72, 13)
        Me.LabelDetermination.TabIndex = 39
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
#End Region
    End Class
