Public Class NewProfile

    ''' <summary>
    ''' Stores the name in slot 0 of the next free profile, Profil(CountProfiles), counts it, then
    ''' lists it in the options form and selects it there. An empty name makes no profile.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If TextBoxName.Text <> "" Then
            Options.Profil(My.Settings.CountProfiles)(0) = TextBoxName.Text
            My.Settings.CountProfiles += 1
            Options.ListerProfils()
            Options.ComboBoxProfiles.SelectedIndex = My.Settings.CountProfiles - 1
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
