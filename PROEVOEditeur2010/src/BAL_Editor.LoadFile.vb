' Reads a save file into memory and fills the editor form from it. The whole byte array goes to
' dataBAL, which supplies header fields such as name, season, improved points and XP. Two
' fixed-size player records are copied out of it into separate buffers: plBALNow holds the current
' record and plBALStart the start record. Controls are then filled from these three objects and
' from INI lookups for team, logo, callname, nationality and growth type. For special faces and
' hair, a kitserver folder is also searched for a matching .bin file. XP, ChargerFaceScan and
' Afficher_Radar run last, after every control has been set.
Imports System.IO
Partial Public Class BAL_Editor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing here catches exceptions, so an error from reading the file, copying a record,
    ''' loading a logo or setting a control goes back to the caller and leaves the form partly
    ''' filled.
    ''' </summary>
    Private Sub ChargerBAL(ByVal filename As String)
        Dim _continue As Boolean = True
        ' The twelve position abbreviations are written into ModuleBase.tb4 at indexes 0 to 11 on
        ' every load, before any data is read.
        ModuleBase.tb4(0) = "GK"
        ModuleBase.tb4(1) = "SWP"
        ModuleBase.tb4(2) = "CB"
        ModuleBase.tb4(3) = "SB"
        ModuleBase.tb4(4) = "DMF"
        ModuleBase.tb4(5) = "WB"
        ModuleBase.tb4(6) = "CMF"
        ModuleBase.tb4(7) = "SMF"
        ModuleBase.tb4(8) = "AMF"
        ModuleBase.tb4(9) = "WF"
        ModuleBase.tb4(10) = "SS"
        ModuleBase.tb4(11) = "CF"
        '  On charge le BAL
        srcBAL = System.IO.File.ReadAllBytes(filename)
        ' dataBAL takes the whole file buffer, and every header and XP field shown below is read
        ' from it.
        dataBAL.DataBAL = srcBAL
        'On clone la zone Joueur
        playerBALNow = New Byte(Editeur.Size_Player_Record - 1) {}
        ' The block holds Size_Player_Record (220) bytes. BlockCopy throws ArgumentException if the
        ' file is shorter than the offset plus 220.
        Buffer.BlockCopy(srcBAL, Offset_Player_Datas_Now, playerBALNow, 0, Editeur.Size_Player_Record)
        'On affecte la class playerdata avec le clone de la zone joueur
        plBALNow.playerDataBAL = playerBALNow
        'On clone la zone Joueur
        playerBALStart = New Byte(Editeur.Size_Player_Record - 1) {}
        ' The start record comes from a second offset in the same file and gets its own buffer, so
        ' plBALNow and plBALStart read independent copies.
        Buffer.BlockCopy(srcBAL, Offset_Player_Datas_Start, playerBALStart, 0, Editeur.Size_Player_Record)
        'On affecte la class playerdata avec le clone de la zone joueur
        plBALStart.playerDataBALStart = playerBALStart

        TextBoxBALName.Text = dataBAL.BAL_Name
        TextBox_Season.Text = dataBAL.BAL_Season
        TextBox_Week.Text = dataBAL.BAL_Week
        TextBox_Match.Text = dataBAL.BAL_Match
        TextBox_League.Text = dataBAL.BAL_League
        Dim ID_BAL_Team As Integer = dataBAL.BAL_Team
        ' The team id is the key in the Teams section. The same id is the key in the LOGOS
        ' section, which gives the logo number that names the PNG files below.
        TextBox_Team.Text = LireINI("Teams", ID_BAL_Team, Application.StartupPath & "\IDTeams.ini")
        Dim ID_Logo As Integer
        ID_Logo = LireINI("LOGOS", ID_BAL_Team, Application.StartupPath & "\Logos.ini")
        ' File.OpenRead throws FileNotFoundException when no PNG exists for this logo id, and the
        ' file stays open while the image is in use. (Image.FromFile hands the path to GDI+ as it
        ' is, which finds no file by a path with backslashes under Mono.)
        PictureBoxLogo128.Image = Image.FromStream(IO.File.OpenRead(Application.StartupPath & "\Ressources\Flags\128x128\" & ID_Logo & ".Png"))
        PictureBoxLogo64.Image = Image.FromStream(IO.File.OpenRead(Application.StartupPath & "\Ressources\Flags\64x64\" & ID_Logo & ".Png"))
        TextBoxID.Text = plBALNow.PlayedID2
        TextNom.Text = plBALNow.PlayerName12
        TextNomDos.Text = plBALNow.ShirtName2
        ' The callname id is turned into a string to serve as the INI key, and LireINI3 is used
        ' here instead of LireINI.
        ComboBoxCommentaire.Text = (LireINI3("Callnames", plBALNow.CallName2.ToString, Application.StartupPath & "\Callnames.ini"))
        NUDSpacing.Value = plBALNow.Spacing2
        ' A NumericUpDown throws ArgumentOutOfRangeException when it is given a value outside its
        ' Minimum to Maximum range, so each value read from the file must fall within that
        ' control's limits.
        NUDPt1.Value = dataBAL.ImprovedPoint1
        NUDPt2.Value = dataBAL.ImprovedPoint2
        NUDPt3.Value = dataBAL.ImprovedPoint3
        NUDPt4.Value = dataBAL.ImprovedPoint4
        NUDPt5.Value = dataBAL.ImprovedPoint5
        NUDPt6.Value = dataBAL.ImprovedPoint6
        Dim NATION6 As Integer = plBALNow.Nationality2
        ComboNation.Text = (LireINI("Nationality", NATION6, Application.StartupPath & "\nationality.ini"))
        NUDAge.Value = plBALNow.Age2
        NUDTaille.Text = plBALNow.Height2
        NUDPoids.Value = plBALNow.Weight2
        ComboPiedFort.Text = plBALNow.StrongerFoot2
        ' Two injury values are shown: ComboFreqBles takes the start record's value and ComboBox3
        ' takes the current record's value.
        ComboFreqBles.Text = plBALStart.Injury
        ComboBox3.Text = plBALNow.Injury2
        ComboBoxGrowthType.Text = (LireINI("GROWTH TYPE", plBALNow.GrowthType2, Application.StartupPath & "\Growth Types.ini"))
        ' In Special and Scan modes with linked hair, the hair slot is shown with 3832 added, so a
        ' stored slot of 10 shows as 3842. All other cases show the raw slot. If the mode matches
        ' none of the four strings, the combo keeps its text from the previous load.
        Select Case plBALNow.FaceMode2
            Case "Default"
                ComboBoxSpecialHair.Text = plBALNow.HairSlot2
            Case "Special"
                Select Case plBALNow.HasLinkedHair2
                    Case False
                        ComboBoxSpecialHair.Text = plBALNow.HairSlot2
                    Case True
                        ComboBoxSpecialHair.Text = plBALNow.HairSlot2 + 3832
                End Select
            Case "Build"
                ComboBoxSpecialHair.Text = plBALNow.HairSlot2
            Case "Scan"
                Select Case plBALNow.HasLinkedHair2
                    Case False
                        ComboBoxSpecialHair.Text = plBALNow.HairSlot2
                    Case True
                        ComboBoxSpecialHair.Text = plBALNow.HairSlot2 + 3832
                End Select
        End Select
        ' Only Special mode shifts the face slot, by 258, so a stored 5 shows as 263. The .bin
        ' search and the Scan file name below both read the combo text after this shift is
        ' applied.
        Select Case plBALNow.FaceMode2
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

        ' Only Special mode enables the face combo and searches the kitserver tree. All other
        ' modes reach the Else branch, which disables both combos and sets both text boxes to
        ' "None".
        If plBALNow.FaceMode2.ToString = "Special" Then
            ComboBoxSpecialFace.Enabled = True
            ' If no kitserver path is set, or the dt0c.img folder does not exist, no search runs
            ' and TextBoxBinFace keeps its text from the previous load.
            If Not My.Settings.PathKitserver = "" Then
                Dim Dossier As String = ""
                Dim Fichier As String = ""
                Dim Existe As Integer = 0
                If (Directory.Exists(My.Settings.PathKitserver & "\img\dt0c.img\")) Then
                    Dossier = My.Settings.PathKitserver & "\img\dt0c.img\"
                    Existe = 0
                    ' Every .bin file under dt0c.img, in any subfolder, is checked against the
                    ' suffix "_" plus the slot plus ".bin". For example, slot 263 matches
                    ' "p_263.bin".
                    For Each filepath As String In My.Computer.FileSystem.GetFiles(Dossier, FileIO.SearchOption.SearchAllSubDirectories, "*.bin")
                        If filepath.EndsWith("_" & ComboBoxSpecialFace.Text & ".bin") Then
                            Dim pos = filepath.IndexOf("dt0c.img")
                            ' Skipping nine characters from "dt0c.img" drops the folder name and
                            ' the separator after it. For example,
                            ' "C:\ks\img\dt0c.img\faces\p_263.bin" gives "faces\p_263.bin".
                            Dim RWslot As String = filepath.Substring(pos + 9)
                            TextBoxBinFace.Text = RWslot
                            Existe = 1
                        Else
                            ' Existe stops non-matching files from overwriting a match already
                            ' found. The default text is written only while nothing has matched, a
                            ' later match replaces an earlier one, and a folder with no .bin files
                            ' leaves the text unchanged.
                            If Existe = 0 Then
                                TextBoxBinFace.Text = "Default special face"
                            End If
                        End If
                    Next
                End If
            End If
            ' The hair lookup depends on the linked hair flag; an unlinked hair shows "None", and its
            ' combo stays open while the face is linked.
            If plBALNow.HasLinkedHair2 = True Then
                ComboBoxSpecialHair.Enabled = True
                If Not My.Settings.PathKitserver = "" Then
                    Dim Dossier As String = ""
                    Dim Fichier As String = ""
                    Dim Existe As Integer = 0
                    If (Directory.Exists(My.Settings.PathKitserver & "\img\dt0c.img\")) Then
                        Dossier = My.Settings.PathKitserver & "\img\dt0c.img\"
                        Existe = 0
                        ' This is the same search as the face search, keyed on the hair combo
                        ' text, which already includes the 3832 offset from the hair slot step
                        ' above.
                        For Each filepath As String In My.Computer.FileSystem.GetFiles(Dossier, FileIO.SearchOption.SearchAllSubDirectories, "*.bin")
                            If filepath.EndsWith("_" & ComboBoxSpecialHair.Text & ".bin") Then
                                Dim pos = filepath.IndexOf("dt0c.img")
                                Dim RWslot As String = filepath.Substring(pos + 9)
                                TextBoxBinHair.Text = RWslot
                                Existe = 1
                            Else
                                If Existe = 0 Then
                                    TextBoxBinHair.Text = "Default special hair"
                                End If
                            End If
                        Next
                    End If
                End If
            Else
                ComboBoxSpecialHair.Enabled = plBALNow.HasLinkedFace2
                TextBoxBinHair.Text = "None"
            End If
        Else
            ' Outside Special mode, both slot combos are locked and neither bin text box is looked
            ' up.
            ComboBoxSpecialFace.Enabled = False
            TextBoxBinFace.Text = "None"
            ComboBoxSpecialHair.Enabled = False
            TextBoxBinHair.Text = "None"
        End If


        ComboBoxFaceMode.Text = plBALNow.FaceMode2.ToString
        ' The summary labels show the mode and, in Special mode only, the face and hair slots, for
        ' example "Slots : 263/3842", or "Slots : 263/-" when the hair is not linked.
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

        ' Scan mode names the face file from the raw face slot plus one, padded to three digits:
        ' slot 4 gives "PES2010_FACE005.bin", 41 gives "PES2010_FACE042.bin" and 149 gives
        ' "PES2010_FACE150.bin". A result outside 1 to 400 leaves the combo unchanged, and CInt
        ' throws if the combo text is not numeric.
        If plBALNow.FaceMode2.ToString = "Scan" Then
            Dim FILENAMEFACE1 As Integer = CInt(ComboBoxSpecialFace.Text) + 1
            Select Case FILENAMEFACE1
                Case 1 To 9
                    ComboBoxScanFaceFile.Text = "PES2010_FACE00" & FILENAMEFACE1 & ".bin"
                Case 10 To 99
                    ComboBoxScanFaceFile.Text = "PES2010_FACE0" & FILENAMEFACE1 & ".bin"
                Case 100 To 400
                    ComboBoxScanFaceFile.Text = "PES2010_FACE" & FILENAMEFACE1 & ".bin"
            End Select
        End If
        NUDSkinColor.Value = plBALNow.SkinColor2
        NUDSkinTexture.Value = plBALNow.SkinTexture2
        ' Favoured side, registered position and the eight playable-position flags all come from
        ' the start record.
        ComboCotePref.Text = plBALStart.FavouredSide
        ComboStart_Pos.Text = plBALStart.Registered
        CheckBoxCF.Checked = plBALStart.CF
        CheckBoxSS.Checked = plBALStart.SS
        CheckBoxWF.Checked = plBALStart.WF
        CheckBoxAMF.Checked = plBALStart.AMF
        CheckBoxSMF.Checked = plBALStart.SMF
        CheckBoxCMF.Checked = plBALStart.CMF
        CheckBoxWB.Checked = plBALStart.WB
        CheckBoxDMF.Checked = plBALStart.DMF
        ' Each ability appears twice: this block shows the start record's values, and the block
        ' after it shows the current record's values in the numbered controls.
        NUDAttaque.Value = plBALStart.Attack
        NUDDefense.Value = plBALStart.Defence
        NUDEqui.Value = plBALStart.BodyBalance
        NUDCondPhys.Value = plBALStart.Stamina
        NUDVitMax.Value = plBALStart.TopSpeed
        NUDAccel.Value = plBALStart.Acceleration
        NUDReac.Value = plBALStart.Response
        NUDAgilite.Value = plBALStart.Agility
        NUDPrecDrib.Value = plBALStart.DribbleAcc
        NUDVitDrib.Value = plBALStart.DribbleSpeed
        NUDPrecPasCt.Value = plBALStart.ShortPassAcc
        NUDVitPasCt.Value = plBALStart.ShortPassSpeed
        NUDPrecPasLg.Value = plBALStart.LongPassAcc
        NUDVitPasLg.Value = plBALStart.LongPassSpeed
        NUDPrecTir.Value = plBALStart.ShootAcc
        NUDPuisTir.Value = plBALStart.ShootPower
        NUDTechTir.Value = plBALStart.ShootTechnique
        NUDPrecCF.Value = plBALStart.FKAcc
        NUDEffet.Value = plBALStart.Swerve
        NUDTete.Value = plBALStart.Header
        NUDDetente.Value = plBALStart.Jump
        NUDTech.Value = plBALStart.Technique
        NUDAgres.Value = plBALStart.Aggression
        NUDMental.Value = plBALStart.Mentality
        NUDTechGB.Value = plBALStart.GKSkill
        NUDJeuEquipe.Value = plBALStart.TeamWork
        NUDEndu.Value = plBALStart.ConditionFitness
        NUDPrecPiedFai.Value = plBALStart.WeakFootAcc
        NUDFrPiedFai.Value = plBALStart.WeakFootFreq

        'Now.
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


        'XP
        NumericUpDown26.Value = dataBAL.XP_Attack
        NumericUpDown25.Value = dataBAL.XP_Defense
        NumericUpDown24.Value = dataBAL.XP_BodyBalance
        NumericUpDown23.Value = dataBAL.XP_Stamina
        NumericUpDown22.Value = dataBAL.XP_TopSpeed
        NumericUpDown21.Value = dataBAL.XP_Acceleration
        NumericUpDown20.Value = dataBAL.XP_Response
        NumericUpDown18.Value = dataBAL.XP_DribbleAcc
        NumericUpDown17.Value = dataBAL.XP_DribbleSpd
        NumericUpDown16.Value = dataBAL.XP_SPassAcc
        NumericUpDown15.Value = dataBAL.XP_SPassSpd
        NumericUpDown14.Value = dataBAL.XP_LPassAcc
        NumericUpDown91.Value = dataBAL.XP_LPassSpd
        NumericUpDown90.Value = dataBAL.XP_ShotAcc
        NumericUpDown89.Value = dataBAL.XP_ShotPower
        NumericUpDown88.Value = dataBAL.XP_ShotTech
        NumericUpDown87.Value = dataBAL.XP_FKAcc
        NumericUpDown86.Value = dataBAL.XP_Swerve
        NumericUpDown85.Value = dataBAL.XP_Header
        NumericUpDown84.Value = dataBAL.XP_Jump
        NumericUpDown83.Value = dataBAL.XP_Technique
        NumericUpDown80.Value = dataBAL.XP_GKSkills
        NumericUpDown79.Value = dataBAL.XP_Teamwork

        ' The special skills, the S21 and P01 to P21 flags, and the untucked shirt flag are all
        ' read from the start record only. The checkbox numbers do not follow the flag order.
        CheckBoxReflexe.Checked = plBALStart.Reaction
        CheckBoxPasseur.Checked = plBALStart.Passing
        CheckBoxBut1vs1.Checked = plBALStart.Shot1on1
        CheckBoxTirPenalty.Checked = plBALStart.Penalties
        CheckBoxPasseSSCont.Checked = plBALStart.OneTouchPass
        CheckBoxExt.Checked = plBALStart.OutsideOfTheBoot
        CheckBoxMarquage.Checked = plBALStart.Marking
        CheckBoxTacleGlis.Checked = plBALStart.SlidingTackle
        CheckBoxCouv.Checked = plBALStart.Covering
        CheckBoxDefenLigne.Checked = plBALStart.DFControl
        CheckBoxGBTab.Checked = plBALStart.PenaltyStopper
        CheckBoxGB1vs1.Checked = plBALStart.Stopper1on1
        CheckBoxToucheLg.Checked = plBALStart.LongThrow
        CheckBoxCruyffTurn.Checked = plBALStart.Cruyff_Turn
        CheckBoxCrossOverTurn.Checked = plBALStart.CR7
        CheckBoxElastico.Checked = plBALStart.FlipFlap
        CheckBoxQuickScissors.Checked = plBALStart.Special_Step_Over
        CheckBoxScooping.Checked = plBALStart.Chip_Ball
        CheckBoxMarseilleRoulette.Checked = plBALStart.Classical_Roulette
        CheckBoxOneFootedRoulette.Checked = plBALStart.One_Footed_Roulette
        CheckBox_S21.Checked = plBALStart.S21
        CheckBox83.Checked = plBALStart.P01
        CheckBox85.Checked = plBALStart.P02
        CheckBox87.Checked = plBALStart.P03
        CheckBox89.Checked = plBALStart.P04
        CheckBox91.Checked = plBALStart.P05
        CheckBox93.Checked = plBALStart.P06
        CheckBox95.Checked = plBALStart.P07
        CheckBox94.Checked = plBALStart.P08
        CheckBox92.Checked = plBALStart.P09
        CheckBox90.Checked = plBALStart.P10
        CheckBox88.Checked = plBALStart.P11
        CheckBox86.Checked = plBALStart.P12
        CheckBox84.Checked = plBALStart.P13
        CheckBox80.Checked = plBALStart.P14
        CheckBox79.Checked = plBALStart.P15
        CheckBox78.Checked = plBALStart.P16
        CheckBox81.Checked = plBALStart.P17
        CheckBox82.Checked = plBALStart.P18
        CheckBox77.Checked = plBALStart.P19
        CheckBox76.Checked = plBALStart.P20
        CheckBox74.Checked = plBALStart.P21
        CheckBox_Untucked.Checked = plBALStart.Untucked_shirt

        ' The C01 flags are tested in the order Def, Bal, Att, and the first one that is true
        ' wins. Its radio button is checked and exactly one of the three labels is enabled. If no
        ' flag is set, all three buttons are cleared and all three labels are disabled.
        If plBALStart.C01_Def = True Then
            RadioButton_C01_Def.Checked = True
            Label946.Enabled = False
            Label945.Enabled = False
            Label944.Enabled = True
        ElseIf plBALStart.C01_Bal = True Then
            RadioButton_C01_Bal.Checked = True
            Label946.Enabled = False
            Label945.Enabled = True
            Label944.Enabled = False
        ElseIf plBALStart.C01_Att = True Then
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

        ' The play styles, celebrations, boots and gloves come from the current record.
        NUDDribble.Value = plBALNow.DribblingStyle2
        NUDCF.Value = plBALNow.FreeKickStyle2
        NUDTAB.Value = plBALNow.PenaltyKickStyle2
        NUDDeg.Value = plBALNow.DropKickStyle2
        NUDDAB1.Text = plBALNow.GoalCelebration12
        NUDDAB2.Text = plBALNow.GoalCelebration22
        ' The boot value is used directly as the list index. Any value other than -1 that falls
        ' outside the list's items makes SelectedIndex throw ArgumentOutOfRangeException.
        ComboBoxBoots.SelectedIndex = plBALNow.Boot2
        CheckBoxGloves.Checked = plBALNow.Gloves2


        CheckBoxFBR.Checked = plBALNow.FriendshipBraceletRight2
        ' The accessory colours are stored counting from 1, so one is subtracted to get the list
        ' index: colour 3 selects index 2, and a stored 0 gives -1, which clears the selection.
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
        ' Socks and sleeves, unlike the colours, are used as indexes without adjustment.
        ComboBoxUniSocks.SelectedIndex = plBALNow.UniformSocks2
        ComboBoxUniSleeves.SelectedIndex = plBALNow.UniformSleeves2




        ' These three calls run only after every control has been filled from the loaded file.
        XP()
        ChargerFaceScan()
        Afficher_Radar()

    End Sub

End Class
