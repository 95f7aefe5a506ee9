Partial Class BAL_Editor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'Label498
        '
        Me.Label498.Size = New System.Drawing.Size(103, 13)
        Me.Label498.TabIndex = 22
        Me.Label498.Text = "Bin Face in kitserver"
        '
        'TextBoxBinFace
        '
        Me.TextBoxBinFace.Location = New System.Drawing.Point(470, 20)
        Me.TextBoxBinFace.Name = "TextBoxBinFace"
        Me.TextBoxBinFace.Size = New System.Drawing.Size(255, 20)
        Me.TextBoxBinFace.TabIndex = 21
        '
        'TextBoxActivation2
        '
        Me.TextBoxActivation2.Location = New System.Drawing.Point(227, 74)
        Me.TextBoxActivation2.Name = "TextBoxActivation2"
        Me.TextBoxActivation2.Size = New System.Drawing.Size(29, 20)
        Me.TextBoxActivation2.TabIndex = 19
        '
        'CheckBoxSpecialHair
        '
        Me.CheckBoxSpecialHair.AutoSize = True
        Me.CheckBoxSpecialHair.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxSpecialHair.Location = New System.Drawing.Point(163, 49)
        Me.CheckBoxSpecialHair.Name = "CheckBoxSpecialHair"
        Me.CheckBoxSpecialHair.Size = New System.Drawing.Size(83, 17)
        Me.CheckBoxSpecialHair.TabIndex = 17
        Me.CheckBoxSpecialHair.Text = "Special Hair"
        Me.CheckBoxSpecialHair.UseVisualStyleBackColor = True
        '
        'CheckBoxSpecialFace
        '
        Me.CheckBoxSpecialFace.AutoSize = True
        Me.CheckBoxSpecialFace.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxSpecialFace.Location = New System.Drawing.Point(163, 22)
        Me.CheckBoxSpecialFace.Name = "CheckBoxSpecialFace"
        Me.CheckBoxSpecialFace.Size = New System.Drawing.Size(88, 17)
        Me.CheckBoxSpecialFace.TabIndex = 16
        Me.CheckBoxSpecialFace.Text = "Special Face"
        Me.CheckBoxSpecialFace.UseVisualStyleBackColor = True
        '
        'Label406
        '
        Me.Label406.AutoSize = True
        Me.Label406.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label406.Location = New System.Drawing.Point(6, 77)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(61, 13)
        Me.Label406.TabIndex = 13
        Me.Label406.Text = "Face Mode"
        '
        'ComboBoxFaceMode
        '
        Me.ComboBoxFaceMode.FormattingEnabled = True
        Me.ComboBoxFaceMode.Items.AddRange(New Object() {"Default", "Special", "Build", "Scan"})
        Me.ComboBoxFaceMode.Location = New System.Drawing.Point(79, 74)
        Me.ComboBoxFaceMode.Name = "ComboBoxFaceMode"
        Me.ComboBoxFaceMode.Size = New System.Drawing.Size(107, 21)
        Me.ComboBoxFaceMode.TabIndex = 12
        '
        'TextBoxActivation
        '
        Me.TextBoxActivation.Location = New System.Drawing.Point(192, 74)
        Me.TextBoxActivation.Name = "TextBoxActivation"
        Me.TextBoxActivation.Size = New System.Drawing.Size(29, 20)
        Me.TextBoxActivation.TabIndex = 8
        '
        'Label401
        '
        Me.Label401.AutoSize = True
        Me.Label401.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label401.Location = New System.Drawing.Point(6, 50)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(47, 13)
        Me.Label401.TabIndex = 6
        Me.Label401.Text = "Hair Slot"
        '
        'Label402
        '
        Me.Label402.AutoSize = True
        Me.Label402.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label402.Location = New System.Drawing.Point(6, 23)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(52, 13)
        Me.Label402.TabIndex = 4
        Me.Label402.Text = "Face Slot"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(196, 20)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(60, 13)
        Me.Label67.TabIndex = 84
        Me.Label67.Text = "Experience"
        '
        'NumericUpDown27
        '
        Me.NumericUpDown27.Location = New System.Drawing.Point(199, 351)
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown27.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown27.TabIndex = 83
        Me.NumericUpDown27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown27.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown28
        '
        Me.NumericUpDown28.Location = New System.Drawing.Point(199, 325)
        Me.NumericUpDown28.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown28.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown28.TabIndex = 82
        Me.NumericUpDown28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown28.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown29
        '
        Me.NumericUpDown29.Location = New System.Drawing.Point(199, 299)
        Me.NumericUpDown29.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown29.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown29.Name = "NumericUpDown29"
        Me.NumericUpDown29.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown29.TabIndex = 81
        Me.NumericUpDown29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown29.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown30
        '
        Me.NumericUpDown30.Location = New System.Drawing.Point(199, 273)
        Me.NumericUpDown30.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown30.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown30.TabIndex = 80
        Me.NumericUpDown30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown30.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown31
        '
        Me.NumericUpDown31.Location = New System.Drawing.Point(199, 247)
        Me.NumericUpDown31.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown31.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.NumericUpDown31.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown31.TabIndex = 79
        Me.NumericUpDown31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown31.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown32
        '
        Me.NumericUpDown32.Location = New System.Drawing.Point(199, 221)
        Me.NumericUpDown32.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown32.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown32.Name = "NumericUpDown32"
        Me.NumericUpDown32.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown32.TabIndex = 78
        Me.NumericUpDown32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown32.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown33
        '
        Me.NumericUpDown33.Location = New System.Drawing.Point(199, 196)
        Me.NumericUpDown33.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown33.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown33.Name = "NumericUpDown33"
        Me.NumericUpDown33.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown33.TabIndex = 77
        Me.NumericUpDown33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown33.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown34
        '
        Me.NumericUpDown34.Location = New System.Drawing.Point(199, 169)
        Me.NumericUpDown34.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown34.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown34.Name = "NumericUpDown34"
        Me.NumericUpDown34.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown34.TabIndex = 76
        Me.NumericUpDown34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown34.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown35
        '
        Me.NumericUpDown35.Location = New System.Drawing.Point(199, 143)
        Me.NumericUpDown35.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown35.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown35.Name = "NumericUpDown35"
        Me.NumericUpDown35.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown35.TabIndex = 75
        Me.NumericUpDown35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown35.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown36
        '
        Me.NumericUpDown36.Location = New System.Drawing.Point(199, 117)
        Me.NumericUpDown36.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown36.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown36.Name = "NumericUpDown36"
        Me.NumericUpDown36.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown36.TabIndex = 74
        Me.NumericUpDown36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown36.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown37
        '
        Me.NumericUpDown37.Location = New System.Drawing.Point(199, 91)
        Me.NumericUpDown37.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown37.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown37.Name = "NumericUpDown37"
        Me.NumericUpDown37.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown37.TabIndex = 73
        Me.NumericUpDown37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown37.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown38
        '
        Me.NumericUpDown38.Location = New System.Drawing.Point(199, 65)
        Me.NumericUpDown38.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown38.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown38.Name = "NumericUpDown38"
        Me.NumericUpDown38.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown38.TabIndex = 72
        Me.NumericUpDown38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown38.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(141, 20)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(29, 13)
        Me.Label68.TabIndex = 70
        Me.Label68.Text = "Now"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(86, 20)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(29, 13)
        Me.Label80.TabIndex = 69
        Me.Label80.Text = "Start"
        '
        'NumericUpDown40
        '
        Me.NumericUpDown40.Location = New System.Drawing.Point(144, 351)
        Me.NumericUpDown40.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown40.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown40.Name = "NumericUpDown40"
        Me.NumericUpDown40.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown40.TabIndex = 68
        Me.NumericUpDown40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown40.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label67)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown27)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown28)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown29)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown30)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown31)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown32)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown33)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown34)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown35)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown36)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown37)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown38)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown39)
        Me.GroupBox10.Controls.Add(Me.Label68)
        Me.GroupBox10.Controls.Add(Me.Label80)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown40)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown41)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown42)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown43)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown44)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown45)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown46)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown47)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown48)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown49)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown50)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown51)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown52)
        Me.GroupBox10.Controls.Add(Me.Label81)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown53)
        Me.GroupBox10.Controls.Add(Me.Label82)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown54)
        Me.GroupBox10.Controls.Add(Me.Label83)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown55)
        Me.GroupBox10.Controls.Add(Me.Label84)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown56)
        Me.GroupBox10.Controls.Add(Me.Label85)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown57)
        Me.GroupBox10.Controls.Add(Me.Label86)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown58)
        Me.GroupBox10.Controls.Add(Me.Label87)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown59)
        Me.GroupBox10.Controls.Add(Me.Label88)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown60)
        Me.GroupBox10.Controls.Add(Me.Label89)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown61)
        Me.GroupBox10.Controls.Add(Me.Label90)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown62)
        Me.GroupBox10.Controls.Add(Me.Label91)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown63)
        Me.GroupBox10.Controls.Add(Me.Label92)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown64)
        Me.GroupBox10.Controls.Add(Me.Label93)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown65)
        Me.GroupBox10.Controls.Add(Me.Label94)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown66)
        Me.GroupBox10.Controls.Add(Me.Label95)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown67)
        Me.GroupBox10.Controls.Add(Me.Label96)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown68)
        Me.GroupBox10.Controls.Add(Me.Label97)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown69)
        Me.GroupBox10.Controls.Add(Me.Label98)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown70)
        Me.GroupBox10.Controls.Add(Me.Label99)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown71)
        Me.GroupBox10.Controls.Add(Me.Label100)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown72)
        Me.GroupBox10.Controls.Add(Me.Label101)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown73)
        Me.GroupBox10.Controls.Add(Me.Label102)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown74)
        Me.GroupBox10.Controls.Add(Me.Label103)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown75)
        Me.GroupBox10.Controls.Add(Me.Label104)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown76)
        Me.GroupBox10.Controls.Add(Me.Label105)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown77)
        Me.GroupBox10.Controls.Add(Me.Label106)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown78)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(533, 380)
        Me.GroupBox10.TabIndex = 24
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Capacities"
        '
        'NumericUpDown41
        '
        Me.NumericUpDown41.Location = New System.Drawing.Point(144, 325)
        Me.NumericUpDown41.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown41.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown41.Name = "NumericUpDown41"
        Me.NumericUpDown41.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown41.TabIndex = 67
        Me.NumericUpDown41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown41.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown42
        '
        Me.NumericUpDown42.Location = New System.Drawing.Point(144, 299)
        Me.NumericUpDown42.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown42.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown42.Name = "NumericUpDown42"
        Me.NumericUpDown42.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown42.TabIndex = 66
        Me.NumericUpDown42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown42.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown43
        '
        Me.NumericUpDown43.Location = New System.Drawing.Point(144, 273)
        Me.NumericUpDown43.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown43.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown43.Name = "NumericUpDown43"
        Me.NumericUpDown43.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown43.TabIndex = 65
        Me.NumericUpDown43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown43.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown44
        '
        Me.NumericUpDown44.Location = New System.Drawing.Point(144, 247)
        Me.NumericUpDown44.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown44.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown44.Name = "NumericUpDown44"
        Me.NumericUpDown44.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown44.TabIndex = 64
        Me.NumericUpDown44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown44.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown45
        '
        Me.NumericUpDown45.Location = New System.Drawing.Point(144, 221)
        Me.NumericUpDown45.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown45.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown45.Name = "NumericUpDown45"
        Me.NumericUpDown45.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown45.TabIndex = 63
        Me.NumericUpDown45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown45.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown46
        '
        Me.NumericUpDown46.Location = New System.Drawing.Point(144, 196)
        Me.NumericUpDown46.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown46.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown46.Name = "NumericUpDown46"
        Me.NumericUpDown46.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown46.TabIndex = 62
        Me.NumericUpDown46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown46.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown47
        '
        Me.NumericUpDown47.Location = New System.Drawing.Point(144, 169)
        Me.NumericUpDown47.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown47.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown47.Name = "NumericUpDown47"
        Me.NumericUpDown47.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown47.TabIndex = 61
        Me.NumericUpDown47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown47.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown48
        '
        Me.NumericUpDown48.Location = New System.Drawing.Point(144, 143)
        Me.NumericUpDown48.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown48.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown48.Name = "NumericUpDown48"
        Me.NumericUpDown48.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown48.TabIndex = 60
        Me.NumericUpDown48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown48.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown49
        '
        Me.NumericUpDown49.Location = New System.Drawing.Point(144, 117)
        Me.NumericUpDown49.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown49.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown49.Name = "NumericUpDown49"
        Me.NumericUpDown49.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown49.TabIndex = 59
        Me.NumericUpDown49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown49.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown50
        '
        Me.NumericUpDown50.Location = New System.Drawing.Point(144, 91)
        Me.NumericUpDown50.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown50.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown50.Name = "NumericUpDown50"
        Me.NumericUpDown50.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown50.TabIndex = 58
        Me.NumericUpDown50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown50.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown51
        '
        Me.NumericUpDown51.Location = New System.Drawing.Point(144, 65)
        Me.NumericUpDown51.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown51.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown51.Name = "NumericUpDown51"
        Me.NumericUpDown51.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown51.TabIndex = 57
        Me.NumericUpDown51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown51.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label81.Location = New System.Drawing.Point(267, 68)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(77, 13)
        Me.Label81.TabIndex = 55
        Me.Label81.Text = "Shot Accuracy"
        '
        'NumericUpDown53
        '
        Me.NumericUpDown53.Location = New System.Drawing.Point(356, 67)
        Me.NumericUpDown53.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown53.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown53.Name = "NumericUpDown53"
        Me.NumericUpDown53.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown53.TabIndex = 28
        Me.NumericUpDown53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown53.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label82.Location = New System.Drawing.Point(267, 42)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(76, 13)
        Me.Label82.TabIndex = 53
        Me.Label82.Text = "L. Pass Speed"
        '
        'NumericUpDown54
        '
        Me.NumericUpDown54.Location = New System.Drawing.Point(356, 41)
        Me.NumericUpDown54.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown54.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown54.Name = "NumericUpDown54"
        Me.NumericUpDown54.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown54.TabIndex = 26
        Me.NumericUpDown54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown54.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label83.Location = New System.Drawing.Point(267, 356)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(57, 13)
        Me.Label83.TabIndex = 51
        Me.Label83.Text = "Teamwork"
        '
        'NumericUpDown55
        '
        Me.NumericUpDown55.Location = New System.Drawing.Point(356, 354)
        Me.NumericUpDown55.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown55.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown55.Name = "NumericUpDown55"
        Me.NumericUpDown55.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown55.TabIndex = 50
        Me.NumericUpDown55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown55.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label84.Location = New System.Drawing.Point(267, 330)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(49, 13)
        Me.Label84.TabIndex = 49
        Me.Label84.Text = "GK Skills"
        '
        'NumericUpDown56
        '
        Me.NumericUpDown56.Location = New System.Drawing.Point(356, 328)
        Me.NumericUpDown56.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown56.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown56.Name = "NumericUpDown56"
        Me.NumericUpDown56.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown56.TabIndex = 48
        Me.NumericUpDown56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown56.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label85.Location = New System.Drawing.Point(267, 304)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(49, 13)
        Me.Label85.TabIndex = 47
        Me.Label85.Text = "Mentality"
        '
        'NumericUpDown57
        '
        Me.NumericUpDown57.Location = New System.Drawing.Point(356, 302)
        Me.NumericUpDown57.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown57.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown57.Name = "NumericUpDown57"
        Me.NumericUpDown57.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown57.TabIndex = 46
        Me.NumericUpDown57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown57.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label86.Location = New System.Drawing.Point(6, 353)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(67, 13)
        Me.Label86.TabIndex = 45
        Me.Label86.Text = "L. Pass Acc."
        '
        'NumericUpDown58
        '
        Me.NumericUpDown58.Location = New System.Drawing.Point(89, 351)
        Me.NumericUpDown58.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown58.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown58.Name = "NumericUpDown58"
        Me.NumericUpDown58.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown58.TabIndex = 24
        Me.NumericUpDown58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown58.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label87.Location = New System.Drawing.Point(6, 327)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(77, 13)
        Me.Label87.TabIndex = 43
        Me.Label87.Text = "S. Pass Speed"
        '
        'NumericUpDown59
        '
        Me.NumericUpDown59.Location = New System.Drawing.Point(89, 325)
        Me.NumericUpDown59.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown59.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown59.Name = "NumericUpDown59"
        Me.NumericUpDown59.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown59.TabIndex = 22
        Me.NumericUpDown59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown59.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label88.Location = New System.Drawing.Point(6, 301)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(68, 13)
        Me.Label88.TabIndex = 41
        Me.Label88.Text = "S. Pass Acc."
        '
        'NumericUpDown60
        '
        Me.NumericUpDown60.Location = New System.Drawing.Point(89, 299)
        Me.NumericUpDown60.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown60.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown60.Name = "NumericUpDown60"
        Me.NumericUpDown60.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown60.TabIndex = 20
        Me.NumericUpDown60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown60.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label89.Location = New System.Drawing.Point(267, 278)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(59, 13)
        Me.Label89.TabIndex = 39
        Me.Label89.Text = "Aggression"
        '
        'NumericUpDown61
        '
        Me.NumericUpDown61.Location = New System.Drawing.Point(356, 276)
        Me.NumericUpDown61.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown61.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown61.Name = "NumericUpDown61"
        Me.NumericUpDown61.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown61.TabIndex = 44
        Me.NumericUpDown61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown61.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label90.Location = New System.Drawing.Point(267, 252)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(58, 13)
        Me.Label90.TabIndex = 37
        Me.Label90.Text = "Technique"
        '
        'NumericUpDown62
        '
        Me.NumericUpDown62.Location = New System.Drawing.Point(356, 250)
        Me.NumericUpDown62.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown62.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown62.Name = "NumericUpDown62"
        Me.NumericUpDown62.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown62.TabIndex = 42
        Me.NumericUpDown62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown62.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label91.Location = New System.Drawing.Point(267, 226)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(32, 13)
        Me.Label91.TabIndex = 35
        Me.Label91.Text = "Jump"
        '
        'NumericUpDown63
        '
        Me.NumericUpDown63.Location = New System.Drawing.Point(356, 224)
        Me.NumericUpDown63.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown63.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown63.Name = "NumericUpDown63"
        Me.NumericUpDown63.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown63.TabIndex = 40
        Me.NumericUpDown63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown63.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label92.Location = New System.Drawing.Point(267, 200)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(42, 13)
        Me.Label92.TabIndex = 33
        Me.Label92.Text = "Header"
        '
        'NumericUpDown64
        '
        Me.NumericUpDown64.Location = New System.Drawing.Point(356, 198)
        Me.NumericUpDown64.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown64.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown64.Name = "NumericUpDown64"
        Me.NumericUpDown64.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown64.TabIndex = 38
        Me.NumericUpDown64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown64.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label93.Location = New System.Drawing.Point(267, 174)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(43, 13)
        Me.Label93.TabIndex = 31
        Me.Label93.Text = "Swerve"
    End Sub

End Class
