' Turns a player's ratings, typed as integers into text boxes, into the values of numeric up-down
' controls on the same form. ConvertFMtoPESPlayer handles each target in turn. For each one it
' parses the ratings the target depends on, builds a linear base from them, and adds four SI
' calls. Each SI call gets MOYENNE of an array holding those same ratings, and the total is
' rounded to a whole number. The targets share input boxes, so one rating such as Technique
' reaches seven targets, while the goalkeeping target is fixed at 50 and reads no input.
Partial Public Class FMtoPES
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing checks the text first, and targets are assigned top to bottom. A box that CInt
    ''' cannot convert throws InvalidCastException, leaving earlier controls updated and later ones
    ''' untouched. A total outside a control's Minimum..Maximum likewise stops the run with
    ''' ArgumentOutOfRangeException. Every box is reparsed at each use, so a target's array and its
    ''' formula must list the same ratings.
    ''' </summary>
    Private Sub ConvertFMtoPESPlayer()

        ' Attaque

        Dim tabAttaque() As Integer = {CInt(TextBoxFinishing.Text), CInt(TextBoxOffTheBall.Text), CInt(TextBoxTechnique.Text)}
        ' Three ratings are summed on a base of 31. With all three at 20 the base is 91, the same
        ' as 51 plus twice a single rating of 20 elsewhere. At 1 each the base is only 34. Each SI
        ' call then gets MOYENNE of the array, one of 14.49, 15.49, 16.49 or 17.49, then 2 and 0.
        NUDAttaque.Value = Math.Round(31 + CInt(TextBoxFinishing.Text) + CInt(TextBoxOffTheBall.Text) + CInt(TextBoxTechnique.Text) + SI(MOYENNE(tabAttaque), 14.49F, 2, 0) + SI(MOYENNE(tabAttaque), 15.49F, 2, 0) + SI(MOYENNE(tabAttaque), 16.49F, 2, 0) + SI(MOYENNE(tabAttaque), 17.49F, 2, 0), 0)

        ' Defense

        Dim tabDefense() As Integer = {CInt(TextBoxMarking.Text), CInt(TextBoxTackling.Text), CInt(TextBoxPositionning.Text)}
        ' Same form as Attaque with Marking, Tackling and Positionning; for example, 10, 12 and 14
        ' give a base of 31 + 36 = 67 before the SI terms.
        NUDDefense.Value = Math.Round(31 + CInt(TextBoxMarking.Text) + CInt(TextBoxTackling.Text) + CInt(TextBoxPositionning.Text) + SI(MOYENNE(tabDefense), 14.49F, 2, 0) + SI(MOYENNE(tabDefense), 15.49F, 2, 0) + SI(MOYENNE(tabDefense), 16.49F, 2, 0) + SI(MOYENNE(tabDefense), 17.49F, 2, 0), 0)

        ' Equilibre

        Dim tabEqui() As Integer = {CInt(TextBoxBalance.Text), CInt(TextBoxStrength.Text)}
        ' Balance weighs 1.2 and Strength 0.8, summing to 2, so equal ratings give the same base
        ' as a doubled single rating. Unequal ones give fractions: 13 and 12 make 51 + 15.6 + 9.6
        ' = 76.2, which only the final Math.Round turns into a whole value.
        NUDEqui.Value = Math.Round(51 + CInt(TextBoxBalance.Text) * 1.2 + CInt(TextBoxStrength.Text) * 0.8 + SI(MOYENNE(tabEqui), 14.49F, 2, 0) + SI(MOYENNE(tabEqui), 15.49F, 2, 0) + SI(MOYENNE(tabEqui), 16.49F, 2, 0) + SI(MOYENNE(tabEqui), 17.49F, 2, 0), 0)

        ' Physique

        Dim tabCondPhys() As Integer = {CInt(TextBoxStamina.Text)}
        ' Single-rating pattern of 51 plus twice Stamina, so Stamina 15 gives a base of 81. The
        ' one-element array is still passed to MOYENNE like the wider arrays.
        NUDCondPhys.Value = Math.Round(51 + CInt(TextBoxStamina.Text) * 2 + SI(MOYENNE(tabCondPhys), 14.49F, 2, 0) + SI(MOYENNE(tabCondPhys), 15.49F, 2, 0) + SI(MOYENNE(tabCondPhys), 16.49F, 2, 0) + SI(MOYENNE(tabCondPhys), 17.49F, 2, 0), 0)

        ' Vitesse

        Dim tabVitMax() As Integer = {CInt(TextBoxPace.Text)}
        ' Pace follows the same doubled single-rating formula, with the array holding only Pace.
        NUDVitMax.Value = Math.Round(51 + CInt(TextBoxPace.Text) * 2 + SI(MOYENNE(tabVitMax), 14.49F, 2, 0) + SI(MOYENNE(tabVitMax), 15.49F, 2, 0) + SI(MOYENNE(tabVitMax), 16.49F, 2, 0) + SI(MOYENNE(tabVitMax), 17.49F, 2, 0), 0)

        ' Accélération

        Dim tabAccel() As Integer = {CInt(TextBoxAcceleration.Text)}
        ' Acceleration uses the same doubled formula; a rating of 1 gives a base of 53.
        NUDAccel.Value = Math.Round(51 + CInt(TextBoxAcceleration.Text) * 2 + SI(MOYENNE(tabAccel), 14.49F, 2, 0) + SI(MOYENNE(tabAccel), 15.49F, 2, 0) + SI(MOYENNE(tabAccel), 16.49F, 2, 0) + SI(MOYENNE(tabAccel), 17.49F, 2, 0), 0)

        ' Réaction

        Dim tabReac() As Integer = {CInt(TextBoxAnticipation.Text), CInt(TextBoxDecisions.Text)}
        ' Decisions adds half its value, and the SI terms test the average of both ratings.
        ' Math.Round sends .5 to the even integer. If the SI terms sum to a whole number,
        ' Anticipation 13 with Decisions 2 gives 71.5 and rounds to 72, and with Decisions 4 gives
        ' 72.5 and also rounds to 72.
        NUDReac.Value = Math.Round(51 + CInt(TextBoxAnticipation.Text) * 1.5 + CInt(TextBoxDecisions.Text) * 0.5 + SI(MOYENNE(tabReac), 14.49F, 2, 0) + SI(MOYENNE(tabReac), 15.49F, 2, 0) + SI(MOYENNE(tabReac), 16.49F, 2, 0) + SI(MOYENNE(tabReac), 17.49F, 2, 0), 0)

        ' Agilite

        Dim tabAgilite() As Integer = {CInt(TextBoxAgility.Text)}
        ' Agility is doubled on 51, so Agility 20 gives a base of 91 before the SI terms.
        NUDAgilite.Value = Math.Round(51 + CInt(TextBoxAgility.Text) * 2 + SI(MOYENNE(tabAgilite), 14.49F, 2, 0) + SI(MOYENNE(tabAgilite), 15.49F, 2, 0) + SI(MOYENNE(tabAgilite), 16.49F, 2, 0) + SI(MOYENNE(tabAgilite), 17.49F, 2, 0), 0)

        ' Pres du pied (Trainingtests)

        Dim tabPrecDrib() As Integer = {CInt(TextBoxDribbling.Text)}
        ' Dribbling alone, doubled. Dribbling also appears in the dribble speed target below, so
        ' changing how it is read affects both.
        NUDPrecDrib.Value = Math.Round(51 + CInt(TextBoxDribbling.Text) * 2 + SI(MOYENNE(tabPrecDrib), 14.49F, 2, 0) + SI(MOYENNE(tabPrecDrib), 15.49F, 2, 0) + SI(MOYENNE(tabPrecDrib), 16.49F, 2, 0) + SI(MOYENNE(tabPrecDrib), 17.49F, 2, 0), 0)

        ' Vitesse du Dribble

        Dim tabVitDrib() As Integer = {CInt(TextBoxDribbling.Text), CInt(TextBoxFirstTouch.Text)}
        ' Dribbling and FirstTouch are summed with weight 1 on 51, so 14 and 16 give 81.
        ' FirstTouch also feeds both pass speed targets.
        NUDVitDrib.Value = Math.Round(51 + CInt(TextBoxDribbling.Text) + CInt(TextBoxFirstTouch.Text) + SI(MOYENNE(tabVitDrib), 14.49F, 2, 0) + SI(MOYENNE(tabVitDrib), 15.49F, 2, 0) + SI(MOYENNE(tabVitDrib), 16.49F, 2, 0) + SI(MOYENNE(tabVitDrib), 17.49F, 2, 0), 0)

        ' Precision des Passes courts

        Dim tabPrecPasCt() As Integer = {CInt(TextBoxPassing.Text)}
        ' Passing is doubled on 51, and Passing also enters both pass speed targets.
        NUDPrecPasCt.Value = Math.Round(51 + CInt(TextBoxPassing.Text) * 2 + SI(MOYENNE(tabPrecPasCt), 14.49F, 2, 0) + SI(MOYENNE(tabPrecPasCt), 15.49F, 2, 0) + SI(MOYENNE(tabPrecPasCt), 16.49F, 2, 0) + SI(MOYENNE(tabPrecPasCt), 17.49F, 2, 0), 0)

        ' Vitesse des Passes courts

        Dim tabVitPasCt() As Integer = {CInt(TextBoxPassing.Text), CInt(TextBoxFirstTouch.Text)}
        ' Passing and FirstTouch, unweighted on 51, mirroring the dribble speed target with
        ' Passing in place of Dribbling.
        NUDVitPasCt.Value = Math.Round(51 + CInt(TextBoxPassing.Text) + CInt(TextBoxFirstTouch.Text) + SI(MOYENNE(tabVitPasCt), 14.49F, 2, 0) + SI(MOYENNE(tabVitPasCt), 15.49F, 2, 0) + SI(MOYENNE(tabVitPasCt), 16.49F, 2, 0) + SI(MOYENNE(tabVitPasCt), 17.49F, 2, 0), 0)

        ' Precision des Passes longs

        Dim tabPrecPasLg() As Integer = {CInt(TextBoxCrossing.Text), CInt(TextBoxCorners.Text), CInt(TextBoxTechnique.Text)}
        ' Crossing, Corners and Technique use the three-rating pattern on a base of 31. Crossing
        ' is reused by the free-kick spin target.
        NUDPrecPasLg.Value = Math.Round(31 + CInt(TextBoxCrossing.Text) + CInt(TextBoxCorners.Text) + CInt(TextBoxTechnique.Text) + SI(MOYENNE(tabPrecPasLg), 14.49F, 2, 0) + SI(MOYENNE(tabPrecPasLg), 15.49F, 2, 0) + SI(MOYENNE(tabPrecPasLg), 16.49F, 2, 0) + SI(MOYENNE(tabPrecPasLg), 17.49F, 2, 0), 0)

        ' Vitesse des passes longs

        Dim tabVitPasLg() As Integer = {CInt(TextBoxPassing.Text), CInt(TextBoxTechnique.Text), CInt(TextBoxFirstTouch.Text)}
        ' The weights 1.2, 0.8 and 1 sum to 3, matching the 31 base of the other three-rating
        ' targets. Passing 15, Technique 10 and FirstTouch 12 give 31 + 18 + 8 + 12 = 69 before
        ' the SI terms.
        NUDVitPasLg.Value = Math.Round(31 + CInt(TextBoxPassing.Text) * 1.2 + CInt(TextBoxTechnique.Text) * 0.8 + CInt(TextBoxFirstTouch.Text) + SI(MOYENNE(tabVitPasLg), 14.49F, 2, 0) + SI(MOYENNE(tabVitPasLg), 15.49F, 2, 0) + SI(MOYENNE(tabVitPasLg), 16.49F, 2, 0) + SI(MOYENNE(tabVitPasLg), 17.49F, 2, 0), 0)

        ' Precision des Tirs

        Dim tabPrecTir() As Integer = {CInt(TextBoxFinishing.Text), CInt(TextBoxTechnique.Text)}
        ' Finishing and Technique on 51. This formula and array are identical to the shot
        ' technique target below, so the two controls receive the same value.
        NUDPrecTir.Value = Math.Round(51 + CInt(TextBoxFinishing.Text) + CInt(TextBoxTechnique.Text) + SI(MOYENNE(tabPrecTir), 14.49F, 2, 0) + SI(MOYENNE(tabPrecTir), 15.49F, 2, 0) + SI(MOYENNE(tabPrecTir), 16.49F, 2, 0) + SI(MOYENNE(tabPrecTir), 17.49F, 2, 0), 0)

        ' Puissance de Tir

        Dim tabPuisTir() As Integer = {CInt(TextBoxLongShots.Text), CInt(TextBoxTechnique.Text), CInt(TextBoxStrength.Text)}
        ' LongShots, Technique and Strength on 31; Strength is also weighted 0.8 in the balance
        ' target.
        NUDPuisTir.Value = Math.Round(31 + CInt(TextBoxLongShots.Text) + CInt(TextBoxTechnique.Text) + CInt(TextBoxStrength.Text) + SI(MOYENNE(tabPuisTir), 14.49F, 2, 0) + SI(MOYENNE(tabPuisTir), 15.49F, 2, 0) + SI(MOYENNE(tabPuisTir), 16.49F, 2, 0) + SI(MOYENNE(tabPuisTir), 17.49F, 2, 0), 0)

        ' Technique du Tir

        Dim tabTechTir() As Integer = {CInt(TextBoxFinishing.Text), CInt(TextBoxTechnique.Text)}
        ' Same inputs and formula as shot precision above.
        NUDTechTir.Value = Math.Round(51 + CInt(TextBoxFinishing.Text) + CInt(TextBoxTechnique.Text) + SI(MOYENNE(tabTechTir), 14.49F, 2, 0) + SI(MOYENNE(tabTechTir), 15.49F, 2, 0) + SI(MOYENNE(tabTechTir), 16.49F, 2, 0) + SI(MOYENNE(tabTechTir), 17.49F, 2, 0), 0)

        ' PrecCoupFrancs

        Dim tabPrecCF() As Integer = {CInt(TextBoxFK.Text)}
        ' FK is doubled on 51.
        NUDPrecCF.Value = Math.Round(51 + CInt(TextBoxFK.Text) * 2 + SI(MOYENNE(tabPrecCF), 14.49F, 2, 0) + SI(MOYENNE(tabPrecCF), 15.49F, 2, 0) + SI(MOYENNE(tabPrecCF), 16.49F, 2, 0) + SI(MOYENNE(tabPrecCF), 17.49F, 2, 0), 0)

        ' Effet CF

        Dim tabEffet() As Integer = {CInt(TextBoxCrossing.Text), CInt(TextBoxFK.Text)}
        ' Crossing and FK are summed on 51, so FK counts once here against twice in the free-kick
        ' precision target.
        NUDEffet.Value = Math.Round(51 + CInt(TextBoxCrossing.Text) + CInt(TextBoxFK.Text) + SI(MOYENNE(tabEffet), 14.49F, 2, 0) + SI(MOYENNE(tabEffet), 15.49F, 2, 0) + SI(MOYENNE(tabEffet), 16.49F, 2, 0) + SI(MOYENNE(tabEffet), 17.49F, 2, 0), 0)

        ' Jeu de tete

        Dim tabTete() As Integer = {CInt(TextBoxHeading.Text)}
        ' Heading is doubled on 51.
        NUDTete.Value = Math.Round(51 + CInt(TextBoxHeading.Text) * 2 + SI(MOYENNE(tabTete), 14.49F, 2, 0) + SI(MOYENNE(tabTete), 15.49F, 2, 0) + SI(MOYENNE(tabTete), 16.49F, 2, 0) + SI(MOYENNE(tabTete), 17.49F, 2, 0), 0)

        ' Detente

        Dim tabDetente() As Integer = {CInt(TextBoxJumping.Text)}
        ' Jumping is doubled on 51.
        NUDDetente.Value = Math.Round(51 + CInt(TextBoxJumping.Text) * 2 + SI(MOYENNE(tabDetente), 14.49F, 2, 0) + SI(MOYENNE(tabDetente), 15.49F, 2, 0) + SI(MOYENNE(tabDetente), 16.49F, 2, 0) + SI(MOYENNE(tabDetente), 17.49F, 2, 0), 0)

        ' Technique

        Dim tabTech() As Integer = {CInt(TextBoxTechnique.Text)}
        ' Technique alone, doubled. This is its seventh use, so a wrong Technique entry shifts
        ' seven controls.
        NUDTech.Value = Math.Round(51 + CInt(TextBoxTechnique.Text) * 2 + SI(MOYENNE(tabTech), 14.49F, 2, 0) + SI(MOYENNE(tabTech), 15.49F, 2, 0) + SI(MOYENNE(tabTech), 16.49F, 2, 0) + SI(MOYENNE(tabTech), 17.49F, 2, 0), 0)

        ' Agressivite

        Dim tabAgres() As Integer = {CInt(TextBoxAggression.Text)}
        ' Aggression is doubled on 51.
        NUDAgres.Value = Math.Round(51 + CInt(TextBoxAggression.Text) * 2 + SI(MOYENNE(tabAgres), 14.49F, 2, 0) + SI(MOYENNE(tabAgres), 15.49F, 2, 0) + SI(MOYENNE(tabAgres), 16.49F, 2, 0) + SI(MOYENNE(tabAgres), 17.49F, 2, 0), 0)

        ' Mental

        Dim tabMental() As Integer = {CInt(TextBoxDetermination.Text), CInt(TextBoxBravery.Text), CInt(TextBoxWorkRate.Text)}
        ' Determination, Bravery and WorkRate on 31, the last of the three-rating targets.
        NUDMental.Value = Math.Round(31 + CInt(TextBoxDetermination.Text) + CInt(TextBoxBravery.Text) + CInt(TextBoxWorkRate.Text) + SI(MOYENNE(tabMental), 14.49F, 2, 0) + SI(MOYENNE(tabMental), 15.49F, 2, 0) + SI(MOYENNE(tabMental), 16.49F, 2, 0) + SI(MOYENNE(tabMental), 17.49F, 2, 0), 0)

        ' Technique du gardien de but

        NUDTechGB.Value = 50

        ' Jeu d'equipe

        Dim tabJeuEquipe() As Integer = {CInt(TextBoxTeamwork.Text)}
        ' The base here is 50 rather than 51, so Teamwork 20 gives 90, one below the other
        ' single-rating targets at the same rating.
        NUDJeuEquipe.Value = Math.Round(50 + CInt(TextBoxTeamwork.Text) * 2 + SI(MOYENNE(tabJeuEquipe), 14.49F, 2, 0) + SI(MOYENNE(tabJeuEquipe), 15.49F, 2, 0) + SI(MOYENNE(tabJeuEquipe), 16.49F, 2, 0) + SI(MOYENNE(tabJeuEquipe), 17.49F, 2, 0), 0)

    End Sub

End Class
