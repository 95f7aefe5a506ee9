' Converts one player's attributes, read as text from the form's text boxes, into values written
' straight to the form's NumericUpDown controls. Every target value is built the same way. The
' inputs are parsed with CInt, weighted and added to a base constant. Four SI terms are then
' added, each taking the same input array with the ascending thresholds 14.49, 15.49, 16.49 and
' 17.49 plus the arguments 2 and 0. The total goes through Math.Round to zero decimals. No state
' is kept between statements other than the controls themselves, so every text box must hold
' integer text before the call.
Partial Public Class FIFAtoPES
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Statements run top to bottom with no error handling. A text box that CInt cannot parse, or a
    ''' result outside a control's Minimum and Maximum, throws at that statement and leaves the
    ''' controls above it updated and those below it unchanged. Math.Round with zero digits uses
    ''' banker's rounding, so a total of 76.5 becomes 76 and 77.5 becomes 78.
    ''' </summary>
    Private Sub ConvertFMtoPESPlayer()

        '=====================================================
        'SCORINGS
        '=====================================================

        Dim AVY() As Integer = {CInt(TextBoxFinishing.Text), CInt(TextBoxOffTheBall.Text), CInt(TextBoxTechnique.Text)}
        ' Three inputs of weight one use base 31, while the formulas whose weights add to 2 use
        ' base 51. For a uniform input v these give 31 + 3v and 51 + 2v, which meet at v = 20
        ' (both 91). Example: Finishing 15, Off The Ball 12 and Technique 14 give 31 + 41 = 72
        ' before the SI terms. AVY is only passed to MOYENNE; the sum re-reads the text boxes.
        NUDAttaque.Value = Math.Round(31 + CInt(TextBoxFinishing.Text) + CInt(TextBoxOffTheBall.Text) + CInt(TextBoxTechnique.Text) + (SI(MOYENNE(AVY), 14.49, 2, 0)) + (SI(MOYENNE(AVY), 15.49, 2, 0)) + (SI(MOYENNE(AVY), 16.49, 2, 0)) + (SI(MOYENNE(AVY), 17.49, 2, 0)), 0)
        '=====================================================
        'DEFENSING = Marking + Tackling + Positioning
        '=====================================================
        Dim VDE() As Integer = {CInt(TextBoxMarking.Text), CInt(TextBoxTackling.Text), CInt(TextBoxPositionning.Text)}
        ' Follows the same three-input pattern with base 31. Marking, Tackling and Positioning of
        ' 10 each give 61 before the SI terms.
        NUDDefense.Value = Math.Round(31 + CInt(TextBoxMarking.Text) + CInt(TextBoxTackling.Text) + CInt(TextBoxPositionning.Text) + (SI(MOYENNE(VDE), 14.49, 2, 0)) + (SI(MOYENNE(VDE), 15.49, 2, 0)) + (SI(MOYENNE(VDE), 16.49, 2, 0)) + (SI(MOYENNE(VDE), 17.49, 2, 0)), 0)

        '=====================================================
        'PHYSICALS
        '=====================================================

        'Balance + Strength
        Dim BS() As Integer = {CInt(TextBoxBalance.Text), CInt(TextBoxStrength.Text)}
        ' The weights 1.2 and 0.8 add to 2, keeping base 51 in line with the doubled single
        ' inputs, but MOYENNE receives the unweighted array BS. Example: Balance 13 and Strength
        ' 11 give 51 + 15.6 + 8.8 = 75.4 before the SI terms and rounding.
        NUDEqui.Value = Math.Round(51 + CInt(TextBoxBalance.Text) * 1.2 + CInt(TextBoxStrength.Text) * 0.8 + (SI(MOYENNE(BS), 14.49, 2, 0)) + (SI(MOYENNE(BS), 15.49, 2, 0)) + (SI(MOYENNE(BS), 16.49, 2, 0)) + (SI(MOYENNE(BS), 17.49, 2, 0)), 0)
        ' Single-input formulas build a one-element array inline for each of the four SI calls, so
        ' the same text box is parsed five times. Stamina 12 gives 51 + 24 = 75 before the SI
        ' terms.
        NUDCondPhys.Value = Math.Round(51 + CInt(TextBoxStamina.Text) * 2 + (SI(MOYENNE({CInt(TextBoxStamina.Text)}), 14.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxStamina.Text)}), 15.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxStamina.Text)}), 16.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxStamina.Text)}), 17.49, 2, 0)), 0) 'Stamina PES

        'Pace PES = (Pace FM * 2) + 51 (1:2)

        NUDVitMax.Value = Math.Round(51 + CInt(TextBoxPace.Text) * 2 + (SI(MOYENNE({CInt(TextBoxPace.Text)}), 14.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxPace.Text)}), 15.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxPace.Text)}), 16.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxPace.Text)}), 17.49, 2, 0)), 0)

        'Acceleration FM = Acceleration PES (1/2)
        NUDAccel.Value = Math.Round(51 + CInt(TextBoxAcceleration.Text) * 2 + (SI(MOYENNE({CInt(TextBoxAcceleration.Text)}), 14.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxAcceleration.Text)}), 15.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxAcceleration.Text)}), 16.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxAcceleration.Text)}), 17.49, 2, 0)), 0)

        'Anticipation FM * 1.5 + Decisions FM * 0.5 = REACTION PES
        NUDReac.Value = Math.Round(51 + CInt(TextBoxAnticipation.Text) * 1.5 + CInt(TextBoxDecisions.Text) * 0.5 + (SI(MOYENNE({CInt(TextBoxAnticipation.Text), CInt(TextBoxDecisions.Text)}), 14.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxAnticipation.Text), CInt(TextBoxDecisions.Text)}), 15.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxAnticipation.Text), CInt(TextBoxDecisions.Text)}), 16.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxAnticipation.Text), CInt(TextBoxDecisions.Text)}), 17.49, 2, 0)), 0)

        ' Agility is doubled on base 51 like the other single inputs, so an Agility of 20 reaches
        ' 91 before the SI terms.
        NUDAgilite.Value = Math.Round(51 + CInt(TextBoxAgility.Text) * 2 + (SI(MOYENNE({CInt(TextBoxAgility.Text)}), 14.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxAgility.Text)}), 15.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxAgility.Text)}), 16.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxAgility.Text)}), 17.49, 2, 0)), 0)

        'Dribbling FM * 2 = Dribbling Precision PES
        NUDPrecDrib.Value = Math.Round(51 + CInt(TextBoxDribbling.Text) * 2 + (SI(MOYENNE({CInt(TextBoxDribbling.Text)}), 14.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxDribbling.Text)}), 15.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxDribbling.Text)}), 16.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxDribbling.Text)}), 17.49, 2, 0)), 0)

        'Dribbling FM + First Touch FM = Dribbling Speed PES
        Dim ZSE() As Integer = {CInt(TextBoxDribbling.Text), CInt(TextBoxFirstTouch.Text)}
        ' Dribbling and First Touch count once each for a total weight of 2, hence base 51. ZSE
        ' holds both values for the MOYENNE calls.
        NUDVitDrib.Value = Math.Round(51 + CInt(TextBoxDribbling.Text) + CInt(TextBoxFirstTouch.Text) + (SI(MOYENNE(ZSE), 14.49, 2, 0)) + (SI(MOYENNE(ZSE), 15.49, 2, 0)) + (SI(MOYENNE(ZSE), 16.49, 2, 0)) + (SI(MOYENNE(ZSE), 17.49, 2, 0)), 0)


        '=====================================================
        'ATTACK CONTROL
        '=====================================================

        'Passing FM * 2 = Passing Low Precision PES
        NUDPrecPasCt.Value = Math.Round(51 + CInt(TextBoxPassing.Text) * 2 + (SI(MOYENNE({CInt(TextBoxPassing.Text)}), 14.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxPassing.Text)}), 15.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxPassing.Text)}), 16.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxPassing.Text)}), 17.49, 2, 0)), 0)

        'Passing FM + First Touch FM = Pace Pass Short (PES)
        Dim BS1() As Integer = {CInt(TextBoxPassing.Text), CInt(TextBoxFirstTouch.Text)}
        ' Same two-input, base-51 pattern, with Passing and First Touch in BS1.
        NUDVitPasCt.Value = Math.Round(51 + CInt(TextBoxPassing.Text) + CInt(TextBoxFirstTouch.Text) + (SI(MOYENNE(BS1), 14.49, 2, 0)) + (SI(MOYENNE(BS1), 15.49, 2, 0)) + (SI(MOYENNE(BS1), 16.49, 2, 0)) + (SI(MOYENNE(BS1), 17.49, 2, 0)), 0)

        'Passing Long Precision (PES) = (Crossing + Corners + Technique) + 31
        Dim BSCR() As Integer = {CInt(TextBoxCrossing.Text), CInt(TextBoxCorners.Text), CInt(TextBoxTechnique.Text)}
        ' Crossing, Corners and Technique each count once, a total weight of 3, so this uses the
        ' three-input base 31.
        NUDPrecPasLg.Value = Math.Round(31 + CInt(TextBoxCrossing.Text) + CInt(TextBoxCorners.Text) + CInt(TextBoxTechnique.Text) + (SI(MOYENNE(BSCR), 14.49, 2, 0)) + (SI(MOYENNE(BSCR), 15.49, 2, 0)) + (SI(MOYENNE(BSCR), 16.49, 2, 0)) + (SI(MOYENNE(BSCR), 17.49, 2, 0)), 0)

        'Passing FM * 1.2 + Technique FM * 0.8 + First Touch FM + 31 = Pace Pass Long (PES)
        Dim BSTFT() As Integer = {CInt(TextBoxPassing.Text), CInt(TextBoxTechnique.Text), CInt(TextBoxFirstTouch.Text)}
        ' The weights 1.2, 0.8 and 1 add to 3, matching base 31. Passing, Technique and First
        ' Touch of 10 each give 31 + 12 + 8 + 10 = 61 before the SI terms.
        NUDVitPasLg.Value = Math.Round(31 + CInt(TextBoxPassing.Text) * 1.2 + CInt(TextBoxTechnique.Text) * 0.8 + CInt(TextBoxFirstTouch.Text) + (SI(MOYENNE(BSTFT), 14.49, 2, 0)) + (SI(MOYENNE(BSTFT), 15.49, 2, 0)) + (SI(MOYENNE(BSTFT), 16.49, 2, 0)) + (SI(MOYENNE(BSTFT), 17.49, 2, 0)), 0)

        '=====================================================
        'SHOOTING
        '=====================================================

        'Finishing FM + Technique FM = Low Shot Precision PES
        Dim BS2() As Integer = {CInt(TextBoxFinishing.Text), CInt(TextBoxTechnique.Text)}
        ' Two inputs of weight one on base 51, so Finishing 14 and Technique 16 give 81 before the
        ' SI terms.
        NUDPrecTir.Value = Math.Round(51 + CInt(TextBoxFinishing.Text) + CInt(TextBoxTechnique.Text) + (SI(MOYENNE(BS2), 14.49, 2, 0)) + (SI(MOYENNE(BS2), 15.49, 2, 0)) + (SI(MOYENNE(BS2), 16.49, 2, 0)) + (SI(MOYENNE(BS2), 17.49, 2, 0)), 0)

        'Long Shots FM + Technique FM + Strength FM + 31 = Shot Power (PES)
        Dim SPA() As Integer = {CInt(TextBoxLongShots.Text), CInt(TextBoxTechnique.Text), CInt(TextBoxStrength.Text)}
        ' Long Shots, Technique and Strength each count once, so the base is 31.
        NUDPuisTir.Value = Math.Round(31 + CInt(TextBoxLongShots.Text) + CInt(TextBoxTechnique.Text) + CInt(TextBoxStrength.Text) + (SI(MOYENNE(SPA), 14.49, 2, 0)) + (SI(MOYENNE(SPA), 15.49, 2, 0)) + (SI(MOYENNE(SPA), 16.49, 2, 0)) + (SI(MOYENNE(SPA), 17.49, 2, 0)), 0)

        Dim BS3() As Integer = {CInt(TextBoxFinishing.Text), CInt(TextBoxTechnique.Text)}
        ' BS3 holds the same two values as BS2, and the expression matches the one for NUDPrecTir,
        ' so the two controls always receive the same value.
        NUDTechTir.Value = Math.Round(51 + CInt(TextBoxFinishing.Text) + CInt(TextBoxTechnique.Text) + (SI(MOYENNE(BS3), 14.49, 2, 0)) + (SI(MOYENNE(BS3), 15.49, 2, 0)) + (SI(MOYENNE(BS3), 16.49, 2, 0)) + (SI(MOYENNE(BS3), 17.49, 2, 0)), 0)

        ' Free kick is the single input, doubled on base 51.
        NUDPrecCF.Value = Math.Round(51 + CInt(TextBoxFK.Text) * 2 + (SI(MOYENNE({CInt(TextBoxFK.Text)}), 14.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxFK.Text)}), 15.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxFK.Text)}), 16.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxFK.Text)}), 17.49, 2, 0)), 0)

        Dim BS4() As Integer = {CInt(TextBoxCrossing.Text), CInt(TextBoxFK.Text)}
        ' Crossing and FK each count once on base 51. Crossing also feeds NUDPrecPasLg and FK also
        ' feeds NUDPrecCF.
        NUDEffet.Value = Math.Round(51 + CInt(TextBoxCrossing.Text) + CInt(TextBoxFK.Text) + (SI(MOYENNE(BS4), 14.49, 2, 0)) + (SI(MOYENNE(BS4), 15.49, 2, 0)) + (SI(MOYENNE(BS4), 16.49, 2, 0)) + (SI(MOYENNE(BS4), 17.49, 2, 0)), 0)

        'Condition de creation: Heading FM * 2 = HEADING
        NUDTete.Value = Math.Round(51 + CInt(TextBoxHeading.Text) * 2 + (SI(MOYENNE({CInt(TextBoxHeading.Text)}), 14.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxHeading.Text)}), 15.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxHeading.Text)}), 16.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxHeading.Text)}), 17.49, 2, 0)), 0)

        NUDDetente.Value = Math.Round(51 + CInt(TextBoxJumping.Text) * 2 + (SI(MOYENNE({CInt(TextBoxJumping.Text)}), 14.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxJumping.Text)}), 15.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxJumping.Text)}), 16.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxJumping.Text)}), 17.49, 2, 0)), 0)

        ' Technique feeds seven controls: NUDAttaque, NUDPrecPasLg, NUDVitPasLg, NUDPrecTir,
        ' NUDPuisTir, NUDTechTir and this one. Changing that single text box therefore moves all
        ' of them.
        NUDTech.Value = Math.Round(51 + CInt(TextBoxTechnique.Text) * 2 + (SI(MOYENNE({CInt(TextBoxTechnique.Text)}), 14.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxTechnique.Text)}), 15.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxTechnique.Text)}), 16.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxTechnique.Text)}), 17.49, 2, 0)), 0) 'Plasticity (PES)

        NUDAgres.Value = Math.Round(51 + CInt(TextBoxAggression.Text) * 2 + (SI(MOYENNE({CInt(TextBoxAggression.Text)}), 14.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxAggression.Text)}), 15.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxAggression.Text)}), 16.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxAggression.Text)}), 17.49, 2, 0)), 0)

        'MentalFM = WorkRate + Determination + Bravery
        Dim CDP() As Integer = {CInt(TextBoxDetermination.Text), CInt(TextBoxBravery.Text), CInt(TextBoxWorkRate.Text)}
        ' Uses the three-input pattern with base 31. The array order (Determination, Bravery, Work
        ' Rate) does not affect the sum.
        NUDMental.Value = Math.Round(31 + CInt(TextBoxDetermination.Text) + CInt(TextBoxBravery.Text) + CInt(TextBoxWorkRate.Text) + (SI(MOYENNE(CDP), 14.49, 2, 0)) + (SI(MOYENNE(CDP), 15.49, 2, 0)) + (SI(MOYENNE(CDP), 16.49, 2, 0)) + (SI(MOYENNE(CDP), 17.49, 2, 0)), 0)

        'Defaut (50, si pas définie ds la db)
        NUDTechGB.Value = 50


        ' The base is 50 rather than 51, so a Teamwork of v gives one less than the other doubled
        ' single inputs. A Teamwork of 20 gives 90 rather than 91 before the SI terms.
        NUDJeuEquipe.Value = Math.Round(50 + CInt(TextBoxTeamwork.Text) * 2 + (SI(MOYENNE({CInt(TextBoxTeamwork.Text)}), 14.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxTeamwork.Text)}), 15.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxTeamwork.Text)}), 16.49, 2, 0)) + (SI(MOYENNE({CInt(TextBoxTeamwork.Text)}), 17.49, 2, 0)), 0)

    End Sub
End Class
