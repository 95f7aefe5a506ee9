<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Editeur
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BALEditorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ZlibEditorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IMGExplorerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FIFAtoPESToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FMtoPESToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BannersRelinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChantsRelinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MLEditorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ListTeam = New System.Windows.Forms.ListBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox29 = New System.Windows.Forms.ComboBox
        Me.RadioButtonDefaultChant = New System.Windows.Forms.RadioButton
        Me.ComboBoxPatternChants = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(784, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BALEditorToolStripMenuItem, Me.ZlibEditorToolStripMenuItem, Me.IMGExplorerToolStripMenuItem, Me.FIFAtoPESToolStripMenuItem, Me.FMtoPESToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.BannersRelinkToolStripMenuItem, Me.ChantsRelinkToolStripMenuItem, Me.MLEditorToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'BALEditorToolStripMenuItem
        '
        Me.BALEditorToolStripMenuItem.Name = "BALEditorToolStripMenuItem"
        Me.BALEditorToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.BALEditorToolStripMenuItem.Text = "Become A Legend Editor"
        '
        'ZlibEditorToolStripMenuItem
        '
        Me.ZlibEditorToolStripMenuItem.Name = "ZlibEditorToolStripMenuItem"
        Me.ZlibEditorToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.ZlibEditorToolStripMenuItem.Text = "Zlib Editor"
        '
        'IMGExplorerToolStripMenuItem
        '
        Me.IMGExplorerToolStripMenuItem.Name = "IMGExplorerToolStripMenuItem"
        Me.IMGExplorerToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.IMGExplorerToolStripMenuItem.Text = "IMG Explorer"
        '
        'FIFAtoPESToolStripMenuItem
        '
        Me.FIFAtoPESToolStripMenuItem.Name = "FIFAtoPESToolStripMenuItem"
        Me.FIFAtoPESToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.FIFAtoPESToolStripMenuItem.Text = "FIFA to PES Converter"
        '
        'FMtoPESToolStripMenuItem
        '
        Me.FMtoPESToolStripMenuItem.Name = "FMtoPESToolStripMenuItem"
        Me.FMtoPESToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.FMtoPESToolStripMenuItem.Text = "FM to PES Converter"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'BannersRelinkToolStripMenuItem
        '
        Me.BannersRelinkToolStripMenuItem.Name = "BannersRelinkToolStripMenuItem"
        Me.BannersRelinkToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.BannersRelinkToolStripMenuItem.Text = "Banners Relink"
        '
        'ChantsRelinkToolStripMenuItem
        '
        Me.ChantsRelinkToolStripMenuItem.Name = "ChantsRelinkToolStripMenuItem"
        Me.ChantsRelinkToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.ChantsRelinkToolStripMenuItem.Text = "Chants Relink"
        '
        'MLEditorToolStripMenuItem
        '
        Me.MLEditorToolStripMenuItem.Name = "MLEditorToolStripMenuItem"
        Me.MLEditorToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.MLEditorToolStripMenuItem.Text = "Master League Editor"
        '
        'ListTeam
        '
        Me.ListTeam.FormattingEnabled = True
        Me.ListTeam.Location = New System.Drawing.Point(12, 36)
        Me.ListTeam.Name = "ListTeam"
        Me.ListTeam.Size = New System.Drawing.Size(250, 511)
        Me.ListTeam.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ComboBox29)
        Me.GroupBox1.Controls.Add(Me.RadioButtonDefaultChant)
        Me.GroupBox1.Controls.Add(Me.ComboBoxPatternChants)
        Me.GroupBox1.Location = New System.Drawing.Point(280, 36)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 110)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Team"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Banner :"
        '
        'ComboBox29
        '
        Me.ComboBox29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Location = New System.Drawing.Point(130, 22)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox29.TabIndex = 1
        '
        'RadioButtonDefaultChant
        '
        Me.RadioButtonDefaultChant.AutoSize = True
        Me.RadioButtonDefaultChant.Location = New System.Drawing.Point(10, 55)
        Me.RadioButtonDefaultChant.Name = "RadioButtonDefaultChant"
        Me.RadioButtonDefaultChant.Size = New System.Drawing.Size(95, 17)
        Me.RadioButtonDefaultChant.TabIndex = 2
        Me.RadioButtonDefaultChant.Text = "Default Chants"
        '
        'ComboBoxPatternChants
        '
        Me.ComboBoxPatternChants.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPatternChants.FormattingEnabled = True
        Me.ComboBoxPatternChants.Location = New System.Drawing.Point(130, 54)
        Me.ComboBoxPatternChants.Name = "ComboBoxPatternChants"
        Me.ComboBoxPatternChants.Size = New System.Drawing.Size(150, 21)
        Me.ComboBoxPatternChants.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(290, 165)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Players :"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Default Players Order", "Alpha Players Order", "Players by Nationality", "Players by Team", "Player by Position"})
        Me.ComboBox1.Location = New System.Drawing.Point(390, 162)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(170, 21)
        Me.ComboBox1.TabIndex = 4
        '
        'Editeur
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ListTeam)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Editeur"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "P.E.E.S. | PROEVOEditeur 2010"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BALEditorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZlibEditorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMGExplorerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FIFAtoPESToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FMtoPESToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BannersRelinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChantsRelinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MLEditorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListTeam As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox29 As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButtonDefaultChant As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBoxPatternChants As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
End Class
