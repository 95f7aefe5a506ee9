' Converts a goalkeeper's whole-number ratings, typed into the form's text boxes, into the values
' of a set of attribute controls. ConvertFMtoPESGK handles one target attribute at a time. For
' each, it parses the relevant ratings with CInt and adds them, weighted, to a base of 51 or 31.
' It then adds four SI terms built on MOYENNE of the same ratings and rounds to a whole number. A
' text box that CInt cannot parse raises an exception that ends the method, and targets assigned
' before that point keep their new values.
Partial Public Class FIFAtoPES
    Inherits System.Windows.Forms.Form

#Region "Code"

    ''' <summary>
    ''' Every formula's weights are set so that ratings of 20 give 91 before the SI terms: a base of
    ''' 51 with weights summing to 2 (51 + 2×20), or a base of 31 with weights summing to 3 (31 +
    ''' 3×20). Math.Round with 0 digits rounds halves to even, so 78.5 becomes 78.
    ''' </summary>
    Private Sub ConvertFMtoPESGK()
        ' The attacking rating uses three unweighted ratings on the lower base of 31. For example,
        ' 10, 12 and 14 give 31 + 36 = 67 before the SI terms.
        Dim notesAttaque() As Integer = {CInt(TextBoxFinishing.Text), CInt(TextBoxOffTheBall.Text), CInt(TextBoxTechnique.Text)}
        ' The four SI calls differ only in their threshold, 14.49 through 17.49. Each takes
        ' MOYENNE of the array just built and the arguments 2 and 0. The same four-call block ends
        ' every formula below, so any change to it must be repeated in each one.
        NUDAttaque.Value = Math.Round(31 + CInt(TextBoxFinishing.Text) + CInt(TextBoxOffTheBall.Text) + CInt(TextBoxTechnique.Text) + SI(MOYENNE(notesAttaque), 14.49, 2, 0) + SI(MOYENNE(notesAttaque), 15.49, 2, 0) + SI(MOYENNE(notesAttaque), 16.49, 2, 0) + SI(MOYENNE(notesAttaque), 17.49, 2, 0), 0)
        Dim notesDefense() As Integer = {CInt(TextBoxAerialAbility.Text), CInt(TextBoxCommandofAera.Text), CInt(TextBoxCommunication.Text), CInt(TextBoxHandling.Text), CInt(TextBoxOneonOnes.Text), CInt(TextBoxReflexes.Text), CInt(TextBoxRushingOut.Text), CInt(TextBoxThrowing.Text), CInt(TextBoxPositionning.Text)}
        ' Dividing the sum of nine ratings by 4.5 equals twice their mean. With all ratings at 16,
        ' 144 / 4.5 = 32, giving 83 before the SI terms.
        NUDDefense.Value = Math.Round(51 + SOMME(notesDefense) / 4.5 + SI(MOYENNE(notesDefense), 14.49, 2, 0) + SI(MOYENNE(notesDefense), 15.49, 2, 0) + SI(MOYENNE(notesDefense), 16.49, 2, 0) + SI(MOYENNE(notesDefense), 17.49, 2, 0), 0)
        Dim notesEqui() As Integer = {CInt(TextBoxBalance.Text), CInt(TextBoxStrength.Text)}
        ' With Balance 15 and Strength 12, the sum is 51 + 18 + 9.6 = 78.6 before the SI terms.
        NUDEqui.Value = Math.Round(51 + CInt(TextBoxBalance.Text) * 1.2 + CInt(TextBoxStrength.Text) * 0.8 + SI(MOYENNE(notesEqui), 14.49, 2, 0) + SI(MOYENNE(notesEqui), 15.49, 2, 0) + SI(MOYENNE(notesEqui), 16.49, 2, 0) + SI(MOYENNE(notesEqui), 17.49, 2, 0), 0)
        ' For a single rating, MOYENNE gets a one-element array and the formula is 51 + 2 ×
        ' rating. A Stamina of 14 gives 79 before the SI terms.
        Dim notesCondPhys() As Integer = {CInt(TextBoxStamina.Text)}
        NUDCondPhys.Value = Math.Round(51 + CInt(TextBoxStamina.Text) * 2 + SI(MOYENNE(notesCondPhys), 14.49, 2, 0) + SI(MOYENNE(notesCondPhys), 15.49, 2, 0) + SI(MOYENNE(notesCondPhys), 16.49, 2, 0) + SI(MOYENNE(notesCondPhys), 17.49, 2, 0), 0)
        Dim notesVitMax() As Integer = {CInt(TextBoxPace.Text)}
        NUDVitMax.Value = Math.Round(51 + CInt(TextBoxPace.Text) * 2 + SI(MOYENNE(notesVitMax), 14.49, 2, 0) + SI(MOYENNE(notesVitMax), 15.49, 2, 0) + SI(MOYENNE(notesVitMax), 16.49, 2, 0) + SI(MOYENNE(notesVitMax), 17.49, 2, 0), 0)
        Dim notesAccel() As Integer = {CInt(TextBoxAcceleration.Text)}
        NUDAccel.Value = Math.Round(51 + CInt(TextBoxAcceleration.Text) * 2 + SI(MOYENNE(notesAccel), 14.49, 2, 0) + SI(MOYENNE(notesAccel), 15.49, 2, 0) + SI(MOYENNE(notesAccel), 16.49, 2, 0) + SI(MOYENNE(notesAccel), 17.49, 2, 0), 0)
        ' Anticipation weighs three times as much as Decisions. With 16 and 10, the result is 51 +
        ' 24 + 5 = 80 before the SI terms.
        Dim notesReac() As Integer = {CInt(TextBoxAnticipation.Text), CInt(TextBoxDecisions.Text)}
        NUDReac.Value = Math.Round(51 + CInt(TextBoxAnticipation.Text) * 1.5 + CInt(TextBoxDecisions.Text) * 0.5 + SI(MOYENNE(notesReac), 14.49, 2, 0) + SI(MOYENNE(notesReac), 15.49, 2, 0) + SI(MOYENNE(notesReac), 16.49, 2, 0) + SI(MOYENNE(notesReac), 17.49, 2, 0), 0)
        Dim notesAgilite() As Integer = {CInt(TextBoxAgility.Text)}
        NUDAgilite.Value = Math.Round(51 + CInt(TextBoxAgility.Text) * 2 + SI(MOYENNE(notesAgilite), 14.49, 2, 0) + SI(MOYENNE(notesAgilite), 15.49, 2, 0) + SI(MOYENNE(notesAgilite), 16.49, 2, 0) + SI(MOYENNE(notesAgilite), 17.49, 2, 0), 0)
        Dim notesPrecDrib() As Integer = {CInt(TextBoxDribbling.Text)}
        NUDPrecDrib.Value = Math.Round(51 + CInt(TextBoxDribbling.Text) * 2 + SI(MOYENNE(notesPrecDrib), 14.49, 2, 0) + SI(MOYENNE(notesPrecDrib), 15.49, 2, 0) + SI(MOYENNE(notesPrecDrib), 16.49, 2, 0) + SI(MOYENNE(notesPrecDrib), 17.49, 2, 0), 0)
        Dim notesVitDrib() As Integer = {CInt(TextBoxDribbling.Text), CInt(TextBoxFirstTouch.Text)}
        NUDVitDrib.Value = Math.Round(51 + CInt(TextBoxDribbling.Text) + CInt(TextBoxFirstTouch.Text) + SI(MOYENNE(notesVitDrib), 14.49, 2, 0) + SI(MOYENNE(notesVitDrib), 15.49, 2, 0) + SI(MOYENNE(notesVitDrib), 16.49, 2, 0) + SI(MOYENNE(notesVitDrib), 17.49, 2, 0), 0)
        Dim notesPrecPasCt() As Integer = {CInt(TextBoxPassing.Text)}
        NUDPrecPasCt.Value = Math.Round(51 + CInt(TextBoxPassing.Text) * 2 + SI(MOYENNE(notesPrecPasCt), 14.49, 2, 0) + SI(MOYENNE(notesPrecPasCt), 15.49, 2, 0) + SI(MOYENNE(notesPrecPasCt), 16.49, 2, 0) + SI(MOYENNE(notesPrecPasCt), 17.49, 2, 0), 0)
        Dim notesVitPasCt() As Integer = {CInt(TextBoxPassing.Text), CInt(TextBoxFirstTouch.Text)}
        NUDVitPasCt.Value = Math.Round(51 + CInt(TextBoxPassing.Text) + CInt(TextBoxFirstTouch.Text) + SI(MOYENNE(notesVitPasCt), 14.49, 2, 0) + SI(MOYENNE(notesVitPasCt), 15.49, 2, 0) + SI(MOYENNE(notesVitPasCt), 16.49, 2, 0) + SI(MOYENNE(notesVitPasCt), 17.49, 2, 0), 0)
        Dim notesPrecPasLg() As Integer = {CInt(TextBoxPassing.Text), CInt(TextBoxTechnique.Text)}
        NUDPrecPasLg.Value = Math.Round(51 + CInt(TextBoxPassing.Text) * 1.2 + CInt(TextBoxTechnique.Text) * 0.8 + SI(MOYENNE(notesPrecPasLg), 14.49, 2, 0) + SI(MOYENNE(notesPrecPasLg), 15.49, 2, 0) + SI(MOYENNE(notesPrecPasLg), 16.49, 2, 0) + SI(MOYENNE(notesPrecPasLg), 17.49, 2, 0), 0)
        Dim notesVitPasLg() As Integer = {CInt(TextBoxPassing.Text), CInt(TextBoxTechnique.Text), CInt(TextBoxFirstTouch.Text)}
        ' This is the second target on base 31; its three weights sum to 3. Passing 15, Technique
        ' 10 and FirstTouch 12 give 31 + 18 + 8 + 12 = 69 before the SI terms.
        NUDVitPasLg.Value = Math.Round(31 + CInt(TextBoxPassing.Text) * 1.2 + CInt(TextBoxTechnique.Text) * 0.8 + CInt(TextBoxFirstTouch.Text) + SI(MOYENNE(notesVitPasLg), 14.49, 2, 0) + SI(MOYENNE(notesVitPasLg), 15.49, 2, 0) + SI(MOYENNE(notesVitPasLg), 16.49, 2, 0) + SI(MOYENNE(notesVitPasLg), 17.49, 2, 0), 0)
        Dim notesPrecTir() As Integer = {CInt(TextBoxFinishing.Text), CInt(TextBoxTechnique.Text)}
        NUDPrecTir.Value = Math.Round(51 + CInt(TextBoxFinishing.Text) + CInt(TextBoxTechnique.Text) + SI(MOYENNE(notesPrecTir), 14.49, 2, 0) + SI(MOYENNE(notesPrecTir), 15.49, 2, 0) + SI(MOYENNE(notesPrecTir), 16.49, 2, 0) + SI(MOYENNE(notesPrecTir), 17.49, 2, 0), 0)
        Dim notesPuisTir() As Integer = {CInt(TextBoxKicking.Text)}
        NUDPuisTir.Value = Math.Round(51 + CInt(TextBoxKicking.Text) * 2 + SI(MOYENNE(notesPuisTir), 14.49, 2, 0) + SI(MOYENNE(notesPuisTir), 15.49, 2, 0) + SI(MOYENNE(notesPuisTir), 16.49, 2, 0) + SI(MOYENNE(notesPuisTir), 17.49, 2, 0), 0)
        Dim notesTechTir() As Integer = {CInt(TextBoxFinishing.Text), CInt(TextBoxTechnique.Text)}
        NUDTechTir.Value = Math.Round(51 + CInt(TextBoxFinishing.Text) + CInt(TextBoxTechnique.Text) + SI(MOYENNE(notesTechTir), 14.49, 2, 0) + SI(MOYENNE(notesTechTir), 15.49, 2, 0) + SI(MOYENNE(notesTechTir), 16.49, 2, 0) + SI(MOYENNE(notesTechTir), 17.49, 2, 0), 0)
        Dim notesPrecCF() As Integer = {CInt(TextBoxFK.Text)}
        NUDPrecCF.Value = Math.Round(51 + CInt(TextBoxFK.Text) * 2 + SI(MOYENNE(notesPrecCF), 14.49, 2, 0) + SI(MOYENNE(notesPrecCF), 15.49, 2, 0) + SI(MOYENNE(notesPrecCF), 16.49, 2, 0) + SI(MOYENNE(notesPrecCF), 17.49, 2, 0), 0)
        Dim notesEffet() As Integer = {CInt(TextBoxCrossing.Text), CInt(TextBoxFK.Text)}
        NUDEffet.Value = Math.Round(51 + CInt(TextBoxCrossing.Text) + CInt(TextBoxFK.Text) + SI(MOYENNE(notesEffet), 14.49, 2, 0) + SI(MOYENNE(notesEffet), 15.49, 2, 0) + SI(MOYENNE(notesEffet), 16.49, 2, 0) + SI(MOYENNE(notesEffet), 17.49, 2, 0), 0)
        Dim notesTete() As Integer = {CInt(TextBoxHeading.Text)}
        NUDTete.Value = Math.Round(51 + CInt(TextBoxHeading.Text) * 2 + SI(MOYENNE(notesTete), 14.49, 2, 0) + SI(MOYENNE(notesTete), 15.49, 2, 0) + SI(MOYENNE(notesTete), 16.49, 2, 0) + SI(MOYENNE(notesTete), 17.49, 2, 0), 0)
        Dim notesDetente() As Integer = {CInt(TextBoxJumping.Text)}
        NUDDetente.Value = Math.Round(51 + CInt(TextBoxJumping.Text) * 2 + SI(MOYENNE(notesDetente), 14.49, 2, 0) + SI(MOYENNE(notesDetente), 15.49, 2, 0) + SI(MOYENNE(notesDetente), 16.49, 2, 0) + SI(MOYENNE(notesDetente), 17.49, 2, 0), 0)
        Dim notesTech() As Integer = {CInt(TextBoxTechnique.Text)}
        NUDTech.Value = Math.Round(51 + CInt(TextBoxTechnique.Text) * 2 + SI(MOYENNE(notesTech), 14.49, 2, 0) + SI(MOYENNE(notesTech), 15.49, 2, 0) + SI(MOYENNE(notesTech), 16.49, 2, 0) + SI(MOYENNE(notesTech), 17.49, 2, 0), 0)
        Dim notesAgres() As Integer = {CInt(TextBoxAggression.Text)}
        NUDAgres.Value = Math.Round(51 + CInt(TextBoxAggression.Text) * 2 + SI(MOYENNE(notesAgres), 14.49, 2, 0) + SI(MOYENNE(notesAgres), 15.49, 2, 0) + SI(MOYENNE(notesAgres), 16.49, 2, 0) + SI(MOYENNE(notesAgres), 17.49, 2, 0), 0)
        ' These three unweighted ratings sit on base 31, the same pattern as the attacking rating.
        Dim notesMental() As Integer = {CInt(TextBoxDetermination.Text), CInt(TextBoxBravery.Text), CInt(TextBoxWorkRate.Text)}
        NUDMental.Value = Math.Round(31 + CInt(TextBoxDetermination.Text) + CInt(TextBoxBravery.Text) + CInt(TextBoxWorkRate.Text) + SI(MOYENNE(notesMental), 14.49, 2, 0) + SI(MOYENNE(notesMental), 15.49, 2, 0) + SI(MOYENNE(notesMental), 16.49, 2, 0) + SI(MOYENNE(notesMental), 17.49, 2, 0), 0)
        Dim notesTechGB() As Integer = {CInt(TextBoxAerialAbility.Text), CInt(TextBoxCommandofAera.Text), CInt(TextBoxCommunication.Text), CInt(TextBoxHandling.Text), CInt(TextBoxOneonOnes.Text), CInt(TextBoxReflexes.Text), CInt(TextBoxRushingOut.Text), CInt(TextBoxThrowing.Text)}
        ' Dividing the sum of eight ratings by 4 equals twice their mean. With all ratings at 16,
        ' 128 / 4 = 32, giving 83 before the SI terms.
        NUDTechGB.Value = Math.Round(51 + SOMME(notesTechGB) / 4 + SI(MOYENNE(notesTechGB), 14.49, 2, 0) + SI(MOYENNE(notesTechGB), 15.49, 2, 0) + SI(MOYENNE(notesTechGB), 16.49, 2, 0) + SI(MOYENNE(notesTechGB), 17.49, 2, 0), 0)
        Dim notesJeuEquipe() As Integer = {CInt(TextBoxTeamwork.Text)}
        ' This is the last assignment, so it is reached only if every text box read above parsed
        ' without error.
        NUDJeuEquipe.Value = Math.Round(51 + CInt(TextBoxTeamwork.Text) * 2 + SI(MOYENNE(notesJeuEquipe), 14.49, 2, 0) + SI(MOYENNE(notesJeuEquipe), 15.49, 2, 0) + SI(MOYENNE(notesJeuEquipe), 16.49, 2, 0) + SI(MOYENNE(notesJeuEquipe), 17.49, 2, 0), 0)
    End Sub

#End Region

End Class
