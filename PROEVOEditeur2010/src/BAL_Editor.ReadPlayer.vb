' Loads one player record from a byte buffer into this editor form's controls, and keeps the
' paired stat controls and their colour bands in step as values change. Lire_Player copies the
' record's leading bytes into playerBALNow and hands them to plBALNow. It then reads each property
' into text boxes, combos, checkboxes and numeric controls, resolving names through INI files and,
' in Special face mode, finding face and hair .bin files under the Kitserver folder, before
' calling XP and ChargerFaceScan. XP fills the form's dataBAL_XP_ fields. The NumericUpDownN
' ValueChanged handlers add those fields to each stat's rise over its base NUD control, colour the
' value by band and redraw the radar.
Partial Public Class BAL_Editor
    Inherits Form

#Region " Lecture_Player "



    ''' <summary>
    ''' source must hold at least Editeur.Size_Player_Record bytes, because Buffer.BlockCopy throws
    ''' when the source is shorter; any bytes past that size are ignored.
    ''' </summary>
    Private Sub Lire_Player(ByVal source As Byte())
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim l As Integer
        Dim scanface As String
        Dim SCANFACEPLUS As String
        Dim scanfacemoins As String
        Dim index As Integer

        ' The twelve position abbreviations fill tb4 slots 0 to 11 and are rewritten on every
        ' call.
        tb4(0) = "GK"
        tb4(1) = "SWP"
        tb4(2) = "CB"
        tb4(3) = "SB"
        tb4(4) = "DMF"
        tb4(5) = "WB"
        tb4(6) = "CMF"
        tb4(7) = "SMF"
        tb4(8) = "AMF"
        tb4(9) = "WF"
        tb4(10) = "SS"
        tb4(11) = "CF"

        ' A fresh array is allocated for each record, so playerBALNow never shares storage with
        ' source, and all later plBALNow reads decode this copy.
        playerBALNow = New Byte(Editeur.Size_Player_Record - 1) {}
        Buffer.BlockCopy(source, 0, playerBALNow, 0, Editeur.Size_Player_Record)
        plBALNow.playerDataBAL = playerBALNow

        TextNom.Text = plBALNow.PlayerName22
        TextNomDos.Text = plBALNow.ShirtName2


        ' The shown call name is whatever LireINI3 returns for section "Callnames" with the
        ' record's call-name value as key, from Callnames.ini in the application's startup folder.
        ComboBoxCommentaire.Text = LireINI3("Callnames", plBALNow.CallName2, Application.StartupPath & "\Callnames.ini")

        NUDSpacing.Value = plBALNow.Spacing2

        Dim tc As Integer = plBALNow.Nationality2
        ComboNation.Text = LireINI("Nationality", tc, Application.StartupPath & "\nationality.ini")


        NUDAge.Value = plBALNow.Age2
        NUDTaille.Text = plBALNow.Height2
        NUDPoids.Value = plBALNow.Weight2
        ComboPiedFort.Text = plBALNow.StrongerFoot2
        ' Both combos receive the same Injury2 value.
        ComboFreqBles.Text = plBALNow.Injury2
        ComboBox3.Text = plBALNow.Injury2


        ComboBoxGrowthType.Text = LireINI("GROWTH TYPE", plBALNow.GrowthType2, Application.StartupPath & "\Growth Types.ini")


        'coiffure
        Select Case plBALNow.FaceMode2
            ' The hair slot is shown raw except in Special and Scan modes with linked hair, where
            ' 3832 is added. For example, HairSlot2 = 10 with HasLinkedHair2 = 1 shows 3842. Any
            ' other HasLinkedHair2 value leaves the combo text as it was.
            Case "Default"
                ComboBoxSpecialHair.Text = plBALNow.HairSlot2
            Case "Special"
                Select Case plBALNow.HasLinkedHair2
                    Case 0
                        ComboBoxSpecialHair.Text = plBALNow.HairSlot2
                    Case 1
                        ComboBoxSpecialHair.Text = plBALNow.HairSlot2 + 3832

                End Select
            Case "Build"
                ComboBoxSpecialHair.Text = plBALNow.HairSlot2
            Case "Scan"
                Select Case plBALNow.HasLinkedHair2
                    Case 0
                        ComboBoxSpecialHair.Text = plBALNow.HairSlot2
                    Case 1
                        ComboBoxSpecialHair.Text = plBALNow.HairSlot2 + 3832

                End Select
        End Select


        'VISAGE

        Select Case plBALNow.FaceMode2
            ' Only Special mode offsets the face slot, by 258. For example, FaceSlot2 = 5 shows
            ' 263. The other three modes show the stored slot unchanged, and an unlisted mode
            ' leaves the combo as it was.
            Case "Default"
                ComboBoxSpecialFace.Text = plBALNow.FaceSlot2
            Case "Special"
                ComboBoxSpecialFace.Text = plBALNow.FaceSlot2 + 258
            Case "Build"
                ComboBoxSpecialFace.Text = plBALNow.FaceSlot2
            Case "Scan"
                ComboBoxSpecialFace.Text = plBALNow.FaceSlot2
        End Select

        CheckBoxSpecialFace.Checked = plBALNow.HasLinkedFace2
        CheckBoxSpecialHair.Checked = plBALNow.HasLinkedHair2

        ' This block must run after the two slot combos are filled, because both file searches and
        ' the Slots label below read their Text.
        If plBALNow.FaceMode2.ToString = "Special" Then
            ComboBoxSpecialFace.Enabled = True
            If My.Settings.PathKitserver <> "" Then
                scanface = My.Settings.PathKitserver & "\img\cv06.img\"
                i = 0
                ' Walks every .bin under cv06.img, including subfolders, for a name ending in "_"
                ' plus the face slot. Until the first match, each non-matching file resets the box
                ' to the default text. Once i is 1, misses no longer overwrite it, and a later
                ' match replaces an earlier one. With no .bin files at all, the box keeps its
                ' previous text.
                For Each SCANFACEPLUS In My.Computer.FileSystem.GetFiles(scanface, FileIO.SearchOption.SearchAllSubDirectories, "*.bin")
                    If (SCANFACEPLUS.EndsWith("_" + ComboBoxSpecialFace.Text + ".bin")) Then
                        j = SCANFACEPLUS.IndexOf("cv06.img")
                        ' The "+ 9" skips the 8 characters of "cv06.img" and the following
                        ' backslash, so "...\cv06.img\faces\p_263.bin" becomes "faces\p_263.bin".
                        scanfacemoins = SCANFACEPLUS.Substring((j + 9))
                        TextBoxBinFace.Text = scanfacemoins
                        i = 1
                    ElseIf i = 0 Then
                        TextBoxBinFace.Text = "Default special face"
                    End If
                Next
            End If

            ' The hair lookup depends on HasLinkedHair2; an unlinked hair shows "None", and its combo
            ' stays open while the face is linked. Any mode other than Special disables both combos
            ' and shows "None".
            If plBALNow.HasLinkedHair2 Then
                ComboBoxSpecialHair.Enabled = True
                If My.Settings.PathKitserver <> "" Then
                    scanface = My.Settings.PathKitserver & "\img\cv06.img\"
                    k = 0
                    ' Same search as for the face, matched against the hair combo's text and
                    ' tracked with its own flag k.
                    For Each SCANFACEPLUS In My.Computer.FileSystem.GetFiles(scanface, FileIO.SearchOption.SearchAllSubDirectories, "*.bin")
                        If (SCANFACEPLUS.EndsWith("_" + ComboBoxSpecialHair.Text + ".bin")) Then
                            l = SCANFACEPLUS.IndexOf("cv06.img")
                            scanfacemoins = SCANFACEPLUS.Substring((l + 9))
                            TextBoxBinHair.Text = scanfacemoins
                            k = 1
                        ElseIf k = 0 Then
                            TextBoxBinHair.Text = "Default special hair"
                        End If
                    Next
                End If
            Else
                ' With unlinked hair, the hair combo's enabled state follows HasLinkedFace2.
                ComboBoxSpecialHair.Enabled = plBALNow.HasLinkedFace2
                TextBoxBinHair.Text = "None"
            End If
        Else
            ComboBoxSpecialFace.Enabled = False
            TextBoxBinFace.Text = "None"
            ComboBoxSpecialHair.Enabled = False
            TextBoxBinHair.Text = "None"
        End If

        ComboBoxFaceMode.Text = plBALNow.FaceMode2.ToString

        ' For a Special face, the Slots label shows face and hair slots, for example "Slots :
        ' 263/3842", or "263/-" when the hair is unlinked. Every other mode leaves it as "Slots :
        ' ".
        If plBALNow.FaceMode2.ToString = "Special" Then
            Label496.Text = "Face : " & ComboBoxFaceMode.Text
            If plBALNow.HasLinkedHair2 Then
                Label497.Text = "Slots : " & ComboBoxSpecialFace.Text & "/" & ComboBoxSpecialHair.Text
            Else
                Label497.Text = "Slots : " & ComboBoxSpecialFace.Text & "/-"
            End If

        Else
            Label496.Text = "Face : " & ComboBoxFaceMode.Text
            Label497.Text = "Slots : "

        End If


        ' In Scan mode the face combo holds the raw FaceSlot2, so the scan file number is slot + 1
        ' padded to three digits. Slot 4 gives PES2010_FACE005.bin, and slot 41 gives
        ' PES2010_FACE042.bin. An index outside 1 to 400 leaves the file combo unchanged, and CInt
        ' throws if the combo text is not numeric.
        If plBALNow.FaceMode2.ToString = "Scan" Then
            index = CInt(ComboBoxSpecialFace.Text) + 1
            Select Case index
                Case 1 To 9
                    ComboBoxScanFaceFile.Text = "PES2010_FACE00" & index & ".bin"
                Case 10 To 99
                    ComboBoxScanFaceFile.Text = "PES2010_FACE0" & index & ".bin"
                Case 100 To 400
                    ComboBoxScanFaceFile.Text = "PES2010_FACE" & index & ".bin"
            End Select
        End If



        NUDSkinColor.Value = plBALNow.SkinColor2
        NUDSkinTexture.Value = plBALNow.SkinTexture2

        ComboCotePref.Text = plBALNow.FavouredSide2
        ComboStart_Pos.Text = plBALNow.Registered2

        CheckBoxCF.Checked = plBALNow.CF2
        CheckBoxSS.Checked = plBALNow.SS2
        CheckBoxWF.Checked = plBALNow.WF2
        CheckBoxAMF.Checked = plBALNow.AMF2
        CheckBoxSMF.Checked = plBALNow.SMF2
        CheckBoxCMF.Checked = plBALNow.CMF2
        CheckBoxWB.Checked = plBALNow.WB2
        CheckBoxDMF.Checked = plBALNow.DMF2

        ' The NUD controls receive the base stats, and the NumericUpDownN block below receives the
        ' same values. Each NumericUpDownN assignment that changes a value fires its ValueChanged
        ' handler, which reads the matching NUD control, so the base values must be set first.
        NUDAttaque.Value = plBALNow.Attack2
        NUDDefense.Value = plBALNow.Defence2
        NUDEqui.Value = plBALNow.BodyBalance2
        NUDCondPhys.Value = plBALNow.Stamina2
        NUDVitMax.Value = plBALNow.TopSpeed2
        NUDAccel.Value = plBALNow.Acceleration2
        NUDReac.Value = plBALNow.Response2
        NUDAgilite.Value = plBALNow.Agility2
        NUDPrecDrib.Value = plBALNow.DribbleAcc2
        NUDVitDrib.Value = plBALNow.DribbleSpeed2
        NUDPrecPasCt.Value = plBALNow.ShortPassAcc2
        NUDVitPasCt.Value = plBALNow.ShortPassSpeed2
        NUDPrecPasLg.Value = plBALNow.LongPassAcc2
        NUDVitPasLg.Value = plBALNow.LongPassSpeed2
        NUDPrecTir.Value = plBALNow.ShootAcc2
        NUDPuisTir.Value = plBALNow.ShootPower2
        NUDTechTir.Value = plBALNow.ShootTechnique2
        NUDPrecCF.Value = plBALNow.FKAcc2
        NUDEffet.Value = plBALNow.Swerve2
        NUDTete.Value = plBALNow.Header2
        NUDDetente.Value = plBALNow.Jump2
        NUDTech.Value = plBALNow.Technique2
        NUDAgres.Value = plBALNow.Aggression2
        NUDMental.Value = plBALNow.Mentality2
        NUDTechGB.Value = plBALNow.GKSkill2
        NUDJeuEquipe.Value = plBALNow.TeamWork2
        NUDEndu.Value = plBALNow.ConditionFitness2
        NUDPrecPiedFai.Value = plBALNow.WeakFootAcc2
        NUDFrPiedFai.Value = plBALNow.WeakFootFreq2

        NumericUpDown13.Value = plBALNow.Attack2
        NumericUpDown12.Value = plBALNow.Defence2
        NumericUpDown11.Value = plBALNow.BodyBalance2
        NumericUpDown10.Value = plBALNow.Stamina2
        NumericUpDown9.Value = plBALNow.TopSpeed2
        NumericUpDown8.Value = plBALNow.Acceleration2
        NumericUpDown7.Value = plBALNow.Response2
        NumericUpDown6.Value = plBALNow.Agility2
        NumericUpDown5.Value = plBALNow.DribbleAcc2
        NumericUpDown4.Value = plBALNow.DribbleSpeed2
        NumericUpDown3.Value = plBALNow.ShortPassAcc2
        NumericUpDown2.Value = plBALNow.ShortPassSpeed2
        NumericUpDown1.Value = plBALNow.LongPassAcc2
        NumericUpDown104.Value = plBALNow.LongPassSpeed2
        NumericUpDown103.Value = plBALNow.ShootAcc2
        NumericUpDown102.Value = plBALNow.ShootPower2
        NumericUpDown101.Value = plBALNow.ShootTechnique2
        NumericUpDown100.Value = plBALNow.FKAcc2
        NumericUpDown99.Value = plBALNow.Swerve2
        NumericUpDown98.Value = plBALNow.Header2
        NumericUpDown97.Value = plBALNow.Jump2
        NumericUpDown96.Value = plBALNow.Technique2
        NumericUpDown95.Value = plBALNow.Aggression2
        NumericUpDown94.Value = plBALNow.Mentality2
        NumericUpDown93.Value = plBALNow.GKSkill2
        NumericUpDown92.Value = plBALNow.TeamWork2
        NumericUpDown106.Value = plBALNow.ConditionFitness2
        NumericUpDown105.Value = plBALNow.WeakFootAcc2
        NumericUpDown107.Value = plBALNow.WeakFootFreq2

        CheckBoxReflexe.Checked = plBALNow.Reaction2
        CheckBoxPasseur.Checked = plBALNow.Passing2
        CheckBoxBut1vs1.Checked = plBALNow.Shot1on12
        CheckBoxTirPenalty.Checked = plBALNow.Penalties2
        CheckBoxPasseSSCont.Checked = plBALNow.OneTouchPass2
        CheckBoxExt.Checked = plBALNow.OutsideOfTheBoot2 'exterieur du pied
        CheckBoxMarquage.Checked = plBALNow.Marking2
        CheckBoxTacleGlis.Checked = plBALNow.SlidingTackle2
        CheckBoxCouv.Checked = plBALNow.Covering2
        CheckBoxDefenLigne.Checked = plBALNow.DFControl2
        CheckBoxGBTab.Checked = plBALNow.PenaltyStopper2
        CheckBoxGB1vs1.Checked = plBALNow.Stopper1on12
        CheckBoxToucheLg.Checked = plBALNow.LongThrow2 'touche longue
        CheckBoxCruyffTurn.Checked = plBALNow.Cruyff_Turn2
        CheckBoxCrossOverTurn.Checked = plBALNow.CR72
        CheckBoxElastico.Checked = plBALNow.FlipFlap2
        CheckBoxQuickScissors.Checked = plBALNow.Special_Step_Over2
        CheckBoxScooping.Checked = plBALNow.Chip_Ball2
        CheckBoxMarseilleRoulette.Checked = plBALNow.Classical_Roulette2
        CheckBoxOneFootedRoulette.Checked = plBALNow.One_Footed_Roulette2

        CheckBox_S21.Checked = plBALNow.S212
        CheckBox83.Checked = plBALNow.P012
        CheckBox85.Checked = plBALNow.P022
        CheckBox87.Checked = plBALNow.P032
        CheckBox89.Checked = plBALNow.P042
        CheckBox91.Checked = plBALNow.P052
        CheckBox93.Checked = plBALNow.P062
        CheckBox95.Checked = plBALNow.P072

        CheckBox94.Checked = plBALNow.P082
        CheckBox92.Checked = plBALNow.P092
        CheckBox90.Checked = plBALNow.P102
        CheckBox88.Checked = plBALNow.P112
        CheckBox86.Checked = plBALNow.P122
        CheckBox84.Checked = plBALNow.P132
        CheckBox80.Checked = plBALNow.P142
        CheckBox79.Checked = plBALNow.P152
        CheckBox78.Checked = plBALNow.P162
        CheckBox81.Checked = plBALNow.P172
        CheckBox82.Checked = plBALNow.P182
        CheckBox77.Checked = plBALNow.P192
        CheckBox76.Checked = plBALNow.P202
        CheckBox74.Checked = plBALNow.P212

        CheckBox_Untucked.Checked = plBALNow.Untucked_shirt2 ''NOUVEAUTE

        ' The flags are tested in the order Def, Bal, Att, so if more than one is set, the first
        ' wins. Exactly one of labels 944, 945 and 946 is enabled to match, or none when no flag
        ' is set.
        If plBALNow.C01_Def2 Then
            RadioButton_C01_Def.Checked = True
            Label946.Enabled = False
            Label945.Enabled = False
            Label944.Enabled = True
        ElseIf plBALNow.C01_Bal2 Then
            RadioButton_C01_Bal.Checked = True
            Label946.Enabled = False
            Label945.Enabled = True
            Label944.Enabled = False
        ElseIf plBALNow.C01_Att2 Then
            RadioButton_C01_Att.Checked = True
            Label946.Enabled = True
            Label945.Enabled = False
            Label944.Enabled = False
        Else
            RadioButton_C01_Def.Checked = False
            RadioButton_C01_Bal.Checked = False
            RadioButton_C01_Att.Checked = False
            Label946.Enabled = False
            Label945.Enabled = False
            Label944.Enabled = False
        End If

        NUDDribble.Value = plBALNow.DribblingStyle2
        NUDCF.Value = plBALNow.FreeKickStyle2
        NUDTAB.Value = plBALNow.PenaltyKickStyle2
        NUDDeg.Value = plBALNow.DropKickStyle2
        NUDDAB1.Text = plBALNow.GoalCelebration12
        NUDDAB2.Text = plBALNow.GoalCelebration22

        ' Boot2 is used directly as a zero-based index, so it must lie within the combo's item
        ' count or SelectedIndex throws.
        ComboBoxBoots.SelectedIndex = plBALNow.Boot2

        'Accessories
        CheckBoxGloves.Checked = plBALNow.Gloves2
        CheckBoxFBR.Checked = plBALNow.FriendshipBraceletRight2
        ' The colour values are stored one-based, hence the - 1. A colour of 0 gives -1, which
        ' clears the selection, and a value past the last item throws.
        ComboBoxCFBR.SelectedIndex = plBALNow.FriendshipBraceletRightColour2 - 1
        CheckBoxFBL.Checked = plBALNow.FriendshipBraceletLeft2
        ComboBoxCFBL.SelectedIndex = plBALNow.FriendshipBraceletLeftColour2 - 1
        CheckBoxWBR.Checked = plBALNow.WristbandRight2
        ComboBoxCWBR.SelectedIndex = plBALNow.WristbandRightColour2 - 1
        CheckBoxWBL.Checked = plBALNow.WristbandLeft2
        ComboBoxCWBL.SelectedIndex = plBALNow.WristbandLeftColour2 - 1
        CheckBoxUndershort.Checked = plBALNow.Undershorts2
        ComboBoxCUS.SelectedIndex = plBALNow.UndershortsColour2 - 1
        CheckBoxTape.Checked = plBALNow.Tape2

        'AutreOnglet
        ComboBoxUniSocks.SelectedIndex = plBALNow.UniformSocks2
        ComboBoxUniSleeves.SelectedIndex = plBALNow.UniformSleeves2

        ' XP copies the experience values; ChargerFaceScan runs last, after every face control
        ' above has been set.
        XP()
        ChargerFaceScan()


    End Sub

    ''' <summary>
    ''' Copies each XP_ value from dataBAL into the matching form field. The NumericUpDownN
    ''' ValueChanged handlers add these fields to the rise over the base stat.
    ''' </summary>
    Private Sub XP()

        dataBAL_XP_Attack = dataBAL.XP_Attack
        dataBAL_XP_Defense = dataBAL.XP_Defense
        dataBAL_XP_BodyBalance = dataBAL.XP_BodyBalance
        dataBAL_XP_Stamina = dataBAL.XP_Stamina
        dataBAL_XP_TopSpeed = dataBAL.XP_TopSpeed
        dataBAL_XP_Acceleration = dataBAL.XP_Acceleration
        dataBAL_XP_Response = dataBAL.XP_Response
        dataBAL_XP_DribbleAcc = dataBAL.XP_DribbleAcc
        dataBAL_XP_DribbleSpd = dataBAL.XP_DribbleSpd
        dataBAL_XP_SPassAcc = dataBAL.XP_SPassAcc
        dataBAL_XP_SPassSpd = dataBAL.XP_SPassSpd
        dataBAL_XP_LPassAcc = dataBAL.XP_LPassAcc
        dataBAL_XP_LPassSpd = dataBAL.XP_LPassSpd
        dataBAL_XP_ShotAcc = dataBAL.XP_ShotAcc
        dataBAL_XP_ShotPower = dataBAL.XP_ShotPower
        dataBAL_XP_ShotTech = dataBAL.XP_ShotTech
        dataBAL_XP_FKAcc = dataBAL.XP_FKAcc
        dataBAL_XP_Swerve = dataBAL.XP_Swerve
        dataBAL_XP_Header = dataBAL.XP_Header
        dataBAL_XP_Jump = dataBAL.XP_Jump
        dataBAL_XP_Technique = dataBAL.XP_Technique
        dataBAL_XP_GKSkills = dataBAL.XP_GKSkills
        dataBAL_XP_Teamwork = dataBAL.XP_Teamwork

    End Sub

#End Region


    ''' <summary>
    ''' With no PathUn99 set, the picture comes from the bundled PNGs, so index 3 loads
    ''' "Ressources\Boots\3.png". Otherwise it comes from "tmp\tmp2\boots_3.dds" under the startup
    ''' folder. When LoadBitmap returns Nothing, the previous picture stays.
    ''' </summary>
    Private Sub AfficherBoot(ByVal index As Integer)

        If My.Settings.PathUn99 = "" Then

            Dim bitmap1 As Bitmap = DevIL.DevIL.LoadBitmap(Application.StartupPath & "\Ressources\Boots\" & index & ".png")
            If (Not (bitmap1) Is Nothing) Then
                Me.PictureBoxBoots.BackgroundImage = bitmap1
            End If
        Else

            Dim bitmap1 As Bitmap = DevIL.DevIL.LoadBitmap(Application.StartupPath & "\tmp\tmp2\boots_" & index & ".dds")
            If (Not (bitmap1) Is Nothing) Then
                Me.PictureBoxBoots.BackgroundImage = bitmap1
            End If
        End If

    End Sub


    Private Sub Remaining_Cards()

        Dim p As Integer

        p = Count_Cards - 11

        If Count_Cards < 0 Then
            Return
        ElseIf Count_Cards <= 11 Then
        ElseIf Count_Cards > 11 Then
            Return
        End If
    End Sub


    ''' <summary>
    ''' On focus, selects exactly as many characters as the current value prints with, from the
    ''' start, so typing replaces the number. For example, 85 selects two characters.
    ''' </summary>
    Private Sub ClearNumericText(ByVal sender As Object, ByVal e As System.EventArgs) _
  Handles NUDPrecPiedFai.GotFocus, NUDTaille.GotFocus, NUDPoids.GotFocus, NUDAge.GotFocus, NUDEndu.GotFocus, _
          NUDSpacing.GotFocus, NUDFrPiedFai.GotFocus, NUDPrecTir.GotFocus, NUDVitPasLg.GotFocus, NUDTechGB.GotFocus, _
          NUDMental.GotFocus, NUDPrecPasLg.GotFocus, NUDVitPasCt.GotFocus, NUDPrecPasCt.GotFocus, NUDAgres.GotFocus, _
          NUDTech.GotFocus, NUDDetente.GotFocus, NUDTete.GotFocus, NUDEffet.GotFocus, NUDPrecCF.GotFocus, _
          NUDTechTir.GotFocus, NUDPuisTir.GotFocus, NUDVitDrib.GotFocus, NUDPrecDrib.GotFocus, NUDAgilite.GotFocus, _
          NUDReac.GotFocus, NUDAccel.GotFocus, NUDVitMax.GotFocus, NUDCondPhys.GotFocus, NUDEqui.GotFocus, _
          NUDDefense.GotFocus, NUDAttaque.GotFocus, NumericUpDown92.GotFocus

        Dim n As NumericUpDown = DirectCast(sender, NumericUpDown)
        n.Select(0, n.Value.ToString.Length)

    End Sub

    Private Sub NumericUpDown13_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles NumericUpDown13.ValueChanged

        ' t is the rounded value used only for the colour bands. NumericUpDown26 gets the rise
        ' over NUDAttaque times 100 plus the stored attack XP. For example, base 70, value 73 and
        ' XP 40 give 340.
        Dim t As Integer = Convert.ToInt32(NumericUpDown13.Value)
        NumericUpDown26.Value = (((NumericUpDown13.Value - NUDAttaque.Value) * 100) + dataBAL_XP_Attack)
        ' Holding the minimum at the base stat keeps the rise from going negative. If the base is
        ' raised above the current value, the control lifts its Value to the new minimum, which
        ' raises this event again.
        NumericUpDown13.Minimum = NUDAttaque.Value
        Label578.Text = NumericUpDown13.Value

        ' Bands for t: 95 to 99 red, 90 to 94 orange, 80 to 89 yellow, 75 to 79 green-yellow, and
        ' any other value white. For example, t = 92 colours both the control and Label578 orange.
        If t > 94 And t < 100 Then
            NumericUpDown13.BackColor = Color.Red
            Label578.BackColor = Color.Red
        ElseIf t < 95 And t > 89 Then
            NumericUpDown13.BackColor = Color.Orange
            Label578.BackColor = Color.Orange

        ElseIf t < 90 And t > 79 Then
            NumericUpDown13.BackColor = Color.Yellow
            Label578.BackColor = Color.Yellow

        ElseIf t < 80 And t > 74 Then
            NumericUpDown13.BackColor = Color.GreenYellow
            Label578.BackColor = Color.GreenYellow

        Else
            NumericUpDown13.BackColor = Color.White
            Label578.BackColor = Color.White

        End If
        ' The radar is redrawn on every change so it shows the new value.
        Afficher_Radar()

    End Sub

    Private Sub NumericUpDown12_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles NumericUpDown12.ValueChanged

        ' Same scheme as NumericUpDown13, with NUDDefense as the base, NumericUpDown25 receiving
        ' the rise times 100 plus dataBAL_XP_Defense, and Label577 mirroring the value and colour.
        Dim t As Integer = Convert.ToInt32(NumericUpDown12.Value)
        NumericUpDown25.Value = (((NumericUpDown12.Value - NUDDefense.Value) * 100) + dataBAL_XP_Defense)
        NumericUpDown12.Minimum = NUDDefense.Value


        Label577.Text = NumericUpDown12.Value


        If t < 100 And t > 94 Then
            NumericUpDown12.BackColor = Color.Red
            Label577.BackColor = Color.Red
        ElseIf t < 95 And t > 89 Then
            NumericUpDown12.BackColor = Color.Orange
            Label577.BackColor = Color.Orange
        ElseIf t < 90 And t > 79 Then
            NumericUpDown12.BackColor = Color.Yellow
            Label577.BackColor = Color.Yellow
        ElseIf t < 80 And t > 74 Then
            NumericUpDown12.BackColor = Color.GreenYellow
            Label577.BackColor = Color.GreenYellow
        Else
            NumericUpDown12.BackColor = Color.White
            Label577.BackColor = Color.White
        End If

        Afficher_Radar()

    End Sub


    Private Sub NumericUpDown11_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles NumericUpDown11.ValueChanged

        ' Same scheme, for body balance: NUDEqui is the base, NumericUpDown24 receives the total
        ' with dataBAL_XP_BodyBalance, and Label576 mirrors the value and colour.
        Dim t As Integer = Convert.ToInt32(NumericUpDown11.Value)
        NumericUpDown24.Value = (((NumericUpDown11.Value - NUDEqui.Value) * 100) + dataBAL_XP_BodyBalance)
        NumericUpDown11.Minimum = NUDEqui.Value


        Label576.Text = NumericUpDown11.Value

        If t < 100 And t > 94 Then
            NumericUpDown11.BackColor = Color.Red
            Label576.BackColor = Color.Red
        ElseIf t < 95 And t > 89 Then
            NumericUpDown11.BackColor = Color.Orange
            Label576.BackColor = Color.Orange
        ElseIf t < 90 And t > 79 Then
            NumericUpDown11.BackColor = Color.Yellow
            Label576.BackColor = Color.Yellow
        ElseIf t < 80 And t > 74 Then
            NumericUpDown11.BackColor = Color.GreenYellow
            Label576.BackColor = Color.GreenYellow
        Else
            NumericUpDown11.BackColor = Color.White
            Label576.BackColor = Color.White

        End If
        Afficher_Radar()
    End Sub

    Private Sub NumericUpDown10_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles NumericUpDown10.ValueChanged

        ' Same scheme, for stamina: NUDCondPhys is the base, NumericUpDown23 receives the total
        ' with dataBAL_XP_Stamina, and Label575 mirrors the value and colour.
        Dim t As Integer = Convert.ToInt32(NumericUpDown10.Value)
        NumericUpDown23.Value = (((NumericUpDown10.Value - NUDCondPhys.Value) * 100) + dataBAL_XP_Stamina)
        NumericUpDown10.Minimum = NUDCondPhys.Value

        Label575.Text = NumericUpDown10.Value

        If t < 100 And t > 94 Then
            NumericUpDown10.BackColor = Color.Red
            Label575.BackColor = Color.Red
        ElseIf t < 95 And t > 89 Then
            NumericUpDown10.BackColor = Color.Orange
            Label575.BackColor = Color.Orange
        ElseIf t < 90 And t > 79 Then
            NumericUpDown10.BackColor = Color.Yellow
            Label575.BackColor = Color.Yellow
        ElseIf t < 80 And t > 74 Then
            NumericUpDown10.BackColor = Color.GreenYellow
            Label575.BackColor = Color.GreenYellow
        Else
            NumericUpDown10.BackColor = Color.White
            Label575.BackColor = Color.White
        End If
        Afficher_Radar()
    End Sub

    Private Sub NumericUpDown9_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles NumericUpDown9.ValueChanged

        ' Same scheme, for top speed: NUDVitMax is the base, NumericUpDown22 receives the total
        ' with dataBAL_XP_TopSpeed, and Label574 mirrors the value and colour.
        Dim t As Integer = Convert.ToInt32(NumericUpDown9.Value)
        NumericUpDown22.Value = (((NumericUpDown9.Value - NUDVitMax.Value) * 100) + dataBAL_XP_TopSpeed)
        NumericUpDown9.Minimum = NUDVitMax.Value

        Label574.Text = NumericUpDown9.Value

        If t < 100 And t > 94 Then
            NumericUpDown9.BackColor = Color.Red
            Label574.BackColor = Color.Red
        ElseIf t < 95 And t > 89 Then
            NumericUpDown9.BackColor = Color.Orange
            Label574.BackColor = Color.Orange
        ElseIf t < 90 And t > 79 Then
            NumericUpDown9.BackColor = Color.Yellow
            Label574.BackColor = Color.Yellow
        ElseIf t < 80 And t > 74 Then
            NumericUpDown9.BackColor = Color.GreenYellow
            Label574.BackColor = Color.GreenYellow
        Else
            NumericUpDown9.BackColor = Color.White
            Label574.BackColor = Color.White
        End If
        Afficher_Radar()
    End Sub


End Class
