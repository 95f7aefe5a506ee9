Partial Class BAL_Editor
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BAL_Editor))
        Me.ComboFreqBles.Items.AddRange(New Object() {"A", "B", "C"})
        Me.ComboFreqBles.Location = New System.Drawing.Point(114, 302)
        Me.ComboFreqBles.Name = "ComboFreqBles"
        Me.ComboFreqBles.Size = New System.Drawing.Size(56, 21)
        Me.ComboFreqBles.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.ComboFreqBles, "L'ordre A-B-C représente la probabilité décroissante de se blesser." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(6, 41)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Attack"
        Me.ToolTip1.SetToolTip(Me.Label6, resources.GetString("Label6.ToolTip"))
        '
        'NUDAttaque
        '
        Me.NUDAttaque.Location = New System.Drawing.Point(89, 40)
        Me.NUDAttaque.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDAttaque.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDAttaque.Name = "NUDAttaque"
        Me.NUDAttaque.Size = New System.Drawing.Size(49, 20)
        Me.NUDAttaque.TabIndex = 0
        Me.NUDAttaque.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NUDAttaque, resources.GetString("NUDAttaque.ToolTip"))
        Me.NUDAttaque.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ButtonFacesRelink
        '
        Me.ButtonFacesRelink.BackgroundImage = My.Resources.Resources.face
        Me.ButtonFacesRelink.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonFacesRelink.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ButtonFacesRelink.ForeColor = System.Drawing.Color.Red
        Me.ButtonFacesRelink.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonFacesRelink.Location = New System.Drawing.Point(266, 20)
        Me.ButtonFacesRelink.Name = "ButtonFacesRelink"
        Me.ButtonFacesRelink.Size = New System.Drawing.Size(62, 49)
        Me.ButtonFacesRelink.TabIndex = 18
        Me.ButtonFacesRelink.Text = "Faces Relink"
        Me.ToolTip1.SetToolTip(Me.ButtonFacesRelink, "Faces Relink")
        Me.ButtonFacesRelink.UseVisualStyleBackColor = True
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.Location = New System.Drawing.Point(144, 40)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown13.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown13.TabIndex = 13
        Me.NumericUpDown13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown13, resources.GetString("NumericUpDown13.ToolTip"))
        Me.NumericUpDown13.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown26
        '
        Me.NumericUpDown26.Location = New System.Drawing.Point(199, 40)
        Me.NumericUpDown26.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown26.TabIndex = 71
        Me.NumericUpDown26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown26, resources.GetString("NumericUpDown26.ToolTip"))
        '
        'NumericUpDown39
        '
        Me.NumericUpDown39.Location = New System.Drawing.Point(199, 40)
        Me.NumericUpDown39.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown39.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown39.Name = "NumericUpDown39"
        Me.NumericUpDown39.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown39.TabIndex = 71
        Me.NumericUpDown39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown39, resources.GetString("NumericUpDown39.ToolTip"))
        Me.NumericUpDown39.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown52
        '
        Me.NumericUpDown52.Location = New System.Drawing.Point(144, 40)
        Me.NumericUpDown52.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown52.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown52.Name = "NumericUpDown52"
        Me.NumericUpDown52.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown52.TabIndex = 56
        Me.NumericUpDown52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown52, resources.GetString("NumericUpDown52.ToolTip"))
        Me.NumericUpDown52.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label106.Location = New System.Drawing.Point(6, 41)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(38, 13)
        Me.Label106.TabIndex = 1
        Me.Label106.Text = "Attack"
        Me.ToolTip1.SetToolTip(Me.Label106, resources.GetString("Label106.ToolTip"))
        '
        'NumericUpDown78
        '
        Me.NumericUpDown78.Location = New System.Drawing.Point(89, 40)
        Me.NumericUpDown78.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown78.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown78.Name = "NumericUpDown78"
        Me.NumericUpDown78.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown78.TabIndex = 0
        Me.NumericUpDown78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown78, resources.GetString("NumericUpDown78.ToolTip"))
        Me.NumericUpDown78.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.ImageIndex = 2
        Me.Button7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button7.Location = New System.Drawing.Point(365, 561)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(230, 71)
        Me.Button7.TabIndex = 33
        Me.Button7.Text = "Accept"
        Me.ToolTip1.SetToolTip(Me.Button7, "Enregistre vos modifications" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pensez à sauvegarder votre OF  !")
        Me.Button7.UseVisualStyleBackColor = True
        '
        'NumericUpDown91
        '
        Me.NumericUpDown91.Location = New System.Drawing.Point(466, 41)
        Me.NumericUpDown91.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown91.Name = "NumericUpDown91"
        Me.NumericUpDown91.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown91.TabIndex = 99
        Me.NumericUpDown91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown91, resources.GetString("NumericUpDown91.ToolTip"))
        '
        'NumericUpDown104
        '
        Me.NumericUpDown104.Location = New System.Drawing.Point(411, 41)
        Me.NumericUpDown104.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown104.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown104.Name = "NumericUpDown104"
        Me.NumericUpDown104.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown104.TabIndex = 85
        Me.NumericUpDown104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown104, resources.GetString("NumericUpDown104.ToolTip"))
        Me.NumericUpDown104.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"A", "B", "C"})
        Me.ComboBox3.Location = New System.Drawing.Point(227, 302)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox3.TabIndex = 71
        Me.ToolTip1.SetToolTip(Me.ComboBox3, "L'ordre A-B-C représente la probabilité décroissante de se blesser." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 49)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBoxBALName)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControlPlayers)
        Me.SplitContainer1.Size = New System.Drawing.Size(1063, 724)
        Me.SplitContainer1.SplitterDistance = 27
        Me.SplitContainer1.TabIndex = 19
        '
        'TextBoxBALName
        '
        Me.TextBoxBALName.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxBALName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBALName.Location = New System.Drawing.Point(12, 3)
        Me.TextBoxBALName.Name = "TextBoxBALName"
        Me.TextBoxBALName.Size = New System.Drawing.Size(822, 20)
        Me.TextBoxBALName.TabIndex = 85
        Me.TextBoxBALName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabControlPlayers
        '
        Me.TabControlPlayers.Controls.Add(Me.TabPage1)
        Me.TabControlPlayers.Controls.Add(Me.TabPage2)
        Me.TabControlPlayers.Controls.Add(Me.TabPage5)
        Me.TabControlPlayers.ImageList = Me.ImageListTab
        Me.TabControlPlayers.Location = New System.Drawing.Point(4, 3)
        Me.TabControlPlayers.Name = "TabControlPlayers"
        Me.TabControlPlayers.SelectedIndex = 0
        Me.TabControlPlayers.Size = New System.Drawing.Size(1026, 685)
        Me.TabControlPlayers.TabIndex = 19
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Window
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage1.Controls.Add(Me.GroupBox37)
        Me.TabPage1.Controls.Add(Me.GroupBox14)
        Me.TabPage1.Controls.Add(Me.PictureBoxLogo64)
        Me.TabPage1.Controls.Add(Me.PictureBoxLogo128)
        Me.TabPage1.Controls.Add(Me.GroupBox178)
        Me.TabPage1.Controls.Add(Me.GroupBox154)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.LabelIndex)
        Me.TabPage1.ImageIndex = 0
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1018, 658)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Player Card"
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
        Me.GroupBox37.Controls.Add(Me.Label587)
        Me.GroupBox37.Controls.Add(Me.Label589)
        Me.GroupBox37.Controls.Add(Me.Label592)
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
        Me.GroupBox37.Location = New System.Drawing.Point(495, 8)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(373, 505)
        Me.GroupBox37.TabIndex = 95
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
        Me.Label944.Location = New System.Drawing.Point(122, 429)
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
        Me.Label945.Location = New System.Drawing.Point(122, 412)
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
        Me.Label946.Location = New System.Drawing.Point(122, 395)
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
        'GroupBox155
        '
        Me.GroupBox155.Controls.Add(Me.TextBoxSkinColor2)
        Me.GroupBox155.Controls.Add(Me.Label497)
        Me.GroupBox155.Controls.Add(Me.Label496)
        Me.GroupBox155.Location = New System.Drawing.Point(183, 448)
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
        'Label553
        '
        Me.Label553.AutoSize = True
        Me.Label553.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label553.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label553.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label553.Location = New System.Drawing.Point(99, 467)
        Me.Label553.Name = "Label553"

    End Sub

End Class
