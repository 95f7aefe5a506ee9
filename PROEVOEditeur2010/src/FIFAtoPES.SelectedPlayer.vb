Partial Public Class FIFAtoPES
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the identity and rating boxes from the selected row of vuetriee. It then converts the
    ''' row with the goalkeeper or outfield routines and shows the result.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        ' When the selection is cleared, SelectedIndices is empty, the loop body is skipped and
        ' the boxes keep the previous player. With several rows selected, each pass overwrites
        ' every box and runs a conversion, so the last index in the collection wins.
        Dim indice As Integer
        'Methode 1
        For Each indice In ListView1.SelectedIndices
            ' SI2 is not local, so it keeps this row index after the handler returns. Every column
            ' below is read from this same row.
            SI2 = indice
            ' Row layout of vuetriee: 1 last name, 2 first name, 3 age, 4 nationality, 5 club, 6
            ' height, 7 weight. Date of birth (81), nickname (82) and squad number (83) sit after
            ' all the ratings.
            TextBoxLastName.Text = vuetriee(SI2)(1).ToString
            ' Each identity cell goes through ToString, so a cell that is Nothing throws a
            ' NullReferenceException here, and the boxes after it keep showing the previous
            ' player.
            TextBoxFirstName.Text = vuetriee(SI2)(2).ToString
            ' The boxes are filled in screen order, not column order, so the index jumps from 2 to
            ' 82 and back to 3. If a column moves in vuetriee, change it here by its index, not by
            ' its place in this list.
            TextBoxNickName.Text = vuetriee(SI2)(82).ToString
            TextBoxAge2.Text = vuetriee(SI2)(3).ToString
            ' Column 81 is shown exactly as ToString renders it. No date format is applied here,
            ' so the box mirrors whatever form the cell holds.
            TextBoxDateOfBirth.Text = vuetriee(SI2)(81).ToString
            TextBoxNationality2.Text = vuetriee(SI2)(4).ToString
            ' Height and weight go into the boxes as plain text, with no unit or conversion
            ' applied in this handler.
            TextBoxHeight2.Text = vuetriee(SI2)(6).ToString
            TextBoxWeight2.Text = vuetriee(SI2)(7).ToString
            ' Club is read from column 5 even though it is filled after columns 6 and 7.
            TextBoxClub2.Text = vuetriee(SI2)(5).ToString
            ' Column 83 is the highest index read, so every row of vuetriee must hold at least 84
            ' cells, or this line throws an out-of-range exception.
            TextBoxSquadNumber.Text = vuetriee(SI2)(83).ToString

            ' Columns 8..21 are the technical block, 22..35 mental, 36..43 physical, 44..48
            ' consistency and 49..59 goalkeeper. Unlike the identity fields, these are assigned
            ' without ToString and leave the conversion to text to Visual Basic.
            TextBoxCorners.Text = vuetriee(SI2)(8)
            ' Within each rating block the boxes run in alphabetical order of their names, and
            ' their columns are consecutive. Each box reads one column above the box before it, so
            ' a neighbour makes an index easy to check, and inserting a column shifts every index
            ' after it.
            TextBoxCrossing.Text = vuetriee(SI2)(9)
            TextBoxDribbling.Text = vuetriee(SI2)(10)
            TextBoxFinishing.Text = vuetriee(SI2)(11)
            TextBoxFirstTouch.Text = vuetriee(SI2)(12)
            TextBoxFK.Text = vuetriee(SI2)(13)
            TextBoxHeading.Text = vuetriee(SI2)(14)
            TextBoxLongShots.Text = vuetriee(SI2)(15)
            TextBoxLongThrows.Text = vuetriee(SI2)(16)
            TextBoxMarking.Text = vuetriee(SI2)(17)
            TextBoxPassing.Text = vuetriee(SI2)(18)
            TextBoxPenTaking.Text = vuetriee(SI2)(19)
            TextBoxTackling.Text = vuetriee(SI2)(20)
            ' Technique at 21 closes the technical block, and the mental block picks up at 22 with
            ' no gap.
            TextBoxTechnique.Text = vuetriee(SI2)(21)
            'Mental
            TextBoxAggression.Text = vuetriee(SI2)(22)
            ' The fourteen mental boxes cover columns 22 through 35. Work Rate must land on 35 for
            ' the physical block to start at 36.
            TextBoxAnticipation.Text = vuetriee(SI2)(23)
            TextBoxBravery.Text = vuetriee(SI2)(24)
            TextBoxComposure.Text = vuetriee(SI2)(25)
            TextBoxConcentration.Text = vuetriee(SI2)(26)
            TextBoxCreativity.Text = vuetriee(SI2)(27)
            TextBoxDecisions.Text = vuetriee(SI2)(28)
            TextBoxDetermination.Text = vuetriee(SI2)(29)
            TextBoxFlair.Text = vuetriee(SI2)(30)
            TextBoxInfluence.Text = vuetriee(SI2)(31)
            TextBoxOffTheBall.Text = vuetriee(SI2)(32)
            TextBoxPositionning.Text = vuetriee(SI2)(33)
            TextBoxTeamwork.Text = vuetriee(SI2)(34)
            ' Work Rate at 35 is the last mental cell.
            TextBoxWorkRate.Text = vuetriee(SI2)(35)
            'Physical
            TextBoxAcceleration.Text = vuetriee(SI2)(36)
            ' The eight physical boxes cover columns 36 to 43, in the same alphabetical,
            ' consecutive order.
            TextBoxAgility.Text = vuetriee(SI2)(37)
            TextBoxBalance.Text = vuetriee(SI2)(38)
            TextBoxJumping.Text = vuetriee(SI2)(39)
            TextBoxNaturalFitness.Text = vuetriee(SI2)(40)
            TextBoxPace.Text = vuetriee(SI2)(41)
            TextBoxStamina.Text = vuetriee(SI2)(42)
            ' Strength at 43 ends the physical block, just before the consistency cells start at
            ' 44.
            TextBoxStrength.Text = vuetriee(SI2)(43)
            'Consistency
            TextBoxConsistency.Text = vuetriee(SI2)(44)
            ' Nothing later in this handler reads the consistency boxes back; they are filled here
            ' for display.
            TextBoxDirtiness.Text = vuetriee(SI2)(45)
            TextBoxImportantMatch.Text = vuetriee(SI2)(46)
            TextBoxInjuryProness.Text = vuetriee(SI2)(47)
            ' Versatility at 48 ends the five consistency cells, so the goalkeeper block starts at
            ' 49.
            TextBoxVersatility.Text = vuetriee(SI2)(48)
            'Goalkeeper
            TextBoxAerialAbility.Text = vuetriee(SI2)(49)
            ' Goalkeeper ratings are filled for every player, outfield ones included. The choice
            ' between the two conversions is made only after all the boxes are set.
            TextBoxCommandofAera.Text = vuetriee(SI2)(50)
            TextBoxCommunication.Text = vuetriee(SI2)(51)
            TextBoxEccentricity.Text = vuetriee(SI2)(52)
            TextBoxHandling.Text = vuetriee(SI2)(53)
            TextBoxKicking.Text = vuetriee(SI2)(54)
            TextBoxOneonOnes.Text = vuetriee(SI2)(55)
            TextBoxReflexes.Text = vuetriee(SI2)(56)
            TextBoxRushingOut.Text = vuetriee(SI2)(57)
            TextBoxTendencyPunch.Text = vuetriee(SI2)(58)
            ' Throwing at 59 is the last goalkeeper cell. The foot and position values run on from
            ' 60 to 80.
            TextBoxThrowing.Text = vuetriee(SI2)(59)
            'Attributes particuliers
            TextBoxLeftFoot.Text = vuetriee(SI2)(60)
            ' Left and right foot, columns 60 and 61, come before the position values. From 62 on,
            ' each box reads the next column in turn.
            TextBoxRightFoot.Text = vuetriee(SI2)(61)
            ' Column 62 is also the value compared with 20 below to pick the goalkeeper path, so
            ' this box shows the number that decided the branch.
            TextBoxGK.Text = vuetriee(SI2)(62)
            TextBoxSW.Text = vuetriee(SI2)(63)
            TextBoxDL.Text = vuetriee(SI2)(64)
            TextBoxDC.Text = vuetriee(SI2)(65)
            TextBoxDR.Text = vuetriee(SI2)(66)
            TextBoxDM.Text = vuetriee(SI2)(67)
            TextBoxWBL.Text = vuetriee(SI2)(68)
            TextBoxWBR.Text = vuetriee(SI2)(69)
            TextBoxML.Text = vuetriee(SI2)(70)
            TextBoxMC.Text = vuetriee(SI2)(71)
            TextBoxMR.Text = vuetriee(SI2)(72)
            TextBoxAML.Text = vuetriee(SI2)(73)
            TextBoxAMC.Text = vuetriee(SI2)(74)
            TextBoxAMR.Text = vuetriee(SI2)(75)
            TextBoxST.Text = vuetriee(SI2)(76)
            TextBoxFR.Text = vuetriee(SI2)(77)
            ' Columns 78 to 80 fill the Left, Centre and Right boxes and end the rating part of
            ' the row, just before date of birth at 81.
            TextBoxLeft.Text = vuetriee(SI2)(78)
            TextBoxCentre.Text = vuetriee(SI2)(79)
            TextBoxRight.Text = vuetriee(SI2)(80)
            ' Only a column 62 value of exactly 20 takes the goalkeeper conversion and goalkeeper
            ' special abilities. Every other value, 19 included, takes the outfield path, so the
            ' two branches never both run for one row.
            If vuetriee(SI2)(62) = 20 Then
                ' Neither routine takes arguments, so this row reaches them only through state set
                ' above, such as SI2 and the boxes just filled.
                ConvertFMtoPESGK()
                ' In both branches the special-ability routine is called second, after the rating
                ' conversion for the same kind of player.
                ConvertSpecialAbilityGK()
            Else
                ' Any column 62 value other than 20 reaches this branch. For example, a row whose
                ' GK box shows 1 takes the outfield conversion.
                ConvertFMtoPESPlayer()
                ' This mirrors the goalkeeper branch: rating conversion first, special abilities
                ' second, and then the shared display call after the If.
                ConvertSpecialAbilityPlayers()
            End If
            ' Runs once per selected row, after that row's conversion.
            AfficherInfoJoueur()

        Next
        ' Return at the end of a Sub leaves exactly as falling through to End Sub would.
        Return
    End Sub

    '------Modif attributs ---------
    Private Sub NUDAttaque_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDAttaque.ValueChanged
        ' AttaqueS holds the text form of Value only long enough for it to be parsed into
        ' AttaqueI.
        Dim AttaqueS As String
        ' AttaqueI is the whole number that every band test below compares against.
        Dim AttaqueI As Integer
        ' Setting Minimum or Maximum pulls an out-of-range Value into 1..99 and raises this event
        ' again from inside itself. The outer call then reads the corrected value: a Value of 0
        ' becomes 1 and is coloured white, a Value of 100 becomes 99 and is coloured red.
        Me.NUDAttaque.Minimum = 1
        ' Maximum is set after Minimum. By then Value is already at least 1, so this step can only
        ' lower a value above 99.
        Me.NUDAttaque.Maximum = 99
        ' Value is a Decimal. It is turned into text here and parsed back, so Integer.Parse needs
        ' whole-number text: 87 gives "87" and then 87.
        AttaqueS = Me.NUDAttaque.Value
        ' For Value 92 the text is "92", the parse gives 92, and the chain below picks orange.
        AttaqueI = Integer.Parse(AttaqueS)
        ' Colour bands, checked top down: 95..99 red, 90..94 orange, 80..89 yellow, 75..79
        ' green-yellow, everything else white. At the edges, 95 is red, 94 and 90 orange, 89 and
        ' 80 yellow, 79 and 75 green-yellow, 74 white.
        If AttaqueI > 94 And AttaqueI < 100 Then
            ' The < 100 half of this test cannot fail once Maximum is 99, so in practice red means
            ' 95 through 99.
            NUDAttaque.BackColor = Drawing.Color.Red
        ElseIf AttaqueI < 95 And AttaqueI > 89 Then
            ' This test is reached only for values of 94 or less, so > 89 alone decides orange: 90
            ' through 94 land here.
            NUDAttaque.BackColor = Drawing.Color.Orange
        ElseIf AttaqueI < 90 And AttaqueI > 79 Then
            ' Take 85: it fails the two tests above and passes this one, so the box turns yellow.
            NUDAttaque.BackColor = Drawing.Color.Yellow
        ElseIf AttaqueI < 80 And AttaqueI > 74 Then
            ' Take 77: it reaches this fourth test and turns green-yellow.
            NUDAttaque.BackColor = Drawing.Color.GreenYellow
        Else
            ' After the clamp, white covers 1 through 74, so 50 and 1 both end here.
            NUDAttaque.BackColor = Drawing.Color.White
        End If
    End Sub


    ''' <summary>
    ''' Same 1..99 clamp, re-entry and colour bands as NUDAttaque_ValueChanged. The comparisons are
    ''' written in the other order but select the same ranges.
    ''' </summary>
    Private Sub NUDDefense_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDDefense.ValueChanged
        Dim DefenseS As String
        Dim DefenseI As Integer
        Me.NUDDefense.Minimum = 1
        Me.NUDDefense.Maximum = 99
        DefenseS = Me.NUDDefense.Value
        ' For Value 96, DefenseS is "96" and DefenseI is 96. The first test (96 < 100 and 96 > 94)
        ' makes the box red.
        DefenseI = Integer.Parse(DefenseS)
        ' And evaluates both comparisons every time, unlike AndAlso. For plain Integer tests the
        ' outcome is the same, just without short-circuiting.
        If DefenseI < 100 And DefenseI > 94 Then
            NUDDefense.BackColor = Drawing.Color.Red
        ElseIf DefenseI < 95 And DefenseI > 89 Then
            NUDDefense.BackColor = Drawing.Color.Orange
        ElseIf DefenseI < 90 And DefenseI > 79 Then
            NUDDefense.BackColor = Drawing.Color.Yellow
        ElseIf DefenseI < 80 And DefenseI > 74 Then
            NUDDefense.BackColor = Drawing.Color.GreenYellow
        Else
            ' A Value of 74, one below the green-yellow band, ends here as white.
            NUDDefense.BackColor = Drawing.Color.White
        End If
    End Sub


    ''' <summary>
    ''' Same 1..99 clamp and colour bands as NUDAttaque_ValueChanged.
    ''' </summary>
    Private Sub NUDEqui_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDEqui.ValueChanged
        Dim EquiS As String
        Dim EquiI As Integer
        Me.NUDEqui.Minimum = 1
        Me.NUDEqui.Maximum = 99
        ' Assigning the Decimal Value to a String uses Visual Basic's implicit conversion under
        ' the current culture. Integer.Parse below uses the same culture, so whole numbers
        ' round-trip.
        EquiS = Me.NUDEqui.Value
        ' For 80, the first two tests fail, since 80 is not above 94 or 89, and the third gives
        ' yellow.
        EquiI = Integer.Parse(EquiS)
        If EquiI < 100 And EquiI > 94 Then
            NUDEqui.BackColor = Drawing.Color.Red
        ElseIf EquiI < 95 And EquiI > 89 Then
            NUDEqui.BackColor = Drawing.Color.Orange
        ElseIf EquiI < 90 And EquiI > 79 Then
            NUDEqui.BackColor = Drawing.Color.Yellow
        ElseIf EquiI < 80 And EquiI > 74 Then
            NUDEqui.BackColor = Drawing.Color.GreenYellow
        Else
            NUDEqui.BackColor = Drawing.Color.White
        End If
    End Sub

    ''' <summary>
    ''' Same 1..99 clamp and colour bands as NUDAttaque_ValueChanged.
    ''' </summary>
    Private Sub NUDCondPhys_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDCondPhys.ValueChanged
        Dim CPS As String
        Dim CPI As Integer
        ' The limits are reassigned on every change. Once they already equal 1 and 99, these two
        ' lines leave an in-range Value alone and raise no further event.
        Me.NUDCondPhys.Minimum = 1
        Me.NUDCondPhys.Maximum = 99
        CPS = Me.NUDCondPhys.Value
        ' For 75, only the fourth test passes, so the box turns green-yellow; 74 would fall
        ' through to white.
        CPI = Integer.Parse(CPS)
        If CPI < 100 And CPI > 94 Then
            NUDCondPhys.BackColor = Drawing.Color.Red
        ElseIf CPI < 95 And CPI > 89 Then
            NUDCondPhys.BackColor = Drawing.Color.Orange
        ElseIf CPI < 90 And CPI > 79 Then
            NUDCondPhys.BackColor = Drawing.Color.Yellow
        ElseIf CPI < 80 And CPI > 74 Then
            NUDCondPhys.BackColor = Drawing.Color.GreenYellow
        Else
            NUDCondPhys.BackColor = Drawing.Color.White
        End If
    End Sub

    ''' <summary>
    ''' Same 1..99 clamp and colour bands as NUDAttaque_ValueChanged.
    ''' </summary>
    Private Sub NUDVitMax_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDVitMax.ValueChanged
        Dim VMaxS As String
        Dim VMaxI As Integer
        Me.NUDVitMax.Minimum = 1
        Me.NUDVitMax.Maximum = 99
        VMaxS = Me.NUDVitMax.Value
        ' For 99, the highest value the clamp allows, the first test passes and the box turns red.
        VMaxI = Integer.Parse(VMaxS)
        If VMaxI < 100 And VMaxI > 94 Then
            NUDVitMax.BackColor = Drawing.Color.Red
        ElseIf VMaxI < 95 And VMaxI > 89 Then
            NUDVitMax.BackColor = Drawing.Color.Orange
        ElseIf VMaxI < 90 And VMaxI > 79 Then
            NUDVitMax.BackColor = Drawing.Color.Yellow
        ElseIf VMaxI < 80 And VMaxI > 74 Then
            NUDVitMax.BackColor = Drawing.Color.GreenYellow
        Else
            ' Any value from 1 to 74 ends here, including the lowest allowed value, 1.
            NUDVitMax.BackColor = Drawing.Color.White
        End If
    End Sub

    ''' <summary>
    ''' Same 1..99 clamp and colour bands as NUDAttaque_ValueChanged.
    ''' </summary>
    Private Sub NUDAccel_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDAccel.ValueChanged
        Dim AccelS As String
        Dim AccelI As Integer
        Me.NUDAccel.Minimum = 1
        Me.NUDAccel.Maximum = 99
        AccelS = Me.NUDAccel.Value
        ' For 90, the first test fails (90 is not above 94) and the second passes, giving orange.
        AccelI = Integer.Parse(AccelS)
        If AccelI < 100 And AccelI > 94 Then
            NUDAccel.BackColor = Drawing.Color.Red
        ElseIf AccelI < 95 And AccelI > 89 Then
            NUDAccel.BackColor = Drawing.Color.Orange
        ElseIf AccelI < 90 And AccelI > 79 Then
            NUDAccel.BackColor = Drawing.Color.Yellow
        ElseIf AccelI < 80 And AccelI > 74 Then
            NUDAccel.BackColor = Drawing.Color.GreenYellow
        Else
            NUDAccel.BackColor = Drawing.Color.White
        End If
    End Sub

    ''' <summary>
    ''' Same 1..99 clamp and colour bands as NUDAttaque_ValueChanged.
    ''' </summary>
    Private Sub NUDReac_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDReac.ValueChanged
        Dim ReacS As String
        Dim ReacI As Integer
        ' Each handler sets limits and colour only on its own control, so a change in NUDReac
        ' leaves every other box as it was.
        Me.NUDReac.Minimum = 1
        Me.NUDReac.Maximum = 99
        ReacS = Me.NUDReac.Value
        ' For 94, the top of the orange band, 94 > 94 is false, so red is skipped and orange
        ' follows.
        ReacI = Integer.Parse(ReacS)
        If ReacI < 100 And ReacI > 94 Then
            NUDReac.BackColor = Drawing.Color.Red
        ElseIf ReacI < 95 And ReacI > 89 Then
            NUDReac.BackColor = Drawing.Color.Orange
        ElseIf ReacI < 90 And ReacI > 79 Then
            NUDReac.BackColor = Drawing.Color.Yellow
        ElseIf ReacI < 80 And ReacI > 74 Then
            NUDReac.BackColor = Drawing.Color.GreenYellow
        Else
            NUDReac.BackColor = Drawing.Color.White
        End If
    End Sub

    ''' <summary>
    ''' Same 1..99 clamp and colour bands as NUDAttaque_ValueChanged.
    ''' </summary>
    Private Sub NUDAgilite_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDAgilite.ValueChanged
        Dim AgiliteS As String
        Dim AgiliteI As Integer
        Me.NUDAgilite.Minimum = 1
        Me.NUDAgilite.Maximum = 99
        AgiliteS = Me.NUDAgilite.Value
        ' For 89, the orange test fails (89 is not above 89) and the yellow test passes.
        AgiliteI = Integer.Parse(AgiliteS)
        If AgiliteI < 100 And AgiliteI > 94 Then
            NUDAgilite.BackColor = Drawing.Color.Red
        ElseIf AgiliteI < 95 And AgiliteI > 89 Then
            NUDAgilite.BackColor = Drawing.Color.Orange
        ElseIf AgiliteI < 90 And AgiliteI > 79 Then
            NUDAgilite.BackColor = Drawing.Color.Yellow
        ElseIf AgiliteI < 80 And AgiliteI > 74 Then
            NUDAgilite.BackColor = Drawing.Color.GreenYellow
        Else
            NUDAgilite.BackColor = Drawing.Color.White
        End If
    End Sub

    ''' <summary>
    ''' Same 1..99 clamp and colour bands as NUDAttaque_ValueChanged.
    ''' </summary>
    Private Sub NUDPrecDrib_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDPrecDrib.ValueChanged
        Dim PrecDribS As String
        Dim PrecDribI As Integer
        Me.NUDPrecDrib.Minimum = 1
        Me.NUDPrecDrib.Maximum = 99
        PrecDribS = Me.NUDPrecDrib.Value
        ' For 79, the red, orange and yellow tests all fail, and 79 > 74 gives green-yellow.
        PrecDribI = Integer.Parse(PrecDribS)
        If PrecDribI < 100 And PrecDribI > 94 Then
            NUDPrecDrib.BackColor = Drawing.Color.Red
        ElseIf PrecDribI < 95 And PrecDribI > 89 Then
            NUDPrecDrib.BackColor = Drawing.Color.Orange
        ElseIf PrecDribI < 90 And PrecDribI > 79 Then
            NUDPrecDrib.BackColor = Drawing.Color.Yellow
        ElseIf PrecDribI < 80 And PrecDribI > 74 Then
            NUDPrecDrib.BackColor = Drawing.Color.GreenYellow
        Else
            NUDPrecDrib.BackColor = Drawing.Color.White
        End If
    End Sub

    ''' <summary>
    ''' Same 1..99 clamp and colour bands as NUDAttaque_ValueChanged.
    ''' </summary>
    Private Sub NUDVitDrib_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDVitDrib.ValueChanged
        Dim VitDribS As String
        Dim VitDribI As Integer
        Me.NUDVitDrib.Minimum = 1
        Me.NUDVitDrib.Maximum = 99
        VitDribS = Me.NUDVitDrib.Value
        ' For 95, the lowest red value, 95 > 94 holds and the box turns red.
        VitDribI = Integer.Parse(VitDribS)
        If VitDribI < 100 And VitDribI > 94 Then
            NUDVitDrib.BackColor = Drawing.Color.Red
        ElseIf VitDribI < 95 And VitDribI > 89 Then
            NUDVitDrib.BackColor = Drawing.Color.Orange
        ElseIf VitDribI < 90 And VitDribI > 79 Then
            NUDVitDrib.BackColor = Drawing.Color.Yellow
        ElseIf VitDribI < 80 And VitDribI > 74 Then
            NUDVitDrib.BackColor = Drawing.Color.GreenYellow
        Else
            NUDVitDrib.BackColor = Drawing.Color.White
        End If
    End Sub

    ''' <summary>
    ''' Same 1..99 clamp and colour bands as NUDAttaque_ValueChanged.
    ''' </summary>
    Private Sub NUDPrecPasCt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDPrecPasCt.ValueChanged
        Dim PrecPasCtS As String
        Dim PrecPasCtI As Integer
        Me.NUDPrecPasCt.Minimum = 1
        Me.NUDPrecPasCt.Maximum = 99
        PrecPasCtS = Me.NUDPrecPasCt.Value
        ' For 60, every band test fails and the final Else sets white.
        PrecPasCtI = Integer.Parse(PrecPasCtS)
        If PrecPasCtI < 100 And PrecPasCtI > 94 Then
            NUDPrecPasCt.BackColor = Drawing.Color.Red
        ElseIf PrecPasCtI < 95 And PrecPasCtI > 89 Then
            NUDPrecPasCt.BackColor = Drawing.Color.Orange
        ElseIf PrecPasCtI < 90 And PrecPasCtI > 79 Then
            NUDPrecPasCt.BackColor = Drawing.Color.Yellow
        ElseIf PrecPasCtI < 80 And PrecPasCtI > 74 Then
            NUDPrecPasCt.BackColor = Drawing.Color.GreenYellow
        Else
            NUDPrecPasCt.BackColor = Drawing.Color.White
        End If
    End Sub

    ''' <summary>
    ''' Same 1..99 clamp and colour bands as NUDAttaque_ValueChanged.
    ''' </summary>
    Private Sub NUDVitPasCt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDVitPasCt.ValueChanged
        Dim VitPasCtS As String
        Dim VitPasCtI As Integer
        Me.NUDVitPasCt.Minimum = 1
        Me.NUDVitPasCt.Maximum = 99
        VitPasCtS = Me.NUDVitPasCt.Value
        ' For 88: not above 94, not above 89, but above 79, so yellow.
        VitPasCtI = Integer.Parse(VitPasCtS)
        If VitPasCtI < 100 And VitPasCtI > 94 Then
            NUDVitPasCt.BackColor = Drawing.Color.Red
        ElseIf VitPasCtI < 95 And VitPasCtI > 89 Then
            NUDVitPasCt.BackColor = Drawing.Color.Orange
        ElseIf VitPasCtI < 90 And VitPasCtI > 79 Then
            NUDVitPasCt.BackColor = Drawing.Color.Yellow
        ElseIf VitPasCtI < 80 And VitPasCtI > 74 Then
            NUDVitPasCt.BackColor = Drawing.Color.GreenYellow
        Else
            NUDVitPasCt.BackColor = Drawing.Color.White
        End If
    End Sub

    ''' <summary>
    ''' Same 1..99 clamp and colour bands as NUDAttaque_ValueChanged.
    ''' </summary>
    Private Sub NUDPrecPasLg_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDPrecPasLg.ValueChanged
        Dim PrecPasLgS As String
        Dim PrecPasLgI As Integer
        Me.NUDPrecPasLg.Minimum = 1
        Me.NUDPrecPasLg.Maximum = 99
        PrecPasLgS = Me.NUDPrecPasLg.Value
        ' For 91, red fails on 91 > 94 and orange passes.
        PrecPasLgI = Integer.Parse(PrecPasLgS)
        If PrecPasLgI < 100 And PrecPasLgI > 94 Then
            NUDPrecPasLg.BackColor = Drawing.Color.Red
        ElseIf PrecPasLgI < 95 And PrecPasLgI > 89 Then
            NUDPrecPasLg.BackColor = Drawing.Color.Orange
        ElseIf PrecPasLgI < 90 And PrecPasLgI > 79 Then
            NUDPrecPasLg.BackColor = Drawing.Color.Yellow
        ElseIf PrecPasLgI < 80 And PrecPasLgI > 74 Then
            NUDPrecPasLg.BackColor = Drawing.Color.GreenYellow
        Else
            NUDPrecPasLg.BackColor = Drawing.Color.White
        End If
    End Sub

    ''' <summary>
    ''' Same 1..99 clamp and colour bands as NUDAttaque_ValueChanged.
    ''' </summary>
    Private Sub NUDVitPasLg_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDVitPasLg.ValueChanged
        Dim VitPasLgS As String
        Dim VitPasLgI As Integer
        Me.NUDVitPasLg.Minimum = 1
        Me.NUDVitPasLg.Maximum = 99
        VitPasLgS = Me.NUDVitPasLg.Value
        ' For 76, the fourth test is the first to pass, and the box turns green-yellow.
        VitPasLgI = Integer.Parse(VitPasLgS)
        If VitPasLgI < 100 And VitPasLgI > 94 Then
            NUDVitPasLg.BackColor = Drawing.Color.Red
        ElseIf VitPasLgI < 95 And VitPasLgI > 89 Then
            NUDVitPasLg.BackColor = Drawing.Color.Orange
        ElseIf VitPasLgI < 90 And VitPasLgI > 79 Then
            NUDVitPasLg.BackColor = Drawing.Color.Yellow
        ElseIf VitPasLgI < 80 And VitPasLgI > 74 Then
            NUDVitPasLg.BackColor = Drawing.Color.GreenYellow
        Else
            NUDVitPasLg.BackColor = Drawing.Color.White
        End If
    End Sub

    ''' <summary>
    ''' Same 1..99 clamp and colour bands as NUDAttaque_ValueChanged.
    ''' </summary>
    Private Sub NUDPrecTir_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDPrecTir.ValueChanged
        Dim PrecTirS As String
        Dim PrecTirI As Integer
        Me.NUDPrecTir.Minimum = 1
        Me.NUDPrecTir.Maximum = 99
        PrecTirS = Me.NUDPrecTir.Value
        ' For 97, the first test passes at once and the box turns red.
        PrecTirI = Integer.Parse(PrecTirS)
        If PrecTirI < 100 And PrecTirI > 94 Then
            NUDPrecTir.BackColor = Drawing.Color.Red
        ElseIf PrecTirI < 95 And PrecTirI > 89 Then
            NUDPrecTir.BackColor = Drawing.Color.Orange
        ElseIf PrecTirI < 90 And PrecTirI > 79 Then
            NUDPrecTir.BackColor = Drawing.Color.Yellow
        ElseIf PrecTirI < 80 And PrecTirI > 74 Then
            NUDPrecTir.BackColor = Drawing.Color.GreenYellow
        Else
            NUDPrecTir.BackColor = Drawing.Color.White
        End If
    End Sub

    ''' <summary>
    ''' Same 1..99 clamp and colour bands as NUDAttaque_ValueChanged.
    ''' </summary>
    Private Sub NUDPuisTir_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDPuisTir.ValueChanged
        Dim PuisTirS As String
        Dim PuisTirI As Integer
        Me.NUDPuisTir.Minimum = 1
        Me.NUDPuisTir.Maximum = 99
        PuisTirS = Me.NUDPuisTir.Value
        ' For 83, red and orange fail and the yellow band catches it.
        PuisTirI = Integer.Parse(PuisTirS)
        If PuisTirI < 100 And PuisTirI > 94 Then
            NUDPuisTir.BackColor = Drawing.Color.Red
        ElseIf PuisTirI < 95 And PuisTirI > 89 Then
            NUDPuisTir.BackColor = Drawing.Color.Orange
        ElseIf PuisTirI < 90 And PuisTirI > 79 Then
            NUDPuisTir.BackColor = Drawing.Color.Yellow
        ElseIf PuisTirI < 80 And PuisTirI > 74 Then
            NUDPuisTir.BackColor = Drawing.Color.GreenYellow
        Else
            NUDPuisTir.BackColor = Drawing.Color.White
        End If
    End Sub

    ''' <summary>
    ''' Same 1..99 clamp and colour bands as NUDAttaque_ValueChanged.
    ''' </summary>
    Private Sub NUDTechTir_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDTechTir.ValueChanged
        Dim TechTirS As String
        Dim TechTirI As Integer
        Me.NUDTechTir.Minimum = 1
        Me.NUDTechTir.Maximum = 99
        TechTirS = Me.NUDTechTir.Value
        ' For 70, all four band tests fail and white is set.
        TechTirI = Integer.Parse(TechTirS)
        If TechTirI < 100 And TechTirI > 94 Then
            NUDTechTir.BackColor = Drawing.Color.Red
        ElseIf TechTirI < 95 And TechTirI > 89 Then
            NUDTechTir.BackColor = Drawing.Color.Orange
        ElseIf TechTirI < 90 And TechTirI > 79 Then
            NUDTechTir.BackColor = Drawing.Color.Yellow
        ElseIf TechTirI < 80 And TechTirI > 74 Then
            NUDTechTir.BackColor = Drawing.Color.GreenYellow
        Else
            NUDTechTir.BackColor = Drawing.Color.White
        End If
    End Sub

    ''' <summary>
    ''' Same 1..99 clamp and colour bands as NUDAttaque_ValueChanged.
    ''' </summary>
    Private Sub NUDPrecCF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDPrecCF.ValueChanged
        Dim PrecCFS As String
        Dim PrecCFI As Integer
        Me.NUDPrecCF.Minimum = 1
        Me.NUDPrecCF.Maximum = 99
        PrecCFS = Me.NUDPrecCF.Value
        ' For 92 the box turns orange, since 92 is below 95 and above 89.
        PrecCFI = Integer.Parse(PrecCFS)
        If PrecCFI < 100 And PrecCFI > 94 Then
            NUDPrecCF.BackColor = Drawing.Color.Red
        ElseIf PrecCFI < 95 And PrecCFI > 89 Then
            NUDPrecCF.BackColor = Drawing.Color.Orange
        ElseIf PrecCFI < 90 And PrecCFI > 79 Then
            NUDPrecCF.BackColor = Drawing.Color.Yellow
        ElseIf PrecCFI < 80 And PrecCFI > 74 Then
            NUDPrecCF.BackColor = Drawing.Color.GreenYellow
        Else
            NUDPrecCF.BackColor = Drawing.Color.White
        End If
    End Sub

    ''' <summary>
    ''' Same 1..99 clamp and colour bands as NUDAttaque_ValueChanged.
    ''' </summary>
    Private Sub NUDEffet_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDEffet.ValueChanged
        Dim EffetS As String
        Dim EffetI As Integer
        Me.NUDEffet.Minimum = 1
        Me.NUDEffet.Maximum = 99
        EffetS = Me.NUDEffet.Value
        ' For 81, just inside the yellow band, the third test is the first to pass.
        EffetI = Integer.Parse(EffetS)
        If EffetI < 100 And EffetI > 94 Then
            NUDEffet.BackColor = Drawing.Color.Red
        ElseIf EffetI < 95 And EffetI > 89 Then
            NUDEffet.BackColor = Drawing.Color.Orange
        ElseIf EffetI < 90 And EffetI > 79 Then
            NUDEffet.BackColor = Drawing.Color.Yellow
        ElseIf EffetI < 80 And EffetI > 74 Then
            NUDEffet.BackColor = Drawing.Color.GreenYellow
        Else
            NUDEffet.BackColor = Drawing.Color.White
        End If
    End Sub

    ''' <summary>
    ''' Colours NUDTete with the same bands as NUDAttaque_ValueChanged.
    ''' </summary>
    Private Sub NUDTete_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDTete.ValueChanged
        Dim TeteS As String
        Dim TeteI As Integer
        ' As in the other handlers, the 1..99 limits are set before Value is read, so a Value of 0
        ' or 100 is corrected first and raises this event again.
        Me.NUDTete.Minimum = 1
        Me.NUDTete.Maximum = 99
        ' Value is a Decimal passed through text, so Integer.Parse needs whole-number text here
        ' too.
        TeteS = Me.NUDTete.Value
        TeteI = Integer.Parse(TeteS)
        ' For 78, the green-yellow test is the first to pass.
        If TeteI < 100 And TeteI > 94 Then
            NUDTete.BackColor = Drawing.Color.Red
        ElseIf TeteI < 95 And TeteI > 89 Then
            NUDTete.BackColor = Drawing.Color.Orange
        ElseIf TeteI < 90 And TeteI > 79 Then
            NUDTete.BackColor = Drawing.Color.Yellow
        ElseIf TeteI < 80 And TeteI > 74 Then
            NUDTete.BackColor = Drawing.Color.GreenYellow
        Else
            NUDTete.BackColor = Drawing.Color.White
        End If
    End Sub

    ''' <summary>
    ''' Same 1..99 clamp and colour bands as NUDAttaque_ValueChanged.
    ''' </summary>
    Private Sub NUDDetente_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDDetente.ValueChanged
        Dim DetenteS As String
        Dim DetenteI As Integer
        Me.NUDDetente.Minimum = 1
        Me.NUDDetente.Maximum = 99
        DetenteS = Me.NUDDetente.Value
        ' For 93, red fails and orange passes.
        DetenteI = Integer.Parse(DetenteS)
        If DetenteI < 100 And DetenteI > 94 Then
            NUDDetente.BackColor = Drawing.Color.Red
        ElseIf DetenteI < 95 And DetenteI > 89 Then
            NUDDetente.BackColor = Drawing.Color.Orange
        ElseIf DetenteI < 90 And DetenteI > 79 Then
            NUDDetente.BackColor = Drawing.Color.Yellow
        ElseIf DetenteI < 80 And DetenteI > 74 Then
            NUDDetente.BackColor = Drawing.Color.GreenYellow
        Else
            NUDDetente.BackColor = Drawing.Color.White
        End If
    End Sub

    ''' <summary>
    ''' Same 1..99 clamp and colour bands as NUDAttaque_ValueChanged.
    ''' </summary>
    Private Sub NUDTech_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDTech.ValueChanged
        Dim TechS As String
        Dim TechI As Integer
        Me.NUDTech.Minimum = 1
        Me.NUDTech.Maximum = 99
        TechS = Me.NUDTech.Value
        ' For 98 the box turns red, for 86 yellow, and for 12 white.
        TechI = Integer.Parse(TechS)
        If TechI < 100 And TechI > 94 Then
            NUDTech.BackColor = Drawing.Color.Red
        ElseIf TechI < 95 And TechI > 89 Then
            NUDTech.BackColor = Drawing.Color.Orange
        ElseIf TechI < 90 And TechI > 79 Then
            NUDTech.BackColor = Drawing.Color.Yellow
        ElseIf TechI < 80 And TechI > 74 Then
            NUDTech.BackColor = Drawing.Color.GreenYellow
        Else
            NUDTech.BackColor = Drawing.Color.White
        End If
    End Sub

End Class
