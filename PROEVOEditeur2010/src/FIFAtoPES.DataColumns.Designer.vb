Partial Class FIFAtoPES
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FIFAtoPES))
        '
        'Table
        '
        Me.table.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn110, Me.DataColumn111, Me.DataColumn112, Me.DataColumn113, Me.DataColumn114, Me.DataColumn115, Me.DataColumn116, Me.DataColumn117, Me.DataColumn118, Me.DataColumn119, Me.DataColumn120, Me.DataColumn121, Me.DataColumn122, Me.DataColumn123, Me.DataColumn124, Me.DataColumn125, Me.DataColumn126, Me.DataColumn127, Me.DataColumn128, Me.DataColumn129, Me.DataColumn130, Me.DataColumn131, Me.DataColumn132, Me.DataColumn133, Me.DataColumn134, Me.DataColumn135, Me.DataColumn136, Me.DataColumn137, Me.DataColumn138, Me.DataColumn139, Me.DataColumn140, Me.DataColumn141, Me.DataColumn142, Me.DataColumn143, Me.DataColumn144, Me.DataColumn145, Me.DataColumn146, Me.DataColumn147, Me.DataColumn148, Me.DataColumn149, Me.DataColumn150, Me.DataColumn151, Me.DataColumn152, Me.DataColumn153, Me.DataColumn154, Me.DataColumn155, Me.DataColumn156, Me.DataColumn157, Me.DataColumn158, Me.DataColumn159, Me.DataColumn160, Me.DataColumn161, Me.DataColumn162, Me.DataColumn163, Me.DataColumn164, Me.DataColumn165, Me.DataColumn166, Me.DataColumn167, Me.DataColumn168, Me.DataColumn169, Me.DataColumn170, Me.DataColumn171, Me.DataColumn172, Me.DataColumn173, Me.DataColumn174, Me.DataColumn175, Me.DataColumn176, Me.DataColumn177, Me.DataColumn178, Me.DataColumn179, Me.DataColumn180, Me.DataColumn181, Me.DataColumn182, Me.DataColumn183, Me.DataColumn184, Me.DataColumn185, Me.DataColumn186, Me.DataColumn187, Me.DataColumn188, Me.DataColumn189, Me.DataColumn190, Me.DataColumn191, Me.DataColumn192, Me.DataColumn193, Me.DataColumn194, Me.DataColumn195, Me.DataColumn196, Me.DataColumn197, Me.DataColumn211, Me.DataColumn212, Me.DataColumn213, Me.DataColumn214, Me.DataColumn215, Me.DataColumn216, Me.DataColumn217, Me.DataColumn218, Me.DataColumn219, Me.DataColumn220, Me.DataColumn221, Me.DataColumn222, Me.DataColumn223, Me.DataColumn224, Me.DataColumn225, Me.DataColumn226, Me.DataColumn227, Me.DataColumn228, Me.DataColumn229, Me.DataColumn230, Me.DataColumn231, Me.DataColumn232, Me.DataColumn233, Me.DataColumn234, Me.DataColumn235, Me.DataColumn236, Me.DataColumn237, Me.DataColumn238, Me.DataColumn239, Me.DataColumn240, Me.DataColumn241, Me.DataColumn242, Me.DataColumn243, Me.DataColumn244, Me.DataColumn245, Me.DataColumn246, Me.DataColumn247, Me.DataColumn248, Me.DataColumn249, Me.DataColumn250, Me.DataColumn251, Me.DataColumn252, Me.DataColumn253, Me.DataColumn254, Me.DataColumn255, Me.DataColumn256})
        Me.table.TableName = "TableJoueurs"
        '
        'DataColumn110
        '
        Me.DataColumn110.ColumnName = "Index"
        Me.DataColumn110.DataType = GetType(System.Int32)
        '
        'DataColumn111
        '
        Me.DataColumn111.ColumnName = "PlayerID"
        Me.DataColumn111.DataType = GetType(System.Int32)
        '
        'DataColumn112
        '
        Me.DataColumn112.ColumnName = "Nom"
        '
        'DataColumn113
        '
        Me.DataColumn113.ColumnName = "NomDos"
        '
        'DataColumn114
        '
        Me.DataColumn114.ColumnName = "Commentaire"
        '
        'DataColumn115
        '
        Me.DataColumn115.ColumnName = "EspacementLettre"
        Me.DataColumn115.DataType = GetType(System.Int32)
        '
        'DataColumn116
        '
        Me.DataColumn116.ColumnName = "Nationalite"
        '
        'DataColumn117
        '
        Me.DataColumn117.ColumnName = "Age"
        Me.DataColumn117.DataType = GetType(System.Int32)
        '
        'DataColumn118
        '
        Me.DataColumn118.ColumnName = "PiedFort"
        '
        'DataColumn119
        '
        Me.DataColumn119.ColumnName = "Taille"
        Me.DataColumn119.DataType = GetType(System.Int32)
        '
        'DataColumn120
        '
        Me.DataColumn120.ColumnName = "Poids"
        Me.DataColumn120.DataType = GetType(System.Int32)
        '
        'DataColumn121
        '
        Me.DataColumn121.ColumnName = "Typedeprogression"
        Me.DataColumn121.DataType = GetType(System.Int32)
        '
        'DataColumn122
        '
        Me.DataColumn122.ColumnName = "MouvDribble"
        Me.DataColumn122.DataType = GetType(System.Int16)
        '
        'DataColumn123
        '
        Me.DataColumn123.ColumnName = "CoupFranc"
        Me.DataColumn123.DataType = GetType(System.Int16)
        '
        'DataColumn124
        '
        Me.DataColumn124.ColumnName = "Degagement"
        Me.DataColumn124.DataType = GetType(System.Int16)
        '
        'DataColumn125
        '
        Me.DataColumn125.ColumnName = "TirauBut"
        Me.DataColumn125.DataType = GetType(System.Int16)
        '
        'DataColumn126
        '
        Me.DataColumn126.ColumnName = "DanseapresBut1"
        Me.DataColumn126.DataType = GetType(System.Int16)
        '
        'DataColumn127
        '
        Me.DataColumn127.ColumnName = "DanseapresBut2"
        Me.DataColumn127.DataType = GetType(System.Int16)
        '
        'DataColumn128
        '
        Me.DataColumn128.ColumnName = "Coteprefere"
        '
        'DataColumn129
        '
        Me.DataColumn129.ColumnName = "Positionenregistree"
        '
        'DataColumn130
        '
        Me.DataColumn130.ColumnName = "AV"
        Me.DataColumn130.DataType = GetType(System.Boolean)
        '
        'DataColumn131
        '
        Me.DataColumn131.ColumnName = "SA"
        Me.DataColumn131.DataType = GetType(System.Boolean)
        '
        'DataColumn132
        '
        Me.DataColumn132.ColumnName = "AI"
        Me.DataColumn132.DataType = GetType(System.Boolean)
        '
        'DataColumn133
        '
        Me.DataColumn133.ColumnName = "MO"
        Me.DataColumn133.DataType = GetType(System.Boolean)
        '
        'DataColumn134
        '
        Me.DataColumn134.ColumnName = "ML"
        Me.DataColumn134.DataType = GetType(System.Boolean)
        '
        'DataColumn135
        '
        Me.DataColumn135.ColumnName = "MC"
        Me.DataColumn135.DataType = GetType(System.Boolean)
        '
        'DataColumn136
        '
        Me.DataColumn136.ColumnName = "AL"
        Me.DataColumn136.DataType = GetType(System.Boolean)
        '
        'DataColumn137
        '
        Me.DataColumn137.ColumnName = "MdF"
        Me.DataColumn137.DataType = GetType(System.Boolean)
        '
        'DataColumn138
        '
        Me.DataColumn138.ColumnName = "AR"
        Me.DataColumn138.DataType = GetType(System.Boolean)
        '
        'DataColumn139
        '
        Me.DataColumn139.ColumnName = "SAC"
        Me.DataColumn139.DataType = GetType(System.Boolean)
        '
        'DataColumn140
        '
        Me.DataColumn140.ColumnName = "LAC"
        Me.DataColumn140.DataType = GetType(System.Boolean)
        '
        'DataColumn141
        '
        Me.DataColumn141.ColumnName = "GB"
        Me.DataColumn141.DataType = GetType(System.Boolean)
        '
        'DataColumn142
        '
        Me.DataColumn142.ColumnName = "Attaque"
        Me.DataColumn142.DataType = GetType(System.Int32)
        '
        'DataColumn143
        '
        Me.DataColumn143.ColumnName = "Defense"
        Me.DataColumn143.DataType = GetType(System.Int32)
        '
        'DataColumn144
        '
        Me.DataColumn144.ColumnName = "Equilibre"
        Me.DataColumn144.DataType = GetType(System.Int32)
        '
        'DataColumn145
        '
        Me.DataColumn145.ColumnName = "ConditionPhysique"
        Me.DataColumn145.DataType = GetType(System.Int32)
        '
        'DataColumn146
        '
        Me.DataColumn146.ColumnName = "Vitessemaximum"
        Me.DataColumn146.DataType = GetType(System.Int32)
        '
        'DataColumn147
        '
        Me.DataColumn147.ColumnName = "Acceleration"
        Me.DataColumn147.DataType = GetType(System.Int32)
        '
        'DataColumn148
        '
        Me.DataColumn148.ColumnName = "Reaction"
        Me.DataColumn148.DataType = GetType(System.Int32)
        '
        'DataColumn149
        '
        Me.DataColumn149.ColumnName = "Agilite"
        Me.DataColumn149.DataType = GetType(System.Int32)
        '
        'DataColumn150
        '
        Me.DataColumn150.ColumnName = "PrDribble"
        Me.DataColumn150.DataType = GetType(System.Int32)
        '
        'DataColumn151
        '
        Me.DataColumn151.ColumnName = "VtDribble"
        Me.DataColumn151.DataType = GetType(System.Int32)
        '
        'DataColumn152
        '
        Me.DataColumn152.ColumnName = "PrPasseCourte"
        Me.DataColumn152.DataType = GetType(System.Int32)
        '
        'DataColumn153
        '
        Me.DataColumn153.ColumnName = "VtPasseCourte"
        Me.DataColumn153.DataType = GetType(System.Int32)
        '
        'DataColumn154
        '
        Me.DataColumn154.ColumnName = "PrPasseLongue"
        Me.DataColumn154.DataType = GetType(System.Int32)
        '
        'DataColumn155
        '
        Me.DataColumn155.ColumnName = "VtPasseLongue"
        Me.DataColumn155.DataType = GetType(System.Int32)
        '
        'DataColumn156
        '
        Me.DataColumn156.ColumnName = "PrecisionTir"
        Me.DataColumn156.DataType = GetType(System.Int32)
        '
        'DataColumn157
        '
        Me.DataColumn157.ColumnName = "PuissanceTir"
        Me.DataColumn157.DataType = GetType(System.Int32)
        '
        'DataColumn158
        '
        Me.DataColumn158.ColumnName = "TechniqueTir"
        Me.DataColumn158.DataType = GetType(System.Int32)
        '
        'DataColumn159
        '
        Me.DataColumn159.ColumnName = "PrecisionCF"
        Me.DataColumn159.DataType = GetType(System.Int32)
        '
        'DataColumn160
        '
        Me.DataColumn160.ColumnName = "Effet"
        Me.DataColumn160.DataType = GetType(System.Int32)
        '
        'DataColumn161
        '
        Me.DataColumn161.ColumnName = "Tete"
        Me.DataColumn161.DataType = GetType(System.Int32)
        '
        'DataColumn162
        '
        Me.DataColumn162.ColumnName = "Detente"
        Me.DataColumn162.DataType = GetType(System.Int32)
        '
        'DataColumn163
        '
        Me.DataColumn163.ColumnName = "Technique"
        Me.DataColumn163.DataType = GetType(System.Int32)
        '
        'DataColumn164
        '
        Me.DataColumn164.ColumnName = "Agressivite"
        Me.DataColumn164.DataType = GetType(System.Int32)
        '
        'DataColumn165
        '
        Me.DataColumn165.ColumnName = "Mental"
        Me.DataColumn165.DataType = GetType(System.Int32)
        '
        'DataColumn166
        '
        Me.DataColumn166.ColumnName = "TechniqueGardien"
        Me.DataColumn166.DataType = GetType(System.Int32)
        '
        'DataColumn167
        '
        Me.DataColumn167.ColumnName = "Jeud'Equipe"
        Me.DataColumn167.DataType = GetType(System.Int32)
        '
        'DataColumn168
        '
        Me.DataColumn168.ColumnName = "Endurance"
        Me.DataColumn168.DataType = GetType(System.Int32)
        '
        'DataColumn169
        '
        Me.DataColumn169.ColumnName = "PrPiedFaible"
        Me.DataColumn169.DataType = GetType(System.Int32)
        '
        'DataColumn170
        '
        Me.DataColumn170.ColumnName = "FrPiedFaible"
        Me.DataColumn170.DataType = GetType(System.Int32)
        '
        'DataColumn171
        '
        Me.DataColumn171.ColumnName = "FrequenceBlessure"
        '
        'DataColumn172
        '
        Me.DataColumn172.ColumnName = "Dribble"
        Me.DataColumn172.DataType = GetType(System.Boolean)
        '
        'DataColumn173
        '
        Me.DataColumn173.ColumnName = "Garderleballonendribble"
        Me.DataColumn173.DataType = GetType(System.Boolean)
        '
        'DataColumn174
        '
        Me.DataColumn174.ColumnName = "Placement"
        Me.DataColumn174.DataType = GetType(System.Boolean)
        '
        'DataColumn175
        '
        Me.DataColumn175.ColumnName = "Reflexe"
        Me.DataColumn175.DataType = GetType(System.Boolean)
        '
        'DataColumn176
        '
        Me.DataColumn176.ColumnName = "Leader"
        Me.DataColumn176.DataType = GetType(System.Boolean)
        '
        'DataColumn177
        '
        Me.DataColumn177.ColumnName = "Passeur"
        Me.DataColumn177.DataType = GetType(System.Boolean)
        '
        'DataColumn178
        '
        Me.DataColumn178.ColumnName = "Buteur"
        Me.DataColumn178.DataType = GetType(System.Boolean)
        '
        'DataColumn179
        '
        Me.DataColumn179.ColumnName = "Buteur1contre1"
        Me.DataColumn179.DataType = GetType(System.Boolean)
        '
        'DataColumn180
        '
        Me.DataColumn180.ColumnName = "JoueurdePointe"
        Me.DataColumn180.DataType = GetType(System.Boolean)
        '
        'DataColumn181
        '
        Me.DataColumn181.ColumnName = "Lignes"
        Me.DataColumn181.DataType = GetType(System.Boolean)
        '
        'DataColumn182
        '
        Me.DataColumn182.ColumnName = "Tiraucentre"
        Me.DataColumn182.DataType = GetType(System.Boolean)
        '
        'DataColumn183
        '
        Me.DataColumn183.ColumnName = "Cote"
        Me.DataColumn183.DataType = GetType(System.Boolean)
        '
        'DataColumn184
        '
        Me.DataColumn184.ColumnName = "Centre"
        Me.DataColumn184.DataType = GetType(System.Boolean)
        '
        'DataColumn185
        '
        Me.DataColumn185.ColumnName = "Penalty"
        Me.DataColumn185.DataType = GetType(System.Boolean)
        '
        'DataColumn186
        '
        Me.DataColumn186.ColumnName = "PassesansControle"
        Me.DataColumn186.DataType = GetType(System.Boolean)
        '
        'DataColumn187
        '
        Me.DataColumn187.ColumnName = "Exterieur"
        Me.DataColumn187.DataType = GetType(System.Boolean)
        '
        'DataColumn188
        '
        Me.DataColumn188.ColumnName = "Marquage"
        Me.DataColumn188.DataType = GetType(System.Boolean)
        '
        'DataColumn189
        '
        Me.DataColumn189.ColumnName = "TacleGlisse"
        Me.DataColumn189.DataType = GetType(System.Boolean)
        '
        'DataColumn190
        '
        Me.DataColumn190.ColumnName = "Couverture"
        Me.DataColumn190.DataType = GetType(System.Boolean)
        '
        'DataColumn191
        '
        Me.DataColumn191.ColumnName = "DefenseenLigne"
        Me.DataColumn191.DataType = GetType(System.Boolean)
        '
        'DataColumn192
        '
        Me.DataColumn192.ColumnName = "GardiensurPenalty"
        Me.DataColumn192.DataType = GetType(System.Boolean)
        '
        'DataColumn193
        '
        Me.DataColumn193.ColumnName = "Gardien1contre1"
        Me.DataColumn193.DataType = GetType(System.Boolean)
        '
        'DataColumn194
        '
        Me.DataColumn194.ColumnName = "ToucheLongue"
        Me.DataColumn194.DataType = GetType(System.Boolean)
        '
        'DataColumn195
        '
        Me.DataColumn195.ColumnName = "SelNat"
        Me.DataColumn195.DataType = GetType(System.Int32)
        '
        'DataColumn196
        '
        Me.DataColumn196.ColumnName = "Team"
        Me.DataColumn196.DataType = GetType(System.Int32)
        '
        'DataColumn197
        '
        Me.DataColumn197.ColumnName = "Other"
        Me.DataColumn197.DataType = GetType(System.Int32)
        '
        'DataColumn211
        '
        Me.DataColumn211.ColumnName = "FreePlayers"
        Me.DataColumn211.DataType = GetType(System.Int16)
        '
        'DataColumn212
        '
        Me.DataColumn212.ColumnName = "NumeroSelNat"
        '
        'DataColumn213
        '
        Me.DataColumn213.ColumnName = "NumeroClub"
        '
        'DataColumn214
        '
        Me.DataColumn214.ColumnName = "Other2"
        Me.DataColumn214.DataType = GetType(System.Int32)
        '
        'DataColumn215
        '
        Me.DataColumn215.ColumnName = "Boots"
        Me.DataColumn215.DataType = GetType(System.Int32)
        '
        'DataColumn216
        '
        Me.DataColumn216.ColumnName = "Gloves"
        Me.DataColumn216.DataType = GetType(System.Boolean)
        '
        'DataColumn217
        '
        Me.DataColumn217.ColumnName = "FaceSlot"
        '
        'DataColumn218
        '
        Me.DataColumn218.ColumnName = "HairSlot"
        '
        'DataColumn219
        '
        Me.DataColumn219.ColumnName = "Activation"
        '
        'DataColumn220
        '
        Me.DataColumn220.ColumnName = "LinkingFace"
        Me.DataColumn220.DataType = GetType(System.Boolean)
        '
        'DataColumn221
        '
        Me.DataColumn221.ColumnName = "LinkingHair"
        Me.DataColumn221.DataType = GetType(System.Boolean)
        '
        'DataColumn222
        '
        Me.DataColumn222.ColumnName = "FaceMode"
        '
        'DataColumn223
        '
        Me.DataColumn223.ColumnName = "CRonaldoDribble"
        Me.DataColumn223.DataType = GetType(System.Boolean)
        '
        'DataColumn224
        '
        Me.DataColumn224.ColumnName = "FlipFlapDribble"
        Me.DataColumn224.DataType = GetType(System.Boolean)
        '
        'DataColumn225
        '
        Me.DataColumn225.ColumnName = "PlayerType"
        '
        'DataColumn226
        '
        Me.DataColumn226.ColumnName = "FBR"
        Me.DataColumn226.DataType = GetType(System.Boolean)
        '
        'DataColumn227
        '
        Me.DataColumn227.ColumnName = "CFBR"
        Me.DataColumn227.DataType = GetType(System.Int32)
        '
        'DataColumn228
        '
        Me.DataColumn228.ColumnName = "FBL"
        Me.DataColumn228.DataType = GetType(System.Boolean)
        '
        'DataColumn229
        '
        Me.DataColumn229.ColumnName = "CFBL"
        Me.DataColumn229.DataType = GetType(System.Int32)
        '
        'DataColumn230
        '
        Me.DataColumn230.ColumnName = "WBR"
        Me.DataColumn230.DataType = GetType(System.Boolean)
        '
        'DataColumn231
        '
        Me.DataColumn231.ColumnName = "CWBR"
        Me.DataColumn231.DataType = GetType(System.Int32)
        '
        'DataColumn232
        '
        Me.DataColumn232.ColumnName = "WBL"
        Me.DataColumn232.DataType = GetType(System.Boolean)
        '
        'DataColumn233
        '
        Me.DataColumn233.ColumnName = "CWBL"
        Me.DataColumn233.DataType = GetType(System.Int32)
        '
        'DataColumn234
        '
        Me.DataColumn234.ColumnName = "UnderShort"
        Me.DataColumn234.DataType = GetType(System.Boolean)
        '
        'DataColumn235
        '
        Me.DataColumn235.ColumnName = "ColorUnderShort"
        Me.DataColumn235.DataType = GetType(System.Int32)
        '
        'DataColumn236
        '
        Me.DataColumn236.ColumnName = "Tape"
        Me.DataColumn236.DataType = GetType(System.Boolean)
        '
        'DataColumn237
        '
        Me.DataColumn237.ColumnName = "UniformSocks"
        Me.DataColumn237.DataType = GetType(System.Int32)
        '
        'DataColumn238
        '
        Me.DataColumn238.ColumnName = "UniformSleeves"
        Me.DataColumn238.DataType = GetType(System.Int32)
        '
        'DataColumn239
        '
        Me.DataColumn239.ColumnName = "NeckLength"
        Me.DataColumn239.DataType = GetType(System.Int32)
        '
        'DataColumn240
        '
        Me.DataColumn240.ColumnName = "NeckWidth"
        Me.DataColumn240.DataType = GetType(System.Int32)
        '
        'DataColumn241
        '
        Me.DataColumn241.ColumnName = "ShoulderHeight"
        Me.DataColumn241.DataType = GetType(System.Int32)
        '
        'DataColumn242
        '
        Me.DataColumn242.ColumnName = "ShoulderWidth"
        Me.DataColumn242.DataType = GetType(System.Int32)
        '
        'DataColumn243
        '
        Me.DataColumn243.ColumnName = "Chest"
        Me.DataColumn243.DataType = GetType(System.Int32)
        '
        'DataColumn244
        '
        Me.DataColumn244.ColumnName = "Waist"
        Me.DataColumn244.DataType = GetType(System.Int32)
        '
        'DataColumn245
        '
        Me.DataColumn245.ColumnName = "Arm"
        Me.DataColumn245.DataType = GetType(System.Int32)
        '
        'DataColumn246
        '
        Me.DataColumn246.ColumnName = "LegCirc"
        Me.DataColumn246.DataType = GetType(System.Int32)
        '
        'DataColumn247
        '
        Me.DataColumn247.ColumnName = "Calf"
        Me.DataColumn247.DataType = GetType(System.Int32)
        '
        'DataColumn248
        '
        Me.DataColumn248.ColumnName = "LegLength"
        Me.DataColumn248.DataType = GetType(System.Int32)
        '
        'DataColumn249
        '
        Me.DataColumn249.ColumnName = "HeadLength"
        Me.DataColumn249.DataType = GetType(System.Int32)
        '
        'DataColumn250
        '
        Me.DataColumn250.ColumnName = "HeadWidth"
        Me.DataColumn250.DataType = GetType(System.Int32)
        '
        'DataColumn251
        '
        Me.DataColumn251.ColumnName = "HeadDepth"
        Me.DataColumn251.DataType = GetType(System.Int32)
        '
        'DataColumn252
        '
        Me.DataColumn252.ColumnName = "SkinColor"
        Me.DataColumn252.DataType = GetType(System.Int32)
        '
        'DataColumn253
        '
        Me.DataColumn253.ColumnName = "SkinTexture"
        Me.DataColumn253.DataType = GetType(System.Int32)
        '
        'DataColumn254
        '
        Me.DataColumn254.ColumnName = "FaceKitserver"
        '
        'DataColumn255
        '
        Me.DataColumn255.ColumnName = "HairKitserver"
        '
        'DataColumn256
        '
        Me.DataColumn256.ColumnName = "BootKitserver"
        '
        'CheckBoxSelectAll
        '
        Me.CheckBoxSelectAll.AutoSize = True
        Me.CheckBoxSelectAll.Location = New System.Drawing.Point(533, 748)
        Me.CheckBoxSelectAll.Name = "CheckBoxSelectAll"
        Me.CheckBoxSelectAll.Size = New System.Drawing.Size(70, 17)
        Me.CheckBoxSelectAll.TabIndex = 84
        Me.CheckBoxSelectAll.Text = "Select All"
        Me.CheckBoxSelectAll.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 749)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 13)
        Me.Label2.TabIndex = 85
        Me.Label2.Text = "Nb of Selected Players"
        '
        'TextBoxSelectedPlayers
        '
        Me.TextBoxSelectedPlayers.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextBoxSelectedPlayers.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSelectedPlayers.Location = New System.Drawing.Point(167, 748)
        Me.TextBoxSelectedPlayers.Name = "TextBoxSelectedPlayers"
        Me.TextBoxSelectedPlayers.Size = New System.Drawing.Size(37, 20)
        Me.TextBoxSelectedPlayers.TabIndex = 88
        Me.TextBoxSelectedPlayers.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxNbPlayerDestTeam
        '
        Me.TextBoxNbPlayerDestTeam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextBoxNbPlayerDestTeam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxNbPlayerDestTeam.Location = New System.Drawing.Point(167, 774)
        Me.TextBoxNbPlayerDestTeam.Name = "TextBoxNbPlayerDestTeam"
        Me.TextBoxNbPlayerDestTeam.Size = New System.Drawing.Size(37, 20)
        Me.TextBoxNbPlayerDestTeam.TabIndex = 89
        Me.TextBoxNbPlayerDestTeam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 777)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(153, 13)
        Me.Label4.TabIndex = 90
        Me.Label4.Text = "Nb Players in destination Team"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(210, 777)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 91
        Me.Label6.Text = "x"
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'BGW2
        '
        Me.BGW2.WorkerReportsProgress = True
        Me.BGW2.WorkerSupportsCancellation = True
        '
        'FIFAtoPES
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(1160, 799)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBoxNbPlayerDestTeam)
        Me.Controls.Add(Me.TextBoxSelectedPlayers)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CheckBoxSelectAll)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.ButtonSearch)
        Me.Controls.Add(Me.NUDMinimumAge)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.Label124)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.ComboSelec)
        Me.Controls.Add(Me.TextBoxName3)
        Me.Controls.Add(Me.Label122)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FIFAtoPES"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "P.E.E.S. | FIFA to PES Converter Tool v1.00"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox107.ResumeLayout(False)
        Me.GroupBox107.PerformLayout()
        CType(Me.PictureBoxPos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.NUDTaille, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDPoids, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDEndu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDFrPiedFai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDPrecPiedFai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.NUDPrecTir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDVitPasLg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDJeuEquipe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDTechGB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDMental, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDPrecPasLg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDVitPasCt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDPrecPasCt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDAgres, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDTech, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDDetente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDTete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDEffet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDPrecCF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDTechTir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDPuisTir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDVitDrib, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDPrecDrib, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDAgilite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDReac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDAccel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDVitMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDCondPhys, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDEqui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDDefense, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDAttaque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDMinimumAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.table, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
