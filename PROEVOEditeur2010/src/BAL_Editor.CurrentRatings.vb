' Keeps a column of current-rating NumericUpDown controls in step with partner controls as the
' user edits them. For most of them, each change turns the gap above a base control into an XP
' figure, (current − base) × 100 plus a dataBAL_XP_ field, and writes it into a paired
' NumericUpDown. The same handler then makes the base value the current control's Minimum. Three
' controls instead copy their value straight into NUDAgilite, NUDAgres or NUDMental. Every rating
' handler mirrors the value to a label, colours control and label by the same five bands, and
' calls Afficher_Radar last. NUDAttaque and NUDDefense only push a partner control up to their own
' value, pin its Minimum there and colour themselves.
Imports StickyWindows

Partial Public Class BAL_Editor
    Inherits System.Windows.Forms.Form

#Region "Joueur"

    ''' <summary>
    ''' NumericUpDown8 is paired with NUDAccel, and the same shape repeats in every XP handler
    ''' below. Example: current 80, NUDAccel 75 and dataBAL_XP_Acceleration 30 give (80 − 75) × 100
    ''' + 30 = 530 in NumericUpDown21.
    ''' </summary>
    Private Sub NumericUpDown8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles NumericUpDown8.ValueChanged
        ' Integer copy of the Decimal Value, used only by the band tests below; the XP formula and
        ' the label work on Value itself.
        Dim valeurVT As Integer = NumericUpDown8.Value

        ' Computed from the value as it stands before Minimum is raised on the next line.
        ' NumericUpDown21 must accept the result within its own Minimum and Maximum, because
        ' setting Value outside that range throws ArgumentOutOfRangeException.
        NumericUpDown21.Value = (NumericUpDown8.Value - NUDAccel.Value) * 100 + dataBAL_XP_Acceleration
        ' Stops the rating from being dialled below its base. If Value is already lower, WinForms
        ' lifts it to the new Minimum, which raises ValueChanged and re-runs this handler with
        ' current equal to base, so the XP becomes exactly dataBAL_XP_Acceleration.
        NumericUpDown8.Minimum = NUDAccel.Value

        ' The Decimal is shown as its plain string form, so the label always matches the control
        ' after each change.
        Label573.Text = NumericUpDown8.Value

        ' Bands use strict bounds: 95–99 red, 90–94 orange, 80–89 yellow, 75–79 green-yellow,
        ' anything else white. So 97 turns red and 74 turns white, and 100 also falls through to
        ' white because the first test requires < 100.
        If valeurVT < 100 And valeurVT > 94 Then
            NumericUpDown8.BackColor = Color.Red
            Label573.BackColor = Color.Red
        ElseIf valeurVT < 95 And valeurVT > 89 Then
            NumericUpDown8.BackColor = Color.Orange
            Label573.BackColor = Color.Orange
        ElseIf valeurVT < 90 And valeurVT > 79 Then
            NumericUpDown8.BackColor = Color.Yellow
            Label573.BackColor = Color.Yellow
        ElseIf valeurVT < 80 And valeurVT > 74 Then
            NumericUpDown8.BackColor = Color.GreenYellow
            Label573.BackColor = Color.GreenYellow
        Else
            NumericUpDown8.BackColor = Color.White
            Label573.BackColor = Color.White
        End If
        ' Last step of the handler, after the control, its XP partner and its label have all been
        ' updated.
        Afficher_Radar()
    End Sub

    ''' <summary>
    ''' NumericUpDown7 is measured against NUDReac and writes to NumericUpDown20. Example: current
    ''' 72, NUDReac 72 and dataBAL_XP_Response 15 give 0 × 100 + 15 = 15, so a rating equal to its
    ''' base leaves only the stored XP field.
    ''' </summary>
    Private Sub NumericUpDown7_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles NumericUpDown7.ValueChanged
        Dim valeurVT As Integer = NumericUpDown7.Value

        NumericUpDown20.Value = (NumericUpDown7.Value - NUDReac.Value) * 100 + dataBAL_XP_Response
        ' The floor taken here is whatever NUDReac holds at this moment, so the base must be
        ' loaded before this control's value changes for the floor to be right.
        NumericUpDown7.Minimum = NUDReac.Value

        Label572.Text = NumericUpDown7.Value

        If valeurVT < 100 And valeurVT > 94 Then
            NumericUpDown7.BackColor = Color.Red
            Label572.BackColor = Color.Red
        ElseIf valeurVT < 95 And valeurVT > 89 Then
            NumericUpDown7.BackColor = Color.Orange
            Label572.BackColor = Color.Orange
        ElseIf valeurVT < 90 And valeurVT > 79 Then
            NumericUpDown7.BackColor = Color.Yellow
            Label572.BackColor = Color.Yellow
        ElseIf valeurVT < 80 And valeurVT > 74 Then
            NumericUpDown7.BackColor = Color.GreenYellow
            Label572.BackColor = Color.GreenYellow
        Else
            NumericUpDown7.BackColor = Color.White
            Label572.BackColor = Color.White
        End If
        Afficher_Radar()
    End Sub

    ''' <summary>
    ''' NumericUpDown6 has no base and no XP partner. Its value is copied unchanged into NUDAgilite,
    ''' and its own Minimum is never touched here.
    ''' </summary>
    Private Sub NumericUpDown6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles NumericUpDown6.ValueChanged
        Dim valeurVT As Integer = NumericUpDown6.Value

        ' Setting NUDAgilite.Value throws if the copied value lies outside NUDAgilite's
        ' Minimum–Maximum range, so the two controls need compatible ranges.
        NUDAgilite.Value = NumericUpDown6.Value

        Label571.Text = NumericUpDown6.Value

        If valeurVT < 100 And valeurVT > 94 Then
            NumericUpDown6.BackColor = Color.Red
            Label571.BackColor = Color.Red
        ElseIf valeurVT < 95 And valeurVT > 89 Then
            NumericUpDown6.BackColor = Color.Orange
            Label571.BackColor = Color.Orange
        ElseIf valeurVT < 90 And valeurVT > 79 Then
            NumericUpDown6.BackColor = Color.Yellow
            Label571.BackColor = Color.Yellow
        ElseIf valeurVT < 80 And valeurVT > 74 Then
            NumericUpDown6.BackColor = Color.GreenYellow
            Label571.BackColor = Color.GreenYellow
        Else
            NumericUpDown6.BackColor = Color.White
            Label571.BackColor = Color.White
        End If
        Afficher_Radar()
    End Sub

    ''' <summary>
    ''' NumericUpDown5 is measured against NUDPrecDrib and writes to NumericUpDown18. Example:
    ''' current 90, base 84 and dataBAL_XP_DribbleAcc 0 give 600, and 90 falls in the orange band.
    ''' </summary>
    Private Sub NumericUpDown5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles NumericUpDown5.ValueChanged
        Dim valeurVT As Integer = NumericUpDown5.Value

        NumericUpDown18.Value = (NumericUpDown5.Value - NUDPrecDrib.Value) * 100 + dataBAL_XP_DribbleAcc
        NumericUpDown5.Minimum = NUDPrecDrib.Value

        Label570.Text = NumericUpDown5.Value

        If valeurVT < 100 And valeurVT > 94 Then
            NumericUpDown5.BackColor = Color.Red
            Label570.BackColor = Color.Red
        ElseIf valeurVT < 95 And valeurVT > 89 Then
            NumericUpDown5.BackColor = Color.Orange
            Label570.BackColor = Color.Orange
        ElseIf valeurVT < 90 And valeurVT > 79 Then
            NumericUpDown5.BackColor = Color.Yellow
            Label570.BackColor = Color.Yellow
        ElseIf valeurVT < 80 And valeurVT > 74 Then
            NumericUpDown5.BackColor = Color.GreenYellow
            Label570.BackColor = Color.GreenYellow
        Else
            NumericUpDown5.BackColor = Color.White
            Label570.BackColor = Color.White
        End If
        Afficher_Radar()
    End Sub

    ''' <summary>
    ''' NumericUpDown4 is measured against NUDVitDrib and writes to NumericUpDown17 with
    ''' dataBAL_XP_DribbleSpd. Each point above the base adds 100, so a gap of 3 with an XP field of
    ''' 50 gives 350.
    ''' </summary>
    Private Sub NumericUpDown4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles NumericUpDown4.ValueChanged
        Dim valeurVT As Integer = NumericUpDown4.Value

        NumericUpDown17.Value = (NumericUpDown4.Value - NUDVitDrib.Value) * 100 + dataBAL_XP_DribbleSpd
        NumericUpDown4.Minimum = NUDVitDrib.Value

        Label569.Text = NumericUpDown4.Value

        If valeurVT < 100 And valeurVT > 94 Then
            NumericUpDown4.BackColor = Color.Red
            Label569.BackColor = Color.Red
        ElseIf valeurVT < 95 And valeurVT > 89 Then
            NumericUpDown4.BackColor = Color.Orange
            Label569.BackColor = Color.Orange
        ElseIf valeurVT < 90 And valeurVT > 79 Then
            NumericUpDown4.BackColor = Color.Yellow
            Label569.BackColor = Color.Yellow
        ElseIf valeurVT < 80 And valeurVT > 74 Then
            NumericUpDown4.BackColor = Color.GreenYellow
            Label569.BackColor = Color.GreenYellow
        Else
            NumericUpDown4.BackColor = Color.White
            Label569.BackColor = Color.White
        End If
        Afficher_Radar()
    End Sub

    ''' <summary>
    ''' NumericUpDown3 is measured against NUDPrecPasCt and writes to NumericUpDown16 with
    ''' dataBAL_XP_SPassAcc. Example: 79 over a base of 70 with XP 20 gives 920, and 79 is
    ''' green-yellow.
    ''' </summary>
    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles NumericUpDown3.ValueChanged
        Dim valeurVT As Integer = NumericUpDown3.Value

        NumericUpDown16.Value = (NumericUpDown3.Value - NUDPrecPasCt.Value) * 100 + dataBAL_XP_SPassAcc
        NumericUpDown3.Minimum = NUDPrecPasCt.Value

        Label568.Text = NumericUpDown3.Value

        If valeurVT < 100 And valeurVT > 94 Then
            NumericUpDown3.BackColor = Color.Red
            Label568.BackColor = Color.Red
        ElseIf valeurVT < 95 And valeurVT > 89 Then
            NumericUpDown3.BackColor = Color.Orange
            Label568.BackColor = Color.Orange
        ElseIf valeurVT < 90 And valeurVT > 79 Then
            NumericUpDown3.BackColor = Color.Yellow
            Label568.BackColor = Color.Yellow
        ElseIf valeurVT < 80 And valeurVT > 74 Then
            NumericUpDown3.BackColor = Color.GreenYellow
            Label568.BackColor = Color.GreenYellow
        Else
            NumericUpDown3.BackColor = Color.White
            Label568.BackColor = Color.White
        End If
        Afficher_Radar()
    End Sub

    ''' <summary>
    ''' NumericUpDown2 is measured against NUDVitPasCt and writes to NumericUpDown15.
    ''' dataBAL_XP_SPassSpd is only read here, so it acts as a fixed offset added to the hundreds
    ''' that come from the gap.
    ''' </summary>
    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles NumericUpDown2.ValueChanged
        Dim valeurVT As Integer = NumericUpDown2.Value

        NumericUpDown15.Value = (NumericUpDown2.Value - NUDVitPasCt.Value) * 100 + dataBAL_XP_SPassSpd
        NumericUpDown2.Minimum = NUDVitPasCt.Value

        Label567.Text = NumericUpDown2.Value

        If valeurVT < 100 And valeurVT > 94 Then
            NumericUpDown2.BackColor = Color.Red
            Label567.BackColor = Color.Red
        ElseIf valeurVT < 95 And valeurVT > 89 Then
            NumericUpDown2.BackColor = Color.Orange
            Label567.BackColor = Color.Orange
        ElseIf valeurVT < 90 And valeurVT > 79 Then
            NumericUpDown2.BackColor = Color.Yellow
            Label567.BackColor = Color.Yellow
        ElseIf valeurVT < 80 And valeurVT > 74 Then
            NumericUpDown2.BackColor = Color.GreenYellow
            Label567.BackColor = Color.GreenYellow
        Else
            NumericUpDown2.BackColor = Color.White
            Label567.BackColor = Color.White
        End If
        Afficher_Radar()
    End Sub

    ''' <summary>
    ''' NumericUpDown1 is measured against NUDPrecPasLg and writes to NumericUpDown14. Example: 95
    ''' over a base of 93 with dataBAL_XP_LPassAcc 99 gives 299, and 95 is red.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles NumericUpDown1.ValueChanged
        Dim valeurVT As Integer = NumericUpDown1.Value

        NumericUpDown14.Value = (NumericUpDown1.Value - NUDPrecPasLg.Value) * 100 + dataBAL_XP_LPassAcc
        NumericUpDown1.Minimum = NUDPrecPasLg.Value

        Label566.Text = NumericUpDown1.Value

        If valeurVT < 100 And valeurVT > 94 Then
            NumericUpDown1.BackColor = Color.Red
            Label566.BackColor = Color.Red
        ElseIf valeurVT < 95 And valeurVT > 89 Then
            NumericUpDown1.BackColor = Color.Orange
            Label566.BackColor = Color.Orange
        ElseIf valeurVT < 90 And valeurVT > 79 Then
            NumericUpDown1.BackColor = Color.Yellow
            Label566.BackColor = Color.Yellow
        ElseIf valeurVT < 80 And valeurVT > 74 Then
            NumericUpDown1.BackColor = Color.GreenYellow
            Label566.BackColor = Color.GreenYellow
        Else
            NumericUpDown1.BackColor = Color.White
            Label566.BackColor = Color.White
        End If
        Afficher_Radar()
    End Sub


    ''' <summary>
    ''' Control numbers do not follow a single offset. NumericUpDown104 pairs with NUDVitPasLg,
    ''' NumericUpDown91 and Label565, so read each handler to find its partners before changing one.
    ''' </summary>
    Private Sub NumericUpDown104_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles NumericUpDown104.ValueChanged
        Dim valeurVT As Integer = NumericUpDown104.Value

        ' Example: 88 over a base of 88 with dataBAL_XP_LPassSpd 5 gives 5, and 88 is yellow.
        NumericUpDown91.Value = (NumericUpDown104.Value - NUDVitPasLg.Value) * 100 + dataBAL_XP_LPassSpd
        NumericUpDown104.Minimum = NUDVitPasLg.Value

        Label565.Text = NumericUpDown104.Value

        If valeurVT < 100 And valeurVT > 94 Then
            NumericUpDown104.BackColor = Color.Red
            Label565.BackColor = Color.Red
        ElseIf valeurVT < 95 And valeurVT > 89 Then
            NumericUpDown104.BackColor = Color.Orange
            Label565.BackColor = Color.Orange
        ElseIf valeurVT < 90 And valeurVT > 79 Then
            NumericUpDown104.BackColor = Color.Yellow
            Label565.BackColor = Color.Yellow
        ElseIf valeurVT < 80 And valeurVT > 74 Then
            NumericUpDown104.BackColor = Color.GreenYellow
            Label565.BackColor = Color.GreenYellow
        Else
            NumericUpDown104.BackColor = Color.White
            Label565.BackColor = Color.White
        End If
        Afficher_Radar()
    End Sub

    ''' <summary>
    ''' NumericUpDown103 is measured against NUDPrecTir and writes to NumericUpDown90. Example: 85
    ''' over 80 with dataBAL_XP_ShotAcc 40 gives 540, and 85 is yellow.
    ''' </summary>
    Private Sub NumericUpDown103_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles NumericUpDown103.ValueChanged
        Dim valeurVT As Integer = NumericUpDown103.Value

        NumericUpDown90.Value = (NumericUpDown103.Value - NUDPrecTir.Value) * 100 + dataBAL_XP_ShotAcc
        NumericUpDown103.Minimum = NUDPrecTir.Value

        Label564.Text = NumericUpDown103.Value

        If valeurVT < 100 And valeurVT > 94 Then
            NumericUpDown103.BackColor = Color.Red
            Label564.BackColor = Color.Red
        ElseIf valeurVT < 95 And valeurVT > 89 Then
            NumericUpDown103.BackColor = Color.Orange
            Label564.BackColor = Color.Orange
        ElseIf valeurVT < 90 And valeurVT > 79 Then
            NumericUpDown103.BackColor = Color.Yellow
            Label564.BackColor = Color.Yellow
        ElseIf valeurVT < 80 And valeurVT > 74 Then
            NumericUpDown103.BackColor = Color.GreenYellow
            Label564.BackColor = Color.GreenYellow
        Else
            NumericUpDown103.BackColor = Color.White
            Label564.BackColor = Color.White
        End If
        Afficher_Radar()
    End Sub

    ''' <summary>
    ''' NumericUpDown102 is measured against NUDPuisTir and writes to NumericUpDown89 with
    ''' dataBAL_XP_ShotPower. Its floor comes from NUDPuisTir as read at this moment.
    ''' </summary>
    Private Sub NumericUpDown102_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles NumericUpDown102.ValueChanged
        Dim valeurVT As Integer = NumericUpDown102.Value

        NumericUpDown89.Value = (NumericUpDown102.Value - NUDPuisTir.Value) * 100 + dataBAL_XP_ShotPower
        NumericUpDown102.Minimum = NUDPuisTir.Value

        Label563.Text = NumericUpDown102.Value

        If valeurVT < 100 And valeurVT > 94 Then
            NumericUpDown102.BackColor = Color.Red
            Label563.BackColor = Color.Red
        ElseIf valeurVT < 95 And valeurVT > 89 Then
            NumericUpDown102.BackColor = Color.Orange
            Label563.BackColor = Color.Orange
        ElseIf valeurVT < 90 And valeurVT > 79 Then
            NumericUpDown102.BackColor = Color.Yellow
            Label563.BackColor = Color.Yellow
        ElseIf valeurVT < 80 And valeurVT > 74 Then
            NumericUpDown102.BackColor = Color.GreenYellow
            Label563.BackColor = Color.GreenYellow
        Else
            NumericUpDown102.BackColor = Color.White
            Label563.BackColor = Color.White
        End If
        Afficher_Radar()
    End Sub

    ''' <summary>
    ''' NumericUpDown101 is measured against NUDTechTir and writes to NumericUpDown88. Example: 76
    ''' over 70 with dataBAL_XP_ShotTech 10 gives 610, and 76 is green-yellow.
    ''' </summary>
    Private Sub NumericUpDown101_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles NumericUpDown101.ValueChanged
        Dim valeurVT As Integer = NumericUpDown101.Value

        NumericUpDown88.Value = (NumericUpDown101.Value - NUDTechTir.Value) * 100 + dataBAL_XP_ShotTech
        NumericUpDown101.Minimum = NUDTechTir.Value

        Label562.Text = NumericUpDown101.Value

        If valeurVT < 100 And valeurVT > 94 Then
            NumericUpDown101.BackColor = Color.Red
            Label562.BackColor = Color.Red
        ElseIf valeurVT < 95 And valeurVT > 89 Then
            NumericUpDown101.BackColor = Color.Orange
            Label562.BackColor = Color.Orange
        ElseIf valeurVT < 90 And valeurVT > 79 Then
            NumericUpDown101.BackColor = Color.Yellow
            Label562.BackColor = Color.Yellow
        ElseIf valeurVT < 80 And valeurVT > 74 Then
            NumericUpDown101.BackColor = Color.GreenYellow
            Label562.BackColor = Color.GreenYellow
        Else
            NumericUpDown101.BackColor = Color.White
            Label562.BackColor = Color.White
        End If
        Afficher_Radar()
    End Sub

    ''' <summary>
    ''' NumericUpDown100 is measured against NUDPrecCF and writes to NumericUpDown87 with
    ''' dataBAL_XP_FKAcc. The XP grows by 100 per point, so NumericUpDown87 needs a Maximum wide
    ''' enough for the largest gap.
    ''' </summary>
    Private Sub NumericUpDown100_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles NumericUpDown100.ValueChanged
        Dim valeurVT As Integer = NumericUpDown100.Value

        NumericUpDown87.Value = (NumericUpDown100.Value - NUDPrecCF.Value) * 100 + dataBAL_XP_FKAcc
        NumericUpDown100.Minimum = NUDPrecCF.Value

        Label561.Text = NumericUpDown100.Value

        If valeurVT < 100 And valeurVT > 94 Then
            NumericUpDown100.BackColor = Color.Red
            Label561.BackColor = Color.Red
        ElseIf valeurVT < 95 And valeurVT > 89 Then
            NumericUpDown100.BackColor = Color.Orange
            Label561.BackColor = Color.Orange
        ElseIf valeurVT < 90 And valeurVT > 79 Then
            NumericUpDown100.BackColor = Color.Yellow
            Label561.BackColor = Color.Yellow
        ElseIf valeurVT < 80 And valeurVT > 74 Then
            NumericUpDown100.BackColor = Color.GreenYellow
            Label561.BackColor = Color.GreenYellow
        Else
            NumericUpDown100.BackColor = Color.White
            Label561.BackColor = Color.White
        End If
        Afficher_Radar()
    End Sub

    ''' <summary>
    ''' NumericUpDown99 is measured against NUDEffet and writes to NumericUpDown86. Example: 91 over
    ''' 89 with dataBAL_XP_Swerve 0 gives 200, and 91 is orange.
    ''' </summary>
    Private Sub NumericUpDown99_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles NumericUpDown99.ValueChanged
        Dim valeurVT As Integer = NumericUpDown99.Value

        NumericUpDown86.Value = (NumericUpDown99.Value - NUDEffet.Value) * 100 + dataBAL_XP_Swerve
        NumericUpDown99.Minimum = NUDEffet.Value

        Label560.Text = NumericUpDown99.Value

        If valeurVT < 100 And valeurVT > 94 Then
            NumericUpDown99.BackColor = Color.Red
            Label560.BackColor = Color.Red
        ElseIf valeurVT < 95 And valeurVT > 89 Then
            NumericUpDown99.BackColor = Color.Orange
            Label560.BackColor = Color.Orange
        ElseIf valeurVT < 90 And valeurVT > 79 Then
            NumericUpDown99.BackColor = Color.Yellow
            Label560.BackColor = Color.Yellow
        ElseIf valeurVT < 80 And valeurVT > 74 Then
            NumericUpDown99.BackColor = Color.GreenYellow
            Label560.BackColor = Color.GreenYellow
        Else
            NumericUpDown99.BackColor = Color.White
            Label560.BackColor = Color.White
        End If
        Afficher_Radar()
    End Sub

    ''' <summary>
    ''' NumericUpDown98 is measured against NUDTete and writes to NumericUpDown85 with
    ''' dataBAL_XP_Header. Like every XP pair, it writes the XP before it raises the floor.
    ''' </summary>
    Private Sub NumericUpDown98_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles NumericUpDown98.ValueChanged
        Dim valeurVT As Integer = NumericUpDown98.Value

        NumericUpDown85.Value = (NumericUpDown98.Value - NUDTete.Value) * 100 + dataBAL_XP_Header
        NumericUpDown98.Minimum = NUDTete.Value

        Label559.Text = NumericUpDown98.Value

        If valeurVT < 100 And valeurVT > 94 Then
            NumericUpDown98.BackColor = Color.Red
            Label559.BackColor = Color.Red
        ElseIf valeurVT < 95 And valeurVT > 89 Then
            NumericUpDown98.BackColor = Color.Orange
            Label559.BackColor = Color.Orange
        ElseIf valeurVT < 90 And valeurVT > 79 Then
            NumericUpDown98.BackColor = Color.Yellow
            Label559.BackColor = Color.Yellow
        ElseIf valeurVT < 80 And valeurVT > 74 Then
            NumericUpDown98.BackColor = Color.GreenYellow
            Label559.BackColor = Color.GreenYellow
        Else
            NumericUpDown98.BackColor = Color.White
            Label559.BackColor = Color.White
        End If
        Afficher_Radar()
    End Sub

    ''' <summary>
    ''' NumericUpDown97 is measured against NUDDetente and writes to NumericUpDown84. Example: 80
    ''' over 78 with dataBAL_XP_Jump 60 gives 260, and 80 is the lowest yellow value.
    ''' </summary>
    Private Sub NumericUpDown97_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles NumericUpDown97.ValueChanged
        Dim valeurVT As Integer = NumericUpDown97.Value

        NumericUpDown84.Value = (NumericUpDown97.Value - NUDDetente.Value) * 100 + dataBAL_XP_Jump
        NumericUpDown97.Minimum = NUDDetente.Value

        Label558.Text = NumericUpDown97.Value

        If valeurVT < 100 And valeurVT > 94 Then
            NumericUpDown97.BackColor = Color.Red
            Label558.BackColor = Color.Red
        ElseIf valeurVT < 95 And valeurVT > 89 Then
            NumericUpDown97.BackColor = Color.Orange
            Label558.BackColor = Color.Orange
        ElseIf valeurVT < 90 And valeurVT > 79 Then
            NumericUpDown97.BackColor = Color.Yellow
            Label558.BackColor = Color.Yellow
        ElseIf valeurVT < 80 And valeurVT > 74 Then
            NumericUpDown97.BackColor = Color.GreenYellow
            Label558.BackColor = Color.GreenYellow
        Else
            NumericUpDown97.BackColor = Color.White
            Label558.BackColor = Color.White
        End If
        Afficher_Radar()
    End Sub

    ''' <summary>
    ''' NumericUpDown96 is measured against NUDTech and writes to NumericUpDown83 with
    ''' dataBAL_XP_Technique.
    ''' </summary>
    Private Sub NumericUpDown96_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles NumericUpDown96.ValueChanged
        Dim valeurVT As Integer = NumericUpDown96.Value

        NumericUpDown83.Value = (NumericUpDown96.Value - NUDTech.Value) * 100 + dataBAL_XP_Technique
        NumericUpDown96.Minimum = NUDTech.Value

        Label557.Text = NumericUpDown96.Value

        If valeurVT < 100 And valeurVT > 94 Then
            NumericUpDown96.BackColor = Color.Red
            Label557.BackColor = Color.Red
        ElseIf valeurVT < 95 And valeurVT > 89 Then
            NumericUpDown96.BackColor = Color.Orange
            Label557.BackColor = Color.Orange
        ElseIf valeurVT < 90 And valeurVT > 79 Then
            NumericUpDown96.BackColor = Color.Yellow
            Label557.BackColor = Color.Yellow
        ElseIf valeurVT < 80 And valeurVT > 74 Then
            NumericUpDown96.BackColor = Color.GreenYellow
            Label557.BackColor = Color.GreenYellow
        Else
            NumericUpDown96.BackColor = Color.White
            Label557.BackColor = Color.White
        End If
        Afficher_Radar()
    End Sub

    ''' <summary>
    ''' NumericUpDown95 mirrors its value straight into NUDAgres with no XP term and no floor, in
    ''' the same way NumericUpDown6 feeds NUDAgilite.
    ''' </summary>
    Private Sub NumericUpDown95_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles NumericUpDown95.ValueChanged
        Dim valeurVT As Integer = NumericUpDown95.Value

        ' Throws if the value lies outside NUDAgres's range, so the two controls need compatible
        ' ranges.
        NUDAgres.Value = NumericUpDown95.Value

        Label556.Text = NumericUpDown95.Value

        If valeurVT < 100 And valeurVT > 94 Then
            NumericUpDown95.BackColor = Color.Red
            Label556.BackColor = Color.Red
        ElseIf valeurVT < 95 And valeurVT > 89 Then
            NumericUpDown95.BackColor = Color.Orange
            Label556.BackColor = Color.Orange
        ElseIf valeurVT < 90 And valeurVT > 79 Then
            NumericUpDown95.BackColor = Color.Yellow
            Label556.BackColor = Color.Yellow
        ElseIf valeurVT < 80 And valeurVT > 74 Then
            NumericUpDown95.BackColor = Color.GreenYellow
            Label556.BackColor = Color.GreenYellow
        Else
            NumericUpDown95.BackColor = Color.White
            Label556.BackColor = Color.White
        End If
        Afficher_Radar()
    End Sub

    ''' <summary>
    ''' NumericUpDown94 mirrors its value straight into NUDMental with no XP term and no floor.
    ''' </summary>
    Private Sub NumericUpDown94_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles NumericUpDown94.ValueChanged
        Dim valeurVT As Integer = NumericUpDown94.Value

        NUDMental.Value = NumericUpDown94.Value

        Label555.Text = NumericUpDown94.Value

        If valeurVT < 100 And valeurVT > 94 Then
            NumericUpDown94.BackColor = Color.Red
            Label555.BackColor = Color.Red
        ElseIf valeurVT < 95 And valeurVT > 89 Then
            NumericUpDown94.BackColor = Color.Orange
            Label555.BackColor = Color.Orange
        ElseIf valeurVT < 90 And valeurVT > 79 Then
            NumericUpDown94.BackColor = Color.Yellow
            Label555.BackColor = Color.Yellow
        ElseIf valeurVT < 80 And valeurVT > 74 Then
            NumericUpDown94.BackColor = Color.GreenYellow
            Label555.BackColor = Color.GreenYellow
        Else
            NumericUpDown94.BackColor = Color.White
            Label555.BackColor = Color.White
        End If
        Afficher_Radar()
    End Sub

    ''' <summary>
    ''' NumericUpDown93 is measured against NUDTechGB and writes to NumericUpDown80. Example: 99
    ''' over 95 with dataBAL_XP_GKSkills 1 gives 401, and 99 is the highest red value.
    ''' </summary>
    Private Sub NumericUpDown93_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles NumericUpDown93.ValueChanged
        Dim valeurVT As Integer = NumericUpDown93.Value

        NumericUpDown80.Value = (NumericUpDown93.Value - NUDTechGB.Value) * 100 + dataBAL_XP_GKSkills
        NumericUpDown93.Minimum = NUDTechGB.Value

        Label554.Text = NumericUpDown93.Value

        If valeurVT < 100 And valeurVT > 94 Then
            NumericUpDown93.BackColor = Color.Red
            Label554.BackColor = Color.Red
        ElseIf valeurVT < 95 And valeurVT > 89 Then
            NumericUpDown93.BackColor = Color.Orange
            Label554.BackColor = Color.Orange
        ElseIf valeurVT < 90 And valeurVT > 79 Then
            NumericUpDown93.BackColor = Color.Yellow
            Label554.BackColor = Color.Yellow
        ElseIf valeurVT < 80 And valeurVT > 74 Then
            NumericUpDown93.BackColor = Color.GreenYellow
            Label554.BackColor = Color.GreenYellow
        Else
            NumericUpDown93.BackColor = Color.White
            Label554.BackColor = Color.White
        End If
        Afficher_Radar()
    End Sub

    ''' <summary>
    ''' NumericUpDown92 is measured against NUDJeuEquipe and writes to NumericUpDown79 with
    ''' dataBAL_XP_Teamwork, the last XP pair in this region.
    ''' </summary>
    Private Sub NumericUpDown92_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles NumericUpDown92.ValueChanged
        Dim valeurVT As Integer = NumericUpDown92.Value

        NumericUpDown79.Value = (NumericUpDown92.Value - NUDJeuEquipe.Value) * 100 + dataBAL_XP_Teamwork
        NumericUpDown92.Minimum = NUDJeuEquipe.Value

        Label553.Text = NumericUpDown92.Value

        If valeurVT < 100 And valeurVT > 94 Then
            NumericUpDown92.BackColor = Color.Red
            Label553.BackColor = Color.Red
        ElseIf valeurVT < 95 And valeurVT > 89 Then
            NumericUpDown92.BackColor = Color.Orange
            Label553.BackColor = Color.Orange
        ElseIf valeurVT < 90 And valeurVT > 79 Then
            NumericUpDown92.BackColor = Color.Yellow
            Label553.BackColor = Color.Yellow
        ElseIf valeurVT < 80 And valeurVT > 74 Then
            NumericUpDown92.BackColor = Color.GreenYellow
            Label553.BackColor = Color.GreenYellow
        Else
            NumericUpDown92.BackColor = Color.White
            Label553.BackColor = Color.White
        End If
        Afficher_Radar()
    End Sub

    ''' <summary>
    ''' Keeps NumericUpDown13 at or above NUDAttaque. Only this control is coloured: there is no
    ''' label, no XP figure and no Afficher_Radar call.
    ''' </summary>
    Private Sub NUDAttaque_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles NUDAttaque.ValueChanged
        ' CInt rounds the Decimal to a whole number before it is used both as the partner's floor
        ' and for the band tests.
        Dim str As Integer = CInt(NUDAttaque.Value)

        'Ajuste automatiquement le "Coté Faible" si necessaire
        If NumericUpDown13.Value <= str Then NumericUpDown13.Value = str

        ' Runs after the value check. Raising the floor cannot leave NumericUpDown13 below it, and
        ' lowering NUDAttaque later only lowers the floor while leaving NumericUpDown13's value
        ' where it was.
        NumericUpDown13.Minimum = str

        ' Same five bands as the rating handlers, with the bounds written in the other order. For
        ' example, 95 and 99 are red, while 100 is white.
        If str > 94 And str < 100 Then
            NUDAttaque.BackColor = Color.Red
        ElseIf str < 95 And str > 89 Then
            NUDAttaque.BackColor = Color.Orange
        ElseIf str < 90 And str > 79 Then
            NUDAttaque.BackColor = Color.Yellow
        ElseIf str < 80 And str > 74 Then
            NUDAttaque.BackColor = Color.GreenYellow
        Else
            NUDAttaque.BackColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' Mirror of the NUDAttaque handler for NUDDefense and its partner NumericUpDown12, with the
    ''' same floor and colour rules and no radar refresh.
    ''' </summary>
    Private Sub NUDDefense_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles NUDDefense.ValueChanged

        ' Whole-number copy used both as NumericUpDown12's floor and for the band tests.
        Dim str As Integer = CInt(NUDDefense.Value)

        'Ajuste automatiquement le "Coté Faible" si necessaire
        If NumericUpDown12.Value <= str Then NumericUpDown12.Value = str
        ' Example: with NUDDefense at 82 and NumericUpDown12 at 70, the partner is first set to 82
        ' and then floored at 82. Dropping NUDDefense to 60 leaves the partner at 82 with a floor
        ' of 60.
        NumericUpDown12.Minimum = str

        ' Bands here are 95–99 red, 90–94 orange, 80–89 yellow, 75–79 green-yellow, and white
        ' otherwise; 82 from the example above is yellow.
        If str < 100 And str > 94 Then
            NUDDefense.BackColor = Color.Red
        ElseIf str < 95 And str > 89 Then
            NUDDefense.BackColor = Color.Orange
        ElseIf str < 90 And str > 79 Then
            NUDDefense.BackColor = Color.Yellow
        ElseIf str < 80 And str > 74 Then
            NUDDefense.BackColor = Color.GreenYellow
        Else
            NUDDefense.BackColor = Color.White
        End If
    End Sub

#End Region

End Class
