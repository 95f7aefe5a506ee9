' Keeps rating controls consistent and colour-coded as their values change. Most rating handlers
' take the main control's value, lift a paired NumericUpDown to at least that value and set the
' pair's Minimum to it, so the pair cannot sit below the main rating; three handlers instead copy
' the value outright. Each rating control then recolours itself by band: 95–99 red down to 75–79
' GreenYellow, or, for the smaller-scale controls, 8 red and 7 orange. A skin-colour spinner
' paints two text boxes, and check boxes turn red, green or blue when ticked. Apart from the call
' to Afficher_Radar in the NUDJeuEquipe handler, each handler touches only form controls, and
' raising a paired control's Value fires that control's own ValueChanged handler where one is
' shown here.
Partial Public Class BAL_Editor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles NUDEqui. Its value becomes a floor for NumericUpDown11: NumericUpDown11 is raised to
    ''' match when it is lower, and its Minimum is reset to the new value, so it cannot then hold
    ''' less than NUDEqui. Afterwards NUDEqui is shaded by rating band. Most banded handlers below
    ''' repeat this shape, each with its own paired control.
    ''' </summary>
    Private Sub NUDEqui_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDEqui.ValueChanged
        ' Convert.ToInt32 on a Decimal rounds to the nearest integer with ties to even. A
        ' fractional value such as 94.5 therefore becomes 94 and lands in the orange band, not
        ' red.
        Dim var As Integer = Convert.ToInt32(NUDEqui.Value)
        ' Raising the paired Value first keeps it inside its range once Minimum moves up. The
        ' assignment needs var to be no greater than NumericUpDown11's Maximum, or the
        ' NumericUpDown setter throws ArgumentOutOfRangeException. Assigning an equal value
        ' changes nothing and raises no further event.
        If (NumericUpDown11.Value <= var) Then
            NumericUpDown11.Value = var
        End If
        ' Minimum follows var in both directions, but Value does not. With NumericUpDown11 at 85,
        ' lowering NUDEqui from 85 to 70 leaves NumericUpDown11 at 85 with its floor now 70.
        ' Raising NUDEqui to 90 lifts both the value and the floor to 90.
        NumericUpDown11.Minimum = var
        ' The bands are tested from the top with exclusive bounds: 95–99 red, 90–94 orange, 80–89
        ' yellow, 75–79 GreenYellow. For 92, the first test fails because 92 is not above 94, and
        ' the second holds, giving orange. And evaluates both sides, which does no harm for plain
        ' integer comparisons.
        If (var < 100 And var > 94) Then
            NUDEqui.BackColor = Color.Red
        ElseIf (var < 95 And var > 89) Then
            NUDEqui.BackColor = Color.Orange
        ElseIf (var < 90 And var > 79) Then
            NUDEqui.BackColor = Color.Yellow
        ElseIf (var < 80 And var > 74) Then
            NUDEqui.BackColor = Color.GreenYellow
        Else
            ' Any value below the four bands, for instance 74 or 0, falls through to white.
            NUDEqui.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Same floor pairing, between NUDCondPhys and NumericUpDown10. Moving NUDCondPhys to 77 while
    ''' NumericUpDown10 shows 72 lifts NumericUpDown10 to 77, sets its Minimum to 77 and shades
    ''' NUDCondPhys GreenYellow.
    ''' </summary>
    Private Sub NUDCondPhys_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDCondPhys.ValueChanged
        Dim var As Integer = Convert.ToInt32(NUDCondPhys.Value)
        If (NumericUpDown10.Value <= var) Then
            NumericUpDown10.Value = var
        End If
        NumericUpDown10.Minimum = var
        If (var < 100 And var > 94) Then
            NUDCondPhys.BackColor = Color.Red
        ElseIf (var < 95 And var > 89) Then
            NUDCondPhys.BackColor = Color.Orange
        ElseIf (var < 90 And var > 79) Then
            NUDCondPhys.BackColor = Color.Yellow
        ElseIf (var < 80 And var > 74) Then
            NUDCondPhys.BackColor = Color.GreenYellow
        Else
            NUDCondPhys.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' NUDVitMax floors NumericUpDown9. At 88 it pulls a NumericUpDown9 of 85 up to 88 and turns
    ''' yellow. A NumericUpDown9 already at 93 keeps 93 and only gets the new Minimum.
    ''' </summary>
    Private Sub NUDVitMax_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDVitMax.ValueChanged
        Dim var As Integer = Convert.ToInt32(NUDVitMax.Value)
        If (NumericUpDown9.Value <= var) Then
            NumericUpDown9.Value = var
        End If
        NumericUpDown9.Minimum = var
        If (var < 100 And var > 94) Then
            NUDVitMax.BackColor = Color.Red
        ElseIf (var < 95 And var > 89) Then
            NUDVitMax.BackColor = Color.Orange
        ElseIf (var < 90 And var > 79) Then
            NUDVitMax.BackColor = Color.Yellow
        ElseIf (var < 80 And var > 74) Then
            NUDVitMax.BackColor = Color.GreenYellow
        Else
            NUDVitMax.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' NUDAccel drives NumericUpDown8 the same way. A value of 96 is red, and NumericUpDown8 cannot
    ''' afterwards hold less than 96.
    ''' </summary>
    Private Sub NUDAccel_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDAccel.ValueChanged
        Dim var As Integer = Convert.ToInt32(NUDAccel.Value)
        If (NumericUpDown8.Value <= var) Then
            NumericUpDown8.Value = var
        End If
        NumericUpDown8.Minimum = var
        If (var < 100 And var > 94) Then
            NUDAccel.BackColor = Color.Red
        ElseIf (var < 95 And var > 89) Then
            NUDAccel.BackColor = Color.Orange
        ElseIf (var < 90 And var > 79) Then
            NUDAccel.BackColor = Color.Yellow
        ElseIf (var < 80 And var > 74) Then
            NUDAccel.BackColor = Color.GreenYellow
        Else
            NUDAccel.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' NUDReac floors NumericUpDown7. Minimum is reassigned on every change, so the floor always
    ''' equals NUDReac's current value, never the highest value it has had.
    ''' </summary>
    Private Sub NUDReac_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDReac.ValueChanged
        Dim var As Integer = Convert.ToInt32(NUDReac.Value)
        If (NumericUpDown7.Value <= var) Then
            NumericUpDown7.Value = var
        End If
        NumericUpDown7.Minimum = var
        If (var < 100 And var > 94) Then
            NUDReac.BackColor = Color.Red
        ElseIf (var < 95 And var > 89) Then
            NUDReac.BackColor = Color.Orange
        ElseIf (var < 90 And var > 79) Then
            NUDReac.BackColor = Color.Yellow
        ElseIf (var < 80 And var > 74) Then
            NUDReac.BackColor = Color.GreenYellow
        Else
            NUDReac.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Unlike the floor handlers, NUDAgilite copies its value straight into NumericUpDown6 and
    ''' leaves NumericUpDown6.Minimum untouched. NumericUpDown6 therefore follows it down as well as
    ''' up: going from 90 to 60 sets NumericUpDown6 to 60. The copy needs var to lie within
    ''' NumericUpDown6's own Minimum and Maximum, or the setter throws ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub NUDAgilite_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDAgilite.ValueChanged
        Dim var As Integer = Convert.ToInt32(NUDAgilite.Value)
        NumericUpDown6.Value = var
        If (var < 100 And var > 94) Then
            NUDAgilite.BackColor = Color.Red
        ElseIf (var < 95 And var > 89) Then
            NUDAgilite.BackColor = Color.Orange
        ElseIf (var < 90 And var > 79) Then
            NUDAgilite.BackColor = Color.Yellow
        ElseIf (var < 80 And var > 74) Then
            NUDAgilite.BackColor = Color.GreenYellow
        Else
            NUDAgilite.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' NUDPrecDrib pairs with NumericUpDown5. At 80 it is yellow, the lowest value of that band,
    ''' while 79 would be GreenYellow.
    ''' </summary>
    Private Sub NUDPrecDrib_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDPrecDrib.ValueChanged
        Dim var As Integer = Convert.ToInt32(NUDPrecDrib.Value)
        If (NumericUpDown5.Value <= var) Then
            NumericUpDown5.Value = var
        End If
        NumericUpDown5.Minimum = var
        If (var < 100 And var > 94) Then
            NUDPrecDrib.BackColor = Color.Red
        ElseIf (var < 95 And var > 89) Then
            NUDPrecDrib.BackColor = Color.Orange
        ElseIf (var < 90 And var > 79) Then
            NUDPrecDrib.BackColor = Color.Yellow
        ElseIf (var < 80 And var > 74) Then
            NUDPrecDrib.BackColor = Color.GreenYellow
        Else
            NUDPrecDrib.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' NUDVitDrib pairs with NumericUpDown4. Lowering NUDVitDrib lowers only NumericUpDown4's
    ''' Minimum, never its value, so the two can drift apart until NumericUpDown4 is edited.
    ''' </summary>
    Private Sub NUDVitDrib_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDVitDrib.ValueChanged
        Dim var As Integer = Convert.ToInt32(NUDVitDrib.Value)
        If (NumericUpDown4.Value <= var) Then
            NumericUpDown4.Value = var
        End If
        NumericUpDown4.Minimum = var
        If (var < 100 And var > 94) Then
            NUDVitDrib.BackColor = Color.Red
        ElseIf (var < 95 And var > 89) Then
            NUDVitDrib.BackColor = Color.Orange
        ElseIf (var < 90 And var > 79) Then
            NUDVitDrib.BackColor = Color.Yellow
        ElseIf (var < 80 And var > 74) Then
            NUDVitDrib.BackColor = Color.GreenYellow
        Else
            NUDVitDrib.BackColor = Color.White
        End If
    End Sub


    ''' <summary>
    ''' NUDPrecPasCt floors NumericUpDown3. For 75, the lowest coloured value, the GreenYellow
    ''' branch is taken.
    ''' </summary>
    Private Sub NUDPrecPasCt_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDPrecPasCt.ValueChanged
        Dim var As Integer = Convert.ToInt32(NUDPrecPasCt.Value)
        If (NumericUpDown3.Value <= var) Then
            NumericUpDown3.Value = var
        End If
        NumericUpDown3.Minimum = var
        If (var < 100 And var > 94) Then
            NUDPrecPasCt.BackColor = Color.Red
        ElseIf (var < 95 And var > 89) Then
            NUDPrecPasCt.BackColor = Color.Orange
        ElseIf (var < 90 And var > 79) Then
            NUDPrecPasCt.BackColor = Color.Yellow
        ElseIf (var < 80 And var > 74) Then
            NUDPrecPasCt.BackColor = Color.GreenYellow
        Else
            NUDPrecPasCt.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' NUDVitPasCt floors NumericUpDown2. A value of 91 moves a lower NumericUpDown2 up to 91 and
    ''' shades NUDVitPasCt orange.
    ''' </summary>
    Private Sub NUDVitPasCt_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDVitPasCt.ValueChanged
        Dim var As Integer = Convert.ToInt32(NUDVitPasCt.Value)
        If (NumericUpDown2.Value <= var) Then
            NumericUpDown2.Value = var
        End If
        NumericUpDown2.Minimum = var
        If (var < 100 And var > 94) Then
            NUDVitPasCt.BackColor = Color.Red
        ElseIf (var < 95 And var > 89) Then
            NUDVitPasCt.BackColor = Color.Orange
        ElseIf (var < 90 And var > 79) Then
            NUDVitPasCt.BackColor = Color.Yellow
        ElseIf (var < 80 And var > 74) Then
            NUDVitPasCt.BackColor = Color.GreenYellow
        Else
            NUDVitPasCt.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' NUDPrecPasLg floors NumericUpDown1. At 99 the box is red, and NumericUpDown1 must be able to
    ''' hold 99 for the assignment to succeed.
    ''' </summary>
    Private Sub NUDPrecPasLg_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDPrecPasLg.ValueChanged
        Dim var As Integer = Convert.ToInt32(NUDPrecPasLg.Value)
        If (NumericUpDown1.Value <= var) Then
            NumericUpDown1.Value = var
        End If
        NumericUpDown1.Minimum = var
        If (var < 100 And var > 94) Then
            NUDPrecPasLg.BackColor = Color.Red
        ElseIf (var < 95 And var > 89) Then
            NUDPrecPasLg.BackColor = Color.Orange
        ElseIf (var < 90 And var > 79) Then
            NUDPrecPasLg.BackColor = Color.Yellow
        ElseIf (var < 80 And var > 74) Then
            NUDPrecPasLg.BackColor = Color.GreenYellow
        Else
            NUDPrecPasLg.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' NUDVitPasLg floors NumericUpDown104. A value of 83 with NumericUpDown104 at 90 leaves it at
    ''' 90, sets its Minimum to 83 and shades NUDVitPasLg yellow.
    ''' </summary>
    Private Sub NUDVitPasLg_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDVitPasLg.ValueChanged
        Dim var As Integer = Convert.ToInt32(NUDVitPasLg.Value)
        If (NumericUpDown104.Value <= var) Then
            NumericUpDown104.Value = var
        End If
        NumericUpDown104.Minimum = var
        If (var < 100 And var > 94) Then
            NUDVitPasLg.BackColor = Color.Red
        ElseIf (var < 95 And var > 89) Then
            NUDVitPasLg.BackColor = Color.Orange
        ElseIf (var < 90 And var > 79) Then
            NUDVitPasLg.BackColor = Color.Yellow
        ElseIf (var < 80 And var > 74) Then
            NUDVitPasLg.BackColor = Color.GreenYellow
        Else
            NUDVitPasLg.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' NUDPrecTir floors NumericUpDown103. A value of 94 is orange because it misses the red band,
    ''' which starts at 95.
    ''' </summary>
    Private Sub NUDPrecTir_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDPrecTir.ValueChanged
        Dim var As Integer = Convert.ToInt32(NUDPrecTir.Value)
        If (NumericUpDown103.Value <= var) Then
            NumericUpDown103.Value = var
        End If
        NumericUpDown103.Minimum = var
        If (var < 100 And var > 94) Then
            NUDPrecTir.BackColor = Color.Red
        ElseIf (var < 95 And var > 89) Then
            NUDPrecTir.BackColor = Color.Orange
        ElseIf (var < 90 And var > 79) Then
            NUDPrecTir.BackColor = Color.Yellow
        ElseIf (var < 80 And var > 74) Then
            NUDPrecTir.BackColor = Color.GreenYellow
        Else
            NUDPrecTir.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' NUDPuisTir floors NumericUpDown102, lifting it when lower. A value of 89 is yellow, one
    ''' below the orange band.
    ''' </summary>
    Private Sub NUDPuisTir_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDPuisTir.ValueChanged
        Dim var As Integer = Convert.ToInt32(NUDPuisTir.Value)
        If (NumericUpDown102.Value <= var) Then
            NumericUpDown102.Value = var
        End If
        NumericUpDown102.Minimum = var
        If (var < 100 And var > 94) Then
            NUDPuisTir.BackColor = Color.Red
        ElseIf (var < 95 And var > 89) Then
            NUDPuisTir.BackColor = Color.Orange
        ElseIf (var < 90 And var > 79) Then
            NUDPuisTir.BackColor = Color.Yellow
        ElseIf (var < 80 And var > 74) Then
            NUDPuisTir.BackColor = Color.GreenYellow
        Else
            NUDPuisTir.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' NUDTechTir floors NumericUpDown101 with the same banding. A value of 76 gives GreenYellow.
    ''' </summary>
    Private Sub NUDTechTir_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDTechTir.ValueChanged
        Dim var As Integer = Convert.ToInt32(NUDTechTir.Value)
        If (NumericUpDown101.Value <= var) Then
            NumericUpDown101.Value = var
        End If
        NumericUpDown101.Minimum = var
        If (var < 100 And var > 94) Then
            NUDTechTir.BackColor = Color.Red
        ElseIf (var < 95 And var > 89) Then
            NUDTechTir.BackColor = Color.Orange
        ElseIf (var < 90 And var > 79) Then
            NUDTechTir.BackColor = Color.Yellow
        ElseIf (var < 80 And var > 74) Then
            NUDTechTir.BackColor = Color.GreenYellow
        Else
            NUDTechTir.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' NUDPrecCF floors NumericUpDown100. A drop to 50 leaves NumericUpDown100's value alone, sets
    ''' its Minimum to 50 and turns NUDPrecCF white.
    ''' </summary>
    Private Sub NUDPrecCF_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDPrecCF.ValueChanged
        Dim var As Integer = Convert.ToInt32(NUDPrecCF.Value)
        If (NumericUpDown100.Value <= var) Then
            NumericUpDown100.Value = var
        End If
        NumericUpDown100.Minimum = var
        If (var < 100 And var > 94) Then
            NUDPrecCF.BackColor = Color.Red
        ElseIf (var < 95 And var > 89) Then
            NUDPrecCF.BackColor = Color.Orange
        ElseIf (var < 90 And var > 79) Then
            NUDPrecCF.BackColor = Color.Yellow
        ElseIf (var < 80 And var > 74) Then
            NUDPrecCF.BackColor = Color.GreenYellow
        Else
            NUDPrecCF.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' NUDEffet floors NumericUpDown99. At 95, the first value of the red band, the box turns red.
    ''' </summary>
    Private Sub NUDEffet_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDEffet.ValueChanged
        Dim var As Integer = Convert.ToInt32(NUDEffet.Value)
        If (NumericUpDown99.Value <= var) Then
            NumericUpDown99.Value = var
        End If
        NumericUpDown99.Minimum = var
        If (var < 100 And var > 94) Then
            NUDEffet.BackColor = Color.Red
        ElseIf (var < 95 And var > 89) Then
            NUDEffet.BackColor = Color.Orange
        ElseIf (var < 90 And var > 79) Then
            NUDEffet.BackColor = Color.Yellow
        ElseIf (var < 80 And var > 74) Then
            NUDEffet.BackColor = Color.GreenYellow
        Else
            NUDEffet.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' NUDTete floors NumericUpDown98. A value of 81 falls in the yellow band.
    ''' </summary>
    Private Sub NUDTete_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDTete.ValueChanged
        Dim var As Integer = Convert.ToInt32(NUDTete.Value)
        If (NumericUpDown98.Value <= var) Then
            NumericUpDown98.Value = var
        End If
        NumericUpDown98.Minimum = var
        If (var < 100 And var > 94) Then
            NUDTete.BackColor = Color.Red
        ElseIf (var < 95 And var > 89) Then
            NUDTete.BackColor = Color.Orange
        ElseIf (var < 90 And var > 79) Then
            NUDTete.BackColor = Color.Yellow
        ElseIf (var < 80 And var > 74) Then
            NUDTete.BackColor = Color.GreenYellow
        Else
            NUDTete.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' NUDDetente floors NumericUpDown97. A value of 90 is the lowest that gives orange.
    ''' </summary>
    Private Sub NUDDetente_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDDetente.ValueChanged
        Dim var As Integer = Convert.ToInt32(NUDDetente.Value)
        If (NumericUpDown97.Value <= var) Then
            NumericUpDown97.Value = var
        End If
        NumericUpDown97.Minimum = var
        If (var < 100 And var > 94) Then
            NUDDetente.BackColor = Color.Red
        ElseIf (var < 95 And var > 89) Then
            NUDDetente.BackColor = Color.Orange
        ElseIf (var < 90 And var > 79) Then
            NUDDetente.BackColor = Color.Yellow
        ElseIf (var < 80 And var > 74) Then
            NUDDetente.BackColor = Color.GreenYellow
        Else
            NUDDetente.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' NUDTech floors NumericUpDown96. At 78 it is GreenYellow, and NumericUpDown96 gains a Minimum
    ''' of 78.
    ''' </summary>
    Private Sub NUDTech_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDTech.ValueChanged
        Dim var As Integer = Convert.ToInt32(NUDTech.Value)
        If (NumericUpDown96.Value <= var) Then
            NumericUpDown96.Value = var
        End If
        NumericUpDown96.Minimum = var
        If (var < 100 And var > 94) Then
            NUDTech.BackColor = Color.Red
        ElseIf (var < 95 And var > 89) Then
            NUDTech.BackColor = Color.Orange
        ElseIf (var < 90 And var > 79) Then
            NUDTech.BackColor = Color.Yellow
        ElseIf (var < 80 And var > 74) Then
            NUDTech.BackColor = Color.GreenYellow
        Else
            NUDTech.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Like NUDAgilite, NUDAgres overwrites NumericUpDown95 with its own value instead of setting a
    ''' floor. NumericUpDown95 mirrors it in both directions, so its Minimum and Maximum must admit
    ''' every NUDAgres value.
    ''' </summary>
    Private Sub NUDAgres_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDAgres.ValueChanged
        Dim var As Integer = Convert.ToInt32(NUDAgres.Value)
        NumericUpDown95.Value = var
        If (var < 100 And var > 94) Then
            NUDAgres.BackColor = Color.Red
        ElseIf (var < 95 And var > 89) Then
            NUDAgres.BackColor = Color.Orange
        ElseIf (var < 90 And var > 79) Then
            NUDAgres.BackColor = Color.Yellow
        ElseIf (var < 80 And var > 74) Then
            NUDAgres.BackColor = Color.GreenYellow
        Else
            NUDAgres.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' NUDMental likewise mirrors into NumericUpDown94 without touching its Minimum. A value of 97
    ''' is copied as 97 and shades NUDMental red.
    ''' </summary>
    Private Sub NUDMental_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDMental.ValueChanged
        Dim var As Integer = Convert.ToInt32(NUDMental.Value)
        NumericUpDown94.Value = var
        If (var < 100 And var > 94) Then
            NUDMental.BackColor = Color.Red
        ElseIf (var < 95 And var > 89) Then
            NUDMental.BackColor = Color.Orange
        ElseIf (var < 90 And var > 79) Then
            NUDMental.BackColor = Color.Yellow
        ElseIf (var < 80 And var > 74) Then
            NUDMental.BackColor = Color.GreenYellow
        Else
            NUDMental.BackColor = Color.White
        End If
    End Sub


    ''' <summary>
    ''' NUDTechGB floors NumericUpDown93 and shades itself. A value of 86 lifts a lower
    ''' NumericUpDown93 to 86 and gives yellow.
    ''' </summary>
    Private Sub NUDTechGB_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDTechGB.ValueChanged
        Dim var As Integer = Convert.ToInt32(NUDTechGB.Value)
        If (NumericUpDown93.Value <= var) Then
            NumericUpDown93.Value = var
        End If
        NumericUpDown93.Minimum = var
        If (var < 100 And var > 94) Then
            NUDTechGB.BackColor = Color.Red
        ElseIf (var < 95 And var > 89) Then
            NUDTechGB.BackColor = Color.Orange
        ElseIf (var < 90 And var > 79) Then
            NUDTechGB.BackColor = Color.Yellow
        ElseIf (var < 80 And var > 74) Then
            NUDTechGB.BackColor = Color.GreenYellow
        Else
            NUDTechGB.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Same floor pairing as NUDEqui, with NumericUpDown92. It shares the rating bands of the other
    ''' attributes and also recolours Label553.
    ''' </summary>
    Private Sub NUDJeuEquipe_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDJeuEquipe.ValueChanged
        Dim var As Integer = Convert.ToInt32(NUDJeuEquipe.Value)
        If (NumericUpDown92.Value <= var) Then
            NumericUpDown92.Value = var
        End If
        NumericUpDown92.Minimum = var
        ' Label553 gets the same colour as NUDJeuEquipe in every branch, so the two always show
        ' the same band.
        If (var < 100 And var > 94) Then
            NUDJeuEquipe.BackColor = Color.Red
            Label553.BackColor = Color.Red
        ElseIf (var < 95 And var > 89) Then
            NUDJeuEquipe.BackColor = Color.Orange
            Label553.BackColor = Color.Orange
        ElseIf (var < 90 And var > 79) Then
            NUDJeuEquipe.BackColor = Color.Yellow
            Label553.BackColor = Color.Yellow
        ElseIf (var < 80 And var > 74) Then
            NUDJeuEquipe.BackColor = Color.GreenYellow
            Label553.BackColor = Color.GreenYellow
        Else
            NUDJeuEquipe.BackColor = Color.White
            Label553.BackColor = Color.White
        End If
        ' Afficher_Radar runs after the floor and colours are updated, on every change to
        ' NUDJeuEquipe, including changes made from code. No other handler here calls it.
        Afficher_Radar()
    End Sub


    ''' <summary>
    ''' NumericUpDown106 colours itself by exact value: 8 red, 7 orange, anything else white. This
    ''' handler also fires when NUDEndu lifts NumericUpDown106, so the lifted value is recoloured at
    ''' once.
    ''' </summary>
    Private Sub NumericUpDown106_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown106.ValueChanged
        Dim var As Integer = Convert.ToInt32(NumericUpDown106.Value)

        If (var = 8) Then
            NumericUpDown106.BackColor = Color.Red
        ElseIf (var = 7) Then
            NumericUpDown106.BackColor = Color.Orange
        Else
            NumericUpDown106.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' NumericUpDown105 uses the same exact-value colouring. It is also reached when NUDPrecPiedFai
    ''' raises it.
    ''' </summary>
    Private Sub NumericUpDown105_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown105.ValueChanged
        Dim var As Integer = Convert.ToInt32(NumericUpDown105.Value)

        If (var = 8) Then
            NumericUpDown105.BackColor = Color.Red
        ElseIf (var = 7) Then
            NumericUpDown105.BackColor = Color.Orange
        Else
            NumericUpDown105.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' NumericUpDown107 colours itself the same way. NUDFrPiedFai is the handler that raises it
    ''' from code.
    ''' </summary>
    Private Sub NumericUpDown107_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown107.ValueChanged
        Dim var As Integer = Convert.ToInt32(NumericUpDown107.Value)

        If (var = 8) Then
            NumericUpDown107.BackColor = Color.Red
        ElseIf (var = 7) Then
            NumericUpDown107.BackColor = Color.Orange
        Else
            NumericUpDown107.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Maps NUDSkinColor's integer to a colour painted on both TextBoxSkinColor and
    ''' TextBoxSkinColor2, so the two boxes always match.
    ''' </summary>
    Private Sub NUDSkinColor_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDSkinColor.ValueChanged
        Dim var As Integer = Convert.ToInt32(NUDSkinColor.Value)

        ' Cases 1 to 6 each pick a fixed colour; for 4, both boxes become Chocolate.
        Select Case var
            Case 1
                TextBoxSkinColor.BackColor = Color.MistyRose
                TextBoxSkinColor2.BackColor = Color.MistyRose
            Case 2
                TextBoxSkinColor.BackColor = Color.Khaki
                TextBoxSkinColor2.BackColor = Color.Khaki
            Case 3
                TextBoxSkinColor.BackColor = Color.HotPink
                TextBoxSkinColor2.BackColor = Color.HotPink
            Case 4
                TextBoxSkinColor.BackColor = Color.Chocolate
                TextBoxSkinColor2.BackColor = Color.Chocolate
            Case 5
                TextBoxSkinColor.BackColor = Color.SaddleBrown
                TextBoxSkinColor2.BackColor = Color.SaddleBrown
            Case 6
                TextBoxSkinColor.BackColor = Color.Black
                TextBoxSkinColor2.BackColor = Color.Black
            ' Any other value, such as 0 or 7, resets both boxes to the system Control colour,
            ' looked up by name.
            Case Else
                TextBoxSkinColor.BackColor = Color.FromName("Control")
                TextBoxSkinColor2.BackColor = Color.FromName("Control")
        End Select

    End Sub

    ''' <summary>
    ''' NUDEndu floors NumericUpDown106 like the rating handlers above but colours by exact value.
    ''' Set NUDEndu to 7 while NumericUpDown106 is 6, and NumericUpDown106 is lifted to 7. Its own
    ''' handler then paints it orange, and NUDEndu is painted orange here.
    ''' </summary>
    Private Sub NUDEndu_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDEndu.ValueChanged
        Dim var As Integer = Convert.ToInt32(NUDEndu.Value)
        If (NumericUpDown106.Value <= var) Then
            NumericUpDown106.Value = var
        End If
        NumericUpDown106.Minimum = var
        ' Only 8 and 7 are tested, by equality, on the rounded value. A fractional value that
        ' Convert.ToInt32 rounds to 8, such as 7.6, still counts as 8.
        If (var = 8) Then
            NUDEndu.BackColor = Color.Red
        ElseIf (var = 7) Then
            NUDEndu.BackColor = Color.Orange
        Else
            NUDEndu.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' NUDPrecPiedFai floors NumericUpDown105. Raising it to 8 makes both controls red,
    ''' NumericUpDown105 through its own handler.
    ''' </summary>
    Private Sub NUDPrecPiedFai_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDPrecPiedFai.ValueChanged
        Dim var As Integer = Convert.ToInt32(NUDPrecPiedFai.Value)
        If (NumericUpDown105.Value <= var) Then
            NumericUpDown105.Value = var
        End If
        NumericUpDown105.Minimum = var
        If (var = 8) Then
            NUDPrecPiedFai.BackColor = Color.Red
        ElseIf (var = 7) Then
            NUDPrecPiedFai.BackColor = Color.Orange
        Else
            NUDPrecPiedFai.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' NUDFrPiedFai floors NumericUpDown107. Lowering it to 5 leaves NumericUpDown107's value,
    ''' lowers its Minimum to 5 and turns NUDFrPiedFai white.
    ''' </summary>
    Private Sub NUDFrPiedFai_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDFrPiedFai.ValueChanged
        Dim var As Integer = Convert.ToInt32(NUDFrPiedFai.Value)
        If (NumericUpDown107.Value <= var) Then
            NumericUpDown107.Value = var
        End If
        NumericUpDown107.Minimum = var
        If (var = 8) Then
            NUDFrPiedFai.BackColor = Color.Red
        ElseIf (var = 7) Then
            NUDFrPiedFai.BackColor = Color.Orange
        Else
            NUDFrPiedFai.BackColor = Color.White
        End If
    End Sub

    Private Sub NumericUpDown26_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown26.ValueChanged

    End Sub

    Private Sub NumericUpDown25_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown25.ValueChanged

    End Sub

    Private Sub NumericUpDown24_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown24.ValueChanged

    End Sub

    Private Sub NumericUpDown23_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown23.ValueChanged

    End Sub

    Private Sub NumericUpDown22_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown22.ValueChanged

    End Sub

    Private Sub NumericUpDown21_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown21.ValueChanged

    End Sub

    Private Sub NumericUpDown20_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown20.ValueChanged

    End Sub

    Private Sub NumericUpDown18_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown18.ValueChanged

    End Sub

    Private Sub NumericUpDown17_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown17.ValueChanged

    End Sub

    Private Sub NumericUpDown16_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown16.ValueChanged

    End Sub

    Private Sub NumericUpDown15_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown15.ValueChanged

    End Sub

    Private Sub NumericUpDown14_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown14.ValueChanged

    End Sub

    Private Sub NumericUpDown91_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown91.ValueChanged

    End Sub

    Private Sub NumericUpDown90_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown90.ValueChanged

    End Sub

    Private Sub NumericUpDown89_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown89.ValueChanged

    End Sub

    Private Sub NumericUpDown88_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown88.ValueChanged

    End Sub

    Private Sub NumericUpDown87_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown87.ValueChanged

    End Sub

    Private Sub NumericUpDown86_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown86.ValueChanged

    End Sub

    Private Sub NumericUpDown85_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown85.ValueChanged

    End Sub

    Private Sub NumericUpDown84_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown84.ValueChanged

    End Sub

    Private Sub NumericUpDown83_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown83.ValueChanged

    End Sub

    Private Sub NumericUpDown79_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown79.ValueChanged

    End Sub

    ''' <summary>
    ''' CheckBoxCF, CheckBoxSS and CheckBoxWF turn red when ticked.
    ''' </summary>
    Private Sub CheckBoxCF_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCF.CheckedChanged
        If (CheckBoxCF.Checked = True) Then
            CheckBoxCF.BackColor = Color.Red
        Else
            ' Transparent lets the parent's background show through once the box is cleared.
            CheckBoxCF.BackColor = Color.Transparent
        End If
    End Sub

    Private Sub CheckBoxSS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxSS.CheckedChanged
        If (CheckBoxSS.Checked = True) Then
            CheckBoxSS.BackColor = Color.Red
        Else
            CheckBoxSS.BackColor = Color.Transparent
        End If
    End Sub

    Private Sub CheckBoxWF_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxWF.CheckedChanged
        If (CheckBoxWF.Checked = True) Then
            CheckBoxWF.BackColor = Color.Red
        Else
            CheckBoxWF.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' CheckBoxAMF belongs to the group that shows green when ticked, along with CheckBoxSMF,
    ''' CheckBoxCMF, CheckBoxWB and CheckBoxDMF.
    ''' </summary>
    Private Sub CheckBoxAMF_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxAMF.CheckedChanged
        If (CheckBoxAMF.Checked = True) Then
            CheckBoxAMF.BackColor = Color.Green
        Else
            CheckBoxAMF.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' CheckBoxSMF is green when ticked and Transparent when cleared; no other control is affected.
    ''' </summary>
    Private Sub CheckBoxSMF_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxSMF.CheckedChanged
        If (CheckBoxSMF.Checked = True) Then
            CheckBoxSMF.BackColor = Color.Green
        Else
            CheckBoxSMF.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' CheckBoxCMF uses the same green-or-Transparent toggle.
    ''' </summary>
    Private Sub CheckBoxCMF_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCMF.CheckedChanged
        If (CheckBoxCMF.Checked = True) Then
            CheckBoxCMF.BackColor = Color.Green
        Else
            CheckBoxCMF.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' CheckBoxWB follows the green pattern; only its own background changes.
    ''' </summary>
    Private Sub CheckBoxWB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxWB.CheckedChanged
        If (CheckBoxWB.Checked = True) Then
            CheckBoxWB.BackColor = Color.Green
        Else
            CheckBoxWB.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' CheckBoxDMF completes the green group with the same toggle.
    ''' </summary>
    Private Sub CheckBoxDMF_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxDMF.CheckedChanged
        If (CheckBoxDMF.Checked = True) Then
            CheckBoxDMF.BackColor = Color.Green
        Else
            CheckBoxDMF.BackColor = Color.Transparent
        End If
    End Sub


    ''' <summary>
    ''' CheckBoxSB starts the blue group, with CheckBoxCB and CheckBoxCWP. The colour is the only
    ''' effect of ticking.
    ''' </summary>
    Private Sub CheckBoxSB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxSB.CheckedChanged
        If (CheckBoxSB.Checked = True) Then
            CheckBoxSB.BackColor = Color.Blue
        Else
            CheckBoxSB.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' CheckBoxCB is blue when ticked and Transparent when cleared.
    ''' </summary>
    Private Sub CheckBoxCB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCB.CheckedChanged
        If (CheckBoxCB.Checked = True) Then
            CheckBoxCB.BackColor = Color.Blue
        Else
            CheckBoxCB.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' CheckBoxCWP uses the same blue-or-Transparent toggle as CheckBoxSB and CheckBoxCB.
    ''' </summary>
    Private Sub CheckBoxCWP_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCWP.CheckedChanged
        If (CheckBoxCWP.Checked = True) Then
            CheckBoxCWP.BackColor = Color.Blue
        Else
            CheckBoxCWP.BackColor = Color.Transparent
        End If
    End Sub

End Class
