Imports System.text
Imports system.Text.RegularExpressions
Imports PROEVOEditeur2010.My.Resources
Imports System.Runtime.InteropServices
Partial Public Class BAL_Editor
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label553
        '
        Me.Label553.Size = New System.Drawing.Size(17, 12)
        Me.Label553.TabIndex = 110
        Me.Label553.Text = "99"
        Me.Label553.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label554
        '
        Me.Label554.AutoSize = True
        Me.Label554.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label554.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label554.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label554.Location = New System.Drawing.Point(99, 449)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(17, 12)
        Me.Label554.TabIndex = 109
        Me.Label554.Text = "99"
        Me.Label554.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label555
        '
        Me.Label555.AutoSize = True
        Me.Label555.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label555.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label555.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label555.Location = New System.Drawing.Point(99, 431)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(17, 12)
        Me.Label555.TabIndex = 108
        Me.Label555.Text = "99"
        Me.Label555.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label556
        '
        Me.Label556.AutoSize = True
        Me.Label556.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label556.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label556.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label556.Location = New System.Drawing.Point(99, 413)
        Me.Label556.Name = "Label556"
        Me.Label556.Size = New System.Drawing.Size(17, 12)
        Me.Label556.TabIndex = 107
        Me.Label556.Text = "99"
        Me.Label556.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label557
        '
        Me.Label557.AutoSize = True
        Me.Label557.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label557.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label557.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label557.Location = New System.Drawing.Point(99, 395)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(17, 12)
        Me.Label557.TabIndex = 106
        Me.Label557.Text = "99"
        Me.Label557.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label558
        '
        Me.Label558.AutoSize = True
        Me.Label558.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label558.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label558.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label558.Location = New System.Drawing.Point(99, 377)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(17, 12)
        Me.Label558.TabIndex = 105
        Me.Label558.Text = "99"
        Me.Label558.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label559
        '
        Me.Label559.AutoSize = True
        Me.Label559.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label559.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label559.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label559.Location = New System.Drawing.Point(99, 359)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(17, 12)
        Me.Label559.TabIndex = 104
        Me.Label559.Text = "99"
        Me.Label559.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label560
        '
        Me.Label560.AutoSize = True
        Me.Label560.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label560.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label560.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label560.Location = New System.Drawing.Point(99, 341)
        Me.Label560.Name = "Label560"
        Me.Label560.Size = New System.Drawing.Size(17, 12)
        Me.Label560.TabIndex = 103
        Me.Label560.Text = "99"
        Me.Label560.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label561
        '
        Me.Label561.AutoSize = True
        Me.Label561.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label561.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label561.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label561.Location = New System.Drawing.Point(99, 323)
        Me.Label561.Name = "Label561"
        Me.Label561.Size = New System.Drawing.Size(17, 12)
        Me.Label561.TabIndex = 102
        Me.Label561.Text = "99"
        Me.Label561.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label562
        '
        Me.Label562.AutoSize = True
        Me.Label562.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label562.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label562.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label562.Location = New System.Drawing.Point(99, 305)
        Me.Label562.Name = "Label562"
        Me.Label562.Size = New System.Drawing.Size(17, 12)
        Me.Label562.TabIndex = 101
        Me.Label562.Text = "99"
        Me.Label562.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label563
        '
        Me.Label563.AutoSize = True
        Me.Label563.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label563.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label563.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label563.Location = New System.Drawing.Point(99, 287)
        Me.Label563.Name = "Label563"
        Me.Label563.Size = New System.Drawing.Size(17, 12)
        Me.Label563.TabIndex = 100
        Me.Label563.Text = "99"
        Me.Label563.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label564
        '
        Me.Label564.AutoSize = True
        Me.Label564.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label564.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label564.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label564.Location = New System.Drawing.Point(99, 269)
        Me.Label564.Name = "Label564"
        Me.Label564.Size = New System.Drawing.Size(17, 12)
        Me.Label564.TabIndex = 99
        Me.Label564.Text = "99"
        Me.Label564.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label565
        '
        Me.Label565.AutoSize = True
        Me.Label565.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label565.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label565.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label565.Location = New System.Drawing.Point(99, 251)
        Me.Label565.Name = "Label565"
        Me.Label565.Size = New System.Drawing.Size(17, 12)
        Me.Label565.TabIndex = 98
        Me.Label565.Text = "99"
        Me.Label565.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label566
        '
        Me.Label566.AutoSize = True
        Me.Label566.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label566.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label566.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label566.Location = New System.Drawing.Point(99, 233)
        Me.Label566.Name = "Label566"
        Me.Label566.Size = New System.Drawing.Size(17, 12)
        Me.Label566.TabIndex = 97
        Me.Label566.Text = "99"
        Me.Label566.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label567
        '
        Me.Label567.AutoSize = True
        Me.Label567.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label567.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label567.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label567.Location = New System.Drawing.Point(99, 215)
        Me.Label567.Name = "Label567"
        Me.Label567.Size = New System.Drawing.Size(17, 12)
        Me.Label567.TabIndex = 96
        Me.Label567.Text = "99"
        Me.Label567.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label568
        '
        Me.Label568.AutoSize = True
        Me.Label568.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label568.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label568.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label568.Location = New System.Drawing.Point(99, 197)
        Me.Label568.Name = "Label568"
        Me.Label568.Size = New System.Drawing.Size(17, 12)
        Me.Label568.TabIndex = 95
        Me.Label568.Text = "99"
        Me.Label568.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label569
        '
        Me.Label569.AutoSize = True
        Me.Label569.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label569.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label569.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label569.Location = New System.Drawing.Point(99, 179)
        Me.Label569.Name = "Label569"
        Me.Label569.Size = New System.Drawing.Size(17, 12)
        Me.Label569.TabIndex = 94
        Me.Label569.Text = "99"
        Me.Label569.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label570
        '
        Me.Label570.AutoSize = True
        Me.Label570.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label570.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label570.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label570.Location = New System.Drawing.Point(99, 161)
        Me.Label570.Name = "Label570"
        Me.Label570.Size = New System.Drawing.Size(17, 12)
        Me.Label570.TabIndex = 93
        Me.Label570.Text = "99"
        Me.Label570.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label571
        '
        Me.Label571.AutoSize = True
        Me.Label571.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label571.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label571.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label571.Location = New System.Drawing.Point(99, 143)
        Me.Label571.Name = "Label571"
        Me.Label571.Size = New System.Drawing.Size(17, 12)
        Me.Label571.TabIndex = 92
        Me.Label571.Text = "99"
        Me.Label571.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label572
        '
        Me.Label572.AutoSize = True
        Me.Label572.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label572.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label572.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label572.Location = New System.Drawing.Point(99, 125)
        Me.Label572.Name = "Label572"
        Me.Label572.Size = New System.Drawing.Size(17, 12)
        Me.Label572.TabIndex = 91
        Me.Label572.Text = "99"
        Me.Label572.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label573
        '
        Me.Label573.AutoSize = True
        Me.Label573.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label573.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label573.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label573.Location = New System.Drawing.Point(99, 107)
        Me.Label573.Name = "Label573"
        Me.Label573.Size = New System.Drawing.Size(17, 12)
        Me.Label573.TabIndex = 90
        Me.Label573.Text = "99"
        Me.Label573.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label574
        '
        Me.Label574.AutoSize = True
        Me.Label574.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label574.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label574.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label574.Location = New System.Drawing.Point(99, 89)
        Me.Label574.Name = "Label574"
        Me.Label574.Size = New System.Drawing.Size(17, 12)
        Me.Label574.TabIndex = 89
        Me.Label574.Text = "99"
        Me.Label574.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label575
        '
        Me.Label575.AutoSize = True
        Me.Label575.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label575.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label575.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label575.Location = New System.Drawing.Point(99, 71)
        Me.Label575.Name = "Label575"
        Me.Label575.Size = New System.Drawing.Size(17, 12)
        Me.Label575.TabIndex = 88
        Me.Label575.Text = "99"
        Me.Label575.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label576
        '
        Me.Label576.AutoSize = True
        Me.Label576.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label576.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label576.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label576.Location = New System.Drawing.Point(99, 53)
        Me.Label576.Name = "Label576"
        Me.Label576.Size = New System.Drawing.Size(17, 12)
        Me.Label576.TabIndex = 87
        Me.Label576.Text = "99"
        Me.Label576.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label577
        '
        Me.Label577.AutoSize = True
        Me.Label577.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label577.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label577.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label577.Location = New System.Drawing.Point(99, 35)
        Me.Label577.Name = "Label577"
        Me.Label577.Size = New System.Drawing.Size(17, 12)
        Me.Label577.TabIndex = 86
        Me.Label577.Text = "99"
        Me.Label577.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label578
        '
        Me.Label578.AutoSize = True
        Me.Label578.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label578.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label578.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label578.Location = New System.Drawing.Point(99, 17)
        Me.Label578.Name = "Label578"
        Me.Label578.Size = New System.Drawing.Size(17, 12)
        Me.Label578.TabIndex = 85
        Me.Label578.Text = "99"
        Me.Label578.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label499
        '
        Me.Label499.AutoSize = True
        Me.Label499.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label499.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label499.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label499.Location = New System.Drawing.Point(6, 467)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(56, 12)
        Me.Label499.TabIndex = 81
        Me.Label499.Text = "Teamwork"
        Me.Label499.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label500
        '
        Me.Label500.AutoSize = True
        Me.Label500.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label500.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label500.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label500.Location = New System.Drawing.Point(6, 449)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(51, 12)
        Me.Label500.TabIndex = 80
        Me.Label500.Text = "GK Skills"
        Me.Label500.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label501
        '
        Me.Label501.AutoSize = True
        Me.Label501.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label501.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label501.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label501.Location = New System.Drawing.Point(6, 431)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(52, 12)
        Me.Label501.TabIndex = 79
        Me.Label501.Text = "Mentality"
        Me.Label501.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label502
        '
        Me.Label502.AutoSize = True
        Me.Label502.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label502.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label502.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label502.Location = New System.Drawing.Point(6, 413)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(62, 12)
        Me.Label502.TabIndex = 78
        Me.Label502.Text = "Aggression"
        Me.Label502.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label503
        '
        Me.Label503.AutoSize = True
        Me.Label503.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label503.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label503.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label503.Location = New System.Drawing.Point(6, 395)
        Me.Label503.Name = "Label503"
        Me.Label503.Size = New System.Drawing.Size(57, 12)
        Me.Label503.TabIndex = 77
        Me.Label503.Text = "Technique"
        Me.Label503.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label504
        '
        Me.Label504.AutoSize = True
        Me.Label504.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label504.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label504.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label504.Location = New System.Drawing.Point(6, 377)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(31, 12)
        Me.Label504.TabIndex = 76
        Me.Label504.Text = "Jump"
        Me.Label504.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label505
        '
        Me.Label505.AutoSize = True
        Me.Label505.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label505.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label505.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label505.Location = New System.Drawing.Point(6, 359)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(41, 12)
        Me.Label505.TabIndex = 75
        Me.Label505.Text = "Header"
        Me.Label505.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label506
        '
        Me.Label506.AutoSize = True
        Me.Label506.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label506.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label506.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label506.Location = New System.Drawing.Point(6, 341)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(41, 12)
        Me.Label506.TabIndex = 74
        Me.Label506.Text = "Swerve"
        Me.Label506.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label507
        '
        Me.Label507.AutoSize = True
        Me.Label507.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label507.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label507.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label507.Location = New System.Drawing.Point(6, 323)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(69, 12)
        Me.Label507.TabIndex = 73
        Me.Label507.Text = "FK Accuracy"
        Me.Label507.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label508
        '
        Me.Label508.AutoSize = True
        Me.Label508.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label508.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label508.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label508.Location = New System.Drawing.Point(6, 305)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(83, 12)
        Me.Label508.TabIndex = 72
        Me.Label508.Text = "Shot Technique"
        Me.Label508.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label509
        '
        Me.Label509.AutoSize = True
        Me.Label509.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label509.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label509.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label509.Location = New System.Drawing.Point(6, 287)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(61, 12)
        Me.Label509.TabIndex = 71
        Me.Label509.Text = "Shot Power"
        Me.Label509.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label427
        '
        Me.Label427.AutoSize = True
        Me.Label427.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label427.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label427.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label427.Location = New System.Drawing.Point(6, 269)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(79, 12)
        Me.Label427.TabIndex = 70
        Me.Label427.Text = "Shot Accuracy"
        Me.Label427.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label482
        '
        Me.Label482.AutoSize = True
        Me.Label482.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label482.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label482.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label482.Location = New System.Drawing.Point(6, 251)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(76, 12)
        Me.Label482.TabIndex = 69
        Me.Label482.Text = "L. Pass Speed"
        Me.Label482.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label483
        '
        Me.Label483.AutoSize = True
        Me.Label483.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label483.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label483.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label483.Location = New System.Drawing.Point(6, 233)
        Me.Label483.Name = "Label483"
        Me.Label483.Size = New System.Drawing.Size(68, 12)
        Me.Label483.TabIndex = 68
        Me.Label483.Text = "L. Pass Acc."
        Me.Label483.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label484
        '
        Me.Label484.AutoSize = True
        Me.Label484.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label484.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label484.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label484.Location = New System.Drawing.Point(6, 215)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(77, 12)
        Me.Label484.TabIndex = 67
        Me.Label484.Text = "S. Pass Speed"
        Me.Label484.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label485
        '
        Me.Label485.AutoSize = True
        Me.Label485.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label485.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label485.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label485.Location = New System.Drawing.Point(6, 197)
        Me.Label485.Name = "Label485"
        Me.Label485.Size = New System.Drawing.Size(69, 12)
        Me.Label485.TabIndex = 66
        Me.Label485.Text = "S. Pass Acc."
        Me.Label485.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label486
        '
        Me.Label486.AutoSize = True
        Me.Label486.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label486.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label486.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label486.Location = New System.Drawing.Point(6, 179)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(75, 12)
        Me.Label486.TabIndex = 65
        Me.Label486.Text = "Dribble Speed"
        Me.Label486.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label487
        '
        Me.Label487.AutoSize = True
        Me.Label487.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label487.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label487.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label487.Location = New System.Drawing.Point(6, 161)
        Me.Label487.Name = "Label487"
        Me.Label487.Size = New System.Drawing.Size(92, 12)
        Me.Label487.TabIndex = 64
        Me.Label487.Text = "Dribble Accuracy"
        Me.Label487.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label488
        '
        Me.Label488.AutoSize = True
        Me.Label488.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label488.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label488.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label488.Location = New System.Drawing.Point(6, 143)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(38, 12)
        Me.Label488.TabIndex = 63
        Me.Label488.Text = "Agility"
        Me.Label488.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label489
        '
        Me.Label489.AutoSize = True
        Me.Label489.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label489.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label489.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label489.Location = New System.Drawing.Point(6, 125)
        Me.Label489.Name = "Label489"
        Me.Label489.Size = New System.Drawing.Size(54, 12)
        Me.Label489.TabIndex = 62
        Me.Label489.Text = "Response"
        Me.Label489.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label490
        '
        Me.Label490.AutoSize = True
        Me.Label490.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label490.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label490.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label490.Location = New System.Drawing.Point(6, 107)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(69, 12)
        Me.Label490.TabIndex = 61
        Me.Label490.Text = "Acceleration"
        Me.Label490.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label491
        '
        Me.Label491.AutoSize = True
        Me.Label491.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label491.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label491.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label491.Location = New System.Drawing.Point(6, 89)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(58, 12)
        Me.Label491.TabIndex = 60
        Me.Label491.Text = "Top Speed"
        Me.Label491.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label492
        '
        Me.Label492.AutoSize = True
        Me.Label492.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label492.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label492.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label492.Location = New System.Drawing.Point(6, 71)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(46, 12)
        Me.Label492.TabIndex = 59
        Me.Label492.Text = "Stamina"
        Me.Label492.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label493
        '
        Me.Label493.AutoSize = True
        Me.Label493.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label493.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label493.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label493.Location = New System.Drawing.Point(6, 53)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(73, 12)
        Me.Label493.TabIndex = 58
        Me.Label493.Text = "Body Balance"
        Me.Label493.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label494
        '
        Me.Label494.AutoSize = True
        Me.Label494.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label494.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label494.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label494.Location = New System.Drawing.Point(6, 35)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(46, 12)
        Me.Label494.TabIndex = 57
        Me.Label494.Text = "Defence"
        Me.Label494.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label495
        '
        Me.Label495.AutoSize = True
        Me.Label495.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label495.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label495.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label495.Location = New System.Drawing.Point(6, 17)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(39, 12)
        Me.Label495.TabIndex = 56
        Me.Label495.Text = "Attack"
        Me.Label495.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Button9)
        Me.GroupBox14.Controls.Add(Me.Button8)
        Me.GroupBox14.Location = New System.Drawing.Point(699, 519)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(169, 133)
        Me.GroupBox14.TabIndex = 94
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Special"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(6, 19)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(157, 38)
        Me.Button9.TabIndex = 95
        Me.Button9.Text = "Export player (.player10)"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(6, 63)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(157, 38)
        Me.Button8.TabIndex = 94
        Me.Button8.Text = "Import player (.player10)"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'PictureBoxLogo64
        '
        Me.PictureBoxLogo64.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBoxLogo64.Image = My.Resources.Resources.flag64
        Me.PictureBoxLogo64.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxLogo64.Location = New System.Drawing.Point(629, 588)
        Me.PictureBoxLogo64.Name = "PictureBoxLogo64"
        Me.PictureBoxLogo64.Size = New System.Drawing.Size(64, 64)
        Me.PictureBoxLogo64.TabIndex = 92
        Me.PictureBoxLogo64.TabStop = False
        '
        'PictureBoxLogo128
        '
        Me.PictureBoxLogo128.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBoxLogo128.Image = My.Resources.Resources.flag128
        Me.PictureBoxLogo128.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxLogo128.Location = New System.Drawing.Point(495, 524)
        Me.PictureBoxLogo128.Name = "PictureBoxLogo128"
        Me.PictureBoxLogo128.Size = New System.Drawing.Size(128, 128)
        Me.PictureBoxLogo128.TabIndex = 93
        Me.PictureBoxLogo128.TabStop = False
        '
        'GroupBox178
        '
        Me.GroupBox178.Controls.Add(Me.TextBox_Match)
        Me.GroupBox178.Controls.Add(Me.Label161)
        Me.GroupBox178.Controls.Add(Me.TextBox_League)
        Me.GroupBox178.Controls.Add(Me.Label160)
        Me.GroupBox178.Controls.Add(Me.TextBox_Team)
        Me.GroupBox178.Controls.Add(Me.Label993)
        Me.GroupBox178.Controls.Add(Me.TextBox_Week)
        Me.GroupBox178.Controls.Add(Me.Label992)
        Me.GroupBox178.Controls.Add(Me.TextBox_Season)
        Me.GroupBox178.Controls.Add(Me.Label874)
        Me.GroupBox178.Location = New System.Drawing.Point(7, 442)
        Me.GroupBox178.Name = "GroupBox178"
        Me.GroupBox178.Size = New System.Drawing.Size(292, 210)
        Me.GroupBox178.TabIndex = 91
        Me.GroupBox178.TabStop = False
        Me.GroupBox178.Text = "Become A Legend Infos"
        '
        'TextBox_Match
        '
        Me.TextBox_Match.Location = New System.Drawing.Point(96, 77)
        Me.TextBox_Match.Name = "TextBox_Match"
        Me.TextBox_Match.Size = New System.Drawing.Size(187, 20)
        Me.TextBox_Match.TabIndex = 9
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label161.Location = New System.Drawing.Point(6, 81)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(37, 13)
        Me.Label161.TabIndex = 8
        Me.Label161.Text = "Match"
        '
        'TextBox_League
        '
        Me.TextBox_League.Location = New System.Drawing.Point(96, 129)
        Me.TextBox_League.Name = "TextBox_League"
        Me.TextBox_League.Size = New System.Drawing.Size(187, 20)
        Me.TextBox_League.TabIndex = 7
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label160.Location = New System.Drawing.Point(6, 133)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(43, 13)
        Me.Label160.TabIndex = 6
        Me.Label160.Text = "League"
        '
        'TextBox_Team
        '
        Me.TextBox_Team.Location = New System.Drawing.Point(96, 103)
        Me.TextBox_Team.Name = "TextBox_Team"
        Me.TextBox_Team.Size = New System.Drawing.Size(187, 20)
        Me.TextBox_Team.TabIndex = 5
        '
        'Label993
        '
        Me.Label993.AutoSize = True
        Me.Label993.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label993.Location = New System.Drawing.Point(6, 107)
        Me.Label993.Name = "Label993"
        Me.Label993.Size = New System.Drawing.Size(34, 13)
        Me.Label993.TabIndex = 4
        Me.Label993.Text = "Team"
        '
        'TextBox_Week
        '
        Me.TextBox_Week.Location = New System.Drawing.Point(96, 51)
        Me.TextBox_Week.Name = "TextBox_Week"
        Me.TextBox_Week.Size = New System.Drawing.Size(187, 20)
        Me.TextBox_Week.TabIndex = 3
        '
        'Label992
        '
        Me.Label992.AutoSize = True
        Me.Label992.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label992.Location = New System.Drawing.Point(6, 55)
        Me.Label992.Name = "Label992"
        Me.Label992.Size = New System.Drawing.Size(36, 13)
        Me.Label992.TabIndex = 2
        Me.Label992.Text = "Week"
        '
        'TextBox_Season
        '
        Me.TextBox_Season.Location = New System.Drawing.Point(96, 24)
        Me.TextBox_Season.Name = "TextBox_Season"
        Me.TextBox_Season.Size = New System.Drawing.Size(187, 20)
        Me.TextBox_Season.TabIndex = 1
        '
        'Label874
        '
        Me.Label874.AutoSize = True
        Me.Label874.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label874.Location = New System.Drawing.Point(6, 28)
        Me.Label874.Name = "Label874"
        Me.Label874.Size = New System.Drawing.Size(46, 13)
        Me.Label874.TabIndex = 0
        Me.Label874.Text = "Season "
        '
        'GroupBox154
        '
        Me.GroupBox154.Controls.Add(Me.Label848)
        Me.GroupBox154.Controls.Add(Me.Label849)
        Me.GroupBox154.Controls.Add(Me.Label846)
        Me.GroupBox154.Controls.Add(Me.Label847)
        Me.GroupBox154.Controls.Add(Me.Label845)
        Me.GroupBox154.Controls.Add(Me.Label844)
        Me.GroupBox154.Controls.Add(Me.NUDPt6)
        Me.GroupBox154.Controls.Add(Me.NUDPt5)
        Me.GroupBox154.Controls.Add(Me.NUDPt4)
        Me.GroupBox154.Controls.Add(Me.NUDPt3)
        Me.GroupBox154.Controls.Add(Me.NUDPt2)
        Me.GroupBox154.Controls.Add(Me.NUDPt1)
        Me.GroupBox154.Location = New System.Drawing.Point(306, 469)
        Me.GroupBox154.Name = "GroupBox154"
        Me.GroupBox154.Size = New System.Drawing.Size(183, 183)
        Me.GroupBox154.TabIndex = 83
        Me.GroupBox154.TabStop = False
        Me.GroupBox154.Text = "Strengthen"
        '
        'Label848
        '
        Me.Label848.AutoSize = True
        Me.Label848.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label848.Location = New System.Drawing.Point(5, 147)
        Me.Label848.Name = "Label848"
        Me.Label848.Size = New System.Drawing.Size(45, 13)
        Me.Label848.TabIndex = 40
        Me.Label848.Text = "Stamina"
        '
        'Label849
        '
        Me.Label849.AutoSize = True
        Me.Label849.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label849.Location = New System.Drawing.Point(5, 121)
        Me.Label849.Name = "Label849"
        Me.Label849.Size = New System.Drawing.Size(38, 13)
        Me.Label849.TabIndex = 39
        Me.Label849.Text = "Speed"
        '
        'Label846
        '
        Me.Label846.AutoSize = True
        Me.Label846.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label846.Location = New System.Drawing.Point(5, 94)
        Me.Label846.Name = "Label846"
        Me.Label846.Size = New System.Drawing.Size(37, 13)
        Me.Label846.TabIndex = 38
        Me.Label846.Text = "Power"
        '
        'Label847
        '
        Me.Label847.AutoSize = True
        Me.Label847.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label847.Location = New System.Drawing.Point(5, 68)
        Me.Label847.Name = "Label847"
        Me.Label847.Size = New System.Drawing.Size(46, 13)
        Me.Label847.TabIndex = 37
        Me.Label847.Text = "Balance"
        '
        'Label845
        '
        Me.Label845.AutoSize = True
        Me.Label845.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label845.Location = New System.Drawing.Point(5, 42)
        Me.Label845.Name = "Label845"
        Me.Label845.Size = New System.Drawing.Size(108, 13)
        Me.Label845.TabIndex = 36
        Me.Label845.Text = "Technique (Dribbling)"
        '
        'Label844
        '
        Me.Label844.AutoSize = True
        Me.Label844.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label844.Location = New System.Drawing.Point(5, 16)
        Me.Label844.Name = "Label844"
        Me.Label844.Size = New System.Drawing.Size(102, 13)
        Me.Label844.TabIndex = 35
        Me.Label844.Text = "Technique (Kicking)"
        '
        'NUDPt6
        '
        Me.NUDPt6.Location = New System.Drawing.Point(135, 145)
        Me.NUDPt6.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NUDPt6.Name = "NUDPt6"
        Me.NUDPt6.Size = New System.Drawing.Size(42, 20)
        Me.NUDPt6.TabIndex = 34
        Me.NUDPt6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDPt6.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NUDPt5
        '
        Me.NUDPt5.Location = New System.Drawing.Point(135, 119)
        Me.NUDPt5.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NUDPt5.Name = "NUDPt5"
        Me.NUDPt5.Size = New System.Drawing.Size(42, 20)
        Me.NUDPt5.TabIndex = 33
        Me.NUDPt5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDPt5.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NUDPt4
        '
        Me.NUDPt4.Location = New System.Drawing.Point(135, 92)
        Me.NUDPt4.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NUDPt4.Name = "NUDPt4"
        Me.NUDPt4.Size = New System.Drawing.Size(42, 20)
        Me.NUDPt4.TabIndex = 32
        Me.NUDPt4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDPt4.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NUDPt3
        '
        Me.NUDPt3.Location = New System.Drawing.Point(135, 66)
        Me.NUDPt3.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NUDPt3.Name = "NUDPt3"
        Me.NUDPt3.Size = New System.Drawing.Size(42, 20)
        Me.NUDPt3.TabIndex = 31
        Me.NUDPt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDPt3.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NUDPt2
        '
        Me.NUDPt2.Location = New System.Drawing.Point(135, 40)
        Me.NUDPt2.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NUDPt2.Name = "NUDPt2"
        Me.NUDPt2.Size = New System.Drawing.Size(42, 20)
        Me.NUDPt2.TabIndex = 30
        Me.NUDPt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDPt2.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NUDPt1
        '
        Me.NUDPt1.Location = New System.Drawing.Point(135, 14)
        Me.NUDPt1.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NUDPt1.Name = "NUDPt1"
        Me.NUDPt1.Size = New System.Drawing.Size(42, 20)
        Me.NUDPt1.TabIndex = 29
        Me.NUDPt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDPt1.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label53)
        Me.GroupBox3.Controls.Add(Me.GroupBox7)
        Me.GroupBox3.Controls.Add(Me.GroupBox6)
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Controls.Add(Me.GroupBox5)
        Me.GroupBox3.Controls.Add(Me.ComboStart_Pos)
        Me.GroupBox3.Controls.Add(Me.Label43)
        Me.GroupBox3.Controls.Add(Me.ComboCotePref)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Location = New System.Drawing.Point(306, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(183, 454)
        Me.GroupBox3.TabIndex = 23
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Positions"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(118, 70)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(32, 13)
        Me.Label53.TabIndex = 41
        Me.Label53.Text = "Now"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox7.Controls.Add(Me.Label159)
        Me.GroupBox7.Controls.Add(Me.CheckBoxGK)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 404)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(171, 41)
        Me.GroupBox7.TabIndex = 37
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Goal Keeper"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.BackColor = System.Drawing.Color.Transparent
        Me.Label159.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label159.Location = New System.Drawing.Point(6, 20)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(66, 13)
        Me.Label159.TabIndex = 39
        Me.Label159.Text = "Goal Keeper"
        '
        'CheckBoxGK
        '
        Me.CheckBoxGK.AutoSize = True
        Me.CheckBoxGK.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxGK.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxGK.Location = New System.Drawing.Point(115, 19)
        Me.CheckBoxGK.Name = "CheckBoxGK"
        Me.CheckBoxGK.Size = New System.Drawing.Size(41, 17)
        Me.CheckBoxGK.TabIndex = 30
        Me.CheckBoxGK.Text = "GK"
        Me.CheckBoxGK.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox6.Controls.Add(Me.Label54)
        Me.GroupBox6.Controls.Add(Me.Label56)
        Me.GroupBox6.Controls.Add(Me.Label158)
        Me.GroupBox6.Controls.Add(Me.CheckBoxCWP)
        Me.GroupBox6.Controls.Add(Me.CheckBoxSB)
        Me.GroupBox6.Controls.Add(Me.CheckBoxCB)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 313)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(171, 85)
        Me.GroupBox6.TabIndex = 36
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Defender"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label54.Location = New System.Drawing.Point(6, 66)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(49, 13)
        Me.Label54.TabIndex = 38
        Me.Label54.Text = "Sweeper"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label56.Location = New System.Drawing.Point(6, 20)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(56, 13)
        Me.Label56.TabIndex = 36
        Me.Label56.Text = "Side Back"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label158.Location = New System.Drawing.Point(6, 43)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(66, 13)
        Me.Label158.TabIndex = 37
        Me.Label158.Text = "Centre Back"
        '
        'CheckBoxCWP
        '
        Me.CheckBoxCWP.AutoSize = True
        Me.CheckBoxCWP.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxCWP.Location = New System.Drawing.Point(115, 64)
        Me.CheckBoxCWP.Name = "CheckBoxCWP"
        Me.CheckBoxCWP.Size = New System.Drawing.Size(51, 17)
        Me.CheckBoxCWP.TabIndex = 29
        Me.CheckBoxCWP.Text = "CWP"
        Me.CheckBoxCWP.UseVisualStyleBackColor = True
        '
        'CheckBoxSB
        '
        Me.CheckBoxSB.AutoSize = True
        Me.CheckBoxSB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxSB.Location = New System.Drawing.Point(115, 19)
        Me.CheckBoxSB.Name = "CheckBoxSB"
        Me.CheckBoxSB.Size = New System.Drawing.Size(40, 17)
        Me.CheckBoxSB.TabIndex = 27
        Me.CheckBoxSB.Text = "SB"
        Me.CheckBoxSB.UseVisualStyleBackColor = True
        '
        'CheckBoxCB
        '
        Me.CheckBoxCB.AutoSize = True
        Me.CheckBoxCB.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxCB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxCB.Location = New System.Drawing.Point(115, 41)
        Me.CheckBoxCB.Name = "CheckBoxCB"
        Me.CheckBoxCB.Size = New System.Drawing.Size(40, 17)
        Me.CheckBoxCB.TabIndex = 28
        Me.CheckBoxCB.Text = "CB"
        Me.CheckBoxCB.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox4.Controls.Add(Me.Label50)
        Me.GroupBox4.Controls.Add(Me.Label51)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.CheckBoxDMF)
        Me.GroupBox4.Controls.Add(Me.CheckBoxWB)
        Me.GroupBox4.Controls.Add(Me.CheckBoxCMF)
        Me.GroupBox4.Controls.Add(Me.CheckBoxAMF)
        Me.GroupBox4.Controls.Add(Me.CheckBoxSMF)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 176)
        Me.GroupBox4.Name = "GroupBox4"
    End Sub

End Class
