Partial Public Class BAL_Editor
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'NumericUpDown84
        '
        Me.NumericUpDown84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown85
        '
        Me.NumericUpDown85.Location = New System.Drawing.Point(466, 197)
        Me.NumericUpDown85.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown85.Name = "NumericUpDown85"
        Me.NumericUpDown85.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown85.TabIndex = 105
        Me.NumericUpDown85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown86
        '
        Me.NumericUpDown86.Location = New System.Drawing.Point(466, 170)
        Me.NumericUpDown86.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown86.Name = "NumericUpDown86"
        Me.NumericUpDown86.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown86.TabIndex = 104
        Me.NumericUpDown86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown87
        '
        Me.NumericUpDown87.Location = New System.Drawing.Point(466, 144)
        Me.NumericUpDown87.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown87.Name = "NumericUpDown87"
        Me.NumericUpDown87.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown87.TabIndex = 103
        Me.NumericUpDown87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown88
        '
        Me.NumericUpDown88.Location = New System.Drawing.Point(466, 118)
        Me.NumericUpDown88.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown88.Name = "NumericUpDown88"
        Me.NumericUpDown88.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown88.TabIndex = 102
        Me.NumericUpDown88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown89
        '
        Me.NumericUpDown89.Location = New System.Drawing.Point(466, 92)
        Me.NumericUpDown89.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown89.Name = "NumericUpDown89"
        Me.NumericUpDown89.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown89.TabIndex = 101
        Me.NumericUpDown89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown90
        '
        Me.NumericUpDown90.Location = New System.Drawing.Point(466, 66)
        Me.NumericUpDown90.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown90.Name = "NumericUpDown90"
        Me.NumericUpDown90.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown90.TabIndex = 100
        Me.NumericUpDown90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(408, 21)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(32, 13)
        Me.Label131.TabIndex = 98
        Me.Label131.Text = "Now"
        '
        'NumericUpDown92
        '
        Me.NumericUpDown92.Location = New System.Drawing.Point(411, 352)
        Me.NumericUpDown92.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown92.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown92.Name = "NumericUpDown92"
        Me.NumericUpDown92.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown92.TabIndex = 97
        Me.NumericUpDown92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown92.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown93
        '
        Me.NumericUpDown93.Location = New System.Drawing.Point(411, 326)
        Me.NumericUpDown93.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown93.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown93.Name = "NumericUpDown93"
        Me.NumericUpDown93.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown93.TabIndex = 96
        Me.NumericUpDown93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown93.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown94
        '
        Me.NumericUpDown94.Location = New System.Drawing.Point(411, 300)
        Me.NumericUpDown94.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown94.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown94.Name = "NumericUpDown94"
        Me.NumericUpDown94.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown94.TabIndex = 95
        Me.NumericUpDown94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown94.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown95
        '
        Me.NumericUpDown95.Location = New System.Drawing.Point(411, 274)
        Me.NumericUpDown95.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown95.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown95.Name = "NumericUpDown95"
        Me.NumericUpDown95.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown95.TabIndex = 94
        Me.NumericUpDown95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown95.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown96
        '
        Me.NumericUpDown96.Location = New System.Drawing.Point(411, 248)
        Me.NumericUpDown96.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown96.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown96.Name = "NumericUpDown96"
        Me.NumericUpDown96.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown96.TabIndex = 93
        Me.NumericUpDown96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown96.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown97
        '
        Me.NumericUpDown97.Location = New System.Drawing.Point(411, 222)
        Me.NumericUpDown97.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown97.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown97.Name = "NumericUpDown97"
        Me.NumericUpDown97.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown97.TabIndex = 92
        Me.NumericUpDown97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown97.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown98
        '
        Me.NumericUpDown98.Location = New System.Drawing.Point(411, 197)
        Me.NumericUpDown98.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown98.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown98.Name = "NumericUpDown98"
        Me.NumericUpDown98.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown98.TabIndex = 91
        Me.NumericUpDown98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown98.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown99
        '
        Me.NumericUpDown99.Location = New System.Drawing.Point(411, 170)
        Me.NumericUpDown99.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown99.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown99.Name = "NumericUpDown99"
        Me.NumericUpDown99.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown99.TabIndex = 90
        Me.NumericUpDown99.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown99.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown100
        '
        Me.NumericUpDown100.Location = New System.Drawing.Point(411, 144)
        Me.NumericUpDown100.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown100.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown100.Name = "NumericUpDown100"
        Me.NumericUpDown100.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown100.TabIndex = 89
        Me.NumericUpDown100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown100.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown101
        '
        Me.NumericUpDown101.Location = New System.Drawing.Point(411, 118)
        Me.NumericUpDown101.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown101.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown101.Name = "NumericUpDown101"
        Me.NumericUpDown101.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown101.TabIndex = 88
        Me.NumericUpDown101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown101.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown102
        '
        Me.NumericUpDown102.Location = New System.Drawing.Point(411, 92)
        Me.NumericUpDown102.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown102.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown102.Name = "NumericUpDown102"
        Me.NumericUpDown102.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown102.TabIndex = 87
        Me.NumericUpDown102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown102.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown103
        '
        Me.NumericUpDown103.Location = New System.Drawing.Point(411, 66)
        Me.NumericUpDown103.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown103.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown103.Name = "NumericUpDown103"
        Me.NumericUpDown103.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown103.TabIndex = 86
        Me.NumericUpDown103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown103.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(196, 20)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(60, 13)
        Me.Label66.TabIndex = 84
        Me.Label66.Text = "Experience"
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.Location = New System.Drawing.Point(199, 351)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown14.TabIndex = 83
        Me.NumericUpDown14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.Location = New System.Drawing.Point(199, 325)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown15.TabIndex = 82
        Me.NumericUpDown15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.Location = New System.Drawing.Point(199, 299)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown16.TabIndex = 81
        Me.NumericUpDown16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.Location = New System.Drawing.Point(199, 273)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown17.TabIndex = 80
        Me.NumericUpDown17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.Location = New System.Drawing.Point(199, 247)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown18.TabIndex = 79
        Me.NumericUpDown18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.Enabled = False
        Me.NumericUpDown19.Location = New System.Drawing.Point(199, 221)
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown19.TabIndex = 78
        Me.NumericUpDown19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.Location = New System.Drawing.Point(199, 196)
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown20.TabIndex = 77
        Me.NumericUpDown20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.Location = New System.Drawing.Point(199, 169)
        Me.NumericUpDown21.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown21.TabIndex = 76
        Me.NumericUpDown21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.Location = New System.Drawing.Point(199, 143)
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown22.TabIndex = 75
        Me.NumericUpDown22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.Location = New System.Drawing.Point(199, 117)
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown23.TabIndex = 74
        Me.NumericUpDown23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown24
        '
        Me.NumericUpDown24.Location = New System.Drawing.Point(199, 91)
        Me.NumericUpDown24.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown24.Name = "NumericUpDown24"
        Me.NumericUpDown24.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown24.TabIndex = 73
        Me.NumericUpDown24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown25
        '
        Me.NumericUpDown25.Location = New System.Drawing.Point(199, 65)
        Me.NumericUpDown25.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown25.Name = "NumericUpDown25"
        Me.NumericUpDown25.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown25.TabIndex = 72
        Me.NumericUpDown25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(141, 20)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(32, 13)
        Me.Label64.TabIndex = 70
        Me.Label64.Text = "Now"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(86, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "Start"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(144, 351)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown1.TabIndex = 68
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(144, 325)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown2.TabIndex = 67
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New System.Drawing.Point(144, 299)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown3.TabIndex = 66
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Location = New System.Drawing.Point(144, 273)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown4.TabIndex = 65
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Location = New System.Drawing.Point(144, 247)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown5.TabIndex = 64
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Location = New System.Drawing.Point(144, 221)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown6.TabIndex = 63
        Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Location = New System.Drawing.Point(144, 196)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown7.TabIndex = 62
        Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Location = New System.Drawing.Point(144, 169)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown8.TabIndex = 61
        Me.NumericUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Location = New System.Drawing.Point(144, 143)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown9.TabIndex = 60
        Me.NumericUpDown9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Location = New System.Drawing.Point(144, 117)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown10.TabIndex = 16
        Me.NumericUpDown10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Location = New System.Drawing.Point(144, 91)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown11.TabIndex = 15
        Me.NumericUpDown11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown11.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Location = New System.Drawing.Point(144, 65)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown12.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown12.TabIndex = 14
        Me.NumericUpDown12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown12.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(267, 68)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(77, 13)
        Me.Label37.TabIndex = 55
        Me.Label37.Text = "Shot Accuracy"
        '
        'NUDPrecTir
        '
        Me.NUDPrecTir.Location = New System.Drawing.Point(356, 67)
        Me.NUDPrecTir.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDPrecTir.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDPrecTir.Name = "NUDPrecTir"
        Me.NUDPrecTir.Size = New System.Drawing.Size(49, 20)
        Me.NUDPrecTir.TabIndex = 14
        Me.NUDPrecTir.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDPrecTir.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(267, 42)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(76, 13)
        Me.Label38.TabIndex = 53
        Me.Label38.Text = "L. Pass Speed"
        '
        'NUDVitPasLg
        '
        Me.NUDVitPasLg.Location = New System.Drawing.Point(356, 41)
        Me.NUDVitPasLg.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDVitPasLg.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDVitPasLg.Name = "NUDVitPasLg"
        Me.NUDVitPasLg.Size = New System.Drawing.Size(49, 20)
        Me.NUDVitPasLg.TabIndex = 13
        Me.NUDVitPasLg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDVitPasLg.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(267, 354)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(57, 13)
        Me.Label32.TabIndex = 51
        Me.Label32.Text = "Teamwork"
        '
        'NUDJeuEquipe
        '
        Me.NUDJeuEquipe.Location = New System.Drawing.Point(356, 352)
        Me.NUDJeuEquipe.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDJeuEquipe.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDJeuEquipe.Name = "NUDJeuEquipe"
        Me.NUDJeuEquipe.Size = New System.Drawing.Size(49, 20)
        Me.NUDJeuEquipe.TabIndex = 25
        Me.NUDJeuEquipe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDJeuEquipe.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(267, 328)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(49, 13)
        Me.Label33.TabIndex = 49
        Me.Label33.Text = "GK Skills"
        '
        'NUDTechGB
        '
        Me.NUDTechGB.Location = New System.Drawing.Point(356, 326)
        Me.NUDTechGB.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDTechGB.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDTechGB.Name = "NUDTechGB"
        Me.NUDTechGB.Size = New System.Drawing.Size(49, 20)
        Me.NUDTechGB.TabIndex = 24
        Me.NUDTechGB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDTechGB.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(267, 302)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(49, 13)
        Me.Label34.TabIndex = 47
        Me.Label34.Text = "Mentality"
        '
        'NUDMental
        '
        Me.NUDMental.Location = New System.Drawing.Point(356, 300)
        Me.NUDMental.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDMental.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDMental.Name = "NUDMental"
        Me.NUDMental.Size = New System.Drawing.Size(49, 20)
        Me.NUDMental.TabIndex = 23
        Me.NUDMental.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDMental.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(6, 353)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(67, 13)
        Me.Label29.TabIndex = 45
        Me.Label29.Text = "L. Pass Acc."
        '
        'NUDPrecPasLg
        '
        Me.NUDPrecPasLg.Location = New System.Drawing.Point(89, 351)
        Me.NUDPrecPasLg.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDPrecPasLg.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDPrecPasLg.Name = "NUDPrecPasLg"
        Me.NUDPrecPasLg.Size = New System.Drawing.Size(49, 20)
        Me.NUDPrecPasLg.TabIndex = 12
        Me.NUDPrecPasLg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDPrecPasLg.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(6, 327)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(77, 13)
        Me.Label30.TabIndex = 43
        Me.Label30.Text = "S. Pass Speed"
        '
        'NUDVitPasCt
        '
        Me.NUDVitPasCt.Location = New System.Drawing.Point(89, 325)
        Me.NUDVitPasCt.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDVitPasCt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDVitPasCt.Name = "NUDVitPasCt"
        Me.NUDVitPasCt.Size = New System.Drawing.Size(49, 20)
        Me.NUDVitPasCt.TabIndex = 11
        Me.NUDVitPasCt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDVitPasCt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(6, 301)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(68, 13)
        Me.Label31.TabIndex = 41
        Me.Label31.Text = "S. Pass Acc."
        '
        'NUDPrecPasCt
        '
        Me.NUDPrecPasCt.Location = New System.Drawing.Point(89, 299)
        Me.NUDPrecPasCt.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDPrecPasCt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDPrecPasCt.Name = "NUDPrecPasCt"
        Me.NUDPrecPasCt.Size = New System.Drawing.Size(49, 20)
        Me.NUDPrecPasCt.TabIndex = 10
        Me.NUDPrecPasCt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDPrecPasCt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(267, 276)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(59, 13)
        Me.Label19.TabIndex = 39
        Me.Label19.Text = "Aggression"
        '
        'NUDAgres
        '
        Me.NUDAgres.Location = New System.Drawing.Point(356, 274)
        Me.NUDAgres.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDAgres.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDAgres.Name = "NUDAgres"
        Me.NUDAgres.Size = New System.Drawing.Size(49, 20)
        Me.NUDAgres.TabIndex = 22
        Me.NUDAgres.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDAgres.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(267, 250)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(58, 13)
        Me.Label20.TabIndex = 37
        Me.Label20.Text = "Technique"
        '
        'NUDTech
        '
        Me.NUDTech.Location = New System.Drawing.Point(356, 248)
        Me.NUDTech.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDTech.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDTech.Name = "NUDTech"
        Me.NUDTech.Size = New System.Drawing.Size(49, 20)
        Me.NUDTech.TabIndex = 21
        Me.NUDTech.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDTech.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(267, 224)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(32, 13)
        Me.Label21.TabIndex = 35
        Me.Label21.Text = "Jump"
        '
        'NUDDetente
        '
        Me.NUDDetente.Location = New System.Drawing.Point(356, 222)
        Me.NUDDetente.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDDetente.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDDetente.Name = "NUDDetente"
        Me.NUDDetente.Size = New System.Drawing.Size(49, 20)
        Me.NUDDetente.TabIndex = 20
        Me.NUDDetente.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDDetente.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(267, 198)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(42, 13)
        Me.Label22.TabIndex = 33
        Me.Label22.Text = "Header"
    End Sub

End Class
