' Partial form class whose single method, AfficherInfoJoueur, copies a player's source values from
' a set of text boxes into the form's editing controls. The method reads the text boxes, converts
' their text to numbers, and sets up-down fields, combo boxes and check boxes by threshold and
' range rules. The text boxes are the only input and the editing controls the only output, so they
' must be filled before the method runs. Most values are compared against a scale whose top mark
' is 20, and 20 is treated as the strongest foot or the natural position.
Partial Public Class FMtoPES
    Inherits System.Windows.Forms.Form

#Region "Fonctions pour Afficher Resultats"
    Private Sub AfficherInfoJoueur()

        ' A nickname takes priority as the displayed name; an empty nickname falls back to the
        ' last name.
        If TextBoxNickName.Text = "" Then
            TextNom.Text = TextBoxLastName.Text
        Else
            TextNom.Text = TextBoxNickName.Text
        End If

        ' CType throws on empty or non-numeric text. A NumericUpDown also throws if the value lies
        ' outside its Minimum..Maximum, so these three text boxes must hold in-range numbers.
        NUDAge.Value = CType(TextBoxAge2.Text, Decimal)
        NUDTaille.Value = CType(TextBoxHeight2.Text, Decimal)
        NUDPoids.Value = CType(TextBoxWeight2.Text, Decimal)
        ComboNation.SelectedItem = Convert_FM_Nationality(TextBoxNationality2.Text)

        ' The strong foot is the one scored exactly 20, and the right foot is checked first. If
        ' neither foot is 20, the combo keeps its previous selection.
        If TextBoxRightFoot.Text = "20" Then
            ComboPiedFort.SelectedItem = "Right"
        ElseIf TextBoxLeftFoot.Text = "20" Then
            ComboPiedFort.SelectedItem = "Left"
        End If

        ' Endurance is natural fitness × 0.35 + 1, rounded with Math.Round's default banker's
        ' rounding. For example, 20 gives 8, 15 gives 6.25 and then 6, and 10 gives 4.5 and then 4
        ' (rounded to even).
        NUDEndu.Value = Math.Round(CInt(TextBoxNaturalFitness.Text) * 0.35 + 1, 0)

        ' When the right foot is 20, the left-foot score is bucketed into weak-foot frequency
        ' 1..8. Accuracy equals frequency, plus 1 when technique exceeds 16, capped at 8. For
        ' example, left 10 with technique 17 gives frequency 4 and accuracy 5. A left foot of 0 or
        ' below matches no bucket and leaves both fields unchanged. And does not short-circuit, so
        ' every CInt here runs and each text box must parse.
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


        ' Mirror of the block above for a left-footed player, run independently rather than as an
        ' ElseIf. When both feet are 20, this block runs last and its result stands; both blocks
        ' yield 8 and 8 in that case.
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

        ' Injury proneness maps 1-10 to A, 11-15 to B, and 16 and above to C. A value of 0 or
        ' below selects nothing and keeps the previous item.
        If CInt(TextBoxInjuryProness.Text) > 0 And CInt(TextBoxInjuryProness.Text) < 11 Then
            ComboFreqBles.SelectedItem = "A"
        ElseIf CInt(TextBoxInjuryProness.Text) >= 11 And CInt(TextBoxInjuryProness.Text) < 16 Then
            ComboFreqBles.SelectedItem = "B"
        ElseIf CInt(TextBoxInjuryProness.Text) >= 16 Then
            ComboFreqBles.SelectedItem = "C"
        End If

        ' The registered position comes from the first position score equal to exactly 20, in this
        ' fixed order from goalkeeper to striker. Left and right variants share one combo item, so
        ' DL and DR both give SB. If no score is 20, the selection is left as it was.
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

        ' Each playable-position box is ticked when the matching score is at least 15 and cleared
        ' otherwise. Every box is rewritten on each call, so earlier ticks never carry over.
        If CInt(TextBoxGK.Text) >= 15 Then
            CheckBoxGK.Checked = True
        Else
            CheckBoxGK.Checked = False
        End If

        If CInt(TextBoxSW.Text) >= 15 Then
            CheckBoxCWP.Checked = True
        Else
            CheckBoxCWP.Checked = False
        End If

        If CInt(TextBoxDC.Text) >= 15 Then
            CheckBoxCB.Checked = True
        Else
            CheckBoxCB.Checked = False
        End If

        ' Either side at 15 or more qualifies for the shared side position. Or evaluates both
        ' operands, so both text boxes must hold numbers.
        If CInt(TextBoxDR.Text) >= 15 Or CInt(TextBoxDL.Text) >= 15 Then
            CheckBoxSB.Checked = True
        Else
            CheckBoxSB.Checked = False
        End If

        If CInt(TextBoxDM.Text) >= 15 Then
            CheckBoxDMF.Checked = True
        Else
            CheckBoxDMF.Checked = False
        End If

        If CInt(TextBoxWBL.Text) >= 15 Or CInt(TextBoxWBR.Text) >= 15 Then
            CheckBoxWB.Checked = True
        Else
            CheckBoxWB.Checked = False
        End If

        If CInt(TextBoxML.Text) >= 15 Or CInt(TextBoxMR.Text) >= 15 Then
            CheckBoxSMF.Checked = True
        Else
            CheckBoxSMF.Checked = False
        End If

        If CInt(TextBoxMC.Text) >= 15 Then
            CheckBoxCMF.Checked = True
        Else
            CheckBoxCMF.Checked = False
        End If

        If CInt(TextBoxAML.Text) >= 15 Or CInt(TextBoxAMR.Text) >= 15 Then
            CheckBoxWF.Checked = True
        Else
            CheckBoxWF.Checked = False
        End If

        If CInt(TextBoxAMC.Text) >= 15 Then
            CheckBoxAMF.Checked = True
        Else
            CheckBoxAMF.Checked = False
        End If

        If CInt(TextBoxST.Text) >= 15 Then
            CheckBoxCF.Checked = True
        Else
            CheckBoxCF.Checked = False
        End If

        If CInt(TextBoxFR.Text) >= 15 Then

        End If

        ' The preferred side is read from TextBoxLeft and TextBoxRight, not from the foot scores.
        ' For a player with right foot 20, a TextBoxLeft score of 1-14 gives Right and a score of
        ' 15 or more gives Both; the left-footed case is mirrored. A side score of 0 or below
        ' matches nothing and keeps the previous selection.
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

#End Region

End Class
