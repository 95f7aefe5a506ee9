Partial Class BAL_Editor
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim CustomLabel7 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel8 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel9 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel10 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel11 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel12 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint103 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 58.33R)
        Dim DataPoint104 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 58.33R)
        Dim DataPoint105 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(2.0R, 58.33R)
        Dim DataPoint106 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(3.0R, 58.33R)
        Dim DataPoint107 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(4.0R, 58.33R)
        Dim DataPoint108 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(5.0R, 58.33R)
        Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint109 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 66.66R)
        Dim DataPoint110 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 66.66R)
        Dim DataPoint111 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(2.0R, 66.66R)
        Dim DataPoint112 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(3.0R, 66.66R)
        Dim DataPoint113 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(4.0R, 66.66R)
        Dim DataPoint114 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(5.0R, 66.66R)
        Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint115 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 83.33R)
        Dim DataPoint116 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 83.33R)
        Dim DataPoint117 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 83.33R)
        Dim DataPoint118 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 83.33R)
        Dim DataPoint119 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 83.33R)
        Dim DataPoint120 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 83.33R)
        Dim Series10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint121 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 91.66R)
        Dim DataPoint122 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 91.66R)
        Dim DataPoint123 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 91.66R)
        Dim DataPoint124 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 91.66R)
        Dim DataPoint125 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 91.66R)
        Dim DataPoint126 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 91.66R)
        Dim Series11 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint127 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 98.33R)
        Dim DataPoint128 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 98.33R)
        Dim DataPoint129 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 98.33R)
        Dim DataPoint130 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 98.33R)
        Dim DataPoint131 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 98.33R)
        Dim DataPoint132 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 98.33R)
        Dim Series12 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()

        Me.GroupBox4.Size = New System.Drawing.Size(171, 132)
        Me.GroupBox4.TabIndex = 35
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Midfielder"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label50.Location = New System.Drawing.Point(6, 112)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(103, 13)
        Me.Label50.TabIndex = 44
        Me.Label50.Text = "Defensive Midfielder"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label51.Location = New System.Drawing.Point(6, 89)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(60, 13)
        Me.Label51.TabIndex = 43
        Me.Label51.Text = "Wing Back"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label44.Location = New System.Drawing.Point(6, 66)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(86, 13)
        Me.Label44.TabIndex = 42
        Me.Label44.Text = "Centre Midfielder"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label45.Location = New System.Drawing.Point(6, 20)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(100, 13)
        Me.Label45.TabIndex = 40
        Me.Label45.Text = "Attacking Midfielder"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label46.Location = New System.Drawing.Point(6, 43)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(76, 13)
        Me.Label46.TabIndex = 41
        Me.Label46.Text = "Side Midfielder"
        '
        'CheckBoxDMF
        '
        Me.CheckBoxDMF.AutoSize = True
        Me.CheckBoxDMF.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxDMF.Location = New System.Drawing.Point(115, 110)
        Me.CheckBoxDMF.Name = "CheckBoxDMF"
        Me.CheckBoxDMF.Size = New System.Drawing.Size(49, 17)
        Me.CheckBoxDMF.TabIndex = 26
        Me.CheckBoxDMF.Text = "DMF"
        Me.CheckBoxDMF.UseVisualStyleBackColor = True
        '
        'CheckBoxWB
        '
        Me.CheckBoxWB.AutoSize = True
        Me.CheckBoxWB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxWB.Location = New System.Drawing.Point(115, 87)
        Me.CheckBoxWB.Name = "CheckBoxWB"
        Me.CheckBoxWB.Size = New System.Drawing.Size(44, 17)
        Me.CheckBoxWB.TabIndex = 25
        Me.CheckBoxWB.Text = "WB"
        Me.CheckBoxWB.UseVisualStyleBackColor = True
        '
        'CheckBoxCMF
        '
        Me.CheckBoxCMF.AutoSize = True
        Me.CheckBoxCMF.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxCMF.Location = New System.Drawing.Point(115, 64)
        Me.CheckBoxCMF.Name = "CheckBoxCMF"
        Me.CheckBoxCMF.Size = New System.Drawing.Size(48, 17)
        Me.CheckBoxCMF.TabIndex = 24
        Me.CheckBoxCMF.Text = "CMF"
        Me.CheckBoxCMF.UseVisualStyleBackColor = True
        '
        'CheckBoxAMF
        '
        Me.CheckBoxAMF.AutoSize = True
        Me.CheckBoxAMF.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxAMF.Location = New System.Drawing.Point(115, 19)
        Me.CheckBoxAMF.Name = "CheckBoxAMF"
        Me.CheckBoxAMF.Size = New System.Drawing.Size(48, 17)
        Me.CheckBoxAMF.TabIndex = 23
        Me.CheckBoxAMF.Text = "AMF"
        Me.CheckBoxAMF.UseVisualStyleBackColor = True
        '
        'CheckBoxSMF
        '
        Me.CheckBoxSMF.AutoSize = True
        Me.CheckBoxSMF.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxSMF.Location = New System.Drawing.Point(115, 41)
        Me.CheckBoxSMF.Name = "CheckBoxSMF"
        Me.CheckBoxSMF.Size = New System.Drawing.Size(48, 17)
        Me.CheckBoxSMF.TabIndex = 24
        Me.CheckBoxSMF.Text = "SMF"
        Me.CheckBoxSMF.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.CheckBoxWF)
        Me.GroupBox5.Controls.Add(Me.CheckBoxCF)
        Me.GroupBox5.Controls.Add(Me.CheckBoxSS)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 85)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(171, 85)
        Me.GroupBox5.TabIndex = 34
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Forward"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label47.Location = New System.Drawing.Point(6, 66)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(73, 13)
        Me.Label47.TabIndex = 38
        Me.Label47.Text = "Wing Forward"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label48.Location = New System.Drawing.Point(6, 20)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(79, 13)
        Me.Label48.TabIndex = 36
        Me.Label48.Text = "Centre Forward"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(6, 43)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(77, 13)
        Me.Label49.TabIndex = 37
        Me.Label49.Text = "Second Striker"
        '
        'CheckBoxWF
        '
        Me.CheckBoxWF.AutoSize = True
        Me.CheckBoxWF.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxWF.Location = New System.Drawing.Point(115, 64)
        Me.CheckBoxWF.Name = "CheckBoxWF"
        Me.CheckBoxWF.Size = New System.Drawing.Size(43, 17)
        Me.CheckBoxWF.TabIndex = 22
        Me.CheckBoxWF.Text = "WF"
        Me.CheckBoxWF.UseVisualStyleBackColor = True
        '
        'CheckBoxCF
        '
        Me.CheckBoxCF.AutoSize = True
        Me.CheckBoxCF.BackColor = System.Drawing.SystemColors.Window
        Me.CheckBoxCF.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxCF.Location = New System.Drawing.Point(115, 19)
        Me.CheckBoxCF.Name = "CheckBoxCF"
        Me.CheckBoxCF.Size = New System.Drawing.Size(39, 17)
        Me.CheckBoxCF.TabIndex = 20
        Me.CheckBoxCF.Text = "CF"
        Me.CheckBoxCF.UseVisualStyleBackColor = False
        '
        'CheckBoxSS
        '
        Me.CheckBoxSS.AutoSize = True
        Me.CheckBoxSS.BackColor = System.Drawing.SystemColors.Window
        Me.CheckBoxSS.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxSS.Location = New System.Drawing.Point(115, 41)
        Me.CheckBoxSS.Name = "CheckBoxSS"
        Me.CheckBoxSS.Size = New System.Drawing.Size(40, 17)
        Me.CheckBoxSS.TabIndex = 21
        Me.CheckBoxSS.Text = "SS"
        Me.CheckBoxSS.UseVisualStyleBackColor = False
        '
        'ComboStart_Pos
        '
        Me.ComboStart_Pos.FormattingEnabled = True
        Me.ComboStart_Pos.Items.AddRange(New Object() {"GK", "SWP", "CB", "SB", "DMF", "WB", "CMF", "SMF", "AMF", "WF", "SS", "CF"})
        Me.ComboStart_Pos.Location = New System.Drawing.Point(92, 41)
        Me.ComboStart_Pos.Name = "ComboStart_Pos"
        Me.ComboStart_Pos.Size = New System.Drawing.Size(71, 21)
        Me.ComboStart_Pos.TabIndex = 19
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label43.Location = New System.Drawing.Point(10, 44)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(69, 13)
        Me.Label43.TabIndex = 29
        Me.Label43.Text = "Start Position"
        '
        'ComboCotePref
        '
        Me.ComboCotePref.FormattingEnabled = True
        Me.ComboCotePref.Items.AddRange(New Object() {"Right", "Left", "Both", "N/A"})
        Me.ComboCotePref.Location = New System.Drawing.Point(92, 13)
        Me.ComboCotePref.Name = "ComboCotePref"
        Me.ComboCotePref.Size = New System.Drawing.Size(71, 21)
        Me.ComboCotePref.TabIndex = 18
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label41.Location = New System.Drawing.Point(10, 16)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(76, 13)
        Me.Label41.TabIndex = 27
        Me.Label41.Text = "Favoured Side"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label162)
        Me.GroupBox1.Controls.Add(Me.Label163)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown105)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown106)
        Me.GroupBox1.Controls.Add(Me.ComboBox3)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown107)
        Me.GroupBox1.Controls.Add(Me.ComboBoxGrowthType)
        Me.GroupBox1.Controls.Add(Me.ComboBoxCommentaire)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.TextBoxID)
        Me.GroupBox1.Controls.Add(Me.Label79)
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
        Me.GroupBox1.Location = New System.Drawing.Point(7, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(292, 425)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Basics Infos"

        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(224, 405)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(32, 13)
        Me.Label162.TabIndex = 76
        Me.Label162.Text = "Now"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(111, 405)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(29, 13)
        Me.Label163.TabIndex = 75
        Me.Label163.Text = "Start"
        '
        'NumericUpDown105
        '
        Me.NumericUpDown105.Location = New System.Drawing.Point(227, 356)
        Me.NumericUpDown105.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown105.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown105.Name = "NumericUpDown105"
        Me.NumericUpDown105.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown105.TabIndex = 73
        Me.NumericUpDown105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown105.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown106
        '
        Me.NumericUpDown106.Location = New System.Drawing.Point(227, 330)
        Me.NumericUpDown106.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown106.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown106.Name = "NumericUpDown106"
        Me.NumericUpDown106.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown106.TabIndex = 72
        Me.NumericUpDown106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown106.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown107
        '
        Me.NumericUpDown107.Location = New System.Drawing.Point(227, 382)
        Me.NumericUpDown107.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown107.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown107.Name = "NumericUpDown107"
        Me.NumericUpDown107.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown107.TabIndex = 74
        Me.NumericUpDown107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown107.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ComboBoxGrowthType
        '
        Me.ComboBoxGrowthType.FormattingEnabled = True
        Me.ComboBoxGrowthType.Items.AddRange(New Object() {"Standard/Lasting", "Standard", "Early peak", "Early/Lasting", "Late peak", "Late/Lasting"})
        Me.ComboBoxGrowthType.Location = New System.Drawing.Point(92, 275)
        Me.ComboBoxGrowthType.MaxDropDownItems = 30
        Me.ComboBoxGrowthType.Name = "ComboBoxGrowthType"
        Me.ComboBoxGrowthType.Size = New System.Drawing.Size(191, 21)
        Me.ComboBoxGrowthType.TabIndex = 70
        '
        'ComboBoxCommentaire
        '
        Me.ComboBoxCommentaire.FormattingEnabled = True
        Me.ComboBoxCommentaire.Location = New System.Drawing.Point(92, 92)
        Me.ComboBoxCommentaire.MaxDropDownItems = 30
        Me.ComboBoxCommentaire.Name = "ComboBoxCommentaire"
        Me.ComboBoxCommentaire.Size = New System.Drawing.Size(191, 21)
        Me.ComboBoxCommentaire.TabIndex = 69
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(6, 359)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(85, 13)
        Me.Label27.TabIndex = 63
        Me.Label27.Text = "Weak Foot Acc."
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
        'Label79
        '
        Me.Label79.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label79.Location = New System.Drawing.Point(187, 171)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(64, 64)
        Me.Label79.TabIndex = 2
        '
        'NUDPrecPiedFai
        '
        Me.NUDPrecPiedFai.Location = New System.Drawing.Point(114, 356)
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
        Me.NUDTaille.Location = New System.Drawing.Point(92, 197)
        Me.NUDTaille.Maximum = New Decimal(New Integer() {205, 0, 0, 0})
        Me.NUDTaille.Minimum = New Decimal(New Integer() {148, 0, 0, 0})
        Me.NUDTaille.Name = "NUDTaille"
        Me.NUDTaille.Size = New System.Drawing.Size(57, 20)
        Me.NUDTaille.TabIndex = 7
        Me.NUDTaille.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDTaille.Value = New Decimal(New Integer() {148, 0, 0, 0})
        '
        'NUDPoids
        '
        Me.NUDPoids.Location = New System.Drawing.Point(92, 223)
        Me.NUDPoids.Maximum = New Decimal(New Integer() {130, 0, 0, 0})
        Me.NUDPoids.Minimum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NUDPoids.Name = "NUDPoids"
        Me.NUDPoids.Size = New System.Drawing.Size(57, 20)
        Me.NUDPoids.TabIndex = 8
        Me.NUDPoids.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDPoids.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(6, 333)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(89, 13)
        Me.Label28.TabIndex = 61
        Me.Label28.Text = "Condition/Fitness"
        '
        'NUDAge
        '
        Me.NUDAge.Location = New System.Drawing.Point(92, 171)
        Me.NUDAge.Maximum = New Decimal(New Integer() {45, 0, 0, 0})
        Me.NUDAge.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NUDAge.Name = "NUDAge"
        Me.NUDAge.Size = New System.Drawing.Size(57, 20)
        Me.NUDAge.TabIndex = 6
        Me.NUDAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDAge.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'NUDEndu
        '
        Me.NUDEndu.Location = New System.Drawing.Point(114, 330)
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
        Me.NUDSpacing.Location = New System.Drawing.Point(92, 118)
        Me.NUDSpacing.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NUDSpacing.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDSpacing.Name = "NUDSpacing"
        Me.NUDSpacing.Size = New System.Drawing.Size(57, 20)
        Me.NUDSpacing.TabIndex = 4
        Me.NUDSpacing.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDSpacing.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label40.Location = New System.Drawing.Point(6, 385)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(87, 13)
        Me.Label40.TabIndex = 57
        Me.Label40.Text = "Weak Foot Freq."
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label55.Location = New System.Drawing.Point(6, 278)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(68, 13)
        Me.Label55.TabIndex = 63
        Me.Label55.Text = "Growth Type"
        '
        'NUDFrPiedFai
        '
        Me.NUDFrPiedFai.Location = New System.Drawing.Point(114, 382)
        Me.NUDFrPiedFai.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NUDFrPiedFai.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDFrPiedFai.Name = "NUDFrPiedFai"
        Me.NUDFrPiedFai.Size = New System.Drawing.Size(56, 20)
        Me.NUDFrPiedFai.TabIndex = 56
        Me.NUDFrPiedFai.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDFrPiedFai.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(6, 305)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(32, 13)
        Me.Label39.TabIndex = 61
        Me.Label39.Text = "Injury"
        '
        'ComboPiedFort
        '
        Me.ComboPiedFort.FormattingEnabled = True
        Me.ComboPiedFort.Items.AddRange(New Object() {"Right", "Left"})
        Me.ComboPiedFort.Location = New System.Drawing.Point(92, 248)
        Me.ComboPiedFort.Name = "ComboPiedFort"
        Me.ComboPiedFort.Size = New System.Drawing.Size(98, 21)
        Me.ComboPiedFort.TabIndex = 9
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label42.Location = New System.Drawing.Point(6, 251)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(71, 13)
        Me.Label42.TabIndex = 31
        Me.Label42.Text = "Stronger Foot"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(7, 122)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(46, 13)
        Me.Label36.TabIndex = 29
        Me.Label36.Text = "Spacing"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(6, 96)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(50, 13)
        Me.Label35.TabIndex = 27
        Me.Label35.Text = "Callname"
        '
        'ComboNation
        '
        Me.ComboNation.FormattingEnabled = True
        Me.ComboNation.Location = New System.Drawing.Point(92, 144)
        Me.ComboNation.MaxDropDownItems = 20
        Me.ComboNation.Name = "ComboNation"
        Me.ComboNation.Size = New System.Drawing.Size(191, 21)
        Me.ComboNation.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(7, 148)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 13)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "Nationality"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(6, 70)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 13)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Shirt Name"
        '
        'TextNomDos
        '
        Me.TextNomDos.Location = New System.Drawing.Point(92, 66)
        Me.TextNomDos.MaxLength = 16
        Me.TextNomDos.Name = "TextNomDos"
        Me.TextNomDos.Size = New System.Drawing.Size(191, 20)
        Me.TextNomDos.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(7, 225)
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
        Me.Label4.Location = New System.Drawing.Point(6, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Name"
        '
        'TextNom
        '
        Me.TextNom.Location = New System.Drawing.Point(92, 40)
        Me.TextNom.MaxLength = 46
        Me.TextNom.Name = "TextNom"
        Me.TextNom.Size = New System.Drawing.Size(191, 20)
        Me.TextNom.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(8, 199)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Height"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(8, 173)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(26, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Age"
        '
        'LabelIndex
        '
        Me.LabelIndex.AutoSize = True
        Me.LabelIndex.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelIndex.Location = New System.Drawing.Point(259, -13)
        Me.LabelIndex.Name = "LabelIndex"
        Me.LabelIndex.Size = New System.Drawing.Size(0, 13)
        Me.LabelIndex.TabIndex = 19
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Window
        Me.TabPage2.Controls.Add(Me.Chart_BAL)
        Me.TabPage2.Controls.Add(Me.GroupBox112)
        Me.TabPage2.Controls.Add(Me.GroupBox92)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.GroupBox79)
        Me.TabPage2.Controls.Add(Me.PictureBox18)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.ImageIndex = 1
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1018, 658)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Capacities"
        '
        'Chart_BAL
        '
        Me.Chart_BAL.BackColor = System.Drawing.Color.Transparent
        ChartArea2.AlignmentStyle = System.Windows.Forms.DataVisualization.Charting.AreaAlignmentStyles.None
        CustomLabel7.Text = "ATT"
        CustomLabel8.Text = "TEC"
        CustomLabel9.Text = "STA"
        CustomLabel10.Text = "DEF"
        CustomLabel11.Text = "POW"
        CustomLabel12.Text = "SPD"
        ChartArea2.AxisX.CustomLabels.Add(CustomLabel7)
        ChartArea2.AxisX.CustomLabels.Add(CustomLabel8)
        ChartArea2.AxisX.CustomLabels.Add(CustomLabel9)
        ChartArea2.AxisX.CustomLabels.Add(CustomLabel10)
        ChartArea2.AxisX.CustomLabels.Add(CustomLabel11)
        ChartArea2.AxisX.CustomLabels.Add(CustomLabel12)
        ChartArea2.AxisX.LineColor = System.Drawing.Color.Silver
        ChartArea2.AxisY.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea2.AxisY.IsStartedFromZero = False
        ChartArea2.AxisY.LabelStyle.Enabled = False
        ChartArea2.AxisY.LineColor = System.Drawing.Color.Silver
        ChartArea2.AxisY.LogarithmBase = 2.0R
        ChartArea2.AxisY.MajorGrid.Interval = 0R
        ChartArea2.AxisY.MajorGrid.IntervalOffset = 0R
        ChartArea2.AxisY.MajorGrid.IntervalOffsetType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Auto
        ChartArea2.AxisY.MajorGrid.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Auto
        ChartArea2.AxisY.MajorGrid.LineColor = System.Drawing.Color.Silver
        ChartArea2.AxisY.MajorTickMark.Enabled = False
        ChartArea2.AxisY.Maximum = 100.0R
        ChartArea2.AxisY.Minimum = 1.0R
        ChartArea2.AxisY.ScaleBreakStyle.BreakLineStyle = System.Windows.Forms.DataVisualization.Charting.BreakLineStyle.None
        ChartArea2.BackColor = System.Drawing.Color.Black
        ChartArea2.Name = "Main_chart"
        ChartArea2.ShadowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Chart_BAL.ChartAreas.Add(ChartArea2)
        Legend2.Name = "Legend1"
        Me.Chart_BAL.Legends.Add(Legend2)
        Me.Chart_BAL.Location = New System.Drawing.Point(6, 392)
        Me.Chart_BAL.Name = "Chart_BAL"
        Series7.ChartArea = "Main_chart"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Radar
        Series7.Color = System.Drawing.Color.Lime
        Series7.CustomProperties = "RadarDrawingStyle=Line"
        Series7.IsVisibleInLegend = False
        Series7.Legend = "Legend1"
        Series7.Name = "Series2"
        Series7.Points.Add(DataPoint103)
        Series7.Points.Add(DataPoint104)
        Series7.Points.Add(DataPoint105)
        Series7.Points.Add(DataPoint106)
        Series7.Points.Add(DataPoint107)
        Series7.Points.Add(DataPoint108)
        Series8.ChartArea = "Main_chart"
        Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Radar
        Series8.Color = System.Drawing.Color.Yellow
        Series8.CustomProperties = "RadarDrawingStyle=Line"
        Series8.IsVisibleInLegend = False
        Series8.Legend = "Legend1"
        Series8.Name = "Series3"
        Series8.Points.Add(DataPoint109)
        Series8.Points.Add(DataPoint110)
        Series8.Points.Add(DataPoint111)
        Series8.Points.Add(DataPoint112)
        Series8.Points.Add(DataPoint113)
        Series8.Points.Add(DataPoint114)
        Series9.ChartArea = "Main_chart"
        Series9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Radar
        Series9.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Series9.CustomProperties = "RadarDrawingStyle=Line"
        Series9.IsVisibleInLegend = False
        Series9.Legend = "Legend1"
        Series9.Name = "Series4"
        Series9.Points.Add(DataPoint115)
        Series9.Points.Add(DataPoint116)
        Series9.Points.Add(DataPoint117)
        Series9.Points.Add(DataPoint118)
        Series9.Points.Add(DataPoint119)
        Series9.Points.Add(DataPoint120)
        Series10.ChartArea = "Main_chart"
        Series10.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Radar
        Series10.Color = System.Drawing.Color.Red
        Series10.CustomProperties = "RadarDrawingStyle=Line"
        Series10.IsVisibleInLegend = False
        Series10.Legend = "Legend1"
        Series10.Name = "Series5"
        Series10.Points.Add(DataPoint121)
        Series10.Points.Add(DataPoint122)
        Series10.Points.Add(DataPoint123)
        Series10.Points.Add(DataPoint124)
        Series10.Points.Add(DataPoint125)
        Series10.Points.Add(DataPoint126)
        Series11.ChartArea = "Main_chart"
        Series11.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Radar
        Series11.Color = System.Drawing.Color.White
        Series11.CustomProperties = "RadarDrawingStyle=Line"
        Series11.IsVisibleInLegend = False
        Series11.Legend = "Legend1"
        Series11.Name = "Series6"
        Series11.Points.Add(DataPoint127)
        Series11.Points.Add(DataPoint128)
        Series11.Points.Add(DataPoint129)
        Series11.Points.Add(DataPoint130)
        Series11.Points.Add(DataPoint131)
        Series11.Points.Add(DataPoint132)
        Series12.BorderColor = System.Drawing.Color.RoyalBlue
        Series12.BorderWidth = 2
        Series12.ChartArea = "Main_chart"
        Series12.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Radar
        Series12.Color = System.Drawing.Color.White
        Series12.IsVisibleInLegend = False
        Series12.Legend = "Legend1"
        Series12.Name = "Main"
        Me.Chart_BAL.Series.Add(Series7)
        Me.Chart_BAL.Series.Add(Series8)
        Me.Chart_BAL.Series.Add(Series9)
        Me.Chart_BAL.Series.Add(Series10)
        Me.Chart_BAL.Series.Add(Series11)
        Me.Chart_BAL.Series.Add(Series12)
        Me.Chart_BAL.Size = New System.Drawing.Size(371, 260)
        Me.Chart_BAL.TabIndex = 82
        Me.Chart_BAL.Text = "Chart1"
        '
        'GroupBox112
        '
        Me.GroupBox112.Controls.Add(Me.Label829)
        Me.GroupBox112.Controls.Add(Me.CheckBox74)
        Me.GroupBox112.Controls.Add(Me.Label830)
        Me.GroupBox112.Controls.Add(Me.Label831)
        Me.GroupBox112.Controls.Add(Me.Label832)
        Me.GroupBox112.Controls.Add(Me.Label52)
        Me.GroupBox112.Controls.Add(Me.Label61)
        Me.GroupBox112.Controls.Add(Me.Label65)
        Me.GroupBox112.Controls.Add(Me.Label69)
        Me.GroupBox112.Controls.Add(Me.Label70)
        Me.GroupBox112.Controls.Add(Me.Label71)
        Me.GroupBox112.Controls.Add(Me.Label883)
        Me.GroupBox112.Controls.Add(Me.Label884)
        Me.GroupBox112.Controls.Add(Me.Label885)
        Me.GroupBox112.Controls.Add(Me.CheckBox76)
        Me.GroupBox112.Controls.Add(Me.Label886)
        Me.GroupBox112.Controls.Add(Me.CheckBox77)
        Me.GroupBox112.Controls.Add(Me.Label887)
        Me.GroupBox112.Controls.Add(Me.CheckBox78)
        Me.GroupBox112.Controls.Add(Me.Label888)
        Me.GroupBox112.Controls.Add(Me.CheckBox79)
        Me.GroupBox112.Controls.Add(Me.Label889)
        Me.GroupBox112.Controls.Add(Me.Label890)
        Me.GroupBox112.Controls.Add(Me.CheckBox80)
        Me.GroupBox112.Controls.Add(Me.Label891)
        Me.GroupBox112.Controls.Add(Me.CheckBox81)
        Me.GroupBox112.Controls.Add(Me.Label892)
        Me.GroupBox112.Controls.Add(Me.CheckBox82)
        Me.GroupBox112.Controls.Add(Me.Label893)
        Me.GroupBox112.Controls.Add(Me.CheckBox83)
        Me.GroupBox112.Controls.Add(Me.CheckBox84)
        Me.GroupBox112.Controls.Add(Me.CheckBox85)
        Me.GroupBox112.Controls.Add(Me.CheckBox86)
        Me.GroupBox112.Controls.Add(Me.CheckBox87)
        Me.GroupBox112.Controls.Add(Me.CheckBox88)
        Me.GroupBox112.Controls.Add(Me.CheckBox89)
        Me.GroupBox112.Controls.Add(Me.CheckBox90)
        Me.GroupBox112.Controls.Add(Me.CheckBox91)
        Me.GroupBox112.Controls.Add(Me.CheckBox92)
        Me.GroupBox112.Controls.Add(Me.CheckBox93)
        Me.GroupBox112.Controls.Add(Me.CheckBox94)
        Me.GroupBox112.Controls.Add(Me.CheckBox95)
        Me.GroupBox112.Location = New System.Drawing.Point(537, 100)
        Me.GroupBox112.Name = "GroupBox112"
        Me.GroupBox112.Size = New System.Drawing.Size(218, 504)
        Me.GroupBox112.TabIndex = 81
        Me.GroupBox112.TabStop = False
        Me.GroupBox112.Text = "Playing Style Cards"
        '
        'Label829
        '
        Me.Label829.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label829.Location = New System.Drawing.Point(183, 475)
        Me.Label829.Name = "Label829"
        Me.Label829.Size = New System.Drawing.Size(20, 20)
        Me.Label829.TabIndex = 126
        '
        'CheckBox74
        '
        Me.CheckBox74.AutoSize = True
        Me.CheckBox74.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox74.Location = New System.Drawing.Point(6, 477)
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.Size = New System.Drawing.Size(126, 17)
        Me.CheckBox74.TabIndex = 125
        Me.CheckBox74.Text = "P21 - Fox In The Box"
        Me.CheckBox74.UseVisualStyleBackColor = True
        '
        'Label830
        '
        Me.Label830.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label830.Location = New System.Drawing.Point(183, 452)
        Me.Label830.Name = "Label830"
        Me.Label830.Size = New System.Drawing.Size(20, 20)
        Me.Label830.TabIndex = 124
        '
        'Label831
        '
        Me.Label831.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label831.Location = New System.Drawing.Point(183, 429)
        Me.Label831.Name = "Label831"
        Me.Label831.Size = New System.Drawing.Size(20, 20)
        Me.Label831.TabIndex = 123
        '
        'Label832
        '
        Me.Label832.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label832.Location = New System.Drawing.Point(183, 406)
        Me.Label832.Name = "Label832"
        Me.Label832.Size = New System.Drawing.Size(20, 20)
        Me.Label832.TabIndex = 122
        '
        'Label52
        '
        Me.Label52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label52.Location = New System.Drawing.Point(183, 383)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(20, 20)
        Me.Label52.TabIndex = 121
        '
        'Label61
        '
        Me.Label61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label61.Location = New System.Drawing.Point(183, 291)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(20, 20)
        Me.Label61.TabIndex = 109
        '
        'Label65
        '
        Me.Label65.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label65.Location = New System.Drawing.Point(183, 360)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(20, 20)
        Me.Label65.TabIndex = 120
        '
        'Label69
        '
        Me.Label69.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label69.Location = New System.Drawing.Point(183, 268)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(20, 20)
        Me.Label69.TabIndex = 108
        '
        'Label70
        '
        Me.Label70.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label70.Location = New System.Drawing.Point(183, 337)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(20, 20)
        Me.Label70.TabIndex = 119
        '
        'Label71
        '
        Me.Label71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label71.Location = New System.Drawing.Point(183, 245)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(20, 20)
        Me.Label71.TabIndex = 107
        '
        'Label883
        '
        Me.Label883.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label883.Location = New System.Drawing.Point(183, 222)
        Me.Label883.Name = "Label883"
        Me.Label883.Size = New System.Drawing.Size(20, 20)
        Me.Label883.TabIndex = 106
        '
        'Label884
        '
        Me.Label884.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label884.Location = New System.Drawing.Point(183, 314)
        Me.Label884.Name = "Label884"
        Me.Label884.Size = New System.Drawing.Size(20, 20)
        Me.Label884.TabIndex = 118
        '
        'Label885
        '
        Me.Label885.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label885.Location = New System.Drawing.Point(183, 199)
        Me.Label885.Name = "Label885"
        Me.Label885.Size = New System.Drawing.Size(20, 20)
        Me.Label885.TabIndex = 105
        '
        'CheckBox76
        '
        Me.CheckBox76.AutoSize = True
        Me.CheckBox76.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox76.Location = New System.Drawing.Point(6, 455)
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.Size = New System.Drawing.Size(96, 17)
        Me.CheckBox76.TabIndex = 117
        Me.CheckBox76.Text = "P20 - Talisman"
        Me.CheckBox76.UseVisualStyleBackColor = True
        '
        'Label886
        '
        Me.Label886.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label886.Location = New System.Drawing.Point(183, 176)
        Me.Label886.Name = "Label886"
        Me.Label886.Size = New System.Drawing.Size(20, 20)
        Me.Label886.TabIndex = 104
        '
        'CheckBox77
        '
        Me.CheckBox77.AutoSize = True
        Me.CheckBox77.ImeMode = System.Windows.Forms.ImeMode.NoControl
    End Sub
End Class
