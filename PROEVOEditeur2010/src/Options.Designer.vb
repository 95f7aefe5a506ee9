Partial Class Options
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Options))
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PictureBoxU9 = New System.Windows.Forms.PictureBox()
        Me.ButtonLoadU9 = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.PictureBoxU1 = New System.Windows.Forms.PictureBox()
        Me.ButtonLoadU1 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CheckBoxAutoLoadUn6 = New System.Windows.Forms.CheckBox()
        Me.BtnLoadUn6 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBoxU6 = New System.Windows.Forms.PictureBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.BtnLoadUn7 = New System.Windows.Forms.Button()
        Me.BtnLoadUn4 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.BtnLoadUn10 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBoxOFVersion = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBoxPES2009Version = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.ListBoxFileNotFound = New System.Windows.Forms.ListBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.ListBoxFileExiste = New System.Windows.Forms.ListBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.PictureBoxOF1 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CheckBoxAutoLoadOF1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBoxFacesMap = New System.Windows.Forms.PictureBox()
        Me.CheckBoxAutoLoadGDBUni = New System.Windows.Forms.CheckBox()
        Me.PictureBoxBootsMap = New System.Windows.Forms.PictureBox()
        Me.CheckBoxAutoLoadGDBStadiums = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CheckBoxAutoLoadGDBBalls = New System.Windows.Forms.CheckBox()
        Me.PictureBoxBallsMap = New System.Windows.Forms.PictureBox()
        Me.CheckBoxAutoLoadGDBBoots = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CheckBoxAutoLoadGDBFaces = New System.Windows.Forms.CheckBox()
        Me.PictureBoxStadiumsMap = New System.Windows.Forms.PictureBox()
        Me.BtnLoadUniMap = New System.Windows.Forms.Button()
        Me.BtnLoadFacesMap = New System.Windows.Forms.Button()
        Me.PictureBoxUniMap = New System.Windows.Forms.PictureBox()
        Me.BtnLoadBootsMap = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.BtnLoadBallsMap = New System.Windows.Forms.Button()
        Me.BtnLoadStadiumsMap = New System.Windows.Forms.Button()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxAutoLoadUn1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAutoLoadUn4 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAutoLoadUn10 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAutoLoadUn9 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAutoLoadUn7 = New System.Windows.Forms.CheckBox()
        Me.PictureBoxU7 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxU4 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxU10 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBoxU11 = New System.Windows.Forms.PictureBox()
        Me.CheckBoxAutoLoadUn12 = New System.Windows.Forms.CheckBox()
        Me.BtnLoadUn11 = New System.Windows.Forms.Button()
        Me.CheckBoxAutoLoadUn11 = New System.Windows.Forms.CheckBox()
        Me.ButnLoadUn12 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PictureBoxU12 = New System.Windows.Forms.PictureBox()
        Me.LabelBanners = New System.Windows.Forms.Label()
        Me.BtnLoadBanners = New System.Windows.Forms.Button()
        Me.CheckBoxAutoLoadAll = New System.Windows.Forms.CheckBox()
        Me.LabelProfile = New System.Windows.Forms.Label()
        Me.BtnSaveProfile = New System.Windows.Forms.Button()
        Me.ButtonClearAll = New System.Windows.Forms.Button()
        Me.BtnDelProfile = New System.Windows.Forms.Button()
        Me.BtnAddProfiles = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.ButtonSel_Kitserver_IMG = New System.Windows.Forms.Button()
        Me.TextBoxKitserverIMG = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ButtonSelEXEPes2010 = New System.Windows.Forms.Button()
        Me.TextBoxEXEPes2010 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BtnSelPES2010 = New System.Windows.Forms.Button()
        Me.TextBoxPathPES2010 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BtnSelKitserver = New System.Windows.Forms.Button()
        Me.TextBoxKitserver = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BtnLoadOF1 = New System.Windows.Forms.Button()
        Me.TextBoxPathOF1 = New System.Windows.Forms.TextBox()
        Me.ComboBoxProfiles = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxMapUni = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMapBalls = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMapBoots = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAll = New System.Windows.Forms.CheckBox()
        Me.CheckBoxOF = New System.Windows.Forms.CheckBox()
        Me.CheckBoxUn1160 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMapStadiums = New System.Windows.Forms.CheckBox()
        Me.CheckBoxUn1164 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMapFaces = New System.Windows.Forms.CheckBox()
        Me.CheckBoxUn1165 = New System.Windows.Forms.CheckBox()
        Me.ListViewBackup = New System.Windows.Forms.ListView()
        Me.SaveName = New System.Windows.Forms.ColumnHeader()
        Me.Profile = New System.Windows.Forms.ColumnHeader()
        Me.SaveDate = New System.Windows.Forms.ColumnHeader()
        Me.ComboBoxProfilesBackup = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ListViewBackupContent = New System.Windows.Forms.ListView()
        Me.FileName = New System.Windows.Forms.ColumnHeader()
        Me.Repertoire = New System.Windows.Forms.ColumnHeader()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.BtnDelBackup = New System.Windows.Forms.Button()
        Me.BtnCreateBackup = New System.Windows.Forms.Button()
        Me.BtnRestoreBackup = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TextBoxCommentaire = New System.Windows.Forms.TextBox()
        Me.BtnSaveLanguage = New System.Windows.Forms.Button()
        Me.ListViewLanguage = New System.Windows.Forms.ListView()
        Me.Flag = New System.Windows.Forms.ColumnHeader()
        Me.Language = New System.Windows.Forms.ColumnHeader()
        Me.Version = New System.Windows.Forms.ColumnHeader()
        Me.Auteur = New System.Windows.Forms.ColumnHeader()
        Me.Fichier = New System.Windows.Forms.ColumnHeader()
        Me.ImageListLanguage = New System.Windows.Forms.ImageList(Me.components)
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Button_reset = New System.Windows.Forms.Button()
        Me.Button_Output_Directory = New System.Windows.Forms.Button()
        Me.TextBox_Output_Directory = New System.Windows.Forms.TextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.ButtonCreateListTeamSquad = New System.Windows.Forms.Button()
        Me.ButtonCreateListTeamsID = New System.Windows.Forms.Button()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.ButtonListChipBall = New System.Windows.Forms.Button()
        Me.ButtonListSpecialStepOver = New System.Windows.Forms.Button()
        Me.ButtonListOneFootedRoulette = New System.Windows.Forms.Button()
        Me.ButtonListClassicalRoulette = New System.Windows.Forms.Button()
        Me.ButtonListSpecialCurling = New System.Windows.Forms.Button()
        Me.ButtonListCruyffTurn = New System.Windows.Forms.Button()
        Me.ButtonListElastico = New System.Windows.Forms.Button()
        Me.ButtonListCR7Dribble = New System.Windows.Forms.Button()
        Me.RBtnSortTeam = New System.Windows.Forms.RadioButton()
        Me.ButtonListGrowthType = New System.Windows.Forms.Button()
        Me.ButtonListCallnames = New System.Windows.Forms.Button()
        Me.RBtnDefault = New System.Windows.Forms.RadioButton()
        Me.ButtonListFacesHairsRelink = New System.Windows.Forms.Button()
        Me.ButtonListPlayersID = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxPosition = New System.Windows.Forms.CheckBox()
        Me.CheckBoxWeight = New System.Windows.Forms.CheckBox()
        Me.CheckBoxHeight = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAge = New System.Windows.Forms.CheckBox()
        Me.CheckBoxNationality = New System.Windows.Forms.CheckBox()
        Me.CheckBoxName = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonUTF8Import = New System.Windows.Forms.RadioButton()
        Me.RadioButtonUnicodeImport = New System.Windows.Forms.RadioButton()
        Me.RadioButtonAsciiImport = New System.Windows.Forms.RadioButton()
        Me.RadioButtonDefaultImport = New System.Windows.Forms.RadioButton()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonUTF8Export = New System.Windows.Forms.RadioButton()
        Me.RadioButtonUnicodeExport = New System.Windows.Forms.RadioButton()
        Me.RadioButtonAsciiExport = New System.Windows.Forms.RadioButton()
        Me.RadioButtonDefaultExport = New System.Windows.Forms.RadioButton()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBoxCSVSeparator = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.CheckBoxShowProfileManager = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label16 = New System.Windows.Forms.Label()
        CType(Me.PictureBoxU9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxU1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxU6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.PictureBoxOF1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.PictureBoxFacesMap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxBootsMap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxBallsMap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxStadiumsMap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxUniMap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.PictureBoxU7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxU4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxU10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxU11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxU12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Enabled = False
        Me.Label27.Location = New System.Drawing.Point(6, 144)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(137, 13)
        Me.Label27.TabIndex = 55
        Me.Label27.Text = "Unnamed_9 (Boots Names)"
        '
        'PictureBoxU9
        '
        Me.PictureBoxU9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxU9.Enabled = False
        Me.PictureBoxU9.Location = New System.Drawing.Point(177, 137)
        Me.PictureBoxU9.Name = "PictureBoxU9"
        Me.PictureBoxU9.Size = New System.Drawing.Size(25, 25)
        Me.PictureBoxU9.TabIndex = 56
        Me.PictureBoxU9.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxU9, "Show if file exist !")
        '
        'ButtonLoadU9
        '
        Me.ButtonLoadU9.Enabled = False
        Me.ButtonLoadU9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLoadU9.Location = New System.Drawing.Point(208, 138)
        Me.ButtonLoadU9.Name = "ButtonLoadU9"
        Me.ButtonLoadU9.Size = New System.Drawing.Size(25, 25)
        Me.ButtonLoadU9.TabIndex = 57
        Me.ButtonLoadU9.Text = "..."
        Me.ButtonLoadU9.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Enabled = False
        Me.Label26.Location = New System.Drawing.Point(6, 20)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(132, 13)
        Me.Label26.TabIndex = 52
        Me.Label26.Text = "Unnamed_1 (Balls Names)"
        '
        'PictureBoxU1
        '
        Me.PictureBoxU1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxU1.Enabled = False
        Me.PictureBoxU1.Location = New System.Drawing.Point(177, 13)
        Me.PictureBoxU1.Name = "PictureBoxU1"
        Me.PictureBoxU1.Size = New System.Drawing.Size(25, 25)
        Me.PictureBoxU1.TabIndex = 53
        Me.PictureBoxU1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxU1, "Show if file exist !")
        '
        'ButtonLoadU1
        '
        Me.ButtonLoadU1.Enabled = False
        Me.ButtonLoadU1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLoadU1.Location = New System.Drawing.Point(208, 14)
        Me.ButtonLoadU1.Name = "ButtonLoadU1"
        Me.ButtonLoadU1.Size = New System.Drawing.Size(25, 25)
        Me.ButtonLoadU1.TabIndex = 54
        Me.ButtonLoadU1.Text = "..."
        Me.ButtonLoadU1.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Enabled = False
        Me.Label9.Location = New System.Drawing.Point(6, 51)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(134, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Unnamed_4 (Players Data)"
        '
        'CheckBoxAutoLoadUn6
        '
        Me.CheckBoxAutoLoadUn6.AutoSize = True
        Me.CheckBoxAutoLoadUn6.Location = New System.Drawing.Point(240, 81)
        Me.CheckBoxAutoLoadUn6.Name = "CheckBoxAutoLoadUn6"
        Me.CheckBoxAutoLoadUn6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxAutoLoadUn6.TabIndex = 51
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoLoadUn6, "If checked : Load automatically Unnamed_25.bin data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more lo" & _
        "ng !")
        Me.CheckBoxAutoLoadUn6.UseVisualStyleBackColor = True
        '
        'BtnLoadUn6
        '
        Me.BtnLoadUn6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLoadUn6.Location = New System.Drawing.Point(208, 76)
        Me.BtnLoadUn6.Name = "BtnLoadUn6"
        Me.BtnLoadUn6.Size = New System.Drawing.Size(25, 25)
        Me.BtnLoadUn6.TabIndex = 50
        Me.BtnLoadUn6.Text = "..."
        Me.BtnLoadUn6.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Enabled = False
        Me.Label10.Location = New System.Drawing.Point(6, 175)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(131, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Unnamed_10 (Formations)"
        '
        'PictureBoxU6
        '
        Me.PictureBoxU6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxU6.Location = New System.Drawing.Point(177, 75)
        Me.PictureBoxU6.Name = "PictureBoxU6"
        Me.PictureBoxU6.Size = New System.Drawing.Size(25, 25)
        Me.PictureBoxU6.TabIndex = 49
        Me.PictureBoxU6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxU6, "Show if file exist !")
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 82)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(165, 13)
        Me.Label25.TabIndex = 48
        Me.Label25.Text = "Unnamed_6 (Numbers of Players)"
        '
        'BtnLoadUn7
        '
        Me.BtnLoadUn7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLoadUn7.Location = New System.Drawing.Point(208, 107)
        Me.BtnLoadUn7.Name = "BtnLoadUn7"
        Me.BtnLoadUn7.Size = New System.Drawing.Size(25, 25)
        Me.BtnLoadUn7.TabIndex = 47
        Me.BtnLoadUn7.Text = "..."
        Me.BtnLoadUn7.UseVisualStyleBackColor = True
        '
        'BtnLoadUn4
        '
        Me.BtnLoadUn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLoadUn4.Location = New System.Drawing.Point(208, 45)
        Me.BtnLoadUn4.Name = "BtnLoadUn4"
        Me.BtnLoadUn4.Size = New System.Drawing.Size(25, 25)
        Me.BtnLoadUn4.TabIndex = 9
        Me.BtnLoadUn4.Text = "..."
        Me.BtnLoadUn4.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 113)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(165, 13)
        Me.Label22.TabIndex = 45
        Me.Label22.Text = "Unnamed_7 (Locked Players ML)"
        '
        'BtnLoadUn10
        '
        Me.BtnLoadUn10.Enabled = False
        Me.BtnLoadUn10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLoadUn10.Location = New System.Drawing.Point(208, 169)
        Me.BtnLoadUn10.Name = "BtnLoadUn10"
        Me.BtnLoadUn10.Size = New System.Drawing.Size(25, 25)
        Me.BtnLoadUn10.TabIndex = 10
        Me.BtnLoadUn10.Text = "..."
        Me.BtnLoadUn10.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(665, 627)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Annuler"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.ImageList = Me.ImageList1
        Me.TabControl1.Location = New System.Drawing.Point(-1, 37)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(823, 584)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.TextBoxOFVersion)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.TextBoxPES2009Version)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.PictureBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.LabelProfile)
        Me.TabPage2.Controls.Add(Me.BtnSaveProfile)
        Me.TabPage2.Controls.Add(Me.ButtonClearAll)
        Me.TabPage2.Controls.Add(Me.BtnDelProfile)
        Me.TabPage2.Controls.Add(Me.BtnAddProfiles)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.ComboBoxProfiles)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.ImageIndex = 1
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(815, 526)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "OF + Kitserver Profiles"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(705, 225)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(102, 54)
        Me.Button1.TabIndex = 29
        Me.Button1.Text = "Find PES 2010 folder automatically"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBoxOFVersion
        '
        Me.TextBoxOFVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOFVersion.Location = New System.Drawing.Point(737, 38)
        Me.TextBoxOFVersion.Name = "TextBoxOFVersion"
        Me.TextBoxOFVersion.ReadOnly = True
        Me.TextBoxOFVersion.Size = New System.Drawing.Size(72, 20)
        Me.TextBoxOFVersion.TabIndex = 28
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(638, 41)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(59, 13)
        Me.Label23.TabIndex = 27
        Me.Label23.Text = "OF Version"
        '
        'TextBoxPES2009Version
        '
        Me.TextBoxPES2009Version.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPES2009Version.Location = New System.Drawing.Point(737, 13)
        Me.TextBoxPES2009Version.Name = "TextBoxPES2009Version"
        Me.TextBoxPES2009Version.ReadOnly = True
        Me.TextBoxPES2009Version.Size = New System.Drawing.Size(72, 20)
        Me.TextBoxPES2009Version.TabIndex = 26
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(638, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(93, 13)
        Me.Label17.TabIndex = 25
        Me.Label17.Text = "PES 2010 Version"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Profil2
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(9, 6)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox2.TabIndex = 24
        Me.PictureBox2.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox19)
        Me.GroupBox6.Controls.Add(Me.GroupBox18)
        Me.GroupBox6.Controls.Add(Me.GroupBox15)
        Me.GroupBox6.Controls.Add(Me.GroupBox14)
        Me.GroupBox6.Controls.Add(Me.GroupBox13)
        Me.GroupBox6.Controls.Add(Me.CheckBoxAutoLoadAll)
        Me.GroupBox6.Location = New System.Drawing.Point(9, 225)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(690, 326)
        Me.GroupBox6.TabIndex = 23
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Files existing ?"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.ListBoxFileNotFound)
        Me.GroupBox19.Location = New System.Drawing.Point(449, 158)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(235, 131)
        Me.GroupBox19.TabIndex = 61
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Files not Founds"
        '
        'ListBoxFileNotFound
        '
        Me.ListBoxFileNotFound.FormattingEnabled = True
        Me.ListBoxFileNotFound.Location = New System.Drawing.Point(6, 17)
        Me.ListBoxFileNotFound.Name = "ListBoxFileNotFound"
        Me.ListBoxFileNotFound.Size = New System.Drawing.Size(223, 108)
        Me.ListBoxFileNotFound.TabIndex = 41
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.ListBoxFileExiste)
        Me.GroupBox18.Location = New System.Drawing.Point(449, 19)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(235, 133)
        Me.GroupBox18.TabIndex = 60
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Files Founds"
        '
        'ListBoxFileExiste
        '
        Me.ListBoxFileExiste.FormattingEnabled = True
        Me.ListBoxFileExiste.Location = New System.Drawing.Point(6, 19)
        Me.ListBoxFileExiste.Name = "ListBoxFileExiste"
        Me.ListBoxFileExiste.Size = New System.Drawing.Size(223, 108)
        Me.ListBoxFileExiste.TabIndex = 40
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.PictureBoxOF1)
        Me.GroupBox15.Controls.Add(Me.Label8)
        Me.GroupBox15.Controls.Add(Me.CheckBoxAutoLoadOF1)
        Me.GroupBox15.Location = New System.Drawing.Point(273, 19)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(170, 52)
        Me.GroupBox15.TabIndex = 59
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Option File"
        '
        'PictureBoxOF1
        '
        Me.PictureBoxOF1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxOF1.Location = New System.Drawing.Point(83, 16)
        Me.PictureBoxOF1.Name = "PictureBoxOF1"
        Me.PictureBoxOF1.Size = New System.Drawing.Size(25, 25)
        Me.PictureBoxOF1.TabIndex = 2
        Me.PictureBoxOF1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxOF1, "Show if file exist !")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Option File"
        '
        'CheckBoxAutoLoadOF1
        '
        Me.CheckBoxAutoLoadOF1.AutoSize = True
        Me.CheckBoxAutoLoadOF1.Checked = True
        Me.CheckBoxAutoLoadOF1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxAutoLoadOF1.Location = New System.Drawing.Point(145, 23)
        Me.CheckBoxAutoLoadOF1.Name = "CheckBoxAutoLoadOF1"
        Me.CheckBoxAutoLoadOF1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxAutoLoadOF1.TabIndex = 39
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoLoadOF1, "If checked : Load automatically Option File data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckBoxAutoLoadOF1.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label15)
        Me.GroupBox14.Controls.Add(Me.Label14)
        Me.GroupBox14.Controls.Add(Me.PictureBoxFacesMap)
        Me.GroupBox14.Controls.Add(Me.CheckBoxAutoLoadGDBUni)
        Me.GroupBox14.Controls.Add(Me.PictureBoxBootsMap)
        Me.GroupBox14.Controls.Add(Me.CheckBoxAutoLoadGDBStadiums)
        Me.GroupBox14.Controls.Add(Me.Label13)
        Me.GroupBox14.Controls.Add(Me.CheckBoxAutoLoadGDBBalls)
        Me.GroupBox14.Controls.Add(Me.PictureBoxBallsMap)
        Me.GroupBox14.Controls.Add(Me.CheckBoxAutoLoadGDBBoots)
        Me.GroupBox14.Controls.Add(Me.Label12)
        Me.GroupBox14.Controls.Add(Me.CheckBoxAutoLoadGDBFaces)
        Me.GroupBox14.Controls.Add(Me.PictureBoxStadiumsMap)
        Me.GroupBox14.Controls.Add(Me.BtnLoadUniMap)
        Me.GroupBox14.Controls.Add(Me.BtnLoadFacesMap)
        Me.GroupBox14.Controls.Add(Me.PictureBoxUniMap)
        Me.GroupBox14.Controls.Add(Me.BtnLoadBootsMap)
        Me.GroupBox14.Controls.Add(Me.Label19)
        Me.GroupBox14.Controls.Add(Me.BtnLoadBallsMap)
        Me.GroupBox14.Controls.Add(Me.BtnLoadStadiumsMap)
        Me.GroupBox14.Enabled = False
        Me.GroupBox14.Location = New System.Drawing.Point(273, 77)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(170, 172)
        Me.GroupBox14.TabIndex = 58
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Kitserver"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(7, 51)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 13)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "Faces Map"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 82)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(58, 13)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "Boots Map"
        '
        'PictureBoxFacesMap
        '
        Me.PictureBoxFacesMap.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxFacesMap.Location = New System.Drawing.Point(83, 44)
        Me.PictureBoxFacesMap.Name = "PictureBoxFacesMap"
        Me.PictureBoxFacesMap.Size = New System.Drawing.Size(25, 25)
        Me.PictureBoxFacesMap.TabIndex = 14
        Me.PictureBoxFacesMap.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxFacesMap, "Show if file exist !")
        '
        'CheckBoxAutoLoadGDBUni
        '
        Me.CheckBoxAutoLoadGDBUni.AutoSize = True
        Me.CheckBoxAutoLoadGDBUni.Location = New System.Drawing.Point(145, 20)
        Me.CheckBoxAutoLoadGDBUni.Name = "CheckBoxAutoLoadGDBUni"
        Me.CheckBoxAutoLoadGDBUni.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxAutoLoadGDBUni.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoLoadGDBUni, "If checked : Load automatically GDB Uni data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This may slow down the application' st" & _
        "artup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckBoxAutoLoadGDBUni.UseVisualStyleBackColor = True
        '
        'PictureBoxBootsMap
        '
        Me.PictureBoxBootsMap.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxBootsMap.Location = New System.Drawing.Point(83, 75)
        Me.PictureBoxBootsMap.Name = "PictureBoxBootsMap"
        Me.PictureBoxBootsMap.Size = New System.Drawing.Size(25, 25)
        Me.PictureBoxBootsMap.TabIndex = 15
        Me.PictureBoxBootsMap.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxBootsMap, "Show if file exist !")
        '
        'CheckBoxAutoLoadGDBStadiums
        '
        Me.CheckBoxAutoLoadGDBStadiums.AutoSize = True
        Me.CheckBoxAutoLoadGDBStadiums.Location = New System.Drawing.Point(145, 144)
        Me.CheckBoxAutoLoadGDBStadiums.Name = "CheckBoxAutoLoadGDBStadiums"
        Me.CheckBoxAutoLoadGDBStadiums.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxAutoLoadGDBStadiums.TabIndex = 37
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoLoadGDBStadiums, "If checked : Load automatically GDB Stadiums data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This may slow down the appl" & _
        "ication' startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckBoxAutoLoadGDBStadiums.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 113)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 13)
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "Balls Map"
        '
        'CheckBoxAutoLoadGDBBalls
        '
        Me.CheckBoxAutoLoadGDBBalls.AutoSize = True
        Me.CheckBoxAutoLoadGDBBalls.Location = New System.Drawing.Point(145, 113)
        Me.CheckBoxAutoLoadGDBBalls.Name = "CheckBoxAutoLoadGDBBalls"
        Me.CheckBoxAutoLoadGDBBalls.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxAutoLoadGDBBalls.TabIndex = 36
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoLoadGDBBalls, "If checked : Load automatically GDB Balls data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This may slow down the applicatio" & _
        "n' startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckBoxAutoLoadGDBBalls.UseVisualStyleBackColor = True
        '
        'PictureBoxBallsMap
        '
        Me.PictureBoxBallsMap.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxBallsMap.Location = New System.Drawing.Point(83, 106)
        Me.PictureBoxBallsMap.Name = "PictureBoxBallsMap"
        Me.PictureBoxBallsMap.Size = New System.Drawing.Size(25, 25)
        Me.PictureBoxBallsMap.TabIndex = 17
        Me.PictureBoxBallsMap.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxBallsMap, "Show if file exist !")
        '
        'CheckBoxAutoLoadGDBBoots
        '
        Me.CheckBoxAutoLoadGDBBoots.AutoSize = True
        Me.CheckBoxAutoLoadGDBBoots.Location = New System.Drawing.Point(145, 81)
        Me.CheckBoxAutoLoadGDBBoots.Name = "CheckBoxAutoLoadGDBBoots"
        Me.CheckBoxAutoLoadGDBBoots.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxAutoLoadGDBBoots.TabIndex = 35
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoLoadGDBBoots, "If checked : Load automatically GDB Boots data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This may slow down the applicati" & _
        "on' startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckBoxAutoLoadGDBBoots.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 144)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(74, 13)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "Stadiums Map"
        '
        'CheckBoxAutoLoadGDBFaces
        '
        Me.CheckBoxAutoLoadGDBFaces.AutoSize = True
        Me.CheckBoxAutoLoadGDBFaces.Location = New System.Drawing.Point(145, 51)
        Me.CheckBoxAutoLoadGDBFaces.Name = "CheckBoxAutoLoadGDBFaces"
        Me.CheckBoxAutoLoadGDBFaces.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxAutoLoadGDBFaces.TabIndex = 34
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoLoadGDBFaces, "If checked : Load automatically GDB Faces data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This may slow down the applicatio" & _
        "n' startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckBoxAutoLoadGDBFaces.UseVisualStyleBackColor = True
        '
        'PictureBoxStadiumsMap
        '
        Me.PictureBoxStadiumsMap.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxStadiumsMap.Location = New System.Drawing.Point(83, 137)
        Me.PictureBoxStadiumsMap.Name = "PictureBoxStadiumsMap"
        Me.PictureBoxStadiumsMap.Size = New System.Drawing.Size(25, 25)
        Me.PictureBoxStadiumsMap.TabIndex = 19
        Me.PictureBoxStadiumsMap.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxStadiumsMap, "Show if file exist !")
        '
        'BtnLoadUniMap
        '
        Me.BtnLoadUniMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLoadUniMap.Location = New System.Drawing.Point(114, 14)
        Me.BtnLoadUniMap.Name = "BtnLoadUniMap"
        Me.BtnLoadUniMap.Size = New System.Drawing.Size(25, 25)
        Me.BtnLoadUniMap.TabIndex = 32
        Me.BtnLoadUniMap.Text = "..."
        Me.BtnLoadUniMap.UseVisualStyleBackColor = True
        '
        'BtnLoadFacesMap
        '
        Me.BtnLoadFacesMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLoadFacesMap.Location = New System.Drawing.Point(114, 45)
        Me.BtnLoadFacesMap.Name = "BtnLoadFacesMap"
        Me.BtnLoadFacesMap.Size = New System.Drawing.Size(25, 25)
        Me.BtnLoadFacesMap.TabIndex = 20
        Me.BtnLoadFacesMap.Text = "..."
        Me.BtnLoadFacesMap.UseVisualStyleBackColor = True
        '
        'PictureBoxUniMap
        '
        Me.PictureBoxUniMap.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxUniMap.Location = New System.Drawing.Point(83, 13)
        Me.PictureBoxUniMap.Name = "PictureBoxUniMap"
        Me.PictureBoxUniMap.Size = New System.Drawing.Size(25, 25)
        Me.PictureBoxUniMap.TabIndex = 26
        Me.PictureBoxUniMap.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxUniMap, "Show if file exist !")
        '
        'BtnLoadBootsMap
        '
        Me.BtnLoadBootsMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLoadBootsMap.Location = New System.Drawing.Point(114, 76)
        Me.BtnLoadBootsMap.Name = "BtnLoadBootsMap"
        Me.BtnLoadBootsMap.Size = New System.Drawing.Size(25, 25)
        Me.BtnLoadBootsMap.TabIndex = 21
        Me.BtnLoadBootsMap.Text = "..."
        Me.BtnLoadBootsMap.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(47, 13)
        Me.Label19.TabIndex = 24
        Me.Label19.Text = "Uni Map"
        '
        'BtnLoadBallsMap
        '
        Me.BtnLoadBallsMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLoadBallsMap.Location = New System.Drawing.Point(114, 107)
        Me.BtnLoadBallsMap.Name = "BtnLoadBallsMap"
        Me.BtnLoadBallsMap.Size = New System.Drawing.Size(25, 25)
        Me.BtnLoadBallsMap.TabIndex = 22
        Me.BtnLoadBallsMap.Text = "..."
        Me.BtnLoadBallsMap.UseVisualStyleBackColor = True
        '
        'BtnLoadStadiumsMap
        '
        Me.BtnLoadStadiumsMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLoadStadiumsMap.Location = New System.Drawing.Point(114, 138)
        Me.BtnLoadStadiumsMap.Name = "BtnLoadStadiumsMap"
        Me.BtnLoadStadiumsMap.Size = New System.Drawing.Size(25, 25)
        Me.BtnLoadStadiumsMap.TabIndex = 23
        Me.BtnLoadStadiumsMap.Text = "..."
        Me.BtnLoadStadiumsMap.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.CheckBoxAutoLoadUn1)
        Me.GroupBox13.Controls.Add(Me.CheckBoxAutoLoadUn4)
        Me.GroupBox13.Controls.Add(Me.CheckBoxAutoLoadUn10)
        Me.GroupBox13.Controls.Add(Me.CheckBoxAutoLoadUn9)
        Me.GroupBox13.Controls.Add(Me.CheckBoxAutoLoadUn7)
        Me.GroupBox13.Controls.Add(Me.PictureBoxU7)
        Me.GroupBox13.Controls.Add(Me.PictureBoxU4)
        Me.GroupBox13.Controls.Add(Me.Label27)
        Me.GroupBox13.Controls.Add(Me.PictureBoxU9)
        Me.GroupBox13.Controls.Add(Me.ButtonLoadU9)
        Me.GroupBox13.Controls.Add(Me.Label26)
        Me.GroupBox13.Controls.Add(Me.PictureBoxU1)
        Me.GroupBox13.Controls.Add(Me.ButtonLoadU1)
        Me.GroupBox13.Controls.Add(Me.Label9)
        Me.GroupBox13.Controls.Add(Me.CheckBoxAutoLoadUn6)
        Me.GroupBox13.Controls.Add(Me.BtnLoadUn6)
        Me.GroupBox13.Controls.Add(Me.Label10)
        Me.GroupBox13.Controls.Add(Me.PictureBoxU6)
        Me.GroupBox13.Controls.Add(Me.PictureBoxU10)
        Me.GroupBox13.Controls.Add(Me.Label25)
        Me.GroupBox13.Controls.Add(Me.Label11)
        Me.GroupBox13.Controls.Add(Me.BtnLoadUn7)
        Me.GroupBox13.Controls.Add(Me.PictureBoxU11)
        Me.GroupBox13.Controls.Add(Me.BtnLoadUn4)
        Me.GroupBox13.Controls.Add(Me.Label22)
        Me.GroupBox13.Controls.Add(Me.BtnLoadUn10)
        Me.GroupBox13.Controls.Add(Me.CheckBoxAutoLoadUn12)
        Me.GroupBox13.Controls.Add(Me.BtnLoadUn11)
        Me.GroupBox13.Controls.Add(Me.CheckBoxAutoLoadUn11)
        Me.GroupBox13.Controls.Add(Me.ButnLoadUn12)
        Me.GroupBox13.Controls.Add(Me.Label21)
        Me.GroupBox13.Controls.Add(Me.PictureBoxU12)
        Me.GroupBox13.Controls.Add(Me.LabelBanners)
        Me.GroupBox13.Controls.Add(Me.BtnLoadBanners)
        Me.GroupBox13.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(261, 298)
        Me.GroupBox13.TabIndex = 12
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Database"
        '
        'CheckBoxAutoLoadUn1
        '
        Me.CheckBoxAutoLoadUn1.AutoSize = True
        Me.CheckBoxAutoLoadUn1.Enabled = False
        Me.CheckBoxAutoLoadUn1.Location = New System.Drawing.Point(239, 20)
        Me.CheckBoxAutoLoadUn1.Name = "CheckBoxAutoLoadUn1"
        Me.CheckBoxAutoLoadUn1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxAutoLoadUn1.TabIndex = 64
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoLoadUn1, "If checked : Load automatically Unnamed_25.bin data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBoxAutoLoadUn1.UseVisualStyleBackColor = True
        '
        'CheckBoxAutoLoadUn4
        '
        Me.CheckBoxAutoLoadUn4.AutoSize = True
        Me.CheckBoxAutoLoadUn4.Enabled = False
        Me.CheckBoxAutoLoadUn4.Location = New System.Drawing.Point(239, 51)
        Me.CheckBoxAutoLoadUn4.Name = "CheckBoxAutoLoadUn4"
        Me.CheckBoxAutoLoadUn4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxAutoLoadUn4.TabIndex = 63
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoLoadUn4, "If checked : Load automatically Unnamed_25.bin data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBoxAutoLoadUn4.UseVisualStyleBackColor = True
        '
        'CheckBoxAutoLoadUn10
        '
        Me.CheckBoxAutoLoadUn10.AutoSize = True
        Me.CheckBoxAutoLoadUn10.Enabled = False
        Me.CheckBoxAutoLoadUn10.Location = New System.Drawing.Point(239, 175)
        Me.CheckBoxAutoLoadUn10.Name = "CheckBoxAutoLoadUn10"
        Me.CheckBoxAutoLoadUn10.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxAutoLoadUn10.TabIndex = 62
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoLoadUn10, "If checked : Load automatically Unnamed_25.bin data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBoxAutoLoadUn10.UseVisualStyleBackColor = True
        '
        'CheckBoxAutoLoadUn9
        '
        Me.CheckBoxAutoLoadUn9.AutoSize = True
        Me.CheckBoxAutoLoadUn9.Enabled = False
        Me.CheckBoxAutoLoadUn9.Location = New System.Drawing.Point(239, 144)
        Me.CheckBoxAutoLoadUn9.Name = "CheckBoxAutoLoadUn9"
        Me.CheckBoxAutoLoadUn9.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxAutoLoadUn9.TabIndex = 61
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoLoadUn9, "If checked : Load automatically Unnamed_25.bin data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBoxAutoLoadUn9.UseVisualStyleBackColor = True
        '
        'CheckBoxAutoLoadUn7
        '
        Me.CheckBoxAutoLoadUn7.AutoSize = True
        Me.CheckBoxAutoLoadUn7.Location = New System.Drawing.Point(239, 113)
        Me.CheckBoxAutoLoadUn7.Name = "CheckBoxAutoLoadUn7"
        Me.CheckBoxAutoLoadUn7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxAutoLoadUn7.TabIndex = 60
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoLoadUn7, "If checked : Load automatically Unnamed_25.bin data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBoxAutoLoadUn7.UseVisualStyleBackColor = True
        '
        'PictureBoxU7
        '
        Me.PictureBoxU7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxU7.Location = New System.Drawing.Point(177, 106)
        Me.PictureBoxU7.Name = "PictureBoxU7"
        Me.PictureBoxU7.Size = New System.Drawing.Size(25, 25)
        Me.PictureBoxU7.TabIndex = 59
        Me.PictureBoxU7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxU7, "Show if file exist !")
        '
        'PictureBoxU4
        '
        Me.PictureBoxU4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxU4.Enabled = False
        Me.PictureBoxU4.Location = New System.Drawing.Point(177, 44)
        Me.PictureBoxU4.Name = "PictureBoxU4"
        Me.PictureBoxU4.Size = New System.Drawing.Size(25, 25)
        Me.PictureBoxU4.TabIndex = 58
        Me.PictureBoxU4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxU4, "Show if file exist !")
        '
        'PictureBoxU10
        '
        Me.PictureBoxU10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxU10.Enabled = False
        Me.PictureBoxU10.Location = New System.Drawing.Point(177, 168)
        Me.PictureBoxU10.Name = "PictureBoxU10"
        Me.PictureBoxU10.Size = New System.Drawing.Size(25, 25)
        Me.PictureBoxU10.TabIndex = 5
        Me.PictureBoxU10.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxU10, "Show if file exist !")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 206)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(138, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Unnamed_11 (Teams Data)"
        '
        'PictureBoxU11
        '
        Me.PictureBoxU11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxU11.Location = New System.Drawing.Point(177, 199)
        Me.PictureBoxU11.Name = "PictureBoxU11"
        Me.PictureBoxU11.Size = New System.Drawing.Size(25, 25)
        Me.PictureBoxU11.TabIndex = 7
        Me.PictureBoxU11.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxU11, "Show if file exist !")
        '
        'CheckBoxAutoLoadUn12
        '
        Me.CheckBoxAutoLoadUn12.AutoSize = True
        Me.CheckBoxAutoLoadUn12.Location = New System.Drawing.Point(239, 237)
        Me.CheckBoxAutoLoadUn12.Name = "CheckBoxAutoLoadUn12"
        Me.CheckBoxAutoLoadUn12.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxAutoLoadUn12.TabIndex = 44
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoLoadUn12, "If checked : Load automatically Unnamed_25.bin data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBoxAutoLoadUn12.UseVisualStyleBackColor = True
        '
        'BtnLoadUn11
        '
        Me.BtnLoadUn11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLoadUn11.Location = New System.Drawing.Point(208, 200)
        Me.BtnLoadUn11.Name = "BtnLoadUn11"
        Me.BtnLoadUn11.Size = New System.Drawing.Size(25, 25)
        Me.BtnLoadUn11.TabIndex = 11
        Me.BtnLoadUn11.Text = "..."
        Me.BtnLoadUn11.UseVisualStyleBackColor = True
        '
        'CheckBoxAutoLoadUn11
        '
        Me.CheckBoxAutoLoadUn11.AutoSize = True
        Me.CheckBoxAutoLoadUn11.Location = New System.Drawing.Point(239, 206)
        Me.CheckBoxAutoLoadUn11.Name = "CheckBoxAutoLoadUn11"
        Me.CheckBoxAutoLoadUn11.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxAutoLoadUn11.TabIndex = 33
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoLoadUn11, "If checked : Load automatically Unnamed_25.bin data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBoxAutoLoadUn11.UseVisualStyleBackColor = True
        '
        'ButnLoadUn12
        '
        Me.ButnLoadUn12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButnLoadUn12.Location = New System.Drawing.Point(208, 231)
        Me.ButnLoadUn12.Name = "ButnLoadUn12"
        Me.ButnLoadUn12.Size = New System.Drawing.Size(25, 25)
        Me.ButnLoadUn12.TabIndex = 43
        Me.ButnLoadUn12.Text = "..."
        Me.ButnLoadUn12.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 237)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(134, 13)
        Me.Label21.TabIndex = 41
        Me.Label21.Text = "Unnamed_12 (Add Teams)"
        '
        'PictureBoxU12
        '
        Me.PictureBoxU12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxU12.Location = New System.Drawing.Point(177, 230)
        Me.PictureBoxU12.Name = "PictureBoxU12"
        Me.PictureBoxU12.Size = New System.Drawing.Size(25, 25)
        Me.PictureBoxU12.TabIndex = 42
        Me.PictureBoxU12.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxU12, "Show if file exist !")
        '
        'LabelBanners
        '
        Me.LabelBanners.AutoSize = True
        Me.LabelBanners.Location = New System.Drawing.Point(6, 268)
        Me.LabelBanners.Name = "LabelBanners"
        Me.LabelBanners.Size = New System.Drawing.Size(144, 13)
        Me.LabelBanners.TabIndex = 65
        Me.LabelBanners.Text = "unnamed_2306.bin (Banners)"
        '
        'BtnLoadBanners
        '
        Me.BtnLoadBanners.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLoadBanners.Location = New System.Drawing.Point(208, 262)
        Me.BtnLoadBanners.Name = "BtnLoadBanners"
        Me.BtnLoadBanners.Size = New System.Drawing.Size(25, 25)
        Me.BtnLoadBanners.TabIndex = 66
        Me.BtnLoadBanners.Text = "..."
        Me.BtnLoadBanners.UseVisualStyleBackColor = True
        '
        'CheckBoxAutoLoadAll
        '
        Me.CheckBoxAutoLoadAll.AutoSize = True
        Me.CheckBoxAutoLoadAll.Enabled = False
        Me.CheckBoxAutoLoadAll.Location = New System.Drawing.Point(273, 255)
        Me.CheckBoxAutoLoadAll.Name = "CheckBoxAutoLoadAll"
        Me.CheckBoxAutoLoadAll.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBoxAutoLoadAll.Size = New System.Drawing.Size(89, 17)
        Me.CheckBoxAutoLoadAll.TabIndex = 22
        Me.CheckBoxAutoLoadAll.Text = "Auto Load All"
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoLoadAll, "If checked : Load automatically all modules data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This may slow down the application' star" & _
        "tup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckBoxAutoLoadAll.UseVisualStyleBackColor = True
        '
        'LabelProfile
        '
        Me.LabelProfile.AutoSize = True
        Me.LabelProfile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelProfile.Location = New System.Drawing.Point(176, 15)
        Me.LabelProfile.Name = "LabelProfile"
        Me.LabelProfile.Size = New System.Drawing.Size(11, 13)
        Me.LabelProfile.TabIndex = 20
        Me.LabelProfile.Text = "."
        '
        'BtnSaveProfile
        '
        Me.BtnSaveProfile.Location = New System.Drawing.Point(705, 285)
        Me.BtnSaveProfile.Name = "BtnSaveProfile"
        Me.BtnSaveProfile.Size = New System.Drawing.Size(102, 23)
        Me.BtnSaveProfile.TabIndex = 19
        Me.BtnSaveProfile.Text = "Save changes"
        Me.BtnSaveProfile.UseVisualStyleBackColor = True
        '
        'ButtonClearAll
        '
        Me.ButtonClearAll.Location = New System.Drawing.Point(518, 10)
        Me.ButtonClearAll.Name = "ButtonClearAll"
        Me.ButtonClearAll.Size = New System.Drawing.Size(98, 25)
        Me.ButtonClearAll.TabIndex = 18
        Me.ButtonClearAll.Text = "Clear All"
        Me.ButtonClearAll.UseVisualStyleBackColor = True
        '
        'BtnDelProfile
        '
        Me.BtnDelProfile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDelProfile.Location = New System.Drawing.Point(518, 36)
        Me.BtnDelProfile.Name = "BtnDelProfile"
        Me.BtnDelProfile.Size = New System.Drawing.Size(98, 25)
        Me.BtnDelProfile.TabIndex = 17
        Me.BtnDelProfile.Text = "Delete profile"
        Me.BtnDelProfile.UseVisualStyleBackColor = True
        '
        'BtnAddProfiles
        '
        Me.BtnAddProfiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAddProfiles.Location = New System.Drawing.Point(426, 36)
        Me.BtnAddProfiles.Name = "BtnAddProfiles"
        Me.BtnAddProfiles.Size = New System.Drawing.Size(86, 25)
        Me.BtnAddProfiles.TabIndex = 16
        Me.BtnAddProfiles.Text = "New profile"
        Me.BtnAddProfiles.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.ButtonSel_Kitserver_IMG)
        Me.GroupBox4.Controls.Add(Me.TextBoxKitserverIMG)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.ButtonSelEXEPes2010)
        Me.GroupBox4.Controls.Add(Me.TextBoxEXEPes2010)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.BtnSelPES2010)
        Me.GroupBox4.Controls.Add(Me.TextBoxPathPES2010)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.BtnSelKitserver)
        Me.GroupBox4.Controls.Add(Me.TextBoxKitserver)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.BtnLoadOF1)
        Me.GroupBox4.Controls.Add(Me.TextBoxPathOF1)
        Me.GroupBox4.Location = New System.Drawing.Point(9, 64)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(798, 155)
        Me.GroupBox4.TabIndex = 15
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Directories and Files"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 103)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(103, 13)
        Me.Label30.TabIndex = 14
        Me.Label30.Text = "Kitserver IMG Folder"
        '
        'ButtonSel_Kitserver_IMG
        '
        Me.ButtonSel_Kitserver_IMG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSel_Kitserver_IMG.Location = New System.Drawing.Point(767, 97)
        Me.ButtonSel_Kitserver_IMG.Name = "ButtonSel_Kitserver_IMG"
        Me.ButtonSel_Kitserver_IMG.Size = New System.Drawing.Size(25, 25)
        Me.ButtonSel_Kitserver_IMG.TabIndex = 13
        Me.ButtonSel_Kitserver_IMG.Text = "..."
        Me.ButtonSel_Kitserver_IMG.UseVisualStyleBackColor = True
        '
        'TextBoxKitserverIMG
        '
        Me.TextBoxKitserverIMG.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBoxKitserverIMG.Location = New System.Drawing.Point(112, 100)
        Me.TextBoxKitserverIMG.Name = "TextBoxKitserverIMG"
        Me.TextBoxKitserverIMG.ReadOnly = True
        Me.TextBoxKitserverIMG.Size = New System.Drawing.Size(649, 20)
        Me.TextBoxKitserverIMG.TabIndex = 12
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 129)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 13)
        Me.Label24.TabIndex = 11
        Me.Label24.Text = "PES2010 exe"
        '
        'ButtonSelEXEPes2010
        '
        Me.ButtonSelEXEPes2010.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSelEXEPes2010.Location = New System.Drawing.Point(767, 123)
        Me.ButtonSelEXEPes2010.Name = "ButtonSelEXEPes2010"
        Me.ButtonSelEXEPes2010.Size = New System.Drawing.Size(25, 25)
        Me.ButtonSelEXEPes2010.TabIndex = 10
        Me.ButtonSelEXEPes2010.Text = "..."
        Me.ButtonSelEXEPes2010.UseVisualStyleBackColor = True
        '
        'TextBoxEXEPes2010
        '
        Me.TextBoxEXEPes2010.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBoxEXEPes2010.Location = New System.Drawing.Point(112, 126)
        Me.TextBoxEXEPes2010.Name = "TextBoxEXEPes2010"
        Me.TextBoxEXEPes2010.ReadOnly = True
        Me.TextBoxEXEPes2010.Size = New System.Drawing.Size(649, 20)
        Me.TextBoxEXEPes2010.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 51)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "PES2010 Folder"
        '
        'BtnSelPES2010
        '
        Me.BtnSelPES2010.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSelPES2010.Location = New System.Drawing.Point(767, 45)
        Me.BtnSelPES2010.Name = "BtnSelPES2010"
        Me.BtnSelPES2010.Size = New System.Drawing.Size(25, 25)
        Me.BtnSelPES2010.TabIndex = 7
        Me.BtnSelPES2010.Text = "..."
        Me.BtnSelPES2010.UseVisualStyleBackColor = True
        '
        'TextBoxPathPES2010
        '
        Me.TextBoxPathPES2010.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBoxPathPES2010.Location = New System.Drawing.Point(112, 48)
        Me.TextBoxPathPES2010.Name = "TextBoxPathPES2010"
        Me.TextBoxPathPES2010.ReadOnly = True
        Me.TextBoxPathPES2010.Size = New System.Drawing.Size(649, 20)
        Me.TextBoxPathPES2010.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Kitserver Folder"
        '
        'BtnSelKitserver
        '
        Me.BtnSelKitserver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSelKitserver.Location = New System.Drawing.Point(767, 71)
        Me.BtnSelKitserver.Name = "BtnSelKitserver"
        Me.BtnSelKitserver.Size = New System.Drawing.Size(25, 25)
        Me.BtnSelKitserver.TabIndex = 4
        Me.BtnSelKitserver.Text = "..."
        Me.BtnSelKitserver.UseVisualStyleBackColor = True
        '
        'TextBoxKitserver
        '
        Me.TextBoxKitserver.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBoxKitserver.Location = New System.Drawing.Point(112, 74)
        Me.TextBoxKitserver.Name = "TextBoxKitserver"
        Me.TextBoxKitserver.ReadOnly = True
        Me.TextBoxKitserver.Size = New System.Drawing.Size(649, 20)
        Me.TextBoxKitserver.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Option File"
        '
        'BtnLoadOF1
        '
        Me.BtnLoadOF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLoadOF1.Location = New System.Drawing.Point(767, 19)
        Me.BtnLoadOF1.Name = "BtnLoadOF1"
        Me.BtnLoadOF1.Size = New System.Drawing.Size(25, 25)
        Me.BtnLoadOF1.TabIndex = 1
        Me.BtnLoadOF1.Text = "..."
        Me.BtnLoadOF1.UseVisualStyleBackColor = True
        '
        'TextBoxPathOF1
        '
        Me.TextBoxPathOF1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBoxPathOF1.Location = New System.Drawing.Point(112, 22)
        Me.TextBoxPathOF1.Name = "TextBoxPathOF1"
        Me.TextBoxPathOF1.ReadOnly = True
        Me.TextBoxPathOF1.Size = New System.Drawing.Size(649, 20)
        Me.TextBoxPathOF1.TabIndex = 0
        '
        'ComboBoxProfiles
        '
        Me.ComboBoxProfiles.FormattingEnabled = True
        Me.ComboBoxProfiles.Location = New System.Drawing.Point(176, 39)
        Me.ComboBoxProfiles.Name = "ComboBoxProfiles"
        Me.ComboBoxProfiles.Size = New System.Drawing.Size(232, 21)
        Me.ComboBoxProfiles.TabIndex = 14
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(123, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Profiles :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(65, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Selected Profile :"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.PictureBox3)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.ListViewBackup)
        Me.TabPage3.Controls.Add(Me.ComboBoxProfilesBackup)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.BtnDelBackup)
        Me.TabPage3.Controls.Add(Me.BtnCreateBackup)
        Me.TabPage3.Controls.Add(Me.BtnRestoreBackup)
        Me.TabPage3.ImageIndex = 0
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(815, 526)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Backups"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.backup2
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(9, 6)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox3.TabIndex = 18
        Me.PictureBox3.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBoxMapUni)
        Me.GroupBox3.Controls.Add(Me.CheckBoxMapBalls)
        Me.GroupBox3.Controls.Add(Me.CheckBoxMapBoots)
        Me.GroupBox3.Controls.Add(Me.CheckBoxAll)
        Me.GroupBox3.Controls.Add(Me.CheckBoxOF)
        Me.GroupBox3.Controls.Add(Me.CheckBoxUn1160)
        Me.GroupBox3.Controls.Add(Me.CheckBoxMapStadiums)
        Me.GroupBox3.Controls.Add(Me.CheckBoxUn1164)
        Me.GroupBox3.Controls.Add(Me.CheckBoxMapFaces)
        Me.GroupBox3.Controls.Add(Me.CheckBoxUn1165)
        Me.GroupBox3.Location = New System.Drawing.Point(556, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(230, 322)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Select files to save"
        '
        'CheckBoxMapUni
        '
        Me.CheckBoxMapUni.AutoSize = True
        Me.CheckBoxMapUni.Enabled = False
        Me.CheckBoxMapUni.Location = New System.Drawing.Point(6, 272)
        Me.CheckBoxMapUni.Name = "CheckBoxMapUni"
        Me.CheckBoxMapUni.Size = New System.Drawing.Size(79, 17)
        Me.CheckBoxMapUni.TabIndex = 13
        Me.CheckBoxMapUni.Text = "Uni map.txt"
        Me.CheckBoxMapUni.UseVisualStyleBackColor = True
        '
        'CheckBoxMapBalls
        '
        Me.CheckBoxMapBalls.AutoSize = True
        Me.CheckBoxMapBalls.Enabled = False
        Me.CheckBoxMapBalls.Location = New System.Drawing.Point(6, 226)
        Me.CheckBoxMapBalls.Name = "CheckBoxMapBalls"
        Me.CheckBoxMapBalls.Size = New System.Drawing.Size(85, 17)
        Me.CheckBoxMapBalls.TabIndex = 12
        Me.CheckBoxMapBalls.Text = "Balls map.txt"
        Me.CheckBoxMapBalls.UseVisualStyleBackColor = True
        '
        'CheckBoxMapBoots
        '
        Me.CheckBoxMapBoots.AutoSize = True
        Me.CheckBoxMapBoots.Enabled = False
        Me.CheckBoxMapBoots.Location = New System.Drawing.Point(6, 203)
        Me.CheckBoxMapBoots.Name = "CheckBoxMapBoots"
        Me.CheckBoxMapBoots.Size = New System.Drawing.Size(93, 17)
        Me.CheckBoxMapBoots.TabIndex = 11
        Me.CheckBoxMapBoots.Text = "Boots  map.txt"
        Me.CheckBoxMapBoots.UseVisualStyleBackColor = True
        '
        'CheckBoxAll
        '
        Me.CheckBoxAll.AutoSize = True
        Me.CheckBoxAll.Enabled = False
        Me.CheckBoxAll.Location = New System.Drawing.Point(6, 295)
        Me.CheckBoxAll.Name = "CheckBoxAll"
        Me.CheckBoxAll.Size = New System.Drawing.Size(71, 17)
        Me.CheckBoxAll.TabIndex = 10
        Me.CheckBoxAll.Text = "Check All"
        Me.CheckBoxAll.UseVisualStyleBackColor = True
        '
        'CheckBoxOF
        '
        Me.CheckBoxOF.AutoSize = True
        Me.CheckBoxOF.Location = New System.Drawing.Point(6, 19)
        Me.CheckBoxOF.Name = "CheckBoxOF"
        Me.CheckBoxOF.Size = New System.Drawing.Size(178, 17)
        Me.CheckBoxOF.TabIndex = 4
        Me.CheckBoxOF.Text = "Option File (PES2010_EDIT.bin)"
        Me.CheckBoxOF.UseVisualStyleBackColor = True
        '
        'CheckBoxUn1160
        '
        Me.CheckBoxUn1160.AutoSize = True
        Me.CheckBoxUn1160.Enabled = False
        Me.CheckBoxUn1160.Location = New System.Drawing.Point(6, 111)
        Me.CheckBoxUn1160.Name = "CheckBoxUn1160"
        Me.CheckBoxUn1160.Size = New System.Drawing.Size(101, 17)
        Me.CheckBoxUn1160.TabIndex = 5
        Me.CheckBoxUn1160.Text = "Unnamed_4.bin"
        Me.CheckBoxUn1160.UseVisualStyleBackColor = True
        '
        'CheckBoxMapStadiums
        '
        Me.CheckBoxMapStadiums.AutoSize = True
        Me.CheckBoxMapStadiums.Enabled = False
        Me.CheckBoxMapStadiums.Location = New System.Drawing.Point(6, 249)
        Me.CheckBoxMapStadiums.Name = "CheckBoxMapStadiums"
        Me.CheckBoxMapStadiums.Size = New System.Drawing.Size(106, 17)
        Me.CheckBoxMapStadiums.TabIndex = 9
        Me.CheckBoxMapStadiums.Text = "Stadiums map.txt"
        Me.CheckBoxMapStadiums.UseVisualStyleBackColor = True
        '
        'CheckBoxUn1164
        '
        Me.CheckBoxUn1164.AutoSize = True
        Me.CheckBoxUn1164.Enabled = False
        Me.CheckBoxUn1164.Location = New System.Drawing.Point(6, 134)
        Me.CheckBoxUn1164.Name = "CheckBoxUn1164"
        Me.CheckBoxUn1164.Size = New System.Drawing.Size(107, 17)
        Me.CheckBoxUn1164.TabIndex = 6
        Me.CheckBoxUn1164.Text = "Unnamed_10.bin"
        Me.CheckBoxUn1164.UseVisualStyleBackColor = True
        '
        'CheckBoxMapFaces
        '
        Me.CheckBoxMapFaces.AutoSize = True
        Me.CheckBoxMapFaces.Enabled = False
        Me.CheckBoxMapFaces.Location = New System.Drawing.Point(6, 180)
        Me.CheckBoxMapFaces.Name = "CheckBoxMapFaces"
        Me.CheckBoxMapFaces.Size = New System.Drawing.Size(92, 17)
        Me.CheckBoxMapFaces.TabIndex = 8
        Me.CheckBoxMapFaces.Text = "Faces map.txt"
        Me.CheckBoxMapFaces.UseVisualStyleBackColor = True
        '
        'CheckBoxUn1165
        '
        Me.CheckBoxUn1165.AutoSize = True
        Me.CheckBoxUn1165.Enabled = False
        Me.CheckBoxUn1165.Location = New System.Drawing.Point(6, 157)
        Me.CheckBoxUn1165.Name = "CheckBoxUn1165"
        Me.CheckBoxUn1165.Size = New System.Drawing.Size(107, 17)
        Me.CheckBoxUn1165.TabIndex = 7
        Me.CheckBoxUn1165.Text = "Unnamed_11.bin"
        Me.CheckBoxUn1165.UseVisualStyleBackColor = True
        '
        'ListViewBackup
        '
        Me.ListViewBackup.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.SaveName, Me.Profile, Me.SaveDate})
        Me.ListViewBackup.FullRowSelect = True
        Me.ListViewBackup.Location = New System.Drawing.Point(9, 62)
        Me.ListViewBackup.Name = "ListViewBackup"
        Me.ListViewBackup.Size = New System.Drawing.Size(396, 97)
        Me.ListViewBackup.TabIndex = 17
        Me.ListViewBackup.UseCompatibleStateImageBehavior = False
        Me.ListViewBackup.View = System.Windows.Forms.View.Details
        '
        'SaveName
        '
        Me.SaveName.Text = "Save Name"
        Me.SaveName.Width = 139
        '
        'Profile
        '
        Me.Profile.Text = "Profile"
        Me.Profile.Width = 132
        '
        'SaveDate
        '
        Me.SaveDate.Text = "Date"
        Me.SaveDate.Width = 119
        '
        'ComboBoxProfilesBackup
        '
        Me.ComboBoxProfilesBackup.FormattingEnabled = True
        Me.ComboBoxProfilesBackup.Location = New System.Drawing.Point(146, 12)
        Me.ComboBoxProfilesBackup.Name = "ComboBoxProfilesBackup"
        Me.ComboBoxProfilesBackup.Size = New System.Drawing.Size(232, 21)
        Me.ComboBoxProfilesBackup.TabIndex = 16
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ListViewBackupContent)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 165)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(407, 141)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Backup Content"
        '
        'ListViewBackupContent
        '
        Me.ListViewBackupContent.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.FileName, Me.Repertoire})
        Me.ListViewBackupContent.Location = New System.Drawing.Point(3, 23)
        Me.ListViewBackupContent.Name = "ListViewBackupContent"
        Me.ListViewBackupContent.Size = New System.Drawing.Size(396, 108)
        Me.ListViewBackupContent.TabIndex = 0
        Me.ListViewBackupContent.UseCompatibleStateImageBehavior = False
        Me.ListViewBackupContent.View = System.Windows.Forms.View.Details
        '
        'FileName
        '
        Me.FileName.Text = "File Name"
        Me.FileName.Width = 138
        '
        'Repertoire
        '
        Me.Repertoire.Text = "Répertoire"
        Me.Repertoire.Width = 251
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(65, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Select Profile :"
        '
        'BtnDelBackup
        '
        Me.BtnDelBackup.Location = New System.Drawing.Point(411, 130)
        Me.BtnDelBackup.Name = "BtnDelBackup"
        Me.BtnDelBackup.Size = New System.Drawing.Size(130, 28)
        Me.BtnDelBackup.TabIndex = 3
        Me.BtnDelBackup.Text = "Delete backup"
        Me.BtnDelBackup.UseVisualStyleBackColor = True
        '
        'BtnCreateBackup
        '
        Me.BtnCreateBackup.Location = New System.Drawing.Point(411, 62)
        Me.BtnCreateBackup.Name = "BtnCreateBackup"
        Me.BtnCreateBackup.Size = New System.Drawing.Size(130, 28)
        Me.BtnCreateBackup.TabIndex = 1
        Me.BtnCreateBackup.Text = "Create New backup"
        Me.BtnCreateBackup.UseVisualStyleBackColor = True
        '
        'BtnRestoreBackup
        '
        Me.BtnRestoreBackup.Location = New System.Drawing.Point(411, 96)
        Me.BtnRestoreBackup.Name = "BtnRestoreBackup"
        Me.BtnRestoreBackup.Size = New System.Drawing.Size(130, 28)
        Me.BtnRestoreBackup.TabIndex = 2
        Me.BtnRestoreBackup.Text = "Restore backup"
        Me.BtnRestoreBackup.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox20)
        Me.TabPage4.Controls.Add(Me.GroupBox17)
        Me.TabPage4.Controls.Add(Me.GroupBox16)
        Me.TabPage4.Controls.Add(Me.PictureBox4)
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.ImageIndex = 2
        Me.TabPage4.Location = New System.Drawing.Point(4, 23)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(815, 526)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Languages"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Button4)
        Me.GroupBox20.Controls.Add(Me.Label31)
        Me.GroupBox20.Controls.Add(Me.ComboBox3)
        Me.GroupBox20.Location = New System.Drawing.Point(373, 298)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(302, 83)
        Me.GroupBox20.TabIndex = 23
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "OF2 Language"
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Image = My.Resources.Resources.Save2
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(166, 49)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(130, 23)
        Me.Button4.TabIndex = 21
        Me.Button4.Text = "Save"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 25)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(111, 13)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "Select OF2 Language"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"English", "French", "German", "Italian", "Spanish", "Japanese", "Korean", "Chinese", "USA", "Polish", "Portugues", "Mexican", "Russian", "Greek", "Swedish", "Dutch"})
        Me.ComboBox3.Location = New System.Drawing.Point(117, 22)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(179, 21)
        Me.ComboBox3.TabIndex = 0
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Button3)
        Me.GroupBox17.Controls.Add(Me.Label29)
        Me.GroupBox17.Controls.Add(Me.ComboBox2)
        Me.GroupBox17.Location = New System.Drawing.Point(65, 387)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(302, 83)
        Me.GroupBox17.TabIndex = 22
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "DB Language"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Image = My.Resources.Resources.Save2
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(166, 49)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(130, 23)
        Me.Button3.TabIndex = 21
        Me.Button3.Text = "Save"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 25)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(106, 13)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "Select DB Language"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"English", "French", "German", "Italian", "Spanish", "Japanese", "Korean", "Chinese", "USA", "Polish", "Portugues", "Mexican", "Russian", "Greek", "Swedish", "Dutch"})
        Me.ComboBox2.Location = New System.Drawing.Point(117, 22)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(179, 21)
        Me.ComboBox2.TabIndex = 0
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Button2)
        Me.GroupBox16.Controls.Add(Me.Label28)
        Me.GroupBox16.Controls.Add(Me.ComboBox1)
        Me.GroupBox16.Location = New System.Drawing.Point(65, 298)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(302, 83)
        Me.GroupBox16.TabIndex = 21
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "OF Language"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Image = My.Resources.Resources.Save2
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(166, 49)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(130, 23)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = "Save"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 25)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(105, 13)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "Select OF Language"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"English", "French", "German", "Italian", "Spanish", "Japanese", "Korean", "Chinese", "USA", "Polish", "Portugues", "Mexican", "Russian", "Greek", "Swedish", "Dutch"})
        Me.ComboBox1.Location = New System.Drawing.Point(117, 22)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(179, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.langue
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Location = New System.Drawing.Point(9, 6)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox4.TabIndex = 19
        Me.PictureBox4.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TextBoxCommentaire)
        Me.GroupBox5.Controls.Add(Me.BtnSaveLanguage)
        Me.GroupBox5.Controls.Add(Me.ListViewLanguage)
        Me.GroupBox5.Enabled = False
        Me.GroupBox5.Location = New System.Drawing.Point(65, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(740, 286)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Editor Language"
        '
        'TextBoxCommentaire
        '
        Me.TextBoxCommentaire.Location = New System.Drawing.Point(6, 197)
        Me.TextBoxCommentaire.Multiline = True
        Me.TextBoxCommentaire.Name = "TextBoxCommentaire"
        Me.TextBoxCommentaire.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxCommentaire.Size = New System.Drawing.Size(582, 79)
        Me.TextBoxCommentaire.TabIndex = 1
        '
        'BtnSaveLanguage
        '
        Me.BtnSaveLanguage.Enabled = False
        Me.BtnSaveLanguage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveLanguage.Image = My.Resources.Resources.Save2
        Me.BtnSaveLanguage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnSaveLanguage.Location = New System.Drawing.Point(594, 19)
        Me.BtnSaveLanguage.Name = "BtnSaveLanguage"
        Me.BtnSaveLanguage.Size = New System.Drawing.Size(140, 23)
        Me.BtnSaveLanguage.TabIndex = 20
        Me.BtnSaveLanguage.Text = "Save"
        Me.BtnSaveLanguage.UseVisualStyleBackColor = True
        '
        'ListViewLanguage
        '
        Me.ListViewLanguage.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Flag, Me.Language, Me.Version, Me.Auteur, Me.Fichier})
        Me.ListViewLanguage.FullRowSelect = True
        Me.ListViewLanguage.GridLines = True
        Me.ListViewLanguage.Location = New System.Drawing.Point(6, 19)
        Me.ListViewLanguage.Name = "ListViewLanguage"
        Me.ListViewLanguage.Size = New System.Drawing.Size(582, 172)
        Me.ListViewLanguage.SmallImageList = Me.ImageListLanguage
        Me.ListViewLanguage.TabIndex = 0
        Me.ListViewLanguage.UseCompatibleStateImageBehavior = False
        Me.ListViewLanguage.View = System.Windows.Forms.View.Details
        '
        'Flag
        '
        Me.Flag.Text = ""
        Me.Flag.Width = 30
        '
        'Language
        '
        Me.Language.Text = "Langues"
        Me.Language.Width = 112
        '
        'Version
        '
        Me.Version.Text = "Version"
        Me.Version.Width = 53
        '
        'Auteur
        '
        Me.Auteur.Text = "Auteur"
        Me.Auteur.Width = 191
        '
        'Fichier
        '
        Me.Fichier.Text = "Fichier"
        Me.Fichier.Width = 168
        '
        'ImageListLanguage
        '
        Me.ImageListLanguage.ImageStream = CType(resources.GetObject("ImageListLanguage.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListLanguage.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListLanguage.Images.SetKeyName(0, "France.png")
        Me.ImageListLanguage.Images.SetKeyName(1, "United_Kingdom.png")
        Me.ImageListLanguage.Images.SetKeyName(2, "Germany.png")
        Me.ImageListLanguage.Images.SetKeyName(3, "Bosnian.png")
        Me.ImageListLanguage.Images.SetKeyName(4, "bulgarian.png")
        Me.ImageListLanguage.Images.SetKeyName(5, "spanish.png")
        Me.ImageListLanguage.Images.SetKeyName(6, "croatian.png")
        Me.ImageListLanguage.Images.SetKeyName(7, "dutch.png")
        Me.ImageListLanguage.Images.SetKeyName(8, "Italian.png")
        Me.ImageListLanguage.Images.SetKeyName(9, "portuguese.png")
        Me.ImageListLanguage.Images.SetKeyName(10, "polish.png")
        Me.ImageListLanguage.Images.SetKeyName(11, "Romanian.png")
        Me.ImageListLanguage.Images.SetKeyName(12, "serbian.png")
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox21)
        Me.TabPage1.Controls.Add(Me.GroupBox12)
        Me.TabPage1.Controls.Add(Me.GroupBox11)
        Me.TabPage1.Controls.Add(Me.GroupBox10)
        Me.TabPage1.Controls.Add(Me.GroupBox9)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(815, 557)
        Me.TabPage1.TabIndex = 4
        Me.TabPage1.Text = "Preferences"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.CheckBox1)
        Me.GroupBox21.Location = New System.Drawing.Point(9, 402)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(276, 59)
        Me.GroupBox21.TabIndex = 6
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Updates"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(6, 19)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(158, 17)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Automatic Check for update"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Button_reset)
        Me.GroupBox12.Controls.Add(Me.Button_Output_Directory)
        Me.GroupBox12.Controls.Add(Me.TextBox_Output_Directory)
        Me.GroupBox12.Location = New System.Drawing.Point(8, 314)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(473, 82)
        Me.GroupBox12.TabIndex = 5
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Output directory"
        '
        'Button_reset
        '
        Me.Button_reset.Location = New System.Drawing.Point(6, 45)
        Me.Button_reset.Name = "Button_reset"
        Me.Button_reset.Size = New System.Drawing.Size(75, 23)
        Me.Button_reset.TabIndex = 4
        Me.Button_reset.Text = "Reset"
        Me.Button_reset.UseVisualStyleBackColor = True
        '
        'Button_Output_Directory
        '
        Me.Button_Output_Directory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Output_Directory.Location = New System.Drawing.Point(442, 16)
        Me.Button_Output_Directory.Name = "Button_Output_Directory"
        Me.Button_Output_Directory.Size = New System.Drawing.Size(25, 25)
        Me.Button_Output_Directory.TabIndex = 3
        Me.Button_Output_Directory.Text = "..."
        Me.Button_Output_Directory.UseVisualStyleBackColor = True
        '
        'TextBox_Output_Directory
        '
        Me.TextBox_Output_Directory.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox_Output_Directory.Location = New System.Drawing.Point(6, 19)
        Me.TextBox_Output_Directory.Name = "TextBox_Output_Directory"
        Me.TextBox_Output_Directory.ReadOnly = True
        Me.TextBox_Output_Directory.Size = New System.Drawing.Size(430, 20)
        Me.TextBox_Output_Directory.TabIndex = 2
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.ButtonCreateListTeamSquad)
        Me.GroupBox11.Controls.Add(Me.ButtonCreateListTeamsID)
        Me.GroupBox11.Location = New System.Drawing.Point(291, 180)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(190, 78)
        Me.GroupBox11.TabIndex = 4
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Teams Listing"
        '
        'ButtonCreateListTeamSquad
        '
        Me.ButtonCreateListTeamSquad.Location = New System.Drawing.Point(6, 48)
        Me.ButtonCreateListTeamSquad.Name = "ButtonCreateListTeamSquad"
        Me.ButtonCreateListTeamSquad.Size = New System.Drawing.Size(178, 23)
        Me.ButtonCreateListTeamSquad.TabIndex = 7
        Me.ButtonCreateListTeamSquad.Text = "Create List with Teams Squads"
        Me.ButtonCreateListTeamSquad.UseVisualStyleBackColor = True
        '
        'ButtonCreateListTeamsID
        '
        Me.ButtonCreateListTeamsID.Location = New System.Drawing.Point(6, 19)
        Me.ButtonCreateListTeamsID.Name = "ButtonCreateListTeamsID"
        Me.ButtonCreateListTeamsID.Size = New System.Drawing.Size(178, 23)
        Me.ButtonCreateListTeamsID.TabIndex = 1
        Me.ButtonCreateListTeamsID.Text = "Create List with Teams IDs"
        Me.ButtonCreateListTeamsID.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.ButtonListChipBall)
        Me.GroupBox10.Controls.Add(Me.ButtonListSpecialStepOver)
        Me.GroupBox10.Controls.Add(Me.ButtonListOneFootedRoulette)
        Me.GroupBox10.Controls.Add(Me.ButtonListClassicalRoulette)
        Me.GroupBox10.Controls.Add(Me.ButtonListSpecialCurling)
        Me.GroupBox10.Controls.Add(Me.ButtonListCruyffTurn)
        Me.GroupBox10.Controls.Add(Me.ButtonListElastico)
        Me.GroupBox10.Controls.Add(Me.ButtonListCR7Dribble)
        Me.GroupBox10.Controls.Add(Me.RBtnSortTeam)
        Me.GroupBox10.Controls.Add(Me.ButtonListGrowthType)
        Me.GroupBox10.Controls.Add(Me.ButtonListCallnames)
        Me.GroupBox10.Controls.Add(Me.RBtnDefault)
        Me.GroupBox10.Controls.Add(Me.ButtonListFacesHairsRelink)
        Me.GroupBox10.Controls.Add(Me.ButtonListPlayersID)
        Me.GroupBox10.Location = New System.Drawing.Point(487, 6)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(227, 390)
        Me.GroupBox10.TabIndex = 3
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Players Listing"
        '
        'ButtonListChipBall
        '
        Me.ButtonListChipBall.Location = New System.Drawing.Point(6, 362)
        Me.ButtonListChipBall.Name = "ButtonListChipBall"
        Me.ButtonListChipBall.Size = New System.Drawing.Size(215, 23)
        Me.ButtonListChipBall.TabIndex = 14
        Me.ButtonListChipBall.Text = "Create List Chip Ball Dribble"
        Me.ButtonListChipBall.UseVisualStyleBackColor = True
        '
        'ButtonListSpecialStepOver
        '
        Me.ButtonListSpecialStepOver.Location = New System.Drawing.Point(6, 333)
        Me.ButtonListSpecialStepOver.Name = "ButtonListSpecialStepOver"
        Me.ButtonListSpecialStepOver.Size = New System.Drawing.Size(215, 23)
        Me.ButtonListSpecialStepOver.TabIndex = 13
        Me.ButtonListSpecialStepOver.Text = "Create List Special Step-Over Dribble"
        Me.ButtonListSpecialStepOver.UseVisualStyleBackColor = True
        '
        'ButtonListOneFootedRoulette
        '
        Me.ButtonListOneFootedRoulette.Location = New System.Drawing.Point(6, 304)
        Me.ButtonListOneFootedRoulette.Name = "ButtonListOneFootedRoulette"
        Me.ButtonListOneFootedRoulette.Size = New System.Drawing.Size(215, 23)
        Me.ButtonListOneFootedRoulette.TabIndex = 12
        Me.ButtonListOneFootedRoulette.Text = "Create List One-Footed Roulette Dribble"
        Me.ButtonListOneFootedRoulette.UseVisualStyleBackColor = True
        '
        'ButtonListClassicalRoulette
        '
        Me.ButtonListClassicalRoulette.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonListClassicalRoulette.Location = New System.Drawing.Point(6, 275)
        Me.ButtonListClassicalRoulette.Name = "ButtonListClassicalRoulette"
        Me.ButtonListClassicalRoulette.Size = New System.Drawing.Size(215, 23)
        Me.ButtonListClassicalRoulette.TabIndex = 11
        Me.ButtonListClassicalRoulette.Text = "Create List Classical Marseille Roulette Dribble"
        Me.ButtonListClassicalRoulette.UseVisualStyleBackColor = True
        '
        'ButtonListSpecialCurling
        '
        Me.ButtonListSpecialCurling.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonListSpecialCurling.Location = New System.Drawing.Point(6, 246)
        Me.ButtonListSpecialCurling.Name = "ButtonListSpecialCurling"
        Me.ButtonListSpecialCurling.Size = New System.Drawing.Size(215, 23)
        Me.ButtonListSpecialCurling.TabIndex = 10
        Me.ButtonListSpecialCurling.Text = "Create List Special Curling Chip-Shot Dribble"
        Me.ButtonListSpecialCurling.UseVisualStyleBackColor = True
        '
        'ButtonListCruyffTurn
        '
        Me.ButtonListCruyffTurn.Location = New System.Drawing.Point(6, 217)
        Me.ButtonListCruyffTurn.Name = "ButtonListCruyffTurn"
        Me.ButtonListCruyffTurn.Size = New System.Drawing.Size(215, 23)
        Me.ButtonListCruyffTurn.TabIndex = 9
        Me.ButtonListCruyffTurn.Text = "Create List Cruyff Turn Dribble"
        Me.ButtonListCruyffTurn.UseVisualStyleBackColor = True
        '
        'ButtonListElastico
        '
        Me.ButtonListElastico.Location = New System.Drawing.Point(6, 188)
        Me.ButtonListElastico.Name = "ButtonListElastico"
        Me.ButtonListElastico.Size = New System.Drawing.Size(215, 23)
        Me.ButtonListElastico.TabIndex = 8
        Me.ButtonListElastico.Text = "Create List Elastico Dribble"
        Me.ButtonListElastico.UseVisualStyleBackColor = True
        '
        'ButtonListCR7Dribble
        '
        Me.ButtonListCR7Dribble.Location = New System.Drawing.Point(6, 159)
        Me.ButtonListCR7Dribble.Name = "ButtonListCR7Dribble"
        Me.ButtonListCR7Dribble.Size = New System.Drawing.Size(215, 23)
        Me.ButtonListCR7Dribble.TabIndex = 7
        Me.ButtonListCR7Dribble.Text = "Create List CR7 Dribble"
        Me.ButtonListCR7Dribble.UseVisualStyleBackColor = True
        '
        'RBtnSortTeam
        '
        Me.RBtnSortTeam.AutoSize = True
        Me.RBtnSortTeam.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RBtnSortTeam.Location = New System.Drawing.Point(74, 136)
        Me.RBtnSortTeam.Name = "RBtnSortTeam"
        Me.RBtnSortTeam.Size = New System.Drawing.Size(88, 17)
        Me.RBtnSortTeam.TabIndex = 6
        Me.RBtnSortTeam.Text = "Sort by Team"
        Me.RBtnSortTeam.UseVisualStyleBackColor = True
        '
        'ButtonListGrowthType
        '
        Me.ButtonListGrowthType.Location = New System.Drawing.Point(6, 107)
        Me.ButtonListGrowthType.Name = "ButtonListGrowthType"
        Me.ButtonListGrowthType.Size = New System.Drawing.Size(215, 23)
        Me.ButtonListGrowthType.TabIndex = 4
        Me.ButtonListGrowthType.Text = "Create List Growth Type"
        Me.ButtonListGrowthType.UseVisualStyleBackColor = True
        '
        'ButtonListCallnames
        '
        Me.ButtonListCallnames.Location = New System.Drawing.Point(6, 78)
        Me.ButtonListCallnames.Name = "ButtonListCallnames"
        Me.ButtonListCallnames.Size = New System.Drawing.Size(215, 23)
        Me.ButtonListCallnames.TabIndex = 3
        Me.ButtonListCallnames.Text = "Create List Callnames"
        Me.ButtonListCallnames.UseVisualStyleBackColor = True
        '
        'RBtnDefault
        '
        Me.RBtnDefault.AutoSize = True
        Me.RBtnDefault.Checked = True
        Me.RBtnDefault.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RBtnDefault.Location = New System.Drawing.Point(6, 136)
        Me.RBtnDefault.Name = "RBtnDefault"
        Me.RBtnDefault.Size = New System.Drawing.Size(59, 17)
        Me.RBtnDefault.TabIndex = 5
        Me.RBtnDefault.TabStop = True
        Me.RBtnDefault.Text = "Default"
        Me.RBtnDefault.UseVisualStyleBackColor = True
        '
        'ButtonListFacesHairsRelink
        '
        Me.ButtonListFacesHairsRelink.Location = New System.Drawing.Point(6, 49)
        Me.ButtonListFacesHairsRelink.Name = "ButtonListFacesHairsRelink"
        Me.ButtonListFacesHairsRelink.Size = New System.Drawing.Size(215, 23)
        Me.ButtonListFacesHairsRelink.TabIndex = 2
        Me.ButtonListFacesHairsRelink.Text = "Create List Faces and Hairs relinked"
        Me.ButtonListFacesHairsRelink.UseVisualStyleBackColor = True
        '
        'ButtonListPlayersID
        '
        Me.ButtonListPlayersID.Location = New System.Drawing.Point(6, 20)
        Me.ButtonListPlayersID.Name = "ButtonListPlayersID"
        Me.ButtonListPlayersID.Size = New System.Drawing.Size(215, 23)
        Me.ButtonListPlayersID.TabIndex = 0
        Me.ButtonListPlayersID.Text = "Create List with Players IDs"
        Me.ButtonListPlayersID.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.CheckBoxPosition)
        Me.GroupBox9.Controls.Add(Me.CheckBoxWeight)
        Me.GroupBox9.Controls.Add(Me.CheckBoxHeight)
        Me.GroupBox9.Controls.Add(Me.CheckBoxAge)
        Me.GroupBox9.Controls.Add(Me.CheckBoxNationality)
        Me.GroupBox9.Controls.Add(Me.CheckBoxName)
        Me.GroupBox9.Location = New System.Drawing.Point(291, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(190, 168)
        Me.GroupBox9.TabIndex = 2
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Duplicate Search players options 1"
        '
        'CheckBoxPosition
        '
        Me.CheckBoxPosition.AutoSize = True
        Me.CheckBoxPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxPosition.Location = New System.Drawing.Point(6, 139)
        Me.CheckBoxPosition.Name = "CheckBoxPosition"
        Me.CheckBoxPosition.Size = New System.Drawing.Size(63, 17)
        Me.CheckBoxPosition.TabIndex = 5
        Me.CheckBoxPosition.Text = "Position"
        Me.CheckBoxPosition.UseVisualStyleBackColor = True
        '
        'CheckBoxWeight
        '
        Me.CheckBoxWeight.AutoSize = True
        Me.CheckBoxWeight.Checked = True
        Me.CheckBoxWeight.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxWeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxWeight.Location = New System.Drawing.Point(6, 116)
        Me.CheckBoxWeight.Name = "CheckBoxWeight"
        Me.CheckBoxWeight.Size = New System.Drawing.Size(60, 17)
        Me.CheckBoxWeight.TabIndex = 4
        Me.CheckBoxWeight.Text = "Weight"
        Me.CheckBoxWeight.UseVisualStyleBackColor = True
        '
        'CheckBoxHeight
        '
        Me.CheckBoxHeight.AutoSize = True
        Me.CheckBoxHeight.Checked = True
        Me.CheckBoxHeight.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxHeight.Location = New System.Drawing.Point(6, 93)
        Me.CheckBoxHeight.Name = "CheckBoxHeight"
        Me.CheckBoxHeight.Size = New System.Drawing.Size(57, 17)
        Me.CheckBoxHeight.TabIndex = 3
        Me.CheckBoxHeight.Text = "Height"
        Me.CheckBoxHeight.UseVisualStyleBackColor = True
        '
        'CheckBoxAge
        '
        Me.CheckBoxAge.AutoSize = True
        Me.CheckBoxAge.Checked = True
        Me.CheckBoxAge.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxAge.Location = New System.Drawing.Point(6, 70)
        Me.CheckBoxAge.Name = "CheckBoxAge"
        Me.CheckBoxAge.Size = New System.Drawing.Size(45, 17)
        Me.CheckBoxAge.TabIndex = 2
        Me.CheckBoxAge.Text = "Age"
        Me.CheckBoxAge.UseVisualStyleBackColor = True
        '
        'CheckBoxNationality
        '
        Me.CheckBoxNationality.AutoSize = True
        Me.CheckBoxNationality.Checked = True
        Me.CheckBoxNationality.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxNationality.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxNationality.Location = New System.Drawing.Point(6, 47)
        Me.CheckBoxNationality.Name = "CheckBoxNationality"
        Me.CheckBoxNationality.Size = New System.Drawing.Size(75, 17)
        Me.CheckBoxNationality.TabIndex = 1
        Me.CheckBoxNationality.Text = "Nationality"
        Me.CheckBoxNationality.UseVisualStyleBackColor = True
        '
        'CheckBoxName
        '
        Me.CheckBoxName.AutoSize = True
        Me.CheckBoxName.Checked = True
        Me.CheckBoxName.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxName.Location = New System.Drawing.Point(6, 24)
        Me.CheckBoxName.Name = "CheckBoxName"
        Me.CheckBoxName.Size = New System.Drawing.Size(54, 17)
        Me.CheckBoxName.TabIndex = 0
        Me.CheckBoxName.Text = "Name"
        Me.CheckBoxName.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox8)
        Me.GroupBox1.Controls.Add(Me.GroupBox7)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.TextBoxCSVSeparator)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(276, 302)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = ".csv options"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RadioButtonUTF8Import)
        Me.GroupBox8.Controls.Add(Me.RadioButtonUnicodeImport)
        Me.GroupBox8.Controls.Add(Me.RadioButtonAsciiImport)
        Me.GroupBox8.Controls.Add(Me.RadioButtonDefaultImport)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 181)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(264, 112)
        Me.GroupBox8.TabIndex = 4
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Import/Open system encoding text"
        '
        'RadioButtonUTF8Import
        '
        Me.RadioButtonUTF8Import.AutoSize = True
        Me.RadioButtonUTF8Import.Location = New System.Drawing.Point(6, 88)
        Me.RadioButtonUTF8Import.Name = "RadioButtonUTF8Import"
        Me.RadioButtonUTF8Import.Size = New System.Drawing.Size(52, 17)
        Me.RadioButtonUTF8Import.TabIndex = 3
        Me.RadioButtonUTF8Import.TabStop = True
        Me.RadioButtonUTF8Import.Text = "UTF8"
        Me.RadioButtonUTF8Import.UseVisualStyleBackColor = True
        '
        'RadioButtonUnicodeImport
        '
        Me.RadioButtonUnicodeImport.AutoSize = True
        Me.RadioButtonUnicodeImport.Location = New System.Drawing.Point(6, 65)
        Me.RadioButtonUnicodeImport.Name = "RadioButtonUnicodeImport"
        Me.RadioButtonUnicodeImport.Size = New System.Drawing.Size(65, 17)
        Me.RadioButtonUnicodeImport.TabIndex = 2
        Me.RadioButtonUnicodeImport.TabStop = True
        Me.RadioButtonUnicodeImport.Text = "Unicode"
        Me.RadioButtonUnicodeImport.UseVisualStyleBackColor = True
        '
        'RadioButtonAsciiImport
        '
        Me.RadioButtonAsciiImport.AutoSize = True
        Me.RadioButtonAsciiImport.Location = New System.Drawing.Point(6, 42)
        Me.RadioButtonAsciiImport.Name = "RadioButtonAsciiImport"
        Me.RadioButtonAsciiImport.Size = New System.Drawing.Size(52, 17)
        Me.RadioButtonAsciiImport.TabIndex = 1
        Me.RadioButtonAsciiImport.TabStop = True
        Me.RadioButtonAsciiImport.Text = "ASCII"
        Me.RadioButtonAsciiImport.UseVisualStyleBackColor = True
        '
        'RadioButtonDefaultImport
        '
        Me.RadioButtonDefaultImport.AutoSize = True
        Me.RadioButtonDefaultImport.Location = New System.Drawing.Point(6, 19)
        Me.RadioButtonDefaultImport.Name = "RadioButtonDefaultImport"
        Me.RadioButtonDefaultImport.Size = New System.Drawing.Size(59, 17)
        Me.RadioButtonDefaultImport.TabIndex = 0
        Me.RadioButtonDefaultImport.TabStop = True
        Me.RadioButtonDefaultImport.Text = "Default"
        Me.RadioButtonDefaultImport.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RadioButtonUTF8Export)
        Me.GroupBox7.Controls.Add(Me.RadioButtonUnicodeExport)
        Me.GroupBox7.Controls.Add(Me.RadioButtonAsciiExport)
        Me.GroupBox7.Controls.Add(Me.RadioButtonDefaultExport)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 63)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(264, 112)
        Me.GroupBox7.TabIndex = 3
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Export system encoding text"
        '
        'RadioButtonUTF8Export
        '
        Me.RadioButtonUTF8Export.AutoSize = True
        Me.RadioButtonUTF8Export.Location = New System.Drawing.Point(6, 88)
        Me.RadioButtonUTF8Export.Name = "RadioButtonUTF8Export"
        Me.RadioButtonUTF8Export.Size = New System.Drawing.Size(52, 17)
        Me.RadioButtonUTF8Export.TabIndex = 3
        Me.RadioButtonUTF8Export.TabStop = True
        Me.RadioButtonUTF8Export.Text = "UTF8"
        Me.RadioButtonUTF8Export.UseVisualStyleBackColor = True
        '
        'RadioButtonUnicodeExport
        '
        Me.RadioButtonUnicodeExport.AutoSize = True
        Me.RadioButtonUnicodeExport.Location = New System.Drawing.Point(6, 65)
        Me.RadioButtonUnicodeExport.Name = "RadioButtonUnicodeExport"
        Me.RadioButtonUnicodeExport.Size = New System.Drawing.Size(65, 17)
        Me.RadioButtonUnicodeExport.TabIndex = 2
        Me.RadioButtonUnicodeExport.TabStop = True
        Me.RadioButtonUnicodeExport.Text = "Unicode"
        Me.RadioButtonUnicodeExport.UseVisualStyleBackColor = True
        '
        'RadioButtonAsciiExport
        '
        Me.RadioButtonAsciiExport.AutoSize = True
        Me.RadioButtonAsciiExport.Location = New System.Drawing.Point(6, 42)
        Me.RadioButtonAsciiExport.Name = "RadioButtonAsciiExport"
        Me.RadioButtonAsciiExport.Size = New System.Drawing.Size(52, 17)
        Me.RadioButtonAsciiExport.TabIndex = 1
        Me.RadioButtonAsciiExport.TabStop = True
        Me.RadioButtonAsciiExport.Text = "ASCII"
        Me.RadioButtonAsciiExport.UseVisualStyleBackColor = True
        '
        'RadioButtonDefaultExport
        '
        Me.RadioButtonDefaultExport.AutoSize = True
        Me.RadioButtonDefaultExport.Location = New System.Drawing.Point(6, 19)
        Me.RadioButtonDefaultExport.Name = "RadioButtonDefaultExport"
        Me.RadioButtonDefaultExport.Size = New System.Drawing.Size(59, 17)
        Me.RadioButtonDefaultExport.TabIndex = 0
        Me.RadioButtonDefaultExport.TabStop = True
        Me.RadioButtonDefaultExport.Text = "Default"
        Me.RadioButtonDefaultExport.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(150, 25)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(115, 13)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "(Must be "","" or "";"")"
        '
        'TextBoxCSVSeparator
        '
        Me.TextBoxCSVSeparator.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCSVSeparator.Location = New System.Drawing.Point(98, 17)
        Me.TextBoxCSVSeparator.Name = "TextBoxCSVSeparator"
        Me.TextBoxCSVSeparator.Size = New System.Drawing.Size(46, 26)
        Me.TextBoxCSVSeparator.TabIndex = 1
        Me.TextBoxCSVSeparator.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 25)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(86, 13)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Export Separator"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "backup.png")
        Me.ImageList1.Images.SetKeyName(1, "Profil.png")
        Me.ImageList1.Images.SetKeyName(2, "langue.png")
        '
        'CheckBoxShowProfileManager
        '
        Me.CheckBoxShowProfileManager.AutoSize = True
        Me.CheckBoxShowProfileManager.Location = New System.Drawing.Point(12, 634)
        Me.CheckBoxShowProfileManager.Name = "CheckBoxShowProfileManager"
        Me.CheckBoxShowProfileManager.Size = New System.Drawing.Size(205, 17)
        Me.CheckBoxShowProfileManager.TabIndex = 21
        Me.CheckBoxShowProfileManager.Text = "Don't Show Profile Manager at startup"
        Me.CheckBoxShowProfileManager.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Gold
        Me.PictureBox1.Location = New System.Drawing.Point(-1, -1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(819, 32)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gold
        Me.Panel1.BackgroundImage = My.Resources.Resources.configuration
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Location = New System.Drawing.Point(-1, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(32, 32)
        Me.Panel1.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Gold
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(37, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 16)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Configurations"
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.Turquoise
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(272, 633)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(326, 16)
        Me.Label16.TabIndex = 22
        Me.Label16.Text = "/!\ Please make a backup before do anything !"
        '
        'Options
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(818, 666)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.CheckBoxShowProfileManager)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Options"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Options"
        CType(Me.PictureBoxU9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxU1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxU6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.PictureBoxOF1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.PictureBoxFacesMap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBootsMap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBallsMap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxStadiumsMap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxUniMap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.PictureBoxU7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxU4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxU10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxU11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxU12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
