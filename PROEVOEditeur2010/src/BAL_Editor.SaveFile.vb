' Saves the player edited in this form back to the loaded BAL file when the save toolbar button is
' clicked. The handler reads the form's controls and writes their values into plBALStart, plBALNow
' and dataBAL, mostly sending the same control to both a start field and a current field, and
' remapping a few values on the way. It then copies the byte arrays playerBALStart and
' playerBALNow, each Editeur.Size_Player_Record bytes long, into srcBAL at their offsets, writes
' srcBAL over the file at PathSaveBAL, and calls Editeur.make_crc on that path. The steps depend
' on their order: the block copies run after every assignment, and the checksum step runs after
' the write because it is given the file path rather than srcBAL.
Partial Public Class BAL_Editor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs every step in one pass with no exception handling, so a control holding unparsable text
    ''' or an empty selection stops the save part way, before anything is written to disk.
    ''' </summary>
    Private Sub ToolStripBtnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripBtnSave.Click

        'Sauvegarde de Toutes les data modifié dans le fichier BAL Chargé

        Dim IsSpecial As Boolean = True

        ' The one name box feeds three fields, two on plBALNow and one on dataBAL, so they always
        ' hold the same text after a save; the shirt name likewise goes to two fields.
        plBALNow.PlayerName12 = TextNom.Text
        plBALNow.PlayerName22 = TextNom.Text
        dataBAL.PlayerName3 = TextNom.Text
        plBALNow.ShirtName2 = TextNomDos.Text
        dataBAL.PlayerBackName4 = TextNomDos.Text

        'les data à mettre dans l'adresse
        If ComboBoxCommentaire.Text = "No callname" Then
            ' The literal "No callname" entry is stored as -1 and never looked up in the callname
            ' table.
            plBALNow.CallName2 = -1
        Else
            ' SelectedIndex is used as a row index into Editeur.TableCallnames, so the combo items
            ' must be in the same order as the table rows, and an item must be selected: an index
            ' of -1 would make Rows(-1) throw.
            plBALNow.CallName2 = Editeur.TableCallnames.Rows(ComboBoxCommentaire.SelectedIndex).Item("Value")
        End If

        ' NumericUpDown.Value is a Decimal, and Convert.ToInt32 rounds it to the nearest integer
        ' with ties going to the even one, so 2.5 becomes 2 and 3.5 becomes 4; with whole-number
        ' controls this is a plain copy.
        plBALNow.Spacing2 = Convert.ToInt32(NUDSpacing.Value)
        dataBAL.ImprovedPoint1 = Convert.ToInt32(NUDPt1.Value)
        dataBAL.ImprovedPoint2 = Convert.ToInt32(NUDPt2.Value)
        dataBAL.ImprovedPoint3 = Convert.ToInt32(NUDPt3.Value)
        dataBAL.ImprovedPoint4 = Convert.ToInt32(NUDPt4.Value)
        dataBAL.ImprovedPoint5 = Convert.ToInt32(NUDPt5.Value)
        dataBAL.ImprovedPoint6 = Convert.ToInt32(NUDPt6.Value)

        ' Stores the "ID" column of the selected nationality row, not the combo index itself, so
        ' the list order and the IDs can differ.
        plBALNow.Nationality2 = Editeur.TableNationalite.Rows(ComboNation.SelectedIndex).Item("ID")
        plBALNow.Age2 = Convert.ToInt32(NUDAge.Value)
        ' Height is read from the control's Text and parsed with CInt, which throws if the text is
        ' not a number, where the other NumericUpDown controls are read through Value.
        plBALNow.Height2 = CInt(NUDTaille.Text)
        plBALNow.Weight2 = Convert.ToInt32(NUDPoids.Value)
        ' The preferred foot is passed on as the combo's display string, so it depends on the
        ' exact item texts.
        plBALNow.StrongerFoot2 = ComboPiedFort.Text

        plBALStart.Nationality = Editeur.TableNationalite.Rows(ComboNation.SelectedIndex).Item("ID")
        plBALStart.Age = Convert.ToInt32(NUDAge.Value)
        plBALStart.Height = CInt(NUDTaille.Text)
        plBALStart.Weight = Convert.ToInt32(NUDPoids.Value)
        ' The start and current injury values come from two different combos, ComboFreqBles and
        ' ComboBox3, so they can differ after a save.
        plBALStart.Injury = ComboFreqBles.Text
        plBALNow.Injury2 = ComboBox3.Text

        ' Maps the growth type list position to a stored code: position 0 gives 81, 1 gives 55, 2
        ' gives 9, 3 gives 51, 4 gives 8 and 5 gives 10. Any other index, including -1 for no
        ' selection, leaves GrowthType2 as it was. Only plBALNow receives a growth type here.
        Select Case ComboBoxGrowthType.SelectedIndex
            Case 0
                plBALNow.GrowthType2 = 81
            Case 1
                plBALNow.GrowthType2 = 55
            Case 2
                plBALNow.GrowthType2 = 9
            Case 3
                plBALNow.GrowthType2 = 51
            Case 4
                plBALNow.GrowthType2 = 8
            Case 5
                plBALNow.GrowthType2 = 10
        End Select

        ' The hair slot depends on the face mode text. In "Special" or "Scan" mode with the linked
        ' hair box ticked, 3832 is subtracted from the displayed number, so 4000 is stored as 168;
        ' in every other listed case the number is stored as shown. A mode text outside the four
        ' cases leaves HairSlot2 unchanged.
        Select Case ComboBoxFaceMode.Text


            Case "Default"
                plBALNow.HairSlot2 = CInt(ComboBoxSpecialHair.Text)
            Case "Special"
                Select Case CheckBoxSpecialHair.Checked
                    Case False
                        plBALNow.HairSlot2 = CInt(ComboBoxSpecialHair.Text)
                    ' IsSpecial is always True, so this case matches a ticked CheckBoxSpecialHair
                    ' and acts as the counterpart of the False case above.
                    Case IsSpecial
                        ' CDbl parses the text, the subtraction is done as a Double, and CInt
                        ' rounds the result back to an integer.
                        plBALNow.HairSlot2 = CInt(CDbl(ComboBoxSpecialHair.Text) - 3832)
                End Select

            Case "Build"
                plBALNow.HairSlot2 = CInt(ComboBoxSpecialHair.Text)

            Case "Scan"
                Select Case CheckBoxSpecialHair.Checked
                    Case False
                        plBALNow.HairSlot2 = CInt(ComboBoxSpecialHair.Text)
                    Case IsSpecial
                        plBALNow.HairSlot2 = CInt(CDbl(ComboBoxSpecialHair.Text) - 3832)
                End Select
        End Select


        ' Unlike the hair slot, the face slot is shifted in "Special" mode alone and whatever the
        ' state of CheckBoxSpecialFace: 300 is stored as 42. "Default", "Build" and "Scan" store
        ' the number as shown.
        Select Case ComboBoxFaceMode.Text
            Case "Default"
                plBALNow.FaceSlot2 = CInt(ComboBoxSpecialFace.Text)
            Case "Special"
                plBALNow.FaceSlot2 = CInt(CDbl(ComboBoxSpecialFace.Text) - 258)
            Case "Build"
                plBALNow.FaceSlot2 = CInt(ComboBoxSpecialFace.Text)
            Case "Scan"
                plBALNow.FaceSlot2 = CInt(ComboBoxSpecialFace.Text)
        End Select
        plBALNow.HasLinkedFace2 = CheckBoxSpecialFace.Checked
        plBALNow.HasLinkedHair2 = CheckBoxSpecialHair.Checked
        ' The face mode is stored as its display text, the same string the Select Case blocks
        ' test.
        plBALNow.FaceMode2 = ComboBoxFaceMode.Text
        ' Repeats the hair and face slot rules for plBALStart; the two sets of blocks must be
        ' changed together, or the start and current records will get different slots from the
        ' same form values.
        Select Case ComboBoxFaceMode.Text


            Case "Default"
                plBALStart.HairSlot = CInt(ComboBoxSpecialHair.Text)
            Case "Special"
                Select Case CheckBoxSpecialHair.Checked
                    Case False
                        plBALStart.HairSlot = CInt(ComboBoxSpecialHair.Text)
                    Case IsSpecial
                        plBALStart.HairSlot = CInt(CDbl(ComboBoxSpecialHair.Text) - 3832)
                End Select

            Case "Build"
                plBALStart.HairSlot = CInt(ComboBoxSpecialHair.Text)

            Case "Scan"
                Select Case CheckBoxSpecialHair.Checked
                    Case False
                        plBALStart.HairSlot = CInt(ComboBoxSpecialHair.Text)
                    Case IsSpecial
                        plBALStart.HairSlot = CInt(CDbl(ComboBoxSpecialHair.Text) - 3832)
                End Select
        End Select


        Select Case ComboBoxFaceMode.Text
            Case "Default"
                plBALStart.FaceSlot = CInt(ComboBoxSpecialFace.Text)
            Case "Special"
                plBALStart.FaceSlot = CInt(CDbl(ComboBoxSpecialFace.Text) - 258)
            Case "Build"
                plBALStart.FaceSlot = CInt(ComboBoxSpecialFace.Text)
            Case "Scan"
                plBALStart.FaceSlot = CInt(ComboBoxSpecialFace.Text)
        End Select
        plBALStart.HasLinkedFace = CheckBoxSpecialFace.Checked
        plBALStart.HasLinkedHair = CheckBoxSpecialHair.Checked
        plBALStart.FaceMode = ComboBoxFaceMode.Text


        ' Preferred side, registered position and the position flags go to both records from the
        ' same controls, so start and current always match on these.
        plBALStart.FavouredSide = ComboCotePref.Text
        plBALStart.Registered = ComboStart_Pos.Text
        plBALStart.CF = CheckBoxCF.Checked
        plBALStart.SS = CheckBoxSS.Checked
        plBALStart.WF = CheckBoxWF.Checked
        plBALStart.AMF = CheckBoxAMF.Checked
        plBALStart.SMF = CheckBoxSMF.Checked
        plBALStart.CMF = CheckBoxCMF.Checked
        plBALStart.WB = CheckBoxWB.Checked
        plBALStart.DMF = CheckBoxDMF.Checked


        plBALNow.FavouredSide2 = ComboCotePref.Text
        plBALNow.Registered2 = ComboStart_Pos.Text
        plBALNow.CF2 = CheckBoxCF.Checked
        plBALNow.SS2 = CheckBoxSS.Checked
        plBALNow.WF2 = CheckBoxWF.Checked
        plBALNow.AMF2 = CheckBoxAMF.Checked
        plBALNow.SMF2 = CheckBoxSMF.Checked
        plBALNow.CMF2 = CheckBoxCMF.Checked
        plBALNow.WB2 = CheckBoxWB.Checked
        plBALNow.DMF2 = CheckBoxDMF.Checked


        ' Skin colour and texture are likewise shared between the start and current records.
        plBALStart.SkinColor = Convert.ToInt32(NUDSkinColor.Value)
        plBALStart.SkinTexture = Convert.ToInt32(NUDSkinTexture.Value)
        plBALNow.SkinColor2 = Convert.ToInt32(NUDSkinColor.Value)
        plBALNow.SkinTexture2 = Convert.ToInt32(NUDSkinTexture.Value)


        ' Start abilities are read from the NUD controls, while the current abilities below come
        ' from a separate set of NumericUpDown controls, so the two records can hold different
        ' values for the same skill.
        plBALStart.Attack = Convert.ToInt32(NUDAttaque.Value)
        plBALStart.Defence = Convert.ToInt32(NUDDefense.Value)
        plBALStart.BodyBalance = Convert.ToInt32(NUDEqui.Value)
        plBALStart.Stamina = Convert.ToInt32(NUDCondPhys.Value)
        plBALStart.TopSpeed = Convert.ToInt32(NUDVitMax.Value)
        plBALStart.Acceleration = Convert.ToInt32(NUDAccel.Value)
        plBALStart.Response = Convert.ToInt32(NUDReac.Value)
        plBALStart.Agility = Convert.ToInt32(NUDAgilite.Value)
        plBALStart.DribbleAcc = Convert.ToInt32(NUDPrecDrib.Value)
        plBALStart.DribbleSpeed = Convert.ToInt32(NUDVitDrib.Value)
        plBALStart.ShortPassAcc = Convert.ToInt32(NUDPrecPasCt.Value)
        plBALStart.ShortPassSpeed = Convert.ToInt32(NUDVitPasCt.Value)
        plBALStart.LongPassAcc = Convert.ToInt32(NUDPrecPasLg.Value)
        plBALStart.LongPassSpeed = Convert.ToInt32(NUDVitPasLg.Value)
        plBALStart.ShootAcc = Convert.ToInt32(NUDPrecTir.Value)
        plBALStart.ShootPower = Convert.ToInt32(NUDPuisTir.Value)
        plBALStart.ShootTechnique = Convert.ToInt32(NUDTechTir.Value)
        plBALStart.FKAcc = Convert.ToInt32(NUDPrecCF.Value)
        plBALStart.Swerve = Convert.ToInt32(NUDEffet.Value)
        plBALStart.Header = Convert.ToInt32(NUDTete.Value)
        plBALStart.Jump = Convert.ToInt32(NUDDetente.Value)
        plBALStart.Technique = Convert.ToInt32(NUDTech.Value)
        plBALStart.Aggression = Convert.ToInt32(NUDAgres.Value)
        plBALStart.Mentality = Convert.ToInt32(NUDMental.Value)
        plBALStart.GKSkill = Convert.ToInt32(NUDTechGB.Value)
        plBALStart.TeamWork = Convert.ToInt32(NUDJeuEquipe.Value)
        plBALStart.ConditionFitness = Convert.ToInt32(NUDEndu.Value)
        plBALStart.WeakFootAcc = Convert.ToInt32(NUDPrecPiedFai.Value)
        plBALStart.WeakFootFreq = Convert.ToInt32(NUDFrPiedFai.Value)

        ' The control numbers do not follow the field order (NumericUpDown1 feeds LongPassAcc2,
        ' NumericUpDown104 feeds LongPassSpeed2), so the pairing of each field with its control is
        ' set by these lines and must be checked one line at a time when editing.
        plBALNow.Attack2 = Convert.ToInt32(Me.NumericUpDown13.Value)
        plBALNow.Defence2 = Convert.ToInt32(Me.NumericUpDown12.Value)
        plBALNow.BodyBalance2 = Convert.ToInt32(Me.NumericUpDown11.Value)
        plBALNow.Stamina2 = Convert.ToInt32(Me.NumericUpDown10.Value)
        plBALNow.TopSpeed2 = Convert.ToInt32(Me.NumericUpDown9.Value)
        plBALNow.Acceleration2 = Convert.ToInt32(Me.NumericUpDown8.Value)
        plBALNow.Response2 = Convert.ToInt32(Me.NumericUpDown7.Value)
        plBALNow.Agility2 = Convert.ToInt32(Me.NumericUpDown6.Value)
        plBALNow.DribbleAcc2 = Convert.ToInt32(Me.NumericUpDown5.Value)
        plBALNow.DribbleSpeed2 = Convert.ToInt32(Me.NumericUpDown4.Value)
        plBALNow.ShortPassAcc2 = Convert.ToInt32(Me.NumericUpDown3.Value)
        plBALNow.ShortPassSpeed2 = Convert.ToInt32(Me.NumericUpDown2.Value)
        plBALNow.LongPassAcc2 = Convert.ToInt32(Me.NumericUpDown1.Value)
        plBALNow.LongPassSpeed2 = Convert.ToInt32(Me.NumericUpDown104.Value)
        plBALNow.ShootAcc2 = Convert.ToInt32(Me.NumericUpDown103.Value)
        plBALNow.ShootPower2 = Convert.ToInt32(Me.NumericUpDown102.Value)
        plBALNow.ShootTechnique2 = Convert.ToInt32(Me.NumericUpDown101.Value)
        plBALNow.FKAcc2 = Convert.ToInt32(Me.NumericUpDown100.Value)
        plBALNow.Swerve2 = Convert.ToInt32(Me.NumericUpDown99.Value)
        plBALNow.Header2 = Convert.ToInt32(Me.NumericUpDown98.Value)
        plBALNow.Jump2 = Convert.ToInt32(Me.NumericUpDown97.Value)
        plBALNow.Technique2 = Convert.ToInt32(Me.NumericUpDown96.Value)
        plBALNow.Aggression2 = Convert.ToInt32(Me.NumericUpDown95.Value)
        plBALNow.Mentality2 = Convert.ToInt32(Me.NumericUpDown94.Value)
        plBALNow.GKSkill2 = Convert.ToInt32(Me.NumericUpDown93.Value)
        plBALNow.TeamWork2 = Convert.ToInt32(Me.NumericUpDown92.Value)
        plBALNow.ConditionFitness2 = Convert.ToInt32(Me.NumericUpDown106.Value)
        plBALNow.WeakFootAcc2 = Convert.ToInt32(Me.NumericUpDown105.Value)
        plBALNow.WeakFootFreq2 = Convert.ToInt32(Me.NumericUpDown107.Value)

        ' Experience values go to dataBAL from a third set of controls. Agility, Aggression,
        ' Mentality, ConditionFitness, WeakFootAcc and WeakFootFreq have no XP field set here.
        dataBAL.XP_Attack = Convert.ToInt32(Me.NumericUpDown26.Value)
        dataBAL.XP_Defense = Convert.ToInt32(Me.NumericUpDown25.Value)
        dataBAL.XP_BodyBalance = Convert.ToInt32(Me.NumericUpDown24.Value)
        dataBAL.XP_Stamina = Convert.ToInt32(Me.NumericUpDown23.Value)
        dataBAL.XP_TopSpeed = Convert.ToInt32(Me.NumericUpDown22.Value)
        dataBAL.XP_Acceleration = Convert.ToInt32(Me.NumericUpDown21.Value)
        dataBAL.XP_Response = Convert.ToInt32(Me.NumericUpDown20.Value)
        dataBAL.XP_DribbleAcc = Convert.ToInt32(Me.NumericUpDown18.Value)
        dataBAL.XP_DribbleSpd = Convert.ToInt32(Me.NumericUpDown17.Value)
        dataBAL.XP_SPassAcc = Convert.ToInt32(Me.NumericUpDown16.Value)
        dataBAL.XP_SPassSpd = Convert.ToInt32(Me.NumericUpDown15.Value)
        dataBAL.XP_LPassAcc = Convert.ToInt32(Me.NumericUpDown14.Value)
        dataBAL.XP_LPassSpd = Convert.ToInt32(Me.NumericUpDown91.Value)
        dataBAL.XP_ShotAcc = Convert.ToInt32(Me.NumericUpDown90.Value)
        dataBAL.XP_ShotPower = Convert.ToInt32(Me.NumericUpDown89.Value)
        dataBAL.XP_ShotTech = Convert.ToInt32(Me.NumericUpDown88.Value)
        dataBAL.XP_FKAcc = Convert.ToInt32(Me.NumericUpDown87.Value)
        dataBAL.XP_Swerve = Convert.ToInt32(Me.NumericUpDown86.Value)
        dataBAL.XP_Header = Convert.ToInt32(Me.NumericUpDown85.Value)
        dataBAL.XP_Jump = Convert.ToInt32(Me.NumericUpDown84.Value)
        dataBAL.XP_Technique = Convert.ToInt32(Me.NumericUpDown83.Value)
        dataBAL.XP_GKSkills = Convert.ToInt32(Me.NumericUpDown80.Value)
        dataBAL.XP_Teamwork = Convert.ToInt32(Me.NumericUpDown79.Value)

        ' Special abilities and tricks are saved as booleans from their check boxes, the same ones
        ' later feeding plBALNow.
        plBALStart.Reaction = CheckBoxReflexe.Checked
        plBALStart.Passing = CheckBoxPasseur.Checked
        plBALStart.Shot1on1 = CheckBoxBut1vs1.Checked
        plBALStart.Penalties = CheckBoxTirPenalty.Checked
        plBALStart.OneTouchPass = CheckBoxPasseSSCont.Checked
        plBALStart.OutsideOfTheBoot = CheckBoxExt.Checked
        plBALStart.Marking = CheckBoxMarquage.Checked
        plBALStart.SlidingTackle = CheckBoxTacleGlis.Checked
        plBALStart.Covering = CheckBoxCouv.Checked
        plBALStart.DFControl = CheckBoxDefenLigne.Checked
        plBALStart.PenaltyStopper = CheckBoxGBTab.Checked
        plBALStart.Stopper1on1 = CheckBoxGB1vs1.Checked
        plBALStart.LongThrow = CheckBoxToucheLg.Checked
        plBALStart.Cruyff_Turn = CheckBoxCruyffTurn.Checked
        plBALStart.CR7 = CheckBoxCrossOverTurn.Checked
        plBALStart.FlipFlap = CheckBoxElastico.Checked
        plBALStart.Special_Step_Over = CheckBoxQuickScissors.Checked
        plBALStart.Chip_Ball = CheckBoxScooping.Checked
        plBALStart.Classical_Roulette = CheckBoxMarseilleRoulette.Checked
        plBALStart.One_Footed_Roulette = CheckBoxOneFootedRoulette.Checked
        plBALStart.S21 = CheckBox_S21.Checked
        ' P01 to P21 take check boxes in a non-sequential order (P07 from CheckBox95, P08 from
        ' CheckBox94, P14 from CheckBox80); this exact pairing is repeated for plBALNow and both
        ' lists must stay identical.
        plBALStart.P01 = CheckBox83.Checked
        plBALStart.P02 = CheckBox85.Checked
        plBALStart.P03 = CheckBox87.Checked
        plBALStart.P04 = CheckBox89.Checked
        plBALStart.P05 = CheckBox91.Checked
        plBALStart.P06 = CheckBox93.Checked
        plBALStart.P07 = CheckBox95.Checked
        plBALStart.P08 = CheckBox94.Checked
        plBALStart.P09 = CheckBox92.Checked
        plBALStart.P10 = CheckBox90.Checked
        plBALStart.P11 = CheckBox88.Checked
        plBALStart.P12 = CheckBox86.Checked
        plBALStart.P13 = CheckBox84.Checked
        plBALStart.P14 = CheckBox80.Checked
        plBALStart.P15 = CheckBox79.Checked
        plBALStart.P16 = CheckBox78.Checked
        plBALStart.P17 = CheckBox81.Checked
        plBALStart.P18 = CheckBox82.Checked
        plBALStart.P19 = CheckBox77.Checked
        plBALStart.P20 = CheckBox76.Checked
        plBALStart.P21 = CheckBox74.Checked
        ' The three C01 radio buttons are stored as three separate booleans rather than as one
        ' index.
        plBALStart.C01_Def = RadioButton_C01_Def.Checked
        plBALStart.C01_Bal = RadioButton_C01_Bal.Checked
        plBALStart.C01_Att = RadioButton_C01_Att.Checked
        plBALStart.Untucked_shirt = CheckBox_Untucked.Checked

        ' Mirrors the start record's ability flags into the current record, field for field, from
        ' the same controls.
        plBALNow.Reaction2 = CheckBoxReflexe.Checked
        plBALNow.Passing2 = CheckBoxPasseur.Checked
        plBALNow.Shot1on12 = CheckBoxBut1vs1.Checked
        plBALNow.Penalties2 = CheckBoxTirPenalty.Checked
        plBALNow.OneTouchPass2 = CheckBoxPasseSSCont.Checked
        plBALNow.OutsideOfTheBoot2 = CheckBoxExt.Checked
        plBALNow.Marking2 = CheckBoxMarquage.Checked
        plBALNow.SlidingTackle2 = CheckBoxTacleGlis.Checked
        plBALNow.Covering2 = CheckBoxCouv.Checked
        plBALNow.DFControl2 = CheckBoxDefenLigne.Checked
        plBALNow.PenaltyStopper2 = CheckBoxGBTab.Checked
        plBALNow.Stopper1on12 = CheckBoxGB1vs1.Checked
        plBALNow.LongThrow2 = CheckBoxToucheLg.Checked
        plBALNow.Cruyff_Turn2 = CheckBoxCruyffTurn.Checked
        plBALNow.CR72 = CheckBoxCrossOverTurn.Checked
        plBALNow.FlipFlap2 = CheckBoxElastico.Checked
        plBALNow.Special_Step_Over2 = CheckBoxQuickScissors.Checked
        plBALNow.Chip_Ball2 = CheckBoxScooping.Checked
        plBALNow.Classical_Roulette2 = CheckBoxMarseilleRoulette.Checked
        plBALNow.One_Footed_Roulette2 = CheckBoxOneFootedRoulette.Checked
        plBALNow.S212 = CheckBox_S21.Checked
        plBALNow.P012 = CheckBox83.Checked
        plBALNow.P022 = CheckBox85.Checked
        plBALNow.P032 = CheckBox87.Checked
        plBALNow.P042 = CheckBox89.Checked
        plBALNow.P052 = CheckBox91.Checked
        plBALNow.P062 = CheckBox93.Checked
        plBALNow.P072 = CheckBox95.Checked
        plBALNow.P082 = CheckBox94.Checked
        plBALNow.P092 = CheckBox92.Checked
        plBALNow.P102 = CheckBox90.Checked
        plBALNow.P112 = CheckBox88.Checked
        plBALNow.P122 = CheckBox86.Checked
        plBALNow.P132 = CheckBox84.Checked
        plBALNow.P142 = CheckBox80.Checked
        plBALNow.P152 = CheckBox79.Checked
        plBALNow.P162 = CheckBox78.Checked
        plBALNow.P172 = CheckBox81.Checked
        plBALNow.P182 = CheckBox82.Checked
        plBALNow.P192 = CheckBox77.Checked
        plBALNow.P202 = CheckBox76.Checked
        plBALNow.P212 = CheckBox74.Checked
        plBALNow.C01_Def2 = RadioButton_C01_Def.Checked
        plBALNow.C01_Bal2 = RadioButton_C01_Bal.Checked
        plBALNow.C01_Att2 = RadioButton_C01_Att.Checked
        plBALNow.Untucked_shirt2 = CheckBox_Untucked.Checked
        plBALStart.DribblingStyle = Convert.ToInt32(NUDDribble.Value)
        plBALStart.FreeKickStyle = Convert.ToInt32(NUDCF.Value)
        plBALStart.PenaltyKickStyle = Convert.ToInt32(NUDTAB.Value)
        ' The drop kick style is stored as a string made from the Decimal value, while the goal
        ' celebrations are parsed from the controls' Text with CInt.
        plBALStart.DropKickStyle = CStr(NUDDeg.Value)
        plBALStart.GoalCelebration1 = CInt(NUDDAB1.Text)
        plBALStart.GoalCelebration2 = CInt(NUDDAB2.Text)

        plBALNow.DribblingStyle2 = Convert.ToInt32(NUDDribble.Value)
        plBALNow.FreeKickStyle2 = Convert.ToInt32(NUDCF.Value)
        plBALNow.PenaltyKickStyle2 = Convert.ToInt32(NUDTAB.Value)
        plBALNow.DropKickStyle2 = CStr(NUDDeg.Value)
        plBALNow.GoalCelebration12 = CInt(NUDDAB1.Text)
        plBALNow.GoalCelebration22 = CInt(NUDDAB2.Text)


        ' Boots, socks and sleeves store the raw zero-based list index, so no selection stores -1.
        plBALStart.Boot = ComboBoxBoots.SelectedIndex
        plBALStart.Gloves = CheckBoxGloves.Checked
        plBALStart.FriendshipBraceletRight = CheckBoxFBR.Checked
        ' Colour fields add 1 to the list index, so the first colour is stored as 1 and no
        ' selection (-1) is stored as 0.
        plBALStart.FriendshipBraceletRightColour = ComboBoxCFBR.SelectedIndex + 1
        plBALStart.FriendshipBraceletLeft = CheckBoxFBL.Checked
        plBALStart.FriendshipBraceletLeftColour = ComboBoxCFBL.SelectedIndex + 1
        plBALStart.WristbandRight = CheckBoxWBR.Checked
        plBALStart.WristbandRightColour = ComboBoxCWBR.SelectedIndex + 1
        plBALStart.WristbandLeft = CheckBoxWBL.Checked
        plBALStart.WristbandLeftColour = ComboBoxCWBL.SelectedIndex + 1
        plBALStart.Undershorts = CheckBoxUndershort.Checked
        plBALStart.UndershortsColour = ComboBoxCUS.SelectedIndex + 1
        plBALStart.Tape = CheckBoxTape.Checked
        plBALStart.UniformSocks = ComboBoxUniSocks.SelectedIndex
        plBALStart.UniformSleeves = ComboBoxUniSleeves.SelectedIndex


        ' The current record gets the same accessory values and the same index-plus-one colour
        ' rule as the start record.
        plBALNow.Boot2 = ComboBoxBoots.SelectedIndex
        plBALNow.Gloves2 = CheckBoxGloves.Checked
        plBALNow.FriendshipBraceletRight2 = CheckBoxFBR.Checked
        plBALNow.FriendshipBraceletRightColour2 = ComboBoxCFBR.SelectedIndex + 1
        plBALNow.FriendshipBraceletLeft2 = CheckBoxFBL.Checked
        plBALNow.FriendshipBraceletLeftColour2 = ComboBoxCFBL.SelectedIndex + 1
        plBALNow.WristbandRight2 = CheckBoxWBR.Checked
        plBALNow.WristbandRightColour2 = ComboBoxCWBR.SelectedIndex + 1
        plBALNow.WristbandLeft2 = CheckBoxWBL.Checked
        plBALNow.WristbandLeftColour2 = ComboBoxCWBL.SelectedIndex + 1
        plBALNow.Undershorts2 = CheckBoxUndershort.Checked
        plBALNow.UndershortsColour2 = ComboBoxCUS.SelectedIndex + 1
        plBALNow.Tape2 = CheckBoxTape.Checked
        plBALNow.UniformSocks2 = ComboBoxUniSocks.SelectedIndex
        plBALNow.UniformSleeves2 = ComboBoxUniSleeves.SelectedIndex

        ' Inject data in src
        Buffer.BlockCopy(playerBALStart, 0, srcBAL, Offset_Player_Datas_Start, Editeur.Size_Player_Record)
        ' Together with the copy just above, this places Editeur.Size_Player_Record bytes from the
        ' start of each record array into srcBAL, the start record at Offset_Player_Datas_Start
        ' and the current one at Offset_Player_Datas_Now. Buffer.BlockCopy throws if srcBAL is
        ' shorter than offset plus size, and any bytes of srcBAL outside these two ranges keep
        ' their loaded values.
        Buffer.BlockCopy(playerBALNow, 0, srcBAL, Offset_Player_Datas_Now, Editeur.Size_Player_Record)

        ' Passing False replaces the whole file with srcBAL instead of appending to it, so the
        ' file on disk gets the full buffer, including every part this form does not edit.
        My.Computer.FileSystem.WriteAllBytes(PathSaveBAL, srcBAL, False)
        'Actualiser le Checksum au save

        Editeur.make_crc(PathSaveBAL)

        ' Shown only when every step above, including the checksum update, has finished without
        ' throwing.
        MessageBox.Show("File Saved !")

    End Sub


End Class
