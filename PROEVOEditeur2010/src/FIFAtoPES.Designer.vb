Partial Class FIFAtoPES
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        'LabelDetermination
        Me.LabelDetermination.Text = "Determination"
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.TextBoxTechnique)
        Me.GroupBox2.Controls.Add(Me.LabelTechnique)
        Me.GroupBox2.Controls.Add(Me.TextBoxTackling)
        Me.GroupBox2.Controls.Add(Me.LabelTackling)
        Me.GroupBox2.Controls.Add(Me.TextBoxPenTaking)
        Me.GroupBox2.Controls.Add(Me.LabelPenTaking)
        Me.GroupBox2.Controls.Add(Me.TextBoxPassing)
        Me.GroupBox2.Controls.Add(Me.LabelPassing)
        Me.GroupBox2.Controls.Add(Me.TextBoxMarking)
        Me.GroupBox2.Controls.Add(Me.LabelMarking)
        Me.GroupBox2.Controls.Add(Me.TextBoxLongThrows)
        Me.GroupBox2.Controls.Add(Me.LabelLongThrows)
        Me.GroupBox2.Controls.Add(Me.TextBoxLongShots)
        Me.GroupBox2.Controls.Add(Me.LabelLongShots)
        Me.GroupBox2.Controls.Add(Me.TextBoxHeading)
        Me.GroupBox2.Controls.Add(Me.LabelHeading)
        Me.GroupBox2.Controls.Add(Me.TextBoxFK)
        Me.GroupBox2.Controls.Add(Me.LabelFK)
        Me.GroupBox2.Controls.Add(Me.TextBoxFirstTouch)
        Me.GroupBox2.Controls.Add(Me.LabelFirstTouch)
        Me.GroupBox2.Controls.Add(Me.TextBoxFinishing)
        Me.GroupBox2.Controls.Add(Me.LabelFinishing)
        Me.GroupBox2.Controls.Add(Me.TextBoxDribbling)
        Me.GroupBox2.Controls.Add(Me.LabelDribbling)
        Me.GroupBox2.Controls.Add(Me.TextBoxCrossing)
        Me.GroupBox2.Controls.Add(Me.LabelCrossing)
        Me.GroupBox2.Controls.Add(Me.TextBoxCorners)
        Me.GroupBox2.Controls.Add(Me.LabelCorners)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 194)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(143, 330)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Technical Attributes"
        'TextBoxTechnique
        Me.TextBoxTechnique.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTechnique.Location = New System.Drawing.Point(91, 304)
        Me.TextBoxTechnique.Name = "TextBoxTechnique"
        Me.TextBoxTechnique.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxTechnique.TabIndex = 80
        Me.TextBoxTechnique.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelTechnique
        Me.LabelTechnique.AutoSize = True
        Me.LabelTechnique.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTechnique.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelTechnique.Location = New System.Drawing.Point(6, 307)
        Me.LabelTechnique.Name = "LabelTechnique"
        Me.LabelTechnique.Size = New System.Drawing.Size(58, 13)
        Me.LabelTechnique.TabIndex = 53
        Me.LabelTechnique.Text = "Technique"
        'TextBoxTackling
        Me.TextBoxTackling.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTackling.Location = New System.Drawing.Point(91, 281)
        Me.TextBoxTackling.Name = "TextBoxTackling"
        Me.TextBoxTackling.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxTackling.TabIndex = 79
        Me.TextBoxTackling.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelTackling
        Me.LabelTackling.AutoSize = True
        Me.LabelTackling.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTackling.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelTackling.Location = New System.Drawing.Point(6, 284)
        Me.LabelTackling.Name = "LabelTackling"
        Me.LabelTackling.Size = New System.Drawing.Size(48, 13)
        Me.LabelTackling.TabIndex = 45
        Me.LabelTackling.Text = "Tackling"
        'TextBoxPenTaking
        Me.TextBoxPenTaking.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPenTaking.Location = New System.Drawing.Point(91, 259)
        Me.TextBoxPenTaking.Name = "TextBoxPenTaking"
        Me.TextBoxPenTaking.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxPenTaking.TabIndex = 78
        Me.TextBoxPenTaking.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelPenTaking
        Me.LabelPenTaking.AutoSize = True
        Me.LabelPenTaking.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPenTaking.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelPenTaking.Location = New System.Drawing.Point(6, 262)
        Me.LabelPenTaking.Name = "LabelPenTaking"
        Me.LabelPenTaking.Size = New System.Drawing.Size(78, 13)
        Me.LabelPenTaking.TabIndex = 43
        Me.LabelPenTaking.Text = "Penalty Taking"
        'TextBoxPassing
        Me.TextBoxPassing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPassing.Location = New System.Drawing.Point(91, 237)
        Me.TextBoxPassing.Name = "TextBoxPassing"
        Me.TextBoxPassing.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxPassing.TabIndex = 77
        Me.TextBoxPassing.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelPassing
        Me.LabelPassing.AutoSize = True
        Me.LabelPassing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPassing.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelPassing.Location = New System.Drawing.Point(6, 240)
        Me.LabelPassing.Name = "LabelPassing"
        Me.LabelPassing.Size = New System.Drawing.Size(44, 13)
        Me.LabelPassing.TabIndex = 41
        Me.LabelPassing.Text = "Passing"
        'TextBoxMarking
        Me.TextBoxMarking.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMarking.Location = New System.Drawing.Point(91, 215)
        Me.TextBoxMarking.Name = "TextBoxMarking"
        Me.TextBoxMarking.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxMarking.TabIndex = 76
        Me.TextBoxMarking.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelMarking
        Me.LabelMarking.AutoSize = True
        Me.LabelMarking.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMarking.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelMarking.Location = New System.Drawing.Point(6, 218)
        Me.LabelMarking.Name = "LabelMarking"
        Me.LabelMarking.Size = New System.Drawing.Size(45, 13)
        Me.LabelMarking.TabIndex = 19
        Me.LabelMarking.Text = "Marking"
        'TextBoxLongThrows
        Me.TextBoxLongThrows.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLongThrows.Location = New System.Drawing.Point(91, 193)
        Me.TextBoxLongThrows.Name = "TextBoxLongThrows"
        Me.TextBoxLongThrows.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxLongThrows.TabIndex = 75
        Me.TextBoxLongThrows.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelLongThrows
        Me.LabelLongThrows.AutoSize = True
        Me.LabelLongThrows.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLongThrows.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelLongThrows.Location = New System.Drawing.Point(6, 196)
        Me.LabelLongThrows.Name = "LabelLongThrows"
        Me.LabelLongThrows.Size = New System.Drawing.Size(69, 13)
        Me.LabelLongThrows.TabIndex = 17
        Me.LabelLongThrows.Text = "Long Throws"
        'TextBoxLongShots
        Me.TextBoxLongShots.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLongShots.Location = New System.Drawing.Point(91, 171)
        Me.TextBoxLongShots.Name = "TextBoxLongShots"
        Me.TextBoxLongShots.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxLongShots.TabIndex = 74
        Me.TextBoxLongShots.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelLongShots
        Me.LabelLongShots.AutoSize = True
        Me.LabelLongShots.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLongShots.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelLongShots.Location = New System.Drawing.Point(6, 174)
        Me.LabelLongShots.Name = "LabelLongShots"
        Me.LabelLongShots.Size = New System.Drawing.Size(61, 13)
        Me.LabelLongShots.TabIndex = 15
        Me.LabelLongShots.Text = "Long Shots"
        'TextBoxHeading
        Me.TextBoxHeading.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxHeading.Location = New System.Drawing.Point(91, 149)
        Me.TextBoxHeading.Name = "TextBoxHeading"
        Me.TextBoxHeading.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxHeading.TabIndex = 73
        Me.TextBoxHeading.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelHeading
        Me.LabelHeading.AutoSize = True
        Me.LabelHeading.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHeading.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelHeading.Location = New System.Drawing.Point(6, 152)
        Me.LabelHeading.Name = "LabelHeading"
        Me.LabelHeading.Size = New System.Drawing.Size(47, 13)
        Me.LabelHeading.TabIndex = 13
        Me.LabelHeading.Text = "Heading"
        'TextBoxFK
        Me.TextBoxFK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxFK.Location = New System.Drawing.Point(91, 127)
        Me.TextBoxFK.Name = "TextBoxFK"
        Me.TextBoxFK.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxFK.TabIndex = 72
        Me.TextBoxFK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelFK
        Me.LabelFK.AutoSize = True
        Me.LabelFK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFK.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelFK.Location = New System.Drawing.Point(6, 130)
        Me.LabelFK.Name = "LabelFK"
        Me.LabelFK.Size = New System.Drawing.Size(57, 13)
        Me.LabelFK.TabIndex = 11
        Me.LabelFK.Text = "Free Kicks"
        'TextBoxFirstTouch
        Me.TextBoxFirstTouch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxFirstTouch.Location = New System.Drawing.Point(91, 105)
        Me.TextBoxFirstTouch.Name = "TextBoxFirstTouch"
        Me.TextBoxFirstTouch.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxFirstTouch.TabIndex = 71
        Me.TextBoxFirstTouch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelFirstTouch
        Me.LabelFirstTouch.AutoSize = True
        Me.LabelFirstTouch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFirstTouch.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelFirstTouch.Location = New System.Drawing.Point(6, 108)
        Me.LabelFirstTouch.Name = "LabelFirstTouch"
        Me.LabelFirstTouch.Size = New System.Drawing.Size(60, 13)
        Me.LabelFirstTouch.TabIndex = 9
        Me.LabelFirstTouch.Text = "First Touch"
        'TextBoxFinishing
        Me.TextBoxFinishing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxFinishing.Location = New System.Drawing.Point(91, 83)
        Me.TextBoxFinishing.Name = "TextBoxFinishing"
        Me.TextBoxFinishing.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxFinishing.TabIndex = 70
        Me.TextBoxFinishing.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelFinishing
        Me.LabelFinishing.AutoSize = True
        Me.LabelFinishing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinishing.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelFinishing.Location = New System.Drawing.Point(6, 86)
        Me.LabelFinishing.Name = "LabelFinishing"
        Me.LabelFinishing.Size = New System.Drawing.Size(48, 13)
        Me.LabelFinishing.TabIndex = 7
        Me.LabelFinishing.Text = "Finishing"
        'TextBoxDribbling
        Me.TextBoxDribbling.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDribbling.Location = New System.Drawing.Point(91, 61)
        Me.TextBoxDribbling.Name = "TextBoxDribbling"
        Me.TextBoxDribbling.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxDribbling.TabIndex = 69
        Me.TextBoxDribbling.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelDribbling
        Me.LabelDribbling.AutoSize = True
        Me.LabelDribbling.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDribbling.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelDribbling.Location = New System.Drawing.Point(6, 64)
        Me.LabelDribbling.Name = "LabelDribbling"
        Me.LabelDribbling.Size = New System.Drawing.Size(48, 13)
        Me.LabelDribbling.TabIndex = 5
        Me.LabelDribbling.Text = "Dribbling"
        'TextBoxCrossing
        Me.TextBoxCrossing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCrossing.Location = New System.Drawing.Point(91, 39)
        Me.TextBoxCrossing.Name = "TextBoxCrossing"
        Me.TextBoxCrossing.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxCrossing.TabIndex = 68
        Me.TextBoxCrossing.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelCrossing
        Me.LabelCrossing.AutoSize = True
        Me.LabelCrossing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCrossing.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelCrossing.Location = New System.Drawing.Point(7, 42)
        Me.LabelCrossing.Name = "LabelCrossing"
        Me.LabelCrossing.Size = New System.Drawing.Size(47, 13)
        Me.LabelCrossing.TabIndex = 3
        Me.LabelCrossing.Text = "Crossing"
        'TextBoxCorners
        Me.TextBoxCorners.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCorners.Location = New System.Drawing.Point(91, 17)
        Me.TextBoxCorners.Name = "TextBoxCorners"
        Me.TextBoxCorners.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxCorners.TabIndex = 67
        Me.TextBoxCorners.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelCorners
        Me.LabelCorners.AutoSize = True
        Me.LabelCorners.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCorners.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelCorners.Location = New System.Drawing.Point(7, 20)
        Me.LabelCorners.Name = "LabelCorners"
        Me.LabelCorners.Size = New System.Drawing.Size(43, 13)
        Me.LabelCorners.TabIndex = 1
        Me.LabelCorners.Text = "Corners"
        'GroupBox4
        Me.GroupBox4.Controls.Add(Me.TextBoxLeftFoot)
        Me.GroupBox4.Controls.Add(Me.TextBoxRightFoot)
        Me.GroupBox4.Controls.Add(Me.LabelLeftFoot)
        Me.GroupBox4.Controls.Add(Me.LabelRightFoot)
        Me.GroupBox4.Location = New System.Drawing.Point(449, 194)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(161, 64)
        Me.GroupBox4.TabIndex = 64
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Feet"
        'TextBoxLeftFoot
        Me.TextBoxLeftFoot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLeftFoot.Location = New System.Drawing.Point(111, 17)
        Me.TextBoxLeftFoot.Name = "TextBoxLeftFoot"
        Me.TextBoxLeftFoot.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxLeftFoot.TabIndex = 100
        Me.TextBoxLeftFoot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBoxRightFoot
        Me.TextBoxRightFoot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRightFoot.Location = New System.Drawing.Point(111, 39)
        Me.TextBoxRightFoot.Name = "TextBoxRightFoot"
        Me.TextBoxRightFoot.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxRightFoot.TabIndex = 99
        Me.TextBoxRightFoot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelLeftFoot
        Me.LabelLeftFoot.AutoSize = True
        Me.LabelLeftFoot.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelLeftFoot.Location = New System.Drawing.Point(6, 20)
        Me.LabelLeftFoot.Name = "LabelLeftFoot"
        Me.LabelLeftFoot.Size = New System.Drawing.Size(49, 13)
        Me.LabelLeftFoot.TabIndex = 47
        Me.LabelLeftFoot.Text = "Left Foot"
        'LabelRightFoot
        Me.LabelRightFoot.AutoSize = True
        Me.LabelRightFoot.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelRightFoot.Location = New System.Drawing.Point(6, 42)
        Me.LabelRightFoot.Name = "LabelRightFoot"
        Me.LabelRightFoot.Size = New System.Drawing.Size(56, 13)
        Me.LabelRightFoot.TabIndex = 49
        Me.LabelRightFoot.Text = "Right Foot"
        'Label106
        Me.Label106.AutoSize = True
        Me.Label106.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label106.Location = New System.Drawing.Point(6, 147)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(47, 13)
        Me.Label106.TabIndex = 101
        Me.Label106.Text = "Average"
        'TextBoxAverage
        Me.TextBoxAverage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAverage.Location = New System.Drawing.Point(80, 145)
        Me.TextBoxAverage.Name = "TextBoxAverage"
        Me.TextBoxAverage.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxAverage.TabIndex = 68
        Me.TextBoxAverage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'GroupBox5
        Me.GroupBox5.Controls.Add(Me.TextBoxSquadNumber)
        Me.GroupBox5.Controls.Add(Me.TextBoxNickName)
        Me.GroupBox5.Controls.Add(Me.LabelNickName)
        Me.GroupBox5.Controls.Add(Me.TextBoxDateOfBirth)
        Me.GroupBox5.Controls.Add(Me.TextBoxClub2)
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.TextBoxWeight2)
        Me.GroupBox5.Controls.Add(Me.TextBoxHeight2)
        Me.GroupBox5.Controls.Add(Me.TextBoxNationality2)
        Me.GroupBox5.Controls.Add(Me.TextBoxFirstName)
        Me.GroupBox5.Controls.Add(Me.TextBoxAge2)
        Me.GroupBox5.Controls.Add(Me.TextBoxLastName)
        Me.GroupBox5.Controls.Add(Me.Label652)
        Me.GroupBox5.Controls.Add(Me.LabelFirstName)
        Me.GroupBox5.Controls.Add(Me.LabelLastName)
        Me.GroupBox5.Controls.Add(Me.Label658)
        Me.GroupBox5.Controls.Add(Me.Label659)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(244, 169)
        Me.GroupBox5.TabIndex = 65
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Player infos"
        'TextBoxSquadNumber
        Me.TextBoxSquadNumber.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextBoxSquadNumber.Location = New System.Drawing.Point(197, 145)
        Me.TextBoxSquadNumber.Name = "TextBoxSquadNumber"
        Me.TextBoxSquadNumber.Size = New System.Drawing.Size(37, 20)
        Me.TextBoxSquadNumber.TabIndex = 99
        Me.TextBoxSquadNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBoxNickName
        Me.TextBoxNickName.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextBoxNickName.Location = New System.Drawing.Point(81, 58)
        Me.TextBoxNickName.Name = "TextBoxNickName"
        Me.TextBoxNickName.Size = New System.Drawing.Size(153, 20)
        Me.TextBoxNickName.TabIndex = 98
        'LabelNickName
        Me.LabelNickName.AutoSize = True
        Me.LabelNickName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelNickName.Location = New System.Drawing.Point(6, 61)
        Me.LabelNickName.Name = "LabelNickName"
        Me.LabelNickName.Size = New System.Drawing.Size(57, 13)
        Me.LabelNickName.TabIndex = 97
        Me.LabelNickName.Text = "NickName"
        'TextBoxDateOfBirth
        Me.TextBoxDateOfBirth.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextBoxDateOfBirth.Location = New System.Drawing.Point(108, 79)
        Me.TextBoxDateOfBirth.Name = "TextBoxDateOfBirth"
        Me.TextBoxDateOfBirth.Size = New System.Drawing.Size(83, 20)
        Me.TextBoxDateOfBirth.TabIndex = 96
        Me.TextBoxDateOfBirth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBoxClub2
        Me.TextBoxClub2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextBoxClub2.Location = New System.Drawing.Point(40, 144)
        Me.TextBoxClub2.Name = "TextBoxClub2"
        Me.TextBoxClub2.Size = New System.Drawing.Size(151, 20)
        Me.TextBoxClub2.TabIndex = 95
        'Label35
        Me.Label35.AutoSize = True
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(6, 148)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(28, 13)
        Me.Label35.TabIndex = 94
        Me.Label35.Text = "Club"
        'TextBoxWeight2
        Me.TextBoxWeight2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextBoxWeight2.Location = New System.Drawing.Point(173, 122)
        Me.TextBoxWeight2.Name = "TextBoxWeight2"
        Me.TextBoxWeight2.Size = New System.Drawing.Size(61, 20)
        Me.TextBoxWeight2.TabIndex = 93
        'TextBoxHeight2
        Me.TextBoxHeight2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextBoxHeight2.Location = New System.Drawing.Point(108, 122)
        Me.TextBoxHeight2.Name = "TextBoxHeight2"
        Me.TextBoxHeight2.Size = New System.Drawing.Size(59, 20)
        Me.TextBoxHeight2.TabIndex = 92
        'TextBoxNationality2
        Me.TextBoxNationality2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextBoxNationality2.Location = New System.Drawing.Point(81, 100)
        Me.TextBoxNationality2.Name = "TextBoxNationality2"
        Me.TextBoxNationality2.Size = New System.Drawing.Size(153, 20)
        Me.TextBoxNationality2.TabIndex = 89
        'TextBoxFirstName
        Me.TextBoxFirstName.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextBoxFirstName.Location = New System.Drawing.Point(81, 37)
        Me.TextBoxFirstName.Name = "TextBoxFirstName"
        Me.TextBoxFirstName.Size = New System.Drawing.Size(153, 20)
        Me.TextBoxFirstName.TabIndex = 88
        'TextBoxAge2
        Me.TextBoxAge2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextBoxAge2.Location = New System.Drawing.Point(197, 79)
        Me.TextBoxAge2.Name = "TextBoxAge2"
        Me.TextBoxAge2.Size = New System.Drawing.Size(37, 20)
        Me.TextBoxAge2.TabIndex = 87
        Me.TextBoxAge2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBoxLastName
        Me.TextBoxLastName.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextBoxLastName.Location = New System.Drawing.Point(81, 16)
        Me.TextBoxLastName.Name = "TextBoxLastName"
        Me.TextBoxLastName.Size = New System.Drawing.Size(153, 20)
        Me.TextBoxLastName.TabIndex = 84
        'Label652
        Me.Label652.AutoSize = True
        Me.Label652.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label652.Location = New System.Drawing.Point(6, 103)
        Me.Label652.Name = "Label652"
        Me.Label652.Size = New System.Drawing.Size(56, 13)
        Me.Label652.TabIndex = 81
        Me.Label652.Text = "Nationality"
        'LabelFirstName
        Me.LabelFirstName.AutoSize = True
        Me.LabelFirstName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelFirstName.Location = New System.Drawing.Point(6, 40)
        Me.LabelFirstName.Name = "LabelFirstName"
        Me.LabelFirstName.Size = New System.Drawing.Size(54, 13)
        Me.LabelFirstName.TabIndex = 80
        Me.LabelFirstName.Text = "FirstName"
        'LabelLastName
        Me.LabelLastName.AutoSize = True
        Me.LabelLastName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelLastName.Location = New System.Drawing.Point(6, 19)
        Me.LabelLastName.Name = "LabelLastName"
        Me.LabelLastName.Size = New System.Drawing.Size(55, 13)
        Me.LabelLastName.TabIndex = 78
        Me.LabelLastName.Text = "LastName"
        'Label658
        Me.Label658.AutoSize = True
        Me.Label658.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label658.Location = New System.Drawing.Point(6, 126)
        Me.Label658.Name = "Label658"
        Me.Label658.Size = New System.Drawing.Size(83, 13)
        Me.Label658.TabIndex = 77
        Me.Label658.Text = "Height / Weight"
        'Label659
        Me.Label659.AutoSize = True
        Me.Label659.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label659.Location = New System.Drawing.Point(6, 83)
        Me.Label659.Name = "Label659"
        Me.Label659.Size = New System.Drawing.Size(96, 13)
        Me.Label659.TabIndex = 76
        Me.Label659.Text = "Date of Birth / Age"
        'GroupBox6
        Me.GroupBox6.Controls.Add(Me.GroupBox14)
        Me.GroupBox6.Controls.Add(Me.GroupBox13)
        Me.GroupBox6.Controls.Add(Me.GroupBox12)
        Me.GroupBox6.Controls.Add(Me.GroupBox5)
        Me.GroupBox6.Controls.Add(Me.GroupBox4)
        Me.GroupBox6.Controls.Add(Me.GroupBox2)
        Me.GroupBox6.Controls.Add(Me.GroupBox1)
        Me.GroupBox6.Controls.Add(Me.GroupBox3)
        Me.GroupBox6.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(616, 527)
        Me.GroupBox6.TabIndex = 66
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "FIFA 2010 Stats"
        'GroupBox14
        Me.GroupBox14.Controls.Add(Me.Label12)
        Me.GroupBox14.Controls.Add(Me.TextBoxRight)
        Me.GroupBox14.Controls.Add(Me.Label10)
        Me.GroupBox14.Controls.Add(Me.TextBoxCentre)
        Me.GroupBox14.Controls.Add(Me.Label11)
        Me.GroupBox14.Controls.Add(Me.TextBoxLeft)
        Me.GroupBox14.Controls.Add(Me.TextBoxFR)
        Me.GroupBox14.Controls.Add(Me.Label106)
        Me.GroupBox14.Controls.Add(Me.Label56)
        Me.GroupBox14.Controls.Add(Me.TextBoxST)
        Me.GroupBox14.Controls.Add(Me.Label57)
        Me.GroupBox14.Controls.Add(Me.TextBoxAMC)
        Me.GroupBox14.Controls.Add(Me.Label58)
        Me.GroupBox14.Controls.Add(Me.TextBoxAverage)
        Me.GroupBox14.Controls.Add(Me.TextBoxAML)
        Me.GroupBox14.Controls.Add(Me.Label59)
        Me.GroupBox14.Controls.Add(Me.TextBoxML)
        Me.GroupBox14.Controls.Add(Me.Label60)
        Me.GroupBox14.Controls.Add(Me.TextBoxAMR)
        Me.GroupBox14.Controls.Add(Me.Label61)
        Me.GroupBox14.Controls.Add(Me.TextBoxMR)
        Me.GroupBox14.Controls.Add(Me.Label103)
        Me.GroupBox14.Controls.Add(Me.TextBoxMC)
        Me.GroupBox14.Controls.Add(Me.Label105)
        Me.GroupBox14.Controls.Add(Me.TextBoxDM)
        Me.GroupBox14.Controls.Add(Me.Label54)
        Me.GroupBox14.Controls.Add(Me.TextBoxWBL)
        Me.GroupBox14.Controls.Add(Me.Label55)
        Me.GroupBox14.Controls.Add(Me.TextBoxWBR)
        Me.GroupBox14.Controls.Add(Me.Label37)
        Me.GroupBox14.Controls.Add(Me.TextBoxDL)
        Me.GroupBox14.Controls.Add(Me.Label45)
        Me.GroupBox14.Controls.Add(Me.TextBoxDR)
        Me.GroupBox14.Controls.Add(Me.Label50)
        Me.GroupBox14.Controls.Add(Me.TextBoxDC)
        Me.GroupBox14.Controls.Add(Me.Label51)
        Me.GroupBox14.Controls.Add(Me.TextBoxSW)
        Me.GroupBox14.Controls.Add(Me.Label52)
        Me.GroupBox14.Controls.Add(Me.TextBoxGK)
        Me.GroupBox14.Controls.Add(Me.Label53)
        Me.GroupBox14.Location = New System.Drawing.Point(256, 19)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(354, 169)
        Me.GroupBox14.TabIndex = 102
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Positions"
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(49, 125)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(25, 13)
        Me.Label12.TabIndex = 110
        Me.Label12.Text = "Left"
        'TextBoxRight
        Me.TextBoxRight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRight.Location = New System.Drawing.Point(256, 121)
        Me.TextBoxRight.Name = "TextBoxRight"
        Me.TextBoxRight.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxRight.TabIndex = 109
        Me.TextBoxRight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(217, 124)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 13)
        Me.Label10.TabIndex = 108
        Me.Label10.Text = "Right"
        'TextBoxCentre
        Me.TextBoxCentre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCentre.Location = New System.Drawing.Point(169, 121)
        Me.TextBoxCentre.Name = "TextBoxCentre"
        Me.TextBoxCentre.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxCentre.TabIndex = 107
        Me.TextBoxCentre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(130, 124)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(38, 13)
        Me.Label11.TabIndex = 105
        Me.Label11.Text = "Centre"
        'TextBoxLeft
        Me.TextBoxLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLeft.Location = New System.Drawing.Point(80, 121)
        Me.TextBoxLeft.Name = "TextBoxLeft"
        Me.TextBoxLeft.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxLeft.TabIndex = 106
        Me.TextBoxLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBoxFR
        Me.TextBoxFR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxFR.Location = New System.Drawing.Point(301, 94)
        Me.TextBoxFR.Name = "TextBoxFR"
        Me.TextBoxFR.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxFR.TabIndex = 104
        Me.TextBoxFR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label56
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label56.Location = New System.Drawing.Point(264, 97)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(21, 13)
        Me.Label56.TabIndex = 102
        Me.Label56.Text = "FR"
        'TextBoxST
        Me.TextBoxST.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxST.Location = New System.Drawing.Point(301, 68)
        Me.TextBoxST.Name = "TextBoxST"
        Me.TextBoxST.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxST.TabIndex = 103
        Me.TextBoxST.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label57
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label57.Location = New System.Drawing.Point(264, 71)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(21, 13)
        Me.Label57.TabIndex = 101
        Me.Label57.Text = "ST"
        'TextBoxAMC
        Me.TextBoxAMC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAMC.Location = New System.Drawing.Point(301, 16)
        Me.TextBoxAMC.Name = "TextBoxAMC"
        Me.TextBoxAMC.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxAMC.TabIndex = 100
        Me.TextBoxAMC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label58
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(262, 19)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(30, 13)
        Me.Label58.TabIndex = 94
        Me.Label58.Text = "AMC"
        'TextBoxAML
        Me.TextBoxAML.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAML.Location = New System.Drawing.Point(210, 94)
        Me.TextBoxAML.Name = "TextBoxAML"
        Me.TextBoxAML.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxAML.TabIndex = 99
        Me.TextBoxAML.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label59
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label59.Location = New System.Drawing.Point(171, 97)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(29, 13)
        Me.Label59.TabIndex = 93
        Me.Label59.Text = "AML"
        'TextBoxML
        Me.TextBoxML.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxML.Location = New System.Drawing.Point(210, 16)
        Me.TextBoxML.Name = "TextBoxML"
        Me.TextBoxML.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxML.TabIndex = 98
        Me.TextBoxML.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label60
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label60.Location = New System.Drawing.Point(173, 19)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(22, 13)
        Me.Label60.TabIndex = 92
        Me.Label60.Text = "ML"
        'TextBoxAMR
        Me.TextBoxAMR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAMR.Location = New System.Drawing.Point(301, 42)
        Me.TextBoxAMR.Name = "TextBoxAMR"
        Me.TextBoxAMR.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxAMR.TabIndex = 97
        Me.TextBoxAMR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label61
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label61.Location = New System.Drawing.Point(264, 45)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(31, 13)
        Me.Label61.TabIndex = 91
        Me.Label61.Text = "AMR"
        'TextBoxMR
        Me.TextBoxMR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMR.Location = New System.Drawing.Point(210, 68)
        Me.TextBoxMR.Name = "TextBoxMR"
        Me.TextBoxMR.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxMR.TabIndex = 96
        Me.TextBoxMR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label103
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label103.Location = New System.Drawing.Point(173, 71)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(24, 13)
        Me.Label103.TabIndex = 90
        Me.Label103.Text = "MR"
        'TextBoxMC
        Me.TextBoxMC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMC.Location = New System.Drawing.Point(210, 42)
        Me.TextBoxMC.Name = "TextBoxMC"
        Me.TextBoxMC.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxMC.TabIndex = 95
        Me.TextBoxMC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label105
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label105.Location = New System.Drawing.Point(173, 45)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(23, 13)
        Me.Label105.TabIndex = 89
        Me.Label105.Text = "MC"
        'TextBoxDM
        Me.TextBoxDM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDM.Location = New System.Drawing.Point(123, 42)
        Me.TextBoxDM.Name = "TextBoxDM"
        Me.TextBoxDM.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxDM.TabIndex = 88
        Me.TextBoxDM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label54
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label54.Location = New System.Drawing.Point(84, 45)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(24, 13)
        Me.Label54.TabIndex = 86
        Me.Label54.Text = "DM"
        'TextBoxWBL
        Me.TextBoxWBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWBL.Location = New System.Drawing.Point(123, 68)
        Me.TextBoxWBL.Name = "TextBoxWBL"
        Me.TextBoxWBL.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxWBL.TabIndex = 87
        Me.TextBoxWBL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label55
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label55.Location = New System.Drawing.Point(84, 71)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(31, 13)
        Me.Label55.TabIndex = 85
        Me.Label55.Text = "WBL"
        'TextBoxWBR
        Me.TextBoxWBR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWBR.Location = New System.Drawing.Point(123, 94)
        Me.TextBoxWBR.Name = "TextBoxWBR"
        Me.TextBoxWBR.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxWBR.TabIndex = 84
        Me.TextBoxWBR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label37
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(84, 97)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(33, 13)
        Me.Label37.TabIndex = 78
        Me.Label37.Text = "WBR"
        'TextBoxDL
        Me.TextBoxDL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDL.Location = New System.Drawing.Point(34, 68)
        Me.TextBoxDL.Name = "TextBoxDL"
        Me.TextBoxDL.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxDL.TabIndex = 83
        Me.TextBoxDL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label45
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label45.Location = New System.Drawing.Point(6, 71)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(21, 13)
        Me.Label45.TabIndex = 77
        Me.Label45.Text = "DL"
        'TextBoxDR
        Me.TextBoxDR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDR.Location = New System.Drawing.Point(123, 16)
        Me.TextBoxDR.Name = "TextBoxDR"
        Me.TextBoxDR.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxDR.TabIndex = 82
        Me.TextBoxDR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label50
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label50.Location = New System.Drawing.Point(84, 19)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(23, 13)
        Me.Label50.TabIndex = 76
        Me.Label50.Text = "DR"
        'TextBoxDC
        Me.TextBoxDC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDC.Location = New System.Drawing.Point(34, 94)
        Me.TextBoxDC.Name = "TextBoxDC"
        Me.TextBoxDC.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxDC.TabIndex = 81
        Me.TextBoxDC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label51
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label51.Location = New System.Drawing.Point(6, 97)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(22, 13)
        Me.Label51.TabIndex = 75
        Me.Label51.Text = "DC"
        'TextBoxSW
        Me.TextBoxSW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSW.Location = New System.Drawing.Point(34, 42)
        Me.TextBoxSW.Name = "TextBoxSW"
        Me.TextBoxSW.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxSW.TabIndex = 80
        Me.TextBoxSW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label52
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label52.Location = New System.Drawing.Point(6, 45)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(25, 13)
        Me.Label52.TabIndex = 74
        Me.Label52.Text = "SW"
        'TextBoxGK
        Me.TextBoxGK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGK.Location = New System.Drawing.Point(34, 16)
        Me.TextBoxGK.Name = "TextBoxGK"
        Me.TextBoxGK.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxGK.TabIndex = 79
        Me.TextBoxGK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label53
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label53.Location = New System.Drawing.Point(6, 19)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(22, 13)
        Me.Label53.TabIndex = 73
        Me.Label53.Text = "GK"
        'GroupBox13
        Me.GroupBox13.Controls.Add(Me.TextBoxConsistency)
        Me.GroupBox13.Controls.Add(Me.TextBoxDirtiness)
        Me.GroupBox13.Controls.Add(Me.LabelConsistency)
        Me.GroupBox13.Controls.Add(Me.TextBoxImportantMatch)
    End Sub

End Class
