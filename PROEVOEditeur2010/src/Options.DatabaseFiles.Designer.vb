Partial Class Options
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxU1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonLoadU1 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxAutoLoadUn6 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnLoadUn6 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxU6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents BtnLoadUn7 As System.Windows.Forms.Button
    Friend WithEvents BtnLoadUn4 As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents BtnLoadUn10 As System.Windows.Forms.Button
    Friend WithEvents PictureBoxU7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxU4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxU10 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBoxFileNotFound As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxAutoLoadUn1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAutoLoadUn4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAutoLoadUn10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAutoLoadUn9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAutoLoadUn7 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
End Class
