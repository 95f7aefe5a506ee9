' Fills the form's goalkeeper stat controls from the numbers typed into its attribute text boxes,
' all in one pass inside ConvertFMtoPESGK. Each NumericUpDown gets a base of 51 (31 for the three
' stats that add three attributes), plus a weighted sum of attribute boxes, plus four SI terms.
' Each SI term receives the MOYENNE of that stat's own array, with thresholds 14.49, 15.49, 16.49
' and 17.49, and the total is rounded to a whole number. The method reads only text boxes and
' writes only NumericUpDown controls, so no stat depends on another and the order of the blocks
' does not change any result.
Partial Public Class FMtoPES
    Inherits System.Windows.Forms.Form

#Region "GARDIENS"
    ''' <summary>
    ''' Every text box read here must hold a number, since the array initialisers and CInt convert
    ''' Text implicitly. Blank or non-numeric text throws, which stops the method part way with
    ''' earlier controls already updated. Assigning a value outside a NumericUpDown's Minimum and
    ''' Maximum also throws.
    ''' </summary>
    Private Sub ConvertFMtoPESGK()

        ' Each stat's array is used only for the MOYENNE calls, while the main term reads the same
        ' text boxes again, so changing a formula means updating both the array and the term.
        Dim tableauFin() As Integer = {TextBoxFinishing.Text, TextBoxOffTheBall.Text, TextBoxTechnique.Text}
        ' Worked example: Finishing, Off The Ball and Technique at 10 each give 31 + 30 = 61
        ' before the SI terms. Math.Round with 0 digits uses .NET's default rule, which sends
        ' halves to the even neighbour, so 72.5 becomes 72.
        NUDAttaque.Value = Math.Round(31 + CInt(TextBoxFinishing.Text) + CInt(TextBoxOffTheBall.Text) + CInt(TextBoxTechnique.Text) + SI(MOYENNE(tableauFin), 14.49, 2, 0) + SI(MOYENNE(tableauFin), 15.49, 2, 0) + SI(MOYENNE(tableauFin), 16.49, 2, 0) + SI(MOYENNE(tableauFin), 17.49, 2, 0), 0)

        Dim tableauDef() As Integer = {TextBoxAerialAbility.Text, TextBoxCommandofAera.Text, TextBoxCommunication.Text, TextBoxHandling.Text, TextBoxOneonOnes.Text, TextBoxReflexes.Text, TextBoxRushingOut.Text, TextBoxThrowing.Text, TextBoxPositionning.Text}
        ' Nine goalkeeping attributes are summed and divided by 4.5, which equals twice their mean
        ' and matches the factor 2 of the single-input stats. For example, nine values of 9 give
        ' 81 / 4.5 = 18, so 69 before the SI terms.
        NUDDefense.Value = Math.Round(51 + (SOMME(tableauDef) / 4.5) + SI(MOYENNE(tableauDef), 14.49, 2, 0) + SI(MOYENNE(tableauDef), 15.49, 2, 0) + SI(MOYENNE(tableauDef), 16.49, 2, 0) + SI(MOYENNE(tableauDef), 17.49, 2, 0), 0)

        Dim tableauEqui() As Integer = {TextBoxBalance.Text, TextBoxStrength.Text}
        ' The weights 1.2 and 0.8 add up to 2, so equal inputs land where a single doubled
        ' attribute would. Balance 10 and Strength 15 give 51 + 12 + 12 = 75 before the SI terms.
        NUDEqui.Value = Math.Round(51 + (CInt(TextBoxBalance.Text) * 1.2) + (CInt(TextBoxStrength.Text) * 0.8) + SI(MOYENNE(tableauEqui), 14.49, 2, 0) + SI(MOYENNE(tableauEqui), 15.49, 2, 0) + SI(MOYENNE(tableauEqui), 16.49, 2, 0) + SI(MOYENNE(tableauEqui), 17.49, 2, 0), 0)

        Dim tableauCondPhys() As Integer = {TextBoxStamina.Text}
        ' This is the single-input pattern repeated below: 51 plus twice the attribute, with an
        ' array holding just that one value. Stamina 12 gives 75 before the SI terms.
        NUDCondPhys.Value = Math.Round(51 + (CInt(TextBoxStamina.Text) * 2) + SI(MOYENNE(tableauCondPhys), 14.49, 2, 0) + SI(MOYENNE(tableauCondPhys), 15.49, 2, 0) + SI(MOYENNE(tableauCondPhys), 16.49, 2, 0) + SI(MOYENNE(tableauCondPhys), 17.49, 2, 0), 0)

        Dim tableauVitMax() As Integer = {TextBoxPace.Text}
        NUDVitMax.Value = Math.Round(51 + (CInt(TextBoxPace.Text) * 2) + SI(MOYENNE(tableauVitMax), 14.49, 2, 0) + SI(MOYENNE(tableauVitMax), 15.49, 2, 0) + SI(MOYENNE(tableauVitMax), 16.49, 2, 0) + SI(MOYENNE(tableauVitMax), 17.49, 2, 0), 0)

        Dim tableauAcceler() As Integer = {TextBoxAcceleration.Text}
        NUDAccel.Value = Math.Round(51 + (CInt(TextBoxAcceleration.Text) * 2) + SI(MOYENNE(tableauAcceler), 14.49, 2, 0) + SI(MOYENNE(tableauAcceler), 15.49, 2, 0) + SI(MOYENNE(tableauAcceler), 16.49, 2, 0) + SI(MOYENNE(tableauAcceler), 17.49, 2, 0), 0)

        ' The four SI terms look at the average of Anticipation and Decisions, as in the other
        ' formulas.
        Dim tableauReac() As Integer = {TextBoxAnticipation.Text, TextBoxDecisions.Text}
        ' Anticipation counts three times as much as Decisions here. Anticipation 14 and Decisions
        ' 10 give 51 + 21 + 5 = 77 before the SI terms.
        NUDReac.Value = Math.Round(51 + (CInt(TextBoxAnticipation.Text) * 1.5) + (CInt(TextBoxDecisions.Text) * 0.5) + SI(MOYENNE(tableauReac), 14.49, 2, 0) + SI(MOYENNE(tableauReac), 15.49, 2, 0) + SI(MOYENNE(tableauReac), 16.49, 2, 0) + SI(MOYENNE(tableauReac), 17.49, 2, 0), 0)

        Dim tableauAgilité() As Integer = {TextBoxAgility.Text}
        NUDAgilite.Value = Math.Round(51 + (CInt(TextBoxAgility.Text) * 2) + SI(MOYENNE(tableauAgilité), 14.49, 2, 0) + SI(MOYENNE(tableauAgilité), 15.49, 2, 0) + SI(MOYENNE(tableauAgilité), 16.49, 2, 0) + SI(MOYENNE(tableauAgilité), 17.49, 2, 0), 0)

        Dim tableauPrecDrib() As Integer = {TextBoxDribbling.Text}
        NUDPrecDrib.Value = Math.Round(51 + (CInt(TextBoxDribbling.Text) * 2) + SI(MOYENNE(tableauPrecDrib), 14.49, 2, 0) + SI(MOYENNE(tableauPrecDrib), 15.49, 2, 0) + SI(MOYENNE(tableauPrecDrib), 16.49, 2, 0) + SI(MOYENNE(tableauPrecDrib), 17.49, 2, 0), 0)

        Dim tableauVitDrib() As Integer = {TextBoxDribbling.Text, TextBoxFirstTouch.Text}
        ' Dribbling and First Touch each enter at weight 1, which again adds up to the factor 2 of
        ' the single-input stats.
        NUDVitDrib.Value = Math.Round(51 + CInt(TextBoxDribbling.Text) + CInt(TextBoxFirstTouch.Text) + SI(MOYENNE(tableauVitDrib), 14.49, 2, 0) + SI(MOYENNE(tableauVitDrib), 15.49, 2, 0) + SI(MOYENNE(tableauVitDrib), 16.49, 2, 0) + SI(MOYENNE(tableauVitDrib), 17.49, 2, 0), 0)

        Dim tableauPrecPassCourt() As Integer = {TextBoxPassing.Text}
        NUDPrecPasCt.Value = Math.Round(51 + (CInt(TextBoxPassing.Text) * 2) + SI(MOYENNE(tableauPrecPassCourt), 14.49, 2, 0) + SI(MOYENNE(tableauPrecPassCourt), 15.49, 2, 0) + SI(MOYENNE(tableauPrecPassCourt), 16.49, 2, 0) + SI(MOYENNE(tableauPrecPassCourt), 17.49, 2, 0), 0)

        Dim tableauVitPassCourt() As Integer = {TextBoxPassing.Text, TextBoxFirstTouch.Text}
        NUDVitPasCt.Value = Math.Round(51 + CInt(TextBoxPassing.Text) + CInt(TextBoxFirstTouch.Text) + SI(MOYENNE(tableauVitPassCourt), 14.49, 2, 0) + SI(MOYENNE(tableauVitPassCourt), 15.49, 2, 0) + SI(MOYENNE(tableauVitPassCourt), 16.49, 2, 0) + SI(MOYENNE(tableauVitPassCourt), 17.49, 2, 0), 0)

        Dim tableauPrecPassLong() As Integer = {TextBoxPassing.Text, TextBoxTechnique.Text}
        NUDPrecPasLg.Value = Math.Round(51 + (CInt(TextBoxPassing.Text) * 1.2) + (CInt(TextBoxTechnique.Text) * 0.8) + SI(MOYENNE(tableauPrecPassLong), 14.49, 2, 0) + SI(MOYENNE(tableauPrecPassLong), 15.49, 2, 0) + SI(MOYENNE(tableauPrecPassLong), 16.49, 2, 0) + SI(MOYENNE(tableauPrecPassLong), 17.49, 2, 0), 0)

        Dim tableauVitPassLong() As Integer = {TextBoxPassing.Text, TextBoxTechnique.Text, TextBoxFirstTouch.Text}
        ' The three weights 1.2, 0.8 and 1 add up to 3, so the base drops to 31 as in the attack
        ' and mental stats. Passing, Technique and First Touch at 10 give 31 + 12 + 8 + 10 = 61.
        NUDVitPasLg.Value = Math.Round(31 + (CInt(TextBoxPassing.Text) * 1.2) + (CInt(TextBoxTechnique.Text) * 0.8) + CInt(TextBoxFirstTouch.Text) + SI(MOYENNE(tableauVitPassLong), 14.49, 2, 0) + SI(MOYENNE(tableauVitPassLong), 15.49, 2, 0) + SI(MOYENNE(tableauVitPassLong), 16.49, 2, 0) + SI(MOYENNE(tableauVitPassLong), 17.49, 2, 0), 0)

        Dim tableauPrecTir() As Integer = {TextBoxFinishing.Text, TextBoxTechnique.Text}
        ' The shot technique stat further down uses the same two inputs and the same formula, so
        ' both controls always receive equal values.
        NUDPrecTir.Value = Math.Round(51 + CInt(TextBoxFinishing.Text) + CInt(TextBoxTechnique.Text) + SI(MOYENNE(tableauPrecTir), 14.49, 2, 0) + SI(MOYENNE(tableauPrecTir), 15.49, 2, 0) + SI(MOYENNE(tableauPrecTir), 16.49, 2, 0) + SI(MOYENNE(tableauPrecTir), 17.49, 2, 0), 0)


        Dim tableauPuisTir() As Integer = {TextBoxKicking.Text}
        NUDPuisTir.Value = Math.Round(51 + (CInt(TextBoxKicking.Text) * 2) + SI(MOYENNE(tableauPuisTir), 14.49, 2, 0) + SI(MOYENNE(tableauPuisTir), 15.49, 2, 0) + SI(MOYENNE(tableauPuisTir), 16.49, 2, 0) + SI(MOYENNE(tableauPuisTir), 17.49, 2, 0), 0)

        Dim tableauTechTir() As Integer = {TextBoxFinishing.Text, TextBoxTechnique.Text}
        NUDTechTir.Value = Math.Round(51 + CInt(TextBoxFinishing.Text) + CInt(TextBoxTechnique.Text) + SI(MOYENNE(tableauTechTir), 14.49, 2, 0) + SI(MOYENNE(tableauTechTir), 15.49, 2, 0) + SI(MOYENNE(tableauTechTir), 16.49, 2, 0) + SI(MOYENNE(tableauTechTir), 17.49, 2, 0), 0)

        Dim tableauPrecCF() As Integer = {TextBoxFK.Text}
        NUDPrecCF.Value = Math.Round(51 + (CInt(TextBoxFK.Text) * 2) + SI(MOYENNE(tableauPrecCF), 14.49, 2, 0) + SI(MOYENNE(tableauPrecCF), 15.49, 2, 0) + SI(MOYENNE(tableauPrecCF), 16.49, 2, 0) + SI(MOYENNE(tableauPrecCF), 17.49, 2, 0), 0)

        Dim tableauEffet() As Integer = {TextBoxCrossing.Text, TextBoxFK.Text}
        NUDEffet.Value = Math.Round(51 + CInt(TextBoxCrossing.Text) + CInt(TextBoxFK.Text) + SI(MOYENNE(tableauEffet), 14.49, 2, 0) + SI(MOYENNE(tableauEffet), 15.49, 2, 0) + SI(MOYENNE(tableauEffet), 16.49, 2, 0) + SI(MOYENNE(tableauEffet), 17.49, 2, 0), 0)

        Dim tableauTTete() As Integer = {TextBoxHeading.Text}
        NUDTete.Value = Math.Round(51 + (CInt(TextBoxHeading.Text) * 2) + SI(MOYENNE(tableauTTete), 14.49, 2, 0) + SI(MOYENNE(tableauTTete), 15.49, 2, 0) + SI(MOYENNE(tableauTTete), 16.49, 2, 0) + SI(MOYENNE(tableauTTete), 17.49, 2, 0), 0)

        Dim tableauDetente() As Integer = {TextBoxJumping.Text}
        NUDDetente.Value = Math.Round(51 + (CInt(TextBoxJumping.Text) * 2) + SI(MOYENNE(tableauDetente), 14.49, 2, 0) + SI(MOYENNE(tableauDetente), 15.49, 2, 0) + SI(MOYENNE(tableauDetente), 16.49, 2, 0) + SI(MOYENNE(tableauDetente), 17.49, 2, 0), 0)

        Dim tableauTech() As Integer = {TextBoxTechnique.Text}
        NUDTech.Value = Math.Round(51 + (CInt(TextBoxTechnique.Text) * 2) + SI(MOYENNE(tableauTech), 14.49, 2, 0) + SI(MOYENNE(tableauTech), 15.49, 2, 0) + SI(MOYENNE(tableauTech), 16.49, 2, 0) + SI(MOYENNE(tableauTech), 17.49, 2, 0), 0)

        Dim tableauAgres() As Integer = {TextBoxAggression.Text}
        NUDAgres.Value = Math.Round(51 + (CInt(TextBoxAggression.Text) * 2) + SI(MOYENNE(tableauAgres), 14.49, 2, 0) + SI(MOYENNE(tableauAgres), 15.49, 2, 0) + SI(MOYENNE(tableauAgres), 16.49, 2, 0) + SI(MOYENNE(tableauAgres), 17.49, 2, 0), 0)

        Dim tableauMental() As Integer = {TextBoxDetermination.Text, TextBoxBravery.Text, TextBoxWorkRate.Text}
        ' Determination, Bravery and Work Rate at 12 each give 31 + 36 = 67 before the SI terms.
        NUDMental.Value = Math.Round(31 + CInt(TextBoxDetermination.Text) + CInt(TextBoxBravery.Text) + CInt(TextBoxWorkRate.Text) + SI(MOYENNE(tableauMental), 14.49, 2, 0) + SI(MOYENNE(tableauMental), 15.49, 2, 0) + SI(MOYENNE(tableauMental), 16.49, 2, 0) + SI(MOYENNE(tableauMental), 17.49, 2, 0), 0)

        Dim tableauTechGB() As Integer = {TextBoxAerialAbility.Text, TextBoxCommandofAera.Text, TextBoxCommunication.Text, TextBoxHandling.Text, TextBoxOneonOnes.Text, TextBoxReflexes.Text, TextBoxRushingOut.Text, TextBoxThrowing.Text}
        ' This uses the defence stat's boxes except Positionning, with divisor 4 for eight values,
        ' so the term is again twice their mean. Eight values of 10 give 80 / 4 = 20, so 71 before
        ' the SI terms.
        NUDTechGB.Value = Math.Round(51 + (SOMME(tableauTechGB) / 4) + SI(MOYENNE(tableauTechGB), 14.49, 2, 0) + SI(MOYENNE(tableauTechGB), 15.49, 2, 0) + SI(MOYENNE(tableauTechGB), 16.49, 2, 0) + SI(MOYENNE(tableauTechGB), 17.49, 2, 0), 0)

        Dim tableauTEam() As Integer = {TextBoxTeamwork.Text}
        ' Because no stat reads another control's result, a new stat can be added in the same
        ' array-plus-formula form without reordering the existing blocks.
        NUDJeuEquipe.Value = Math.Round(51 + (CInt(TextBoxTeamwork.Text) * 2) + SI(MOYENNE(tableauTEam), 14.49, 2, 0) + SI(MOYENNE(tableauTEam), 15.49, 2, 0) + SI(MOYENNE(tableauTEam), 16.49, 2, 0) + SI(MOYENNE(tableauTEam), 17.49, 2, 0), 0)

    End Sub
#End Region

End Class
