Partial Class OF2
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim CustomLabel1 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel
        Dim CustomLabel2 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel
        Dim CustomLabel3 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel
        Dim CustomLabel4 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel
        Dim CustomLabel5 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel
        Dim CustomLabel6 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Series17 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim DataPoint1 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 58.33R)
        Dim DataPoint7 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 58.33R)
        Dim DataPoint13 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(2.0R, 58.33R)
        Dim DataPoint19 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(3.0R, 58.33R)
        Dim DataPoint25 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(4.0R, 58.33R)
        Dim DataPoint31 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(5.0R, 58.33R)
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim DataPoint37 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 66.66R)
        Dim DataPoint38 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 66.66R)
        Dim DataPoint39 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(2.0R, 66.66R)
        Dim DataPoint2 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(3.0R, 66.66R)
        Dim DataPoint3 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(4.0R, 66.66R)
        Dim DataPoint4 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(5.0R, 66.66R)
        Dim Series18 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim DataPoint5 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 83.33R)
        Dim DataPoint6 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 83.33R)
        Dim DataPoint8 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 83.33R)
        Dim DataPoint9 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 83.33R)
        Dim DataPoint10 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 83.33R)
        Dim DataPoint11 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 83.33R)
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim DataPoint12 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 91.66R)
        Dim DataPoint14 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 91.66R)
        Dim DataPoint15 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 91.66R)
        Dim DataPoint16 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 91.66R)
        Dim DataPoint17 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 91.66R)
        Dim DataPoint18 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 91.66R)
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim DataPoint20 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 98.33R)
        Dim DataPoint21 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 98.33R)
        Dim DataPoint22 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 98.33R)
        Dim DataPoint23 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 98.33R)
        Dim DataPoint24 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 98.33R)
        Dim DataPoint26 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 98.33R)
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboSelec = New System.Windows.Forms.ComboBox
        Me.ListPlayer = New System.Windows.Forms.ListBox
        Me.LabelNumberPlayers = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Chart_Player1 = New System.Windows.Forms.DataVisualization.Charting.Chart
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
        Me.Label187 = New System.Windows.Forms.Label
        Me.Label692 = New System.Windows.Forms.Label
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
        Me.Label582 = New System.Windows.Forms.Label
        Me.Label583 = New System.Windows.Forms.Label
        Me.Label584 = New System.Windows.Forms.Label
        Me.Label585 = New System.Windows.Forms.Label
        Me.Label586 = New System.Windows.Forms.Label
        Me.Label587 = New System.Windows.Forms.Label
        Me.Label588 = New System.Windows.Forms.Label
        Me.Label589 = New System.Windows.Forms.Label
        Me.Label591 = New System.Windows.Forms.Label
        Me.Label592 = New System.Windows.Forms.Label
        Me.Label593 = New System.Windows.Forms.Label
        Me.Label594 = New System.Windows.Forms.Label
        Me.Label595 = New System.Windows.Forms.Label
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
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.LabelNOther = New System.Windows.Forms.Label
        Me.LabelOther = New System.Windows.Forms.Label
        Me.LabelNClassic = New System.Windows.Forms.Label
        Me.LabelClassic = New System.Windows.Forms.Label
        Me.LabelNClub = New System.Windows.Forms.Label
        Me.LabelNSelNat = New System.Windows.Forms.Label
        Me.LabelTeam = New System.Windows.Forms.Label
        Me.LabelSelNat = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.PictureBoxPos = New System.Windows.Forms.PictureBox
        Me.Label705 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label704 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.CheckBoxGB = New System.Windows.Forms.CheckBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label699 = New System.Windows.Forms.Label
        Me.Label702 = New System.Windows.Forms.Label
        Me.Label703 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.CheckBoxLAC = New System.Windows.Forms.CheckBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.CheckBoxAR = New System.Windows.Forms.CheckBox
        Me.CheckBoxSAC = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label700 = New System.Windows.Forms.Label
        Me.Label701 = New System.Windows.Forms.Label
        Me.Label696 = New System.Windows.Forms.Label
        Me.Label697 = New System.Windows.Forms.Label
        Me.Label698 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.CheckBoxMDf = New System.Windows.Forms.CheckBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.CheckBoxAL = New System.Windows.Forms.CheckBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.CheckBoxMC = New System.Windows.Forms.CheckBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.CheckBoxMO = New System.Windows.Forms.CheckBox
        Me.CheckBoxML = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label695 = New System.Windows.Forms.Label
        Me.Label694 = New System.Windows.Forms.Label
        Me.Label693 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.CheckBoxAI = New System.Windows.Forms.CheckBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.CheckBoxAV = New System.Windows.Forms.CheckBox
        Me.CheckBoxSA = New System.Windows.Forms.CheckBox
        Me.ComboPosEnreg = New System.Windows.Forms.ComboBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.ComboCotePref = New System.Windows.Forms.ComboBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBox227 = New System.Windows.Forms.TextBox
        Me.PictureBoxStronger_Foot = New System.Windows.Forms.PictureBox
        Me.PictureBox_Nation = New System.Windows.Forms.PictureBox
        Me.ComboBoxGrowthType = New System.Windows.Forms.ComboBox
        Me.ComboBoxCommentaire = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBoxIndex = New System.Windows.Forms.TextBox
        Me.TextBoxPlayerType = New System.Windows.Forms.TextBox
        Me.TextBoxID = New System.Windows.Forms.TextBox
        Me.Label405 = New System.Windows.Forms.Label
        Me.NUDPrecPiedFai = New System.Windows.Forms.NumericUpDown
        Me.NUDTaille = New System.Windows.Forms.NumericUpDown
        Me.NUDPoids = New System.Windows.Forms.NumericUpDown
        Me.Label28 = New System.Windows.Forms.Label
        Me.NUDAge = New System.Windows.Forms.NumericUpDown
        Me.NUDEndu = New System.Windows.Forms.NumericUpDown
        Me.NUDSpacing = New System.Windows.Forms.NumericUpDown
        Me.Label40 = New System.Windows.Forms.Label
        Me.ComboFreqBles = New System.Windows.Forms.ComboBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.NUDFrPiedFai = New System.Windows.Forms.NumericUpDown
        Me.TextProgres = New System.Windows.Forms.TextBox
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
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.GroupBox17.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.Chart_Player1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox155.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBoxPos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBoxStronger_Foot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Nation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDPrecPiedFai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDTaille, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDPoids, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDEndu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDSpacing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDFrPiedFai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1220, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox17.Controls.Add(Me.ComboBox1)
        Me.GroupBox17.Controls.Add(Me.ComboSelec)
        Me.GroupBox17.Location = New System.Drawing.Point(12, 28)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(216, 72)
        Me.GroupBox17.TabIndex = 48
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Filter"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.ItemHeight = 13
        Me.ComboBox1.Items.AddRange(New Object() {"Default Players Order", "Alpha Players Order", "Players by Nationality", "Players by Team", "Players by Position", "Free Players", "Free Players (without club and National Team)", "Players by Abilities", "Players by Skills", "Duplicate players by name, age etc...", "Duplicate players by stats"})
        Me.ComboBox1.Location = New System.Drawing.Point(6, 17)
        Me.ComboBox1.MaxDropDownItems = 20
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(204, 21)
        Me.ComboBox1.TabIndex = 29
        '
        'ComboSelec
        '
        Me.ComboSelec.FormattingEnabled = True
        Me.ComboSelec.ItemHeight = 13
        Me.ComboSelec.Location = New System.Drawing.Point(6, 44)
        Me.ComboSelec.MaxDropDownItems = 30
        Me.ComboSelec.Name = "ComboSelec"
        Me.ComboSelec.Size = New System.Drawing.Size(204, 21)
        Me.ComboSelec.TabIndex = 28
        '
        'ListPlayer
        '
        Me.ListPlayer.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.ListPlayer.FormattingEnabled = True
        Me.ListPlayer.ItemHeight = 16
        Me.ListPlayer.Location = New System.Drawing.Point(11, 106)
        Me.ListPlayer.Name = "ListPlayer"
        Me.ListPlayer.Size = New System.Drawing.Size(216, 516)
        Me.ListPlayer.TabIndex = 47
        '
        'LabelNumberPlayers
        '
        Me.LabelNumberPlayers.BackColor = System.Drawing.Color.Transparent
        Me.LabelNumberPlayers.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelNumberPlayers.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelNumberPlayers.Location = New System.Drawing.Point(28, 625)
        Me.LabelNumberPlayers.Name = "LabelNumberPlayers"
        Me.LabelNumberPlayers.Size = New System.Drawing.Size(177, 21)
        Me.LabelNumberPlayers.TabIndex = 50
        Me.LabelNumberPlayers.Text = "Numbers of Players"
        Me.LabelNumberPlayers.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(234, 28)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(984, 626)
        Me.TabControl1.TabIndex = 51
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Chart_Player1)
        Me.TabPage1.Controls.Add(Me.GroupBox37)
        Me.TabPage1.Controls.Add(Me.GroupBox15)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(976, 600)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Player Card"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(976, 702)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Team Card"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Chart_Player1
        '
        Me.Chart_Player1.BackColor = System.Drawing.Color.Transparent
        ChartArea2.AlignmentStyle = System.Windows.Forms.DataVisualization.Charting.AreaAlignmentStyles.None
        CustomLabel1.Text = "ATT"
        CustomLabel2.Text = "TEC"
        CustomLabel3.Text = "STA"
        CustomLabel4.Text = "DEF"
        CustomLabel5.Text = "POW"
        CustomLabel6.Text = "SPD"
        ChartArea2.AxisX.CustomLabels.Add(CustomLabel1)
        ChartArea2.AxisX.CustomLabels.Add(CustomLabel2)
        ChartArea2.AxisX.CustomLabels.Add(CustomLabel3)
        ChartArea2.AxisX.CustomLabels.Add(CustomLabel4)
        ChartArea2.AxisX.CustomLabels.Add(CustomLabel5)
        ChartArea2.AxisX.CustomLabels.Add(CustomLabel6)
        ChartArea2.AxisX.LineColor = System.Drawing.Color.Silver
        ChartArea2.AxisY.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.True
        ChartArea2.AxisY.IsStartedFromZero = False
        ChartArea2.AxisY.LabelStyle.Enabled = False
        ChartArea2.AxisY.LineColor = System.Drawing.Color.Silver
        ChartArea2.AxisY.LogarithmBase = 2
        ChartArea2.AxisY.MajorGrid.Interval = 0
        ChartArea2.AxisY.MajorGrid.IntervalOffset = 0
        ChartArea2.AxisY.MajorGrid.IntervalOffsetType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Auto
        ChartArea2.AxisY.MajorGrid.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Auto
        ChartArea2.AxisY.MajorGrid.LineColor = System.Drawing.Color.Silver
        ChartArea2.AxisY.MajorTickMark.Enabled = False
        ChartArea2.AxisY.Maximum = 100
        ChartArea2.AxisY.Minimum = 1
        ChartArea2.AxisY.ScaleBreakStyle.BreakLineStyle = System.Windows.Forms.DataVisualization.Charting.BreakLineStyle.None
        ChartArea2.BackColor = System.Drawing.Color.Black
        ChartArea2.Name = "Main_chart"
        ChartArea2.ShadowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Chart_Player1.ChartAreas.Add(ChartArea2)
        Legend2.Name = "Legend1"
        Me.Chart_Player1.Legends.Add(Legend2)
        Me.Chart_Player1.Location = New System.Drawing.Point(305, 454)
        Me.Chart_Player1.Name = "Chart_Player1"
        Series17.ChartArea = "Main_chart"
        Series17.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Radar
        Series17.Color = System.Drawing.Color.Lime
        Series17.CustomProperties = "RadarDrawingStyle=Line"
        Series17.IsVisibleInLegend = False
        Series17.Legend = "Legend1"
        Series17.Name = "Series2"
        Series17.Points.Add(DataPoint1)
        Series17.Points.Add(DataPoint7)
        Series17.Points.Add(DataPoint13)
        Series17.Points.Add(DataPoint19)
        Series17.Points.Add(DataPoint25)
        Series17.Points.Add(DataPoint31)
        Series2.ChartArea = "Main_chart"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Radar
        Series2.Color = System.Drawing.Color.Yellow
        Series2.CustomProperties = "RadarDrawingStyle=Line"
        Series2.IsVisibleInLegend = False
        Series2.Legend = "Legend1"
        Series2.Name = "Series3"
        Series2.Points.Add(DataPoint37)
        Series2.Points.Add(DataPoint38)
        Series2.Points.Add(DataPoint39)
        Series2.Points.Add(DataPoint2)
        Series2.Points.Add(DataPoint3)
        Series2.Points.Add(DataPoint4)
        Series18.ChartArea = "Main_chart"
        Series18.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Radar
        Series18.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Series18.CustomProperties = "RadarDrawingStyle=Line"
        Series18.IsVisibleInLegend = False
        Series18.Legend = "Legend1"
        Series18.Name = "Series4"
        Series18.Points.Add(DataPoint5)
        Series18.Points.Add(DataPoint6)
        Series18.Points.Add(DataPoint8)
        Series18.Points.Add(DataPoint9)
        Series18.Points.Add(DataPoint10)
        Series18.Points.Add(DataPoint11)
        Series3.ChartArea = "Main_chart"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Radar
        Series3.Color = System.Drawing.Color.Red
        Series3.CustomProperties = "RadarDrawingStyle=Line"
        Series3.IsVisibleInLegend = False
        Series3.Legend = "Legend1"
        Series3.Name = "Series5"
        Series3.Points.Add(DataPoint12)
        Series3.Points.Add(DataPoint14)
        Series3.Points.Add(DataPoint15)
        Series3.Points.Add(DataPoint16)
        Series3.Points.Add(DataPoint17)
        Series3.Points.Add(DataPoint18)
        Series4.ChartArea = "Main_chart"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Radar
        Series4.Color = System.Drawing.Color.White
        Series4.CustomProperties = "RadarDrawingStyle=Line"
        Series4.IsVisibleInLegend = False
        Series4.Legend = "Legend1"
        Series4.Name = "Series6"
        Series4.Points.Add(DataPoint20)
        Series4.Points.Add(DataPoint21)
        Series4.Points.Add(DataPoint22)
        Series4.Points.Add(DataPoint23)
        Series4.Points.Add(DataPoint24)
        Series4.Points.Add(DataPoint26)
        Series5.BorderColor = System.Drawing.Color.RoyalBlue
        Series5.BorderWidth = 2
        Series5.ChartArea = "Main_chart"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Radar
        Series5.Color = System.Drawing.Color.White
        Series5.IsVisibleInLegend = False
        Series5.Legend = "Legend1"
        Series5.Name = "Main"
        Me.Chart_Player1.Series.Add(Series17)
        Me.Chart_Player1.Series.Add(Series2)
        Me.Chart_Player1.Series.Add(Series18)
        Me.Chart_Player1.Series.Add(Series3)
        Me.Chart_Player1.Series.Add(Series4)
        Me.Chart_Player1.Series.Add(Series5)
        Me.Chart_Player1.Size = New System.Drawing.Size(274, 127)
        Me.Chart_Player1.TabIndex = 85
        Me.Chart_Player1.Text = "Chart2"
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.Label944)
        Me.GroupBox37.Controls.Add(Me.Label945)
        Me.GroupBox37.Controls.Add(Me.Label946)
        Me.GroupBox37.Controls.Add(Me.Label911)
        Me.GroupBox37.Controls.Add(Me.Label912)
        Me.GroupBox37.Controls.Add(Me.Label913)
        Me.GroupBox37.Controls.Add(Me.Label914)
        Me.GroupBox37.Controls.Add(Me.Label915)
        Me.GroupBox37.Controls.Add(Me.Label916)
        Me.GroupBox37.Controls.Add(Me.Label920)
        Me.GroupBox37.Controls.Add(Me.Label921)
        Me.GroupBox37.Controls.Add(Me.Label924)
        Me.GroupBox37.Controls.Add(Me.Label925)
        Me.GroupBox37.Controls.Add(Me.Label926)
        Me.GroupBox37.Controls.Add(Me.Label927)
        Me.GroupBox37.Controls.Add(Me.Label928)
        Me.GroupBox37.Controls.Add(Me.Label936)
        Me.GroupBox37.Controls.Add(Me.Label937)
        Me.GroupBox37.Controls.Add(Me.Label938)
        Me.GroupBox37.Controls.Add(Me.Label939)
        Me.GroupBox37.Controls.Add(Me.Label940)
        Me.GroupBox37.Controls.Add(Me.Label941)
        Me.GroupBox37.Controls.Add(Me.Label942)
        Me.GroupBox37.Controls.Add(Me.Label943)
        Me.GroupBox37.Controls.Add(Me.Label902)
        Me.GroupBox37.Controls.Add(Me.Label904)
        Me.GroupBox37.Controls.Add(Me.Label905)
        Me.GroupBox37.Controls.Add(Me.Label906)
        Me.GroupBox37.Controls.Add(Me.Label907)
        Me.GroupBox37.Controls.Add(Me.Label908)
        Me.GroupBox37.Controls.Add(Me.Label909)
        Me.GroupBox37.Controls.Add(Me.Label910)
        Me.GroupBox37.Controls.Add(Me.Label187)
        Me.GroupBox37.Controls.Add(Me.Label692)
        Me.GroupBox37.Controls.Add(Me.GroupBox155)
        Me.GroupBox37.Controls.Add(Me.Label603)
        Me.GroupBox37.Controls.Add(Me.Label596)
        Me.GroupBox37.Controls.Add(Me.Label597)
        Me.GroupBox37.Controls.Add(Me.Label598)
        Me.GroupBox37.Controls.Add(Me.Label600)
        Me.GroupBox37.Controls.Add(Me.Label601)
        Me.GroupBox37.Controls.Add(Me.Label602)
        Me.GroupBox37.Controls.Add(Me.Label579)
        Me.GroupBox37.Controls.Add(Me.Label580)
        Me.GroupBox37.Controls.Add(Me.Label581)
        Me.GroupBox37.Controls.Add(Me.Label582)
        Me.GroupBox37.Controls.Add(Me.Label583)
        Me.GroupBox37.Controls.Add(Me.Label584)
        Me.GroupBox37.Controls.Add(Me.Label585)
        Me.GroupBox37.Controls.Add(Me.Label586)
        Me.GroupBox37.Controls.Add(Me.Label587)
        Me.GroupBox37.Controls.Add(Me.Label588)
        Me.GroupBox37.Controls.Add(Me.Label589)
        Me.GroupBox37.Controls.Add(Me.Label591)
        Me.GroupBox37.Controls.Add(Me.Label592)
        Me.GroupBox37.Controls.Add(Me.Label593)
        Me.GroupBox37.Controls.Add(Me.Label594)
        Me.GroupBox37.Controls.Add(Me.Label595)
        Me.GroupBox37.Controls.Add(Me.Label553)
        Me.GroupBox37.Controls.Add(Me.Label554)
        Me.GroupBox37.Controls.Add(Me.Label555)
        Me.GroupBox37.Controls.Add(Me.Label556)
        Me.GroupBox37.Controls.Add(Me.Label557)
        Me.GroupBox37.Controls.Add(Me.Label558)
        Me.GroupBox37.Controls.Add(Me.Label559)
        Me.GroupBox37.Controls.Add(Me.Label560)
        Me.GroupBox37.Controls.Add(Me.Label561)
        Me.GroupBox37.Controls.Add(Me.Label562)
        Me.GroupBox37.Controls.Add(Me.Label563)
        Me.GroupBox37.Controls.Add(Me.Label564)
        Me.GroupBox37.Controls.Add(Me.Label565)
        Me.GroupBox37.Controls.Add(Me.Label566)
        Me.GroupBox37.Controls.Add(Me.Label567)
        Me.GroupBox37.Controls.Add(Me.Label568)
        Me.GroupBox37.Controls.Add(Me.Label569)
        Me.GroupBox37.Controls.Add(Me.Label570)
        Me.GroupBox37.Controls.Add(Me.Label571)
        Me.GroupBox37.Controls.Add(Me.Label572)
        Me.GroupBox37.Controls.Add(Me.Label573)
        Me.GroupBox37.Controls.Add(Me.Label574)
        Me.GroupBox37.Controls.Add(Me.Label575)
        Me.GroupBox37.Controls.Add(Me.Label576)
        Me.GroupBox37.Controls.Add(Me.Label577)
        Me.GroupBox37.Controls.Add(Me.Label578)
        Me.GroupBox37.Controls.Add(Me.Label499)
        Me.GroupBox37.Controls.Add(Me.Label500)
        Me.GroupBox37.Controls.Add(Me.Label501)
        Me.GroupBox37.Controls.Add(Me.Label502)
        Me.GroupBox37.Controls.Add(Me.Label503)
        Me.GroupBox37.Controls.Add(Me.Label504)
        Me.GroupBox37.Controls.Add(Me.Label505)
        Me.GroupBox37.Controls.Add(Me.Label506)
        Me.GroupBox37.Controls.Add(Me.Label507)
        Me.GroupBox37.Controls.Add(Me.Label508)
        Me.GroupBox37.Controls.Add(Me.Label509)
        Me.GroupBox37.Controls.Add(Me.Label427)
        Me.GroupBox37.Controls.Add(Me.Label482)
        Me.GroupBox37.Controls.Add(Me.Label483)
        Me.GroupBox37.Controls.Add(Me.Label484)
        Me.GroupBox37.Controls.Add(Me.Label485)
        Me.GroupBox37.Controls.Add(Me.Label486)
        Me.GroupBox37.Controls.Add(Me.Label487)
        Me.GroupBox37.Controls.Add(Me.Label488)
        Me.GroupBox37.Controls.Add(Me.Label489)
        Me.GroupBox37.Controls.Add(Me.Label490)
        Me.GroupBox37.Controls.Add(Me.Label491)
        Me.GroupBox37.Controls.Add(Me.Label492)
        Me.GroupBox37.Controls.Add(Me.Label493)
        Me.GroupBox37.Controls.Add(Me.Label494)
        Me.GroupBox37.Controls.Add(Me.Label495)
        Me.GroupBox37.Location = New System.Drawing.Point(585, 6)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(373, 568)
        Me.GroupBox37.TabIndex = 84
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Skills"
        '
        'Label944
        '
        Me.Label944.AutoSize = True
        Me.Label944.Enabled = False
        Me.Label944.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label944.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label944.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label944.Location = New System.Drawing.Point(234, 546)
        Me.Label944.Name = "Label944"
        Me.Label944.Size = New System.Drawing.Size(105, 12)
        Me.Label944.TabIndex = 173
        Me.Label944.Text = "C01 Defence Minded"
        Me.Label944.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label945
        '
        Me.Label945.AutoSize = True
        Me.Label945.Enabled = False
        Me.Label945.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label945.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label945.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label945.Location = New System.Drawing.Point(234, 529)
        Me.Label945.Name = "Label945"
        Me.Label945.Size = New System.Drawing.Size(71, 12)
        Me.Label945.TabIndex = 172
        Me.Label945.Text = "C01 Balanced"
        Me.Label945.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label946
        '
        Me.Label946.AutoSize = True
        Me.Label946.Enabled = False
        Me.Label946.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label946.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label946.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label946.Location = New System.Drawing.Point(234, 512)
        Me.Label946.Name = "Label946"
        Me.Label946.Size = New System.Drawing.Size(99, 12)
        Me.Label946.TabIndex = 171
        Me.Label946.Text = "C01 Attack Minded"
        Me.Label946.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label911
        '
        Me.Label911.AutoSize = True
        Me.Label911.Enabled = False
        Me.Label911.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label911.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label911.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label911.Location = New System.Drawing.Point(122, 376)
        Me.Label911.Name = "Label911"
        Me.Label911.Size = New System.Drawing.Size(102, 12)
        Me.Label911.TabIndex = 170
        Me.Label911.Text = "P21 Fox In The Box"
        Me.Label911.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label912
        '
        Me.Label912.AutoSize = True
        Me.Label912.Enabled = False
        Me.Label912.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label912.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label912.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label912.Location = New System.Drawing.Point(122, 341)
        Me.Label912.Name = "Label912"
        Me.Label912.Size = New System.Drawing.Size(92, 12)
        Me.Label912.TabIndex = 169
        Me.Label912.Text = "P19 Chasing Back"
        Me.Label912.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label913
        '
        Me.Label913.AutoSize = True
        Me.Label913.Enabled = False
        Me.Label913.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label913.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label913.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label913.Location = New System.Drawing.Point(122, 323)
        Me.Label913.Name = "Label913"
        Me.Label913.Size = New System.Drawing.Size(102, 12)
        Me.Label913.TabIndex = 168
        Me.Label913.Text = "P18 Extra Attacker"
        Me.Label913.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label914
        '
        Me.Label914.AutoSize = True
        Me.Label914.Enabled = False
        Me.Label914.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label914.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label914.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label914.Location = New System.Drawing.Point(122, 359)
        Me.Label914.Name = "Label914"
        Me.Label914.Size = New System.Drawing.Size(71, 12)
        Me.Label914.TabIndex = 167
        Me.Label914.Text = "P20 Talisman"
        Me.Label914.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label915
        '
        Me.Label915.AutoSize = True
        Me.Label915.Enabled = False
        Me.Label915.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label915.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label915.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label915.Location = New System.Drawing.Point(122, 305)
        Me.Label915.Name = "Label915"
        Me.Label915.Size = New System.Drawing.Size(95, 12)
        Me.Label915.TabIndex = 166
        Me.Label915.Text = "P17 Free Roaming"
        Me.Label915.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label916
        '
        Me.Label916.AutoSize = True
        Me.Label916.Enabled = False
        Me.Label916.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label916.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label916.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label916.Location = New System.Drawing.Point(122, 287)
        Me.Label916.Name = "Label916"
        Me.Label916.Size = New System.Drawing.Size(102, 12)
        Me.Label916.TabIndex = 165
        Me.Label916.Text = "P16 Dummy Runner"
        Me.Label916.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label920
        '
        Me.Label920.AutoSize = True
        Me.Label920.Enabled = False
        Me.Label920.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label920.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label920.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label920.Location = New System.Drawing.Point(122, 269)
        Me.Label920.Name = "Label920"
        Me.Label920.Size = New System.Drawing.Size(92, 12)
        Me.Label920.TabIndex = 164
        Me.Label920.Text = "P15 Goal Poacher"
        Me.Label920.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label921
        '
        Me.Label921.AutoSize = True
        Me.Label921.Enabled = False
        Me.Label921.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label921.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label921.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label921.Location = New System.Drawing.Point(122, 251)
        Me.Label921.Name = "Label921"
        Me.Label921.Size = New System.Drawing.Size(69, 12)
        Me.Label921.TabIndex = 163
        Me.Label921.Text = "P14 Enforcer"
        Me.Label921.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label924
        '
        Me.Label924.AutoSize = True
        Me.Label924.Enabled = False
        Me.Label924.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label924.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label924.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label924.Location = New System.Drawing.Point(122, 233)
        Me.Label924.Name = "Label924"
        Me.Label924.Size = New System.Drawing.Size(89, 12)
        Me.Label924.TabIndex = 162
        Me.Label924.Text = "P13 Long Ranger"
        Me.Label924.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label925
        '
        Me.Label925.AutoSize = True
        Me.Label925.Enabled = False
        Me.Label925.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label925.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label925.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label925.Location = New System.Drawing.Point(122, 197)
        Me.Label925.Name = "Label925"
        Me.Label925.Size = New System.Drawing.Size(97, 12)
        Me.Label925.TabIndex = 161
        Me.Label925.Text = "P11 Cut Back Pass"
        Me.Label925.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label926
        '
        Me.Label926.AutoSize = True
        Me.Label926.Enabled = False
        Me.Label926.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label926.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label926.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label926.Location = New System.Drawing.Point(122, 179)
        Me.Label926.Name = "Label926"
        Me.Label926.Size = New System.Drawing.Size(83, 12)
        Me.Label926.TabIndex = 160
        Me.Label926.Text = "P10 Box To Box"
        Me.Label926.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label927
        '
        Me.Label927.AutoSize = True
        Me.Label927.Enabled = False
        Me.Label927.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label927.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label927.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label927.Location = New System.Drawing.Point(122, 215)
        Me.Label927.Name = "Label927"
        Me.Label927.Size = New System.Drawing.Size(88, 12)
        Me.Label927.TabIndex = 159
        Me.Label927.Text = "P12 Incisive Run"
        Me.Label927.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label928
        '
        Me.Label928.AutoSize = True
        Me.Label928.Enabled = False
        Me.Label928.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label928.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label928.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label928.Location = New System.Drawing.Point(122, 161)
        Me.Label928.Name = "Label928"
        Me.Label928.Size = New System.Drawing.Size(81, 12)
        Me.Label928.TabIndex = 158
        Me.Label928.Text = "P09 Early Cross"
        Me.Label928.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label936
        '
        Me.Label936.AutoSize = True
        Me.Label936.Enabled = False
        Me.Label936.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label936.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label936.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label936.Location = New System.Drawing.Point(122, 143)
        Me.Label936.Name = "Label936"
        Me.Label936.Size = New System.Drawing.Size(95, 12)
        Me.Label936.TabIndex = 157
        Me.Label936.Text = "P08 Pinpoint Pass"
        Me.Label936.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label937
        '
        Me.Label937.AutoSize = True
        Me.Label937.Enabled = False
        Me.Label937.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label937.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label937.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label937.Location = New System.Drawing.Point(122, 125)
        Me.Label937.Name = "Label937"
        Me.Label937.Size = New System.Drawing.Size(83, 12)
        Me.Label937.TabIndex = 156
        Me.Label937.Text = "P07 Mazing Run"
        Me.Label937.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label938
        '
        Me.Label938.AutoSize = True
        Me.Label938.Enabled = False
        Me.Label938.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label938.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label938.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label938.Location = New System.Drawing.Point(122, 107)
        Me.Label938.Name = "Label938"
        Me.Label938.Size = New System.Drawing.Size(106, 12)
        Me.Label938.TabIndex = 155
        Me.Label938.Text = "P06 Speed Merchant"
        Me.Label938.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label939
        '
        Me.Label939.AutoSize = True
        Me.Label939.Enabled = False
        Me.Label939.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label939.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label939.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label939.Location = New System.Drawing.Point(122, 89)
        Me.Label939.Name = "Label939"
        Me.Label939.Size = New System.Drawing.Size(71, 12)
        Me.Label939.TabIndex = 154
        Me.Label939.Text = "P05 Trickster"
        Me.Label939.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label940
        '
        Me.Label940.AutoSize = True
        Me.Label940.Enabled = False
        Me.Label940.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label940.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label940.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label940.Location = New System.Drawing.Point(122, 71)
        Me.Label940.Name = "Label940"
        Me.Label940.Size = New System.Drawing.Size(85, 12)
        Me.Label940.TabIndex = 153
        Me.Label940.Text = "P04 Anchor Man"
        Me.Label940.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label941
        '
        Me.Label941.AutoSize = True
        Me.Label941.Enabled = False
        Me.Label941.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label941.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label941.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label941.Location = New System.Drawing.Point(122, 53)
        Me.Label941.Name = "Label941"
        Me.Label941.Size = New System.Drawing.Size(87, 12)
        Me.Label941.TabIndex = 152
        Me.Label941.Text = "P03 Classic N°10"
        Me.Label941.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label942
        '
        Me.Label942.AutoSize = True
        Me.Label942.Enabled = False
        Me.Label942.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label942.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label942.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label942.Location = New System.Drawing.Point(122, 36)
        Me.Label942.Name = "Label942"
        Me.Label942.Size = New System.Drawing.Size(83, 12)
        Me.Label942.TabIndex = 151
        Me.Label942.Text = "P02 Deep Cover"
        Me.Label942.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label943
        '
        Me.Label943.AutoSize = True
        Me.Label943.Enabled = False
        Me.Label943.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label943.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label943.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label943.Location = New System.Drawing.Point(122, 17)
        Me.Label943.Name = "Label943"
        Me.Label943.Size = New System.Drawing.Size(109, 12)
        Me.Label943.TabIndex = 150
        Me.Label943.Text = "P01 Overlapping Run"
        Me.Label943.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label902
        '
        Me.Label902.AutoSize = True
        Me.Label902.Enabled = False
        Me.Label902.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label902.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label902.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label902.Location = New System.Drawing.Point(234, 377)
        Me.Label902.Name = "Label902"
        Me.Label902.Size = New System.Drawing.Size(76, 12)
        Me.Label902.TabIndex = 149
        Me.Label902.Text = "S21 Super-Sub"
        Me.Label902.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label904
        '
        Me.Label904.AutoSize = True
        Me.Label904.Enabled = False
        Me.Label904.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label904.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label904.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label904.Location = New System.Drawing.Point(234, 341)
        Me.Label904.Name = "Label904"
        Me.Label904.Size = New System.Drawing.Size(134, 12)
        Me.Label904.TabIndex = 148
        Me.Label904.Text = "S19 Quick Scissors Dribble"
        Me.Label904.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label905
        '
        Me.Label905.AutoSize = True
        Me.Label905.Enabled = False
        Me.Label905.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label905.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label905.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label905.Location = New System.Drawing.Point(234, 323)
        Me.Label905.Name = "Label905"
        Me.Label905.Size = New System.Drawing.Size(104, 12)
        Me.Label905.TabIndex = 147
        Me.Label905.Text = "S18 Cross Over Turn"
        Me.Label905.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label906
        '
        Me.Label906.AutoSize = True
        Me.Label906.Enabled = False
        Me.Label906.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label906.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label906.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label906.Location = New System.Drawing.Point(234, 359)
        Me.Label906.Name = "Label906"
        Me.Label906.Size = New System.Drawing.Size(70, 12)
        Me.Label906.TabIndex = 146
        Me.Label906.Text = "S20 Scooping"
        Me.Label906.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label907
        '
        Me.Label907.AutoSize = True
        Me.Label907.Enabled = False
        Me.Label907.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label907.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label907.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label907.Location = New System.Drawing.Point(234, 305)
        Me.Label907.Name = "Label907"
        Me.Label907.Size = New System.Drawing.Size(65, 12)
        Me.Label907.TabIndex = 145
        Me.Label907.Text = "S17 Elastico"
        Me.Label907.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label908
        '
        Me.Label908.AutoSize = True
        Me.Label908.Enabled = False
        Me.Label908.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label908.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label908.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label908.Location = New System.Drawing.Point(234, 287)
        Me.Label908.Name = "Label908"
        Me.Label908.Size = New System.Drawing.Size(132, 12)
        Me.Label908.TabIndex = 144
        Me.Label908.Text = "S16 One-Footed Roulette"
        Me.Label908.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label909
        '
        Me.Label909.AutoSize = True
        Me.Label909.Enabled = False
        Me.Label909.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label909.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label909.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label909.Location = New System.Drawing.Point(234, 269)
        Me.Label909.Name = "Label909"
        Me.Label909.Size = New System.Drawing.Size(117, 12)
        Me.Label909.TabIndex = 143
        Me.Label909.Text = "S15 Marseille Roulette"
        Me.Label909.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label910
        '
        Me.Label910.AutoSize = True
        Me.Label910.Enabled = False
        Me.Label910.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label910.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label910.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label910.Location = New System.Drawing.Point(234, 251)
        Me.Label910.Name = "Label910"
        Me.Label910.Size = New System.Drawing.Size(79, 12)
        Me.Label910.TabIndex = 142
        Me.Label910.Text = "S14 Quick Turn"
        Me.Label910.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label187.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label187.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label187.Location = New System.Drawing.Point(89, 488)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(27, 19)
        Me.Label187.TabIndex = 141
        Me.Label187.Text = "99"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label692
        '
        Me.Label692.AutoSize = True
        Me.Label692.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label692.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label692.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label692.Location = New System.Drawing.Point(6, 488)
        Me.Label692.Name = "Label692"
        Me.Label692.Size = New System.Drawing.Size(86, 19)
        Me.Label692.TabIndex = 140
        Me.Label692.Text = "OVERALL"
        Me.Label692.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox155
        '
        Me.GroupBox155.Controls.Add(Me.TextBoxSkinColor2)
        Me.GroupBox155.Controls.Add(Me.Label497)
        Me.GroupBox155.Controls.Add(Me.Label496)
        Me.GroupBox155.Location = New System.Drawing.Point(6, 510)
        Me.GroupBox155.Name = "GroupBox155"
        Me.GroupBox155.Size = New System.Drawing.Size(184, 51)
        Me.GroupBox155.TabIndex = 139
        Me.GroupBox155.TabStop = False
        Me.GroupBox155.Text = "Faces"
        '
        'TextBoxSkinColor2
        '
        Me.TextBoxSkinColor2.Location = New System.Drawing.Point(136, 12)
        Me.TextBoxSkinColor2.Multiline = True
        Me.TextBoxSkinColor2.Name = "TextBoxSkinColor2"
        Me.TextBoxSkinColor2.ReadOnly = True
        Me.TextBoxSkinColor2.Size = New System.Drawing.Size(42, 33)
        Me.TextBoxSkinColor2.TabIndex = 48
        '
        'Label497
        '
        Me.Label497.AutoSize = True
        Me.Label497.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label497.Location = New System.Drawing.Point(6, 35)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(36, 13)
        Me.Label497.TabIndex = 1
        Me.Label497.Text = "Slots :"
        '
        'Label496
        '
        Me.Label496.AutoSize = True
        Me.Label496.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label496.Location = New System.Drawing.Point(6, 17)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(37, 13)
        Me.Label496.TabIndex = 0
        Me.Label496.Text = "Face :"
        '
        'Label603
        '
        Me.Label603.AutoSize = True
        Me.Label603.Enabled = False
        Me.Label603.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label603.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label603.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label603.Location = New System.Drawing.Point(234, 233)
        Me.Label603.Name = "Label603"
        Me.Label603.Size = New System.Drawing.Size(84, 12)
        Me.Label603.TabIndex = 138
        Me.Label603.Text = "S13 Long Throw"
        Me.Label603.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label596
        '
        Me.Label596.AutoSize = True
        Me.Label596.Enabled = False
        Me.Label596.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label596.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label596.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label596.Location = New System.Drawing.Point(234, 197)
        Me.Label596.Name = "Label596"
        Me.Label596.Size = New System.Drawing.Size(96, 12)
        Me.Label596.TabIndex = 137
        Me.Label596.Text = "S11 Penalty Saver"
        Me.Label596.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label597
        '
        Me.Label597.AutoSize = True
        Me.Label597.Enabled = False
        Me.Label597.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label597.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label597.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label597.Location = New System.Drawing.Point(234, 179)
        Me.Label597.Name = "Label597"
        Me.Label597.Size = New System.Drawing.Size(76, 12)
        Me.Label597.TabIndex = 136
        Me.Label597.Text = "S10 DF Leader"
        Me.Label597.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label598
        '
        Me.Label598.AutoSize = True
        Me.Label598.Enabled = False
        Me.Label598.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label598.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label598.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label598.Location = New System.Drawing.Point(234, 215)
        Me.Label598.Name = "Label598"
        Me.Label598.Size = New System.Drawing.Size(88, 12)
        Me.Label598.TabIndex = 135
        Me.Label598.Text = "S12 1on1 Keeper"
        Me.Label598.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label600
        '
        Me.Label600.AutoSize = True
        Me.Label600.Enabled = False
        Me.Label600.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label600.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label600.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label600.Location = New System.Drawing.Point(234, 161)
        Me.Label600.Name = "Label600"
        Me.Label600.Size = New System.Drawing.Size(69, 12)
        Me.Label600.TabIndex = 133
        Me.Label600.Text = "S09 Covering"
        Me.Label600.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label601
        '
        Me.Label601.AutoSize = True
        Me.Label601.Enabled = False
        Me.Label601.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label601.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label601.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label601.Location = New System.Drawing.Point(234, 143)
        Me.Label601.Name = "Label601"
        Me.Label601.Size = New System.Drawing.Size(85, 12)
        Me.Label601.TabIndex = 132
        Me.Label601.Text = "S08 Slide Tackle"
        Me.Label601.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label602
        '
        Me.Label602.AutoSize = True
        Me.Label602.Enabled = False
        Me.Label602.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label602.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label602.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label602.Location = New System.Drawing.Point(234, 125)
        Me.Label602.Name = "Label602"
        Me.Label602.Size = New System.Drawing.Size(88, 12)
        Me.Label602.TabIndex = 131
        Me.Label602.Text = "S07 Man Marking"
        Me.Label602.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label579
        '
        Me.Label579.AutoSize = True
        Me.Label579.Enabled = False
        Me.Label579.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label579.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label579.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label579.Location = New System.Drawing.Point(234, 107)
        Me.Label579.Name = "Label579"
        Me.Label579.Size = New System.Drawing.Size(96, 12)
        Me.Label579.TabIndex = 130
        Me.Label579.Text = "S06 Outside Curve"
        Me.Label579.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label580
        '
        Me.Label580.AutoSize = True
        Me.Label580.Enabled = False
        Me.Label580.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label580.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label580.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label580.Location = New System.Drawing.Point(234, 89)
        Me.Label580.Name = "Label580"
        Me.Label580.Size = New System.Drawing.Size(90, 12)
        Me.Label580.TabIndex = 129
        Me.Label580.Text = "S05 1-Touch Play"
        Me.Label580.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label581
        '
        Me.Label581.AutoSize = True
        Me.Label581.Enabled = False
        Me.Label581.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label581.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label581.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label581.Location = New System.Drawing.Point(234, 71)
        Me.Label581.Name = "Label581"
        Me.Label581.Size = New System.Drawing.Size(71, 12)
        Me.Label581.TabIndex = 128
        Me.Label581.Text = "S04 PK Taker"
        Me.Label581.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label582
        '
        Me.Label582.AutoSize = True
        Me.Label582.Enabled = False
        Me.Label582.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label582.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label582.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label582.Location = New System.Drawing.Point(234, 484)
        Me.Label582.Name = "Label582"
        Me.Label582.Size = New System.Drawing.Size(38, 12)
        Me.Label582.TabIndex = 127
        Me.Label582.Text = "Centre"
        Me.Label582.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label583
        '
        Me.Label583.AutoSize = True
        Me.Label583.Enabled = False
        Me.Label583.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label583.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label583.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label583.Location = New System.Drawing.Point(234, 466)
        Me.Label583.Name = "Label583"
        Me.Label583.Size = New System.Drawing.Size(26, 12)
        Me.Label583.TabIndex = 126
        Me.Label583.Text = "Side"
        Me.Label583.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label584
        '
        Me.Label584.AutoSize = True
        Me.Label584.Enabled = False
        Me.Label584.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label584.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label584.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label584.Location = New System.Drawing.Point(234, 449)
        Me.Label584.Name = "Label584"
        Me.Label584.Size = New System.Drawing.Size(123, 12)
        Me.Label584.TabIndex = 125
        Me.Label584.Text = "Shooting From Distance"
        Me.Label584.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label585
        '
        Me.Label585.AutoSize = True
        Me.Label585.Enabled = False
        Me.Label585.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label585.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label585.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label585.Location = New System.Drawing.Point(234, 431)
        Me.Label585.Name = "Label585"
        Me.Label585.Size = New System.Drawing.Size(83, 12)
        Me.Label585.TabIndex = 124
        Me.Label585.Text = "DF Positionning"
        Me.Label585.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label586
        '
        Me.Label586.AutoSize = True
        Me.Label586.Enabled = False
        Me.Label586.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label586.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label586.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label586.Location = New System.Drawing.Point(234, 413)
        Me.Label586.Name = "Label586"
        Me.Label586.Size = New System.Drawing.Size(63, 12)
        Me.Label586.TabIndex = 123
        Me.Label586.Text = "Post Player"
        Me.Label586.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label587
        '
        Me.Label587.AutoSize = True
        Me.Label587.Enabled = False
        Me.Label587.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label587.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label587.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label587.Location = New System.Drawing.Point(234, 53)
        Me.Label587.Name = "Label587"
        Me.Label587.Size = New System.Drawing.Size(82, 12)
        Me.Label587.TabIndex = 122
        Me.Label587.Text = "S03 1on1 Finish"
        Me.Label587.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label588
        '
        Me.Label588.AutoSize = True
        Me.Label588.Enabled = False
        Me.Label588.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label588.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label588.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label588.Location = New System.Drawing.Point(122, 484)
        Me.Label588.Name = "Label588"
        Me.Label588.Size = New System.Drawing.Size(41, 12)
        Me.Label588.TabIndex = 121
        Me.Label588.Text = "Scoring"
        Me.Label588.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label589
        '
        Me.Label589.AutoSize = True
        Me.Label589.Enabled = False
        Me.Label589.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label589.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label589.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label589.Location = New System.Drawing.Point(234, 36)
        Me.Label589.Name = "Label589"
        Me.Label589.Size = New System.Drawing.Size(59, 12)
        Me.Label589.TabIndex = 120
        Me.Label589.Text = "S02 Passer"
        Me.Label589.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label591
        '
        Me.Label591.AutoSize = True
        Me.Label591.Enabled = False
        Me.Label591.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label591.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label591.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label591.Location = New System.Drawing.Point(122, 466)
        Me.Label591.Name = "Label591"
        Me.Label591.Size = New System.Drawing.Size(63, 12)
        Me.Label591.TabIndex = 118
        Me.Label591.Text = "Playmaking"
        Me.Label591.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label592
        '
        Me.Label592.AutoSize = True
        Me.Label592.Enabled = False
        Me.Label592.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label592.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label592.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label592.Location = New System.Drawing.Point(234, 17)
        Me.Label592.Name = "Label592"
        Me.Label592.Size = New System.Drawing.Size(70, 12)
        Me.Label592.TabIndex = 117
        Me.Label592.Text = "S01 Reaction"
        Me.Label592.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label593
        '
        Me.Label593.AutoSize = True
        Me.Label593.Enabled = False
        Me.Label593.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label593.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label593.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label593.Location = New System.Drawing.Point(122, 449)
        Me.Label593.Name = "Label593"
        Me.Label593.Size = New System.Drawing.Size(67, 12)
        Me.Label593.TabIndex = 116
        Me.Label593.Text = "Positionning"
        Me.Label593.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label594
        '
        Me.Label594.AutoSize = True
        Me.Label594.Enabled = False
        Me.Label594.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label594.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label594.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label594.Location = New System.Drawing.Point(122, 431)
        Me.Label594.Name = "Label594"
        Me.Label594.Size = New System.Drawing.Size(91, 12)
        Me.Label594.TabIndex = 115
        Me.Label594.Text = "Tactical Dribbling"
        Me.Label594.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label595
        '
        Me.Label595.AutoSize = True
        Me.Label595.Enabled = False
        Me.Label595.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label595.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label595.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label595.Location = New System.Drawing.Point(122, 413)
        Me.Label595.Name = "Label595"
        Me.Label595.Size = New System.Drawing.Size(49, 12)
        Me.Label595.TabIndex = 114
        Me.Label595.Text = "Dribbling"
        Me.Label595.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label553
        '
        Me.Label553.AutoSize = True
        Me.Label553.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label553.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label553.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label553.Location = New System.Drawing.Point(99, 467)
        Me.Label553.Name = "Label553"
        Me.Label553.Size = New System.Drawing.Size(17, 12)
        Me.Label553.TabIndex = 110
        Me.Label553.Text = "99"
        Me.Label553.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label554
        '
        Me.Label554.AutoSize = True
        Me.Label554.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label554.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label554.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label554.Location = New System.Drawing.Point(99, 449)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(17, 12)
        Me.Label554.TabIndex = 109
        Me.Label554.Text = "99"
        Me.Label554.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label555
        '
        Me.Label555.AutoSize = True
        Me.Label555.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label555.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label555.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label555.Location = New System.Drawing.Point(99, 431)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(17, 12)
        Me.Label555.TabIndex = 108
        Me.Label555.Text = "99"
        Me.Label555.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label556
        '
        Me.Label556.AutoSize = True
        Me.Label556.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label556.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label556.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label556.Location = New System.Drawing.Point(99, 413)
        Me.Label556.Name = "Label556"
        Me.Label556.Size = New System.Drawing.Size(17, 12)
        Me.Label556.TabIndex = 107
        Me.Label556.Text = "99"
        Me.Label556.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label557
        '
        Me.Label557.AutoSize = True
        Me.Label557.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label557.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label557.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label557.Location = New System.Drawing.Point(99, 395)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(17, 12)
        Me.Label557.TabIndex = 106
        Me.Label557.Text = "99"
        Me.Label557.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label558
        '
        Me.Label558.AutoSize = True
        Me.Label558.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label558.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label558.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label558.Location = New System.Drawing.Point(99, 377)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(17, 12)
        Me.Label558.TabIndex = 105
        Me.Label558.Text = "99"
        Me.Label558.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label559
        '
        Me.Label559.AutoSize = True
        Me.Label559.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label559.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label559.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label559.Location = New System.Drawing.Point(99, 359)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(17, 12)
        Me.Label559.TabIndex = 104
        Me.Label559.Text = "99"
        Me.Label559.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label560
        '
        Me.Label560.AutoSize = True
        Me.Label560.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label560.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label560.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label560.Location = New System.Drawing.Point(99, 341)
        Me.Label560.Name = "Label560"
        Me.Label560.Size = New System.Drawing.Size(17, 12)
        Me.Label560.TabIndex = 103
        Me.Label560.Text = "99"
        Me.Label560.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label561
        '
        Me.Label561.AutoSize = True
        Me.Label561.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label561.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label561.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label561.Location = New System.Drawing.Point(99, 323)
        Me.Label561.Name = "Label561"
        Me.Label561.Size = New System.Drawing.Size(17, 12)
        Me.Label561.TabIndex = 102
        Me.Label561.Text = "99"
        Me.Label561.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label562
        '
        Me.Label562.AutoSize = True
        Me.Label562.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label562.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label562.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label562.Location = New System.Drawing.Point(99, 305)
        Me.Label562.Name = "Label562"
        Me.Label562.Size = New System.Drawing.Size(17, 12)
        Me.Label562.TabIndex = 101
        Me.Label562.Text = "99"
        Me.Label562.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label563
        '
        Me.Label563.AutoSize = True
        Me.Label563.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label563.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label563.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label563.Location = New System.Drawing.Point(99, 287)
        Me.Label563.Name = "Label563"
        Me.Label563.Size = New System.Drawing.Size(17, 12)
        Me.Label563.TabIndex = 100
        Me.Label563.Text = "99"
        Me.Label563.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label564
        '
        Me.Label564.AutoSize = True
        Me.Label564.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label564.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label564.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label564.Location = New System.Drawing.Point(99, 269)
        Me.Label564.Name = "Label564"
        Me.Label564.Size = New System.Drawing.Size(17, 12)
        Me.Label564.TabIndex = 99
        Me.Label564.Text = "99"
        Me.Label564.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label565
        '
        Me.Label565.AutoSize = True
        Me.Label565.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label565.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label565.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label565.Location = New System.Drawing.Point(99, 251)
        Me.Label565.Name = "Label565"
        Me.Label565.Size = New System.Drawing.Size(17, 12)
        Me.Label565.TabIndex = 98
        Me.Label565.Text = "99"
        Me.Label565.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label566
        '
        Me.Label566.AutoSize = True
        Me.Label566.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label566.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label566.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label566.Location = New System.Drawing.Point(99, 233)
        Me.Label566.Name = "Label566"
        Me.Label566.Size = New System.Drawing.Size(17, 12)
        Me.Label566.TabIndex = 97
        Me.Label566.Text = "99"
        Me.Label566.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label567
        '
        Me.Label567.AutoSize = True
        Me.Label567.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label567.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label567.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label567.Location = New System.Drawing.Point(99, 215)
        Me.Label567.Name = "Label567"
        Me.Label567.Size = New System.Drawing.Size(17, 12)
        Me.Label567.TabIndex = 96
        Me.Label567.Text = "99"
        Me.Label567.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label568
        '
        Me.Label568.AutoSize = True
        Me.Label568.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label568.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label568.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label568.Location = New System.Drawing.Point(99, 197)
        Me.Label568.Name = "Label568"
        Me.Label568.Size = New System.Drawing.Size(17, 12)
        Me.Label568.TabIndex = 95
        Me.Label568.Text = "99"
        Me.Label568.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label569
        '
        Me.Label569.AutoSize = True
        Me.Label569.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label569.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label569.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label569.Location = New System.Drawing.Point(99, 179)
        Me.Label569.Name = "Label569"
        Me.Label569.Size = New System.Drawing.Size(17, 12)
        Me.Label569.TabIndex = 94
        Me.Label569.Text = "99"
        Me.Label569.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label570
        '
        Me.Label570.AutoSize = True
        Me.Label570.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label570.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label570.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label570.Location = New System.Drawing.Point(99, 161)
        Me.Label570.Name = "Label570"
        Me.Label570.Size = New System.Drawing.Size(17, 12)
        Me.Label570.TabIndex = 93
        Me.Label570.Text = "99"
        Me.Label570.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label571
        '
        Me.Label571.AutoSize = True
        Me.Label571.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label571.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label571.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label571.Location = New System.Drawing.Point(99, 143)
        Me.Label571.Name = "Label571"
        Me.Label571.Size = New System.Drawing.Size(17, 12)
        Me.Label571.TabIndex = 92
        Me.Label571.Text = "99"
        Me.Label571.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label572
        '
        Me.Label572.AutoSize = True
        Me.Label572.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label572.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label572.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label572.Location = New System.Drawing.Point(99, 125)
        Me.Label572.Name = "Label572"
        Me.Label572.Size = New System.Drawing.Size(17, 12)
        Me.Label572.TabIndex = 91
        Me.Label572.Text = "99"
        Me.Label572.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label573
        '
        Me.Label573.AutoSize = True
        Me.Label573.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label573.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label573.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label573.Location = New System.Drawing.Point(99, 107)
        Me.Label573.Name = "Label573"
        Me.Label573.Size = New System.Drawing.Size(17, 12)
        Me.Label573.TabIndex = 90
        Me.Label573.Text = "99"
        Me.Label573.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label574
        '
        Me.Label574.AutoSize = True
        Me.Label574.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label574.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label574.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label574.Location = New System.Drawing.Point(99, 89)
        Me.Label574.Name = "Label574"
        Me.Label574.Size = New System.Drawing.Size(17, 12)
        Me.Label574.TabIndex = 89
        Me.Label574.Text = "99"
        Me.Label574.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label575
        '
        Me.Label575.AutoSize = True
        Me.Label575.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label575.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label575.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label575.Location = New System.Drawing.Point(99, 71)
        Me.Label575.Name = "Label575"
        Me.Label575.Size = New System.Drawing.Size(17, 12)
        Me.Label575.TabIndex = 88
        Me.Label575.Text = "99"
        Me.Label575.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label576
        '
        Me.Label576.AutoSize = True
        Me.Label576.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label576.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label576.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label576.Location = New System.Drawing.Point(99, 53)
        Me.Label576.Name = "Label576"
        Me.Label576.Size = New System.Drawing.Size(17, 12)
        Me.Label576.TabIndex = 87
        Me.Label576.Text = "99"
        Me.Label576.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label577
        '
        Me.Label577.AutoSize = True
        Me.Label577.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label577.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label577.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label577.Location = New System.Drawing.Point(99, 35)
        Me.Label577.Name = "Label577"
        Me.Label577.Size = New System.Drawing.Size(17, 12)
        Me.Label577.TabIndex = 86
        Me.Label577.Text = "99"
        Me.Label577.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label578
        '
        Me.Label578.AutoSize = True
        Me.Label578.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label578.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label578.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label578.Location = New System.Drawing.Point(99, 17)
        Me.Label578.Name = "Label578"
        Me.Label578.Size = New System.Drawing.Size(17, 12)
        Me.Label578.TabIndex = 85
        Me.Label578.Text = "99"
        Me.Label578.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label499
        '
        Me.Label499.AutoSize = True
        Me.Label499.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label499.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label499.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label499.Location = New System.Drawing.Point(6, 467)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(56, 12)
        Me.Label499.TabIndex = 81
        Me.Label499.Text = "Teamwork"
        Me.Label499.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label500
        '
        Me.Label500.AutoSize = True
        Me.Label500.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label500.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label500.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label500.Location = New System.Drawing.Point(6, 449)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(51, 12)
        Me.Label500.TabIndex = 80
        Me.Label500.Text = "GK Skills"
        Me.Label500.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label501
        '
        Me.Label501.AutoSize = True
        Me.Label501.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label501.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label501.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label501.Location = New System.Drawing.Point(6, 431)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(52, 12)
        Me.Label501.TabIndex = 79
        Me.Label501.Text = "Mentality"
        Me.Label501.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label502
        '
        Me.Label502.AutoSize = True
        Me.Label502.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label502.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label502.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label502.Location = New System.Drawing.Point(6, 413)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(62, 12)
        Me.Label502.TabIndex = 78
        Me.Label502.Text = "Aggression"
        Me.Label502.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label503
        '
        Me.Label503.AutoSize = True
        Me.Label503.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label503.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label503.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label503.Location = New System.Drawing.Point(6, 395)
        Me.Label503.Name = "Label503"
        Me.Label503.Size = New System.Drawing.Size(57, 12)
        Me.Label503.TabIndex = 77
        Me.Label503.Text = "Technique"
        Me.Label503.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label504
        '
        Me.Label504.AutoSize = True
        Me.Label504.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label504.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label504.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label504.Location = New System.Drawing.Point(6, 377)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(31, 12)
        Me.Label504.TabIndex = 76
        Me.Label504.Text = "Jump"
        Me.Label504.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label505
        '
        Me.Label505.AutoSize = True
        Me.Label505.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label505.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label505.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label505.Location = New System.Drawing.Point(6, 359)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(41, 12)
        Me.Label505.TabIndex = 75
        Me.Label505.Text = "Header"
        Me.Label505.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label506
        '
        Me.Label506.AutoSize = True
        Me.Label506.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label506.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label506.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label506.Location = New System.Drawing.Point(6, 341)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(41, 12)
        Me.Label506.TabIndex = 74
        Me.Label506.Text = "Swerve"
        Me.Label506.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label507
        '
        Me.Label507.AutoSize = True
        Me.Label507.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label507.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label507.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label507.Location = New System.Drawing.Point(6, 323)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(69, 12)
        Me.Label507.TabIndex = 73
        Me.Label507.Text = "FK Accuracy"
        Me.Label507.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label508
        '
        Me.Label508.AutoSize = True
        Me.Label508.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label508.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label508.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label508.Location = New System.Drawing.Point(6, 305)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(83, 12)
        Me.Label508.TabIndex = 72
        Me.Label508.Text = "Shot Technique"
        Me.Label508.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label509
        '
        Me.Label509.AutoSize = True
        Me.Label509.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label509.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label509.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label509.Location = New System.Drawing.Point(6, 287)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(61, 12)
        Me.Label509.TabIndex = 71
        Me.Label509.Text = "Shot Power"
        Me.Label509.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label427
        '
        Me.Label427.AutoSize = True
        Me.Label427.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label427.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label427.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label427.Location = New System.Drawing.Point(6, 269)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(79, 12)
        Me.Label427.TabIndex = 70
        Me.Label427.Text = "Shot Accuracy"
        Me.Label427.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label482
        '
        Me.Label482.AutoSize = True
        Me.Label482.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label482.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label482.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label482.Location = New System.Drawing.Point(6, 251)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(76, 12)
        Me.Label482.TabIndex = 69
        Me.Label482.Text = "L. Pass Speed"
        Me.Label482.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label483
        '
        Me.Label483.AutoSize = True
        Me.Label483.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label483.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label483.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label483.Location = New System.Drawing.Point(6, 233)
        Me.Label483.Name = "Label483"
        Me.Label483.Size = New System.Drawing.Size(68, 12)
        Me.Label483.TabIndex = 68
        Me.Label483.Text = "L. Pass Acc."
        Me.Label483.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label484
        '
        Me.Label484.AutoSize = True
        Me.Label484.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label484.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label484.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label484.Location = New System.Drawing.Point(6, 215)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(77, 12)
        Me.Label484.TabIndex = 67
        Me.Label484.Text = "S. Pass Speed"
        Me.Label484.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label485
        '
        Me.Label485.AutoSize = True
        Me.Label485.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label485.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label485.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label485.Location = New System.Drawing.Point(6, 197)
        Me.Label485.Name = "Label485"
        Me.Label485.Size = New System.Drawing.Size(69, 12)
        Me.Label485.TabIndex = 66
        Me.Label485.Text = "S. Pass Acc."
        Me.Label485.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label486
        '
        Me.Label486.AutoSize = True
        Me.Label486.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label486.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label486.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label486.Location = New System.Drawing.Point(6, 179)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(75, 12)
        Me.Label486.TabIndex = 65
        Me.Label486.Text = "Dribble Speed"
        Me.Label486.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label487
        '
        Me.Label487.AutoSize = True
        Me.Label487.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label487.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label487.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label487.Location = New System.Drawing.Point(6, 161)
        Me.Label487.Name = "Label487"
        Me.Label487.Size = New System.Drawing.Size(92, 12)
        Me.Label487.TabIndex = 64
        Me.Label487.Text = "Dribble Accuracy"
        Me.Label487.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label488
        '
        Me.Label488.AutoSize = True
        Me.Label488.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label488.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label488.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label488.Location = New System.Drawing.Point(6, 143)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(38, 12)
        Me.Label488.TabIndex = 63
        Me.Label488.Text = "Agility"
        Me.Label488.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label489
        '
        Me.Label489.AutoSize = True
        Me.Label489.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label489.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label489.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label489.Location = New System.Drawing.Point(6, 125)
        Me.Label489.Name = "Label489"
        Me.Label489.Size = New System.Drawing.Size(54, 12)
        Me.Label489.TabIndex = 62
        Me.Label489.Text = "Response"
        Me.Label489.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label490
        '
        Me.Label490.AutoSize = True
        Me.Label490.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label490.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label490.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label490.Location = New System.Drawing.Point(6, 107)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(69, 12)
        Me.Label490.TabIndex = 61
        Me.Label490.Text = "Acceleration"
        Me.Label490.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label491
        '
        Me.Label491.AutoSize = True
        Me.Label491.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label491.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label491.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label491.Location = New System.Drawing.Point(6, 89)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(58, 12)
        Me.Label491.TabIndex = 60
        Me.Label491.Text = "Top Speed"
        Me.Label491.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label492
        '
        Me.Label492.AutoSize = True
        Me.Label492.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label492.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label492.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label492.Location = New System.Drawing.Point(6, 71)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(46, 12)
        Me.Label492.TabIndex = 59
        Me.Label492.Text = "Stamina"
        Me.Label492.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label493
        '
        Me.Label493.AutoSize = True
        Me.Label493.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label493.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label493.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label493.Location = New System.Drawing.Point(6, 53)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(73, 12)
        Me.Label493.TabIndex = 58
        Me.Label493.Text = "Body Balance"
        Me.Label493.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label494
        '
        Me.Label494.AutoSize = True
        Me.Label494.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label494.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label494.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label494.Location = New System.Drawing.Point(6, 35)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(46, 12)
        Me.Label494.TabIndex = 57
        Me.Label494.Text = "Defence"
        Me.Label494.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label495
        '
        Me.Label495.AutoSize = True
        Me.Label495.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label495.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label495.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label495.Location = New System.Drawing.Point(6, 17)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(39, 12)
        Me.Label495.TabIndex = 56
        Me.Label495.Text = "Attack"
        Me.Label495.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox15.Controls.Add(Me.LabelNOther)
        Me.GroupBox15.Controls.Add(Me.LabelOther)
        Me.GroupBox15.Controls.Add(Me.LabelNClassic)
        Me.GroupBox15.Controls.Add(Me.LabelClassic)
        Me.GroupBox15.Controls.Add(Me.LabelNClub)
        Me.GroupBox15.Controls.Add(Me.LabelNSelNat)
        Me.GroupBox15.Controls.Add(Me.LabelTeam)
        Me.GroupBox15.Controls.Add(Me.LabelSelNat)
        Me.GroupBox15.Location = New System.Drawing.Point(6, 454)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(293, 127)
        Me.GroupBox15.TabIndex = 81
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Plays for :"
        '
        'LabelNOther
        '
        Me.LabelNOther.AutoSize = True
        Me.LabelNOther.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.LabelNOther.ForeColor = System.Drawing.Color.Magenta
        Me.LabelNOther.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelNOther.Location = New System.Drawing.Point(259, 102)
        Me.LabelNOther.Name = "LabelNOther"
        Me.LabelNOther.Size = New System.Drawing.Size(15, 13)
        Me.LabelNOther.TabIndex = 7
        Me.LabelNOther.Text = "x"
        '
        'LabelOther
        '
        Me.LabelOther.AutoSize = True
        Me.LabelOther.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.LabelOther.ForeColor = System.Drawing.Color.Magenta
        Me.LabelOther.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelOther.Location = New System.Drawing.Point(6, 102)
        Me.LabelOther.Name = "LabelOther"
        Me.LabelOther.Size = New System.Drawing.Size(31, 13)
        Me.LabelOther.TabIndex = 6
        Me.LabelOther.Text = "XXX"
        '
        'LabelNClassic
        '
        Me.LabelNClassic.AutoSize = True
        Me.LabelNClassic.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.LabelNClassic.ForeColor = System.Drawing.Color.Green
        Me.LabelNClassic.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelNClassic.Location = New System.Drawing.Point(259, 75)
        Me.LabelNClassic.Name = "LabelNClassic"
        Me.LabelNClassic.Size = New System.Drawing.Size(15, 13)
        Me.LabelNClassic.TabIndex = 5
        Me.LabelNClassic.Text = "x"
        '
        'LabelClassic
        '
        Me.LabelClassic.AutoSize = True
        Me.LabelClassic.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.LabelClassic.ForeColor = System.Drawing.Color.Green
        Me.LabelClassic.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelClassic.Location = New System.Drawing.Point(6, 75)
        Me.LabelClassic.Name = "LabelClassic"
        Me.LabelClassic.Size = New System.Drawing.Size(31, 13)
        Me.LabelClassic.TabIndex = 4
        Me.LabelClassic.Text = "XXX"
        '
        'LabelNClub
        '
        Me.LabelNClub.AutoSize = True
        Me.LabelNClub.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.LabelNClub.ForeColor = System.Drawing.Color.Blue
        Me.LabelNClub.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelNClub.Location = New System.Drawing.Point(260, 48)
        Me.LabelNClub.Name = "LabelNClub"
        Me.LabelNClub.Size = New System.Drawing.Size(15, 13)
        Me.LabelNClub.TabIndex = 3
        Me.LabelNClub.Text = "x"
        '
        'LabelNSelNat
        '
        Me.LabelNSelNat.AutoSize = True
        Me.LabelNSelNat.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.LabelNSelNat.ForeColor = System.Drawing.Color.Red
        Me.LabelNSelNat.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelNSelNat.Location = New System.Drawing.Point(260, 21)
        Me.LabelNSelNat.Name = "LabelNSelNat"
        Me.LabelNSelNat.Size = New System.Drawing.Size(15, 13)
        Me.LabelNSelNat.TabIndex = 2
        Me.LabelNSelNat.Text = "x"
        '
        'LabelTeam
        '
        Me.LabelTeam.AutoSize = True
        Me.LabelTeam.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.LabelTeam.ForeColor = System.Drawing.Color.Blue
        Me.LabelTeam.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelTeam.Location = New System.Drawing.Point(7, 48)
        Me.LabelTeam.Name = "LabelTeam"
        Me.LabelTeam.Size = New System.Drawing.Size(31, 13)
        Me.LabelTeam.TabIndex = 1
        Me.LabelTeam.Text = "XXX"
        '
        'LabelSelNat
        '
        Me.LabelSelNat.AutoSize = True
        Me.LabelSelNat.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.LabelSelNat.ForeColor = System.Drawing.Color.Red
        Me.LabelSelNat.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelSelNat.Location = New System.Drawing.Point(7, 21)
        Me.LabelSelNat.Name = "LabelSelNat"
        Me.LabelSelNat.Size = New System.Drawing.Size(31, 13)
        Me.LabelSelNat.TabIndex = 0
        Me.LabelSelNat.Text = "XXX"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PictureBoxPos)
        Me.GroupBox3.Controls.Add(Me.Label705)
        Me.GroupBox3.Controls.Add(Me.GroupBox7)
        Me.GroupBox3.Controls.Add(Me.GroupBox6)
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Controls.Add(Me.GroupBox5)
        Me.GroupBox3.Controls.Add(Me.ComboPosEnreg)
        Me.GroupBox3.Controls.Add(Me.Label43)
        Me.GroupBox3.Controls.Add(Me.ComboCotePref)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Location = New System.Drawing.Point(305, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(274, 442)
        Me.GroupBox3.TabIndex = 79
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Positions"
        '
        'PictureBoxPos
        '
        Me.PictureBoxPos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxPos.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxPos.Location = New System.Drawing.Point(129, 42)
        Me.PictureBoxPos.Name = "PictureBoxPos"
        Me.PictureBoxPos.Size = New System.Drawing.Size(44, 24)
        Me.PictureBoxPos.TabIndex = 90
        Me.PictureBoxPos.TabStop = False
        '
        'Label705
        '
        Me.Label705.AutoSize = True
        Me.Label705.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label705.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label705.Location = New System.Drawing.Point(209, 67)
        Me.Label705.Name = "Label705"
        Me.Label705.Size = New System.Drawing.Size(59, 12)
        Me.Label705.TabIndex = 89
        Me.Label705.Text = "Pos Rating"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.Label704)
        Me.GroupBox7.Controls.Add(Me.Label56)
        Me.GroupBox7.Controls.Add(Me.CheckBoxGB)
        Me.GroupBox7.Location = New System.Drawing.Point(10, 395)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(256, 41)
        Me.GroupBox7.TabIndex = 37
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Goal Keeper"
        '
        'Label704
        '
        Me.Label704.AutoSize = True
        Me.Label704.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.Label704.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label704.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label704.Location = New System.Drawing.Point(226, 18)
        Me.Label704.Name = "Label704"
        Me.Label704.Size = New System.Drawing.Size(24, 16)
        Me.Label704.TabIndex = 92
        Me.Label704.Text = "99"
        Me.Label704.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label56.Location = New System.Drawing.Point(7, 20)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(22, 13)
        Me.Label56.TabIndex = 31
        Me.Label56.Text = "GK"
        '
        'CheckBoxGB
        '
        Me.CheckBoxGB.AutoSize = True
        Me.CheckBoxGB.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxGB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxGB.Location = New System.Drawing.Point(51, 18)
        Me.CheckBoxGB.Name = "CheckBoxGB"
        Me.CheckBoxGB.Size = New System.Drawing.Size(85, 17)
        Me.CheckBoxGB.TabIndex = 30
        Me.CheckBoxGB.Text = "Goal Keeper"
        Me.CheckBoxGB.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.Label699)
        Me.GroupBox6.Controls.Add(Me.Label702)
        Me.GroupBox6.Controls.Add(Me.Label703)
        Me.GroupBox6.Controls.Add(Me.Label52)
        Me.GroupBox6.Controls.Add(Me.CheckBoxLAC)
        Me.GroupBox6.Controls.Add(Me.Label53)
        Me.GroupBox6.Controls.Add(Me.Label54)
        Me.GroupBox6.Controls.Add(Me.CheckBoxAR)
        Me.GroupBox6.Controls.Add(Me.CheckBoxSAC)
        Me.GroupBox6.Location = New System.Drawing.Point(10, 304)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(256, 85)
        Me.GroupBox6.TabIndex = 36
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Defender"
        '
        'Label699
        '
        Me.Label699.AutoSize = True
        Me.Label699.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.Label699.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label699.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label699.Location = New System.Drawing.Point(226, 64)
        Me.Label699.Name = "Label699"
        Me.Label699.Size = New System.Drawing.Size(24, 16)
        Me.Label699.TabIndex = 91
        Me.Label699.Text = "99"
        Me.Label699.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label702
        '
        Me.Label702.AutoSize = True
        Me.Label702.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.Label702.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label702.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label702.Location = New System.Drawing.Point(226, 41)
        Me.Label702.Name = "Label702"
        Me.Label702.Size = New System.Drawing.Size(24, 16)
        Me.Label702.TabIndex = 90
        Me.Label702.Text = "99"
        Me.Label702.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label703
        '
        Me.Label703.AutoSize = True
        Me.Label703.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.Label703.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label703.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label703.Location = New System.Drawing.Point(226, 19)
        Me.Label703.Name = "Label703"
        Me.Label703.Size = New System.Drawing.Size(24, 16)
        Me.Label703.TabIndex = 89
        Me.Label703.Text = "99"
        Me.Label703.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label52.Location = New System.Drawing.Point(7, 66)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(32, 13)
        Me.Label52.TabIndex = 35
        Me.Label52.Text = "CWP"
        '
        'CheckBoxLAC
        '
        Me.CheckBoxLAC.AutoSize = True
        Me.CheckBoxLAC.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxLAC.Location = New System.Drawing.Point(51, 65)
        Me.CheckBoxLAC.Name = "CheckBoxLAC"
        Me.CheckBoxLAC.Size = New System.Drawing.Size(68, 17)
        Me.CheckBoxLAC.TabIndex = 29
        Me.CheckBoxLAC.Text = "Sweeper"
        Me.CheckBoxLAC.UseVisualStyleBackColor = True
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label53.Location = New System.Drawing.Point(7, 20)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(21, 13)
        Me.Label53.TabIndex = 31
        Me.Label53.Text = "SB"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label54.Location = New System.Drawing.Point(7, 43)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(21, 13)
        Me.Label54.TabIndex = 33
        Me.Label54.Text = "CB"
        '
        'CheckBoxAR
        '
        Me.CheckBoxAR.AutoSize = True
        Me.CheckBoxAR.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxAR.Location = New System.Drawing.Point(51, 20)
        Me.CheckBoxAR.Name = "CheckBoxAR"
        Me.CheckBoxAR.Size = New System.Drawing.Size(75, 17)
        Me.CheckBoxAR.TabIndex = 27
        Me.CheckBoxAR.Text = "Side Back"
        Me.CheckBoxAR.UseVisualStyleBackColor = True
        '
        'CheckBoxSAC
        '
        Me.CheckBoxSAC.AutoSize = True
        Me.CheckBoxSAC.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxSAC.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxSAC.Location = New System.Drawing.Point(51, 42)
        Me.CheckBoxSAC.Name = "CheckBoxSAC"
        Me.CheckBoxSAC.Size = New System.Drawing.Size(85, 17)
        Me.CheckBoxSAC.TabIndex = 28
        Me.CheckBoxSAC.Text = "Centre Back"
        Me.CheckBoxSAC.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Label700)
        Me.GroupBox4.Controls.Add(Me.Label701)
        Me.GroupBox4.Controls.Add(Me.Label696)
        Me.GroupBox4.Controls.Add(Me.Label697)
        Me.GroupBox4.Controls.Add(Me.Label698)
        Me.GroupBox4.Controls.Add(Me.Label50)
        Me.GroupBox4.Controls.Add(Me.CheckBoxMDf)
        Me.GroupBox4.Controls.Add(Me.Label51)
        Me.GroupBox4.Controls.Add(Me.CheckBoxAL)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Controls.Add(Me.CheckBoxMC)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.CheckBoxMO)
        Me.GroupBox4.Controls.Add(Me.CheckBoxML)
        Me.GroupBox4.Location = New System.Drawing.Point(10, 167)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(256, 132)
        Me.GroupBox4.TabIndex = 35
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Midfielder"
        '
        'Label700
        '
        Me.Label700.AutoSize = True
        Me.Label700.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.Label700.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label700.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label700.Location = New System.Drawing.Point(226, 109)
        Me.Label700.Name = "Label700"
        Me.Label700.Size = New System.Drawing.Size(24, 16)
        Me.Label700.TabIndex = 93
        Me.Label700.Text = "99"
        Me.Label700.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label701
        '
        Me.Label701.AutoSize = True
        Me.Label701.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.Label701.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label701.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label701.Location = New System.Drawing.Point(226, 87)
        Me.Label701.Name = "Label701"
        Me.Label701.Size = New System.Drawing.Size(24, 16)
        Me.Label701.TabIndex = 92
        Me.Label701.Text = "99"
        Me.Label701.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label696
        '
        Me.Label696.AutoSize = True
        Me.Label696.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.Label696.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label696.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label696.Location = New System.Drawing.Point(226, 63)
        Me.Label696.Name = "Label696"
        Me.Label696.Size = New System.Drawing.Size(24, 16)
        Me.Label696.TabIndex = 91
        Me.Label696.Text = "99"
        Me.Label696.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label697
        '
        Me.Label697.AutoSize = True
        Me.Label697.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.Label697.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label697.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label697.Location = New System.Drawing.Point(226, 40)
        Me.Label697.Name = "Label697"
        Me.Label697.Size = New System.Drawing.Size(24, 16)
        Me.Label697.TabIndex = 90
        Me.Label697.Text = "99"
        Me.Label697.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label698
        '
        Me.Label698.AutoSize = True
        Me.Label698.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.Label698.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label698.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label698.Location = New System.Drawing.Point(226, 18)
        Me.Label698.Name = "Label698"
        Me.Label698.Size = New System.Drawing.Size(24, 16)
        Me.Label698.TabIndex = 89
        Me.Label698.Text = "99"
        Me.Label698.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label50.Location = New System.Drawing.Point(7, 112)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(30, 13)
        Me.Label50.TabIndex = 39
        Me.Label50.Text = "DMF"
        '
        'CheckBoxMDf
        '
        Me.CheckBoxMDf.AutoSize = True
        Me.CheckBoxMDf.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxMDf.Location = New System.Drawing.Point(51, 111)
        Me.CheckBoxMDf.Name = "CheckBoxMDf"
        Me.CheckBoxMDf.Size = New System.Drawing.Size(122, 17)
        Me.CheckBoxMDf.TabIndex = 26
        Me.CheckBoxMDf.Text = "Defensive Midfielder"
        Me.CheckBoxMDf.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label51.Location = New System.Drawing.Point(7, 89)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(25, 13)
        Me.Label51.TabIndex = 37
        Me.Label51.Text = "WB"
        '
        'CheckBoxAL
        '
        Me.CheckBoxAL.AutoSize = True
        Me.CheckBoxAL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxAL.Location = New System.Drawing.Point(51, 88)
        Me.CheckBoxAL.Name = "CheckBoxAL"
        Me.CheckBoxAL.Size = New System.Drawing.Size(79, 17)
        Me.CheckBoxAL.TabIndex = 25
        Me.CheckBoxAL.Text = "Wing Back"
        Me.CheckBoxAL.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label44.Location = New System.Drawing.Point(7, 66)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(29, 13)
        Me.Label44.TabIndex = 35
        Me.Label44.Text = "CMF"
        '
        'CheckBoxMC
        '
        Me.CheckBoxMC.AutoSize = True
        Me.CheckBoxMC.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxMC.Location = New System.Drawing.Point(51, 65)
        Me.CheckBoxMC.Name = "CheckBoxMC"
        Me.CheckBoxMC.Size = New System.Drawing.Size(105, 17)
        Me.CheckBoxMC.TabIndex = 24
        Me.CheckBoxMC.Text = "Centre Midfielder"
        Me.CheckBoxMC.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label45.Location = New System.Drawing.Point(7, 20)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(29, 13)
        Me.Label45.TabIndex = 31
        Me.Label45.Text = "AMF"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label46.Location = New System.Drawing.Point(7, 43)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(29, 13)
        Me.Label46.TabIndex = 33
        Me.Label46.Text = "SMF"
        '
        'CheckBoxMO
        '
        Me.CheckBoxMO.AutoSize = True
        Me.CheckBoxMO.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxMO.Location = New System.Drawing.Point(51, 20)
        Me.CheckBoxMO.Name = "CheckBoxMO"
        Me.CheckBoxMO.Size = New System.Drawing.Size(119, 17)
        Me.CheckBoxMO.TabIndex = 23
        Me.CheckBoxMO.Text = "Attacking Midfielder"
        Me.CheckBoxMO.UseVisualStyleBackColor = True
        '
        'CheckBoxML
        '
        Me.CheckBoxML.AutoSize = True
        Me.CheckBoxML.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxML.Location = New System.Drawing.Point(51, 42)
        Me.CheckBoxML.Name = "CheckBoxML"
        Me.CheckBoxML.Size = New System.Drawing.Size(95, 17)
        Me.CheckBoxML.TabIndex = 24
        Me.CheckBoxML.Text = "Side Midfielder"
        Me.CheckBoxML.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.Label695)
        Me.GroupBox5.Controls.Add(Me.Label694)
        Me.GroupBox5.Controls.Add(Me.Label693)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.CheckBoxAI)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.CheckBoxAV)
        Me.GroupBox5.Controls.Add(Me.CheckBoxSA)
        Me.GroupBox5.Location = New System.Drawing.Point(10, 76)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(256, 85)
        Me.GroupBox5.TabIndex = 34
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Forward"
        '
        'Label695
        '
        Me.Label695.AutoSize = True
        Me.Label695.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.Label695.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label695.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label695.Location = New System.Drawing.Point(226, 64)
        Me.Label695.Name = "Label695"
        Me.Label695.Size = New System.Drawing.Size(24, 16)
        Me.Label695.TabIndex = 88
        Me.Label695.Text = "99"
        Me.Label695.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label694
        '
        Me.Label694.AutoSize = True
        Me.Label694.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.Label694.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label694.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label694.Location = New System.Drawing.Point(226, 41)
        Me.Label694.Name = "Label694"
        Me.Label694.Size = New System.Drawing.Size(24, 16)
        Me.Label694.TabIndex = 87
        Me.Label694.Text = "99"
        Me.Label694.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label693
        '
        Me.Label693.AutoSize = True
        Me.Label693.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.Label693.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label693.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label693.Location = New System.Drawing.Point(226, 19)
        Me.Label693.Name = "Label693"
        Me.Label693.Size = New System.Drawing.Size(24, 16)
        Me.Label693.TabIndex = 86
        Me.Label693.Text = "99"
        Me.Label693.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label47.Location = New System.Drawing.Point(7, 66)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(24, 13)
        Me.Label47.TabIndex = 35
        Me.Label47.Text = "WF"
        '
        'CheckBoxAI
        '
        Me.CheckBoxAI.AutoSize = True
        Me.CheckBoxAI.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxAI.Location = New System.Drawing.Point(51, 65)
        Me.CheckBoxAI.Name = "CheckBoxAI"
        Me.CheckBoxAI.Size = New System.Drawing.Size(92, 17)
        Me.CheckBoxAI.TabIndex = 22
        Me.CheckBoxAI.Text = "Wing Forward"
        Me.CheckBoxAI.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label48.Location = New System.Drawing.Point(7, 20)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(20, 13)
        Me.Label48.TabIndex = 31
        Me.Label48.Text = "CF"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(7, 43)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(21, 13)
        Me.Label49.TabIndex = 33
        Me.Label49.Text = "SS"
        '
        'CheckBoxAV
        '
        Me.CheckBoxAV.AutoSize = True
        Me.CheckBoxAV.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxAV.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxAV.Location = New System.Drawing.Point(51, 20)
        Me.CheckBoxAV.Name = "CheckBoxAV"
        Me.CheckBoxAV.Size = New System.Drawing.Size(98, 17)
        Me.CheckBoxAV.TabIndex = 20
        Me.CheckBoxAV.Text = "Centre Forward"
        Me.CheckBoxAV.UseVisualStyleBackColor = False
        '
        'CheckBoxSA
        '
        Me.CheckBoxSA.AutoSize = True
        Me.CheckBoxSA.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxSA.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxSA.Location = New System.Drawing.Point(51, 42)
        Me.CheckBoxSA.Name = "CheckBoxSA"
        Me.CheckBoxSA.Size = New System.Drawing.Size(96, 17)
        Me.CheckBoxSA.TabIndex = 21
        Me.CheckBoxSA.Text = "Second Striker"
        Me.CheckBoxSA.UseVisualStyleBackColor = False
        '
        'ComboPosEnreg
        '
        Me.ComboPosEnreg.FormattingEnabled = True
        Me.ComboPosEnreg.Location = New System.Drawing.Point(195, 42)
        Me.ComboPosEnreg.Name = "ComboPosEnreg"
        Me.ComboPosEnreg.Size = New System.Drawing.Size(71, 21)
        Me.ComboPosEnreg.TabIndex = 19
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label43.Location = New System.Drawing.Point(7, 46)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(98, 13)
        Me.Label43.TabIndex = 29
        Me.Label43.Text = "Registered Position"
        '
        'ComboCotePref
        '
        Me.ComboCotePref.FormattingEnabled = True
        Me.ComboCotePref.Items.AddRange(New Object() {"Right", "Left", "Both", "N/A"})
        Me.ComboCotePref.Location = New System.Drawing.Point(129, 15)
        Me.ComboCotePref.Name = "ComboCotePref"
        Me.ComboCotePref.Size = New System.Drawing.Size(137, 21)
        Me.ComboCotePref.TabIndex = 18
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label41.Location = New System.Drawing.Point(7, 18)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(76, 13)
        Me.Label41.TabIndex = 27
        Me.Label41.Text = "Favoured Side"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox227)
        Me.GroupBox1.Controls.Add(Me.PictureBoxStronger_Foot)
        Me.GroupBox1.Controls.Add(Me.PictureBox_Nation)
        Me.GroupBox1.Controls.Add(Me.ComboBoxGrowthType)
        Me.GroupBox1.Controls.Add(Me.ComboBoxCommentaire)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.TextBoxIndex)
        Me.GroupBox1.Controls.Add(Me.TextBoxPlayerType)
        Me.GroupBox1.Controls.Add(Me.TextBoxID)
        Me.GroupBox1.Controls.Add(Me.Label405)
        Me.GroupBox1.Controls.Add(Me.NUDPrecPiedFai)
        Me.GroupBox1.Controls.Add(Me.NUDTaille)
        Me.GroupBox1.Controls.Add(Me.NUDPoids)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.NUDAge)
        Me.GroupBox1.Controls.Add(Me.NUDEndu)
        Me.GroupBox1.Controls.Add(Me.NUDSpacing)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.ComboFreqBles)
        Me.GroupBox1.Controls.Add(Me.Label55)
        Me.GroupBox1.Controls.Add(Me.NUDFrPiedFai)
        Me.GroupBox1.Controls.Add(Me.TextProgres)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.ComboPiedFort)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.ComboNation)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.TextNomDos)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TextNom)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(292, 442)
        Me.GroupBox1.TabIndex = 78
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Basics Infos"
        '
        'TextBox227
        '
        Me.TextBox227.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.TextBox227.Location = New System.Drawing.Point(198, 36)
        Me.TextBox227.Name = "TextBox227"
        Me.TextBox227.ReadOnly = True
        Me.TextBox227.Size = New System.Drawing.Size(85, 21)
        Me.TextBox227.TabIndex = 73
        Me.TextBox227.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBoxStronger_Foot
        '
        Me.PictureBoxStronger_Foot.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxStronger_Foot.Location = New System.Drawing.Point(182, 296)
        Me.PictureBoxStronger_Foot.Name = "PictureBoxStronger_Foot"
        Me.PictureBoxStronger_Foot.Size = New System.Drawing.Size(100, 100)
        Me.PictureBoxStronger_Foot.TabIndex = 72
        Me.PictureBoxStronger_Foot.TabStop = False
        '
        'PictureBox_Nation
        '
        Me.PictureBox_Nation.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox_Nation.BackgroundImage = My.Resources.Resources.flag64
        Me.PictureBox_Nation.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox_Nation.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox_Nation.Location = New System.Drawing.Point(193, 194)
        Me.PictureBox_Nation.Name = "PictureBox_Nation"
        Me.PictureBox_Nation.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox_Nation.TabIndex = 71
        Me.PictureBox_Nation.TabStop = False
        '
        'ComboBoxGrowthType
        '
        Me.ComboBoxGrowthType.FormattingEnabled = True
        Me.ComboBoxGrowthType.Items.AddRange(New Object() {"Standard/Lasting", "Standard", "Early peak", "Early/Lasting", "Late peak", "Late/Lasting"})
        Me.ComboBoxGrowthType.Location = New System.Drawing.Point(92, 402)
        Me.ComboBoxGrowthType.MaxDropDownItems = 30
        Me.ComboBoxGrowthType.Name = "ComboBoxGrowthType"
        Me.ComboBoxGrowthType.Size = New System.Drawing.Size(165, 21)
        Me.ComboBoxGrowthType.TabIndex = 70
        '
        'ComboBoxCommentaire
        '
        Me.ComboBoxCommentaire.FormattingEnabled = True
        Me.ComboBoxCommentaire.Location = New System.Drawing.Point(92, 112)
        Me.ComboBoxCommentaire.MaxDropDownItems = 30
        Me.ComboBoxCommentaire.Name = "ComboBoxCommentaire"
        Me.ComboBoxCommentaire.Size = New System.Drawing.Size(191, 21)
        Me.ComboBoxCommentaire.TabIndex = 69
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(6, 352)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(85, 13)
        Me.Label27.TabIndex = 63
        Me.Label27.Text = "Weak Foot Acc."
        '
        'TextBoxIndex
        '
        Me.TextBoxIndex.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.TextBoxIndex.Location = New System.Drawing.Point(198, 13)
        Me.TextBoxIndex.Name = "TextBoxIndex"
        Me.TextBoxIndex.ReadOnly = True
        Me.TextBoxIndex.Size = New System.Drawing.Size(85, 21)
        Me.TextBoxIndex.TabIndex = 68
        Me.TextBoxIndex.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxPlayerType
        '
        Me.TextBoxPlayerType.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextBoxPlayerType.Location = New System.Drawing.Point(92, 36)
        Me.TextBoxPlayerType.Name = "TextBoxPlayerType"
        Me.TextBoxPlayerType.ReadOnly = True
        Me.TextBoxPlayerType.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxPlayerType.TabIndex = 67
        '
        'TextBoxID
        '
        Me.TextBoxID.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextBoxID.Location = New System.Drawing.Point(92, 13)
        Me.TextBoxID.Name = "TextBoxID"
        Me.TextBoxID.ReadOnly = True
        Me.TextBoxID.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxID.TabIndex = 66
        '
        'Label405
        '
        Me.Label405.AutoSize = True
        Me.Label405.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label405.Location = New System.Drawing.Point(6, 38)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(69, 13)
        Me.Label405.TabIndex = 44
        Me.Label405.Text = "Player Type :"
        '
        'NUDPrecPiedFai
        '
        Me.NUDPrecPiedFai.Location = New System.Drawing.Point(114, 349)
        Me.NUDPrecPiedFai.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NUDPrecPiedFai.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDPrecPiedFai.Name = "NUDPrecPiedFai"
        Me.NUDPrecPiedFai.Size = New System.Drawing.Size(56, 20)
        Me.NUDPrecPiedFai.TabIndex = 54
        Me.NUDPrecPiedFai.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDPrecPiedFai.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUDTaille
        '
        Me.NUDTaille.Location = New System.Drawing.Point(92, 217)
        Me.NUDTaille.Name = "NUDTaille"
        Me.NUDTaille.Size = New System.Drawing.Size(57, 20)
        Me.NUDTaille.TabIndex = 7
        Me.NUDTaille.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDPoids
        '
        Me.NUDPoids.Location = New System.Drawing.Point(92, 243)
        Me.NUDPoids.Name = "NUDPoids"
        Me.NUDPoids.Size = New System.Drawing.Size(57, 20)
        Me.NUDPoids.TabIndex = 8
        Me.NUDPoids.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(6, 326)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(89, 13)
        Me.Label28.TabIndex = 61
        Me.Label28.Text = "Condition/Fitness"
        '
        'NUDAge
        '
        Me.NUDAge.Location = New System.Drawing.Point(92, 191)
        Me.NUDAge.Name = "NUDAge"
        Me.NUDAge.Size = New System.Drawing.Size(57, 20)
        Me.NUDAge.TabIndex = 6
        Me.NUDAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDEndu
        '
        Me.NUDEndu.Location = New System.Drawing.Point(114, 323)
        Me.NUDEndu.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NUDEndu.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDEndu.Name = "NUDEndu"
        Me.NUDEndu.Size = New System.Drawing.Size(56, 20)
        Me.NUDEndu.TabIndex = 52
        Me.NUDEndu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDEndu.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUDSpacing
        '
        Me.NUDSpacing.Location = New System.Drawing.Point(92, 138)
        Me.NUDSpacing.Name = "NUDSpacing"
        Me.NUDSpacing.Size = New System.Drawing.Size(57, 20)
        Me.NUDSpacing.TabIndex = 4
        Me.NUDSpacing.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label40.Location = New System.Drawing.Point(6, 378)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(87, 13)
        Me.Label40.TabIndex = 57
        Me.Label40.Text = "Weak Foot Freq."
        '
        'ComboFreqBles
        '
        Me.ComboFreqBles.FormattingEnabled = True
        Me.ComboFreqBles.Items.AddRange(New Object() {"A", "B", "C"})
        Me.ComboFreqBles.Location = New System.Drawing.Point(114, 295)
        Me.ComboFreqBles.Name = "ComboFreqBles"
        Me.ComboFreqBles.Size = New System.Drawing.Size(56, 21)
        Me.ComboFreqBles.TabIndex = 10
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label55.Location = New System.Drawing.Point(6, 405)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(68, 13)
        Me.Label55.TabIndex = 63
        Me.Label55.Text = "Growth Type"
        '
        'NUDFrPiedFai
        '
        Me.NUDFrPiedFai.Location = New System.Drawing.Point(114, 375)
        Me.NUDFrPiedFai.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NUDFrPiedFai.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDFrPiedFai.Name = "NUDFrPiedFai"
        Me.NUDFrPiedFai.Size = New System.Drawing.Size(56, 20)
        Me.NUDFrPiedFai.TabIndex = 56
        Me.NUDFrPiedFai.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDFrPiedFai.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TextProgres
        '
        Me.TextProgres.Enabled = False
        Me.TextProgres.Location = New System.Drawing.Point(263, 402)
        Me.TextProgres.Name = "TextProgres"
        Me.TextProgres.Size = New System.Drawing.Size(23, 20)
        Me.TextProgres.TabIndex = 11
        Me.TextProgres.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(6, 298)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(32, 13)
        Me.Label39.TabIndex = 61
        Me.Label39.Text = "Injury"
        '
        'ComboPiedFort
        '
        Me.ComboPiedFort.FormattingEnabled = True
        Me.ComboPiedFort.Items.AddRange(New Object() {"Right", "Left"})
        Me.ComboPiedFort.Location = New System.Drawing.Point(92, 268)
        Me.ComboPiedFort.Name = "ComboPiedFort"
        Me.ComboPiedFort.Size = New System.Drawing.Size(191, 21)
        Me.ComboPiedFort.TabIndex = 9
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label42.Location = New System.Drawing.Point(6, 271)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(71, 13)
        Me.Label42.TabIndex = 31
        Me.Label42.Text = "Stronger Foot"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(7, 142)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(46, 13)
        Me.Label36.TabIndex = 29
        Me.Label36.Text = "Spacing"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(6, 116)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(50, 13)
        Me.Label35.TabIndex = 27
        Me.Label35.Text = "Callname"
        '
        'ComboNation
        '
        Me.ComboNation.FormattingEnabled = True
        Me.ComboNation.Location = New System.Drawing.Point(92, 164)
        Me.ComboNation.MaxDropDownItems = 20
        Me.ComboNation.Name = "ComboNation"
        Me.ComboNation.Size = New System.Drawing.Size(191, 21)
        Me.ComboNation.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(7, 168)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 13)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "Nationality"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(6, 90)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 13)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Shirt Name"
        '
        'TextNomDos
        '
        Me.TextNomDos.Location = New System.Drawing.Point(92, 86)
        Me.TextNomDos.MaxLength = 16
        Me.TextNomDos.Name = "TextNomDos"
        Me.TextNomDos.Size = New System.Drawing.Size(191, 20)
        Me.TextNomDos.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(7, 245)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 13)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Weight"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(7, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 13)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Player ID :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(6, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Name"
        '
        'TextNom
        '
        Me.TextNom.Location = New System.Drawing.Point(92, 60)
        Me.TextNom.MaxLength = 46
        Me.TextNom.Name = "TextNom"
        Me.TextNom.Size = New System.Drawing.Size(191, 20)
        Me.TextNom.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(8, 219)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Height"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(8, 193)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(26, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Age"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 663)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1220, 22)
        Me.StatusStrip1.TabIndex = 52
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'OF2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1220, 685)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.LabelNumberPlayers)
        Me.Controls.Add(Me.GroupBox17)
        Me.Controls.Add(Me.ListPlayer)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "OF2"
        Me.Text = "OF2"
        Me.GroupBox17.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.Chart_Player1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.GroupBox155.ResumeLayout(False)
        Me.GroupBox155.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBoxPos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBoxStronger_Foot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Nation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDPrecPiedFai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDTaille, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDPoids, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDEndu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDSpacing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDFrPiedFai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
