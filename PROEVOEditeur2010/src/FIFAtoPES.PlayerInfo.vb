' Fills the player edit controls from attribute values held as text in text boxes.
' AfficherInfoJoueur reads those boxes, converts them with CInt or CDec, and sets NumericUpDown,
' ComboBox and CheckBox controls. The form's controls are the only state involved, so every source
' box must hold numeric text before the method runs. Empty or non-numeric text makes the
' conversion throw, and the controls set before that point keep their new values. Several sections
' leave a control untouched when no band matches, so it keeps whatever it showed before.
Partial Public Class FIFAtoPES
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs as one pass of independent sections: name, body data, strong foot, stamina, weak foot,
    ''' injury grade, registered position, playable positions, then preferred side. Only the two
    ''' weak-foot blocks can write the same controls.
    ''' </summary>
    Private Sub AfficherInfoJoueur()


        ' A non-empty nickname takes precedence over the last name.
        If TextBoxNickName.Text = "" Then
            TextNom.Text = TextBoxLastName.Text
        Else
            TextNom.Text = TextBoxNickName.Text
        End If

        ' Setting NumericUpDown.Value outside the control's Minimum and Maximum throws
        ' ArgumentOutOfRangeException, so the source values must fit the ranges set on these
        ' controls.
        NUDAge.Value = CDec(TextBoxAge2.Text)
        NUDTaille.Value = CDec(TextBoxHeight2.Text)
        NUDPoids.Value = CDec(TextBoxWeight2.Text)
        ComboNation.SelectedItem = Convert_FM_Nationality(TextBoxNationality2.Text)

        ' The strong foot is the one rated exactly 20, and Right is checked first, so it wins if
        ' both feet are 20. If neither foot is 20, the combo is left unchanged.
        If TextBoxRightFoot.Text = "20" Then
            ComboPiedFort.SelectedItem = "Right"
        ElseIf TextBoxLeftFoot.Text = "20" Then
            ComboPiedFort.SelectedItem = "Left"
        End If
        ' Scales the source rating by 0.35 and adds 1. Math.Round uses banker's rounding here: 20
        ' gives 8, 10 gives 4.5 which rounds to 4, and 1 gives 1.35 which rounds to 1.
        NUDEndu.Value = Math.Round(CInt(TextBoxNaturalFitness.Text) * 0.35 + 1, 0)
        ' For a right-footed player, the left-foot rating is bucketed into a 1 to 8 scale for
        ' weak-foot frequency. Weak-foot accuracy is one higher when technique exceeds 16.
        ' Example: left foot 10 with technique 17 gives accuracy 5 and frequency 4. The top band
        ' (18 and above) gives 8 and 8 regardless of technique. A weak-foot rating of 0 matches no
        ' band, leaving both controls unchanged. VB And does not short-circuit, so every CInt in a
        ' condition runs.
        If CInt(TextBoxRightFoot.Text) = 20 And (CInt(TextBoxLeftFoot.Text) > 0 And CInt(TextBoxLeftFoot.Text) < 5) Then
            If CInt(TextBoxTechnique.Text) > 16 Then
                NUDPrecPiedFai.Value = 2
            Else
                NUDPrecPiedFai.Value = 1
            End If
            NUDFrPiedFai.Value = 1
        ElseIf CInt(TextBoxRightFoot.Text) = 20 And (CInt(TextBoxLeftFoot.Text) >= 5 And CInt(TextBoxLeftFoot.Text) < 7) Then
            If CInt(TextBoxTechnique.Text) > 16 Then
                NUDPrecPiedFai.Value = 3
            Else
                NUDPrecPiedFai.Value = 2
            End If
            NUDFrPiedFai.Value = 2
        ElseIf CInt(TextBoxRightFoot.Text) = 20 And (CInt(TextBoxLeftFoot.Text) >= 7 And CInt(TextBoxLeftFoot.Text) < 9) Then
            If CInt(TextBoxTechnique.Text) > 16 Then
                NUDPrecPiedFai.Value = 4
            Else
                NUDPrecPiedFai.Value = 3
            End If
            NUDFrPiedFai.Value = 3
        ElseIf CInt(TextBoxRightFoot.Text) = 20 And (CInt(TextBoxLeftFoot.Text) >= 9 And CInt(TextBoxLeftFoot.Text) < 12) Then
            If CInt(TextBoxTechnique.Text) > 16 Then
                NUDPrecPiedFai.Value = 5
            Else
                NUDPrecPiedFai.Value = 4
            End If
            NUDFrPiedFai.Value = 4
        ElseIf CInt(TextBoxRightFoot.Text) = 20 And (CInt(TextBoxLeftFoot.Text) >= 12 And CInt(TextBoxLeftFoot.Text) < 14) Then
            If CInt(TextBoxTechnique.Text) > 16 Then
                NUDPrecPiedFai.Value = 6
            Else
                NUDPrecPiedFai.Value = 5
            End If
            NUDFrPiedFai.Value = 5
        ElseIf CInt(TextBoxRightFoot.Text) = 20 And (CInt(TextBoxLeftFoot.Text) >= 14 And CInt(TextBoxLeftFoot.Text) < 16) Then
            If CInt(TextBoxTechnique.Text) > 16 Then
                NUDPrecPiedFai.Value = 7
            Else
                NUDPrecPiedFai.Value = 6
            End If
            NUDFrPiedFai.Value = 6
        ElseIf CInt(TextBoxRightFoot.Text) = 20 And (CInt(TextBoxLeftFoot.Text) >= 16 And CInt(TextBoxLeftFoot.Text) < 18) Then
            If CInt(TextBoxTechnique.Text) > 16 Then
                NUDPrecPiedFai.Value = 8
            Else
                NUDPrecPiedFai.Value = 7
            End If
            NUDFrPiedFai.Value = 7
        ElseIf CInt(TextBoxRightFoot.Text) = 20 And CInt(TextBoxLeftFoot.Text) >= 18 Then
            NUDPrecPiedFai.Value = 8
            NUDFrPiedFai.Value = 8
        End If

        ' Mirrors the previous block for left-footed players. If both feet are 20, both blocks
        ' fall into their top band and the result is 8 and 8 either way.
        If CInt(TextBoxLeftFoot.Text) = 20 And (CInt(TextBoxRightFoot.Text) > 0 And CInt(TextBoxRightFoot.Text) < 5) Then
            If CInt(TextBoxTechnique.Text) > 16 Then
                NUDPrecPiedFai.Value = 2
            Else
                NUDPrecPiedFai.Value = 1
            End If
            NUDFrPiedFai.Value = 1
        ElseIf CInt(TextBoxLeftFoot.Text) = 20 And (CInt(TextBoxRightFoot.Text) >= 5 And CInt(TextBoxRightFoot.Text) < 7) Then
            If CInt(TextBoxTechnique.Text) > 16 Then
                NUDPrecPiedFai.Value = 3
            Else
                NUDPrecPiedFai.Value = 2
            End If
            NUDFrPiedFai.Value = 2
        ElseIf CInt(TextBoxLeftFoot.Text) = 20 And (CInt(TextBoxRightFoot.Text) >= 7 And CInt(TextBoxRightFoot.Text) < 9) Then
            If CInt(TextBoxTechnique.Text) > 16 Then
                NUDPrecPiedFai.Value = 4
            Else
                NUDPrecPiedFai.Value = 3
            End If
            NUDFrPiedFai.Value = 3
        ElseIf CInt(TextBoxLeftFoot.Text) = 20 And (CInt(TextBoxRightFoot.Text) >= 9 And CInt(TextBoxRightFoot.Text) < 12) Then
            If CInt(TextBoxTechnique.Text) > 16 Then
                NUDPrecPiedFai.Value = 5
            Else
                NUDPrecPiedFai.Value = 4
            End If
            NUDFrPiedFai.Value = 4
        ElseIf CInt(TextBoxLeftFoot.Text) = 20 And (CInt(TextBoxRightFoot.Text) >= 12 And CInt(TextBoxRightFoot.Text) < 14) Then
            If CInt(TextBoxTechnique.Text) > 16 Then
                NUDPrecPiedFai.Value = 6
            Else
                NUDPrecPiedFai.Value = 5
            End If
            NUDFrPiedFai.Value = 5
        ElseIf CInt(TextBoxLeftFoot.Text) = 20 And (CInt(TextBoxRightFoot.Text) >= 14 And CInt(TextBoxRightFoot.Text) < 16) Then
            If CInt(TextBoxTechnique.Text) > 16 Then
                NUDPrecPiedFai.Value = 7
            Else
                NUDPrecPiedFai.Value = 6
            End If
            NUDFrPiedFai.Value = 6
        ElseIf CInt(TextBoxLeftFoot.Text) = 20 And (CInt(TextBoxRightFoot.Text) >= 16 And CInt(TextBoxRightFoot.Text) < 18) Then
            If CInt(TextBoxTechnique.Text) > 16 Then
                NUDPrecPiedFai.Value = 8
            Else
                NUDPrecPiedFai.Value = 7
            End If
            NUDFrPiedFai.Value = 7
        ElseIf CInt(TextBoxLeftFoot.Text) = 20 And CInt(TextBoxRightFoot.Text) >= 18 Then
            NUDPrecPiedFai.Value = 8
            NUDFrPiedFai.Value = 8
        End If

        ' Injury proneness 1 to 10 gives A, 11 to 15 gives B, and 16 or more gives C. A value of 0
        ' or less leaves the previous grade.
        If CInt(TextBoxInjuryProness.Text) > 0 And CInt(TextBoxInjuryProness.Text) < 11 Then
            ComboFreqBles.SelectedItem = "A"
        ElseIf CInt(TextBoxInjuryProness.Text) >= 11 And CInt(TextBoxInjuryProness.Text) < 16 Then
            ComboFreqBles.SelectedItem = "B"
        ElseIf CInt(TextBoxInjuryProness.Text) >= 16 Then
            ComboFreqBles.SelectedItem = "C"
        End If

        ' The first position rated exactly 20, in this fixed order, becomes the registered
        ' position, so GK outranks every outfield slot. Left and right variants share one item,
        ' for example DL and DR both give SB. If no listed rating is 20, the selection keeps its
        ' previous value.
        If CInt(TextBoxGK.Text) = 20 Then
            ComboPosEnreg.SelectedItem = "GK"
        ElseIf CInt(TextBoxSW.Text) = 20 Then
            ComboPosEnreg.SelectedItem = "SWP"
        ElseIf CInt(TextBoxDL.Text) = 20 Then
            ComboPosEnreg.SelectedItem = "SB"
        ElseIf CInt(TextBoxDC.Text) = 20 Then
            ComboPosEnreg.SelectedItem = "CB"
        ElseIf CInt(TextBoxDR.Text) = 20 Then
            ComboPosEnreg.SelectedItem = "SB"
        ElseIf CInt(TextBoxDM.Text) = 20 Then
            ComboPosEnreg.SelectedItem = "DMF"
        ElseIf CInt(TextBoxWBL.Text) = 20 Then
            ComboPosEnreg.SelectedItem = "WB"
        ElseIf CInt(TextBoxWBR.Text) = 20 Then
            ComboPosEnreg.SelectedItem = "WB"
        ElseIf CInt(TextBoxML.Text) = 20 Then
            ComboPosEnreg.SelectedItem = "SMF"
        ElseIf CInt(TextBoxMC.Text) = 20 Then
            ComboPosEnreg.SelectedItem = "CMF"
        ElseIf CInt(TextBoxMR.Text) = 20 Then
            ComboPosEnreg.SelectedItem = "SMF"
        ElseIf CInt(TextBoxAML.Text) = 20 Then
            ComboPosEnreg.SelectedItem = "WF"
        ElseIf CInt(TextBoxAMC.Text) = 20 Then
            ComboPosEnreg.SelectedItem = "AMF"
        ElseIf CInt(TextBoxAMR.Text) = 20 Then
            ComboPosEnreg.SelectedItem = "WF"
        ElseIf CInt(TextBoxST.Text) = 20 Then
            ComboPosEnreg.SelectedItem = "CF"
        ElseIf CInt(TextBoxFR.Text) = 20 Then
        End If

        ' Each playable-position box is checked at a rating of 15 or more. It is explicitly
        ' unchecked otherwise, so state shown for a previous player does not carry over.
        If CInt(TextBoxGK.Text) >= 15 Then
            CheckBoxGK.Checked = True
        Else : CheckBoxGK.Checked = False
        End If

        If CInt(TextBoxSW.Text) >= 15 Then
            CheckBoxCWP.Checked = True
        Else : CheckBoxCWP.Checked = False
        End If

        If CInt(TextBoxDC.Text) >= 15 Then
            CheckBoxCB.Checked = True
        Else : CheckBoxCB.Checked = False
        End If

        ' Paired left and right ratings feed a single checkbox through Or. DR 16 with DL 3 checks
        ' SB. Or does not short-circuit, so both texts must convert.
        If (CInt(TextBoxDR.Text) >= 15 Or CInt(TextBoxDL.Text) >= 15) Then
            CheckBoxSB.Checked = True
        Else : CheckBoxSB.Checked = False
        End If

        If CInt(TextBoxDM.Text) >= 15 Then
            CheckBoxDMF.Checked = True
        Else : CheckBoxDMF.Checked = False
        End If

        If (CInt(TextBoxWBL.Text) >= 15 Or CInt(TextBoxWBR.Text) >= 15) Then
            CheckBoxWB.Checked = True
        Else : CheckBoxWB.Checked = False
        End If

        If (CInt(TextBoxML.Text) >= 15 Or CInt(TextBoxMR.Text) >= 15) Then
            CheckBoxSMF.Checked = True
        Else : CheckBoxSMF.Checked = False
        End If

        If CInt(TextBoxMC.Text) >= 15 Then
            CheckBoxCMF.Checked = True
        Else : CheckBoxCMF.Checked = False
        End If

        If (CInt(TextBoxAML.Text) >= 15 Or CInt(TextBoxAMR.Text) >= 15) Then
            CheckBoxWF.Checked = True
        Else : CheckBoxWF.Checked = False
        End If

        If CInt(TextBoxAMC.Text) >= 15 Then
            CheckBoxAMF.Checked = True
        Else : CheckBoxAMF.Checked = False
        End If

        If CInt(TextBoxST.Text) >= 15 Then
            CheckBoxCF.Checked = True
        Else : CheckBoxCF.Checked = False
        End If

        If CInt(TextBoxFR.Text) >= 15 Then
        End If


        ' This section uses the side ratings in TextBoxLeft and TextBoxRight, not the foot boxes.
        ' With a 20-rated right foot, a left-side rating of 1 to 14 gives Right and 15 or more
        ' gives Both. A left-side rating of 0 or less, or a player with no 20-rated foot, leaves
        ' the combo unchanged.
        If CInt(TextBoxRightFoot.Text) = 20 And (CInt(TextBoxLeft.Text) > 0 And CInt(TextBoxLeft.Text) < 15) Then
            ComboCotePref.SelectedItem = "Right"
        ElseIf CInt(TextBoxRightFoot.Text) = 20 And CInt(TextBoxLeft.Text) >= 15 Then
            ComboCotePref.SelectedItem = "Both"
        ElseIf CInt(TextBoxLeftFoot.Text) = 20 And (CInt(TextBoxRight.Text) > 0 And CInt(TextBoxRight.Text) < 15) Then
            ComboCotePref.SelectedItem = "Left"
        ElseIf CInt(TextBoxLeftFoot.Text) = 20 And CInt(TextBoxRight.Text) >= 15 Then
            ComboCotePref.SelectedItem = "Both"
        End If

    End Sub
End Class
