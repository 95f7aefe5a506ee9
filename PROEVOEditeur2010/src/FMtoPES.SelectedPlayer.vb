' Fills the player detail panel of the FMtoPES form from the vuetriee row that matches the
' ListView1 selection, then hands off to either the goalkeeper or the outfield conversion routines
' and to AfficherInfoJoueur. The selection handler is the entry point. It copies the columns of
' the row into textboxes, picks one of two conversion paths from column 62, and ends with the
' display call. Each remaining handler belongs to one NumericUpDown. It limits that control to 1
' to 99 and colours its background by band: 95-99 red, 90-94 orange, 80-89 yellow, 75-79
' green-yellow, anything else white. All handlers share the form's controls and the vuetriee data,
' and none keeps state of its own.
Imports System.IO.Compression
Imports System.Security.Permissions
Imports System.Security.Cryptography
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Math
Imports rs_Checksum
Imports Tao.DevIl
Imports Microsoft.Office.Interop.Excel


Partial Public Class FMtoPES
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs whenever the list selection changes. Each entry of SelectedIndices is a position in
    ''' ListView1 and is used directly as a row index into vuetriee, so vuetriee must hold its rows
    ''' in the same order as the list items or another player's data is shown. When the selection is
    ''' cleared the collection is empty, the loop body never runs, and the textboxes keep the
    ''' previous player's values. With several items selected, each is processed in turn, and the
    ''' textbox values written by the last one are those left on screen.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        For Each SI2 In ListView1.SelectedIndices
            ' Identity columns as read here: 1 last name, 2 first name, 3 age, 4 nationality, 5
            ' club, 6 height, 7 weight, then 81 date of birth, 82 nickname and 83 squad number.
            ' These fields go through ToString, so whatever type the cell holds is shown as text.
            Me.TextBoxLastName.Text = vuetriee(SI2)(1).ToString

            Me.TextBoxFirstName.Text = vuetriee(SI2)(2).ToString


            Me.TextBoxNickName.Text = vuetriee(SI2)(82).ToString
            Me.TextBoxAge2.Text = vuetriee(SI2)(3).ToString
            Me.TextBoxDateOfBirth.Text = vuetriee(SI2)(81).ToString
            Me.TextBoxNationality2.Text = vuetriee(SI2)(4).ToString
            Me.TextBoxHeight2.Text = vuetriee(SI2)(6).ToString
            Me.TextBoxWeight2.Text = vuetriee(SI2)(7).ToString
            Me.TextBoxClub2.Text = vuetriee(SI2)(5).ToString

            Me.TextBoxSquadNumber.Text = vuetriee(SI2)(83).ToString

            ' Primary Skills 
            Me.TextBoxCorners.Text = vuetriee(SI2)(8)
            ' Columns 8 to 21 hold the fourteen primary skills in the order assigned. Unlike the
            ' identity fields, these are assigned without ToString, so turning the cell into text
            ' is left to Visual Basic's implicit conversion.
            Me.TextBoxCrossing.Text = vuetriee(SI2)(9)
            Me.TextBoxDribbling.Text = vuetriee(SI2)(10)
            Me.TextBoxFinishing.Text = vuetriee(SI2)(11)
            Me.TextBoxFirstTouch.Text = vuetriee(SI2)(12)
            Me.TextBoxFK.Text = vuetriee(SI2)(13)
            Me.TextBoxHeading.Text = vuetriee(SI2)(14)
            Me.TextBoxLongShots.Text = vuetriee(SI2)(15)
            Me.TextBoxLongThrows.Text = vuetriee(SI2)(16)
            Me.TextBoxMarking.Text = vuetriee(SI2)(17)
            Me.TextBoxPassing.Text = vuetriee(SI2)(18)
            Me.TextBoxPenTaking.Text = vuetriee(SI2)(19)
            Me.TextBoxTackling.Text = vuetriee(SI2)(20)
            Me.TextBoxTechnique.Text = vuetriee(SI2)(21)

            'Secondary Skills

            ' Mental
            Me.TextBoxAggression.Text = vuetriee(SI2)(22)
            ' Columns 22 to 35 are the fourteen mental attributes and follow the primary block
            ' with no gap.
            Me.TextBoxAnticipation.Text = vuetriee(SI2)(23)
            Me.TextBoxBravery.Text = vuetriee(SI2)(24)
            Me.TextBoxComposure.Text = vuetriee(SI2)(25)
            Me.TextBoxConcentration.Text = vuetriee(SI2)(26)
            Me.TextBoxCreativity.Text = vuetriee(SI2)(27)
            Me.TextBoxDecisions.Text = vuetriee(SI2)(28)
            Me.TextBoxDetermination.Text = vuetriee(SI2)(29)
            Me.TextBoxFlair.Text = vuetriee(SI2)(30)
            Me.TextBoxInfluence.Text = vuetriee(SI2)(31)
            Me.TextBoxOffTheBall.Text = vuetriee(SI2)(32)
            Me.TextBoxPositionning.Text = vuetriee(SI2)(33)
            Me.TextBoxTeamwork.Text = vuetriee(SI2)(34)
            Me.TextBoxWorkRate.Text = vuetriee(SI2)(35)

            'physique
            Me.TextBoxAcceleration.Text = vuetriee(SI2)(36)
            ' Physical attributes occupy the eight columns 36 to 43.
            Me.TextBoxAgility.Text = vuetriee(SI2)(37)
            Me.TextBoxBalance.Text = vuetriee(SI2)(38)
            Me.TextBoxJumping.Text = vuetriee(SI2)(39)
            Me.TextBoxNaturalFitness.Text = vuetriee(SI2)(40)
            Me.TextBoxPace.Text = vuetriee(SI2)(41)
            Me.TextBoxStamina.Text = vuetriee(SI2)(42)
            Me.TextBoxStrength.Text = vuetriee(SI2)(43)

            'Others
            Me.TextBoxConsistency.Text = vuetriee(SI2)(44)
            ' Columns 44 to 48 hold the five remaining general attributes.
            Me.TextBoxDirtiness.Text = vuetriee(SI2)(45)
            Me.TextBoxImportantMatch.Text = vuetriee(SI2)(46)
            Me.TextBoxInjuryProness.Text = vuetriee(SI2)(47)
            Me.TextBoxVersatility.Text = vuetriee(SI2)(48)
            'Goalkeeper skill
            Me.TextBoxAerialAbility.Text = vuetriee(SI2)(49)
            ' Goalkeeping attributes run from column 49 to 59, eleven columns in all.
            Me.TextBoxCommandofAera.Text = vuetriee(SI2)(50)
            Me.TextBoxCommunication.Text = vuetriee(SI2)(51)
            Me.TextBoxEccentricity.Text = vuetriee(SI2)(52)
            Me.TextBoxHandling.Text = vuetriee(SI2)(53)
            Me.TextBoxKicking.Text = vuetriee(SI2)(54)
            Me.TextBoxOneonOnes.Text = vuetriee(SI2)(55)
            Me.TextBoxReflexes.Text = vuetriee(SI2)(56)
            Me.TextBoxRushingOut.Text = vuetriee(SI2)(57)
            Me.TextBoxTendencyPunch.Text = vuetriee(SI2)(58)
            Me.TextBoxThrowing.Text = vuetriee(SI2)(59)

            ' Columns 60 and 61 give the left and right foot values. They are separate from the
            ' Left/Centre/Right block read from columns 78 to 80 below.
            Me.TextBoxLeftFoot.Text = vuetriee(SI2)(60)
            Me.TextBoxRightFoot.Text = vuetriee(SI2)(61)

            '\\\\\\\Positions/////////
            Me.TextBoxGK.Text = vuetriee(SI2)(62)
            ' Position ratings fill the sixteen columns 62 to 77, one per textbox. Column 62,
            ' shown in TextBoxGK, is also the value tested below to choose the conversion path.
            Me.TextBoxSW.Text = vuetriee(SI2)(63)
            Me.TextBoxDL.Text = vuetriee(SI2)(64)
            Me.TextBoxDC.Text = vuetriee(SI2)(65)
            Me.TextBoxDR.Text = vuetriee(SI2)(66)
            Me.TextBoxDM.Text = vuetriee(SI2)(67)
            Me.TextBoxWBL.Text = vuetriee(SI2)(68)
            Me.TextBoxWBR.Text = vuetriee(SI2)(69)
            Me.TextBoxML.Text = vuetriee(SI2)(70)
            Me.TextBoxMC.Text = vuetriee(SI2)(71)
            Me.TextBoxMR.Text = vuetriee(SI2)(72)
            Me.TextBoxAML.Text = vuetriee(SI2)(73)
            Me.TextBoxAMC.Text = vuetriee(SI2)(74)
            Me.TextBoxAMR.Text = vuetriee(SI2)(75)
            Me.TextBoxST.Text = vuetriee(SI2)(76)
            Me.TextBoxFR.Text = vuetriee(SI2)(77)

            '\\\\\\\Foot/////////
            Me.TextBoxLeft.Text = vuetriee(SI2)(78)
            ' Columns 78 to 80 close the attribute block; the identity columns 81 to 83 were read
            ' earlier.
            Me.TextBoxCentre.Text = vuetriee(SI2)(79)
            Me.TextBoxRight.Text = vuetriee(SI2)(80)

            ' Chooses between the two conversion paths. The goalkeeper conversion and goalkeeper
            ' special abilities run only when column 62 equals exactly 20. Any other value, for
            ' example 19, takes the outfield player path. Every textbox above is filled before
            ' either path runs.
            If vuetriee(SI2)(62) = 20 Then
                Call ConvertFMtoPESGK()
                Call ConvertSpecialAbilityGK()
            Else
                Call ConvertFMtoPESPlayer()
                Call ConvertSpecialAbilityPlayers()

            End If
            ' Called once per selected index after the conversion pair, whichever path was taken.
            Call AfficherInfoJoueur()


        Next SI2
    End Sub

    ''' <summary>
    ''' This is the first of the rating handlers, which all share this pattern. Setting Minimum and
    ''' Maximum on every change holds the control to 1 to 99. If the current value lies outside that
    ''' range, NumericUpDown moves it to the nearest bound before it is read below.
    ''' </summary>
    Private Sub NUDAttaque_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDAttaque.ValueChanged
        Me.NUDAttaque.Minimum = 1
        Me.NUDAttaque.Maximum = 99

        ' The Decimal value is turned into a string and parsed back to an Integer for the band
        ' checks. For example, 92 fails the first test (it is not above 94), then passes 92 < 95
        ' And 92 > 89, so the box turns orange.
        Dim ab As String = Me.NUDAttaque.Value

        Dim couleur As Integer = Integer.Parse(ab)

        ' Every branch tests both bounds, so the order of the branches does not change the
        ' outcome. Anything from 1 to 74 reaches the Else, which also clears a colour left over
        ' from an earlier, higher value.
        If couleur > 94 And couleur < 100 Then
            Me.NUDAttaque.BackColor = Color.Red
        ElseIf couleur < 95 And couleur > 89 Then
            Me.NUDAttaque.BackColor = Color.Orange
        ElseIf couleur < 90 And couleur > 79 Then
            Me.NUDAttaque.BackColor = Color.Yellow
        ElseIf couleur < 80 And couleur > 74 Then
            Me.NUDAttaque.BackColor = Color.GreenYellow
        Else
            Me.NUDAttaque.BackColor = Color.White
        End If
    End Sub


    ''' <summary>
    ''' Same limits and bands as NUDAttaque. For example, 75 is the lowest value that gets
    ''' green-yellow, while 74 goes to white.
    ''' </summary>
    Private Sub NUDDefense_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDDefense.ValueChanged
        Me.NUDDefense.Minimum = 1
        Me.NUDDefense.Maximum = 99

        Dim ab As String = Me.NUDDefense.Value
        Dim couleur As Integer = Integer.Parse(ab)

        ' Here the red test is written upper bound first; the result is the same, and 99 passes it
        ' and turns red.
        If couleur < 100 And couleur > 94 Then
            Me.NUDDefense.BackColor = Color.Red
        ElseIf couleur < 95 And couleur > 89 Then
            Me.NUDDefense.BackColor = Color.Orange
        ElseIf couleur < 90 And couleur > 79 Then
            Me.NUDDefense.BackColor = Color.Yellow
        ElseIf couleur < 80 And couleur > 74 Then
            Me.NUDDefense.BackColor = Color.GreenYellow
        Else
            Me.NUDDefense.BackColor = Color.White
        End If
    End Sub


    ''' <summary>
    ''' Same logic applied to NUDEqui. A value of 80 misses the red and orange tests and is caught
    ''' by 80 &lt; 90 And 80 &gt; 79, giving yellow.
    ''' </summary>
    Private Sub NUDEqui_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDEqui.ValueChanged
        Me.NUDEqui.Minimum = 1
        Me.NUDEqui.Maximum = 99
        Dim ab As String = Me.NUDEqui.Value
        Dim couleur As Integer = Integer.Parse(ab)

        If couleur < 100 And couleur > 94 Then
            Me.NUDEqui.BackColor = Color.Red
        ElseIf couleur < 95 And couleur > 89 Then
            Me.NUDEqui.BackColor = Color.Orange
        ElseIf couleur < 90 And couleur > 79 Then
            Me.NUDEqui.BackColor = Color.Yellow
        ElseIf couleur < 80 And couleur > 74 Then
            Me.NUDEqui.BackColor = Color.GreenYellow
        Else
            Me.NUDEqui.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Limited to 1 to 99 like the others. The minimum value of 1 fails every band test and ends in
    ''' the white branch.
    ''' </summary>
    Private Sub NUDCondPhys_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDCondPhys.ValueChanged
        Me.NUDCondPhys.Minimum = 1
        Me.NUDCondPhys.Maximum = 99
        Dim ab As String = Me.NUDCondPhys.Value
        Dim couleur As Integer = Integer.Parse(ab)

        If couleur < 100 And couleur > 94 Then
            Me.NUDCondPhys.BackColor = Color.Red
        ElseIf couleur < 95 And couleur > 89 Then
            Me.NUDCondPhys.BackColor = Color.Orange
        ElseIf couleur < 90 And couleur > 79 Then
            Me.NUDCondPhys.BackColor = Color.Yellow
        ElseIf couleur < 80 And couleur > 74 Then
            Me.NUDCondPhys.BackColor = Color.GreenYellow
        Else
            Me.NUDCondPhys.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' A value of 95, the lowest red one, passes 95 &lt; 100 And 95 &gt; 94.
    ''' </summary>
    Private Sub NUDVitMax_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDVitMax.ValueChanged
        Me.NUDVitMax.Minimum = 1
        Me.NUDVitMax.Maximum = 99
        Dim ab As String = Me.NUDVitMax.Value
        Dim couleur As Integer = Integer.Parse(ab)

        If couleur < 100 And couleur > 94 Then
            Me.NUDVitMax.BackColor = Color.Red
        ElseIf couleur < 95 And couleur > 89 Then
            Me.NUDVitMax.BackColor = Color.Orange
        ElseIf couleur < 90 And couleur > 79 Then
            Me.NUDVitMax.BackColor = Color.Yellow
        ElseIf couleur < 80 And couleur > 74 Then
            Me.NUDVitMax.BackColor = Color.GreenYellow
        Else
            Me.NUDVitMax.BackColor = Color.White
        End If
    End Sub


    ''' <summary>
    ''' 89 is the top of the yellow band. It fails 89 &gt; 94 and 89 &gt; 89, then passes 89 &lt; 90
    ''' And 89 &gt; 79.
    ''' </summary>
    Private Sub NUDAccel_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDAccel.ValueChanged
        Me.NUDAccel.Minimum = 1
        Me.NUDAccel.Maximum = 99
        Dim ab As String = Me.NUDAccel.Value
        Dim couleur As Integer = Integer.Parse(ab)

        If couleur < 100 And couleur > 94 Then
            Me.NUDAccel.BackColor = Color.Red
        ElseIf couleur < 95 And couleur > 89 Then
            Me.NUDAccel.BackColor = Color.Orange
        ElseIf couleur < 90 And couleur > 79 Then
            Me.NUDAccel.BackColor = Color.Yellow
        ElseIf couleur < 80 And couleur > 74 Then
            Me.NUDAccel.BackColor = Color.GreenYellow
        Else
            Me.NUDAccel.BackColor = Color.White
        End If
    End Sub


    ''' <summary>
    ''' Once Maximum is 99, the test couleur &lt; 100 cannot fail. The red band is therefore decided
    ''' by the lower test alone and covers the five values 95 to 99.
    ''' </summary>
    Private Sub NUDReac_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDReac.ValueChanged
        Me.NUDReac.Minimum = 1
        Me.NUDReac.Maximum = 99
        Dim ab As String = Me.NUDReac.Value
        Dim couleur As Integer = Integer.Parse(ab)

        If couleur < 100 And couleur > 94 Then
            Me.NUDReac.BackColor = Color.Red
        ElseIf couleur < 95 And couleur > 89 Then
            Me.NUDReac.BackColor = Color.Orange
        ElseIf couleur < 90 And couleur > 79 Then
            Me.NUDReac.BackColor = Color.Yellow
        ElseIf couleur < 80 And couleur > 74 Then
            Me.NUDReac.BackColor = Color.GreenYellow
        Else
            Me.NUDReac.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' 90 is the lowest orange value, since 90 &lt; 95 And 90 &gt; 89 holds.
    ''' </summary>
    Private Sub NUDAgilite_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDAgilite.ValueChanged
        Me.NUDAgilite.Minimum = 1
        Me.NUDAgilite.Maximum = 99
        Dim ab As String = Me.NUDAgilite.Value
        Dim couleur As Integer = Integer.Parse(ab)

        If couleur < 100 And couleur > 94 Then
            Me.NUDAgilite.BackColor = Color.Red
        ElseIf couleur < 95 And couleur > 89 Then
            Me.NUDAgilite.BackColor = Color.Orange
        ElseIf couleur < 90 And couleur > 79 Then
            Me.NUDAgilite.BackColor = Color.Yellow
        ElseIf couleur < 80 And couleur > 74 Then
            Me.NUDAgilite.BackColor = Color.GreenYellow
        Else
            Me.NUDAgilite.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' The colour is set from the value on every change. Lowering a value from 96 to 70 switches
    ''' the background from red straight back to white.
    ''' </summary>
    Private Sub NUDPrecDrib_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDPrecDrib.ValueChanged
        Me.NUDPrecDrib.Minimum = 1
        Me.NUDPrecDrib.Maximum = 99
        Dim ab As String = Me.NUDPrecDrib.Value
        Dim couleur As Integer = Integer.Parse(ab)

        If couleur < 100 And couleur > 94 Then
            Me.NUDPrecDrib.BackColor = Color.Red
        ElseIf couleur < 95 And couleur > 89 Then
            Me.NUDPrecDrib.BackColor = Color.Orange
        ElseIf couleur < 90 And couleur > 79 Then
            Me.NUDPrecDrib.BackColor = Color.Yellow
        ElseIf couleur < 80 And couleur > 74 Then
            Me.NUDPrecDrib.BackColor = Color.GreenYellow
        Else
            Me.NUDPrecDrib.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' 79 is the top of the green-yellow band; 80 would already be yellow.
    ''' </summary>
    Private Sub NUDVitDrib_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDVitDrib.ValueChanged
        Me.NUDVitDrib.Minimum = 1
        Me.NUDVitDrib.Maximum = 99
        Dim ab As String = Me.NUDVitDrib.Value
        Dim couleur As Integer = Integer.Parse(ab)

        If couleur < 100 And couleur > 94 Then
            Me.NUDVitDrib.BackColor = Color.Red
        ElseIf couleur < 95 And couleur > 89 Then
            Me.NUDVitDrib.BackColor = Color.Orange
        ElseIf couleur < 90 And couleur > 79 Then
            Me.NUDVitDrib.BackColor = Color.Yellow
        ElseIf couleur < 80 And couleur > 74 Then
            Me.NUDVitDrib.BackColor = Color.GreenYellow
        Else
            Me.NUDVitDrib.BackColor = Color.White
        End If
    End Sub


    ''' <summary>
    ''' Each handler sets only its own control's colour, so changing one rating never recolours
    ''' another.
    ''' </summary>
    Private Sub NUDPrecPasCt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDPrecPasCt.ValueChanged
        Me.NUDPrecPasCt.Minimum = 1
        Me.NUDPrecPasCt.Maximum = 99
        Dim ab As String = Me.NUDPrecPasCt.Value
        Dim couleur As Integer = Integer.Parse(ab)

        If couleur < 100 And couleur > 94 Then
            Me.NUDPrecPasCt.BackColor = Color.Red
        ElseIf couleur < 95 And couleur > 89 Then
            Me.NUDPrecPasCt.BackColor = Color.Orange
        ElseIf couleur < 90 And couleur > 79 Then
            Me.NUDPrecPasCt.BackColor = Color.Yellow
        ElseIf couleur < 80 And couleur > 74 Then
            Me.NUDPrecPasCt.BackColor = Color.GreenYellow
        Else
            Me.NUDPrecPasCt.BackColor = Color.White
        End If
    End Sub


    ''' <summary>
    ''' A value of 94 fails the red test, because 94 &gt; 94 is false, and becomes orange.
    ''' </summary>
    Private Sub NUDVitPasCt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDVitPasCt.ValueChanged
        Me.NUDVitPasCt.Minimum = 1
        Me.NUDVitPasCt.Maximum = 99
        Dim ab As String = Me.NUDVitPasCt.Value
        Dim couleur As Integer = Integer.Parse(ab)

        If couleur < 100 And couleur > 94 Then
            Me.NUDVitPasCt.BackColor = Color.Red
        ElseIf couleur < 95 And couleur > 89 Then
            Me.NUDVitPasCt.BackColor = Color.Orange
        ElseIf couleur < 90 And couleur > 79 Then
            Me.NUDVitPasCt.BackColor = Color.Yellow
        ElseIf couleur < 80 And couleur > 74 Then
            Me.NUDVitPasCt.BackColor = Color.GreenYellow
        Else
            Me.NUDVitPasCt.BackColor = Color.White
        End If
    End Sub


    ''' <summary>
    ''' Value 85 sits in the yellow band. It fails both the red and orange tests and passes 85 &lt;
    ''' 90 And 85 &gt; 79.
    ''' </summary>
    Private Sub NUDPrecPasLg_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDPrecPasLg.ValueChanged
        Me.NUDPrecPasLg.Minimum = 1
        Me.NUDPrecPasLg.Maximum = 99
        Dim ab As String = Me.NUDPrecPasLg.Value
        Dim couleur As Integer = Integer.Parse(ab)

        If couleur < 100 And couleur > 94 Then
            Me.NUDPrecPasLg.BackColor = Color.Red
        ElseIf couleur < 95 And couleur > 89 Then
            Me.NUDPrecPasLg.BackColor = Color.Orange
        ElseIf couleur < 90 And couleur > 79 Then
            Me.NUDPrecPasLg.BackColor = Color.Yellow
        ElseIf couleur < 80 And couleur > 74 Then
            Me.NUDPrecPasLg.BackColor = Color.GreenYellow
        Else
            Me.NUDPrecPasLg.BackColor = Color.White
        End If
    End Sub


    ''' <summary>
    ''' Values 75 to 79 receive GreenYellow. For instance, 76 fails the three higher bands and
    ''' passes 76 &lt; 80 And 76 &gt; 74.
    ''' </summary>
    Private Sub NUDVitPasLg_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDVitPasLg.ValueChanged
        Me.NUDVitPasLg.Minimum = 1
        Me.NUDVitPasLg.Maximum = 99
        Dim ab As String = Me.NUDVitPasLg.Value
        Dim couleur As Integer = Integer.Parse(ab)

        If couleur < 100 And couleur > 94 Then
            Me.NUDVitPasLg.BackColor = Color.Red
        ElseIf couleur < 95 And couleur > 89 Then
            Me.NUDVitPasLg.BackColor = Color.Orange
        ElseIf couleur < 90 And couleur > 79 Then
            Me.NUDVitPasLg.BackColor = Color.Yellow
        ElseIf couleur < 80 And couleur > 74 Then
            Me.NUDVitPasLg.BackColor = Color.GreenYellow
        Else
            Me.NUDVitPasLg.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for NUDPrecTir. A rating of 97 lands in the red band through its first test.
    ''' </summary>
    Private Sub NUDPrecTir_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDPrecTir.ValueChanged
        Me.NUDPrecTir.Minimum = 1
        Me.NUDPrecTir.Maximum = 99
        Dim ab As String = Me.NUDPrecTir.Value
        Dim couleur As Integer = Integer.Parse(ab)

        If couleur < 100 And couleur > 94 Then
            Me.NUDPrecTir.BackColor = Color.Red
        ElseIf couleur < 95 And couleur > 89 Then
            Me.NUDPrecTir.BackColor = Color.Orange
        ElseIf couleur < 90 And couleur > 79 Then
            Me.NUDPrecTir.BackColor = Color.Yellow
        ElseIf couleur < 80 And couleur > 74 Then
            Me.NUDPrecTir.BackColor = Color.GreenYellow
        Else
            Me.NUDPrecTir.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' A value of 50 fails all four band tests and gets White, the same colour as any rating up to
    ''' 74.
    ''' </summary>
    Private Sub NUDPuisTir_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDPuisTir.ValueChanged
        Me.NUDPuisTir.Minimum = 1
        Me.NUDPuisTir.Maximum = 99
        Dim ab As String = Me.NUDPuisTir.Value
        Dim couleur As Integer = Integer.Parse(ab)

        If couleur < 100 And couleur > 94 Then
            Me.NUDPuisTir.BackColor = Color.Red
        ElseIf couleur < 95 And couleur > 89 Then
            Me.NUDPuisTir.BackColor = Color.Orange
        ElseIf couleur < 90 And couleur > 79 Then
            Me.NUDPuisTir.BackColor = Color.Yellow
        ElseIf couleur < 80 And couleur > 74 Then
            Me.NUDPuisTir.BackColor = Color.GreenYellow
        Else
            Me.NUDPuisTir.BackColor = Color.White
        End If
    End Sub


    ''' <summary>
    ''' Setting Minimum and Maximum again on each change has no effect when the value is already
    ''' within 1 to 99. It only matters for values outside that range.
    ''' </summary>
    Private Sub NUDTechTir_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDTechTir.ValueChanged
        Me.NUDTechTir.Minimum = 1
        Me.NUDTechTir.Maximum = 99
        Dim ab As String = Me.NUDTechTir.Value
        Dim couleur As Integer = Integer.Parse(ab)

        If couleur < 100 And couleur > 94 Then
            Me.NUDTechTir.BackColor = Color.Red
        ElseIf couleur < 95 And couleur > 89 Then
            Me.NUDTechTir.BackColor = Color.Orange
        ElseIf couleur < 90 And couleur > 79 Then
            Me.NUDTechTir.BackColor = Color.Yellow
        ElseIf couleur < 80 And couleur > 74 Then
            Me.NUDTechTir.BackColor = Color.GreenYellow
        Else
            Me.NUDTechTir.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' 93 is orange. It fails 93 &gt; 94 but passes 93 &lt; 95 And 93 &gt; 89.
    ''' </summary>
    Private Sub NUDPrecCF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDPrecCF.ValueChanged
        Me.NUDPrecCF.Minimum = 1
        Me.NUDPrecCF.Maximum = 99
        Dim ab As String = Me.NUDPrecCF.Value
        Dim couleur As Integer = Integer.Parse(ab)

        If couleur < 100 And couleur > 94 Then
            Me.NUDPrecCF.BackColor = Color.Red
        ElseIf couleur < 95 And couleur > 89 Then
            Me.NUDPrecCF.BackColor = Color.Orange
        ElseIf couleur < 90 And couleur > 79 Then
            Me.NUDPrecCF.BackColor = Color.Yellow
        ElseIf couleur < 80 And couleur > 74 Then
            Me.NUDPrecCF.BackColor = Color.GreenYellow
        Else
            Me.NUDPrecCF.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Value 81 goes to yellow, the widest band, which spans the ten values 80 to 89.
    ''' </summary>
    Private Sub NUDEffet_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDEffet.ValueChanged
        Me.NUDEffet.Minimum = 1
        Me.NUDEffet.Maximum = 99
        Dim ab As String = Me.NUDEffet.Value
        Dim couleur As Integer = Integer.Parse(ab)

        If couleur < 100 And couleur > 94 Then
            Me.NUDEffet.BackColor = Color.Red
        ElseIf couleur < 95 And couleur > 89 Then
            Me.NUDEffet.BackColor = Color.Orange
        ElseIf couleur < 90 And couleur > 79 Then
            Me.NUDEffet.BackColor = Color.Yellow
        ElseIf couleur < 80 And couleur > 74 Then
            Me.NUDEffet.BackColor = Color.GreenYellow
        Else
            Me.NUDEffet.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' 78 falls in the GreenYellow band between 75 and 79.
    ''' </summary>
    Private Sub NUDTete_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDTete.ValueChanged
        Me.NUDTete.Minimum = 1
        Me.NUDTete.Maximum = 99
        Dim ab As String = Me.NUDTete.Value
        Dim couleur As Integer = Integer.Parse(ab)

        If couleur < 100 And couleur > 94 Then
            Me.NUDTete.BackColor = Color.Red
        ElseIf couleur < 95 And couleur > 89 Then
            Me.NUDTete.BackColor = Color.Orange
        ElseIf couleur < 90 And couleur > 79 Then
            Me.NUDTete.BackColor = Color.Yellow
        ElseIf couleur < 80 And couleur > 74 Then
            Me.NUDTete.BackColor = Color.GreenYellow
        Else
            Me.NUDTete.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Red covers only 95 to 99. A value of 96 passes the first test and skips the rest.
    ''' </summary>
    Private Sub NUDDetente_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDDetente.ValueChanged
        Me.NUDDetente.Minimum = 1
        Me.NUDDetente.Maximum = 99
        Dim ab As String = Me.NUDDetente.Value
        Dim couleur As Integer = Integer.Parse(ab)

        If couleur < 100 And couleur > 94 Then
            Me.NUDDetente.BackColor = Color.Red
        ElseIf couleur < 95 And couleur > 89 Then
            Me.NUDDetente.BackColor = Color.Orange
        ElseIf couleur < 90 And couleur > 79 Then
            Me.NUDDetente.BackColor = Color.Yellow
        ElseIf couleur < 80 And couleur > 74 Then
            Me.NUDDetente.BackColor = Color.GreenYellow
        Else
            Me.NUDDetente.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Last of the rating controls, with the same limits and colour bands. 74 is the highest value
    ''' that stays white.
    ''' </summary>
    Private Sub NUDTech_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDTech.ValueChanged

        Me.NUDTech.Minimum = 1
        Me.NUDTech.Maximum = 99
        Dim ab As String = Me.NUDTech.Value
        Dim couleur As Integer = Integer.Parse(ab)

        If couleur < 100 And couleur > 94 Then
            Me.NUDTech.BackColor = Color.Red
        ElseIf couleur < 95 And couleur > 89 Then
            Me.NUDTech.BackColor = Color.Orange
        ElseIf couleur < 90 And couleur > 79 Then
            Me.NUDTech.BackColor = Color.Yellow
        ElseIf couleur < 80 And couleur > 74 Then
            Me.NUDTech.BackColor = Color.GreenYellow
        Else
            Me.NUDTech.BackColor = Color.White
        End If
    End Sub

End Class
