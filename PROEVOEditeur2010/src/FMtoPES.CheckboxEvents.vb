' Gives visual feedback on a player-editing form and supplies a few small numeric helpers. Rating
' spinners re-apply a fixed range on every change and recolour themselves by value band. Skill
' checkboxes toggle bold text and an image on a paired label. Position checkboxes add or remove
' their code in ComboPosEnreg, and the selected code there decides whether ComboCotePref is
' enabled, so these handlers keep one list entry per ticked position box. The averaging, summing
' and threshold functions at the end use no form state and work only on the values passed in.
Partial Public Class FMtoPES
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Re-applies the 1–99 limits before reading, so the value read is already inside the range.
    ''' The Decimal Value is turned into a String and parsed back to Integer. The first matching
    ''' band sets BackColor: 95–99 red, 90–94 orange, 80–89 yellow, 75–79 green-yellow, anything
    ''' lower white. For example, 92 fails the first test (92 &gt; 94 is false) and passes the
    ''' second, so it is orange.
    ''' </summary>
    Private Sub NUDAgres_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDAgres.ValueChanged
        ' Setting Minimum or Maximum on a NumericUpDown pulls an out-of-range Value inside the
        ' limits, which changes Value and can raise this event again before the rest of this call
        ' runs.
        NUDAgres.Minimum = 1
        NUDAgres.Maximum = 99
        Dim MaVarAgres As String = NUDAgres.Value
        Dim MaVarI As Integer
        MaVarI = Integer.Parse(MaVarAgres)
        ' The bands are contiguous and tested from the highest down, so each value from 1 to 99
        ' lands in exactly one branch.
        If MaVarI < 100 And MaVarI > 94 Then
            Me.NUDAgres.BackColor = Color.Red
        ElseIf (MaVarI < 95 And MaVarI > 89) Then
            Me.NUDAgres.BackColor = Color.Orange
        ElseIf (MaVarI < 90 And MaVarI > 79) Then
            Me.NUDAgres.BackColor = Color.Yellow
        ElseIf (MaVarI < 80 And MaVarI > 74) Then
            Me.NUDAgres.BackColor = Color.GreenYellow
        Else : Me.NUDAgres.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Uses the same 1–99 clamp and five bands as NUDAgres. For example, 80 is the lowest yellow
    ''' value and 79 drops to green-yellow.
    ''' </summary>
    Private Sub NUDMental_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDMental.ValueChanged
        NUDMental.Minimum = 1
        NUDMental.Maximum = 99
        Dim MaVarAgres As String = NUDMental.Value
        Dim MaVarI As Integer
        MaVarI = Integer.Parse(MaVarAgres)
        ' Values of 74 and below, including the minimum of 1, fall through every test to white.
        If MaVarI < 100 And MaVarI > 94 Then
            Me.NUDMental.BackColor = Color.Red
        ElseIf (MaVarI < 95 And MaVarI > 89) Then
            Me.NUDMental.BackColor = Color.Orange
        ElseIf (MaVarI < 90 And MaVarI > 79) Then
            Me.NUDMental.BackColor = Color.Yellow
        ElseIf (MaVarI < 80 And MaVarI > 74) Then
            Me.NUDMental.BackColor = Color.GreenYellow
        Else : Me.NUDMental.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Uses the same clamp and bands as the other 1–99 spinners. For example, 95 is the first red
    ''' value and 94 is orange.
    ''' </summary>
    Private Sub NUDTechGB_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDTechGB.ValueChanged
        NUDTechGB.Minimum = 1
        NUDTechGB.Maximum = 99
        Dim MaVarAgres As String = NUDTechGB.Value
        Dim MaVarI As Integer
        MaVarI = Integer.Parse(MaVarAgres)
        ' Red starts above 94, so the top five values, 95 to 99, are highlighted red.
        If MaVarI < 100 And MaVarI > 94 Then
            Me.NUDTechGB.BackColor = Color.Red
        ElseIf (MaVarI < 95 And MaVarI > 89) Then
            Me.NUDTechGB.BackColor = Color.Orange
        ElseIf (MaVarI < 90 And MaVarI > 79) Then
            Me.NUDTechGB.BackColor = Color.Yellow
        ElseIf (MaVarI < 80 And MaVarI > 74) Then
            Me.NUDTechGB.BackColor = Color.GreenYellow
        Else : Me.NUDTechGB.BackColor = Color.White
        End If
    End Sub


    ''' <summary>
    ''' Uses the same 1–99 scheme. For example, 75 is the lowest value that gets a colour
    ''' (green-yellow) and 74 is white.
    ''' </summary>
    Private Sub NUDJeuEquipe_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDJeuEquipe.ValueChanged
        NUDJeuEquipe.Minimum = 1
        NUDJeuEquipe.Maximum = 99
        Dim MaVarAgres As String = NUDJeuEquipe.Value
        Dim MaVarI As Integer
        MaVarI = Integer.Parse(MaVarAgres)
        If MaVarI < 100 And MaVarI > 94 Then
            Me.NUDJeuEquipe.BackColor = Color.Red
        ElseIf (MaVarI < 95 And MaVarI > 89) Then
            Me.NUDJeuEquipe.BackColor = Color.Orange
        ElseIf (MaVarI < 90 And MaVarI > 79) Then
            Me.NUDJeuEquipe.BackColor = Color.Yellow
        ElseIf (MaVarI < 80 And MaVarI > 74) Then
            Me.NUDJeuEquipe.BackColor = Color.GreenYellow
        Else : Me.NUDJeuEquipe.BackColor = Color.White
        End If
    End Sub


    ''' <summary>
    ''' Uses a narrower 1–8 range with only two highlighted values: 8 is red, 7 is orange, and 1 to
    ''' 6 are white.
    ''' </summary>
    Private Sub NUDEndu_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDEndu.ValueChanged
        NUDEndu.Minimum = 1
        ' Lowering Maximum to 8 clamps any larger value to 8, so a value above the range ends up
        ' red.
        NUDEndu.Maximum = 8
        Dim MaVarAgres As String = NUDEndu.Value
        Dim MaVarI As Integer
        MaVarI = Integer.Parse(MaVarAgres)
        ' Exact equality is enough here because the spinner only yields whole steps inside 1–8 and
        ' only the top two matter.
        If MaVarI = 8 Then
            Me.NUDEndu.BackColor = Color.Red
        ElseIf MaVarI = 7 Then
            Me.NUDEndu.BackColor = Color.Orange
        Else : Me.NUDEndu.BackColor = Color.White
        End If
    End Sub


    ''' <summary>
    ''' Shares NUDEndu's 1–8 range and colouring. For example, 6 is white and 8 is red.
    ''' </summary>
    Private Sub NUDPrecPiedFai_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDPrecPiedFai.ValueChanged
        NUDPrecPiedFai.Minimum = 1
        NUDPrecPiedFai.Maximum = 8
        Dim MaVarAgres As String = NUDPrecPiedFai.Value
        Dim MaVarI As Integer
        MaVarI = Integer.Parse(MaVarAgres)
        If MaVarI = 8 Then
            Me.NUDPrecPiedFai.BackColor = Color.Red
        ElseIf MaVarI = 7 Then
            Me.NUDPrecPiedFai.BackColor = Color.Orange
        Else : Me.NUDPrecPiedFai.BackColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' Uses the same 1–8 scheme. For example, 7 is orange.
    ''' </summary>
    Private Sub NUDFrPiedFai_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDFrPiedFai.ValueChanged
        NUDFrPiedFai.Minimum = 1
        NUDFrPiedFai.Maximum = 8
        Dim MaVarAgres As String = NUDFrPiedFai.Value
        Dim MaVarI As Integer
        MaVarI = Integer.Parse(MaVarAgres)
        If MaVarI = 8 Then
            Me.NUDFrPiedFai.BackColor = Color.Red
        ElseIf MaVarI = 7 Then
            Me.NUDFrPiedFai.BackColor = Color.Orange
        Else : Me.NUDFrPiedFai.BackColor = Color.White
        End If
    End Sub


    ''' <summary>
    ''' Each skill checkbox drives one label. Checking sets bold Arial 9 on the box and shows image
    ''' 11 from the label's image list. Unchecking puts back the form's own Font and sets ImageIndex
    ''' to -1, the Windows Forms value for no image. A new Font object is created on every check.
    ''' </summary>
    Private Sub CheckBoxDribble_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxDribble.CheckedChanged
        If CheckBoxDribble.Checked = True Then
            CheckBoxDribble.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            ' Every skill indicator in this file uses index 11, so all checked skills show the
            ' same image.
            Label62.ImageIndex = 11
        Else : CheckBoxDribble.Font = Font
            Label62.ImageIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as the dribble box; its indicator is Label65.
    ''' </summary>
    Private Sub CheckBoxGarderBalDrib_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxGarderBalDrib.CheckedChanged
        If CheckBoxGarderBalDrib.Checked = True Then
            CheckBoxGarderBalDrib.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Label65.ImageIndex = 11
        Else : CheckBoxGarderBalDrib.Font = Font
            Label65.ImageIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Same toggle with Label70. The label numbers do not follow the checkbox order, so read each
    ''' pairing from its handler.
    ''' </summary>
    Private Sub CheckBoxPlacement_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPlacement.CheckedChanged
        If CheckBoxPlacement.Checked = True Then
            CheckBoxPlacement.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Label70.ImageIndex = 11
        Else : CheckBoxPlacement.Font = Font
            Label70.ImageIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Same toggle with Label69.
    ''' </summary>
    Private Sub CheckBoxReflexe_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxReflexe.CheckedChanged
        If CheckBoxReflexe.Checked = True Then
            CheckBoxReflexe.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Label69.ImageIndex = 11
        Else : CheckBoxReflexe.Font = Font
            Label69.ImageIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Same toggle with Label74.
    ''' </summary>
    Private Sub CheckBoxLeader_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxLeader.CheckedChanged
        If CheckBoxLeader.Checked = True Then
            CheckBoxLeader.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Label74.ImageIndex = 11
        Else : CheckBoxLeader.Font = Font
            Label74.ImageIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Same toggle with Label73.
    ''' </summary>
    Private Sub CheckBoxPasseur_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPasseur.CheckedChanged
        If CheckBoxPasseur.Checked = True Then
            CheckBoxPasseur.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Label73.ImageIndex = 11
        Else : CheckBoxPasseur.Font = Font
            Label73.ImageIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Same toggle with Label72.
    ''' </summary>
    Private Sub CheckBoxButeur_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxButeur.CheckedChanged
        If CheckBoxButeur.Checked = True Then
            CheckBoxButeur.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Label72.ImageIndex = 11
        Else : CheckBoxButeur.Font = Font
            Label72.ImageIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Same toggle with Label71.
    ''' </summary>
    Private Sub CheckBoxBut1vs1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxBut1vs1.CheckedChanged
        If CheckBoxBut1vs1.Checked = True Then
            CheckBoxBut1vs1.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Label71.ImageIndex = 11
        Else : CheckBoxBut1vs1.Font = Font
            Label71.ImageIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Same toggle with Label169. This box and the ones after it use labels in the 166–176 range.
    ''' </summary>
    Private Sub CheckBoxJoueurPointe_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxJoueurPointe.CheckedChanged
        If CheckBoxJoueurPointe.Checked = True Then
            CheckBoxJoueurPointe.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Label169.ImageIndex = 11
        Else : CheckBoxJoueurPointe.Font = Font
            Label169.ImageIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Same toggle with Label168.
    ''' </summary>
    Private Sub CheckBoxLignes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxLignes.CheckedChanged
        If CheckBoxLignes.Checked = True Then
            CheckBoxLignes.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Label168.ImageIndex = 11
        Else : CheckBoxLignes.Font = Font
            Label168.ImageIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Same toggle with Label167.
    ''' </summary>
    Private Sub CheckBoxTirCentre_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTirCentre.CheckedChanged
        If CheckBoxTirCentre.Checked = True Then
            CheckBoxTirCentre.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Label167.ImageIndex = 11
        Else : CheckBoxTirCentre.Font = Font
            Label167.ImageIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Same toggle with Label166.
    ''' </summary>
    Private Sub CheckBoxCote_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCote.CheckedChanged
        If CheckBoxCote.Checked = True Then
            CheckBoxCote.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Label166.ImageIndex = 11
        Else : CheckBoxCote.Font = Font
            Label166.ImageIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Same toggle with Label78.
    ''' </summary>
    Private Sub CheckBoxCentre_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCentre.CheckedChanged
        If CheckBoxCentre.Checked = True Then
            CheckBoxCentre.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Label78.ImageIndex = 11
        Else : CheckBoxCentre.Font = Font
            Label78.ImageIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Same toggle with Label77.
    ''' </summary>
    Private Sub CheckBoxTirPenalty_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTirPenalty.CheckedChanged
        If CheckBoxTirPenalty.Checked = True Then
            CheckBoxTirPenalty.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Label77.ImageIndex = 11
        Else : CheckBoxTirPenalty.Font = Font
            Label77.ImageIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Same toggle with Label76.
    ''' </summary>
    Private Sub CheckBoxPasseSSCont_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPasseSSCont.CheckedChanged
        If CheckBoxPasseSSCont.Checked = True Then
            CheckBoxPasseSSCont.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Label76.ImageIndex = 11
        Else : CheckBoxPasseSSCont.Font = Font
            Label76.ImageIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Same toggle with Label75.
    ''' </summary>
    Private Sub CheckBoxExt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxExt.CheckedChanged
        If CheckBoxExt.Checked = True Then
            CheckBoxExt.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Label75.ImageIndex = 11
        Else : CheckBoxExt.Font = Font
            Label75.ImageIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Same toggle with Label176.
    ''' </summary>
    Private Sub CheckBoxMarquage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxMarquage.CheckedChanged
        If CheckBoxMarquage.Checked = True Then
            CheckBoxMarquage.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Label176.ImageIndex = 11
        Else : CheckBoxMarquage.Font = Font
            Label176.ImageIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Same toggle with Label175.
    ''' </summary>
    Private Sub CheckBoxTacleGlis_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTacleGlis.CheckedChanged
        If CheckBoxTacleGlis.Checked = True Then
            CheckBoxTacleGlis.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Label175.ImageIndex = 11
        Else : CheckBoxTacleGlis.Font = Font
            Label175.ImageIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Same toggle with Label174.
    ''' </summary>
    Private Sub CheckBoxCouv_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCouv.CheckedChanged
        If CheckBoxCouv.Checked = True Then
            CheckBoxCouv.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Label174.ImageIndex = 11
        Else : CheckBoxCouv.Font = Font
            Label174.ImageIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Same toggle with Label173.
    ''' </summary>
    Private Sub CheckBoxDefenLigne_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxDefenLigne.CheckedChanged
        If CheckBoxDefenLigne.Checked = True Then
            CheckBoxDefenLigne.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Label173.ImageIndex = 11
        Else : CheckBoxDefenLigne.Font = Font
            Label173.ImageIndex = -1
        End If

    End Sub

    ''' <summary>
    ''' Same toggle with Label172.
    ''' </summary>
    Private Sub CheckBoxGBTab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxGBTab.CheckedChanged
        If CheckBoxGBTab.Checked = True Then
            CheckBoxGBTab.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Label172.ImageIndex = 11
        Else : CheckBoxGBTab.Font = Font
            Label172.ImageIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Same toggle with Label171.
    ''' </summary>
    Private Sub CheckBoxGB1vs1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxGB1vs1.CheckedChanged
        If CheckBoxGB1vs1.Checked = True Then
            CheckBoxGB1vs1.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Label171.ImageIndex = 11
        Else : CheckBoxGB1vs1.Font = Font
            Label171.ImageIndex = -1
        End If
    End Sub


    ''' <summary>
    ''' Same toggle with Label170.
    ''' </summary>
    Private Sub CheckBoxToucheLg_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxToucheLg.CheckedChanged
        If CheckBoxToucheLg.Checked = True Then
            CheckBoxToucheLg.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Label170.ImageIndex = 11
        Else : CheckBoxToucheLg.Font = Font
            Label170.ImageIndex = -1
        End If

    End Sub

    ''' <summary>
    ''' Position checkboxes also set a BackColor by group: red for CF, SS and WF; green for AMF,
    ''' SMF, CMF, WB and DMF; blue for SB, CB and CWP; yellow for GK. They keep ComboPosEnreg in
    ''' step by adding the code when checked and removing it when unchecked. CheckedChanged fires
    ''' only when the state flips, so each check adds one item and each uncheck removes one.
    ''' </summary>
    Private Sub CheckBoxCF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCF.CheckedChanged
        If CheckBoxCF.Checked = True Then
            CheckBoxCF.BackColor = Color.Red
            CheckBoxCF.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            ' Items are appended, so the list order follows the order the boxes were ticked. For
            ' example, ticking GK and then CF puts GK at index 0 and CF at index 1.
            Me.ComboPosEnreg.Items.Add("CF")
        Else : CheckBoxCF.BackColor = Color.Transparent
            CheckBoxCF.Font = Font
            ' Items.Remove drops the first entry equal to the string and does nothing if no entry
            ' matches.
            Me.ComboPosEnreg.Items.Remove("CF")
        End If
    End Sub

    ''' <summary>
    ''' Same as CF with the code SS.
    ''' </summary>
    Private Sub CheckBoxSS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSS.CheckedChanged
        If CheckBoxSS.Checked = True Then
            CheckBoxSS.BackColor = Color.Red
            CheckBoxSS.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Me.ComboPosEnreg.Items.Add("SS")
        Else : CheckBoxSS.BackColor = Color.Transparent
            CheckBoxSS.Font = Font
            Me.ComboPosEnreg.Items.Remove("SS")
        End If
    End Sub

    ''' <summary>
    ''' Same as CF with the code WF.
    ''' </summary>
    Private Sub CheckBoxWF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxWF.CheckedChanged
        If CheckBoxWF.Checked = True Then
            CheckBoxWF.BackColor = Color.Red
            CheckBoxWF.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Me.ComboPosEnreg.Items.Add("WF")
        Else : CheckBoxWF.BackColor = Color.Transparent
            CheckBoxWF.Font = Font
            Me.ComboPosEnreg.Items.Remove("WF")
        End If
    End Sub

    ''' <summary>
    ''' Same pattern with a green background and the code AMF.
    ''' </summary>
    Private Sub CheckBoxAMF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAMF.CheckedChanged
        If CheckBoxAMF.Checked = True Then
            CheckBoxAMF.BackColor = Color.Green
            CheckBoxAMF.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Me.ComboPosEnreg.Items.Add("AMF")
        Else : CheckBoxAMF.BackColor = Color.Transparent
            CheckBoxAMF.Font = Font
            Me.ComboPosEnreg.Items.Remove("AMF")
        End If
    End Sub

    ''' <summary>
    ''' Green background, code SMF.
    ''' </summary>
    Private Sub CheckBoxSMF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSMF.CheckedChanged
        If CheckBoxSMF.Checked = True Then
            CheckBoxSMF.BackColor = Color.Green
            CheckBoxSMF.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Me.ComboPosEnreg.Items.Add("SMF")
        Else : CheckBoxSMF.BackColor = Color.Transparent
            CheckBoxSMF.Font = Font
            Me.ComboPosEnreg.Items.Remove("SMF")
        End If
    End Sub

    ''' <summary>
    ''' Green background, code CMF.
    ''' </summary>
    Private Sub CheckBoxCMF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCMF.CheckedChanged
        If CheckBoxCMF.Checked = True Then
            CheckBoxCMF.BackColor = Color.Green
            CheckBoxCMF.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Me.ComboPosEnreg.Items.Add("CMF")
        Else : CheckBoxCMF.BackColor = Color.Transparent
            CheckBoxCMF.Font = Font
            Me.ComboPosEnreg.Items.Remove("CMF")
        End If
    End Sub

    ''' <summary>
    ''' Green background, code WB.
    ''' </summary>
    Private Sub CheckBoxWB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxWB.CheckedChanged
        If CheckBoxWB.Checked = True Then
            CheckBoxWB.BackColor = Color.Green
            CheckBoxWB.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Me.ComboPosEnreg.Items.Add("WB")
        Else : CheckBoxWB.BackColor = Color.Transparent
            CheckBoxWB.Font = Font
            Me.ComboPosEnreg.Items.Remove("WB")
        End If
    End Sub

    ''' <summary>
    ''' Green background, code DMF.
    ''' </summary>
    Private Sub CheckBoxDMF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxDMF.CheckedChanged
        If CheckBoxDMF.Checked = True Then
            CheckBoxDMF.BackColor = Color.Green
            CheckBoxDMF.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Me.ComboPosEnreg.Items.Add("DMF")
        Else : CheckBoxDMF.BackColor = Color.Transparent
            CheckBoxDMF.Font = Font
            Me.ComboPosEnreg.Items.Remove("DMF")
        End If
    End Sub

    ''' <summary>
    ''' Blue background, code SB.
    ''' </summary>
    Private Sub CheckBoxSB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSB.CheckedChanged
        If CheckBoxSB.Checked = True Then
            CheckBoxSB.BackColor = Color.Blue
            CheckBoxSB.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Me.ComboPosEnreg.Items.Add("SB")
        Else : CheckBoxSB.BackColor = Color.Transparent
            CheckBoxSB.Font = Font
            Me.ComboPosEnreg.Items.Remove("SB")
        End If
    End Sub

    ''' <summary>
    ''' Blue background, code CB.
    ''' </summary>
    Private Sub CheckBoxCB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCB.CheckedChanged
        If CheckBoxCB.Checked = True Then
            CheckBoxCB.BackColor = Color.Blue
            CheckBoxCB.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Me.ComboPosEnreg.Items.Add("CB")
        Else : CheckBoxCB.BackColor = Color.Transparent
            CheckBoxCB.Font = Font
            Me.ComboPosEnreg.Items.Remove("CB")
        End If
    End Sub

    ''' <summary>
    ''' Blue background, code CWP.
    ''' </summary>
    Private Sub CheckBoxCWP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCWP.CheckedChanged
        If CheckBoxCWP.Checked = True Then
            CheckBoxCWP.BackColor = Color.Blue
            CheckBoxCWP.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Me.ComboPosEnreg.Items.Add("CWP")
        Else : CheckBoxCWP.BackColor = Color.Transparent
            CheckBoxCWP.Font = Font
            Me.ComboPosEnreg.Items.Remove("CWP")
        End If
    End Sub

    ''' <summary>
    ''' GK is the only position with a yellow background.
    ''' </summary>
    Private Sub CheckBoxGK_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxGK.CheckedChanged
        If CheckBoxGK.Checked = True Then
            CheckBoxGK.BackColor = Color.Yellow
            CheckBoxGK.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
            Me.ComboPosEnreg.Items.Add("GK")
        Else : CheckBoxGK.BackColor = Color.Transparent
            CheckBoxGK.Font = Font
            Me.ComboPosEnreg.Items.Remove("GK")
        End If
    End Sub

    ''' <summary>
    ''' Maps the selected position code to a number in _Temp1 and enables ComboCotePref only for SB,
    ''' WB, SMF and WF; every other listed code disables it. SelectedItem is converted to String.
    ''' With nothing selected it is Nothing, which compares equal to an empty string and so matches
    ''' no Case, leaving ComboCotePref's Enabled state unchanged.
    ''' </summary>
    Private Sub ComboPosEnreg_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboPosEnreg.SelectedIndexChanged

        Dim _Temp1 As Integer
        Dim _Temp3 As Integer
        ' SelectedIndex is -1 when no item is selected.
        _Temp3 = Me.ComboPosEnreg.SelectedIndex
        Dim selectedPos As String
        selectedPos = Me.ComboPosEnreg.SelectedItem

        Select Case selectedPos


            Case "GK"
                _Temp1 = 0
                Me.ComboCotePref.Enabled = False


            ' SWP and CWP share the code 2 and both disable the side combo.
            Case "SWP", "CWP"
                _Temp1 = 2
                Me.ComboCotePref.Enabled = False




            ' CB gets code 1, between GK's 0 and the shared SWP/CWP code 2.
            Case "CB"
                _Temp1 = 1

                Me.ComboCotePref.Enabled = False


            ' SB is one of the four codes, along with WB, SMF and WF, that enable ComboCotePref.
            Case "SB"
                _Temp1 = 16
                Me.ComboCotePref.Enabled = True


            Case "DMF"
                _Temp1 = 5
                Me.ComboCotePref.Enabled = False


            ' WB enables the side combo.
            Case "WB"
                _Temp1 = 17
                Me.ComboCotePref.Enabled = True


            Case "CMF"
                _Temp1 = 8
                Me.ComboCotePref.Enabled = False


            ' SMF enables the side combo.
            Case "SMF"
                _Temp1 = 18
                Me.ComboCotePref.Enabled = True


            Case "AMF"
                _Temp1 = 11
                Me.ComboCotePref.Enabled = False


            ' WF enables the side combo.
            Case "WF"
                _Temp1 = 19
                Me.ComboCotePref.Enabled = True


            Case "SS"
                _Temp1 = 14
                Me.ComboCotePref.Enabled = False


            ' CF disables the side combo, as do all central codes.
            Case "CF"
                _Temp1 = 15
                Me.ComboCotePref.Enabled = False

        End Select
    End Sub

    ''' <summary>
    ''' Colours ComboFreqBles by its selected index: the first entry is red and the second is
    ''' orange. Any other index, including -1 when nothing is selected, is white.
    ''' </summary>
    Private Sub ComboFreqBles_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboFreqBles.SelectedIndexChanged
        Dim TempB As Integer
        TempB = Me.ComboFreqBles.SelectedIndex


        Select Case TempB
            Case 0
                Me.ComboFreqBles.BackColor = Color.Red

            Case 1
                Me.ComboFreqBles.BackColor = Color.Orange

            Case Else : Me.ComboFreqBles.BackColor = Color.White
        End Select


    End Sub

    Private Sub TextBoxCorners_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxCorners.TextChanged
        ' Empty or non-numeric text does not parse and leaves the previous ForeColor.
        Dim cornerVals As Integer
        If Not Integer.TryParse(TextBoxCorners.Text, cornerVals) Then Return
        ' Text that parses is coloured in four bands: 16–20 blue, 11–15 dark blue, 6–10 gray, 1–5
        ' light gray. Zero, negative numbers and values above 20 match no band and keep the
        ' previous colour. For example, "12" turns dark blue, and typing "25" next leaves it dark
        ' blue.
        If cornerVals >= 16 And cornerVals <= 20 Then
            Me.TextBoxCorners.ForeColor = Color.Blue
        ElseIf cornerVals >= 11 And cornerVals <= 15 Then
            Me.TextBoxCorners.ForeColor = Color.DarkBlue
        ElseIf cornerVals >= 6 And cornerVals <= 10 Then
            Me.TextBoxCorners.ForeColor = Color.Gray
        ElseIf cornerVals > 0 And cornerVals <= 5 Then
            Me.TextBoxCorners.ForeColor = Color.LightGray
        End If
    End Sub

    ''' <summary>
    ''' Chooses between two integers with a strict greater-than test, so a tie goes to ValueMin. For
    ''' example, SI(80, 75, 3, 1) returns 3 and SI(75, 75, 3, 1) returns 1.
    ''' </summary>
    Function SI(ByVal Moyenne As Single, ByVal Value As Single, ByVal ValueMax As Integer, ByVal ValueMin As Integer) As Integer


        If Moyenne > Value Then

            Return ValueMax
        Else : Return ValueMin
        End If

    End Function

    ''' <summary>
    ''' Sums the elements as an Integer and divides by the count. In Visual Basic, / on two Integers
    ''' gives a Double, which is then narrowed to Single. For example, {70, 80, 91} gives 241 / 3 ≈
    ''' 80.33. An empty array gives 0 / 0 in Double arithmetic, which is NaN.
    ''' </summary>
    Function MOYENNE(ByVal nb() As Integer) As Single

        Dim MaxValue As Integer
        Dim TempTotal As Integer
        Dim nbMax As Integer = nb.Length
        For TempSu = 0 To nbMax - 1
            ' Integer.ToString always yields digits, so every element is counted and MaxValue ends
            ' equal to the array length.
            If nb(TempSu).ToString() <> "" Then

                MaxValue += 1
                TempTotal += nb(TempSu)
            End If
        Next

        ' Moyenne here is the function's own return variable, because Visual Basic names are not
        ' case-sensitive.
        Moyenne = TempTotal / MaxValue

        Return Moyenne
    End Function

    ''' <summary>
    ''' Adds every element into an Integer and returns the total as a Single. For example, {10, 20,
    ''' 30} gives 60, and an empty array gives 0.
    ''' </summary>
    Function SOMME(ByVal nb() As Integer) As Single
        Dim TempSomme As Integer
        Dim nbMax As Integer = nb.Length
        For TempSu = 0 To nbMax - 1
            If nb(TempSu).ToString() <> "" Then
                TempSomme += nb(TempSu)

            End If
        Next
        SOMME = TempSomme
        Return SOMME

    End Function


    ''' <summary>
    ''' The / gives a Double, and the implicit conversion back to Integer rounds halves to the even
    ''' neighbour. For example, (3 + 4) / 2 = 3.5 becomes 4, while (2 + 3) / 2 = 2.5 becomes 2.
    ''' </summary>
    Function Moyenne2(ByVal nb1 As Integer, ByVal nb2 As Integer) As Integer

        Moyenne2 = (nb1 + nb2) / 2
        Return Moyenne2
    End Function

    ''' <summary>
    ''' Rounds the same way. For example, (80 + 85 + 91) / 3 = 85.33 becomes 85, and (1 + 1 + 2) / 3
    ''' = 1.33 becomes 1.
    ''' </summary>
    Function Moyenne3(ByVal nb1 As Integer, ByVal nb2 As Integer, ByVal nb3 As Integer) As Integer

        Moyenne3 = (nb1 + nb2 + nb3) / 3
        Return Moyenne3

    End Function

    ''' <summary>
    ''' Rounds the same way. For example, (70 + 71 + 72 + 72) / 4 = 71.25 becomes 71, and (2 + 2 + 3
    ''' + 3) / 4 = 2.5 becomes 2 because halves go to the even value.
    ''' </summary>
    Function Moyenne4(ByVal nb1 As Integer, ByVal nb2 As Integer, ByVal nb3 As Integer, ByVal nb4 As Integer) As Integer

        Moyenne4 = (nb1 + nb2 + nb3 + nb4) / 4
        Return Moyenne4
    End Function


End Class
