Partial Class FIFAtoPES
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FIFAtoPES))
        Me.CheckBoxTacleGlis.Size = New System.Drawing.Size(93, 17)
        Me.CheckBoxTacleGlis.TabIndex = 63
        Me.CheckBoxTacleGlis.Text = "Sliding Tackle"
        Me.CheckBoxTacleGlis.UseVisualStyleBackColor = True
        '
        'CheckBoxMarquage
        '
        Me.CheckBoxMarquage.AutoSize = True
        Me.CheckBoxMarquage.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxMarquage.Location = New System.Drawing.Point(7, 386)
        Me.CheckBoxMarquage.Name = "CheckBoxMarquage"
        Me.CheckBoxMarquage.Size = New System.Drawing.Size(64, 17)
        Me.CheckBoxMarquage.TabIndex = 62
        Me.CheckBoxMarquage.Text = "Marking"
        Me.CheckBoxMarquage.UseVisualStyleBackColor = True
        '
        'CheckBoxExt
        '
        Me.CheckBoxExt.AutoSize = True
        Me.CheckBoxExt.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxExt.Location = New System.Drawing.Point(7, 363)
        Me.CheckBoxExt.Name = "CheckBoxExt"
        Me.CheckBoxExt.Size = New System.Drawing.Size(119, 17)
        Me.CheckBoxExt.TabIndex = 61
        Me.CheckBoxExt.Text = "Outside off the boot"
        Me.CheckBoxExt.UseVisualStyleBackColor = True
        '
        'CheckBoxPasseSSCont
        '
        Me.CheckBoxPasseSSCont.AutoSize = True
        Me.CheckBoxPasseSSCont.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxPasseSSCont.Location = New System.Drawing.Point(7, 340)
        Me.CheckBoxPasseSSCont.Name = "CheckBoxPasseSSCont"
        Me.CheckBoxPasseSSCont.Size = New System.Drawing.Size(106, 17)
        Me.CheckBoxPasseSSCont.TabIndex = 60
        Me.CheckBoxPasseSSCont.Text = "One Touch Pass"
        Me.CheckBoxPasseSSCont.UseVisualStyleBackColor = True
        '
        'CheckBoxTirPenalty
        '
        Me.CheckBoxTirPenalty.AutoSize = True
        Me.CheckBoxTirPenalty.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxTirPenalty.Location = New System.Drawing.Point(7, 317)
        Me.CheckBoxTirPenalty.Name = "CheckBoxTirPenalty"
        Me.CheckBoxTirPenalty.Size = New System.Drawing.Size(69, 17)
        Me.CheckBoxTirPenalty.TabIndex = 59
        Me.CheckBoxTirPenalty.Text = "Penalties"
        Me.CheckBoxTirPenalty.UseVisualStyleBackColor = True
        '
        'CheckBoxCentre
        '
        Me.CheckBoxCentre.AutoSize = True
        Me.CheckBoxCentre.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxCentre.Location = New System.Drawing.Point(7, 294)
        Me.CheckBoxCentre.Name = "CheckBoxCentre"
        Me.CheckBoxCentre.Size = New System.Drawing.Size(57, 17)
        Me.CheckBoxCentre.TabIndex = 58
        Me.CheckBoxCentre.Text = "Centre"
        Me.CheckBoxCentre.UseVisualStyleBackColor = True
        '
        'CheckBoxCote
        '
        Me.CheckBoxCote.AutoSize = True
        Me.CheckBoxCote.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxCote.Location = New System.Drawing.Point(7, 271)
        Me.CheckBoxCote.Name = "CheckBoxCote"
        Me.CheckBoxCote.Size = New System.Drawing.Size(47, 17)
        Me.CheckBoxCote.TabIndex = 57
        Me.CheckBoxCote.Text = "Side"
        Me.CheckBoxCote.UseVisualStyleBackColor = True
        '
        'CheckBoxTirCentre
        '
        Me.CheckBoxTirCentre.AutoSize = True
        Me.CheckBoxTirCentre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxTirCentre.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxTirCentre.Location = New System.Drawing.Point(7, 248)
        Me.CheckBoxTirCentre.Name = "CheckBoxTirCentre"
        Me.CheckBoxTirCentre.Size = New System.Drawing.Size(139, 17)
        Me.CheckBoxTirCentre.TabIndex = 56
        Me.CheckBoxTirCentre.Text = "Shooting From Distance"
        Me.CheckBoxTirCentre.UseVisualStyleBackColor = True
        '
        'CheckBoxLignes
        '
        Me.CheckBoxLignes.AutoSize = True
        Me.CheckBoxLignes.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxLignes.Location = New System.Drawing.Point(7, 225)
        Me.CheckBoxLignes.Name = "CheckBoxLignes"
        Me.CheckBoxLignes.Size = New System.Drawing.Size(94, 17)
        Me.CheckBoxLignes.TabIndex = 55
        Me.CheckBoxLignes.Text = "DF Positioning"
        Me.CheckBoxLignes.UseVisualStyleBackColor = True
        '
        'CheckBoxJoueurPointe
        '
        Me.CheckBoxJoueurPointe.AutoSize = True
        Me.CheckBoxJoueurPointe.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxJoueurPointe.Location = New System.Drawing.Point(7, 202)
        Me.CheckBoxJoueurPointe.Name = "CheckBoxJoueurPointe"
        Me.CheckBoxJoueurPointe.Size = New System.Drawing.Size(79, 17)
        Me.CheckBoxJoueurPointe.TabIndex = 54
        Me.CheckBoxJoueurPointe.Text = "Post Player"
        Me.CheckBoxJoueurPointe.UseVisualStyleBackColor = True
        '
        'CheckBoxBut1vs1
        '
        Me.CheckBoxBut1vs1.AutoSize = True
        Me.CheckBoxBut1vs1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxBut1vs1.Location = New System.Drawing.Point(7, 179)
        Me.CheckBoxBut1vs1.Name = "CheckBoxBut1vs1"
        Me.CheckBoxBut1vs1.Size = New System.Drawing.Size(80, 17)
        Me.CheckBoxBut1vs1.TabIndex = 53
        Me.CheckBoxBut1vs1.Text = "1-1 Scoring"
        Me.CheckBoxBut1vs1.UseVisualStyleBackColor = True
        '
        'CheckBoxButeur
        '
        Me.CheckBoxButeur.AutoSize = True
        Me.CheckBoxButeur.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxButeur.Location = New System.Drawing.Point(7, 156)
        Me.CheckBoxButeur.Name = "CheckBoxButeur"
        Me.CheckBoxButeur.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxButeur.TabIndex = 52
        Me.CheckBoxButeur.Text = "Scoring"
        Me.CheckBoxButeur.UseVisualStyleBackColor = True
        '
        'CheckBoxPasseur
        '
        Me.CheckBoxPasseur.AutoSize = True
        Me.CheckBoxPasseur.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxPasseur.Location = New System.Drawing.Point(7, 133)
        Me.CheckBoxPasseur.Name = "CheckBoxPasseur"
        Me.CheckBoxPasseur.Size = New System.Drawing.Size(63, 17)
        Me.CheckBoxPasseur.TabIndex = 51
        Me.CheckBoxPasseur.Text = "Passing"
        Me.CheckBoxPasseur.UseVisualStyleBackColor = True
        '
        'CheckBoxLeader
        '
        Me.CheckBoxLeader.AutoSize = True
        Me.CheckBoxLeader.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxLeader.Location = New System.Drawing.Point(7, 110)
        Me.CheckBoxLeader.Name = "CheckBoxLeader"
        Me.CheckBoxLeader.Size = New System.Drawing.Size(80, 17)
        Me.CheckBoxLeader.TabIndex = 50
        Me.CheckBoxLeader.Text = "Playmaking"
        Me.CheckBoxLeader.UseVisualStyleBackColor = True
        '
        'CheckBoxReflexe
        '
        Me.CheckBoxReflexe.AutoSize = True
        Me.CheckBoxReflexe.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxReflexe.Location = New System.Drawing.Point(7, 87)
        Me.CheckBoxReflexe.Name = "CheckBoxReflexe"
        Me.CheckBoxReflexe.Size = New System.Drawing.Size(69, 17)
        Me.CheckBoxReflexe.TabIndex = 49
        Me.CheckBoxReflexe.Text = "Reaction"
        Me.CheckBoxReflexe.UseVisualStyleBackColor = True
        '
        'CheckBoxPlacement
        '
        Me.CheckBoxPlacement.AutoSize = True
        Me.CheckBoxPlacement.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxPlacement.Location = New System.Drawing.Point(7, 64)
        Me.CheckBoxPlacement.Name = "CheckBoxPlacement"
        Me.CheckBoxPlacement.Size = New System.Drawing.Size(77, 17)
        Me.CheckBoxPlacement.TabIndex = 48
        Me.CheckBoxPlacement.Text = "Positioning"
        Me.CheckBoxPlacement.UseVisualStyleBackColor = True
        '
        'CheckBoxGarderBalDrib
        '
        Me.CheckBoxGarderBalDrib.AutoSize = True
        Me.CheckBoxGarderBalDrib.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxGarderBalDrib.Location = New System.Drawing.Point(7, 41)
        Me.CheckBoxGarderBalDrib.Name = "CheckBoxGarderBalDrib"
        Me.CheckBoxGarderBalDrib.Size = New System.Drawing.Size(108, 17)
        Me.CheckBoxGarderBalDrib.TabIndex = 47
        Me.CheckBoxGarderBalDrib.Text = "Tactical Dribbling"
        Me.CheckBoxGarderBalDrib.UseVisualStyleBackColor = True
        '
        'CheckBoxDribble
        '
        Me.CheckBoxDribble.AutoSize = True
        Me.CheckBoxDribble.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxDribble.Location = New System.Drawing.Point(7, 18)
        Me.CheckBoxDribble.Name = "CheckBoxDribble"
        Me.CheckBoxDribble.Size = New System.Drawing.Size(67, 17)
        Me.CheckBoxDribble.TabIndex = 46
        Me.CheckBoxDribble.Text = "Dribbling"
        Me.CheckBoxDribble.UseVisualStyleBackColor = True
        '
        'Label170
        '
        Me.Label170.ImageList = Me.ImageList1
        Me.Label170.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label170.Location = New System.Drawing.Point(174, 524)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(20, 20)
        Me.Label170.TabIndex = 45
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.ImageList1.Images.SetKeyName(3, "ligue1.png")
        Me.ImageList1.Images.SetKeyName(4, "stade.png")
        Me.ImageList1.Images.SetKeyName(5, "")
        Me.ImageList1.Images.SetKeyName(6, "")
        Me.ImageList1.Images.SetKeyName(7, "csv.png")
        Me.ImageList1.Images.SetKeyName(8, "")
        Me.ImageList1.Images.SetKeyName(9, "")
        Me.ImageList1.Images.SetKeyName(10, "")
        Me.ImageList1.Images.SetKeyName(11, "")
        Me.ImageList1.Images.SetKeyName(12, "")
        '
        'Label171
        '
        Me.Label171.ImageList = Me.ImageList1
        Me.Label171.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label171.Location = New System.Drawing.Point(174, 503)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(20, 20)
        Me.Label171.TabIndex = 44
        '
        'Label172
        '
        Me.Label172.ImageList = Me.ImageList1
        Me.Label172.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label172.Location = New System.Drawing.Point(174, 480)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(20, 20)
        Me.Label172.TabIndex = 43
        '
        'Label173
        '
        Me.Label173.ImageList = Me.ImageList1
        Me.Label173.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label173.Location = New System.Drawing.Point(174, 455)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(20, 20)
        Me.Label173.TabIndex = 42
        '
        'Label174
        '
        Me.Label174.ImageList = Me.ImageList1
        Me.Label174.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label174.Location = New System.Drawing.Point(174, 434)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(20, 20)
        Me.Label174.TabIndex = 41
        '
        'Label175
        '
        Me.Label175.ImageList = Me.ImageList1
        Me.Label175.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label175.Location = New System.Drawing.Point(174, 409)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(20, 20)
        Me.Label175.TabIndex = 40
        '
        'Label176
        '
        Me.Label176.ImageList = Me.ImageList1
        Me.Label176.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label176.Location = New System.Drawing.Point(174, 386)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(20, 20)
        Me.Label176.TabIndex = 39
        '
        'Label75
        '
        Me.Label75.ImageList = Me.ImageList1
        Me.Label75.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label75.Location = New System.Drawing.Point(174, 367)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(20, 20)
        Me.Label75.TabIndex = 38
        '
        'Label76
        '
        Me.Label76.ImageList = Me.ImageList1
        Me.Label76.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label76.Location = New System.Drawing.Point(174, 342)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(20, 20)
        Me.Label76.TabIndex = 37
        '
        'Label77
        '
        Me.Label77.ImageList = Me.ImageList1
        Me.Label77.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label77.Location = New System.Drawing.Point(174, 319)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(20, 20)
        Me.Label77.TabIndex = 36
        '
        'Label78
        '
        Me.Label78.ImageList = Me.ImageList1
        Me.Label78.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label78.Location = New System.Drawing.Point(174, 294)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(20, 20)
        Me.Label78.TabIndex = 35
        '
        'Label166
        '
        Me.Label166.ImageList = Me.ImageList1
        Me.Label166.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label166.Location = New System.Drawing.Point(174, 273)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(20, 20)
        Me.Label166.TabIndex = 34
        '
        'Label167
        '
        Me.Label167.ImageList = Me.ImageList1
        Me.Label167.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label167.Location = New System.Drawing.Point(174, 248)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(20, 20)
        Me.Label167.TabIndex = 33
        '
        'Label168
        '
        Me.Label168.ImageList = Me.ImageList1
        Me.Label168.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label168.Location = New System.Drawing.Point(174, 225)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(20, 20)
        Me.Label168.TabIndex = 32
        '
        'Label169
        '
        Me.Label169.ImageList = Me.ImageList1
        Me.Label169.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label169.Location = New System.Drawing.Point(174, 200)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(20, 20)
        Me.Label169.TabIndex = 31
        '
        'Label71
        '
        Me.Label71.ImageList = Me.ImageList1
        Me.Label71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label71.Location = New System.Drawing.Point(174, 179)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(20, 20)
        Me.Label71.TabIndex = 30
        '
        'Label72
        '
        Me.Label72.ImageList = Me.ImageList1
        Me.Label72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label72.Location = New System.Drawing.Point(174, 154)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(20, 20)
        Me.Label72.TabIndex = 29
        '
        'Label73
        '
        Me.Label73.ImageList = Me.ImageList1
        Me.Label73.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label73.Location = New System.Drawing.Point(174, 131)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(20, 20)
        Me.Label73.TabIndex = 28
        '
        'Label74
        '
        Me.Label74.ImageList = Me.ImageList1
        Me.Label74.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label74.Location = New System.Drawing.Point(174, 106)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(20, 20)
        Me.Label74.TabIndex = 27
        '
        'Label69
        '
        Me.Label69.ImageList = Me.ImageList1
        Me.Label69.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label69.Location = New System.Drawing.Point(174, 85)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(20, 20)
        Me.Label69.TabIndex = 26
        '
        'Label70
        '
        Me.Label70.ImageList = Me.ImageList1
        Me.Label70.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label70.Location = New System.Drawing.Point(174, 60)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(20, 20)
        Me.Label70.TabIndex = 25
        '
        'Label65
        '
        Me.Label65.ImageList = Me.ImageList1
        Me.Label65.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label65.Location = New System.Drawing.Point(174, 37)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(20, 20)
        Me.Label65.TabIndex = 24
        '
        'Label62
        '
        Me.Label62.ImageList = Me.ImageList1
        Me.Label62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label62.Location = New System.Drawing.Point(174, 13)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(20, 20)
        Me.Label62.TabIndex = 23
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label79)
        Me.GroupBox9.Controls.Add(Me.Label80)
        Me.GroupBox9.Controls.Add(Me.Label81)
        Me.GroupBox9.Controls.Add(Me.Label85)
        Me.GroupBox9.Controls.Add(Me.Label86)
        Me.GroupBox9.Controls.Add(Me.Label87)
        Me.GroupBox9.Controls.Add(Me.Label88)
        Me.GroupBox9.Controls.Add(Me.Label89)
        Me.GroupBox9.Controls.Add(Me.Label90)
        Me.GroupBox9.Controls.Add(Me.Label91)
        Me.GroupBox9.Controls.Add(Me.Label92)
        Me.GroupBox9.Controls.Add(Me.Label67)
        Me.GroupBox9.Controls.Add(Me.Label68)
        Me.GroupBox9.Controls.Add(Me.Label82)
        Me.GroupBox9.Controls.Add(Me.Label83)
        Me.GroupBox9.Controls.Add(Me.Label84)
        Me.GroupBox9.Controls.Add(Me.Label93)
        Me.GroupBox9.Controls.Add(Me.Label94)
        Me.GroupBox9.Controls.Add(Me.Label95)
        Me.GroupBox9.Controls.Add(Me.Label96)
        Me.GroupBox9.Controls.Add(Me.Label97)
        Me.GroupBox9.Controls.Add(Me.Label98)
        Me.GroupBox9.Controls.Add(Me.Label99)
        Me.GroupBox9.Controls.Add(Me.Label100)
        Me.GroupBox9.Controls.Add(Me.Label101)
        Me.GroupBox9.Controls.Add(Me.Label102)
        Me.GroupBox9.Controls.Add(Me.NUDPrecTir)
        Me.GroupBox9.Controls.Add(Me.NUDVitPasLg)
        Me.GroupBox9.Controls.Add(Me.NUDJeuEquipe)
        Me.GroupBox9.Controls.Add(Me.NUDTechGB)
        Me.GroupBox9.Controls.Add(Me.NUDMental)
        Me.GroupBox9.Controls.Add(Me.NUDPrecPasLg)
        Me.GroupBox9.Controls.Add(Me.NUDVitPasCt)
        Me.GroupBox9.Controls.Add(Me.NUDPrecPasCt)
        Me.GroupBox9.Controls.Add(Me.NUDAgres)
        Me.GroupBox9.Controls.Add(Me.NUDTech)
        Me.GroupBox9.Controls.Add(Me.NUDDetente)
        Me.GroupBox9.Controls.Add(Me.NUDTete)
        Me.GroupBox9.Controls.Add(Me.NUDEffet)
        Me.GroupBox9.Controls.Add(Me.NUDPrecCF)
        Me.GroupBox9.Controls.Add(Me.NUDTechTir)
        Me.GroupBox9.Controls.Add(Me.NUDPuisTir)
        Me.GroupBox9.Controls.Add(Me.NUDVitDrib)
        Me.GroupBox9.Controls.Add(Me.NUDPrecDrib)
        Me.GroupBox9.Controls.Add(Me.NUDAgilite)
        Me.GroupBox9.Controls.Add(Me.NUDReac)
        Me.GroupBox9.Controls.Add(Me.NUDAccel)
        Me.GroupBox9.Controls.Add(Me.NUDVitMax)
        Me.GroupBox9.Controls.Add(Me.NUDCondPhys)
        Me.GroupBox9.Controls.Add(Me.NUDEqui)
        Me.GroupBox9.Controls.Add(Me.NUDDefense)
        Me.GroupBox9.Controls.Add(Me.NUDAttaque)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 370)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(289, 357)
        Me.GroupBox9.TabIndex = 26
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Abilities"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label79.Location = New System.Drawing.Point(140, 332)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(63, 13)
        Me.Label79.TabIndex = 89
        Me.Label79.Text = "Team Work"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label80.Location = New System.Drawing.Point(140, 306)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(49, 13)
        Me.Label80.TabIndex = 88
        Me.Label80.Text = "GK Skills"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label81.Location = New System.Drawing.Point(140, 280)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(49, 13)
        Me.Label81.TabIndex = 87
        Me.Label81.Text = "Mentality"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label85.Location = New System.Drawing.Point(140, 254)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(59, 13)
        Me.Label85.TabIndex = 86
        Me.Label85.Text = "Aggression"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label86.Location = New System.Drawing.Point(140, 228)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(58, 13)
        Me.Label86.TabIndex = 85
        Me.Label86.Text = "Technique"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label87.Location = New System.Drawing.Point(140, 202)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(32, 13)
        Me.Label87.TabIndex = 84
        Me.Label87.Text = "Jump"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label88.Location = New System.Drawing.Point(140, 176)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(42, 13)
        Me.Label88.TabIndex = 83
        Me.Label88.Text = "Header"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label89.Location = New System.Drawing.Point(140, 150)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(43, 13)
        Me.Label89.TabIndex = 82
        Me.Label89.Text = "Swerve"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label90.Location = New System.Drawing.Point(140, 124)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(45, 13)
        Me.Label90.TabIndex = 81
        Me.Label90.Text = "FK Acc."
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label91.Location = New System.Drawing.Point(140, 98)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(83, 13)
        Me.Label91.TabIndex = 80
        Me.Label91.Text = "Shot Technique"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label92.Location = New System.Drawing.Point(140, 72)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(62, 13)
        Me.Label92.TabIndex = 79
        Me.Label92.Text = "Shot Power"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label67.Location = New System.Drawing.Point(141, 46)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(54, 13)
        Me.Label67.TabIndex = 78
        Me.Label67.Text = "Shot Acc."
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label68.Location = New System.Drawing.Point(141, 20)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(76, 13)
        Me.Label68.TabIndex = 77
        Me.Label68.Text = "L. Pass Speed"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label82.Location = New System.Drawing.Point(6, 332)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(67, 13)
        Me.Label82.TabIndex = 76
        Me.Label82.Text = "L. Pass Acc."
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label83.Location = New System.Drawing.Point(6, 306)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(77, 13)
        Me.Label83.TabIndex = 75
        Me.Label83.Text = "S. Pass Speed"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label84.Location = New System.Drawing.Point(6, 280)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(68, 13)
        Me.Label84.TabIndex = 74
        Me.Label84.Text = "S. Pass Acc."
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label93.Location = New System.Drawing.Point(6, 254)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(74, 13)
        Me.Label93.TabIndex = 73
        Me.Label93.Text = "Dribble Speed"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label94.Location = New System.Drawing.Point(6, 228)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(65, 13)
        Me.Label94.TabIndex = 72
        Me.Label94.Text = "Dribble Acc."
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label95.Location = New System.Drawing.Point(6, 202)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(34, 13)
        Me.Label95.TabIndex = 71
        Me.Label95.Text = "Agility"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label96.Location = New System.Drawing.Point(6, 176)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(55, 13)
        Me.Label96.TabIndex = 70
        Me.Label96.Text = "Response"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label97.Location = New System.Drawing.Point(6, 150)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(66, 13)
        Me.Label97.TabIndex = 69
        Me.Label97.Text = "Acceleration"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label98.Location = New System.Drawing.Point(6, 124)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(60, 13)
        Me.Label98.TabIndex = 68
        Me.Label98.Text = "Top Speed"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label99.Location = New System.Drawing.Point(6, 98)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(45, 13)
        Me.Label99.TabIndex = 67
        Me.Label99.Text = "Stamina"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label100.Location = New System.Drawing.Point(6, 72)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(73, 13)
        Me.Label100.TabIndex = 66
        Me.Label100.Text = "Body Balance"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label101.Location = New System.Drawing.Point(6, 46)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(48, 13)
        Me.Label101.TabIndex = 65
        Me.Label101.Text = "Defence"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label102.Location = New System.Drawing.Point(6, 20)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(38, 13)
        Me.Label102.TabIndex = 64
        Me.Label102.Text = "Attack"
        '
        'NUDPrecTir
        '
        Me.NUDPrecTir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDPrecTir.Location = New System.Drawing.Point(229, 44)
        Me.NUDPrecTir.Name = "NUDPrecTir"
        Me.NUDPrecTir.Size = New System.Drawing.Size(49, 20)
        Me.NUDPrecTir.TabIndex = 28
        Me.NUDPrecTir.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDVitPasLg
        '
        Me.NUDVitPasLg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDVitPasLg.Location = New System.Drawing.Point(229, 18)
        Me.NUDVitPasLg.Name = "NUDVitPasLg"
        Me.NUDVitPasLg.Size = New System.Drawing.Size(49, 20)
        Me.NUDVitPasLg.TabIndex = 26
        Me.NUDVitPasLg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDJeuEquipe
        '
        Me.NUDJeuEquipe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDJeuEquipe.Location = New System.Drawing.Point(229, 330)
        Me.NUDJeuEquipe.Name = "NUDJeuEquipe"
        Me.NUDJeuEquipe.Size = New System.Drawing.Size(49, 20)
        Me.NUDJeuEquipe.TabIndex = 50
        Me.NUDJeuEquipe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDTechGB
        '
        Me.NUDTechGB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDTechGB.Location = New System.Drawing.Point(229, 304)
        Me.NUDTechGB.Name = "NUDTechGB"
        Me.NUDTechGB.Size = New System.Drawing.Size(49, 20)
        Me.NUDTechGB.TabIndex = 48
        Me.NUDTechGB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDMental
        '
        Me.NUDMental.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDMental.Location = New System.Drawing.Point(229, 278)
        Me.NUDMental.Name = "NUDMental"
        Me.NUDMental.Size = New System.Drawing.Size(49, 20)
        Me.NUDMental.TabIndex = 46
        Me.NUDMental.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDPrecPasLg
        '
        Me.NUDPrecPasLg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDPrecPasLg.Location = New System.Drawing.Point(86, 330)
        Me.NUDPrecPasLg.Name = "NUDPrecPasLg"
        Me.NUDPrecPasLg.Size = New System.Drawing.Size(49, 20)
        Me.NUDPrecPasLg.TabIndex = 24
        Me.NUDPrecPasLg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDVitPasCt
        '
        Me.NUDVitPasCt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDVitPasCt.Location = New System.Drawing.Point(86, 304)
        Me.NUDVitPasCt.Name = "NUDVitPasCt"
        Me.NUDVitPasCt.Size = New System.Drawing.Size(49, 20)
        Me.NUDVitPasCt.TabIndex = 22
        Me.NUDVitPasCt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDPrecPasCt
        '
        Me.NUDPrecPasCt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDPrecPasCt.Location = New System.Drawing.Point(86, 278)
        Me.NUDPrecPasCt.Name = "NUDPrecPasCt"
        Me.NUDPrecPasCt.Size = New System.Drawing.Size(49, 20)
        Me.NUDPrecPasCt.TabIndex = 20
        Me.NUDPrecPasCt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDAgres
        '
        Me.NUDAgres.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDAgres.Location = New System.Drawing.Point(229, 252)
        Me.NUDAgres.Name = "NUDAgres"
        Me.NUDAgres.Size = New System.Drawing.Size(49, 20)
        Me.NUDAgres.TabIndex = 44
        Me.NUDAgres.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDTech
        '
        Me.NUDTech.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDTech.Location = New System.Drawing.Point(229, 226)
        Me.NUDTech.Name = "NUDTech"
        Me.NUDTech.Size = New System.Drawing.Size(49, 20)
        Me.NUDTech.TabIndex = 42
        Me.NUDTech.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDDetente
        '
        Me.NUDDetente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDDetente.Location = New System.Drawing.Point(229, 200)
        Me.NUDDetente.Name = "NUDDetente"
        Me.NUDDetente.Size = New System.Drawing.Size(49, 20)
        Me.NUDDetente.TabIndex = 40
        Me.NUDDetente.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDTete
        '
        Me.NUDTete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDTete.Location = New System.Drawing.Point(229, 174)
        Me.NUDTete.Name = "NUDTete"
        Me.NUDTete.Size = New System.Drawing.Size(49, 20)
        Me.NUDTete.TabIndex = 38
        Me.NUDTete.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDEffet
        '
        Me.NUDEffet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDEffet.Location = New System.Drawing.Point(229, 148)
        Me.NUDEffet.Name = "NUDEffet"
        Me.NUDEffet.Size = New System.Drawing.Size(49, 20)
        Me.NUDEffet.TabIndex = 36
        Me.NUDEffet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDPrecCF
        '
        Me.NUDPrecCF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDPrecCF.Location = New System.Drawing.Point(229, 122)
        Me.NUDPrecCF.Name = "NUDPrecCF"
        Me.NUDPrecCF.Size = New System.Drawing.Size(49, 20)
        Me.NUDPrecCF.TabIndex = 34
        Me.NUDPrecCF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDTechTir
        '
        Me.NUDTechTir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDTechTir.Location = New System.Drawing.Point(229, 96)
        Me.NUDTechTir.Name = "NUDTechTir"
        Me.NUDTechTir.Size = New System.Drawing.Size(49, 20)
        Me.NUDTechTir.TabIndex = 32
        Me.NUDTechTir.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDPuisTir
        '
        Me.NUDPuisTir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDPuisTir.Location = New System.Drawing.Point(229, 70)
        Me.NUDPuisTir.Name = "NUDPuisTir"
        Me.NUDPuisTir.Size = New System.Drawing.Size(49, 20)
        Me.NUDPuisTir.TabIndex = 30
        Me.NUDPuisTir.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDVitDrib
        '
        Me.NUDVitDrib.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDVitDrib.Location = New System.Drawing.Point(86, 252)
        Me.NUDVitDrib.Name = "NUDVitDrib"
        Me.NUDVitDrib.Size = New System.Drawing.Size(49, 20)
        Me.NUDVitDrib.TabIndex = 18
        Me.NUDVitDrib.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDPrecDrib
        '
        Me.NUDPrecDrib.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDPrecDrib.Location = New System.Drawing.Point(86, 226)
        Me.NUDPrecDrib.Name = "NUDPrecDrib"
        Me.NUDPrecDrib.Size = New System.Drawing.Size(49, 20)
        Me.NUDPrecDrib.TabIndex = 16
        Me.NUDPrecDrib.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDAgilite
        '
        Me.NUDAgilite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDAgilite.Location = New System.Drawing.Point(86, 200)
        Me.NUDAgilite.Name = "NUDAgilite"
        Me.NUDAgilite.Size = New System.Drawing.Size(49, 20)
        Me.NUDAgilite.TabIndex = 14
        Me.NUDAgilite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDReac
        '
        Me.NUDReac.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDReac.Location = New System.Drawing.Point(86, 175)
        Me.NUDReac.Name = "NUDReac"
        Me.NUDReac.Size = New System.Drawing.Size(49, 20)
        Me.NUDReac.TabIndex = 12
        Me.NUDReac.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDAccel
        '
        Me.NUDAccel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDAccel.Location = New System.Drawing.Point(86, 148)
        Me.NUDAccel.Name = "NUDAccel"
        Me.NUDAccel.Size = New System.Drawing.Size(49, 20)
        Me.NUDAccel.TabIndex = 10
        Me.NUDAccel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDVitMax
        '
        Me.NUDVitMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDVitMax.Location = New System.Drawing.Point(86, 122)
        Me.NUDVitMax.Name = "NUDVitMax"
        Me.NUDVitMax.Size = New System.Drawing.Size(49, 20)
        Me.NUDVitMax.TabIndex = 8
        Me.NUDVitMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDCondPhys
        '
        Me.NUDCondPhys.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDCondPhys.Location = New System.Drawing.Point(86, 96)
        Me.NUDCondPhys.Name = "NUDCondPhys"
        Me.NUDCondPhys.Size = New System.Drawing.Size(49, 20)
        Me.NUDCondPhys.TabIndex = 6
        Me.NUDCondPhys.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDEqui
        '
        Me.NUDEqui.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDEqui.Location = New System.Drawing.Point(86, 70)
        Me.NUDEqui.Name = "NUDEqui"
        Me.NUDEqui.Size = New System.Drawing.Size(49, 20)
        Me.NUDEqui.TabIndex = 4
        Me.NUDEqui.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDDefense
        '
        Me.NUDDefense.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDDefense.Location = New System.Drawing.Point(86, 44)
        Me.NUDDefense.Name = "NUDDefense"
        Me.NUDDefense.Size = New System.Drawing.Size(49, 20)
        Me.NUDDefense.TabIndex = 2
        Me.NUDDefense.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDAttaque
        '
        Me.NUDAttaque.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDAttaque.Location = New System.Drawing.Point(86, 19)
        Me.NUDAttaque.Name = "NUDAttaque"
        Me.NUDAttaque.Size = New System.Drawing.Size(49, 20)
        Me.NUDAttaque.TabIndex = 0
        Me.NUDAttaque.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(345, 749)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(13, 13)
        Me.Label13.TabIndex = 74
        Me.Label13.Text = "x"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(416, 549)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(35, 13)
        Me.Label122.TabIndex = 68
        Me.Label122.Text = "Name"
        '
        'TextBoxName3
        '
        Me.TextBoxName3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxName3.Location = New System.Drawing.Point(457, 545)
        Me.TextBoxName3.Name = "TextBoxName3"
        Me.TextBoxName3.Size = New System.Drawing.Size(109, 20)
        Me.TextBoxName3.TabIndex = 69
        '
        'ComboSelec
        '
        Me.ComboSelec.FormattingEnabled = True
        Me.ComboSelec.ItemHeight = 13
        Me.ComboSelec.Location = New System.Drawing.Point(191, 545)
        Me.ComboSelec.MaxDropDownItems = 20
        Me.ComboSelec.Name = "ComboSelec"
        Me.ComboSelec.Size = New System.Drawing.Size(167, 21)
        Me.ComboSelec.TabIndex = 70
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(6, 548)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(29, 13)
        Me.Label124.TabIndex = 73
        Me.Label124.Text = "Filter"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Default Players Order", "Alpha Players Order", "Players by Nationality", "Players by Team", "Player by Position"})
        Me.ComboBox1.Location = New System.Drawing.Point(41, 545)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox1.TabIndex = 72
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(12, 573)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(616, 169)
        Me.ListView1.TabIndex = 74
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "LastName"
        Me.ColumnHeader1.Width = 107
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "FirstName"
        Me.ColumnHeader2.Width = 92
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Nationality"
        Me.ColumnHeader3.Width = 142
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Club"
        Me.ColumnHeader4.Width = 150
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Index"
        Me.ColumnHeader5.Width = 74
        '
        'ButtonSearch
        '
        Me.ButtonSearch.Location = New System.Drawing.Point(572, 544)
        Me.ButtonSearch.Name = "ButtonSearch"
        Me.ButtonSearch.Size = New System.Drawing.Size(56, 23)
        Me.ButtonSearch.TabIndex = 75
        Me.ButtonSearch.Text = "Search"
        Me.ButtonSearch.UseVisualStyleBackColor = True
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "Column1"
        '
        'DataTable2
        '
        Me.DataTable2.TableName = "Table2"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'NUDMinimumAge
        '
        Me.NUDMinimumAge.Location = New System.Drawing.Point(364, 545)
        Me.NUDMinimumAge.Name = "NUDMinimumAge"
        Me.NUDMinimumAge.Size = New System.Drawing.Size(46, 20)
        Me.NUDMinimumAge.TabIndex = 78
        Me.NUDMinimumAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NUDMinimumAge, "Age Minimum")
        '
        'DataSet2
        '
        Me.DataSet2.DataSetName = "NewDataSet"
        Me.DataSet2.Tables.AddRange(New System.Data.DataTable() {Me.table})
    End Sub
End Class
