Partial Class FIFAtoPES
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.GroupBox13.Controls.Add(Me.LabelDirtiness)
        Me.GroupBox13.Controls.Add(Me.TextBoxInjuryProness)
        Me.GroupBox13.Controls.Add(Me.LabelImpMaths)
        Me.GroupBox13.Controls.Add(Me.TextBoxVersatility)
        Me.GroupBox13.Controls.Add(Me.LabelInjuryProness)
        Me.GroupBox13.Controls.Add(Me.LabelVersatility)
        Me.GroupBox13.Location = New System.Drawing.Point(301, 395)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(142, 129)
        Me.GroupBox13.TabIndex = 67
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Hidden Attributes"
        '
        'TextBoxConsistency
        '
        Me.TextBoxConsistency.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxConsistency.Location = New System.Drawing.Point(89, 14)
        Me.TextBoxConsistency.Name = "TextBoxConsistency"
        Me.TextBoxConsistency.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxConsistency.TabIndex = 108
        Me.TextBoxConsistency.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDirtiness
        '
        Me.TextBoxDirtiness.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDirtiness.Location = New System.Drawing.Point(89, 36)
        Me.TextBoxDirtiness.Name = "TextBoxDirtiness"
        Me.TextBoxDirtiness.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxDirtiness.TabIndex = 107
        Me.TextBoxDirtiness.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelConsistency
        '
        Me.LabelConsistency.AutoSize = True
        Me.LabelConsistency.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelConsistency.Location = New System.Drawing.Point(6, 17)
        Me.LabelConsistency.Name = "LabelConsistency"
        Me.LabelConsistency.Size = New System.Drawing.Size(64, 13)
        Me.LabelConsistency.TabIndex = 25
        Me.LabelConsistency.Text = "Consistency"
        '
        'TextBoxImportantMatch
        '
        Me.TextBoxImportantMatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxImportantMatch.Location = New System.Drawing.Point(89, 58)
        Me.TextBoxImportantMatch.Name = "TextBoxImportantMatch"
        Me.TextBoxImportantMatch.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxImportantMatch.TabIndex = 106
        Me.TextBoxImportantMatch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelDirtiness
        '
        Me.LabelDirtiness.AutoSize = True
        Me.LabelDirtiness.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelDirtiness.Location = New System.Drawing.Point(6, 39)
        Me.LabelDirtiness.Name = "LabelDirtiness"
        Me.LabelDirtiness.Size = New System.Drawing.Size(47, 13)
        Me.LabelDirtiness.TabIndex = 27
        Me.LabelDirtiness.Text = "Dirtiness"
        '
        'TextBoxInjuryProness
        '
        Me.TextBoxInjuryProness.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxInjuryProness.Location = New System.Drawing.Point(89, 80)
        Me.TextBoxInjuryProness.Name = "TextBoxInjuryProness"
        Me.TextBoxInjuryProness.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxInjuryProness.TabIndex = 105
        Me.TextBoxInjuryProness.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelImpMaths
        '
        Me.LabelImpMaths.AutoSize = True
        Me.LabelImpMaths.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelImpMaths.Location = New System.Drawing.Point(6, 61)
        Me.LabelImpMaths.Name = "LabelImpMaths"
        Me.LabelImpMaths.Size = New System.Drawing.Size(65, 13)
        Me.LabelImpMaths.TabIndex = 29
        Me.LabelImpMaths.Text = "Imp. Matchs"
        '
        'TextBoxVersatility
        '
        Me.TextBoxVersatility.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVersatility.Location = New System.Drawing.Point(89, 103)
        Me.TextBoxVersatility.Name = "TextBoxVersatility"
        Me.TextBoxVersatility.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxVersatility.TabIndex = 104
        Me.TextBoxVersatility.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelInjuryProness
        '
        Me.LabelInjuryProness.AutoSize = True
        Me.LabelInjuryProness.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelInjuryProness.Location = New System.Drawing.Point(6, 83)
        Me.LabelInjuryProness.Name = "LabelInjuryProness"
        Me.LabelInjuryProness.Size = New System.Drawing.Size(73, 13)
        Me.LabelInjuryProness.TabIndex = 31
        Me.LabelInjuryProness.Text = "Injury Proness"
        '
        'LabelVersatility
        '
        Me.LabelVersatility.AutoSize = True
        Me.LabelVersatility.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelVersatility.Location = New System.Drawing.Point(6, 106)
        Me.LabelVersatility.Name = "LabelVersatility"
        Me.LabelVersatility.Size = New System.Drawing.Size(51, 13)
        Me.LabelVersatility.TabIndex = 33
        Me.LabelVersatility.Text = "Versatility"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.TextBoxRushingOut)
        Me.GroupBox12.Controls.Add(Me.TextBoxTendencyPunch)
        Me.GroupBox12.Controls.Add(Me.LabelRushingOut)
        Me.GroupBox12.Controls.Add(Me.TextBoxThrowing)
        Me.GroupBox12.Controls.Add(Me.LabelTendencyToPunch)
        Me.GroupBox12.Controls.Add(Me.LabelThrowing)
        Me.GroupBox12.Controls.Add(Me.TextBoxAerialAbility)
        Me.GroupBox12.Controls.Add(Me.TextBoxCommandofAera)
        Me.GroupBox12.Controls.Add(Me.LabelAerialAbility)
        Me.GroupBox12.Controls.Add(Me.TextBoxCommunication)
        Me.GroupBox12.Controls.Add(Me.LabelCommandOfAera)
        Me.GroupBox12.Controls.Add(Me.TextBoxEccentricity)
        Me.GroupBox12.Controls.Add(Me.LabelCommunication)
        Me.GroupBox12.Controls.Add(Me.TextBoxHandling)
        Me.GroupBox12.Controls.Add(Me.LabelEccentricity)
        Me.GroupBox12.Controls.Add(Me.TextBoxKicking)
        Me.GroupBox12.Controls.Add(Me.LabelHandling)
        Me.GroupBox12.Controls.Add(Me.TextBoxOneonOnes)
        Me.GroupBox12.Controls.Add(Me.LabelKicking)
        Me.GroupBox12.Controls.Add(Me.TextBoxReflexes)
        Me.GroupBox12.Controls.Add(Me.LabelOneonOnes)
        Me.GroupBox12.Controls.Add(Me.LabelReflexes)
        Me.GroupBox12.Location = New System.Drawing.Point(449, 262)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(161, 262)
        Me.GroupBox12.TabIndex = 66
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "GK Attributes"
        '
        'TextBoxRushingOut
        '
        Me.TextBoxRushingOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRushingOut.Location = New System.Drawing.Point(111, 191)
        Me.TextBoxRushingOut.Name = "TextBoxRushingOut"
        Me.TextBoxRushingOut.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxRushingOut.TabIndex = 114
        Me.TextBoxRushingOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxTendencyPunch
        '
        Me.TextBoxTendencyPunch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTendencyPunch.Location = New System.Drawing.Point(111, 213)
        Me.TextBoxTendencyPunch.Name = "TextBoxTendencyPunch"
        Me.TextBoxTendencyPunch.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxTendencyPunch.TabIndex = 113
        Me.TextBoxTendencyPunch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelRushingOut
        '
        Me.LabelRushingOut.AutoSize = True
        Me.LabelRushingOut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelRushingOut.Location = New System.Drawing.Point(6, 194)
        Me.LabelRushingOut.Name = "LabelRushingOut"
        Me.LabelRushingOut.Size = New System.Drawing.Size(66, 13)
        Me.LabelRushingOut.TabIndex = 109
        Me.LabelRushingOut.Text = "Rushing Out"
        '
        'TextBoxThrowing
        '
        Me.TextBoxThrowing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxThrowing.Location = New System.Drawing.Point(111, 235)
        Me.TextBoxThrowing.Name = "TextBoxThrowing"
        Me.TextBoxThrowing.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxThrowing.TabIndex = 112
        Me.TextBoxThrowing.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTendencyToPunch
        '
        Me.LabelTendencyToPunch.AutoSize = True
        Me.LabelTendencyToPunch.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelTendencyToPunch.Location = New System.Drawing.Point(6, 216)
        Me.LabelTendencyToPunch.Name = "LabelTendencyToPunch"
        Me.LabelTendencyToPunch.Size = New System.Drawing.Size(101, 13)
        Me.LabelTendencyToPunch.TabIndex = 110
        Me.LabelTendencyToPunch.Text = "Tendency to Punch"
        '
        'LabelThrowing
        '
        Me.LabelThrowing.AutoSize = True
        Me.LabelThrowing.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelThrowing.Location = New System.Drawing.Point(6, 238)
        Me.LabelThrowing.Name = "LabelThrowing"
        Me.LabelThrowing.Size = New System.Drawing.Size(51, 13)
        Me.LabelThrowing.TabIndex = 111
        Me.LabelThrowing.Text = "Throwing"
        '
        'TextBoxAerialAbility
        '
        Me.TextBoxAerialAbility.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAerialAbility.Location = New System.Drawing.Point(111, 15)
        Me.TextBoxAerialAbility.Name = "TextBoxAerialAbility"
        Me.TextBoxAerialAbility.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxAerialAbility.TabIndex = 108
        Me.TextBoxAerialAbility.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxCommandofAera
        '
        Me.TextBoxCommandofAera.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCommandofAera.Location = New System.Drawing.Point(111, 37)
        Me.TextBoxCommandofAera.Name = "TextBoxCommandofAera"
        Me.TextBoxCommandofAera.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxCommandofAera.TabIndex = 107
        Me.TextBoxCommandofAera.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelAerialAbility
        '
        Me.LabelAerialAbility.AutoSize = True
        Me.LabelAerialAbility.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelAerialAbility.Location = New System.Drawing.Point(6, 18)
        Me.LabelAerialAbility.Name = "LabelAerialAbility"
        Me.LabelAerialAbility.Size = New System.Drawing.Size(63, 13)
        Me.LabelAerialAbility.TabIndex = 25
        Me.LabelAerialAbility.Text = "Aerial Ability"
        '
        'TextBoxCommunication
        '
        Me.TextBoxCommunication.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCommunication.Location = New System.Drawing.Point(111, 59)
        Me.TextBoxCommunication.Name = "TextBoxCommunication"
        Me.TextBoxCommunication.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxCommunication.TabIndex = 106
        Me.TextBoxCommunication.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelCommandOfAera
        '
        Me.LabelCommandOfAera.AutoSize = True
        Me.LabelCommandOfAera.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelCommandOfAera.Location = New System.Drawing.Point(6, 40)
        Me.LabelCommandOfAera.Name = "LabelCommandOfAera"
        Me.LabelCommandOfAera.Size = New System.Drawing.Size(93, 13)
        Me.LabelCommandOfAera.TabIndex = 27
        Me.LabelCommandOfAera.Text = "Command Of Aera"
        '
        'TextBoxEccentricity
        '
        Me.TextBoxEccentricity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEccentricity.Location = New System.Drawing.Point(111, 81)
        Me.TextBoxEccentricity.Name = "TextBoxEccentricity"
        Me.TextBoxEccentricity.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxEccentricity.TabIndex = 105
        Me.TextBoxEccentricity.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelCommunication
        '
        Me.LabelCommunication.AutoSize = True
        Me.LabelCommunication.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelCommunication.Location = New System.Drawing.Point(6, 62)
        Me.LabelCommunication.Name = "LabelCommunication"
        Me.LabelCommunication.Size = New System.Drawing.Size(79, 13)
        Me.LabelCommunication.TabIndex = 29
        Me.LabelCommunication.Text = "Communication"
        '
        'TextBoxHandling
        '
        Me.TextBoxHandling.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxHandling.Location = New System.Drawing.Point(111, 103)
        Me.TextBoxHandling.Name = "TextBoxHandling"
        Me.TextBoxHandling.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxHandling.TabIndex = 104
        Me.TextBoxHandling.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelEccentricity
        '
        Me.LabelEccentricity.AutoSize = True
        Me.LabelEccentricity.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelEccentricity.Location = New System.Drawing.Point(6, 84)
        Me.LabelEccentricity.Name = "LabelEccentricity"
        Me.LabelEccentricity.Size = New System.Drawing.Size(62, 13)
        Me.LabelEccentricity.TabIndex = 31
        Me.LabelEccentricity.Text = "Eccentricity"
        '
        'TextBoxKicking
        '
        Me.TextBoxKicking.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxKicking.Location = New System.Drawing.Point(111, 125)
        Me.TextBoxKicking.Name = "TextBoxKicking"
        Me.TextBoxKicking.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxKicking.TabIndex = 103
        Me.TextBoxKicking.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelHandling
        '
        Me.LabelHandling.AutoSize = True
        Me.LabelHandling.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelHandling.Location = New System.Drawing.Point(6, 106)
        Me.LabelHandling.Name = "LabelHandling"
        Me.LabelHandling.Size = New System.Drawing.Size(49, 13)
        Me.LabelHandling.TabIndex = 33
        Me.LabelHandling.Text = "Handling"
        '
        'TextBoxOneonOnes
        '
        Me.TextBoxOneonOnes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOneonOnes.Location = New System.Drawing.Point(111, 147)
        Me.TextBoxOneonOnes.Name = "TextBoxOneonOnes"
        Me.TextBoxOneonOnes.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxOneonOnes.TabIndex = 102
        Me.TextBoxOneonOnes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelKicking
        '
        Me.LabelKicking.AutoSize = True
        Me.LabelKicking.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelKicking.Location = New System.Drawing.Point(6, 128)
        Me.LabelKicking.Name = "LabelKicking"
        Me.LabelKicking.Size = New System.Drawing.Size(42, 13)
        Me.LabelKicking.TabIndex = 35
        Me.LabelKicking.Text = "Kicking"
        '
        'TextBoxReflexes
        '
        Me.TextBoxReflexes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxReflexes.Location = New System.Drawing.Point(111, 169)
        Me.TextBoxReflexes.Name = "TextBoxReflexes"
        Me.TextBoxReflexes.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxReflexes.TabIndex = 101
        Me.TextBoxReflexes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelOneonOnes
        '
        Me.LabelOneonOnes.AutoSize = True
        Me.LabelOneonOnes.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelOneonOnes.Location = New System.Drawing.Point(6, 150)
        Me.LabelOneonOnes.Name = "LabelOneonOnes"
        Me.LabelOneonOnes.Size = New System.Drawing.Size(70, 13)
        Me.LabelOneonOnes.TabIndex = 37
        Me.LabelOneonOnes.Text = "One on Ones"
        '
        'LabelReflexes
        '
        Me.LabelReflexes.AutoSize = True
        Me.LabelReflexes.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelReflexes.Location = New System.Drawing.Point(6, 172)
        Me.LabelReflexes.Name = "LabelReflexes"
        Me.LabelReflexes.Size = New System.Drawing.Size(48, 13)
        Me.LabelReflexes.TabIndex = 39
        Me.LabelReflexes.Text = "Reflexes"
        '
        'BtnLoadFMDatabase903
        '
        Me.BtnLoadFMDatabase903.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLoadFMDatabase903.Location = New System.Drawing.Point(302, 616)
        Me.BtnLoadFMDatabase903.Name = "BtnLoadFMDatabase903"
        Me.BtnLoadFMDatabase903.Size = New System.Drawing.Size(208, 34)
        Me.BtnLoadFMDatabase903.TabIndex = 66
        Me.BtnLoadFMDatabase903.Text = "Load FIFA Database"
        Me.BtnLoadFMDatabase903.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TextBox1)
        Me.GroupBox7.Controls.Add(Me.BtnLoadFMDatabase902)
        Me.GroupBox7.Controls.Add(Me.ButtonImportPlayer)
        Me.GroupBox7.Controls.Add(Me.ButtonImportTeam)
        Me.GroupBox7.Controls.Add(Me.ButtonUpdateStats)
        Me.GroupBox7.Controls.Add(Me.ProgressBar1)
        Me.GroupBox7.Controls.Add(Me.BtnLoadFMDatabase903)
        Me.GroupBox7.Controls.Add(Me.GroupBox107)
        Me.GroupBox7.Controls.Add(Me.GroupBox10)
        Me.GroupBox7.Controls.Add(Me.GroupBox8)
        Me.GroupBox7.Controls.Add(Me.GroupBox9)
        Me.GroupBox7.Location = New System.Drawing.Point(634, 12)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(517, 782)
        Me.GroupBox7.TabIndex = 67
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "PES 2010 Stats converted"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextBox1.Location = New System.Drawing.Point(6, 756)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(289, 20)
        Me.TextBox1.TabIndex = 96
        '
        'BtnLoadFMDatabase902
        '
        Me.BtnLoadFMDatabase902.Enabled = False
        Me.BtnLoadFMDatabase902.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLoadFMDatabase902.Location = New System.Drawing.Point(301, 577)
        Me.BtnLoadFMDatabase902.Name = "BtnLoadFMDatabase902"
        Me.BtnLoadFMDatabase902.Size = New System.Drawing.Size(208, 34)
        Me.BtnLoadFMDatabase902.TabIndex = 76
        Me.BtnLoadFMDatabase902.Text = "Load FM09 Database 9.0.2"
        Me.BtnLoadFMDatabase902.UseVisualStyleBackColor = True
        '
        'ButtonImportPlayer
        '
        Me.ButtonImportPlayer.Location = New System.Drawing.Point(301, 685)
        Me.ButtonImportPlayer.Name = "ButtonImportPlayer"
        Me.ButtonImportPlayer.Size = New System.Drawing.Size(95, 23)
        Me.ButtonImportPlayer.TabIndex = 75
        Me.ButtonImportPlayer.Text = "Import Player"
        Me.ButtonImportPlayer.UseVisualStyleBackColor = True
        '
        'ButtonImportTeam
        '
        Me.ButtonImportTeam.Location = New System.Drawing.Point(414, 656)
        Me.ButtonImportTeam.Name = "ButtonImportTeam"
        Me.ButtonImportTeam.Size = New System.Drawing.Size(95, 23)
        Me.ButtonImportTeam.TabIndex = 74
        Me.ButtonImportTeam.Text = "Import Team"
        Me.ButtonImportTeam.UseVisualStyleBackColor = True
        '
        'ButtonUpdateStats
        '
        Me.ButtonUpdateStats.Location = New System.Drawing.Point(301, 656)
        Me.ButtonUpdateStats.Name = "ButtonUpdateStats"
        Me.ButtonUpdateStats.Size = New System.Drawing.Size(95, 23)
        Me.ButtonUpdateStats.TabIndex = 73
        Me.ButtonUpdateStats.Text = "Update Stats"
        Me.ButtonUpdateStats.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(305, 755)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(209, 23)
        Me.ProgressBar1.TabIndex = 72
        '
        'GroupBox107
        '
        Me.GroupBox107.Controls.Add(Me.ComboCotePref)
        Me.GroupBox107.Controls.Add(Me.PictureBoxPos)
        Me.GroupBox107.Controls.Add(Me.ComboPosEnreg)
        Me.GroupBox107.Controls.Add(Me.Label1)
        Me.GroupBox107.Controls.Add(Me.Label660)
        Me.GroupBox107.Controls.Add(Me.CheckBoxSMF)
        Me.GroupBox107.Controls.Add(Me.CheckBoxCF)
        Me.GroupBox107.Controls.Add(Me.CheckBoxSB)
        Me.GroupBox107.Controls.Add(Me.CheckBoxSS)
        Me.GroupBox107.Controls.Add(Me.CheckBoxCMF)
        Me.GroupBox107.Controls.Add(Me.CheckBoxCB)
        Me.GroupBox107.Controls.Add(Me.CheckBoxWB)
        Me.GroupBox107.Controls.Add(Me.CheckBoxWF)
        Me.GroupBox107.Controls.Add(Me.CheckBoxCWP)
        Me.GroupBox107.Controls.Add(Me.CheckBoxAMF)
        Me.GroupBox107.Controls.Add(Me.CheckBoxDMF)
        Me.GroupBox107.Controls.Add(Me.CheckBoxGK)
        Me.GroupBox107.Controls.Add(Me.Label661)
        Me.GroupBox107.Location = New System.Drawing.Point(6, 199)
        Me.GroupBox107.Name = "GroupBox107"
        Me.GroupBox107.Size = New System.Drawing.Size(240, 165)
        Me.GroupBox107.TabIndex = 69
        Me.GroupBox107.TabStop = False
        Me.GroupBox107.Text = "Position"
        '
        'ComboCotePref
        '
        Me.ComboCotePref.FormattingEnabled = True
        Me.ComboCotePref.Items.AddRange(New Object() {"Right", "Left", "Both", "N/A"})
        Me.ComboCotePref.Location = New System.Drawing.Point(97, 42)
        Me.ComboCotePref.Name = "ComboCotePref"
        Me.ComboCotePref.Size = New System.Drawing.Size(137, 21)
        Me.ComboCotePref.TabIndex = 151
        '
        'PictureBoxPos
        '
        Me.PictureBoxPos.Location = New System.Drawing.Point(129, 15)
        Me.PictureBoxPos.Name = "PictureBoxPos"
        Me.PictureBoxPos.Size = New System.Drawing.Size(35, 21)
        Me.PictureBoxPos.TabIndex = 150
        Me.PictureBoxPos.TabStop = False
        '
        'ComboPosEnreg
        '
        Me.ComboPosEnreg.FormattingEnabled = True
        Me.ComboPosEnreg.Items.AddRange(New Object() {"GK", "SWP", "CB", "SB", "DMF", "WB", "CMF", "SMF", "AMF", "WF", "SS", "CF"})
        Me.ComboPosEnreg.Location = New System.Drawing.Point(170, 15)
        Me.ComboPosEnreg.Name = "ComboPosEnreg"
        Me.ComboPosEnreg.Size = New System.Drawing.Size(64, 21)
        Me.ComboPosEnreg.TabIndex = 149
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(6, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 13)
        Me.Label1.TabIndex = 115
        Me.Label1.Text = "Favoured Side"
        '
        'Label660
        '
        Me.Label660.AutoSize = True
        Me.Label660.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label660.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label660.Location = New System.Drawing.Point(6, 69)
        Me.Label660.Name = "Label660"
        Me.Label660.Size = New System.Drawing.Size(76, 13)
        Me.Label660.TabIndex = 148
        Me.Label660.Text = "2nd Positions :"
        '
        'CheckBoxSMF
        '
        Me.CheckBoxSMF.AutoSize = True
        Me.CheckBoxSMF.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxSMF.Location = New System.Drawing.Point(189, 117)
        Me.CheckBoxSMF.Name = "CheckBoxSMF"
        Me.CheckBoxSMF.Size = New System.Drawing.Size(48, 17)
        Me.CheckBoxSMF.TabIndex = 147
        Me.CheckBoxSMF.Text = "SMF"
        Me.CheckBoxSMF.UseVisualStyleBackColor = True
        '
        'CheckBoxCF
        '
        Me.CheckBoxCF.AutoSize = True
        Me.CheckBoxCF.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxCF.Location = New System.Drawing.Point(189, 144)
        Me.CheckBoxCF.Name = "CheckBoxCF"
        Me.CheckBoxCF.Size = New System.Drawing.Size(39, 17)
        Me.CheckBoxCF.TabIndex = 146
        Me.CheckBoxCF.Text = "CF"
        Me.CheckBoxCF.UseVisualStyleBackColor = True
        '
        'CheckBoxSB
        '
        Me.CheckBoxSB.AutoSize = True
        Me.CheckBoxSB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxSB.Location = New System.Drawing.Point(189, 90)
        Me.CheckBoxSB.Name = "CheckBoxSB"
        Me.CheckBoxSB.Size = New System.Drawing.Size(40, 17)
        Me.CheckBoxSB.TabIndex = 145
        Me.CheckBoxSB.Text = "SB"
        Me.CheckBoxSB.UseVisualStyleBackColor = True
        '
        'CheckBoxSS
        '
        Me.CheckBoxSS.AutoSize = True
        Me.CheckBoxSS.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxSS.Location = New System.Drawing.Point(129, 144)
        Me.CheckBoxSS.Name = "CheckBoxSS"
        Me.CheckBoxSS.Size = New System.Drawing.Size(40, 17)
        Me.CheckBoxSS.TabIndex = 144
        Me.CheckBoxSS.Text = "SS"
        Me.CheckBoxSS.UseVisualStyleBackColor = True
        '
        'CheckBoxCMF
        '
        Me.CheckBoxCMF.AutoSize = True
        Me.CheckBoxCMF.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxCMF.Location = New System.Drawing.Point(129, 117)
        Me.CheckBoxCMF.Name = "CheckBoxCMF"
        Me.CheckBoxCMF.Size = New System.Drawing.Size(48, 17)
        Me.CheckBoxCMF.TabIndex = 143
        Me.CheckBoxCMF.Text = "CMF"
        Me.CheckBoxCMF.UseVisualStyleBackColor = True
        '
        'CheckBoxCB
        '
        Me.CheckBoxCB.AutoSize = True
        Me.CheckBoxCB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxCB.Location = New System.Drawing.Point(129, 90)
        Me.CheckBoxCB.Name = "CheckBoxCB"
        Me.CheckBoxCB.Size = New System.Drawing.Size(40, 17)
        Me.CheckBoxCB.TabIndex = 142
        Me.CheckBoxCB.Text = "CB"
        Me.CheckBoxCB.UseVisualStyleBackColor = True
        '
        'CheckBoxWB
        '
        Me.CheckBoxWB.AutoSize = True
        Me.CheckBoxWB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxWB.Location = New System.Drawing.Point(69, 117)
        Me.CheckBoxWB.Name = "CheckBoxWB"
        Me.CheckBoxWB.Size = New System.Drawing.Size(44, 17)
        Me.CheckBoxWB.TabIndex = 141
        Me.CheckBoxWB.Text = "WB"
        Me.CheckBoxWB.UseVisualStyleBackColor = True
        '
        'CheckBoxWF
        '
        Me.CheckBoxWF.AutoSize = True
        Me.CheckBoxWF.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxWF.Location = New System.Drawing.Point(69, 144)
        Me.CheckBoxWF.Name = "CheckBoxWF"
        Me.CheckBoxWF.Size = New System.Drawing.Size(43, 17)
        Me.CheckBoxWF.TabIndex = 140
        Me.CheckBoxWF.Text = "WF"
        Me.CheckBoxWF.UseVisualStyleBackColor = True
        '
        'CheckBoxCWP
        '
        Me.CheckBoxCWP.AutoSize = True
        Me.CheckBoxCWP.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxCWP.Location = New System.Drawing.Point(69, 90)
        Me.CheckBoxCWP.Name = "CheckBoxCWP"
        Me.CheckBoxCWP.Size = New System.Drawing.Size(51, 17)
        Me.CheckBoxCWP.TabIndex = 139
        Me.CheckBoxCWP.Text = "CWP"
        Me.CheckBoxCWP.UseVisualStyleBackColor = True
        '
        'CheckBoxAMF
        '
        Me.CheckBoxAMF.AutoSize = True
        Me.CheckBoxAMF.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxAMF.Location = New System.Drawing.Point(9, 144)
        Me.CheckBoxAMF.Name = "CheckBoxAMF"
        Me.CheckBoxAMF.Size = New System.Drawing.Size(48, 17)
        Me.CheckBoxAMF.TabIndex = 138
        Me.CheckBoxAMF.Text = "AMF"
        Me.CheckBoxAMF.UseVisualStyleBackColor = True
        '
        'CheckBoxDMF
        '
        Me.CheckBoxDMF.AutoSize = True
        Me.CheckBoxDMF.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxDMF.Location = New System.Drawing.Point(9, 117)
        Me.CheckBoxDMF.Name = "CheckBoxDMF"
        Me.CheckBoxDMF.Size = New System.Drawing.Size(49, 17)
        Me.CheckBoxDMF.TabIndex = 137
        Me.CheckBoxDMF.Text = "DMF"
        Me.CheckBoxDMF.UseVisualStyleBackColor = True
        '
        'CheckBoxGK
        '
        Me.CheckBoxGK.AutoSize = True
        Me.CheckBoxGK.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxGK.Location = New System.Drawing.Point(9, 90)
        Me.CheckBoxGK.Name = "CheckBoxGK"
        Me.CheckBoxGK.Size = New System.Drawing.Size(41, 17)
        Me.CheckBoxGK.TabIndex = 136
        Me.CheckBoxGK.Text = "GK"
        Me.CheckBoxGK.UseVisualStyleBackColor = True
        '
        'Label661
        '
        Me.Label661.AutoSize = True
        Me.Label661.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label661.Location = New System.Drawing.Point(6, 18)
        Me.Label661.Name = "Label661"
        Me.Label661.Size = New System.Drawing.Size(98, 13)
        Me.Label661.TabIndex = 84
        Me.Label661.Text = "Registered Position"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.NUDTaille)
        Me.GroupBox10.Controls.Add(Me.NUDPoids)
        Me.GroupBox10.Controls.Add(Me.NUDAge)
        Me.GroupBox10.Controls.Add(Me.ComboFreqBles)
        Me.GroupBox10.Controls.Add(Me.Label3)
        Me.GroupBox10.Controls.Add(Me.ComboPiedFort)
        Me.GroupBox10.Controls.Add(Me.Label5)
        Me.GroupBox10.Controls.Add(Me.ComboNation)
        Me.GroupBox10.Controls.Add(Me.Label44)
        Me.GroupBox10.Controls.Add(Me.Label46)
        Me.GroupBox10.Controls.Add(Me.Label47)
        Me.GroupBox10.Controls.Add(Me.TextNom)
        Me.GroupBox10.Controls.Add(Me.Label48)
        Me.GroupBox10.Controls.Add(Me.Label49)
        Me.GroupBox10.Controls.Add(Me.Label63)
        Me.GroupBox10.Controls.Add(Me.Label64)
        Me.GroupBox10.Controls.Add(Me.Label66)
        Me.GroupBox10.Controls.Add(Me.NUDEndu)
        Me.GroupBox10.Controls.Add(Me.NUDFrPiedFai)
        Me.GroupBox10.Controls.Add(Me.NUDPrecPiedFai)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(289, 174)
        Me.GroupBox10.TabIndex = 28
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Player Infos"
        '
        'NUDTaille
        '
        Me.NUDTaille.Location = New System.Drawing.Point(78, 95)
        Me.NUDTaille.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NUDTaille.Name = "NUDTaille"
        Me.NUDTaille.Size = New System.Drawing.Size(57, 20)
        Me.NUDTaille.TabIndex = 100
        Me.NUDTaille.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDPoids
        '
        Me.NUDPoids.Location = New System.Drawing.Point(78, 121)
        Me.NUDPoids.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NUDPoids.Name = "NUDPoids"
        Me.NUDPoids.Size = New System.Drawing.Size(57, 20)
        Me.NUDPoids.TabIndex = 101
        Me.NUDPoids.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDAge
        '
        Me.NUDAge.Location = New System.Drawing.Point(78, 69)
        Me.NUDAge.Name = "NUDAge"
        Me.NUDAge.Size = New System.Drawing.Size(57, 20)
        Me.NUDAge.TabIndex = 99
        Me.NUDAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboFreqBles
        '
        Me.ComboFreqBles.FormattingEnabled = True
        Me.ComboFreqBles.Items.AddRange(New Object() {"A", "B", "C"})
        Me.ComboFreqBles.Location = New System.Drawing.Point(234, 148)
        Me.ComboFreqBles.Name = "ComboFreqBles"
        Me.ComboFreqBles.Size = New System.Drawing.Size(49, 21)
        Me.ComboFreqBles.TabIndex = 103
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(196, 151)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 13)
        Me.Label3.TabIndex = 113
        Me.Label3.Text = "Injury"
        '
        'ComboPiedFort
        '
        Me.ComboPiedFort.FormattingEnabled = True
        Me.ComboPiedFort.Items.AddRange(New Object() {"Right", "Left"})
        Me.ComboPiedFort.Location = New System.Drawing.Point(78, 147)
        Me.ComboPiedFort.Name = "ComboPiedFort"
        Me.ComboPiedFort.Size = New System.Drawing.Size(90, 21)
        Me.ComboPiedFort.TabIndex = 102
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(5, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 13)
        Me.Label5.TabIndex = 112
        Me.Label5.Text = "Stronger Foot"
        '
        'ComboNation
        '
        Me.ComboNation.FormattingEnabled = True
        Me.ComboNation.Items.AddRange(New Object() {"IRELAND", "NORTHERN IRELAND", "SCOTLAND", "WALES", "ENGLAND", "PORTUGAL", "SPAIN", "FRANCE", "BELGIUM", "NETHERLANDS", "SWITZERLAND", "ITALY", "CZECH", "GERMANY", "DENMARK", "NORWAY", "SWEDEN", "FINLAND", "POLAND", "SLOVAKIA", "AUSTRIA", "HUNGARY", "SLOVENIA", "CROATIA", "ROMANIA", "BULGARIA", "GREECE", "TURKEY", "UKRAINE", "RUSSIA", "MOROCCO", "TUNISIA", "EGYPT", "NIGERIA", "CAMEROON", "SOUTH AFRICA", "SENEGAL", "UNITED STATES", "MEXICO", "COSTA RICA", "HONDURAS", "COLOMBIA", "BRAZIL", "PERU", "CHILE", "PARAGUAY", "URUGUAY", "ARGENTINA", "ECUADOR", "JAPAN", "SOUTH KOREA", "CHINA", "IRAN", "SAUDI ARABIA", "AUSTRALIA", "BAHRAIN", "IRAQ", "NORTH KOREA", "KUWAIT", "OMAN", "QATAR", "SYRIA", "THAILAND", "UAE", "ANGOLA", "COTE D'IVOIRE", "GHANA", "GUINEA", "MALI", "CANADA", "TRINIDAD AND TOBAGO", "BOLIVIA", "VENEZUELA", "ISRAEL", "UZBEKISTAN", "SERBIA", "JAMAICA", "LATVIA", "INDONESIA", "MALAYSIA", "VIET NAM", "ALGERIA", "BENIN", "BURKINA FASO", "BURUNDI", "CAPE VERDE", "CHAD", "DR CONGO", "EQUATORIAL GUINEA", "GABON", "GAMBIA", "GUINEA-BISSAU", "KENYA", "LIBERIA", "LIBYA", "MOZAMBIQUE", "RWANDA", "SIERRA LEONE", "TOGO", "ZAMBIA", "ZIMBABWE", "CONGO", "GRENADA", "GUADELOUPE", "HAITI", "MARTINIQUE", "NETHERLANDS ANTILLES", "PANAMA", "NEW ZEALAND", "PAPUA NEW GUINEA", "SOLOMON ISLANDS", "ALBANIA", "ANDORRA", "ARMENIA", "AZERBAIJAN", "BELARUS", "BOSNIA AND HERZEGOVINA", "CYPRUS", "ESTONIA", "FAROE ISLANDS", "GEORGIA", "ICELAND", "KAZAKHSTAN", "LIECHTENSTEIN", "LITHUANIA", "LUXEMBOURG", "MACEDONIA", "MALTA", "MOLDOVA", "SAN MARINO", "NATION FREE", "MONTENEGRO"})
        Me.ComboNation.Location = New System.Drawing.Point(78, 42)
        Me.ComboNation.Name = "ComboNation"
        Me.ComboNation.Size = New System.Drawing.Size(205, 21)
        Me.ComboNation.TabIndex = 98
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label44.Location = New System.Drawing.Point(6, 45)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(56, 13)
        Me.Label44.TabIndex = 109
        Me.Label44.Text = "Nationality"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label46.Location = New System.Drawing.Point(7, 123)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(41, 13)
        Me.Label46.TabIndex = 107
        Me.Label46.Text = "Weight"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label47.Location = New System.Drawing.Point(6, 20)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(35, 13)
        Me.Label47.TabIndex = 106
        Me.Label47.Text = "Name"
        '
        'TextNom
        '
        Me.TextNom.Location = New System.Drawing.Point(78, 16)
        Me.TextNom.Name = "TextNom"
        Me.TextNom.Size = New System.Drawing.Size(205, 20)
        Me.TextNom.TabIndex = 93
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label48.Location = New System.Drawing.Point(8, 97)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(38, 13)
        Me.Label48.TabIndex = 105
        Me.Label48.Text = "Height"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(8, 71)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(26, 13)
        Me.Label49.TabIndex = 104
        Me.Label49.Text = "Age"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label63.Location = New System.Drawing.Point(139, 99)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(85, 13)
        Me.Label63.TabIndex = 92
        Me.Label63.Text = "Weak Foot Acc."
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label64.Location = New System.Drawing.Point(139, 73)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(89, 13)
        Me.Label64.TabIndex = 91
        Me.Label64.Text = "Condition/Fitness"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label66.Location = New System.Drawing.Point(139, 125)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(87, 13)
        Me.Label66.TabIndex = 90
        Me.Label66.Text = "Weak Foot Freq."
        '
        'NUDEndu
        '
        Me.NUDEndu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDEndu.Location = New System.Drawing.Point(234, 71)
        Me.NUDEndu.Name = "NUDEndu"
        Me.NUDEndu.Size = New System.Drawing.Size(49, 20)
        Me.NUDEndu.TabIndex = 52
        Me.NUDEndu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDFrPiedFai
        '
        Me.NUDFrPiedFai.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDFrPiedFai.Location = New System.Drawing.Point(234, 123)
        Me.NUDFrPiedFai.Name = "NUDFrPiedFai"
        Me.NUDFrPiedFai.Size = New System.Drawing.Size(49, 20)
        Me.NUDFrPiedFai.TabIndex = 56
        Me.NUDFrPiedFai.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDPrecPiedFai
        '
        Me.NUDPrecPiedFai.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDPrecPiedFai.Location = New System.Drawing.Point(234, 97)
        Me.NUDPrecPiedFai.Name = "NUDPrecPiedFai"
        Me.NUDPrecPiedFai.Size = New System.Drawing.Size(49, 20)
        Me.NUDPrecPiedFai.TabIndex = 54
        Me.NUDPrecPiedFai.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.CheckBoxToucheLg)
        Me.GroupBox8.Controls.Add(Me.CheckBoxGB1vs1)
        Me.GroupBox8.Controls.Add(Me.CheckBoxGBTab)
        Me.GroupBox8.Controls.Add(Me.CheckBoxDefenLigne)
        Me.GroupBox8.Controls.Add(Me.CheckBoxCouv)
        Me.GroupBox8.Controls.Add(Me.CheckBoxTacleGlis)
        Me.GroupBox8.Controls.Add(Me.CheckBoxMarquage)
        Me.GroupBox8.Controls.Add(Me.CheckBoxExt)
        Me.GroupBox8.Controls.Add(Me.CheckBoxPasseSSCont)
        Me.GroupBox8.Controls.Add(Me.CheckBoxTirPenalty)
        Me.GroupBox8.Controls.Add(Me.CheckBoxCentre)
        Me.GroupBox8.Controls.Add(Me.CheckBoxCote)
        Me.GroupBox8.Controls.Add(Me.CheckBoxTirCentre)
        Me.GroupBox8.Controls.Add(Me.CheckBoxLignes)
        Me.GroupBox8.Controls.Add(Me.CheckBoxJoueurPointe)
        Me.GroupBox8.Controls.Add(Me.CheckBoxBut1vs1)
        Me.GroupBox8.Controls.Add(Me.CheckBoxButeur)
        Me.GroupBox8.Controls.Add(Me.CheckBoxPasseur)
        Me.GroupBox8.Controls.Add(Me.CheckBoxLeader)
        Me.GroupBox8.Controls.Add(Me.CheckBoxReflexe)
        Me.GroupBox8.Controls.Add(Me.CheckBoxPlacement)
        Me.GroupBox8.Controls.Add(Me.CheckBoxGarderBalDrib)
        Me.GroupBox8.Controls.Add(Me.CheckBoxDribble)
        Me.GroupBox8.Controls.Add(Me.Label170)
        Me.GroupBox8.Controls.Add(Me.Label171)
        Me.GroupBox8.Controls.Add(Me.Label172)
        Me.GroupBox8.Controls.Add(Me.Label173)
        Me.GroupBox8.Controls.Add(Me.Label174)
        Me.GroupBox8.Controls.Add(Me.Label175)
        Me.GroupBox8.Controls.Add(Me.Label176)
        Me.GroupBox8.Controls.Add(Me.Label75)
        Me.GroupBox8.Controls.Add(Me.Label76)
        Me.GroupBox8.Controls.Add(Me.Label77)
        Me.GroupBox8.Controls.Add(Me.Label78)
        Me.GroupBox8.Controls.Add(Me.Label166)
        Me.GroupBox8.Controls.Add(Me.Label167)
        Me.GroupBox8.Controls.Add(Me.Label168)
        Me.GroupBox8.Controls.Add(Me.Label169)
        Me.GroupBox8.Controls.Add(Me.Label71)
        Me.GroupBox8.Controls.Add(Me.Label72)
        Me.GroupBox8.Controls.Add(Me.Label73)
        Me.GroupBox8.Controls.Add(Me.Label74)
        Me.GroupBox8.Controls.Add(Me.Label69)
        Me.GroupBox8.Controls.Add(Me.Label70)
        Me.GroupBox8.Controls.Add(Me.Label65)
        Me.GroupBox8.Controls.Add(Me.Label62)
        Me.GroupBox8.Location = New System.Drawing.Point(301, 19)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(208, 552)
        Me.GroupBox8.TabIndex = 27
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Specials Abilities"
        '
        'CheckBoxToucheLg
        '
        Me.CheckBoxToucheLg.AutoSize = True
        Me.CheckBoxToucheLg.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxToucheLg.Location = New System.Drawing.Point(7, 524)
        Me.CheckBoxToucheLg.Name = "CheckBoxToucheLg"
        Me.CheckBoxToucheLg.Size = New System.Drawing.Size(83, 17)
        Me.CheckBoxToucheLg.TabIndex = 68
        Me.CheckBoxToucheLg.Text = "Long Throw"
        Me.CheckBoxToucheLg.UseVisualStyleBackColor = True
        '
        'CheckBoxGB1vs1
        '
        Me.CheckBoxGB1vs1.AutoSize = True
        Me.CheckBoxGB1vs1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxGB1vs1.Location = New System.Drawing.Point(7, 501)
        Me.CheckBoxGB1vs1.Name = "CheckBoxGB1vs1"
        Me.CheckBoxGB1vs1.Size = New System.Drawing.Size(96, 17)
        Me.CheckBoxGB1vs1.TabIndex = 67
        Me.CheckBoxGB1vs1.Text = "1-on-1 Stopper"
        Me.CheckBoxGB1vs1.UseVisualStyleBackColor = True
        '
        'CheckBoxGBTab
        '
        Me.CheckBoxGBTab.AutoSize = True
        Me.CheckBoxGBTab.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxGBTab.Location = New System.Drawing.Point(7, 478)
        Me.CheckBoxGBTab.Name = "CheckBoxGBTab"
        Me.CheckBoxGBTab.Size = New System.Drawing.Size(101, 17)
        Me.CheckBoxGBTab.TabIndex = 66
        Me.CheckBoxGBTab.Text = "Penalty Stopper"
        Me.CheckBoxGBTab.UseVisualStyleBackColor = True
        '
        'CheckBoxDefenLigne
        '
        Me.CheckBoxDefenLigne.AutoSize = True
        Me.CheckBoxDefenLigne.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxDefenLigne.Location = New System.Drawing.Point(7, 455)
        Me.CheckBoxDefenLigne.Name = "CheckBoxDefenLigne"
        Me.CheckBoxDefenLigne.Size = New System.Drawing.Size(76, 17)
        Me.CheckBoxDefenLigne.TabIndex = 65
        Me.CheckBoxDefenLigne.Text = "DF Control"
        Me.CheckBoxDefenLigne.UseVisualStyleBackColor = True
        '
        'CheckBoxCouv
        '
        Me.CheckBoxCouv.AutoSize = True
        Me.CheckBoxCouv.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxCouv.Location = New System.Drawing.Point(7, 432)
        Me.CheckBoxCouv.Name = "CheckBoxCouv"
        Me.CheckBoxCouv.Size = New System.Drawing.Size(68, 17)
        Me.CheckBoxCouv.TabIndex = 64
        Me.CheckBoxCouv.Text = "Covering"
        Me.CheckBoxCouv.UseVisualStyleBackColor = True
        '
        'CheckBoxTacleGlis
        '
        Me.CheckBoxTacleGlis.AutoSize = True
        Me.CheckBoxTacleGlis.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxTacleGlis.Location = New System.Drawing.Point(7, 410)
        Me.CheckBoxTacleGlis.Name = "CheckBoxTacleGlis"
    End Sub

End Class
