Partial Class BAL_Editor
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Me.CheckBox77.Location = New System.Drawing.Point(6, 432)
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.Size = New System.Drawing.Size(120, 17)
        Me.CheckBox77.TabIndex = 116
        Me.CheckBox77.Text = "P19 - Chasing Back"
        Me.CheckBox77.UseVisualStyleBackColor = True
        '
        'Label887
        '
        Me.Label887.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label887.Location = New System.Drawing.Point(183, 153)
        Me.Label887.Name = "Label887"
        Me.Label887.Size = New System.Drawing.Size(20, 20)
        Me.Label887.TabIndex = 103
        '
        'CheckBox78
        '
        Me.CheckBox78.AutoSize = True
        Me.CheckBox78.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox78.Location = New System.Drawing.Point(6, 363)
        Me.CheckBox78.Name = "CheckBox78"
        Me.CheckBox78.Size = New System.Drawing.Size(127, 17)
        Me.CheckBox78.TabIndex = 115
        Me.CheckBox78.Text = "P16 - Dummy Runner"
        Me.CheckBox78.UseVisualStyleBackColor = True
        '
        'Label888
        '
        Me.Label888.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label888.Location = New System.Drawing.Point(183, 130)
        Me.Label888.Name = "Label888"
        Me.Label888.Size = New System.Drawing.Size(20, 20)
        Me.Label888.TabIndex = 102
        '
        'CheckBox79
        '
        Me.CheckBox79.AutoSize = True
        Me.CheckBox79.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox79.Location = New System.Drawing.Point(6, 340)
        Me.CheckBox79.Name = "CheckBox79"
        Me.CheckBox79.Size = New System.Drawing.Size(119, 17)
        Me.CheckBox79.TabIndex = 114
        Me.CheckBox79.Text = "P15 - Goal Poacher"
        Me.CheckBox79.UseVisualStyleBackColor = True
        '
        'Label889
        '
        Me.Label889.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label889.Location = New System.Drawing.Point(183, 107)
        Me.Label889.Name = "Label889"
        Me.Label889.Size = New System.Drawing.Size(20, 20)
        Me.Label889.TabIndex = 101
        '
        'Label890
        '
        Me.Label890.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label890.Location = New System.Drawing.Point(183, 84)
        Me.Label890.Name = "Label890"
        Me.Label890.Size = New System.Drawing.Size(20, 20)
        Me.Label890.TabIndex = 100
        '
        'CheckBox80
        '
        Me.CheckBox80.AutoSize = True
        Me.CheckBox80.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox80.Location = New System.Drawing.Point(6, 317)
        Me.CheckBox80.Name = "CheckBox80"
        Me.CheckBox80.Size = New System.Drawing.Size(94, 17)
        Me.CheckBox80.TabIndex = 113
        Me.CheckBox80.Text = "P14 - Enforcer"
        Me.CheckBox80.UseVisualStyleBackColor = True
        '
        'Label891
        '
        Me.Label891.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label891.Location = New System.Drawing.Point(183, 61)
        Me.Label891.Name = "Label891"
        Me.Label891.Size = New System.Drawing.Size(20, 20)
        Me.Label891.TabIndex = 99
        '
        'CheckBox81
        '
        Me.CheckBox81.AutoSize = True
        Me.CheckBox81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox81.Location = New System.Drawing.Point(6, 386)
        Me.CheckBox81.Name = "CheckBox81"
        Me.CheckBox81.Size = New System.Drawing.Size(120, 17)
        Me.CheckBox81.TabIndex = 112
        Me.CheckBox81.Text = "P17 - Free Roaming"
        Me.CheckBox81.UseVisualStyleBackColor = True
        '
        'Label892
        '
        Me.Label892.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label892.Location = New System.Drawing.Point(183, 38)
        Me.Label892.Name = "Label892"
        Me.Label892.Size = New System.Drawing.Size(20, 20)
        Me.Label892.TabIndex = 98
        '
        'CheckBox82
        '
        Me.CheckBox82.AutoSize = True
        Me.CheckBox82.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox82.Location = New System.Drawing.Point(6, 409)
        Me.CheckBox82.Name = "CheckBox82"
        Me.CheckBox82.Size = New System.Drawing.Size(121, 17)
        Me.CheckBox82.TabIndex = 111
        Me.CheckBox82.Text = "P18 - Extra Attacker"
        Me.CheckBox82.UseVisualStyleBackColor = True
        '
        'Label893
        '
        Me.Label893.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label893.Location = New System.Drawing.Point(183, 15)
        Me.Label893.Name = "Label893"
        Me.Label893.Size = New System.Drawing.Size(20, 20)
        Me.Label893.TabIndex = 97
        '
        'CheckBox83
        '
        Me.CheckBox83.AutoSize = True
        Me.CheckBox83.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.CheckBox83.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox83.Location = New System.Drawing.Point(6, 18)
        Me.CheckBox83.Name = "CheckBox83"
        Me.CheckBox83.Size = New System.Drawing.Size(155, 17)
        Me.CheckBox83.TabIndex = 84
        Me.CheckBox83.Text = "P01 - Overlapping Run"
        Me.CheckBox83.UseVisualStyleBackColor = True
        '
        'CheckBox84
        '
        Me.CheckBox84.AutoSize = True
        Me.CheckBox84.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox84.Location = New System.Drawing.Point(6, 294)
        Me.CheckBox84.Name = "CheckBox84"
        Me.CheckBox84.Size = New System.Drawing.Size(116, 17)
        Me.CheckBox84.TabIndex = 96
        Me.CheckBox84.Text = "P13 - Long Ranger"
        Me.CheckBox84.UseVisualStyleBackColor = True
        '
        'CheckBox85
        '
        Me.CheckBox85.AutoSize = True
        Me.CheckBox85.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox85.Location = New System.Drawing.Point(6, 41)
        Me.CheckBox85.Name = "CheckBox85"
        Me.CheckBox85.Size = New System.Drawing.Size(111, 17)
        Me.CheckBox85.TabIndex = 85
        Me.CheckBox85.Text = "P02 - Deep Cover"
        Me.CheckBox85.UseVisualStyleBackColor = True
        '
        'CheckBox86
        '
        Me.CheckBox86.AutoSize = True
        Me.CheckBox86.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox86.Location = New System.Drawing.Point(6, 271)
        Me.CheckBox86.Name = "CheckBox86"
        Me.CheckBox86.Size = New System.Drawing.Size(113, 17)
        Me.CheckBox86.TabIndex = 95
        Me.CheckBox86.Text = "P12 - Incisive Run"
        Me.CheckBox86.UseVisualStyleBackColor = True
        '
        'CheckBox87
        '
        Me.CheckBox87.AutoSize = True
        Me.CheckBox87.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox87.Location = New System.Drawing.Point(6, 64)
        Me.CheckBox87.Name = "CheckBox87"
        Me.CheckBox87.Size = New System.Drawing.Size(114, 17)
        Me.CheckBox87.TabIndex = 86
        Me.CheckBox87.Text = "P03 - Classic N°10"
        Me.CheckBox87.UseVisualStyleBackColor = True
        '
        'CheckBox88
        '
        Me.CheckBox88.AutoSize = True
        Me.CheckBox88.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox88.Location = New System.Drawing.Point(6, 248)
        Me.CheckBox88.Name = "CheckBox88"
        Me.CheckBox88.Size = New System.Drawing.Size(124, 17)
        Me.CheckBox88.TabIndex = 94
        Me.CheckBox88.Text = "P11 - Cut Back Pass"
        Me.CheckBox88.UseVisualStyleBackColor = True
        '
        'CheckBox89
        '
        Me.CheckBox89.AutoSize = True
        Me.CheckBox89.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox89.Location = New System.Drawing.Point(6, 87)
        Me.CheckBox89.Name = "CheckBox89"
        Me.CheckBox89.Size = New System.Drawing.Size(112, 17)
        Me.CheckBox89.TabIndex = 87
        Me.CheckBox89.Text = "P04 - Anchor Man"
        Me.CheckBox89.UseVisualStyleBackColor = True
        '
        'CheckBox90
        '
        Me.CheckBox90.AutoSize = True
        Me.CheckBox90.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox90.Location = New System.Drawing.Point(6, 225)
        Me.CheckBox90.Name = "CheckBox90"
        Me.CheckBox90.Size = New System.Drawing.Size(105, 17)
        Me.CheckBox90.TabIndex = 93
        Me.CheckBox90.Text = "P10 - Box to Box"
        Me.CheckBox90.UseVisualStyleBackColor = True
        '
        'CheckBox91
        '
        Me.CheckBox91.AutoSize = True
        Me.CheckBox91.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox91.Location = New System.Drawing.Point(6, 110)
        Me.CheckBox91.Name = "CheckBox91"
        Me.CheckBox91.Size = New System.Drawing.Size(95, 17)
        Me.CheckBox91.TabIndex = 88
        Me.CheckBox91.Text = "P05 - Trickster"
        Me.CheckBox91.UseVisualStyleBackColor = True
        '
        'CheckBox92
        '
        Me.CheckBox92.AutoSize = True
        Me.CheckBox92.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox92.Location = New System.Drawing.Point(6, 202)
        Me.CheckBox92.Name = "CheckBox92"
        Me.CheckBox92.Size = New System.Drawing.Size(106, 17)
        Me.CheckBox92.TabIndex = 92
        Me.CheckBox92.Text = "P09 - Early Cross"
        Me.CheckBox92.UseVisualStyleBackColor = True
        '
        'CheckBox93
        '
        Me.CheckBox93.AutoSize = True
        Me.CheckBox93.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox93.Location = New System.Drawing.Point(6, 133)
        Me.CheckBox93.Name = "CheckBox93"
        Me.CheckBox93.Size = New System.Drawing.Size(133, 17)
        Me.CheckBox93.TabIndex = 89
        Me.CheckBox93.Text = "P06 - Speed Merchant"
        Me.CheckBox93.UseVisualStyleBackColor = True
        '
        'CheckBox94
        '
        Me.CheckBox94.AutoSize = True
        Me.CheckBox94.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox94.Location = New System.Drawing.Point(6, 180)
        Me.CheckBox94.Name = "CheckBox94"
        Me.CheckBox94.Size = New System.Drawing.Size(118, 17)
        Me.CheckBox94.TabIndex = 91
        Me.CheckBox94.Text = "P08 - Pinpoint Pass"
        Me.CheckBox94.UseVisualStyleBackColor = True
        '
        'CheckBox95
        '
        Me.CheckBox95.AutoSize = True
        Me.CheckBox95.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox95.Location = New System.Drawing.Point(6, 156)
        Me.CheckBox95.Name = "CheckBox95"
        Me.CheckBox95.Size = New System.Drawing.Size(111, 17)
        Me.CheckBox95.TabIndex = 90
        Me.CheckBox95.Text = "P07 - Mazing Run"
        Me.CheckBox95.UseVisualStyleBackColor = True
        '
        'GroupBox92
        '
        Me.GroupBox92.Controls.Add(Me.Label828)
        Me.GroupBox92.Controls.Add(Me.CheckBox_S21)
        Me.GroupBox92.Controls.Add(Me.Label766)
        Me.GroupBox92.Controls.Add(Me.Label767)
        Me.GroupBox92.Controls.Add(Me.Label768)
        Me.GroupBox92.Controls.Add(Me.Label769)
        Me.GroupBox92.Controls.Add(Me.Label170)
        Me.GroupBox92.Controls.Add(Me.Label770)
        Me.GroupBox92.Controls.Add(Me.Label171)
        Me.GroupBox92.Controls.Add(Me.Label771)
        Me.GroupBox92.Controls.Add(Me.Label172)
        Me.GroupBox92.Controls.Add(Me.Label173)
        Me.GroupBox92.Controls.Add(Me.Label773)
        Me.GroupBox92.Controls.Add(Me.Label174)
        Me.GroupBox92.Controls.Add(Me.CheckBoxScooping)
        Me.GroupBox92.Controls.Add(Me.Label175)
        Me.GroupBox92.Controls.Add(Me.CheckBoxQuickScissors)
        Me.GroupBox92.Controls.Add(Me.Label176)
        Me.GroupBox92.Controls.Add(Me.CheckBoxMarseilleRoulette)
        Me.GroupBox92.Controls.Add(Me.Label75)
        Me.GroupBox92.Controls.Add(Me.CheckBoxOneFootedRoulette)
        Me.GroupBox92.Controls.Add(Me.Label76)
        Me.GroupBox92.Controls.Add(Me.Label77)
        Me.GroupBox92.Controls.Add(Me.CheckBoxCruyffTurn)
        Me.GroupBox92.Controls.Add(Me.Label72)
        Me.GroupBox92.Controls.Add(Me.CheckBoxElastico)
        Me.GroupBox92.Controls.Add(Me.Label73)
        Me.GroupBox92.Controls.Add(Me.CheckBoxCrossOverTurn)
        Me.GroupBox92.Controls.Add(Me.Label74)
        Me.GroupBox92.Controls.Add(Me.CheckBoxReflexe)
        Me.GroupBox92.Controls.Add(Me.CheckBoxToucheLg)
        Me.GroupBox92.Controls.Add(Me.CheckBoxPasseur)
        Me.GroupBox92.Controls.Add(Me.CheckBoxGB1vs1)
        Me.GroupBox92.Controls.Add(Me.CheckBoxBut1vs1)
        Me.GroupBox92.Controls.Add(Me.CheckBoxGBTab)
        Me.GroupBox92.Controls.Add(Me.CheckBoxTirPenalty)
        Me.GroupBox92.Controls.Add(Me.CheckBoxDefenLigne)
        Me.GroupBox92.Controls.Add(Me.CheckBoxPasseSSCont)
        Me.GroupBox92.Controls.Add(Me.CheckBoxCouv)
        Me.GroupBox92.Controls.Add(Me.CheckBoxExt)
        Me.GroupBox92.Controls.Add(Me.CheckBoxTacleGlis)
        Me.GroupBox92.Controls.Add(Me.CheckBoxMarquage)
        Me.GroupBox92.Location = New System.Drawing.Point(761, 6)
        Me.GroupBox92.Name = "GroupBox92"
        Me.GroupBox92.Size = New System.Drawing.Size(251, 497)
        Me.GroupBox92.TabIndex = 80
        Me.GroupBox92.TabStop = False
        Me.GroupBox92.Text = "Skills Cards"
        '
        'Label828
        '
        Me.Label828.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label828.Location = New System.Drawing.Point(220, 474)
        Me.Label828.Name = "Label828"
        Me.Label828.Size = New System.Drawing.Size(20, 20)
        Me.Label828.TabIndex = 83
        '
        'CheckBox_S21
        '
        Me.CheckBox_S21.AutoSize = True
        Me.CheckBox_S21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox_S21.Location = New System.Drawing.Point(6, 475)
        Me.CheckBox_S21.Name = "CheckBox_S21"
        Me.CheckBox_S21.Size = New System.Drawing.Size(104, 17)
        Me.CheckBox_S21.TabIndex = 82
        Me.CheckBox_S21.Text = "S21 - Super-Sub"
        Me.CheckBox_S21.UseVisualStyleBackColor = True
        '
        'Label766
        '
        Me.Label766.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label766.Location = New System.Drawing.Point(220, 451)
        Me.Label766.Name = "Label766"
        Me.Label766.Size = New System.Drawing.Size(20, 20)
        Me.Label766.TabIndex = 81
        '
        'Label767
        '
        Me.Label767.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label767.Location = New System.Drawing.Point(220, 428)
        Me.Label767.Name = "Label767"
        Me.Label767.Size = New System.Drawing.Size(20, 20)
        Me.Label767.TabIndex = 80
        '
        'Label768
        '
        Me.Label768.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label768.Location = New System.Drawing.Point(220, 405)
        Me.Label768.Name = "Label768"
        Me.Label768.Size = New System.Drawing.Size(20, 20)
        Me.Label768.TabIndex = 79
        '
        'Label769
        '
        Me.Label769.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label769.Location = New System.Drawing.Point(220, 382)
        Me.Label769.Name = "Label769"
        Me.Label769.Size = New System.Drawing.Size(20, 20)
        Me.Label769.TabIndex = 78
        '
        'Label170
        '
        Me.Label170.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label170.Location = New System.Drawing.Point(220, 290)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(20, 20)
        Me.Label170.TabIndex = 45
        '
        'Label770
        '
        Me.Label770.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label770.Location = New System.Drawing.Point(220, 359)
        Me.Label770.Name = "Label770"
        Me.Label770.Size = New System.Drawing.Size(20, 20)
        Me.Label770.TabIndex = 77
        '
        'Label171
        '
        Me.Label171.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label171.Location = New System.Drawing.Point(220, 267)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(20, 20)
        Me.Label171.TabIndex = 44
        '
        'Label771
        '
        Me.Label771.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label771.Location = New System.Drawing.Point(220, 336)
        Me.Label771.Name = "Label771"
        Me.Label771.Size = New System.Drawing.Size(20, 20)
        Me.Label771.TabIndex = 76
        '
        'Label172
        '
        Me.Label172.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label172.Location = New System.Drawing.Point(220, 244)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(20, 20)
        Me.Label172.TabIndex = 43
        '
        'Label173
        '
        Me.Label173.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label173.Location = New System.Drawing.Point(220, 221)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(20, 20)
        Me.Label173.TabIndex = 42
        '
        'Label773
        '
        Me.Label773.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label773.Location = New System.Drawing.Point(220, 313)
        Me.Label773.Name = "Label773"
        Me.Label773.Size = New System.Drawing.Size(20, 20)
        Me.Label773.TabIndex = 74
        '
        'Label174
        '
        Me.Label174.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label174.Location = New System.Drawing.Point(220, 198)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(20, 20)
        Me.Label174.TabIndex = 41
        '
        'CheckBoxScooping
        '
        Me.CheckBoxScooping.AutoSize = True
        Me.CheckBoxScooping.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxScooping.Location = New System.Drawing.Point(6, 453)
        Me.CheckBoxScooping.Name = "CheckBoxScooping"
        Me.CheckBoxScooping.Size = New System.Drawing.Size(99, 17)
        Me.CheckBoxScooping.TabIndex = 73
        Me.CheckBoxScooping.Text = "S20 - Scooping"
        Me.CheckBoxScooping.UseVisualStyleBackColor = True
        '
        'Label175
        '
        Me.Label175.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label175.Location = New System.Drawing.Point(220, 175)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(20, 20)
        Me.Label175.TabIndex = 40
        '
        'CheckBoxQuickScissors
        '
        Me.CheckBoxQuickScissors.AutoSize = True
        Me.CheckBoxQuickScissors.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.CheckBoxQuickScissors.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxQuickScissors.Location = New System.Drawing.Point(6, 430)
        Me.CheckBoxQuickScissors.Name = "CheckBoxQuickScissors"
        Me.CheckBoxQuickScissors.Size = New System.Drawing.Size(189, 17)
        Me.CheckBoxQuickScissors.TabIndex = 72
        Me.CheckBoxQuickScissors.Text = "S19 - Quick Scissors Dribble"
        Me.CheckBoxQuickScissors.UseVisualStyleBackColor = True
        '
        'Label176
        '
        Me.Label176.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label176.Location = New System.Drawing.Point(220, 152)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(20, 20)
        Me.Label176.TabIndex = 39
        '
        'CheckBoxMarseilleRoulette
        '
        Me.CheckBoxMarseilleRoulette.AutoSize = True
        Me.CheckBoxMarseilleRoulette.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxMarseilleRoulette.Location = New System.Drawing.Point(6, 337)
        Me.CheckBoxMarseilleRoulette.Name = "CheckBoxMarseilleRoulette"
        Me.CheckBoxMarseilleRoulette.Size = New System.Drawing.Size(138, 17)
        Me.CheckBoxMarseilleRoulette.TabIndex = 71
        Me.CheckBoxMarseilleRoulette.Text = "S15 - Marseille Roulette"
        Me.CheckBoxMarseilleRoulette.UseVisualStyleBackColor = True
        '
        'Label75
        '
        Me.Label75.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label75.Location = New System.Drawing.Point(220, 129)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(20, 20)
        Me.Label75.TabIndex = 38
        '
        'CheckBoxOneFootedRoulette
        '
        Me.CheckBoxOneFootedRoulette.AutoSize = True
        Me.CheckBoxOneFootedRoulette.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxOneFootedRoulette.Location = New System.Drawing.Point(6, 360)
        Me.CheckBoxOneFootedRoulette.Name = "CheckBoxOneFootedRoulette"
        Me.CheckBoxOneFootedRoulette.Size = New System.Drawing.Size(153, 17)
        Me.CheckBoxOneFootedRoulette.TabIndex = 70
        Me.CheckBoxOneFootedRoulette.Text = "S16 - One Footed Roulette"
        Me.CheckBoxOneFootedRoulette.UseVisualStyleBackColor = True
        '
        'Label76
        '
        Me.Label76.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label76.Location = New System.Drawing.Point(220, 106)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(20, 20)
        Me.Label76.TabIndex = 37
        '
        'Label77
        '
        Me.Label77.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label77.Location = New System.Drawing.Point(220, 83)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(20, 20)
        Me.Label77.TabIndex = 36
        '
        'CheckBoxCruyffTurn
        '
        Me.CheckBoxCruyffTurn.AutoSize = True
        Me.CheckBoxCruyffTurn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxCruyffTurn.Location = New System.Drawing.Point(6, 315)
        Me.CheckBoxCruyffTurn.Name = "CheckBoxCruyffTurn"
        Me.CheckBoxCruyffTurn.Size = New System.Drawing.Size(107, 17)
        Me.CheckBoxCruyffTurn.TabIndex = 68
        Me.CheckBoxCruyffTurn.Text = "S14 - Quick Turn"
        Me.CheckBoxCruyffTurn.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Me.Label72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label72.Location = New System.Drawing.Point(220, 60)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(20, 20)
        Me.Label72.TabIndex = 30
        '
        'CheckBoxElastico
        '
        Me.CheckBoxElastico.AutoSize = True
        Me.CheckBoxElastico.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxElastico.Location = New System.Drawing.Point(6, 384)
        Me.CheckBoxElastico.Name = "CheckBoxElastico"
        Me.CheckBoxElastico.Size = New System.Drawing.Size(91, 17)
        Me.CheckBoxElastico.TabIndex = 67
        Me.CheckBoxElastico.Text = "S17 - Elastico"
        Me.CheckBoxElastico.UseVisualStyleBackColor = True
        '
        'Label73
        '
        Me.Label73.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label73.Location = New System.Drawing.Point(220, 37)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(20, 20)
        Me.Label73.TabIndex = 28
        '
        'CheckBoxCrossOverTurn
        '
        Me.CheckBoxCrossOverTurn.AutoSize = True
        Me.CheckBoxCrossOverTurn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxCrossOverTurn.Location = New System.Drawing.Point(6, 407)
        Me.CheckBoxCrossOverTurn.Name = "CheckBoxCrossOverTurn"
        Me.CheckBoxCrossOverTurn.Size = New System.Drawing.Size(131, 17)
        Me.CheckBoxCrossOverTurn.TabIndex = 66
        Me.CheckBoxCrossOverTurn.Text = "S18 - Cross Over Turn"
        Me.CheckBoxCrossOverTurn.UseVisualStyleBackColor = True
        '
        'Label74
        '
        Me.Label74.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label74.Location = New System.Drawing.Point(220, 14)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(20, 20)
        Me.Label74.TabIndex = 26
        '
        'CheckBoxReflexe
        '
        Me.CheckBoxReflexe.AutoSize = True
        Me.CheckBoxReflexe.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxReflexe.Location = New System.Drawing.Point(6, 16)
        Me.CheckBoxReflexe.Name = "CheckBoxReflexe"
        Me.CheckBoxReflexe.Size = New System.Drawing.Size(97, 17)
        Me.CheckBoxReflexe.TabIndex = 3
        Me.CheckBoxReflexe.Text = "S01 - Reaction"
        Me.CheckBoxReflexe.UseVisualStyleBackColor = True
        '
        'CheckBoxToucheLg
        '
        Me.CheckBoxToucheLg.AutoSize = True
        Me.CheckBoxToucheLg.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxToucheLg.Location = New System.Drawing.Point(6, 292)
        Me.CheckBoxToucheLg.Name = "CheckBoxToucheLg"
        Me.CheckBoxToucheLg.Size = New System.Drawing.Size(111, 17)
        Me.CheckBoxToucheLg.TabIndex = 22
        Me.CheckBoxToucheLg.Text = "S13 - Long Throw"
        Me.CheckBoxToucheLg.UseVisualStyleBackColor = True
        '
        'CheckBoxPasseur
        '
        Me.CheckBoxPasseur.AutoSize = True
        Me.CheckBoxPasseur.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxPasseur.Location = New System.Drawing.Point(6, 39)
        Me.CheckBoxPasseur.Name = "CheckBoxPasseur"
        Me.CheckBoxPasseur.Size = New System.Drawing.Size(86, 17)
        Me.CheckBoxPasseur.TabIndex = 5
        Me.CheckBoxPasseur.Text = "S02 - Passer"
        Me.CheckBoxPasseur.UseVisualStyleBackColor = True
        '
        'CheckBoxGB1vs1
        '
        Me.CheckBoxGB1vs1.AutoSize = True
        Me.CheckBoxGB1vs1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxGB1vs1.Location = New System.Drawing.Point(6, 269)
        Me.CheckBoxGB1vs1.Name = "CheckBoxGB1vs1"
        Me.CheckBoxGB1vs1.Size = New System.Drawing.Size(121, 17)
        Me.CheckBoxGB1vs1.TabIndex = 21
        Me.CheckBoxGB1vs1.Text = "S12 - 1 on 1 Keeper"
        Me.CheckBoxGB1vs1.UseVisualStyleBackColor = True
        '
        'CheckBoxBut1vs1
        '
        Me.CheckBoxBut1vs1.AutoSize = True
        Me.CheckBoxBut1vs1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxBut1vs1.Location = New System.Drawing.Point(6, 62)
        Me.CheckBoxBut1vs1.Name = "CheckBoxBut1vs1"
        Me.CheckBoxBut1vs1.Size = New System.Drawing.Size(114, 17)
        Me.CheckBoxBut1vs1.TabIndex = 7
        Me.CheckBoxBut1vs1.Text = "S03 - 1-on-1 Finish"
        Me.CheckBoxBut1vs1.UseVisualStyleBackColor = True
        '
        'CheckBoxGBTab
        '
        Me.CheckBoxGBTab.AutoSize = True
        Me.CheckBoxGBTab.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxGBTab.Location = New System.Drawing.Point(6, 246)
        Me.CheckBoxGBTab.Name = "CheckBoxGBTab"
        Me.CheckBoxGBTab.Size = New System.Drawing.Size(120, 17)
        Me.CheckBoxGBTab.TabIndex = 20
        Me.CheckBoxGBTab.Text = "S11 - Penalty Saver"
        Me.CheckBoxGBTab.UseVisualStyleBackColor = True
        '
        'CheckBoxTirPenalty
        '
        Me.CheckBoxTirPenalty.AutoSize = True
        Me.CheckBoxTirPenalty.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxTirPenalty.Location = New System.Drawing.Point(6, 85)
        Me.CheckBoxTirPenalty.Name = "CheckBoxTirPenalty"
        Me.CheckBoxTirPenalty.Size = New System.Drawing.Size(99, 17)
        Me.CheckBoxTirPenalty.TabIndex = 13
        Me.CheckBoxTirPenalty.Text = "S04 - PK Taker"
        Me.CheckBoxTirPenalty.UseVisualStyleBackColor = True
        '
        'CheckBoxDefenLigne
        '
        Me.CheckBoxDefenLigne.AutoSize = True
        Me.CheckBoxDefenLigne.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxDefenLigne.Location = New System.Drawing.Point(6, 223)
        Me.CheckBoxDefenLigne.Name = "CheckBoxDefenLigne"
        Me.CheckBoxDefenLigne.Size = New System.Drawing.Size(104, 17)
        Me.CheckBoxDefenLigne.TabIndex = 19
        Me.CheckBoxDefenLigne.Text = "S10 - DF Leader"
        Me.CheckBoxDefenLigne.UseVisualStyleBackColor = True
        '
        'CheckBoxPasseSSCont
        '
        Me.CheckBoxPasseSSCont.AutoSize = True
        Me.CheckBoxPasseSSCont.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxPasseSSCont.Location = New System.Drawing.Point(6, 108)
        Me.CheckBoxPasseSSCont.Name = "CheckBoxPasseSSCont"
        Me.CheckBoxPasseSSCont.Size = New System.Drawing.Size(117, 17)
        Me.CheckBoxPasseSSCont.TabIndex = 14
        Me.CheckBoxPasseSSCont.Text = "S05 - 1-Touch Play"
        Me.CheckBoxPasseSSCont.UseVisualStyleBackColor = True
        '
        'CheckBoxCouv
        '
        Me.CheckBoxCouv.AutoSize = True
        Me.CheckBoxCouv.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxCouv.Location = New System.Drawing.Point(6, 200)
        Me.CheckBoxCouv.Name = "CheckBoxCouv"
        Me.CheckBoxCouv.Size = New System.Drawing.Size(96, 17)
        Me.CheckBoxCouv.TabIndex = 18
        Me.CheckBoxCouv.Text = "S09 - Covering"
        Me.CheckBoxCouv.UseVisualStyleBackColor = True
        '
        'CheckBoxExt
        '
        Me.CheckBoxExt.AutoSize = True
        Me.CheckBoxExt.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxExt.Location = New System.Drawing.Point(6, 131)
        Me.CheckBoxExt.Name = "CheckBoxExt"
        Me.CheckBoxExt.Size = New System.Drawing.Size(121, 17)
        Me.CheckBoxExt.TabIndex = 15
        Me.CheckBoxExt.Text = "S06 - Outside Curve"
        Me.CheckBoxExt.UseVisualStyleBackColor = True
        '
        'CheckBoxTacleGlis
        '
        Me.CheckBoxTacleGlis.AutoSize = True
        Me.CheckBoxTacleGlis.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxTacleGlis.Location = New System.Drawing.Point(6, 178)
        Me.CheckBoxTacleGlis.Name = "CheckBoxTacleGlis"
        Me.CheckBoxTacleGlis.Size = New System.Drawing.Size(113, 17)
        Me.CheckBoxTacleGlis.TabIndex = 17
        Me.CheckBoxTacleGlis.Text = "S08 - Slide Tackle"
        Me.CheckBoxTacleGlis.UseVisualStyleBackColor = True
        '
        'CheckBoxMarquage
        '
        Me.CheckBoxMarquage.AutoSize = True
        Me.CheckBoxMarquage.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxMarquage.Location = New System.Drawing.Point(6, 154)
        Me.CheckBoxMarquage.Name = "CheckBoxMarquage"
        Me.CheckBoxMarquage.Size = New System.Drawing.Size(116, 17)
        Me.CheckBoxMarquage.TabIndex = 16
        Me.CheckBoxMarquage.Text = "S07 - Man Marking"
        Me.CheckBoxMarquage.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label896)
        Me.GroupBox8.Controls.Add(Me.Label895)
        Me.GroupBox8.Controls.Add(Me.Label894)
        Me.GroupBox8.Controls.Add(Me.RadioButton_C01_Def)
        Me.GroupBox8.Controls.Add(Me.RadioButton_C01_Bal)
        Me.GroupBox8.Controls.Add(Me.RadioButton_C01_Att)
        Me.GroupBox8.Location = New System.Drawing.Point(537, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(218, 88)
        Me.GroupBox8.TabIndex = 79
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Attack Level Card"
        '
        'Label896
        '
        Me.Label896.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label896.Location = New System.Drawing.Point(183, 65)
        Me.Label896.Name = "Label896"
        Me.Label896.Size = New System.Drawing.Size(20, 20)
        Me.Label896.TabIndex = 86
        '
        'Label895
        '
        Me.Label895.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label895.Location = New System.Drawing.Point(183, 42)
        Me.Label895.Name = "Label895"
        Me.Label895.Size = New System.Drawing.Size(20, 20)
        Me.Label895.TabIndex = 85
        '
        'Label894
        '
        Me.Label894.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label894.Location = New System.Drawing.Point(183, 19)
        Me.Label894.Name = "Label894"
        Me.Label894.Size = New System.Drawing.Size(20, 20)
        Me.Label894.TabIndex = 84
        '
        'RadioButton_C01_Def
        '
        Me.RadioButton_C01_Def.AutoSize = True
        Me.RadioButton_C01_Def.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton_C01_Def.Location = New System.Drawing.Point(6, 66)
        Me.RadioButton_C01_Def.Name = "RadioButton_C01_Def"
        Me.RadioButton_C01_Def.Size = New System.Drawing.Size(132, 17)
        Me.RadioButton_C01_Def.TabIndex = 49
        Me.RadioButton_C01_Def.TabStop = True
        Me.RadioButton_C01_Def.Text = "C01 - Defence Minded"
        Me.RadioButton_C01_Def.UseVisualStyleBackColor = True
        '
        'RadioButton_C01_Bal
        '
        Me.RadioButton_C01_Bal.AutoSize = True
        Me.RadioButton_C01_Bal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton_C01_Bal.Location = New System.Drawing.Point(6, 43)
        Me.RadioButton_C01_Bal.Name = "RadioButton_C01_Bal"
        Me.RadioButton_C01_Bal.Size = New System.Drawing.Size(98, 17)
        Me.RadioButton_C01_Bal.TabIndex = 48
        Me.RadioButton_C01_Bal.TabStop = True
        Me.RadioButton_C01_Bal.Text = "C01 - Balanced"
        Me.RadioButton_C01_Bal.UseVisualStyleBackColor = True
        '
        'RadioButton_C01_Att
        '
        Me.RadioButton_C01_Att.AutoSize = True
        Me.RadioButton_C01_Att.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton_C01_Att.Location = New System.Drawing.Point(6, 20)
        Me.RadioButton_C01_Att.Name = "RadioButton_C01_Att"
        Me.RadioButton_C01_Att.Size = New System.Drawing.Size(122, 17)
        Me.RadioButton_C01_Att.TabIndex = 47
        Me.RadioButton_C01_Att.TabStop = True
        Me.RadioButton_C01_Att.Text = "C01 - Attack Minded"
        Me.RadioButton_C01_Att.UseVisualStyleBackColor = True
        '
        'GroupBox79
        '
        Me.GroupBox79.Controls.Add(Me.ButtonM10)
        Me.GroupBox79.Controls.Add(Me.ButtonM5)
        Me.GroupBox79.Controls.Add(Me.ButtonP10)
        Me.GroupBox79.Controls.Add(Me.ButtonM2)
        Me.GroupBox79.Controls.Add(Me.ButtonP5)
        Me.GroupBox79.Controls.Add(Me.ButtonP2)
        Me.GroupBox79.Location = New System.Drawing.Point(533, 610)
        Me.GroupBox79.Name = "GroupBox79"
        Me.GroupBox79.Size = New System.Drawing.Size(351, 48)
        Me.GroupBox79.TabIndex = 64
        Me.GroupBox79.TabStop = False
        Me.GroupBox79.Text = "Individual Stats Adjust "
        '
        'ButtonM10
        '
        Me.ButtonM10.BackColor = System.Drawing.Color.Blue
        Me.ButtonM10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonM10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonM10.Location = New System.Drawing.Point(5, 18)
        Me.ButtonM10.Name = "ButtonM10"
        Me.ButtonM10.Size = New System.Drawing.Size(52, 23)
        Me.ButtonM10.TabIndex = 27
        Me.ButtonM10.Text = "-10%"
        Me.ButtonM10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonM10.UseVisualStyleBackColor = False
        '
        'ButtonM5
        '
        Me.ButtonM5.BackColor = System.Drawing.Color.Cyan
        Me.ButtonM5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonM5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonM5.Location = New System.Drawing.Point(63, 18)
        Me.ButtonM5.Name = "ButtonM5"
        Me.ButtonM5.Size = New System.Drawing.Size(50, 23)
        Me.ButtonM5.TabIndex = 32
        Me.ButtonM5.Text = "-5%"
        Me.ButtonM5.UseVisualStyleBackColor = False
        '
        'ButtonP10
        '
        Me.ButtonP10.BackColor = System.Drawing.Color.Red
        Me.ButtonP10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonP10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonP10.Location = New System.Drawing.Point(287, 18)
        Me.ButtonP10.Name = "ButtonP10"
        Me.ButtonP10.Size = New System.Drawing.Size(54, 23)
        Me.ButtonP10.TabIndex = 28
        Me.ButtonP10.Text = "+10%"
        Me.ButtonP10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonP10.UseVisualStyleBackColor = False
        '
        'ButtonM2
        '
        Me.ButtonM2.BackColor = System.Drawing.Color.Lime
        Me.ButtonM2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonM2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonM2.Location = New System.Drawing.Point(119, 18)
        Me.ButtonM2.Name = "ButtonM2"
        Me.ButtonM2.Size = New System.Drawing.Size(50, 23)
        Me.ButtonM2.TabIndex = 31
        Me.ButtonM2.Text = "-2%"
        Me.ButtonM2.UseVisualStyleBackColor = False
        '
        'ButtonP5
        '
        Me.ButtonP5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonP5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonP5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonP5.Location = New System.Drawing.Point(231, 18)
        Me.ButtonP5.Name = "ButtonP5"
        Me.ButtonP5.Size = New System.Drawing.Size(50, 23)
        Me.ButtonP5.TabIndex = 29
        Me.ButtonP5.Text = "+5%"
        Me.ButtonP5.UseVisualStyleBackColor = False
        '
        'ButtonP2
        '
        Me.ButtonP2.BackColor = System.Drawing.Color.Yellow
        Me.ButtonP2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonP2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonP2.Location = New System.Drawing.Point(175, 18)
        Me.ButtonP2.Name = "ButtonP2"
        Me.ButtonP2.Size = New System.Drawing.Size(50, 23)
        Me.ButtonP2.TabIndex = 30
        Me.ButtonP2.Text = "+2%"
        Me.ButtonP2.UseVisualStyleBackColor = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackgroundImage = My.Resources.Resources.kitFrance
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox18.Location = New System.Drawing.Point(383, 392)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(142, 260)
        Me.PictureBox18.TabIndex = 74
        Me.PictureBox18.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label132)
        Me.GroupBox2.Controls.Add(Me.Label130)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown79)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown80)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown81)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown82)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown83)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown84)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown85)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown86)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown87)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown88)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown89)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown90)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown91)
        Me.GroupBox2.Controls.Add(Me.Label131)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown92)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown93)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown94)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown95)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown96)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown97)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown98)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown99)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown100)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown101)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown102)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown103)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown104)
        Me.GroupBox2.Controls.Add(Me.Label66)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown14)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown15)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown16)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown17)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown18)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown19)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown20)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown21)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown22)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown23)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown24)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown25)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown26)
        Me.GroupBox2.Controls.Add(Me.Label64)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown4)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown5)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown9)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown10)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown11)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown12)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown13)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.NUDPrecTir)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.NUDVitPasLg)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.NUDJeuEquipe)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.NUDTechGB)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.NUDMental)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.NUDPrecPasLg)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.NUDVitPasCt)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.NUDPrecPasCt)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.NUDAgres)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.NUDTech)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.NUDDetente)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.NUDTete)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.NUDEffet)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.NUDPrecCF)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.NUDTechTir)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.NUDPuisTir)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.NUDVitDrib)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.NUDPrecDrib)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.NUDAgilite)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.NUDReac)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.NUDAccel)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.NUDVitMax)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.NUDCondPhys)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.NUDEqui)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.NUDDefense)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.NUDAttaque)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(525, 380)
        Me.GroupBox2.TabIndex = 24
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Capacities"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(353, 21)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(29, 13)
        Me.Label132.TabIndex = 113
        Me.Label132.Text = "Start"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(463, 21)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(60, 13)
        Me.Label130.TabIndex = 112
        Me.Label130.Text = "Experience"
        '
        'NumericUpDown79
        '
        Me.NumericUpDown79.Location = New System.Drawing.Point(466, 352)
        Me.NumericUpDown79.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown79.Name = "NumericUpDown79"
        Me.NumericUpDown79.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown79.TabIndex = 111
        Me.NumericUpDown79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown80
        '
        Me.NumericUpDown80.Location = New System.Drawing.Point(466, 326)
        Me.NumericUpDown80.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown80.Name = "NumericUpDown80"
        Me.NumericUpDown80.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown80.TabIndex = 110
        Me.NumericUpDown80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown81
        '
        Me.NumericUpDown81.Enabled = False
        Me.NumericUpDown81.Location = New System.Drawing.Point(466, 300)
        Me.NumericUpDown81.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown81.Name = "NumericUpDown81"
        Me.NumericUpDown81.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown81.TabIndex = 109
        Me.NumericUpDown81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown82
        '
        Me.NumericUpDown82.Enabled = False
        Me.NumericUpDown82.Location = New System.Drawing.Point(466, 274)
        Me.NumericUpDown82.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown82.Name = "NumericUpDown82"
        Me.NumericUpDown82.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown82.TabIndex = 108
        Me.NumericUpDown82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown83
        '
        Me.NumericUpDown83.Location = New System.Drawing.Point(466, 248)
        Me.NumericUpDown83.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown83.Name = "NumericUpDown83"
        Me.NumericUpDown83.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown83.TabIndex = 107
        Me.NumericUpDown83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown84
        '
        Me.NumericUpDown84.Location = New System.Drawing.Point(466, 222)
        Me.NumericUpDown84.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown84.Name = "NumericUpDown84"
        Me.NumericUpDown84.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown84.TabIndex = 106
    End Sub

End Class
