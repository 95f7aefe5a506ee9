Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Math

Imports PES2010Lib.Player

Partial Public Class BAL_Editor
    Inherits System.Windows.Forms.Form


#Region "Standing"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        NumericUpDown65.Location = New Point(356, 172)
        NumericUpDown65.Maximum = 99
        NumericUpDown65.Minimum = 1
        NumericUpDown65.Name = "NumericUpDown65"
        NumericUpDown65.Size = New System.Drawing.Size(49, 20)
        NumericUpDown65.TabIndex = 36
        NumericUpDown65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NumericUpDown65.Value = 1
        '
        'Label94
        '
        Label94.AutoSize = True
        Label94.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label94.Location = New Point(267, 148)
        Label94.Name = "Label94"
        Label94.Size = New System.Drawing.Size(77, 13)
        Label94.TabIndex = 29
        Label94.Text = "Free Kick Acc."
        '
        'NumericUpDown66
        '
        NumericUpDown66.Location = New Point(356, 146)
        NumericUpDown66.Maximum = 99
        NumericUpDown66.Minimum = 1
        NumericUpDown66.Name = "NumericUpDown66"
        NumericUpDown66.Size = New System.Drawing.Size(49, 20)
        NumericUpDown66.TabIndex = 34
        NumericUpDown66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NumericUpDown66.Value = 1
        '
        'Label95
        '
        Label95.AutoSize = True
        Label95.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label95.Location = New Point(267, 122)
        Label95.Name = "Label95"
        Label95.Size = New System.Drawing.Size(83, 13)
        Label95.TabIndex = 27
        Label95.Text = "Shot Technique"
        '
        'NumericUpDown67
        '
        NumericUpDown67.Location = New Point(356, 120)
        NumericUpDown67.Maximum = 99
        NumericUpDown67.Minimum = 1
        NumericUpDown67.Name = "NumericUpDown67"
        NumericUpDown67.Size = New System.Drawing.Size(49, 20)
        NumericUpDown67.TabIndex = 32
        NumericUpDown67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NumericUpDown67.Value = 1
        '
        'Label96
        '
        Label96.AutoSize = True
        Label96.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label96.Location = New Point(267, 96)
        Label96.Name = "Label96"
        Label96.Size = New System.Drawing.Size(62, 13)
        Label96.TabIndex = 25
        Label96.Text = "Shot Power"
        '
        'NumericUpDown68
        '
        NumericUpDown68.Location = New Point(356, 94)
        NumericUpDown68.Maximum = 99
        NumericUpDown68.Minimum = 1
        NumericUpDown68.Name = "NumericUpDown68"
        NumericUpDown68.Size = New System.Drawing.Size(49, 20)
        NumericUpDown68.TabIndex = 30
        NumericUpDown68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NumericUpDown68.Value = 1
        '
        'Label97
        '
        Label97.AutoSize = True
        Label97.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label97.Location = New Point(6, 275)
        Label97.Name = "Label97"
        Label97.Size = New System.Drawing.Size(74, 13)
        Label97.TabIndex = 19
        Label97.Text = "Dribble Speed"
        '
        'NumericUpDown69
        '
        NumericUpDown69.Location = New Point(89, 273)
        NumericUpDown69.Maximum = 99
        NumericUpDown69.Minimum = 1
        NumericUpDown69.Name = "NumericUpDown69"
        NumericUpDown69.Size = New System.Drawing.Size(49, 20)
        NumericUpDown69.TabIndex = 18
        NumericUpDown69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NumericUpDown69.Value = 1
        '
        'Label98
        '
        Label98.AutoSize = True
        Label98.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label98.Location = New Point(6, 249)
        Label98.Name = "Label98"
        Label98.Size = New System.Drawing.Size(65, 13)
        Label98.TabIndex = 17
        Label98.Text = "Dribble Acc."
        '
        'NumericUpDown70
        '
        NumericUpDown70.Location = New Point(89, 247)
        NumericUpDown70.Maximum = 99
        NumericUpDown70.Minimum = 1
        NumericUpDown70.Name = "NumericUpDown70"
        NumericUpDown70.Size = New System.Drawing.Size(49, 20)
        NumericUpDown70.TabIndex = 16
        NumericUpDown70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NumericUpDown70.Value = 1
        '
        'Label99
        '
        Label99.AutoSize = True
        Label99.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label99.Location = New Point(6, 223)
        Label99.Name = "Label99"
        Label99.Size = New System.Drawing.Size(34, 13)
        Label99.TabIndex = 15
        Label99.Text = "Agility"
        '
        'NumericUpDown71
        '
        NumericUpDown71.Location = New Point(89, 221)
        NumericUpDown71.Maximum = 99
        NumericUpDown71.Minimum = 1
        NumericUpDown71.Name = "NumericUpDown71"
        NumericUpDown71.Size = New System.Drawing.Size(49, 20)
        NumericUpDown71.TabIndex = 14
        NumericUpDown71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NumericUpDown71.Value = 1
        '
        'Label100
        '
        Label100.AutoSize = True
        Label100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label100.Location = New Point(6, 197)
        Label100.Name = "Label100"
        Label100.Size = New System.Drawing.Size(55, 13)
        Label100.TabIndex = 13
        Label100.Text = "Response"
        '
        'NumericUpDown72
        '
        NumericUpDown72.Location = New Point(89, 196)
        NumericUpDown72.Maximum = 99
        NumericUpDown72.Minimum = 1
        NumericUpDown72.Name = "NumericUpDown72"
        NumericUpDown72.Size = New System.Drawing.Size(49, 20)
        NumericUpDown72.TabIndex = 12
        NumericUpDown72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NumericUpDown72.Value = 1
        '
        'Label101
        '
        Label101.AutoSize = True
        Label101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label101.Location = New Point(6, 171)
        Label101.Name = "Label101"
        Label101.Size = New System.Drawing.Size(66, 13)
        Label101.TabIndex = 11
        Label101.Text = "Acceleration"
        '
        'NumericUpDown73
        '
        NumericUpDown73.Location = New Point(89, 169)
        NumericUpDown73.Maximum = 99
        NumericUpDown73.Minimum = 1
        NumericUpDown73.Name = "NumericUpDown73"
        NumericUpDown73.Size = New System.Drawing.Size(49, 20)
        NumericUpDown73.TabIndex = 10
        NumericUpDown73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NumericUpDown73.Value = 1
        '
        'Label102
        '
        Label102.AutoSize = True
        Label102.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label102.Location = New Point(6, 145)
        Label102.Name = "Label102"
        Label102.Size = New System.Drawing.Size(60, 13)
        Label102.TabIndex = 9
        Label102.Text = "Top Speed"
        '
        'NumericUpDown74
        '
        NumericUpDown74.Location = New Point(89, 143)
        NumericUpDown74.Maximum = 99
        NumericUpDown74.Minimum = 1
        NumericUpDown74.Name = "NumericUpDown74"
        NumericUpDown74.Size = New System.Drawing.Size(49, 20)
        NumericUpDown74.TabIndex = 8
        NumericUpDown74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NumericUpDown74.Value = 1
        '
        'Label103
        '
        Label103.AutoSize = True
        Label103.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label103.Location = New Point(6, 119)
        Label103.Name = "Label103"
        Label103.Size = New System.Drawing.Size(45, 13)
        Label103.TabIndex = 7
        Label103.Text = "Stamina"
        '
        'NumericUpDown75
        '
        NumericUpDown75.Location = New Point(89, 117)
        NumericUpDown75.Maximum = 99
        NumericUpDown75.Minimum = 1
        NumericUpDown75.Name = "NumericUpDown75"
        NumericUpDown75.Size = New System.Drawing.Size(49, 20)
        NumericUpDown75.TabIndex = 6
        NumericUpDown75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NumericUpDown75.Value = 1
        '
        'Label104
        '
        Label104.AutoSize = True
        Label104.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label104.Location = New Point(6, 93)
        Label104.Name = "Label104"
        Label104.Size = New System.Drawing.Size(73, 13)
        Label104.TabIndex = 5
        Label104.Text = "Body Balance"
        '
        'NumericUpDown76
        '
        NumericUpDown76.Location = New Point(89, 91)
        NumericUpDown76.Maximum = 99
        NumericUpDown76.Minimum = 1
        NumericUpDown76.Name = "NumericUpDown76"
        NumericUpDown76.Size = New System.Drawing.Size(49, 20)
        NumericUpDown76.TabIndex = 4
        NumericUpDown76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NumericUpDown76.Value = 1
        '
        'Label105
        '
        Label105.AutoSize = True
        Label105.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label105.Location = New Point(6, 67)
        Label105.Name = "Label105"
        Label105.Size = New System.Drawing.Size(48, 13)
        Label105.TabIndex = 3
        Label105.Text = "Defence"
        '
        'NumericUpDown77
        '
        NumericUpDown77.Location = New Point(89, 65)
        NumericUpDown77.Maximum = 99
        NumericUpDown77.Minimum = 1
        NumericUpDown77.Name = "NumericUpDown77"
        NumericUpDown77.Size = New System.Drawing.Size(49, 20)
        NumericUpDown77.TabIndex = 2
        NumericUpDown77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NumericUpDown77.Value = 1
        '
        'GroupBox11
        '
        GroupBox11.Controls.Add(Me.CheckBox1)
        GroupBox11.Controls.Add(Me.CheckBox2)
        GroupBox11.Controls.Add(Me.CheckBox3)
        GroupBox11.Controls.Add(Me.CheckBox4)
        GroupBox11.Controls.Add(Me.CheckBox5)
        GroupBox11.Controls.Add(Me.CheckBox6)
        GroupBox11.Controls.Add(Me.CheckBox7)
        GroupBox11.Controls.Add(Me.CheckBox8)
        GroupBox11.Location = New Point(6, 392)
        GroupBox11.Name = "GroupBox11"
        GroupBox11.Size = New System.Drawing.Size(351, 206)
        GroupBox11.TabIndex = 65
        GroupBox11.TabStop = False
        GroupBox11.Text = "Specials Dribbles"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox1.Location = New Point(6, 182)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(67, 17)
        Me.CheckBox1.TabIndex = 73
        Me.CheckBox1.Text = "Chip Ball"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox2.Location = New Point(6, 159)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(112, 17)
        Me.CheckBox2.TabIndex = 72
        Me.CheckBox2.Text = "Special-Step Over"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox3.Location = New Point(6, 90)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(154, 17)
        Me.CheckBox3.TabIndex = 71
        Me.CheckBox3.Text = "Classical Marseille Roulette"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox4.Location = New Point(6, 67)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(245, 17)
        Me.CheckBox4.TabIndex = 70
        Me.CheckBox4.Text = "Marseille Roulette (One-footed roulette) NEW !"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox5.Location = New Point(6, 44)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(145, 17)
        Me.CheckBox5.TabIndex = 69
        Me.CheckBox5.Text = "Special Curling Chip-Shot"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox6.Location = New Point(6, 21)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(78, 17)
        Me.CheckBox6.TabIndex = 68
        Me.CheckBox6.Text = "Cruyff Turn"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox7.Location = New Point(6, 113)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(63, 17)
        Me.CheckBox7.TabIndex = 67
        Me.CheckBox7.Text = "Elastico"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox8.Location = New Point(6, 136)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(162, 17)
        Me.CheckBox8.TabIndex = 66
        Me.CheckBox8.Text = "Cristiano Ronaldo Heel Dash"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        GroupBox12.Controls.Add(Me.Button1)
        GroupBox12.Controls.Add(Me.Button2)
        GroupBox12.Controls.Add(Me.Button3)
        GroupBox12.Controls.Add(Me.Button4)
        GroupBox12.Controls.Add(Me.Button5)
        GroupBox12.Controls.Add(Me.Button6)
        GroupBox12.Location = New Point(8, 604)
        GroupBox12.Name = "GroupBox12"
        GroupBox12.Size = New System.Drawing.Size(351, 48)
        GroupBox12.TabIndex = 64
        GroupBox12.TabStop = False
        GroupBox12.Text = "Individual Stats Adjust "
        '
        'Button1
        '
        Me.Button1.BackColor = Color.Blue
        Me.Button1.Font = New Global.System.Drawing.Font("Verdana", 8.25!, Global.System.Drawing.FontStyle.Bold)
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New Point(5, 18)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New Global.System.Drawing.Size(52, 23)
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "-10%"
        Me.Button1.TextAlign = Global.System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = Color.Cyan
        Me.Button2.Font = New Global.System.Drawing.Font("Verdana", 8.25!, Global.System.Drawing.FontStyle.Bold)
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New Point(63, 18)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New Global.System.Drawing.Size(50, 23)
        Me.Button2.TabIndex = 32
        Me.Button2.Text = "-5%"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = Color.Red
        Me.Button3.Font = New Global.System.Drawing.Font("Verdana", 8.25!, Global.System.Drawing.FontStyle.Bold)
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New Point(287, 18)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New Global.System.Drawing.Size(54, 23)
        Me.Button3.TabIndex = 28
        Me.Button3.Text = "+10%"
        Me.Button3.TextAlign = Global.System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = Color.Lime
        Me.Button4.Font = New Global.System.Drawing.Font("Verdana", 8.25!, Global.System.Drawing.FontStyle.Bold)
        Me.Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button4.Location = New Point(119, 18)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New Global.System.Drawing.Size(50, 23)
        Me.Button4.TabIndex = 31
        Me.Button4.Text = "-2%"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button5.Font = New Global.System.Drawing.Font("Verdana", 8.25!, Global.System.Drawing.FontStyle.Bold)
        Me.Button5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button5.Location = New Point(231, 18)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New Global.System.Drawing.Size(50, 23)
        Me.Button5.TabIndex = 29
        Me.Button5.Text = "+5%"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = Color.Yellow
        Me.Button6.Font = New Global.System.Drawing.Font("Verdana", 8.25!, Global.System.Drawing.FontStyle.Bold)
        Me.Button6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button6.Location = New Point(175, 18)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New Global.System.Drawing.Size(50, 23)
        Me.Button6.TabIndex = 30
        Me.Button6.Text = "+2%"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'GroupBox13
        '
        GroupBox13.Controls.Add(Label107)
        GroupBox13.Controls.Add(Label108)
        GroupBox13.Controls.Add(Label109)
        GroupBox13.Controls.Add(Label110)
        GroupBox13.Controls.Add(Label111)
        GroupBox13.Controls.Add(Label112)
        GroupBox13.Controls.Add(Label113)
        GroupBox13.Controls.Add(Label114)
        GroupBox13.Controls.Add(Label115)
        GroupBox13.Controls.Add(Label116)
        GroupBox13.Controls.Add(Label117)
        GroupBox13.Controls.Add(Label118)
        GroupBox13.Controls.Add(Label119)
        GroupBox13.Controls.Add(Label120)
        GroupBox13.Controls.Add(Label121)
        GroupBox13.Controls.Add(Label122)
        GroupBox13.Controls.Add(Label123)
        GroupBox13.Controls.Add(Label124)
        GroupBox13.Controls.Add(Label125)
        GroupBox13.Controls.Add(Label126)
        GroupBox13.Controls.Add(Label127)
        GroupBox13.Controls.Add(Label128)
        GroupBox13.Controls.Add(Label129)
        GroupBox13.Controls.Add(CheckBox9)
        GroupBox13.Controls.Add(CheckBox10)
        GroupBox13.Controls.Add(CheckBox11)
        GroupBox13.Controls.Add(CheckBox12)
        GroupBox13.Controls.Add(CheckBox13)
        GroupBox13.Controls.Add(CheckBox14)
        GroupBox13.Controls.Add(CheckBox15)
        GroupBox13.Controls.Add(CheckBox16)
        GroupBox13.Controls.Add(CheckBox17)
        GroupBox13.Controls.Add(CheckBox18)
        GroupBox13.Controls.Add(CheckBox19)
        GroupBox13.Controls.Add(CheckBox20)
        GroupBox13.Controls.Add(CheckBox21)
        GroupBox13.Controls.Add(CheckBox22)
        GroupBox13.Controls.Add(CheckBox23)
        GroupBox13.Controls.Add(CheckBox24)
        GroupBox13.Controls.Add(CheckBox25)
        GroupBox13.Controls.Add(CheckBox26)
        GroupBox13.Controls.Add(CheckBox27)
        GroupBox13.Controls.Add(CheckBox28)
        GroupBox13.Controls.Add(CheckBox29)
        GroupBox13.Controls.Add(CheckBox30)
        GroupBox13.Controls.Add(CheckBox31)
        GroupBox13.Location = New Point(546, 6)
        GroupBox13.Name = "GroupBox13"
        GroupBox13.Size = New System.Drawing.Size(230, 548)
        GroupBox13.TabIndex = 25
        GroupBox13.TabStop = False
        GroupBox13.Text = "Specials Capacities"
        '
        'Label107
        '
        Label107.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label107.Location = New Point(188, 525)
        Label107.Name = "Label107"
        Label107.Size = New System.Drawing.Size(20, 20)
        Label107.TabIndex = 45
        '
        'Label108
        '
        Label108.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label108.Location = New Point(188, 504)
        Label108.Name = "Label108"
        Label108.Size = New System.Drawing.Size(20, 20)
        Label108.TabIndex = 44
        '
        'Label109
        '
        Label109.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label109.Location = New Point(188, 481)
        Label109.Name = "Label109"
        Label109.Size = New System.Drawing.Size(20, 20)
        Label109.TabIndex = 43
        '
        'Label110
        '
        Label110.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label110.Location = New Point(188, 456)
        Label110.Name = "Label110"
        Label110.Size = New System.Drawing.Size(20, 20)
        Label110.TabIndex = 42
        '
        'Label111
        '
        Label111.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label111.Location = New Point(188, 435)
        Label111.Name = "Label111"
        Label111.Size = New System.Drawing.Size(20, 20)
        Label111.TabIndex = 41
        '
        'Label112
        '
        Label112.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label112.Location = New Point(188, 410)
        Label112.Name = "Label112"
        Label112.Size = New System.Drawing.Size(20, 20)
        Label112.TabIndex = 40
        '
        'Label113
        '
        Label113.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label113.Location = New Point(188, 387)
        Label113.Name = "Label113"
        Label113.Size = New System.Drawing.Size(20, 20)
        Label113.TabIndex = 39
        '
        'Label114
        '
        Label114.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label114.Location = New Point(188, 368)
        Label114.Name = "Label114"
        Label114.Size = New System.Drawing.Size(20, 20)
        Label114.TabIndex = 38
        '
        'Label115
        '
        Label115.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label115.Location = New Point(188, 343)
        Label115.Name = "Label115"
        Label115.Size = New System.Drawing.Size(20, 20)
        Label115.TabIndex = 37
        '
        'Label116
        '
        Label116.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label116.Location = New Point(188, 320)
        Label116.Name = "Label116"
        Label116.Size = New System.Drawing.Size(20, 20)
        Label116.TabIndex = 36
        '
        'Label117
        '
        Label117.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label117.Location = New Point(188, 295)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(20, 20)
        Label117.TabIndex = 35
        '
        'Label118
        '
        Label118.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label118.Location = New Point(188, 274)
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(20, 20)
        Label118.TabIndex = 34
        '
        'Label119
        '
        Label119.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label119.Location = New Point(188, 249)
        Label119.Name = "Label119"
        Label119.Size = New System.Drawing.Size(20, 20)
        Label119.TabIndex = 33
        '
        'Label120
        '
        Label120.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label120.Location = New Point(188, 226)
        Label120.Name = "Label120"
        Label120.Size = New System.Drawing.Size(20, 20)
        Label120.TabIndex = 32
        '
        'Label121
        '
        Label121.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label121.Location = New Point(188, 201)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(20, 20)
        Label121.TabIndex = 31
        '
        'Label122
        '
        Label122.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label122.Location = New Point(188, 180)
        Label122.Name = "Label122"
        Label122.Size = New System.Drawing.Size(20, 20)
        Label122.TabIndex = 30
        '
        'Label123
        '
        Label123.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label123.Location = New Point(188, 155)
        Label123.Name = "Label123"
        Label123.Size = New System.Drawing.Size(20, 20)
        Label123.TabIndex = 29
        '
        'Label124
        '
        Label124.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label124.Location = New Point(188, 132)
        Label124.Name = "Label124"
        Label124.Size = New System.Drawing.Size(20, 20)
        Label124.TabIndex = 28
        '
        'Label125
        '
        Label125.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label125.Location = New Point(188, 107)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(20, 20)
        Label125.TabIndex = 27
        '
        'Label126
        '
        Label126.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label126.Location = New Point(188, 86)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(20, 20)
        Label126.TabIndex = 26
        '
        'Label127
        '
        Label127.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label127.Location = New Point(188, 61)
        Label127.Name = "Label127"
        Label127.Size = New System.Drawing.Size(20, 20)
        Label127.TabIndex = 25
        '
        'Label128
        '
        Label128.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label128.Location = New Point(188, 38)
        Label128.Name = "Label128"
        Label128.Size = New System.Drawing.Size(20, 20)
        Label128.TabIndex = 24
        '
        'Label129
        '
        Label129.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label129.Location = New Point(188, 14)
        Label129.Name = "Label129"
        Label129.Size = New System.Drawing.Size(20, 20)
        Label129.TabIndex = 23
        '
        'CheckBox9
        '
        CheckBox9.AutoSize = True
        CheckBox9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox9.Location = New Point(7, 524)
        CheckBox9.Name = "CheckBox9"
        CheckBox9.Size = New System.Drawing.Size(83, 17)
        CheckBox9.TabIndex = 22
        CheckBox9.Text = "Long Throw"
        CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        CheckBox10.AutoSize = True
        CheckBox10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox10.Location = New Point(7, 501)
        CheckBox10.Name = "CheckBox10"
        CheckBox10.Size = New System.Drawing.Size(96, 17)
        CheckBox10.TabIndex = 21
        CheckBox10.Text = "1 on 1 Stopper"
        CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        CheckBox11.AutoSize = True
        CheckBox11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox11.Location = New Point(7, 478)
        CheckBox11.Name = "CheckBox11"
        CheckBox11.Size = New System.Drawing.Size(101, 17)
        CheckBox11.TabIndex = 20
        CheckBox11.Text = "Penalty Stopper"
        CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        CheckBox12.AutoSize = True
        CheckBox12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox12.Location = New Point(7, 455)
        CheckBox12.Name = "CheckBox12"
        CheckBox12.Size = New System.Drawing.Size(76, 17)
        CheckBox12.TabIndex = 19
        CheckBox12.Text = "DF Control"
        CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        CheckBox13.AutoSize = True
        CheckBox13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox13.Location = New Point(7, 432)
        CheckBox13.Name = "CheckBox13"
        CheckBox13.Size = New System.Drawing.Size(68, 17)
        CheckBox13.TabIndex = 18
        CheckBox13.Text = "Covering"
        CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        CheckBox14.AutoSize = True
        CheckBox14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox14.Location = New Point(7, 410)
        CheckBox14.Name = "CheckBox14"
        CheckBox14.Size = New System.Drawing.Size(93, 17)
        CheckBox14.TabIndex = 17
        CheckBox14.Text = "Sliding Tackle"
        CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        CheckBox15.AutoSize = True
        CheckBox15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox15.Location = New Point(7, 386)
        CheckBox15.Name = "CheckBox15"
        CheckBox15.Size = New System.Drawing.Size(64, 17)
        CheckBox15.TabIndex = 16
        CheckBox15.Text = "Marking"
        CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        CheckBox16.AutoSize = True
        CheckBox16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox16.Location = New Point(7, 363)
        CheckBox16.Name = "CheckBox16"
        CheckBox16.Size = New System.Drawing.Size(124, 17)
        CheckBox16.TabIndex = 15
        CheckBox16.Text = "Outside off The Boot"
        CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        CheckBox17.AutoSize = True
        CheckBox17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox17.Location = New Point(7, 340)
        CheckBox17.Name = "CheckBox17"
        CheckBox17.Size = New System.Drawing.Size(106, 17)
        CheckBox17.TabIndex = 14
        CheckBox17.Text = "One Touch Pass"
        CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        CheckBox18.AutoSize = True
        CheckBox18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox18.Location = New Point(7, 317)
        CheckBox18.Name = "CheckBox18"
        CheckBox18.Size = New System.Drawing.Size(69, 17)
        CheckBox18.TabIndex = 13
        CheckBox18.Text = "Penalties"
        CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        CheckBox19.AutoSize = True
        CheckBox19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox19.Location = New Point(7, 294)
        CheckBox19.Name = "CheckBox19"
        CheckBox19.Size = New System.Drawing.Size(57, 17)
        CheckBox19.TabIndex = 12
        CheckBox19.Text = "Centre"
        CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        CheckBox20.AutoSize = True
        CheckBox20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox20.Location = New Point(7, 271)
        CheckBox20.Name = "CheckBox20"
        CheckBox20.Size = New System.Drawing.Size(47, 17)
        CheckBox20.TabIndex = 11
        CheckBox20.Text = "Side"
        CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        CheckBox21.AutoSize = True
        CheckBox21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox21.Location = New Point(7, 248)
        CheckBox21.Name = "CheckBox21"
        CheckBox21.Size = New System.Drawing.Size(139, 17)
        CheckBox21.TabIndex = 10
        CheckBox21.Text = "Shooting From Distance"
        CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        CheckBox22.AutoSize = True
        CheckBox22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox22.Location = New Point(7, 225)
        CheckBox22.Name = "CheckBox22"
        CheckBox22.Size = New System.Drawing.Size(100, 17)
        CheckBox22.TabIndex = 9
        CheckBox22.Text = "DF Positionning"
        CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        CheckBox23.AutoSize = True
        CheckBox23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox23.Location = New Point(7, 202)
        CheckBox23.Name = "CheckBox23"
        CheckBox23.Size = New System.Drawing.Size(79, 17)
        CheckBox23.TabIndex = 8
        CheckBox23.Text = "Post Player"
        CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        CheckBox24.AutoSize = True
        CheckBox24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox24.Location = New Point(7, 179)
        CheckBox24.Name = "CheckBox24"
        CheckBox24.Size = New System.Drawing.Size(95, 17)
        CheckBox24.TabIndex = 7
        CheckBox24.Text = "1 on 1 Scoring"
        CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        CheckBox25.AutoSize = True
        CheckBox25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox25.Location = New Point(7, 156)
        CheckBox25.Name = "CheckBox25"
        CheckBox25.Size = New System.Drawing.Size(62, 17)
        CheckBox25.TabIndex = 6
        CheckBox25.Text = "Scoring"
        CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        CheckBox26.AutoSize = True
        CheckBox26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox26.Location = New Point(7, 133)
        CheckBox26.Name = "CheckBox26"
        CheckBox26.Size = New System.Drawing.Size(63, 17)
        CheckBox26.TabIndex = 5
        CheckBox26.Text = "Passing"
        CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        CheckBox27.AutoSize = True
        CheckBox27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox27.Location = New Point(7, 110)
        CheckBox27.Name = "CheckBox27"
        CheckBox27.Size = New System.Drawing.Size(80, 17)
        CheckBox27.TabIndex = 4
        CheckBox27.Text = "Playmaking"
        CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        CheckBox28.AutoSize = True
        CheckBox28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox28.Location = New Point(7, 87)
        CheckBox28.Name = "CheckBox28"
        CheckBox28.Size = New System.Drawing.Size(69, 17)
        CheckBox28.TabIndex = 3
        CheckBox28.Text = "Reaction"
        CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        CheckBox29.AutoSize = True
        CheckBox29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox29.Location = New Point(7, 64)
        CheckBox29.Name = "CheckBox29"
        CheckBox29.Size = New System.Drawing.Size(83, 17)
        CheckBox29.TabIndex = 2
        CheckBox29.Text = "Positionning"
        CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        CheckBox30.AutoSize = True
        CheckBox30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox30.Location = New Point(7, 41)
        CheckBox30.Name = "CheckBox30"
        CheckBox30.Size = New System.Drawing.Size(108, 17)
        CheckBox30.TabIndex = 1
        CheckBox30.Text = "Tactical Dribbling"
        CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        CheckBox31.AutoSize = True
        CheckBox31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox31.Location = New Point(7, 18)
        CheckBox31.Name = "CheckBox31"
        CheckBox31.Size = New System.Drawing.Size(67, 17)
        CheckBox31.TabIndex = 0
        CheckBox31.Text = "Dribbling"
        CheckBox31.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        PictureBox1.Image = My.Resources.Resources.kitFrance
        PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        PictureBox1.Location = New Point(782, 6)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New System.Drawing.Size(164, 384)
        PictureBox1.TabIndex = 74
        PictureBox1.TabStop = False
        '
        'BAL_Editor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1063, 795)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
    End Sub

#End Region

End Class
