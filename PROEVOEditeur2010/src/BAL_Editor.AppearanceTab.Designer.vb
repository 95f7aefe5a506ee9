Partial Class BAL_Editor
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.NUDTete.Location = New System.Drawing.Point(356, 196)
        Me.NUDTete.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDTete.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDTete.Name = "NUDTete"
        Me.NUDTete.Size = New System.Drawing.Size(49, 20)
        Me.NUDTete.TabIndex = 19
        Me.NUDTete.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDTete.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(267, 172)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(43, 13)
        Me.Label23.TabIndex = 31
        Me.Label23.Text = "Swerve"
        '
        'NUDEffet
        '
        Me.NUDEffet.Location = New System.Drawing.Point(356, 170)
        Me.NUDEffet.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDEffet.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDEffet.Name = "NUDEffet"
        Me.NUDEffet.Size = New System.Drawing.Size(49, 20)
        Me.NUDEffet.TabIndex = 18
        Me.NUDEffet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDEffet.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(267, 146)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(77, 13)
        Me.Label24.TabIndex = 29
        Me.Label24.Text = "Free Kick Acc."
        '
        'NUDPrecCF
        '
        Me.NUDPrecCF.Location = New System.Drawing.Point(356, 144)
        Me.NUDPrecCF.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDPrecCF.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDPrecCF.Name = "NUDPrecCF"
        Me.NUDPrecCF.Size = New System.Drawing.Size(49, 20)
        Me.NUDPrecCF.TabIndex = 17
        Me.NUDPrecCF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDPrecCF.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(267, 120)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(83, 13)
        Me.Label25.TabIndex = 27
        Me.Label25.Text = "Shot Technique"
        '
        'NUDTechTir
        '
        Me.NUDTechTir.Location = New System.Drawing.Point(356, 118)
        Me.NUDTechTir.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDTechTir.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDTechTir.Name = "NUDTechTir"
        Me.NUDTechTir.Size = New System.Drawing.Size(49, 20)
        Me.NUDTechTir.TabIndex = 16
        Me.NUDTechTir.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDTechTir.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(267, 94)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(62, 13)
        Me.Label26.TabIndex = 25
        Me.Label26.Text = "Shot Power"
        '
        'NUDPuisTir
        '
        Me.NUDPuisTir.Location = New System.Drawing.Point(356, 92)
        Me.NUDPuisTir.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDPuisTir.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDPuisTir.Name = "NUDPuisTir"
        Me.NUDPuisTir.Size = New System.Drawing.Size(49, 20)
        Me.NUDPuisTir.TabIndex = 15
        Me.NUDPuisTir.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDPuisTir.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(6, 275)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(74, 13)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "Dribble Speed"
        '
        'NUDVitDrib
        '
        Me.NUDVitDrib.Location = New System.Drawing.Point(89, 273)
        Me.NUDVitDrib.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDVitDrib.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDVitDrib.Name = "NUDVitDrib"
        Me.NUDVitDrib.Size = New System.Drawing.Size(49, 20)
        Me.NUDVitDrib.TabIndex = 9
        Me.NUDVitDrib.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDVitDrib.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(6, 249)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(65, 13)
        Me.Label15.TabIndex = 17
        Me.Label15.Text = "Dribble Acc."
        '
        'NUDPrecDrib
        '
        Me.NUDPrecDrib.Location = New System.Drawing.Point(89, 247)
        Me.NUDPrecDrib.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDPrecDrib.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDPrecDrib.Name = "NUDPrecDrib"
        Me.NUDPrecDrib.Size = New System.Drawing.Size(49, 20)
        Me.NUDPrecDrib.TabIndex = 8
        Me.NUDPrecDrib.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDPrecDrib.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(6, 223)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(34, 13)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "Agility"
        '
        'NUDAgilite
        '
        Me.NUDAgilite.Location = New System.Drawing.Point(89, 221)
        Me.NUDAgilite.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDAgilite.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDAgilite.Name = "NUDAgilite"
        Me.NUDAgilite.Size = New System.Drawing.Size(49, 20)
        Me.NUDAgilite.TabIndex = 7
        Me.NUDAgilite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDAgilite.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(6, 197)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(55, 13)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "Response"
        '
        'NUDReac
        '
        Me.NUDReac.Location = New System.Drawing.Point(89, 196)
        Me.NUDReac.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDReac.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDReac.Name = "NUDReac"
        Me.NUDReac.Size = New System.Drawing.Size(49, 20)
        Me.NUDReac.TabIndex = 6
        Me.NUDReac.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDReac.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(6, 171)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(66, 13)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "Acceleration"
        '
        'NUDAccel
        '
        Me.NUDAccel.Location = New System.Drawing.Point(89, 169)
        Me.NUDAccel.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDAccel.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDAccel.Name = "NUDAccel"
        Me.NUDAccel.Size = New System.Drawing.Size(49, 20)
        Me.NUDAccel.TabIndex = 5
        Me.NUDAccel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDAccel.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(6, 145)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 13)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Top Speed"
        '
        'NUDVitMax
        '
        Me.NUDVitMax.Location = New System.Drawing.Point(89, 143)
        Me.NUDVitMax.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDVitMax.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDVitMax.Name = "NUDVitMax"
        Me.NUDVitMax.Size = New System.Drawing.Size(49, 20)
        Me.NUDVitMax.TabIndex = 4
        Me.NUDVitMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDVitMax.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(6, 119)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 13)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Stamina"
        '
        'NUDCondPhys
        '
        Me.NUDCondPhys.Location = New System.Drawing.Point(89, 117)
        Me.NUDCondPhys.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDCondPhys.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDCondPhys.Name = "NUDCondPhys"
        Me.NUDCondPhys.Size = New System.Drawing.Size(49, 20)
        Me.NUDCondPhys.TabIndex = 3
        Me.NUDCondPhys.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDCondPhys.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(6, 93)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(73, 13)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Body Balance"
        '
        'NUDEqui
        '
        Me.NUDEqui.Location = New System.Drawing.Point(89, 91)
        Me.NUDEqui.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDEqui.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDEqui.Name = "NUDEqui"
        Me.NUDEqui.Size = New System.Drawing.Size(49, 20)
        Me.NUDEqui.TabIndex = 2
        Me.NUDEqui.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDEqui.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(6, 67)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Defence"
        '
        'NUDDefense
        '
        Me.NUDDefense.Location = New System.Drawing.Point(89, 65)
        Me.NUDDefense.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDDefense.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDDefense.Name = "NUDDefense"
        Me.NUDDefense.Size = New System.Drawing.Size(49, 20)
        Me.NUDDefense.TabIndex = 1
        Me.NUDDefense.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDDefense.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.Window
        Me.TabPage5.Controls.Add(Me.GroupBox9)
        Me.TabPage5.Controls.Add(Me.GroupBox100)
        Me.TabPage5.Controls.Add(Me.GroupBox95)
        Me.TabPage5.Controls.Add(Me.GroupBox91)
        Me.TabPage5.ImageIndex = 2
        Me.TabPage5.Location = New System.Drawing.Point(4, 23)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1018, 658)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Face/Accessories / Motion"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.NUDCF)
        Me.GroupBox9.Controls.Add(Me.NUDDribble)
        Me.GroupBox9.Controls.Add(Me.NUDTAB)
        Me.GroupBox9.Controls.Add(Me.NUDDeg)
        Me.GroupBox9.Controls.Add(Me.NUDDAB1)
        Me.GroupBox9.Controls.Add(Me.NUDDAB2)
        Me.GroupBox9.Controls.Add(Me.Label59)
        Me.GroupBox9.Controls.Add(Me.Label60)
        Me.GroupBox9.Controls.Add(Me.Label58)
        Me.GroupBox9.Controls.Add(Me.Label62)
        Me.GroupBox9.Controls.Add(Me.Label57)
        Me.GroupBox9.Controls.Add(Me.Label63)
        Me.GroupBox9.Location = New System.Drawing.Point(348, 239)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(195, 184)
        Me.GroupBox9.TabIndex = 75
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Motion"
        '
        'NUDCF
        '
        Me.NUDCF.Location = New System.Drawing.Point(128, 47)
        Me.NUDCF.Maximum = New Decimal(New Integer() {11, 0, 0, 0})
        Me.NUDCF.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDCF.Name = "NUDCF"
        Me.NUDCF.Size = New System.Drawing.Size(57, 20)
        Me.NUDCF.TabIndex = 13
        Me.NUDCF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDCF.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUDDribble
        '
        Me.NUDDribble.Location = New System.Drawing.Point(128, 20)
        Me.NUDDribble.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NUDDribble.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDDribble.Name = "NUDDribble"
        Me.NUDDribble.Size = New System.Drawing.Size(57, 20)
        Me.NUDDribble.TabIndex = 12
        Me.NUDDribble.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDDribble.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUDTAB
        '
        Me.NUDTAB.Location = New System.Drawing.Point(128, 74)
        Me.NUDTAB.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NUDTAB.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDTAB.Name = "NUDTAB"
        Me.NUDTAB.Size = New System.Drawing.Size(57, 20)
        Me.NUDTAB.TabIndex = 14
        Me.NUDTAB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDTAB.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUDDeg
        '
        Me.NUDDeg.Location = New System.Drawing.Point(128, 101)
        Me.NUDDeg.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NUDDeg.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDDeg.Name = "NUDDeg"
        Me.NUDDeg.Size = New System.Drawing.Size(57, 20)
        Me.NUDDeg.TabIndex = 15
        Me.NUDDeg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDDeg.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUDDAB1
        '
        Me.NUDDAB1.Location = New System.Drawing.Point(128, 128)
        Me.NUDDAB1.Maximum = New Decimal(New Integer() {71, 0, 0, 0})
        Me.NUDDAB1.Name = "NUDDAB1"
        Me.NUDDAB1.Size = New System.Drawing.Size(57, 20)
        Me.NUDDAB1.TabIndex = 16
        Me.NUDDAB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDDAB2
        '
        Me.NUDDAB2.Location = New System.Drawing.Point(128, 155)
        Me.NUDDAB2.Maximum = New Decimal(New Integer() {71, 0, 0, 0})
        Me.NUDDAB2.Name = "NUDDAB2"
        Me.NUDDAB2.Size = New System.Drawing.Size(57, 20)
        Me.NUDDAB2.TabIndex = 17
        Me.NUDDAB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label59.Location = New System.Drawing.Point(7, 103)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(80, 13)
        Me.Label59.TabIndex = 39
        Me.Label59.Text = "Drop Kick Style"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label60.Location = New System.Drawing.Point(7, 76)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(68, 13)
        Me.Label60.TabIndex = 37
        Me.Label60.Text = "Penalty Style"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(7, 49)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(78, 13)
        Me.Label58.TabIndex = 35
        Me.Label58.Text = "Free Kick Style"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label62.Location = New System.Drawing.Point(7, 157)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(94, 13)
        Me.Label62.TabIndex = 45
        Me.Label62.Text = "Goal Celebration 2"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label57.Location = New System.Drawing.Point(7, 22)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(74, 13)
        Me.Label57.TabIndex = 33
        Me.Label57.Text = "Dribbling Style"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label63.Location = New System.Drawing.Point(7, 130)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(94, 13)
        Me.Label63.TabIndex = 43
        Me.Label63.Text = "Goal Celebration 1"
        '
        'GroupBox100
        '
        Me.GroupBox100.Controls.Add(Me.TextBoxSkinColor)
        Me.GroupBox100.Controls.Add(Me.NUDSkinTexture)
        Me.GroupBox100.Controls.Add(Me.NUDSkinColor)
        Me.GroupBox100.Controls.Add(Me.Label408)
        Me.GroupBox100.Controls.Add(Me.Label355)
        Me.GroupBox100.Location = New System.Drawing.Point(348, 127)
        Me.GroupBox100.Name = "GroupBox100"
        Me.GroupBox100.Size = New System.Drawing.Size(195, 106)
        Me.GroupBox100.TabIndex = 42
        Me.GroupBox100.TabStop = False
        Me.GroupBox100.Text = "Appearance"
        '
        'TextBoxSkinColor
        '
        Me.TextBoxSkinColor.Location = New System.Drawing.Point(147, 20)
        Me.TextBoxSkinColor.Multiline = True
        Me.TextBoxSkinColor.Name = "TextBoxSkinColor"
        Me.TextBoxSkinColor.ReadOnly = True
        Me.TextBoxSkinColor.Size = New System.Drawing.Size(42, 48)
        Me.TextBoxSkinColor.TabIndex = 40
        '
        'NUDSkinTexture
        '
        Me.NUDSkinTexture.Location = New System.Drawing.Point(92, 48)
        Me.NUDSkinTexture.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NUDSkinTexture.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDSkinTexture.Name = "NUDSkinTexture"
        Me.NUDSkinTexture.Size = New System.Drawing.Size(49, 20)
        Me.NUDSkinTexture.TabIndex = 15
        Me.NUDSkinTexture.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDSkinTexture.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUDSkinColor
        '
        Me.NUDSkinColor.Location = New System.Drawing.Point(92, 21)
        Me.NUDSkinColor.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NUDSkinColor.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDSkinColor.Name = "NUDSkinColor"
        Me.NUDSkinColor.Size = New System.Drawing.Size(49, 20)
        Me.NUDSkinColor.TabIndex = 14
        Me.NUDSkinColor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDSkinColor.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label408
        '
        Me.Label408.AutoSize = True
        Me.Label408.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label408.Location = New System.Drawing.Point(6, 50)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(67, 13)
        Me.Label408.TabIndex = 9
        Me.Label408.Text = "Skin Texture"
        '
        'Label355
        '
        Me.Label355.AutoSize = True
        Me.Label355.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label355.Location = New System.Drawing.Point(6, 23)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(55, 13)
        Me.Label355.TabIndex = 7
        Me.Label355.Text = "Skin Color"
        '
        'GroupBox95
        '
        Me.GroupBox95.Controls.Add(Me.CheckBox_Untucked)
        Me.GroupBox95.Controls.Add(Me.PictureBoxBoots)
        Me.GroupBox95.Controls.Add(Me.GroupBox109)
        Me.GroupBox95.Controls.Add(Me.TextBoxCUS)
        Me.GroupBox95.Controls.Add(Me.GroupBox96)
        Me.GroupBox95.Controls.Add(Me.GroupBox98)
        Me.GroupBox95.Controls.Add(Me.ComboBoxCUS)
        Me.GroupBox95.Controls.Add(Me.Label425)
        Me.GroupBox95.Controls.Add(Me.ComboBoxBoots)
        Me.GroupBox95.Controls.Add(Me.CheckBoxGloves)
        Me.GroupBox95.Controls.Add(Me.LabelGloves)
        Me.GroupBox95.Controls.Add(Me.CheckBoxUndershort)
        Me.GroupBox95.Controls.Add(Me.CheckBoxTape)
        Me.GroupBox95.Location = New System.Drawing.Point(14, 126)
        Me.GroupBox95.Name = "GroupBox95"
        Me.GroupBox95.Size = New System.Drawing.Size(328, 501)
        Me.GroupBox95.TabIndex = 40
        Me.GroupBox95.TabStop = False
        Me.GroupBox95.Text = "Accessories"
        '
        'CheckBox_Untucked
        '
        Me.CheckBox_Untucked.AutoSize = True
        Me.CheckBox_Untucked.Checked = True
        Me.CheckBox_Untucked.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Untucked.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox_Untucked.Location = New System.Drawing.Point(12, 396)
        Me.CheckBox_Untucked.Name = "CheckBox_Untucked"
        Me.CheckBox_Untucked.Size = New System.Drawing.Size(139, 17)
        Me.CheckBox_Untucked.TabIndex = 78
        Me.CheckBox_Untucked.Text = "Tucked/Untucked Shirt"
        Me.CheckBox_Untucked.UseVisualStyleBackColor = True
        '
        'PictureBoxBoots
        '
        Me.PictureBoxBoots.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxBoots.Location = New System.Drawing.Point(73, 46)
        Me.PictureBoxBoots.Name = "PictureBoxBoots"
        Me.PictureBoxBoots.Size = New System.Drawing.Size(128, 128)
        Me.PictureBoxBoots.TabIndex = 76
        Me.PictureBoxBoots.TabStop = False
        '
        'GroupBox109
        '
        Me.GroupBox109.Controls.Add(Me.Label410)
        Me.GroupBox109.Controls.Add(Me.ComboBoxUniSleeves)
        Me.GroupBox109.Controls.Add(Me.Label424)
        Me.GroupBox109.Controls.Add(Me.ComboBoxUniSocks)
        Me.GroupBox109.Location = New System.Drawing.Point(6, 419)
        Me.GroupBox109.Name = "GroupBox109"
        Me.GroupBox109.Size = New System.Drawing.Size(313, 74)
        Me.GroupBox109.TabIndex = 38
        Me.GroupBox109.TabStop = False
        Me.GroupBox109.Text = "Uniform Style"
        '
        'Label410
        '
        Me.Label410.AutoSize = True
        Me.Label410.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label410.Location = New System.Drawing.Point(6, 22)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(45, 13)
        Me.Label410.TabIndex = 7
        Me.Label410.Text = "Sleeves"
        '
        'ComboBoxUniSleeves
        '
        Me.ComboBoxUniSleeves.FormattingEnabled = True
        Me.ComboBoxUniSleeves.Items.AddRange(New Object() {"Auto", "Courtes", "Longues"})
        Me.ComboBoxUniSleeves.Location = New System.Drawing.Point(120, 19)
        Me.ComboBoxUniSleeves.Name = "ComboBoxUniSleeves"
        Me.ComboBoxUniSleeves.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxUniSleeves.TabIndex = 8
        '
        'Label424
        '
        Me.Label424.AutoSize = True
        Me.Label424.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label424.Location = New System.Drawing.Point(6, 49)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(92, 13)
        Me.Label424.TabIndex = 5
        Me.Label424.Text = "Longueur des bas"
        '
        'ComboBoxUniSocks
        '
        Me.ComboBoxUniSocks.FormattingEnabled = True
        Me.ComboBoxUniSocks.Items.AddRange(New Object() {"Long", "Normal"})
        Me.ComboBoxUniSocks.Location = New System.Drawing.Point(120, 46)
        Me.ComboBoxUniSocks.Name = "ComboBoxUniSocks"
        Me.ComboBoxUniSocks.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxUniSocks.TabIndex = 6
        '
        'TextBoxCUS
        '
        Me.TextBoxCUS.Location = New System.Drawing.Point(237, 348)
        Me.TextBoxCUS.Name = "TextBoxCUS"
        Me.TextBoxCUS.ReadOnly = True
        Me.TextBoxCUS.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxCUS.TabIndex = 37
        '
        'GroupBox96
        '
        Me.GroupBox96.Controls.Add(Me.TextBoxCWBL)
        Me.GroupBox96.Controls.Add(Me.TextBoxCWBR)
        Me.GroupBox96.Controls.Add(Me.ComboBoxCWBL)
        Me.GroupBox96.Controls.Add(Me.CheckBoxWBL)
        Me.GroupBox96.Controls.Add(Me.ComboBoxCWBR)
        Me.GroupBox96.Controls.Add(Me.CheckBoxWBR)
        Me.GroupBox96.Location = New System.Drawing.Point(6, 249)
        Me.GroupBox96.Name = "GroupBox96"
        Me.GroupBox96.Size = New System.Drawing.Size(313, 74)
        Me.GroupBox96.TabIndex = 36
        Me.GroupBox96.TabStop = False
        Me.GroupBox96.Text = "Wristband"
        '
        'TextBoxCWBL
        '
        Me.TextBoxCWBL.Location = New System.Drawing.Point(231, 46)
        Me.TextBoxCWBL.Name = "TextBoxCWBL"
        Me.TextBoxCWBL.ReadOnly = True
        Me.TextBoxCWBL.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxCWBL.TabIndex = 41
        '
        'TextBoxCWBR
        '
        Me.TextBoxCWBR.Location = New System.Drawing.Point(231, 18)
        Me.TextBoxCWBR.Name = "TextBoxCWBR"
        Me.TextBoxCWBR.ReadOnly = True
        Me.TextBoxCWBR.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxCWBR.TabIndex = 40
        '
        'ComboBoxCWBL
        '
        Me.ComboBoxCWBL.FormattingEnabled = True
        Me.ComboBoxCWBL.Items.AddRange(New Object() {"1 - Blanc", "2 - Noir", "3 - Rouge", "4 - Bleu", "5 - Jaune", "6 - Vert", "7 - Violet", "8 - Bleu ciel"})
        Me.ComboBoxCWBL.Location = New System.Drawing.Point(104, 45)
        Me.ComboBoxCWBL.Name = "ComboBoxCWBL"
        Me.ComboBoxCWBL.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxCWBL.TabIndex = 3
        '
        'CheckBoxWBL
        '
        Me.CheckBoxWBL.AutoSize = True
        Me.CheckBoxWBL.Checked = True
        Me.CheckBoxWBL.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxWBL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxWBL.Location = New System.Drawing.Point(6, 47)
        Me.CheckBoxWBL.Name = "CheckBoxWBL"
        Me.CheckBoxWBL.Size = New System.Drawing.Size(65, 17)
        Me.CheckBoxWBL.TabIndex = 2
        Me.CheckBoxWBL.Text = "Left Arm"
        Me.CheckBoxWBL.UseVisualStyleBackColor = True
        '
        'ComboBoxCWBR
        '
        Me.ComboBoxCWBR.FormattingEnabled = True
        Me.ComboBoxCWBR.Items.AddRange(New Object() {"1 - Blanc", "2 - Noir", "3 - Rouge", "4 - Bleu", "5 - Jaune", "6 - Vert", "7 - Violet", "8 - Bleu ciel"})
        Me.ComboBoxCWBR.Location = New System.Drawing.Point(104, 18)
        Me.ComboBoxCWBR.Name = "ComboBoxCWBR"
        Me.ComboBoxCWBR.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxCWBR.TabIndex = 1
        '
        'CheckBoxWBR
        '
        Me.CheckBoxWBR.AutoSize = True
        Me.CheckBoxWBR.Checked = True
        Me.CheckBoxWBR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxWBR.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxWBR.Location = New System.Drawing.Point(6, 20)
        Me.CheckBoxWBR.Name = "CheckBoxWBR"
        Me.CheckBoxWBR.Size = New System.Drawing.Size(72, 17)
        Me.CheckBoxWBR.TabIndex = 0
        Me.CheckBoxWBR.Text = "Right Arm"
        Me.CheckBoxWBR.UseVisualStyleBackColor = True
        '
        'GroupBox98
        '
        Me.GroupBox98.Controls.Add(Me.TextBoxCFBL)
        Me.GroupBox98.Controls.Add(Me.TextBoxCFBR)
        Me.GroupBox98.Controls.Add(Me.ComboBoxCFBL)
        Me.GroupBox98.Controls.Add(Me.CheckBoxFBL)
        Me.GroupBox98.Controls.Add(Me.ComboBoxCFBR)
        Me.GroupBox98.Controls.Add(Me.CheckBoxFBR)
        Me.GroupBox98.Location = New System.Drawing.Point(6, 175)
        Me.GroupBox98.Name = "GroupBox98"
        Me.GroupBox98.Size = New System.Drawing.Size(313, 74)
        Me.GroupBox98.TabIndex = 35
        Me.GroupBox98.TabStop = False
        Me.GroupBox98.Text = "Friendship Bracelet"
        '
        'TextBoxCFBL
        '
        Me.TextBoxCFBL.Location = New System.Drawing.Point(231, 45)
        Me.TextBoxCFBL.Name = "TextBoxCFBL"
        Me.TextBoxCFBL.ReadOnly = True
        Me.TextBoxCFBL.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxCFBL.TabIndex = 39
        '
        'TextBoxCFBR
        '
        Me.TextBoxCFBR.Location = New System.Drawing.Point(231, 17)
        Me.TextBoxCFBR.Name = "TextBoxCFBR"
        Me.TextBoxCFBR.ReadOnly = True
        Me.TextBoxCFBR.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxCFBR.TabIndex = 38
        '
        'ComboBoxCFBL
        '
        Me.ComboBoxCFBL.FormattingEnabled = True
        Me.ComboBoxCFBL.Items.AddRange(New Object() {"1 - Blanc", "2 - Noir", "3 - Rouge", "4 - Bleu", "5 - Jaune", "6 - Vert", "7 - Violet", "8 - Bleu ciel"})
        Me.ComboBoxCFBL.Location = New System.Drawing.Point(104, 45)
        Me.ComboBoxCFBL.Name = "ComboBoxCFBL"
        Me.ComboBoxCFBL.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxCFBL.TabIndex = 3
        '
        'CheckBoxFBL
        '
        Me.CheckBoxFBL.AutoSize = True
        Me.CheckBoxFBL.Checked = True
        Me.CheckBoxFBL.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxFBL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxFBL.Location = New System.Drawing.Point(6, 47)
        Me.CheckBoxFBL.Name = "CheckBoxFBL"
        Me.CheckBoxFBL.Size = New System.Drawing.Size(65, 17)
        Me.CheckBoxFBL.TabIndex = 2
        Me.CheckBoxFBL.Text = "Left Arm"
        Me.CheckBoxFBL.UseVisualStyleBackColor = True
        '
        'ComboBoxCFBR
        '
        Me.ComboBoxCFBR.FormattingEnabled = True
        Me.ComboBoxCFBR.Items.AddRange(New Object() {"1 - Blanc", "2 - Noir", "3 - Rouge", "4 - Bleu", "5 - Jaune", "6 - Vert", "7 - Violet", "8 - Bleu ciel"})
        Me.ComboBoxCFBR.Location = New System.Drawing.Point(104, 18)
        Me.ComboBoxCFBR.Name = "ComboBoxCFBR"
        Me.ComboBoxCFBR.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxCFBR.TabIndex = 1
        '
        'CheckBoxFBR
        '
        Me.CheckBoxFBR.AutoSize = True
        Me.CheckBoxFBR.Checked = True
        Me.CheckBoxFBR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxFBR.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxFBR.Location = New System.Drawing.Point(6, 20)
        Me.CheckBoxFBR.Name = "CheckBoxFBR"
        Me.CheckBoxFBR.Size = New System.Drawing.Size(72, 17)
        Me.CheckBoxFBR.TabIndex = 0
        Me.CheckBoxFBR.Text = "Right Arm"
        Me.CheckBoxFBR.UseVisualStyleBackColor = True
        '
        'ComboBoxCUS
        '
        Me.ComboBoxCUS.FormattingEnabled = True
        Me.ComboBoxCUS.Items.AddRange(New Object() {"1 - Blanc", "2 - Noir", "3 - Rouge", "4 - Bleu", "5 - Jaune", "6 - Vert", "7 - Violet", "Même Short"})
        Me.ComboBoxCUS.Location = New System.Drawing.Point(110, 348)
        Me.ComboBoxCUS.Name = "ComboBoxCUS"
        Me.ComboBoxCUS.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxCUS.TabIndex = 1
        '
        'Label425
        '
        Me.Label425.AutoSize = True
        Me.Label425.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label425.Location = New System.Drawing.Point(6, 22)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(34, 13)
        Me.Label425.TabIndex = 0
        Me.Label425.Text = "Boots"
        '
        'ComboBoxBoots
        '
        Me.ComboBoxBoots.FormattingEnabled = True
        Me.ComboBoxBoots.Location = New System.Drawing.Point(73, 19)
        Me.ComboBoxBoots.Name = "ComboBoxBoots"
        Me.ComboBoxBoots.Size = New System.Drawing.Size(246, 21)
        Me.ComboBoxBoots.TabIndex = 1
        '
        'CheckBoxGloves
        '
        Me.CheckBoxGloves.AutoSize = True
        Me.CheckBoxGloves.Checked = True
        Me.CheckBoxGloves.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxGloves.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxGloves.Location = New System.Drawing.Point(12, 327)
        Me.CheckBoxGloves.Name = "CheckBoxGloves"
        Me.CheckBoxGloves.Size = New System.Drawing.Size(59, 17)
        Me.CheckBoxGloves.TabIndex = 2
        Me.CheckBoxGloves.Text = "Gloves"
        Me.CheckBoxGloves.UseVisualStyleBackColor = True
        '
        'LabelGloves
        '
        Me.LabelGloves.AutoSize = True
        Me.LabelGloves.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelGloves.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelGloves.Location = New System.Drawing.Point(142, 328)
        Me.LabelGloves.Name = "LabelGloves"
        Me.LabelGloves.Size = New System.Drawing.Size(15, 13)
        Me.LabelGloves.TabIndex = 3
        Me.LabelGloves.Text = "x"
        '
        'CheckBoxUndershort
        '
        Me.CheckBoxUndershort.AutoSize = True
        Me.CheckBoxUndershort.Checked = True
        Me.CheckBoxUndershort.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxUndershort.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxUndershort.Location = New System.Drawing.Point(12, 350)
        Me.CheckBoxUndershort.Name = "CheckBoxUndershort"
        Me.CheckBoxUndershort.Size = New System.Drawing.Size(78, 17)
        Me.CheckBoxUndershort.TabIndex = 0
        Me.CheckBoxUndershort.Text = "Undershort"
        Me.CheckBoxUndershort.UseVisualStyleBackColor = True
        '
        'CheckBoxTape
        '
        Me.CheckBoxTape.AutoSize = True
        Me.CheckBoxTape.Checked = True
        Me.CheckBoxTape.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxTape.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxTape.Location = New System.Drawing.Point(12, 373)
        Me.CheckBoxTape.Name = "CheckBoxTape"
        Me.CheckBoxTape.Size = New System.Drawing.Size(51, 17)
        Me.CheckBoxTape.TabIndex = 4
        Me.CheckBoxTape.Text = "Tape"
        Me.CheckBoxTape.UseVisualStyleBackColor = True
        '
        'GroupBox91
        '
        Me.GroupBox91.Controls.Add(Me.ComboBoxScanFaceFile)
        Me.GroupBox91.Controls.Add(Me.ComboBoxSpecialHair)
        Me.GroupBox91.Controls.Add(Me.Label550)
        Me.GroupBox91.Controls.Add(Me.ComboBoxSpecialFace)
        Me.GroupBox91.Controls.Add(Me.Label549)
        Me.GroupBox91.Controls.Add(Me.TextBoxBinHair)
        Me.GroupBox91.Controls.Add(Me.Label498)
        Me.GroupBox91.Controls.Add(Me.TextBoxBinFace)
        Me.GroupBox91.Controls.Add(Me.TextBoxActivation2)
        Me.GroupBox91.Controls.Add(Me.ButtonFacesRelink)
        Me.GroupBox91.Controls.Add(Me.CheckBoxSpecialHair)
        Me.GroupBox91.Controls.Add(Me.CheckBoxSpecialFace)
        Me.GroupBox91.Controls.Add(Me.Label406)
        Me.GroupBox91.Controls.Add(Me.ComboBoxFaceMode)
        Me.GroupBox91.Controls.Add(Me.TextBoxActivation)
        Me.GroupBox91.Controls.Add(Me.Label401)
        Me.GroupBox91.Controls.Add(Me.Label402)
        Me.GroupBox91.Location = New System.Drawing.Point(14, 14)
        Me.GroupBox91.Name = "GroupBox91"
        Me.GroupBox91.Size = New System.Drawing.Size(736, 106)
        Me.GroupBox91.TabIndex = 1
        Me.GroupBox91.TabStop = False
        Me.GroupBox91.Text = "Specials Faces and Hairs"
        '
        'ComboBoxScanFaceFile
        '
        Me.ComboBoxScanFaceFile.FormattingEnabled = True
        Me.ComboBoxScanFaceFile.Location = New System.Drawing.Point(470, 74)
        Me.ComboBoxScanFaceFile.Name = "ComboBoxScanFaceFile"
        Me.ComboBoxScanFaceFile.Size = New System.Drawing.Size(255, 21)
        Me.ComboBoxScanFaceFile.TabIndex = 77
        '
        'ComboBoxSpecialHair
        '
        Me.ComboBoxSpecialHair.FormattingEnabled = True
        Me.ComboBoxSpecialHair.Location = New System.Drawing.Point(68, 47)
        Me.ComboBoxSpecialHair.Name = "ComboBoxSpecialHair"
        Me.ComboBoxSpecialHair.Size = New System.Drawing.Size(89, 21)
        Me.ComboBoxSpecialHair.TabIndex = 76
        '
        'Label550
        '
        Me.Label550.AutoSize = True
        Me.Label550.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label550.Location = New System.Drawing.Point(340, 77)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(78, 13)
        Me.Label550.TabIndex = 26
        Me.Label550.Text = "Scan Face File"
        '
        'ComboBoxSpecialFace
        '
        Me.ComboBoxSpecialFace.FormattingEnabled = True
        Me.ComboBoxSpecialFace.Location = New System.Drawing.Point(68, 20)
        Me.ComboBoxSpecialFace.Name = "ComboBoxSpecialFace"
        Me.ComboBoxSpecialFace.Size = New System.Drawing.Size(89, 21)
        Me.ComboBoxSpecialFace.TabIndex = 22
        '
        'Label549
        '
        Me.Label549.AutoSize = True
        Me.Label549.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label549.Location = New System.Drawing.Point(340, 50)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(98, 13)
        Me.Label549.TabIndex = 24
        Me.Label549.Text = "Bin Hair in kitserver"
        '
        'TextBoxBinHair
        '
        Me.TextBoxBinHair.Location = New System.Drawing.Point(470, 47)
        Me.TextBoxBinHair.Name = "TextBoxBinHair"
        Me.TextBoxBinHair.Size = New System.Drawing.Size(255, 20)
        Me.TextBoxBinHair.TabIndex = 23
        '
        'Label498
        '
        Me.Label498.AutoSize = True
        Me.Label498.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label498.Location = New System.Drawing.Point(340, 23)
        Me.Label498.Name = "Label498"
End Sub
End Class
