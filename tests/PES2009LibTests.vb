Imports PES2009Lib

''' <summary>
''' Each test fills a record with the Records pattern, sets known bytes, checks what the getters
''' read and, through ChangedOutside, that the setters touch no other byte.
''' </summary>
Public Class PES2009LibTests

    <Fact>
    Public Sub Player09OF2ReadsAndEditsNamesAbilitiesPositionsSkillsFaceAndAccessories()
        Dim r As Byte() = Filled(215)
        Put(r, 50, "Zinedine Zidane") : Put(r, 96, "ZIDANE")
        ' 7 * 16 + 2 = 114: the high nibble holds the registered position, and a low nibble of 2
        ' reads as dribbling style 3.
        r(117) = 7 * 16 + 2    ' registered CMF, dribbling style 3
        r(118) = 128 + 85      ' GK flag, attack 85
        r(146) = 166           ' outside of the boot, marking, DF control, 1-on-1 stopper
        r(159) = 3 : r(211) = 0
        r(160) = 3 : r(161) = 8 ' hair slot 3 under bit 11
        r(164) = 5 : r(169) = 64 + 7 : r(214) = 13
        Dim before As Byte() = r.Clone()
        Dim p As New Player09OF2 With {.PlayerByte = r}
        ' Byte 159 at 3 with byte 211 at 0 reads as the Default face mode.
        Assert.Equal({"Zinedine Zidane", "ZIDANE", "CMF", "Default"}, {p.PlayerName, p.ShirtName, p.Registered, p.FaceMode})
        Assert.Equal({85, 3, 3, 3, 28}, {p.Attack, p.DribblingStyle, p.HairSlot, p.WristbandRightColour, p.Age})
        Assert.Equal({True, False, True, True, False}, {p.GK, p.OneTouchPass, p.Marking, p.Stopper1on1, p.Gloves})

        p.PlayerName = "Zizou"
        p.Attack = 90
        p.Registered = "CF"
        p.OneTouchPass = True
        p.HairSlot = 10
        p.Gloves = True
        p.WristbandRightColour = 5
        Assert.Equal("Zizou", p.PlayerName)
        ' Worked through: 117 goes 114 to 194, CF in the high nibble with the low 2 kept; 118 goes
        ' 213 to 218, GK bit kept with attack 90; 146 gains bit 0 for one-touch pass; 164 gains
        ' 128 for gloves; 161 keeps 8, so the hair slot leaves bit 11 alone.
        Assert.Equal({194, 218, 167, 10, 8, 133, 135}, At(r, 117, 118, 146, 160, 161, 164, 169))
        ' The 46 bytes from 50 hold the player name, so the shirt name at 96 must not change.
        Assert.Empty(ChangedOutside(before, r, 50, 46, 117, 2, 146, 1, 160, 1, 164, 1, 169, 1))
    End Sub

    <Fact>
    Public Sub Team09OF2AndKitsReadAndEditNamesIdsColoursStadiumChantAndKits()
        Dim r As Byte() = Filled(156)
        ' The team ID is an Int32 at offset 4.
        Buffer.BlockCopy(BitConverter.GetBytes(77), 0, r, 4, 4)
        Put(r, 70, "Juventus") : Put(r, 140, "JUV")
        ' &HFF &HFF at 144 reads as ID1 -1, a signed 16-bit value; 133 at 155 has bit 7 set, which
        ' reads as the chant on.
        r(144) = &HFF : r(145) = &HFF : r(155) = 133
        Dim before As Byte() = r.Clone()
        Dim team As New Team09OF2 With {.TeamByte = r}
        Assert.Equal({"Juventus", "JUV"}, {team.TeamName, team.TeamAbrev})
        Assert.Equal({77, -1}, {team.TeamID, team.ID1})
        Assert.True(team.ActivChant)
        team.TeamName = "Torino" : team.ID2 = 500 : team.Color2 = &H1234 : team.Stadium = 6 : team.ActivChant = False
        Assert.Equal({"Torino", "JUV"}, {team.TeamName, team.TeamAbrev})
        Assert.Equal({500, &H1234, 6}, {team.ID2, team.Color2, team.Stadium})
        ' Turning the chant off clears only bit 7: 133 becomes 5.
        Assert.Equal({5}, At(r, 155))
        Assert.Empty(ChangedOutside(before, r, 70, 29, 146, 2, 150, 2, 154, 2))

        Dim k As Byte() = Filled(328)
        Dim kBefore As Byte() = k.Clone()
        Dim kits As New Kits09 With {.PlayerByte = k}
        kits.GKHomeColor = &H4321 : kits.GKHomeLocation = 1 : kits.PlAwayFlag = 2 : kits.ActivPlAway = 3
        ' GKHomeColor fills bytes 6 and 7 low byte first; location, flag and activation take one
        ' byte each.
        Assert.Equal({6, 7, 80, 317, 327}, ChangedOutside(kBefore, k))
        Assert.Equal({&H21, &H43, 1, 2, 3}, At(k, 6, 7, 80, 317, 327))

        Dim k2 As Byte() = Filled(328)
        k2(81) = 0
        Dim kits2 As New Kits09OF2 With {.PlayerByte = k2}
        Assert.True(kits2.ActivGKHome)
        kits2.ActivGKHome = False : kits2.PlAwayLocation = 4
        ' 244 is the pattern value of byte 327, (327 * 7 + 3) mod 256, so setting the location at
        ' 326 leaves the next byte alone; switching ActivGKHome off writes &HFF at 81, where zero
        ' read as on.
        Assert.Equal({&HFF, 4, 244}, At(k2, 81, 326, 327))
    End Sub

    <Fact>
    Public Sub Formation09AndFormation09OF2ShareOneLayout()
        Dim r As Byte() = Filled(571)
        r(0) = 12 : r(1) = 1 : r(&H147) = 9
        Dim before As Byte() = r.Clone()
        Dim f As New Formation09 With {.TeamByte = r}
        ' Both classes are given the same array, so a write through one is read through the other.
        Dim f2 As New Formation09OF2 With {.TeamByte = r}
        Assert.Equal({12, 1, 9, 268}, {f.TeamID, f.IDActiv, f.PlayerPositionGKXY, f2.Relink})
        f.Po1 = 3 : f.ModifierPlanJeuY = 4 : f.FKL = 5 : f.PlayerPosition2X = 6 : f.DefenceArrow11 = 7
        f2.PlayerPosition11PA = 8 : f2.StrategieEquipeHorsJeuPB = 9
        Assert.Equal({3, 4, 5, 6, 7}, {f2.Po1, f2.ModifierPlanJeuY, f2.FKL, f2.PlayerPosition2X, f2.DefenceArrow11})
        Assert.Equal({8, 9}, {f.PlayerPosition11PA, f.StrategieEquipeHorsJeuPB})
        ' Seven setters give exactly seven changed offsets, each field being one byte.
        Assert.Equal({&H94, &H137, &H140, &H148, &H17C, &H1B8, &H23A}, ChangedOutside(before, r))
    End Sub

    <Fact>
    Public Sub RostersNumbersLeaguesStadiumsAndChantsReadAndEditTheirFields()
        Dim r As Byte() = Filled(128), n As Byte() = Filled(32)
        Buffer.BlockCopy(BitConverter.GetBytes(513), 0, r, 0, 4)
        Dim rBefore As Byte() = r.Clone(), nBefore As Byte() = n.Clone()
        Dim rosters As New Rosters09 With {.TeamByte = r}
        Dim numbers As New Numbers09 With {.TeamByte = n}
        ' 73 is pattern byte 10 (10 * 7 + 3), so NPl11 sits at byte 10 and NPl10, written below,
        ' at byte 9.
        Assert.Equal({513, 73}, {rosters.Pl1, numbers.NPl11})
        rosters.Pl32 = 40000 : numbers.NPl10 = 23
        ' Pl32 is the 32nd Int32, at 31 * 4 = 124.
        Assert.Equal({40000, 23}, {BitConverter.ToInt32(r, 124), numbers.NPl10})
        Assert.Empty(ChangedOutside(rBefore, r, 124, 4))
        Assert.Equal({9}, ChangedOutside(nBefore, n))

        Dim l As Byte() = Filled(153), s As Byte() = Filled(128)
        Put(l, 76, "Premier League") : Put(s, 97, "Delle Alpi") : l(152) = 0
        Dim lBefore As Byte() = l.Clone()
        Dim league As New League09 With {.LeagueData = l}
        Dim stadium As New Stadium09 With {.StadiumData = s}
        ' A zero at byte 152 reads as not activated.
        Assert.Equal({"Premier League", "False", "Delle Alpi"}, {league.LeagueName, CStr(league.ActivationName), stadium.StadiumName})
        league.LeagueName = "Liga" : league.ActivationName = True : stadium.StadiumName = "Olimpico"
        Assert.Equal({"Liga", "True", "Olimpico"}, {league.LeagueName, CStr(league.ActivationName), stadium.StadiumName})
        league.LeagueName = New String("é"c, 20) : stadium.StadiumName = New String("é"c, 20)
        ' Twenty é make 40 UTF-8 bytes; both names keep 15 of them, 30 bytes.
        Assert.Equal({New String("é"c, 15), New String("é"c, 15)}, {league.LeagueName, stadium.StadiumName})
        Assert.Empty(ChangedOutside(lBefore, l, 76, 30, 152, 1))
        ' The stadium name starts at 97, and no byte before it changes.
        Assert.Equal(Filled(128).Take(97), s.Take(97))

        Dim o As Byte() = Filled(3)
        o(2) = 40
        Dim chant As New Other09 With {.OtherData = o}
        ' The chant byte at 2 reads as a number and as hex: 40 is 28 in hex.
        Assert.Equal({"40", "28"}, {CStr(chant.Chant), chant.HexChant})
        chant.Chant = 41
        ' 3 and 10 are the untouched pattern values of bytes 0 and 1.
        Assert.Equal({3, 10, 41}, At(o, 0, 1, 2))
    End Sub

    <Fact>
    Public Sub FavouredSideFollowsTheFootBitWhateverTheKickStyles()
        Dim r As Byte() = Filled(215)
        ' 32 + 6 + 1 = 39.
        r(116) = 32 + 3 * 2 + 1 ' penalty style 2, free-kick style 4, left foot
        r(145) = 5
        Dim p As New Player09OF2 With {.PlayerByte = r}
        p.FavouredSide = "Right"
        Assert.Equal({"Right", "Left"}, {p.FavouredSide, p.StrongerFoot})
        ' Setting the side adds 64 to byte 145 (5 to 69) and leaves byte 116 at 39, with foot and
        ' kick styles unchanged.
        Assert.Equal({39, 69}, At(r, 116, 145))
        p.FavouredSide = "Left"
        Assert.Equal({"Left"}, {p.FavouredSide})
        Assert.Equal({5}, At(r, 145))
    End Sub

    <Fact>
    Public Sub FlipFlapAndCR7IgnoreBit7OfTheirByte()
        Dim r As Byte() = Filled(215)
        r(149) = 128 + 32 ' bit 7 and Cruyff turn
        r(151) = 128 + 8  ' bit 7 and one-footed roulette
        Dim p As New Player09OF2 With {.PlayerByte = r}
        ' Bit 7 set in both bytes still reads FlipFlap and CR7 as false.
        Assert.Equal({False, False, True, True}, {p.FlipFlap, p.CR7, p.Cruyff_Turn, p.One_Footed_Roulette})
        p.FlipFlap = True : p.CR7 = True
        ' Each setter adds 64: 160 to 224 and 136 to 200, keeping bit 7 and the other skill.
        Assert.Equal({224, 200}, At(r, 149, 151))
        Assert.Equal({True, True}, {p.FlipFlap, p.CR7})
        p.FlipFlap = False : p.CR7 = False
        Assert.Equal({160, 136}, At(r, 149, 151))
    End Sub

    <Fact>
    Public Sub LinkedHairAndFaceReadBackWhatIsSet()
        Dim r As Byte() = Filled(215)
        r(159) = 19 : r(211) = 0 ' Special face 3
        Dim p As New Player09OF2 With {.PlayerByte = r}
        p.HasLinkedHair = True
        Assert.Equal({True, True}, {p.HasLinkedHair, p.HasLinkedHair2})
        ' Linked hair is bit 6 of byte 159: 19 becomes 83, and clearing it gives 19 back.
        Assert.Equal({83}, At(r, 159))
        p.HasLinkedHair = False
        Assert.False(p.HasLinkedHair)
        Assert.Equal({19}, At(r, 159))

        r(159) = 3 ' Default face 3
        p.HasLinkedFace = True
        Assert.Equal({True, True}, {p.HasLinkedFace, p.HasLinkedFace2})
        ' Linking the face adds 16 (3 to 19) and keeps 211 at zero; unlinking writes 128 at 211,
        ' which reads as Build.
        Assert.Equal({19, 0}, At(r, 159, 211))
        p.HasLinkedFace = False
        Assert.Equal({"False", "Build"}, {CStr(p.HasLinkedFace), p.FaceMode})
        Assert.Equal({3, 128}, At(r, 159, 211))

        r(159) = 35 : r(211) = 0 ' Scan face 3
        p.HasLinkedHair = True
        Assert.Equal({"True", "Scan"}, {CStr(p.HasLinkedHair), p.FaceMode})
        ' 35 becomes 99, bit 6 again, and the mode stays Scan.
        Assert.Equal({99}, At(r, 159))
    End Sub

End Class
