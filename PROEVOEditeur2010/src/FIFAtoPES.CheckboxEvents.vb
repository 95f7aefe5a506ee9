' Gives visual feedback on the FIFAtoPES form as the user edits player data, and adds small
' numeric helpers. Numeric up-down attribute controls are recoloured by value band, ability
' checkboxes turn bold and show an icon on a paired label, and position checkboxes add or remove
' their code in ComboPosEnreg. Choosing a code in ComboPosEnreg then enables ComboCotePref only
' for SB, WB, SMF and WF. The state these handlers share is the form's controls: ComboPosEnreg's
' list is built entirely by the position checkboxes, so a code can only be selected after its
' checkbox has been ticked.
Imports System.Data.OleDb
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar
Partial Public Class FIFAtoPES
    Inherits System.Windows.Forms.Form

#Region "Player Attributes"

    ''' <summary>
    ''' Colours NUDAgres by value band on the 1–99 scale: 95–99 red, 90–94 orange, 80–89 yellow,
    ''' 75–79 green-yellow, and anything lower white.
    ''' </summary>
    Private Sub NUDAgres_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDAgres.ValueChanged
        ' The bounds are reapplied on every change. If Maximum is set below the current Value, the
        ' control lowers Value to Maximum, which raises ValueChanged again and reruns this handler
        ' with the clamped value.
        NUDAgres.Minimum = 1
        NUDAgres.Maximum = 99

        Dim valeur As Integer
        ' Value is a Decimal. It is converted to text here and parsed back into an Integer on the
        ' next line so the band tests below compare whole numbers.
        Dim texteValeur As String = NUDAgres.Value
        valeur = Integer.Parse(texteValeur)
        ' Each band is an open range tested from the top down. For example, 92 fails the first
        ' test (92 > 94 is false) and matches the second (92 < 95 and 92 > 89), so it turns
        ' orange. A value of 75 turns green-yellow, and 74 falls through to white.
        If valeur < 100 And valeur > 94 Then
            NUDAgres.BackColor = Color.Red
        ElseIf valeur < 95 And valeur > 89 Then
            NUDAgres.BackColor = Color.Orange
        ElseIf valeur < 90 And valeur > 79 Then
            NUDAgres.BackColor = Color.Yellow
        ElseIf valeur < 80 And valeur > 74 Then
            NUDAgres.BackColor = Color.GreenYellow
        Else
            NUDAgres.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Uses the same five bands and 1–99 bounds as NUDAgres, applied to NUDMental.
    ''' </summary>
    Private Sub NUDMental_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDMental.ValueChanged
        NUDMental.Minimum = 1
        NUDMental.Maximum = 99

        Dim valeur As Integer
        Dim texteValeur As String = NUDMental.Value
        valeur = Integer.Parse(texteValeur)
        If valeur < 100 And valeur > 94 Then
            NUDMental.BackColor = Color.Red
        ElseIf valeur < 95 And valeur > 89 Then
            NUDMental.BackColor = Color.Orange
        ElseIf valeur < 90 And valeur > 79 Then
            NUDMental.BackColor = Color.Yellow
        ElseIf valeur < 80 And valeur > 74 Then
            NUDMental.BackColor = Color.GreenYellow
        Else
            NUDMental.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Uses the same five-band colouring on the 1–99 scale, applied to NUDTechGB.
    ''' </summary>
    Private Sub NUDTechGB_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDTechGB.ValueChanged
        NUDTechGB.Minimum = 1
        NUDTechGB.Maximum = 99

        Dim valeur As Integer
        Dim texteValeur As String = NUDTechGB.Value
        valeur = Integer.Parse(texteValeur)
        If valeur < 100 And valeur > 94 Then
            NUDTechGB.BackColor = Color.Red
        ElseIf valeur < 95 And valeur > 89 Then
            NUDTechGB.BackColor = Color.Orange
        ElseIf valeur < 90 And valeur > 79 Then
            NUDTechGB.BackColor = Color.Yellow
        ElseIf valeur < 80 And valeur > 74 Then
            NUDTechGB.BackColor = Color.GreenYellow
        Else
            NUDTechGB.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Uses the same five-band colouring on the 1–99 scale, applied to NUDJeuEquipe.
    ''' </summary>
    Private Sub NUDJeuEquipe_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDJeuEquipe.ValueChanged
        NUDJeuEquipe.Minimum = 1
        NUDJeuEquipe.Maximum = 99

        Dim valeur As Integer
        Dim texteValeur As String = NUDJeuEquipe.Value
        valeur = Integer.Parse(texteValeur)
        If valeur < 100 And valeur > 94 Then
            NUDJeuEquipe.BackColor = Color.Red
        ElseIf valeur < 95 And valeur > 89 Then
            NUDJeuEquipe.BackColor = Color.Orange
        ElseIf valeur < 90 And valeur > 79 Then
            NUDJeuEquipe.BackColor = Color.Yellow
        ElseIf valeur < 80 And valeur > 74 Then
            NUDJeuEquipe.BackColor = Color.GreenYellow
        Else
            NUDJeuEquipe.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Works on a 1–8 scale rather than 1–99. Only the top two values are highlighted: 8 is red, 7
    ''' is orange, and 1 to 6 are white.
    ''' </summary>
    Private Sub NUDEndu_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDEndu.ValueChanged
        NUDEndu.Minimum = 1
        ' Clamping to 8 means a value carried over from a 1–99 range is lowered to 8 and then
        ' coloured red when the handler reruns.
        NUDEndu.Maximum = 8

        Dim valeur As Integer
        Dim texteValeur As String = NUDEndu.Value
        valeur = Integer.Parse(texteValeur)
        ' Exact equality is enough here because the value is already a whole number within 1–8.
        If valeur = 8 Then
            NUDEndu.BackColor = Color.Red
        ElseIf valeur = 7 Then
            NUDEndu.BackColor = Color.Orange
        Else
            NUDEndu.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Applies the same 1–8 scale and red/orange/white colouring as NUDEndu, here to
    ''' NUDPrecPiedFai.
    ''' </summary>
    Private Sub NUDPrecPiedFai_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDPrecPiedFai.ValueChanged
        NUDPrecPiedFai.Minimum = 1
        NUDPrecPiedFai.Maximum = 8

        Dim valeur As Integer
        Dim texteValeur As String = NUDPrecPiedFai.Value
        valeur = Integer.Parse(texteValeur)
        If valeur = 8 Then
            NUDPrecPiedFai.BackColor = Color.Red
        ElseIf valeur = 7 Then
            NUDPrecPiedFai.BackColor = Color.Orange
        Else
            NUDPrecPiedFai.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Applies the same 1–8 scale and colouring, here to NUDFrPiedFai.
    ''' </summary>
    Private Sub NUDFrPiedFai_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDFrPiedFai.ValueChanged
        NUDFrPiedFai.Minimum = 1
        NUDFrPiedFai.Maximum = 8

        Dim valeur As Integer
        Dim texteValeur As String = NUDFrPiedFai.Value
        valeur = Integer.Parse(texteValeur)
        If valeur = 8 Then
            NUDFrPiedFai.BackColor = Color.Red
        ElseIf valeur = 7 Then
            NUDFrPiedFai.BackColor = Color.Orange
        Else
            NUDFrPiedFai.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Each ability checkbox is paired with one label. When checked, the box text becomes bold
    ''' Arial 9 and the label shows image 11 from its image list; when unchecked, the box reverts to
    ''' the form's font and the label's image is cleared.
    ''' </summary>
    Private Sub CheckBoxDribble_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxDribble.CheckedChanged
        If CheckBoxDribble.Checked = True Then
            ' A new Font object is created on every check instead of being shared between
            ' controls.
            CheckBoxDribble.Font = New Font("Arial", 9, FontStyle.Bold)
            Label62.ImageIndex = 11
        Else
            ' Assigning the form's own Font restores the default look, rather than rebuilding the
            ' font the checkbox started with.
            CheckBoxDribble.Font = Me.Font
            ' An ImageIndex of -1 means no image, so the label's icon disappears while its text
            ' stays.
            Label62.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Follows the same bold-and-icon pattern, paired with Label65.
    ''' </summary>
    Private Sub CheckBoxGarderBalDrib_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxGarderBalDrib.CheckedChanged
        If CheckBoxGarderBalDrib.Checked = True Then
            CheckBoxGarderBalDrib.Font = New Font("Arial", 9, FontStyle.Bold)
            Label65.ImageIndex = 11
        Else
            CheckBoxGarderBalDrib.Font = Me.Font
            Label65.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Follows the same pattern, paired with Label70. The label numbers do not follow the checkbox
    ''' order, so each pairing must be checked individually when controls are changed.
    ''' </summary>
    Private Sub CheckBoxPlacement_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxPlacement.CheckedChanged
        If CheckBoxPlacement.Checked = True Then
            CheckBoxPlacement.Font = New Font("Arial", 9, FontStyle.Bold)
            Label70.ImageIndex = 11
        Else
            CheckBoxPlacement.Font = Me.Font
            Label70.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Follows the same pattern, paired with Label69.
    ''' </summary>
    Private Sub CheckBoxReflexe_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxReflexe.CheckedChanged
        If CheckBoxReflexe.Checked = True Then
            CheckBoxReflexe.Font = New Font("Arial", 9, FontStyle.Bold)
            Label69.ImageIndex = 11
        Else
            CheckBoxReflexe.Font = Me.Font
            Label69.ImageIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern, paired with Label74. From here the paired labels count down (74,
    ''' 73, 72, 71) as the handlers go on.
    ''' </summary>
    Private Sub CheckBoxLeader_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxLeader.CheckedChanged
        If CheckBoxLeader.Checked = True Then
            CheckBoxLeader.Font = New Font("Arial", 9, FontStyle.Bold)
            Label74.ImageIndex = 11
        Else
            CheckBoxLeader.Font = Me.Font
            Label74.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Follows the same pattern, paired with Label73.
    ''' </summary>
    Private Sub CheckBoxPasseur_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxPasseur.CheckedChanged
        If CheckBoxPasseur.Checked = True Then
            CheckBoxPasseur.Font = New Font("Arial", 9, FontStyle.Bold)
            Label73.ImageIndex = 11
        Else
            CheckBoxPasseur.Font = Me.Font
            Label73.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Follows the same pattern, paired with Label72.
    ''' </summary>
    Private Sub CheckBoxButeur_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxButeur.CheckedChanged
        If CheckBoxButeur.Checked = True Then
            CheckBoxButeur.Font = New Font("Arial", 9, FontStyle.Bold)
            Label72.ImageIndex = 11
        Else
            CheckBoxButeur.Font = Me.Font
            Label72.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Follows the same pattern, paired with Label71.
    ''' </summary>
    Private Sub CheckBoxBut1vs1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxBut1vs1.CheckedChanged
        If CheckBoxBut1vs1.Checked = True Then
            CheckBoxBut1vs1.Font = New Font("Arial", 9, FontStyle.Bold)
            Label71.ImageIndex = 11
        Else
            CheckBoxBut1vs1.Font = Me.Font
            Label71.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Follows the same pattern, paired with Label169. The next three handlers use Label168,
    ''' Label167 and Label166.
    ''' </summary>
    Private Sub CheckBoxJoueurPointe_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxJoueurPointe.CheckedChanged
        If CheckBoxJoueurPointe.Checked = True Then
            CheckBoxJoueurPointe.Font = New Font("Arial", 9, FontStyle.Bold)
            Label169.ImageIndex = 11
        Else
            CheckBoxJoueurPointe.Font = Me.Font
            Label169.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Follows the same pattern, paired with Label168.
    ''' </summary>
    Private Sub CheckBoxLignes_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxLignes.CheckedChanged
        If CheckBoxLignes.Checked = True Then
            CheckBoxLignes.Font = New Font("Arial", 9, FontStyle.Bold)
            Label168.ImageIndex = 11
        Else
            CheckBoxLignes.Font = Me.Font
            Label168.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Follows the same pattern, paired with Label167.
    ''' </summary>
    Private Sub CheckBoxTirCentre_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxTirCentre.CheckedChanged
        If CheckBoxTirCentre.Checked = True Then
            CheckBoxTirCentre.Font = New Font("Arial", 9, FontStyle.Bold)
            Label167.ImageIndex = 11
        Else
            CheckBoxTirCentre.Font = Me.Font
            Label167.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Follows the same pattern, paired with Label166.
    ''' </summary>
    Private Sub CheckBoxCote_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCote.CheckedChanged
        If CheckBoxCote.Checked = True Then
            CheckBoxCote.Font = New Font("Arial", 9, FontStyle.Bold)
            Label166.ImageIndex = 11
        Else
            CheckBoxCote.Font = Me.Font
            Label166.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Follows the same pattern, paired with Label78. The following handlers count down through
    ''' Label77, Label76 and Label75.
    ''' </summary>
    Private Sub CheckBoxCentre_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCentre.CheckedChanged
        If CheckBoxCentre.Checked = True Then
            CheckBoxCentre.Font = New Font("Arial", 9, FontStyle.Bold)
            Label78.ImageIndex = 11
        Else
            CheckBoxCentre.Font = Me.Font
            Label78.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Follows the same pattern, paired with Label77.
    ''' </summary>
    Private Sub CheckBoxTirPenalty_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxTirPenalty.CheckedChanged
        If CheckBoxTirPenalty.Checked = True Then
            CheckBoxTirPenalty.Font = New Font("Arial", 9, FontStyle.Bold)
            Label77.ImageIndex = 11
        Else
            CheckBoxTirPenalty.Font = Me.Font
            Label77.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Follows the same pattern, paired with Label76.
    ''' </summary>
    Private Sub CheckBoxPasseSSCont_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxPasseSSCont.CheckedChanged
        If CheckBoxPasseSSCont.Checked = True Then
            CheckBoxPasseSSCont.Font = New Font("Arial", 9, FontStyle.Bold)
            Label76.ImageIndex = 11
        Else
            CheckBoxPasseSSCont.Font = Me.Font
            Label76.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Follows the same pattern, paired with Label75.
    ''' </summary>
    Private Sub CheckBoxExt_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxExt.CheckedChanged
        If CheckBoxExt.Checked = True Then
            CheckBoxExt.Font = New Font("Arial", 9, FontStyle.Bold)
            Label75.ImageIndex = 11
        Else
            CheckBoxExt.Font = Me.Font
            Label75.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Follows the same pattern, paired with Label176. The remaining handlers count down to
    ''' Label170.
    ''' </summary>
    Private Sub CheckBoxMarquage_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxMarquage.CheckedChanged
        If CheckBoxMarquage.Checked = True Then
            CheckBoxMarquage.Font = New Font("Arial", 9, FontStyle.Bold)
            Label176.ImageIndex = 11
        Else
            CheckBoxMarquage.Font = Me.Font
            Label176.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Follows the same pattern, paired with Label175.
    ''' </summary>
    Private Sub CheckBoxTacleGlis_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxTacleGlis.CheckedChanged
        If CheckBoxTacleGlis.Checked = True Then
            CheckBoxTacleGlis.Font = New Font("Arial", 9, FontStyle.Bold)
            Label175.ImageIndex = 11
        Else
            CheckBoxTacleGlis.Font = Me.Font
            Label175.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Follows the same pattern, paired with Label174.
    ''' </summary>
    Private Sub CheckBoxCouv_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCouv.CheckedChanged
        If CheckBoxCouv.Checked = True Then
            CheckBoxCouv.Font = New Font("Arial", 9, FontStyle.Bold)
            Label174.ImageIndex = 11
        Else
            CheckBoxCouv.Font = Me.Font
            Label174.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Follows the same pattern, paired with Label173.
    ''' </summary>
    Private Sub CheckBoxDefenLigne_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxDefenLigne.CheckedChanged
        If CheckBoxDefenLigne.Checked = True Then
            CheckBoxDefenLigne.Font = New Font("Arial", 9, FontStyle.Bold)
            Label173.ImageIndex = 11
        Else
            CheckBoxDefenLigne.Font = Me.Font
            Label173.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Follows the same pattern, paired with Label172.
    ''' </summary>
    Private Sub CheckBoxGBTab_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxGBTab.CheckedChanged
        If CheckBoxGBTab.Checked = True Then
            CheckBoxGBTab.Font = New Font("Arial", 9, FontStyle.Bold)
            Label172.ImageIndex = 11
        Else
            CheckBoxGBTab.Font = Me.Font
            Label172.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Follows the same pattern, paired with Label171.
    ''' </summary>
    Private Sub CheckBoxGB1vs1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxGB1vs1.CheckedChanged
        If CheckBoxGB1vs1.Checked = True Then
            CheckBoxGB1vs1.Font = New Font("Arial", 9, FontStyle.Bold)
            Label171.ImageIndex = 11
        Else
            CheckBoxGB1vs1.Font = Me.Font
            Label171.ImageIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Follows the same pattern, paired with Label170, closing the block of ability checkboxes.
    ''' </summary>
    Private Sub CheckBoxToucheLg_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxToucheLg.CheckedChanged
        If CheckBoxToucheLg.Checked = True Then
            CheckBoxToucheLg.Font = New Font("Arial", 9, FontStyle.Bold)
            Label170.ImageIndex = 11
        Else
            CheckBoxToucheLg.Font = Me.Font
            Label170.ImageIndex = -1
        End If
    End Sub

#End Region

#Region "Positions By Ingame Pos"

    ''' <summary>
    ''' Each position checkbox shows its group by background colour (red for CF, SS and WF; green
    ''' for AMF, SMF, CMF, WB and DMF; blue for SB, CB and CWP; yellow for GK) and keeps its code
    ''' listed in ComboPosEnreg while it is checked.
    ''' </summary>
    Private Sub CheckBoxCF_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCF.CheckedChanged
        If CheckBoxCF.Checked = True Then
            CheckBoxCF.BackColor = Color.Red
            CheckBoxCF.Font = New Font("Arial", 9, FontStyle.Bold)
            ' The code is appended to the end of the list, so the order in ComboPosEnreg follows
            ' the order in which the user ticks the boxes. Because CheckedChanged fires only when
            ' the state actually changes, additions and removals alternate and each code appears
            ' at most once.
            ComboPosEnreg.Items.Add("CF")
        Else
            ' Transparent lets the parent's background show through again after the highlight is
            ' removed.
            CheckBoxCF.BackColor = Color.Transparent
            CheckBoxCF.Font = Me.Font
            ' Items.Remove deletes the first matching entry. If the code is not in the list, the
            ' call does nothing.
            ComboPosEnreg.Items.Remove("CF")
        End If
    End Sub
    ''' <summary>
    ''' Red forward group; adds or removes "SS".
    ''' </summary>
    Private Sub CheckBoxSS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxSS.CheckedChanged
        If CheckBoxSS.Checked = True Then
            CheckBoxSS.BackColor = Color.Red
            CheckBoxSS.Font = New Font("Arial", 9, FontStyle.Bold)
            ComboPosEnreg.Items.Add("SS")
        Else
            CheckBoxSS.BackColor = Color.Transparent
            CheckBoxSS.Font = Me.Font
            ComboPosEnreg.Items.Remove("SS")
        End If
    End Sub
    ''' <summary>
    ''' Red forward group; adds or removes "WF".
    ''' </summary>
    Private Sub CheckBoxWF_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxWF.CheckedChanged
        If CheckBoxWF.Checked = True Then
            CheckBoxWF.BackColor = Color.Red
            CheckBoxWF.Font = New Font("Arial", 9, FontStyle.Bold)
            ComboPosEnreg.Items.Add("WF")
        Else
            CheckBoxWF.BackColor = Color.Transparent
            CheckBoxWF.Font = Me.Font
            ComboPosEnreg.Items.Remove("WF")
        End If
    End Sub
    ''' <summary>
    ''' Green group; adds or removes "AMF".
    ''' </summary>
    Private Sub CheckBoxAMF_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxAMF.CheckedChanged
        If CheckBoxAMF.Checked = True Then
            CheckBoxAMF.BackColor = Color.Green
            CheckBoxAMF.Font = New Font("Arial", 9, FontStyle.Bold)
            ComboPosEnreg.Items.Add("AMF")
        Else
            CheckBoxAMF.BackColor = Color.Transparent
            CheckBoxAMF.Font = Me.Font
            ComboPosEnreg.Items.Remove("AMF")
        End If
    End Sub
    ''' <summary>
    ''' Green group; adds or removes "SMF".
    ''' </summary>
    Private Sub CheckBoxSMF_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxSMF.CheckedChanged
        If CheckBoxSMF.Checked = True Then
            CheckBoxSMF.BackColor = Color.Green
            CheckBoxSMF.Font = New Font("Arial", 9, FontStyle.Bold)
            ComboPosEnreg.Items.Add("SMF")
        Else
            CheckBoxSMF.BackColor = Color.Transparent
            CheckBoxSMF.Font = Me.Font
            ComboPosEnreg.Items.Remove("SMF")
        End If
    End Sub
    ''' <summary>
    ''' Green group; adds or removes "CMF".
    ''' </summary>
    Private Sub CheckBoxCMF_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCMF.CheckedChanged
        If CheckBoxCMF.Checked = True Then
            CheckBoxCMF.BackColor = Color.Green
            CheckBoxCMF.Font = New Font("Arial", 9, FontStyle.Bold)
            ComboPosEnreg.Items.Add("CMF")
        Else
            CheckBoxCMF.BackColor = Color.Transparent
            CheckBoxCMF.Font = Me.Font
            ComboPosEnreg.Items.Remove("CMF")
        End If
    End Sub
    ''' <summary>
    ''' Green group; adds or removes "WB".
    ''' </summary>
    Private Sub CheckBoxWB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxWB.CheckedChanged
        If CheckBoxWB.Checked = True Then
            CheckBoxWB.BackColor = Color.Green
            CheckBoxWB.Font = New Font("Arial", 9, FontStyle.Bold)
            ComboPosEnreg.Items.Add("WB")
        Else
            CheckBoxWB.BackColor = Color.Transparent
            CheckBoxWB.Font = Me.Font
            ComboPosEnreg.Items.Remove("WB")
        End If
    End Sub
    ''' <summary>
    ''' Green group; adds or removes "DMF".
    ''' </summary>
    Private Sub CheckBoxDMF_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxDMF.CheckedChanged
        If CheckBoxDMF.Checked = True Then
            CheckBoxDMF.BackColor = Color.Green
            CheckBoxDMF.Font = New Font("Arial", 9, FontStyle.Bold)
            ComboPosEnreg.Items.Add("DMF")
        Else
            CheckBoxDMF.BackColor = Color.Transparent
            CheckBoxDMF.Font = Me.Font
            ComboPosEnreg.Items.Remove("DMF")
        End If
    End Sub
    ''' <summary>
    ''' Blue group; adds or removes "SB".
    ''' </summary>
    Private Sub CheckBoxSB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxSB.CheckedChanged
        If CheckBoxSB.Checked = True Then
            CheckBoxSB.BackColor = Color.Blue
            CheckBoxSB.Font = New Font("Arial", 9, FontStyle.Bold)
            ComboPosEnreg.Items.Add("SB")
        Else
            CheckBoxSB.BackColor = Color.Transparent
            CheckBoxSB.Font = Me.Font
            ComboPosEnreg.Items.Remove("SB")
        End If
    End Sub
    ''' <summary>
    ''' Blue group; adds or removes "CB".
    ''' </summary>
    Private Sub CheckBoxCB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCB.CheckedChanged
        If CheckBoxCB.Checked = True Then
            CheckBoxCB.BackColor = Color.Blue
            CheckBoxCB.Font = New Font("Arial", 9, FontStyle.Bold)
            ComboPosEnreg.Items.Add("CB")
        Else
            CheckBoxCB.BackColor = Color.Transparent
            CheckBoxCB.Font = Me.Font
            ComboPosEnreg.Items.Remove("CB")
        End If
    End Sub
    ''' <summary>
    ''' Blue group; adds or removes "CWP", which the combo handler matches together with "SWP".
    ''' </summary>
    Private Sub CheckBoxCWP_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCWP.CheckedChanged
        If CheckBoxCWP.Checked = True Then
            CheckBoxCWP.BackColor = Color.Blue
            CheckBoxCWP.Font = New Font("Arial", 9, FontStyle.Bold)
            ComboPosEnreg.Items.Add("CWP")
        Else
            CheckBoxCWP.BackColor = Color.Transparent
            CheckBoxCWP.Font = Me.Font
            ComboPosEnreg.Items.Remove("CWP")
        End If
    End Sub
    ''' <summary>
    ''' The only yellow position; adds or removes "GK".
    ''' </summary>
    Private Sub CheckBoxGK_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxGK.CheckedChanged
        If CheckBoxGK.Checked = True Then
            CheckBoxGK.BackColor = Color.Yellow
            CheckBoxGK.Font = New Font("Arial", 9, FontStyle.Bold)
            ComboPosEnreg.Items.Add("GK")
        Else
            CheckBoxGK.BackColor = Color.Transparent
            CheckBoxGK.Font = Me.Font
            ComboPosEnreg.Items.Remove("GK")
        End If
    End Sub
#End Region

#Region "Combos"

    ''' <summary>
    ''' Maps the selected position code to a fixed number and sets whether ComboCotePref can be
    ''' used. Only SB, WB, SMF and WF enable it; every other code disables it.
    ''' </summary>
    Private Sub ComboPosEnreg_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboPosEnreg.SelectedIndexChanged
        ' ComboSelect starts as the list index, which depends on tick order. Each case then
        ' overwrites it with a fixed number that does not depend on where the code sits in the
        ' list.
        Dim ComboSelect As Integer = ComboPosEnreg.SelectedIndex
        Dim MyString As String
        ' SelectedItem is an Object converted to a String. When nothing is selected it is Nothing,
        ' no case matches, and ComboCotePref keeps whatever Enabled state it had before.
        MyString = ComboPosEnreg.SelectedItem
        Select Case MyString
            Case "GK" : ComboSelect = 0 : ComboCotePref.Enabled = False
            Case "SWP", "CWP" : ComboSelect = 2 : ComboCotePref.Enabled = False
            Case "CB" : ComboSelect = 1 : ComboCotePref.Enabled = False
            ' For example, selecting "SB" sets ComboSelect to 16 and turns ComboCotePref on, while
            ' selecting "CB" sets it to 1 and turns it off.
            Case "SB" : ComboSelect = 16 : ComboCotePref.Enabled = True
            Case "DMF" : ComboSelect = 5 : ComboCotePref.Enabled = False
            Case "WB" : ComboSelect = 17 : ComboCotePref.Enabled = True
            Case "CMF" : ComboSelect = 8 : ComboCotePref.Enabled = False
            Case "SMF" : ComboSelect = 18 : ComboCotePref.Enabled = True
            Case "AMF" : ComboSelect = 11 : ComboCotePref.Enabled = False
            Case "WF" : ComboSelect = 19 : ComboCotePref.Enabled = True
            Case "SS" : ComboSelect = 14 : ComboCotePref.Enabled = False
            Case "CF" : ComboSelect = 15 : ComboCotePref.Enabled = False
        End Select
    End Sub
    ''' <summary>
    ''' Colours the combo by list position rather than by its text: the first entry is red, the
    ''' second orange, and any other entry, or no selection (index -1), is white.
    ''' </summary>
    Private Sub ComboFreqBles_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboFreqBles.SelectedIndexChanged
        Dim ComboSelect As Integer = ComboFreqBles.SelectedIndex
        Select Case ComboSelect
            Case 0 : ComboFreqBles.BackColor = Color.Red
            Case 1 : ComboFreqBles.BackColor = Color.Orange
            Case Else : ComboFreqBles.BackColor = Color.White
        End Select
    End Sub
    Private Sub TextBoxCorners_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxCorners.TextChanged
        ' Empty or non-numeric text does not parse and leaves the previous ForeColor.
        Dim TextCorners As Integer
        If Not Integer.TryParse(TextBoxCorners.Text, TextCorners) Then Return
        ' The ranges are inclusive. For example, "12" parses to 12 and falls in 11–15, so the text
        ' turns dark blue. Values of 0 or below, or above 20, match no branch and keep the
        ' previous colour.
        If TextCorners >= 16 And TextCorners <= 20 Then
            TextBoxCorners.ForeColor = Color.Blue
        ElseIf TextCorners >= 11 And TextCorners <= 15 Then
            TextBoxCorners.ForeColor = Color.DarkBlue
        ElseIf TextCorners >= 6 And TextCorners <= 10 Then
            TextBoxCorners.ForeColor = Color.Gray
        ElseIf TextCorners > 0 And TextCorners <= 5 Then
            TextBoxCorners.ForeColor = Color.LightGray
        End If
    End Sub

#End Region

#Region "Functions"

    ''' <summary>
    ''' Picks between two integers by comparing two singles. The comparison is strict, so a tie
    ''' returns ValueMin. For example, SI(80, 75, 3, 1) returns 3, and SI(75, 75, 3, 1) returns 1.
    ''' </summary>
    Function SI(ByVal Moyenne As Single, ByVal Value As Single, ByVal ValueMax As Integer, ByVal ValueMin As Integer) As Integer

        If Moyenne > Value Then
            Return ValueMax
        Else
            Return ValueMin
        End If

    End Function
    ''' <summary>
    ''' Returns the arithmetic mean of the array as a Single by summing the elements and counting
    ''' them in one pass.
    ''' </summary>
    Function MOYENNE(ByVal nb() As Integer) As Single

        ' (*) nb : tableau de valeurs

        ' (*) Déclaration des variables
        Dim count, i As Integer ' Compteurs de valeurs
        ' These locals hold the length, the running sum and the result between the loop and the
        ' final division.
        Dim l As Integer ' longueur du tableau
        Dim b As Single ' Moyenne
        Dim val As Integer ' Somme des valeurs

        ' (*) Initialise les variables
        l = nb.Length ' Extraction de la longueur du tableau
        ' The counters are reset explicitly before the loop starts accumulating.
        val = 0
        count = 0
        i = 0

        ' boucle pour calculer la moyenne
        For i = 0 To l - 1

            ' (*) Tous les champs du tableau sont remplis ?
            If nb(i).ToString() = "" Then
            Else
                ' (*) Oui => calcul de la moyenne
                count += 1
                ' The sum is kept in an Integer, so a total above Integer.MaxValue raises an
                ' overflow exception instead of producing a mean.
                val += nb(i)
            End If

        Next

        ' (*) l'opération du calcul de la moyenne
        b = val / count
        ' The "/" operator above divides in floating point, so for {70, 80, 85} the result is 235
        ' / 3 ≈ 78.33 rather than a truncated 78. Integer.ToString is never empty, so count always
        ' equals the array length. An empty array therefore gives 0 / 0, which is NaN.
        Return (b)

    End Function
    ''' <summary>
    ''' Returns the total of the array as a Single, using the same loop as MOYENNE but without
    ''' dividing. For example, {10, 20, 5} gives 35, and an empty array gives 0.
    ''' </summary>
    Function SOMME(ByVal nb() As Integer) As Single

        ' (*) nb : tableau de valeurs

        ' (*) Déclaration des variables
        Dim i As Integer
        ' The sum is accumulated in an Integer and only converted to Single at the end, so it is
        ' exact until it overflows.
        Dim l As Integer ' Longueur du tableau de valeurs
        Dim som As Single ' Somme
        Dim val As Integer

        ' (*) Initialisation des variables
        l = nb.Length
        ' The sum starts at 0, so an empty array returns 0 rather than failing.
        val = 0
        i = 0

        ' boucle calcule
        For i = 0 To l - 1

            ' The same empty-text test as in MOYENNE; it never skips an element of an Integer
            ' array.
            If nb(i).ToString() = "" Then
            Else
                val += nb(i)
            End If

        Next

        ' (*) Calcul de la somme
        som = val

        ' Converting from Integer to Single is exact up to about 16.7 million, so typical
        ' attribute totals are returned unchanged.
        Return (som)

    End Function
    ''' <summary>
    ''' Averages two integers and rounds the result to an Integer.
    ''' </summary>
    Function Moyenne2(ByVal nb1 As Integer, ByVal nb2 As Integer) As Integer

        ' (*) nb1, nb2 : 2 valeurs à calculer la moyenne

        Dim m As Integer
        ' "/" produces a Double, and storing it in the Integer m rounds half to even. So (3 + 4) /
        ' 2 = 3.5 becomes 4, while (2 + 3) / 2 = 2.5 becomes 2.
        m = (nb1 + nb2) / 2
        Return (m)

    End Function
    Function Moyenne3(ByVal nb1 As Integer, ByVal nb2 As Integer, ByVal nb3 As Integer) As Integer

        ' (*) nb1, nb2, nb3 : 3 valeurs à calculer la moyenne

        Dim m As Integer
        ' Same rounding applies: (1 + 1 + 2) / 3 ≈ 1.33 becomes 1, and (80 + 81 + 82) / 3 = 81
        ' exactly.
        m = (nb1 + nb2 + nb3) / 3
        Return (m)

    End Function
    Function Moyenne4(ByVal nb1 As Integer, ByVal nb2 As Integer, ByVal nb3 As Integer, ByVal nb4 As Integer) As Integer

        ' (*) nb1, nb2, nb3, nb4 : 4 valeurs à calculer la moyenne

        Dim m As Integer
        ' Same rounding applies: (1 + 2 + 3 + 4) / 4 = 2.5 rounds to the even value 2, and (70 +
        ' 80 + 90 + 95) / 4 = 83.75 becomes 84.
        m = (nb1 + nb2 + nb3 + nb4) / 4
        Return (m)

    End Function

#End Region

End Class
