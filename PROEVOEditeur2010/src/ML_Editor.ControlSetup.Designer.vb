Partial Class ML_Editor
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

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripBtnOpen = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripBtnSave = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.TabControl12 = New System.Windows.Forms.TabControl
        Me.TabPage64 = New System.Windows.Forms.TabPage
        Me.GroupBox179 = New System.Windows.Forms.GroupBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.TextBoxMLName = New System.Windows.Forms.TextBox
        Me.GroupBox171 = New System.Windows.Forms.GroupBox
        Me.Label935 = New System.Windows.Forms.Label
        Me.NUDMLMoney = New System.Windows.Forms.NumericUpDown
        Me.GroupBox178 = New System.Windows.Forms.GroupBox
        Me.Label874 = New System.Windows.Forms.Label
        Me.TextBoxML_Season = New System.Windows.Forms.TextBox
        Me.Label994 = New System.Windows.Forms.Label
        Me.TextBoxML_Week = New System.Windows.Forms.TextBox
        Me.Label995 = New System.Windows.Forms.Label
        Me.TextBoxML_Fixture = New System.Windows.Forms.TextBox
        Me.Label993 = New System.Windows.Forms.Label
        Me.TextBoxML_Division = New System.Windows.Forms.TextBox
        Me.Label992 = New System.Windows.Forms.Label
        Me.TextBoxML_League = New System.Windows.Forms.TextBox
        Me.GroupBox167 = New System.Windows.Forms.GroupBox
        Me.Label878 = New System.Windows.Forms.Label
        Me.TextBoxMLTeamName = New System.Windows.Forms.TextBox
        Me.Label879 = New System.Windows.Forms.Label
        Me.TextBoxMLTeamAbrev = New System.Windows.Forms.TextBox
        Me.Label880 = New System.Windows.Forms.Label
        Me.ComboBoxLogoML = New System.Windows.Forms.ComboBox
        Me.Label881 = New System.Windows.Forms.Label
        Me.ComboBoxChantsML = New System.Windows.Forms.ComboBox
        Me.PictureBoxLogo64ML = New System.Windows.Forms.PictureBox
        Me.PictureBoxLogo128ML = New System.Windows.Forms.PictureBox
        Me.GroupBox166 = New System.Windows.Forms.GroupBox
        Me.Label873 = New System.Windows.Forms.Label
        Me.ComboBoxStadeML = New System.Windows.Forms.ComboBox
        Me.PictureBoxStadeML = New System.Windows.Forms.PictureBox
        Me.TabPage65 = New System.Windows.Forms.TabPage
        Me.ButtonSavekitsML = New System.Windows.Forms.Button
        Me.GroupBox174 = New System.Windows.Forms.GroupBox
        Me.Label962 = New System.Windows.Forms.Label
        Me.Label963 = New System.Windows.Forms.Label
        Me.Label964 = New System.Windows.Forms.Label
        Me.Label965 = New System.Windows.Forms.Label
        Me.Label966 = New System.Windows.Forms.Label
        Me.Label967 = New System.Windows.Forms.Label
        Me.Label968 = New System.Windows.Forms.Label
        Me.Label969 = New System.Windows.Forms.Label
        Me.Label970 = New System.Windows.Forms.Label
        Me.Label971 = New System.Windows.Forms.Label
        Me.ComboBoxPLH_cv0f = New System.Windows.Forms.ComboBox
        Me.ComboBoxPLH_cv06 = New System.Windows.Forms.ComboBox
        Me.ComboBox83 = New System.Windows.Forms.ComboBox
        Me.ComboBox84 = New System.Windows.Forms.ComboBox
        Me.ComboBox85 = New System.Windows.Forms.ComboBox
        Me.ComboBox86 = New System.Windows.Forms.ComboBox
        Me.ComboBox87 = New System.Windows.Forms.ComboBox
        Me.ComboBox88 = New System.Windows.Forms.ComboBox
        Me.ComboBox89 = New System.Windows.Forms.ComboBox
        Me.PictureBoxPlHomeColorML = New System.Windows.Forms.PictureBox
        Me.GroupBox172 = New System.Windows.Forms.GroupBox
        Me.ComboBox63 = New System.Windows.Forms.ComboBox
        Me.ComboBox64 = New System.Windows.Forms.ComboBox
        Me.ComboBox65 = New System.Windows.Forms.ComboBox
        Me.ComboBox66 = New System.Windows.Forms.ComboBox
        Me.ComboBox67 = New System.Windows.Forms.ComboBox
        Me.ComboBox68 = New System.Windows.Forms.ComboBox
        Me.ComboBox69 = New System.Windows.Forms.ComboBox
        Me.ComboBox70 = New System.Windows.Forms.ComboBox
        Me.ComboBox71 = New System.Windows.Forms.ComboBox
        Me.PictureBoxPlAwayColorML = New System.Windows.Forms.PictureBox
        Me.GroupBox175 = New System.Windows.Forms.GroupBox
        Me.ComboBoxGKH_cv0f = New System.Windows.Forms.ComboBox
        Me.ComboBoxGKH_cv06 = New System.Windows.Forms.ComboBox
        Me.ComboBox92 = New System.Windows.Forms.ComboBox
        Me.ComboBox93 = New System.Windows.Forms.ComboBox
        Me.ComboBox94 = New System.Windows.Forms.ComboBox
        Me.ComboBox95 = New System.Windows.Forms.ComboBox
        Me.ComboBox96 = New System.Windows.Forms.ComboBox
        Me.ComboBox97 = New System.Windows.Forms.ComboBox
        Me.ComboBox98 = New System.Windows.Forms.ComboBox
        Me.PictureBoxGKHomeColorML = New System.Windows.Forms.PictureBox
        Me.GroupBox173 = New System.Windows.Forms.GroupBox
        Me.ComboBox72 = New System.Windows.Forms.ComboBox
        Me.ComboBox73 = New System.Windows.Forms.ComboBox
        Me.ComboBox74 = New System.Windows.Forms.ComboBox
        Me.ComboBox75 = New System.Windows.Forms.ComboBox
        Me.ComboBox76 = New System.Windows.Forms.ComboBox
        Me.ComboBox77 = New System.Windows.Forms.ComboBox
        Me.ComboBox78 = New System.Windows.Forms.ComboBox
        Me.ComboBox79 = New System.Windows.Forms.ComboBox
        Me.ComboBox80 = New System.Windows.Forms.ComboBox
        Me.PictureBoxGKAwayColorML = New System.Windows.Forms.PictureBox
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TabControl12.SuspendLayout()
        Me.TabPage64.SuspendLayout()
        Me.GroupBox179.SuspendLayout()
        Me.GroupBox171.SuspendLayout()
        Me.GroupBox178.SuspendLayout()
        Me.GroupBox167.SuspendLayout()
        Me.GroupBox166.SuspendLayout()
        Me.TabPage65.SuspendLayout()
        Me.GroupBox174.SuspendLayout()
        Me.GroupBox172.SuspendLayout()
        Me.GroupBox175.SuspendLayout()
        Me.GroupBox173.SuspendLayout()
        CType(Me.NUDMLMoney, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLogo64ML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLogo128ML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxStadeML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPlHomeColorML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPlAwayColorML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxGKHomeColorML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxGKAwayColorML, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.HelpMenu})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(784, 24)
        Me.MenuStrip.TabIndex = 0
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.ToolStripSeparator1, Me.SaveToolStripMenuItem, Me.ToolStripSeparator4, Me.ExitToolStripMenuItem})
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(35, 20)
        Me.FileMenu.Text = "&File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = Global.PROEVOEditeur2010.My.Resources.Resources.open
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
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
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
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.AboutToolStripMenuItem.Text = "&About ..."
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripBtnOpen, Me.ToolStripSeparator2, Me.ToolStripBtnSave})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(784, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripBtnOpen
        '
        Me.ToolStripBtnOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnOpen.Image = Global.PROEVOEditeur2010.My.Resources.Resources.open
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
        Me.ToolStripBtnSave.Name = "ToolStripBtnSave"
        Me.ToolStripBtnSave.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripBtnSave.Text = "Save File"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 498)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(784, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(11, 17)
        Me.ToolStripStatusLabel1.Text = "."
        '
        'TabControl12
        '
        Me.TabControl12.Controls.Add(Me.TabPage64)
        Me.TabControl12.Controls.Add(Me.TabPage65)
        Me.TabControl12.Location = New System.Drawing.Point(0, 49)
        Me.TabControl12.Name = "TabControl12"
        Me.TabControl12.SelectedIndex = 0
        Me.TabControl12.Size = New System.Drawing.Size(784, 449)
        Me.TabControl12.TabIndex = 3
        '
        'TabPage64
        '
        Me.TabPage64.Controls.Add(Me.GroupBox179)
        Me.TabPage64.Controls.Add(Me.GroupBox171)
        Me.TabPage64.Controls.Add(Me.GroupBox178)
        Me.TabPage64.Controls.Add(Me.GroupBox167)
        Me.TabPage64.Controls.Add(Me.GroupBox166)
        Me.TabPage64.Location = New System.Drawing.Point(4, 22)
        Me.TabPage64.Name = "TabPage64"
        Me.TabPage64.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage64.Size = New System.Drawing.Size(776, 423)
        Me.TabPage64.TabIndex = 0
        Me.TabPage64.Text = "Team"
        Me.TabPage64.UseVisualStyleBackColor = True
        '
        'GroupBox179
        '
        Me.GroupBox179.Controls.Add(Me.Label67)
        Me.GroupBox179.Controls.Add(Me.TextBoxMLName)
        Me.GroupBox179.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox179.Name = "GroupBox179"
        Me.GroupBox179.Size = New System.Drawing.Size(370, 50)
        Me.GroupBox179.TabIndex = 0
        Me.GroupBox179.TabStop = False
        Me.GroupBox179.Text = "Master League"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(6, 22)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(35, 13)
        Me.Label67.TabIndex = 1
        Me.Label67.Text = "Name"
        '
        'TextBoxMLName
        '
        Me.TextBoxMLName.Location = New System.Drawing.Point(90, 19)
        Me.TextBoxMLName.MaxLength = 46
        Me.TextBoxMLName.Name = "TextBoxMLName"
        Me.TextBoxMLName.Size = New System.Drawing.Size(270, 20)
        Me.TextBoxMLName.TabIndex = 2
        '
        'GroupBox171
        '
        Me.GroupBox171.Controls.Add(Me.Label935)
        Me.GroupBox171.Controls.Add(Me.NUDMLMoney)
        Me.GroupBox171.Location = New System.Drawing.Point(6, 62)
        Me.GroupBox171.Name = "GroupBox171"
        Me.GroupBox171.Size = New System.Drawing.Size(370, 50)
        Me.GroupBox171.TabIndex = 3
        Me.GroupBox171.TabStop = False
        Me.GroupBox171.Text = "Money"
        '
        'Label935
        '
        Me.Label935.AutoSize = True
        Me.Label935.Location = New System.Drawing.Point(6, 22)
        Me.Label935.Name = "Label935"
        Me.Label935.Size = New System.Drawing.Size(39, 13)
        Me.Label935.TabIndex = 4
        Me.Label935.Text = "Money"
        '
        'NUDMLMoney
        '
        Me.NUDMLMoney.Location = New System.Drawing.Point(90, 19)
        Me.NUDMLMoney.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NUDMLMoney.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.NUDMLMoney.Name = "NUDMLMoney"
        Me.NUDMLMoney.Size = New System.Drawing.Size(150, 20)
        Me.NUDMLMoney.TabIndex = 5
        Me.NUDMLMoney.ThousandsSeparator = True
        '
        'GroupBox178
        '
        Me.GroupBox178.Controls.Add(Me.Label874)
        Me.GroupBox178.Controls.Add(Me.TextBoxML_Season)
        Me.GroupBox178.Controls.Add(Me.Label994)
        Me.GroupBox178.Controls.Add(Me.TextBoxML_Week)
        Me.GroupBox178.Controls.Add(Me.Label995)
        Me.GroupBox178.Controls.Add(Me.TextBoxML_Fixture)
        Me.GroupBox178.Controls.Add(Me.Label993)
        Me.GroupBox178.Controls.Add(Me.TextBoxML_Division)
        Me.GroupBox178.Controls.Add(Me.Label992)
        Me.GroupBox178.Controls.Add(Me.TextBoxML_League)
        Me.GroupBox178.Location = New System.Drawing.Point(6, 118)
        Me.GroupBox178.Name = "GroupBox178"
        Me.GroupBox178.Size = New System.Drawing.Size(370, 150)
        Me.GroupBox178.TabIndex = 6
        Me.GroupBox178.TabStop = False
        Me.GroupBox178.Text = "Season"
        '
        'Label874
        '
        Me.Label874.AutoSize = True
        Me.Label874.Location = New System.Drawing.Point(6, 22)
        Me.Label874.Name = "Label874"
        Me.Label874.Size = New System.Drawing.Size(42, 13)
        Me.Label874.TabIndex = 7
        Me.Label874.Text = "Season"
        '
        'TextBoxML_Season
        '
        Me.TextBoxML_Season.Location = New System.Drawing.Point(90, 19)
        Me.TextBoxML_Season.Name = "TextBoxML_Season"
        Me.TextBoxML_Season.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxML_Season.TabIndex = 8
        '
        'Label994
        '
        Me.Label994.AutoSize = True
        Me.Label994.Location = New System.Drawing.Point(6, 48)
        Me.Label994.Name = "Label994"
        Me.Label994.Size = New System.Drawing.Size(30, 13)
        Me.Label994.TabIndex = 9
        Me.Label994.Text = "Week"
        '
        'TextBoxML_Week
        '
        Me.TextBoxML_Week.Location = New System.Drawing.Point(90, 45)
        Me.TextBoxML_Week.Name = "TextBoxML_Week"
        Me.TextBoxML_Week.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxML_Week.TabIndex = 10
        '
        'Label995
        '
        Me.Label995.AutoSize = True
        Me.Label995.Location = New System.Drawing.Point(6, 74)
        Me.Label995.Name = "Label995"
        Me.Label995.Size = New System.Drawing.Size(48, 13)
        Me.Label995.TabIndex = 11
        Me.Label995.Text = "Fixture"
        '
        'TextBoxML_Fixture
        '
        Me.TextBoxML_Fixture.Location = New System.Drawing.Point(90, 71)
        Me.TextBoxML_Fixture.Name = "TextBoxML_Fixture"
        Me.TextBoxML_Fixture.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxML_Fixture.TabIndex = 12
        '
        'Label993
        '
        Me.Label993.AutoSize = True
        Me.Label993.Location = New System.Drawing.Point(6, 100)
        Me.Label993.Name = "Label993"
        Me.Label993.Size = New System.Drawing.Size(54, 13)
        Me.Label993.TabIndex = 13
        Me.Label993.Text = "Division"
        '
        'TextBoxML_Division
        '
        Me.TextBoxML_Division.Location = New System.Drawing.Point(90, 97)
        Me.TextBoxML_Division.Name = "TextBoxML_Division"
        Me.TextBoxML_Division.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxML_Division.TabIndex = 14
        '
        'Label992
        '
        Me.Label992.AutoSize = True
        Me.Label992.Location = New System.Drawing.Point(6, 126)
        Me.Label992.Name = "Label992"
        Me.Label992.Size = New System.Drawing.Size(42, 13)
        Me.Label992.TabIndex = 15
        Me.Label992.Text = "League"
        '
        'TextBoxML_League
        '
        Me.TextBoxML_League.Location = New System.Drawing.Point(90, 123)
        Me.TextBoxML_League.Name = "TextBoxML_League"
        Me.TextBoxML_League.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxML_League.TabIndex = 16
        '
        'GroupBox167
        '
        Me.GroupBox167.Controls.Add(Me.Label878)
        Me.GroupBox167.Controls.Add(Me.TextBoxMLTeamName)
        Me.GroupBox167.Controls.Add(Me.Label879)
        Me.GroupBox167.Controls.Add(Me.TextBoxMLTeamAbrev)
        Me.GroupBox167.Controls.Add(Me.Label880)
        Me.GroupBox167.Controls.Add(Me.ComboBoxLogoML)
        Me.GroupBox167.Controls.Add(Me.Label881)
        Me.GroupBox167.Controls.Add(Me.ComboBoxChantsML)
        Me.GroupBox167.Controls.Add(Me.PictureBoxLogo64ML)
        Me.GroupBox167.Controls.Add(Me.PictureBoxLogo128ML)
        Me.GroupBox167.Location = New System.Drawing.Point(382, 6)
        Me.GroupBox167.Name = "GroupBox167"
        Me.GroupBox167.Size = New System.Drawing.Size(388, 262)
        Me.GroupBox167.TabIndex = 17
        Me.GroupBox167.TabStop = False
        Me.GroupBox167.Text = "Team"
        '
        'Label878
        '
        Me.Label878.AutoSize = True
        Me.Label878.Location = New System.Drawing.Point(6, 22)
        Me.Label878.Name = "Label878"
        Me.Label878.Size = New System.Drawing.Size(35, 13)
        Me.Label878.TabIndex = 18
        Me.Label878.Text = "Name"
        '
        'TextBoxMLTeamName
        '
        Me.TextBoxMLTeamName.Location = New System.Drawing.Point(90, 19)
        Me.TextBoxMLTeamName.MaxLength = 29
        Me.TextBoxMLTeamName.Name = "TextBoxMLTeamName"
        Me.TextBoxMLTeamName.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxMLTeamName.TabIndex = 19
        '
        'Label879
        '
        Me.Label879.AutoSize = True
        Me.Label879.Location = New System.Drawing.Point(6, 48)
        Me.Label879.Name = "Label879"
        Me.Label879.Size = New System.Drawing.Size(66, 13)
        Me.Label879.TabIndex = 20
        Me.Label879.Text = "Abbreviation"
        '
        'TextBoxMLTeamAbrev
        '
        Me.TextBoxMLTeamAbrev.Location = New System.Drawing.Point(90, 45)
        Me.TextBoxMLTeamAbrev.MaxLength = 3
        Me.TextBoxMLTeamAbrev.Name = "TextBoxMLTeamAbrev"
        Me.TextBoxMLTeamAbrev.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxMLTeamAbrev.TabIndex = 21
        '
        'Label880
        '
        Me.Label880.AutoSize = True
        Me.Label880.Location = New System.Drawing.Point(6, 74)
        Me.Label880.Name = "Label880"
        Me.Label880.Size = New System.Drawing.Size(31, 13)
        Me.Label880.TabIndex = 22
        Me.Label880.Text = "Logo"
        '
        'ComboBoxLogoML
        '
        Me.ComboBoxLogoML.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxLogoML.Location = New System.Drawing.Point(90, 71)
        Me.ComboBoxLogoML.Name = "ComboBoxLogoML"
        Me.ComboBoxLogoML.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxLogoML.TabIndex = 23
        '
        'Label881
        '
        Me.Label881.AutoSize = True
        Me.Label881.Location = New System.Drawing.Point(6, 100)
        Me.Label881.Name = "Label881"
        Me.Label881.Size = New System.Drawing.Size(40, 13)
        Me.Label881.TabIndex = 24
        Me.Label881.Text = "Chants"
        '
        'ComboBoxChantsML
        '
        Me.ComboBoxChantsML.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChantsML.Items.AddRange(New Object() {"Off", "On"})
        Me.ComboBoxChantsML.Location = New System.Drawing.Point(90, 97)
        Me.ComboBoxChantsML.Name = "ComboBoxChantsML"
        Me.ComboBoxChantsML.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxChantsML.TabIndex = 25
        '
        'PictureBoxLogo64ML
        '
        Me.PictureBoxLogo64ML.Image = Global.PROEVOEditeur2010.My.Resources.Resources.flag64
        Me.PictureBoxLogo64ML.Location = New System.Drawing.Point(90, 126)
        Me.PictureBoxLogo64ML.Name = "PictureBoxLogo64ML"
        Me.PictureBoxLogo64ML.Size = New System.Drawing.Size(64, 64)
        Me.PictureBoxLogo64ML.TabIndex = 26
        Me.PictureBoxLogo64ML.TabStop = False
        '
        'PictureBoxLogo128ML
        '
        Me.PictureBoxLogo128ML.Image = Global.PROEVOEditeur2010.My.Resources.Resources.flag128
        Me.PictureBoxLogo128ML.Location = New System.Drawing.Point(250, 19)
        Me.PictureBoxLogo128ML.Name = "PictureBoxLogo128ML"
        Me.PictureBoxLogo128ML.Size = New System.Drawing.Size(128, 128)
        Me.PictureBoxLogo128ML.TabIndex = 27
        Me.PictureBoxLogo128ML.TabStop = False
        '
        'GroupBox166
        '
        Me.GroupBox166.Controls.Add(Me.Label873)
        Me.GroupBox166.Controls.Add(Me.ComboBoxStadeML)
        Me.GroupBox166.Controls.Add(Me.PictureBoxStadeML)
        Me.GroupBox166.Location = New System.Drawing.Point(6, 274)
        Me.GroupBox166.Name = "GroupBox166"
        Me.GroupBox166.Size = New System.Drawing.Size(764, 143)
        Me.GroupBox166.TabIndex = 28
        Me.GroupBox166.TabStop = False
        Me.GroupBox166.Text = "Stadium"
        '
        'Label873
        '
        Me.Label873.AutoSize = True
        Me.Label873.Location = New System.Drawing.Point(6, 22)
        Me.Label873.Name = "Label873"
        Me.Label873.Size = New System.Drawing.Size(45, 13)
        Me.Label873.TabIndex = 29
        Me.Label873.Text = "Stadium"
        '
        'ComboBoxStadeML
        '
        Me.ComboBoxStadeML.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxStadeML.Location = New System.Drawing.Point(90, 19)
        Me.ComboBoxStadeML.Name = "ComboBoxStadeML"
        Me.ComboBoxStadeML.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxStadeML.TabIndex = 30
        '
        'PictureBoxStadeML
        '
        Me.PictureBoxStadeML.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxStadeML.Location = New System.Drawing.Point(250, 19)
        Me.PictureBoxStadeML.Name = "PictureBoxStadeML"
        Me.PictureBoxStadeML.Size = New System.Drawing.Size(200, 115)
        Me.PictureBoxStadeML.TabIndex = 31
        Me.PictureBoxStadeML.TabStop = False
        '
        'TabPage65
        '
        Me.TabPage65.Controls.Add(Me.ButtonSavekitsML)
        Me.TabPage65.Controls.Add(Me.GroupBox174)
        Me.TabPage65.Controls.Add(Me.GroupBox172)
        Me.TabPage65.Controls.Add(Me.GroupBox175)
        Me.TabPage65.Controls.Add(Me.GroupBox173)
        Me.TabPage65.Location = New System.Drawing.Point(4, 22)
        Me.TabPage65.Name = "TabPage65"
        Me.TabPage65.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage65.Size = New System.Drawing.Size(776, 423)
        Me.TabPage65.TabIndex = 1
        Me.TabPage65.Text = "Kits"
        Me.TabPage65.UseVisualStyleBackColor = True
        '
        'ButtonSavekitsML
        '
        Me.ButtonSavekitsML.Location = New System.Drawing.Point(6, 307)
        Me.ButtonSavekitsML.Name = "ButtonSavekitsML"
        Me.ButtonSavekitsML.Size = New System.Drawing.Size(120, 23)
        Me.ButtonSavekitsML.TabIndex = 0
        Me.ButtonSavekitsML.Text = "Save kits"
        Me.ButtonSavekitsML.UseVisualStyleBackColor = True
        '
        'GroupBox174
        '
        Me.GroupBox174.Controls.Add(Me.Label962)
        Me.GroupBox174.Controls.Add(Me.Label963)
        Me.GroupBox174.Controls.Add(Me.Label964)
        Me.GroupBox174.Controls.Add(Me.Label965)
        Me.GroupBox174.Controls.Add(Me.Label966)
        Me.GroupBox174.Controls.Add(Me.Label967)
        Me.GroupBox174.Controls.Add(Me.Label968)
        Me.GroupBox174.Controls.Add(Me.Label969)
        Me.GroupBox174.Controls.Add(Me.Label970)
        Me.GroupBox174.Controls.Add(Me.Label971)
        Me.GroupBox174.Controls.Add(Me.ComboBoxPLH_cv0f)
        Me.GroupBox174.Controls.Add(Me.ComboBoxPLH_cv06)
        Me.GroupBox174.Controls.Add(Me.ComboBox83)
        Me.GroupBox174.Controls.Add(Me.ComboBox84)
        Me.GroupBox174.Controls.Add(Me.ComboBox85)
        Me.GroupBox174.Controls.Add(Me.ComboBox86)
        Me.GroupBox174.Controls.Add(Me.ComboBox87)
        Me.GroupBox174.Controls.Add(Me.ComboBox88)
        Me.GroupBox174.Controls.Add(Me.ComboBox89)
        Me.GroupBox174.Controls.Add(Me.PictureBoxPlHomeColorML)
        Me.GroupBox174.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox174.Name = "GroupBox174"
        Me.GroupBox174.Size = New System.Drawing.Size(230, 295)
        Me.GroupBox174.TabIndex = 1
        Me.GroupBox174.TabStop = False
        Me.GroupBox174.Text = "Player home"
        '
        'Label962
        '
        Me.Label962.AutoSize = True
        Me.Label962.Location = New System.Drawing.Point(6, 22)
        Me.Label962.Name = "Label962"
        Me.Label962.Size = New System.Drawing.Size(66, 13)
        Me.Label962.TabIndex = 2
        Me.Label962.Text = "Kit (cv0f)"
        '
        'Label963
        '
        Me.Label963.AutoSize = True
        Me.Label963.Location = New System.Drawing.Point(6, 49)
        Me.Label963.Name = "Label963"
        Me.Label963.Size = New System.Drawing.Size(78, 13)
        Me.Label963.TabIndex = 3
        Me.Label963.Text = "Model (cv06)"
        '
        'Label964
        '
        Me.Label964.AutoSize = True
        Me.Label964.Location = New System.Drawing.Point(6, 76)
        Me.Label964.Name = "Label964"
        Me.Label964.Size = New System.Drawing.Size(42, 13)
        Me.Label964.TabIndex = 4
        Me.Label964.Text = "Active"
        '
        'Label965
        '
        Me.Label965.AutoSize = True
        Me.Label965.Location = New System.Drawing.Point(6, 103)
        Me.Label965.Name = "Label965"
        Me.Label965.Size = New System.Drawing.Size(42, 13)
        Me.Label965.TabIndex = 5
        Me.Label965.Text = "Collar"
        '
        'Label966
        '
        Me.Label966.AutoSize = True
        Me.Label966.Location = New System.Drawing.Point(6, 130)
        Me.Label966.Name = "Label966"
        Me.Label966.Size = New System.Drawing.Size(30, 13)
        Me.Label966.TabIndex = 6
        Me.Label966.Text = "Flag"
        '
        'Label967
        '
        Me.Label967.AutoSize = True
        Me.Label967.Location = New System.Drawing.Point(6, 157)
        Me.Label967.Name = "Label967"
        Me.Label967.Size = New System.Drawing.Size(60, 13)
        Me.Label967.TabIndex = 7
        Me.Label967.Text = "Back name"
        '
        'Label968
        '
        Me.Label968.AutoSize = True
        Me.Label968.Location = New System.Drawing.Point(6, 184)
        Me.Label968.Name = "Label968"
        Me.Label968.Size = New System.Drawing.Size(66, 13)
        Me.Label968.TabIndex = 8
        Me.Label968.Text = "Name shape"
        '
        'Label969
        '
        Me.Label969.AutoSize = True
        Me.Label969.Location = New System.Drawing.Point(6, 211)
        Me.Label969.Name = "Label969"
        Me.Label969.Size = New System.Drawing.Size(84, 13)
        Me.Label969.TabIndex = 9
        Me.Label969.Text = "Shorts number"
        '
        'Label970
        '
        Me.Label970.AutoSize = True
        Me.Label970.Location = New System.Drawing.Point(6, 238)
        Me.Label970.Name = "Label970"
        Me.Label970.Size = New System.Drawing.Size(78, 13)
        Me.Label970.TabIndex = 10
        Me.Label970.Text = "Front number"
        '
        'Label971
        '
        Me.Label971.AutoSize = True
        Me.Label971.Location = New System.Drawing.Point(6, 265)
        Me.Label971.Name = "Label971"
        Me.Label971.Size = New System.Drawing.Size(42, 13)
        Me.Label971.TabIndex = 11
        Me.Label971.Text = "Colour"
        '
        'ComboBoxPLH_cv0f
        '
        Me.ComboBoxPLH_cv0f.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPLH_cv0f.Location = New System.Drawing.Point(110, 19)
        Me.ComboBoxPLH_cv0f.Name = "ComboBoxPLH_cv0f"
        Me.ComboBoxPLH_cv0f.Size = New System.Drawing.Size(110, 21)
        Me.ComboBoxPLH_cv0f.TabIndex = 12
        '
        'ComboBoxPLH_cv06
        '
        Me.ComboBoxPLH_cv06.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPLH_cv06.Location = New System.Drawing.Point(110, 46)
        Me.ComboBoxPLH_cv06.Name = "ComboBoxPLH_cv06"
        Me.ComboBoxPLH_cv06.Size = New System.Drawing.Size(110, 21)
        Me.ComboBoxPLH_cv06.TabIndex = 13
        '
        'ComboBox83
        '
        Me.ComboBox83.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox83.Location = New System.Drawing.Point(110, 73)
        Me.ComboBox83.Name = "ComboBox83"
        Me.ComboBox83.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox83.TabIndex = 14
        '
        'ComboBox84
        '
        Me.ComboBox84.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox84.Location = New System.Drawing.Point(110, 100)
        Me.ComboBox84.Name = "ComboBox84"
        Me.ComboBox84.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox84.TabIndex = 15
        '
        'ComboBox85
        '
        Me.ComboBox85.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox85.Location = New System.Drawing.Point(110, 127)
        Me.ComboBox85.Name = "ComboBox85"
        Me.ComboBox85.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox85.TabIndex = 16
        '
        'ComboBox86
        '
        Me.ComboBox86.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox86.Location = New System.Drawing.Point(110, 154)
        Me.ComboBox86.Name = "ComboBox86"
        Me.ComboBox86.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox86.TabIndex = 17
        '
        'ComboBox87
        '
        Me.ComboBox87.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox87.Location = New System.Drawing.Point(110, 181)
        Me.ComboBox87.Name = "ComboBox87"
        Me.ComboBox87.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox87.TabIndex = 18
        '
        'ComboBox88
        '
        Me.ComboBox88.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox88.Location = New System.Drawing.Point(110, 208)
        Me.ComboBox88.Name = "ComboBox88"
        Me.ComboBox88.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox88.TabIndex = 19
        '
        'ComboBox89
        '
        Me.ComboBox89.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox89.Location = New System.Drawing.Point(110, 235)
        Me.ComboBox89.Name = "ComboBox89"
        Me.ComboBox89.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox89.TabIndex = 20
        '
        'PictureBoxPlHomeColorML
        '
        Me.PictureBoxPlHomeColorML.BackColor = System.Drawing.Color.White
        Me.PictureBoxPlHomeColorML.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxPlHomeColorML.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxPlHomeColorML.Location = New System.Drawing.Point(110, 262)
        Me.PictureBoxPlHomeColorML.Name = "PictureBoxPlHomeColorML"
        Me.PictureBoxPlHomeColorML.Size = New System.Drawing.Size(110, 20)
        Me.PictureBoxPlHomeColorML.TabIndex = 21
        Me.PictureBoxPlHomeColorML.TabStop = False
        '
        'GroupBox172
        '
        Me.GroupBox172.Controls.Add(Me.ComboBox63)
        Me.GroupBox172.Controls.Add(Me.ComboBox64)
        Me.GroupBox172.Controls.Add(Me.ComboBox65)
        Me.GroupBox172.Controls.Add(Me.ComboBox66)
        Me.GroupBox172.Controls.Add(Me.ComboBox67)
        Me.GroupBox172.Controls.Add(Me.ComboBox68)
        Me.GroupBox172.Controls.Add(Me.ComboBox69)
        Me.GroupBox172.Controls.Add(Me.ComboBox70)
        Me.GroupBox172.Controls.Add(Me.ComboBox71)
        Me.GroupBox172.Controls.Add(Me.PictureBoxPlAwayColorML)
        Me.GroupBox172.Location = New System.Drawing.Point(242, 6)
        Me.GroupBox172.Name = "GroupBox172"
        Me.GroupBox172.Size = New System.Drawing.Size(126, 295)
        Me.GroupBox172.TabIndex = 22
        Me.GroupBox172.TabStop = False
        Me.GroupBox172.Text = "Player away"
        '
        'ComboBox63
        '
        Me.ComboBox63.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox63.Location = New System.Drawing.Point(8, 19)
        Me.ComboBox63.Name = "ComboBox63"
        Me.ComboBox63.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox63.TabIndex = 23
        '
        'ComboBox64
        '
        Me.ComboBox64.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox64.Location = New System.Drawing.Point(8, 46)
        Me.ComboBox64.Name = "ComboBox64"
        Me.ComboBox64.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox64.TabIndex = 24
        '
        'ComboBox65
        '
        Me.ComboBox65.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox65.Location = New System.Drawing.Point(8, 73)
        Me.ComboBox65.Name = "ComboBox65"
        Me.ComboBox65.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox65.TabIndex = 25
        '
        'ComboBox66
        '
        Me.ComboBox66.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox66.Location = New System.Drawing.Point(8, 100)
        Me.ComboBox66.Name = "ComboBox66"
        Me.ComboBox66.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox66.TabIndex = 26
        '
        'ComboBox67
        '
        Me.ComboBox67.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox67.Location = New System.Drawing.Point(8, 127)
        Me.ComboBox67.Name = "ComboBox67"
        Me.ComboBox67.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox67.TabIndex = 27
        '
        'ComboBox68
        '
        Me.ComboBox68.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox68.Location = New System.Drawing.Point(8, 154)
        Me.ComboBox68.Name = "ComboBox68"
        Me.ComboBox68.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox68.TabIndex = 28
        '
        'ComboBox69
        '
        Me.ComboBox69.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox69.Location = New System.Drawing.Point(8, 181)
        Me.ComboBox69.Name = "ComboBox69"
        Me.ComboBox69.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox69.TabIndex = 29
        '
        'ComboBox70
        '
        Me.ComboBox70.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox70.Location = New System.Drawing.Point(8, 208)
        Me.ComboBox70.Name = "ComboBox70"
        Me.ComboBox70.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox70.TabIndex = 30
        '
        'ComboBox71
        '
        Me.ComboBox71.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox71.Location = New System.Drawing.Point(8, 235)
        Me.ComboBox71.Name = "ComboBox71"
        Me.ComboBox71.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox71.TabIndex = 31
        '
        'PictureBoxPlAwayColorML
        '
        Me.PictureBoxPlAwayColorML.BackColor = System.Drawing.Color.White
        Me.PictureBoxPlAwayColorML.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxPlAwayColorML.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxPlAwayColorML.Location = New System.Drawing.Point(8, 262)
        Me.PictureBoxPlAwayColorML.Name = "PictureBoxPlAwayColorML"
        Me.PictureBoxPlAwayColorML.Size = New System.Drawing.Size(110, 20)
        Me.PictureBoxPlAwayColorML.TabIndex = 32
        Me.PictureBoxPlAwayColorML.TabStop = False
        '
        'GroupBox175
        '
        Me.GroupBox175.Controls.Add(Me.ComboBoxGKH_cv0f)
        Me.GroupBox175.Controls.Add(Me.ComboBoxGKH_cv06)
        Me.GroupBox175.Controls.Add(Me.ComboBox92)
        Me.GroupBox175.Controls.Add(Me.ComboBox93)
        Me.GroupBox175.Controls.Add(Me.ComboBox94)
        Me.GroupBox175.Controls.Add(Me.ComboBox95)
        Me.GroupBox175.Controls.Add(Me.ComboBox96)
        Me.GroupBox175.Controls.Add(Me.ComboBox97)
        Me.GroupBox175.Controls.Add(Me.ComboBox98)
        Me.GroupBox175.Controls.Add(Me.PictureBoxGKHomeColorML)
        Me.GroupBox175.Location = New System.Drawing.Point(374, 6)
        Me.GroupBox175.Name = "GroupBox175"
        Me.GroupBox175.Size = New System.Drawing.Size(126, 295)
        Me.GroupBox175.TabIndex = 33
        Me.GroupBox175.TabStop = False
        Me.GroupBox175.Text = "GK home"
        '
        'ComboBoxGKH_cv0f
        '
        Me.ComboBoxGKH_cv0f.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGKH_cv0f.Location = New System.Drawing.Point(8, 19)
        Me.ComboBoxGKH_cv0f.Name = "ComboBoxGKH_cv0f"
        Me.ComboBoxGKH_cv0f.Size = New System.Drawing.Size(110, 21)
        Me.ComboBoxGKH_cv0f.TabIndex = 34
        '
        'ComboBoxGKH_cv06
        '
        Me.ComboBoxGKH_cv06.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGKH_cv06.Location = New System.Drawing.Point(8, 46)
        Me.ComboBoxGKH_cv06.Name = "ComboBoxGKH_cv06"
        Me.ComboBoxGKH_cv06.Size = New System.Drawing.Size(110, 21)
        Me.ComboBoxGKH_cv06.TabIndex = 35
        '
        'ComboBox92
        '
        Me.ComboBox92.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox92.Location = New System.Drawing.Point(8, 73)
        Me.ComboBox92.Name = "ComboBox92"
        Me.ComboBox92.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox92.TabIndex = 36
        '
        'ComboBox93
        '
        Me.ComboBox93.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox93.Location = New System.Drawing.Point(8, 100)
        Me.ComboBox93.Name = "ComboBox93"
        Me.ComboBox93.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox93.TabIndex = 37
        '
        'ComboBox94
        '
        Me.ComboBox94.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox94.Location = New System.Drawing.Point(8, 127)
        Me.ComboBox94.Name = "ComboBox94"
        Me.ComboBox94.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox94.TabIndex = 38
        '
        'ComboBox95
        '
        Me.ComboBox95.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox95.Location = New System.Drawing.Point(8, 154)
        Me.ComboBox95.Name = "ComboBox95"
        Me.ComboBox95.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox95.TabIndex = 39
        '
        'ComboBox96
        '
        Me.ComboBox96.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox96.Location = New System.Drawing.Point(8, 181)
        Me.ComboBox96.Name = "ComboBox96"
        Me.ComboBox96.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox96.TabIndex = 40
        '
        'ComboBox97
        '
        Me.ComboBox97.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox97.Location = New System.Drawing.Point(8, 208)
        Me.ComboBox97.Name = "ComboBox97"
        Me.ComboBox97.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox97.TabIndex = 41
        '
        'ComboBox98
        '
        Me.ComboBox98.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox98.Location = New System.Drawing.Point(8, 235)
        Me.ComboBox98.Name = "ComboBox98"
        Me.ComboBox98.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox98.TabIndex = 42
        '
        'PictureBoxGKHomeColorML
        '
        Me.PictureBoxGKHomeColorML.BackColor = System.Drawing.Color.White
        Me.PictureBoxGKHomeColorML.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxGKHomeColorML.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxGKHomeColorML.Location = New System.Drawing.Point(8, 262)
        Me.PictureBoxGKHomeColorML.Name = "PictureBoxGKHomeColorML"
        Me.PictureBoxGKHomeColorML.Size = New System.Drawing.Size(110, 20)
        Me.PictureBoxGKHomeColorML.TabIndex = 43
        Me.PictureBoxGKHomeColorML.TabStop = False
        '
        'GroupBox173
        '
        Me.GroupBox173.Controls.Add(Me.ComboBox72)
        Me.GroupBox173.Controls.Add(Me.ComboBox73)
        Me.GroupBox173.Controls.Add(Me.ComboBox74)
        Me.GroupBox173.Controls.Add(Me.ComboBox75)
        Me.GroupBox173.Controls.Add(Me.ComboBox76)
        Me.GroupBox173.Controls.Add(Me.ComboBox77)
        Me.GroupBox173.Controls.Add(Me.ComboBox78)
        Me.GroupBox173.Controls.Add(Me.ComboBox79)
        Me.GroupBox173.Controls.Add(Me.ComboBox80)
        Me.GroupBox173.Controls.Add(Me.PictureBoxGKAwayColorML)
        Me.GroupBox173.Location = New System.Drawing.Point(506, 6)
        Me.GroupBox173.Name = "GroupBox173"
        Me.GroupBox173.Size = New System.Drawing.Size(126, 295)
        Me.GroupBox173.TabIndex = 44
        Me.GroupBox173.TabStop = False
        Me.GroupBox173.Text = "GK away"
        '
        'ComboBox72
        '
        Me.ComboBox72.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox72.Location = New System.Drawing.Point(8, 19)
        Me.ComboBox72.Name = "ComboBox72"
        Me.ComboBox72.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox72.TabIndex = 45
        '
        'ComboBox73
        '
        Me.ComboBox73.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox73.Location = New System.Drawing.Point(8, 46)
        Me.ComboBox73.Name = "ComboBox73"
        Me.ComboBox73.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox73.TabIndex = 46
        '
        'ComboBox74
        '
        Me.ComboBox74.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox74.Location = New System.Drawing.Point(8, 73)
        Me.ComboBox74.Name = "ComboBox74"
        Me.ComboBox74.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox74.TabIndex = 47
        '
        'ComboBox75
        '
        Me.ComboBox75.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox75.Location = New System.Drawing.Point(8, 100)
        Me.ComboBox75.Name = "ComboBox75"
        Me.ComboBox75.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox75.TabIndex = 48
        '
        'ComboBox76
        '
        Me.ComboBox76.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox76.Location = New System.Drawing.Point(8, 127)
        Me.ComboBox76.Name = "ComboBox76"
        Me.ComboBox76.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox76.TabIndex = 49
        '
        'ComboBox77
        '
        Me.ComboBox77.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox77.Location = New System.Drawing.Point(8, 154)
        Me.ComboBox77.Name = "ComboBox77"
        Me.ComboBox77.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox77.TabIndex = 50
        '
        'ComboBox78
        '
        Me.ComboBox78.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox78.Location = New System.Drawing.Point(8, 181)
        Me.ComboBox78.Name = "ComboBox78"
        Me.ComboBox78.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox78.TabIndex = 51
        '
        'ComboBox79
        '
        Me.ComboBox79.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox79.Location = New System.Drawing.Point(8, 208)
        Me.ComboBox79.Name = "ComboBox79"
        Me.ComboBox79.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox79.TabIndex = 52
        '
        'ComboBox80
        '
        Me.ComboBox80.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox80.Location = New System.Drawing.Point(8, 235)
        Me.ComboBox80.Name = "ComboBox80"
        Me.ComboBox80.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox80.TabIndex = 53
        '
        'PictureBoxGKAwayColorML
        '
        Me.PictureBoxGKAwayColorML.BackColor = System.Drawing.Color.White
        Me.PictureBoxGKAwayColorML.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxGKAwayColorML.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxGKAwayColorML.Location = New System.Drawing.Point(8, 262)
        Me.PictureBoxGKAwayColorML.Name = "PictureBoxGKAwayColorML"
        Me.PictureBoxGKAwayColorML.Size = New System.Drawing.Size(110, 20)
        Me.PictureBoxGKAwayColorML.TabIndex = 54
        Me.PictureBoxGKAwayColorML.TabStop = False
        '
        'ML_Editor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 520)
        Me.Controls.Add(Me.TabControl12)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip
        Me.MaximizeBox = False
        Me.Name = "ML_Editor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Master League Editor"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.NUDMLMoney, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLogo64ML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLogo128ML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxStadeML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPlHomeColorML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPlAwayColorML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxGKHomeColorML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxGKAwayColorML, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl12.ResumeLayout(False)
        Me.TabPage64.ResumeLayout(False)
        Me.TabPage64.PerformLayout()
        Me.GroupBox179.ResumeLayout(False)
        Me.GroupBox179.PerformLayout()
        Me.GroupBox171.ResumeLayout(False)
        Me.GroupBox171.PerformLayout()
        Me.GroupBox178.ResumeLayout(False)
        Me.GroupBox178.PerformLayout()
        Me.GroupBox167.ResumeLayout(False)
        Me.GroupBox167.PerformLayout()
        Me.GroupBox166.ResumeLayout(False)
        Me.GroupBox166.PerformLayout()
        Me.TabPage65.ResumeLayout(False)
        Me.TabPage65.PerformLayout()
        Me.GroupBox174.ResumeLayout(False)
        Me.GroupBox174.PerformLayout()
        Me.GroupBox172.ResumeLayout(False)
        Me.GroupBox172.PerformLayout()
        Me.GroupBox175.ResumeLayout(False)
        Me.GroupBox175.PerformLayout()
        Me.GroupBox173.ResumeLayout(False)
        Me.GroupBox173.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
