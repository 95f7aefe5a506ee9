<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class STREditor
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
        Me.ComboBoxBlock = New System.Windows.Forms.ComboBox
        Me.ListBoxStrings = New System.Windows.Forms.ListBox
        Me.SuspendLayout()
        '
        'ComboBoxBlock
        '
        Me.ComboBoxBlock.Dock = System.Windows.Forms.DockStyle.Top
        Me.ComboBoxBlock.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBlock.Location = New System.Drawing.Point(0, 0)
        Me.ComboBoxBlock.Name = "ComboBoxBlock"
        Me.ComboBoxBlock.Size = New System.Drawing.Size(484, 21)
        Me.ComboBoxBlock.TabIndex = 0
        '
        'ListBoxStrings
        '
        Me.ListBoxStrings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBoxStrings.Location = New System.Drawing.Point(0, 21)
        Me.ListBoxStrings.Name = "ListBoxStrings"
        Me.ListBoxStrings.Size = New System.Drawing.Size(484, 341)
        Me.ListBoxStrings.TabIndex = 1
        '
        'STREditor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 362)
        Me.Controls.Add(Me.ListBoxStrings)
        Me.Controls.Add(Me.ComboBoxBlock)
        Me.Name = "STREditor"
        Me.Text = "P.E.E.S. | STR Editor"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ComboBoxBlock As System.Windows.Forms.ComboBox
    Friend WithEvents ListBoxStrings As System.Windows.Forms.ListBox
End Class
