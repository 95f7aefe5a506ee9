Imports PES2010Lib

''' <summary>
''' Builds record bytes the way a game file holds them, for the library tests.
''' </summary>
Friend Module Records

    ''' <summary>
    ''' A record of the given length filled with a pattern, so a byte that a setter must leave alone
    ''' is seen to keep its value.
    ''' </summary>
    Function Filled(length As Integer) As Byte()
        ' Byte i holds (i * 7 + 3) mod 256, so Filled(4) is {3, 10, 17, 24}; as 7 is odd, the
        ' first 256 values all differ, and a byte still holding its pattern value is told apart
        ' from one a setter wrote with another value.
        Return Enumerable.Range(0, length).Select(Function(i) CByte((i * 7 + 3) Mod 256)).ToArray()
    End Function

    ''' <summary>
    ''' Writes a NUL-terminated UTF-8 text at the offset.
    ''' </summary>
    Sub Put(record As Byte(), offset As Integer, value As String)
        ' The NUL is written too so a getter's read stops there; BlockCopy throws if the text
        ' would run past the end of the record.
        Dim b As Byte() = System.Text.Encoding.UTF8.GetBytes(value & ChrW(0))
        Buffer.BlockCopy(b, 0, record, offset, b.Length)
    End Sub

    ''' <summary>
    ''' The bytes at the offsets, as numbers.
    ''' </summary>
    Function At(record As Byte(), ParamArray offsets As Integer()) As Integer()
        ' Widened to Integer so the result compares with Integer arrays in Assert.Equal.
        Return offsets.Select(Function(o) CInt(record(o))).ToArray()
    End Function

    ''' <summary>
    ''' The offsets where the record differs from its copy taken before the edit, leaving out the
    ''' fields given as (start, length) pairs.
    ''' </summary>
    Function ChangedOutside(before As Byte(), after As Byte(), ParamArray fields As Integer()) As Integer()
        ' Fields come as (start, length) pairs, so (70, 29) leaves out 70 to 98; a trailing odd
        ' value is dropped by the integer division, and the result is empty when only the excluded
        ' fields changed.
        Return Enumerable.Range(0, after.Length).Where(Function(i) before(i) <> after(i) AndAlso
            Not Enumerable.Range(0, fields.Length \ 2).Any(Function(f) i >= fields(2 * f) AndAlso i < fields(2 * f) + fields(2 * f + 1))).ToArray()
    End Function

End Module

''' <summary>
''' The same method of testing for PES2010Lib records, plus PES2009Lib classes where the two
''' libraries are checked side by side.
''' </summary>
Public Class PES2010LibTests

    <Fact>
    Public Sub Team10ReadsAndEditsNamesIdsColoursStadiumAndChant()
        Dim r As Byte() = Filled(1137)
        Put(r, 0, "Nantes") : Put(r, 1050, "Nantes NL") : Put(r, 1120, "NAN")
        ' Both 1124-1125 (52 and 18) and 1128-1129 (&H34 and &H12) hold &H1234 little-endian; 5 at
        ' 1135 has bit 7 clear, so the chant reads off.
        r(1124) = 52 : r(1125) = 18 : r(1128) = &H34 : r(1129) = &H12 : r(1135) = 5
        Dim before As Byte() = r.Clone()
        Dim team As New Team10 With {.TeamByte = r}
        Assert.Equal("Nantes", team.TeamName)
        Assert.Equal("Nantes NL", team.TeamName_Dutch)
        Assert.Equal("NAN", team.TeamAbrev)
        Assert.Equal(4660, team.IDTeam)
        Assert.Equal(52, team.ID1)
        Assert.Equal(&H1234, team.Color1)
        Assert.False(team.ActivChant)

        team.TeamName_French = "Lyon"
        team.TeamAbrev = "OL"
        team.IDLogo = 300
        team.Color3 = 70000
        team.Stadium = 9
        team.ActivChant = True
        Assert.Equal("Lyon", team.TeamName_French)
        Assert.Equal("OL", team.TeamAbrev)
        ' "OL" with its NUL ends at 1122, where the third letter of "NAN" was.
        Assert.Equal({0}, At(r, 1122))
        ' IDLogo 300 is &H012C: its low byte 44 reads as ID2 and its high byte 1 as ID2Activ.
        Assert.Equal({44, 1}, {team.ID2, team.ID2Activ})
        ' Color3 keeps 16 bits: 70000 - 65536 = 4464.
        Assert.Equal(4464, team.Color3)
        ' Turning the chant on sets bit 7: 5 + 128 = 133.
        Assert.Equal({133}, At(r, 1135))
        Assert.True(team.ActivChant)
        Assert.Equal("Nantes", team.TeamName)
        ' 70 to 98 hold the French name, 1120 to 1122 the abbreviation with its NUL, 1126-1127 the
        ' logo ID, 1132 to 1135 Color3 and the chant byte.
        Assert.Empty(ChangedOutside(before, r, 70, 29, 1120, 3, 1126, 2, 1132, 4))
    End Sub

    <Fact>
    Public Sub Team10DBReadsAndEditsItsTwoNames()
        Dim r As Byte() = Filled(110)
        Put(r, 0, "Celtic") : Put(r, 74, "Celtic FC")
        Dim before As Byte() = r.Clone()
        Dim team As New Team10DB With {.TeamByte = r}
        Assert.Equal("Celtic", team.TeamName)
        Assert.Equal("Celtic FC", team.TeamName2)
        team.TeamName2 = "Glasgow"
        Assert.Equal("Glasgow", team.TeamName2)
        Assert.Equal("Celtic", team.TeamName)
        ' A name of 40 UTF-8 bytes keeps the 14 whole characters that fit in the slot.
        team.TeamName2 = New String("é"c, 20)
        Assert.Equal(New String("é"c, 14), team.TeamName2)
        ' The 29 bytes from 74 are the second name's slot.
        Assert.Empty(ChangedOutside(before, r, 74, 29))
    End Sub

    <Fact>
    Public Sub Kits10KeepsFourKits96BytesApart()
        Dim r As Byte() = Filled(386)
        ' Four kits, 96 bytes apart: flags at 75, 171, 267 and 363.
        r(75) = 1 : r(171) = 2 : r(267) = 3 : r(363) = 4
        Dim before As Byte() = r.Clone()
        Dim kits As New Kits10 With {.PlayerByte = r}
        Assert.Equal({1, 2, 3, 4}, {kits.GKHomeFlag, kits.PlHomeFlag, kits.GKAwayFlag, kits.PlAwayFlag})

        kits.IDTeam = 513
        kits.PlHomeColor = &HBEEF
        kits.GKAwayCollar = 7
        kits.ActivPlAway = 1
        ' 513 is &H0201, stored low byte first at 0 and 1; &HBEEF is stored the same way at 106
        ' and 107.
        Assert.Equal({1, 2, &HEF, &HBE, 7}, At(r, 0, 1, 106, 107, 248))
        Assert.Equal(1, kits.ActivPlAway)
        ' ActivPlAway is the last byte, 385.
        Assert.Empty(ChangedOutside(before, r, 0, 2, 106, 2, 248, 1, 385, 1))
    End Sub

    <Fact>
    Public Sub FormationsOfOptionFileAndDatabaseReadAndEditTheirFields()
        Dim r As Byte() = Filled(&H760)
        Put(r, 2, "Arsenal") : Put(r, &H462, "ARS")
        r(&H468) = 5 : r(&H5D0 + 4) = 2
        Dim roster As Byte() = Enumerable.Range(0, 128).Select(Function(i) CByte(i)).ToArray()
        Dim before As Byte() = r.Clone()
        Dim f As New Formation10_OF With {.TeamByte = r}
        Assert.Equal("Arsenal", f.TeamName)
        Assert.Equal("ARS", f.TeamAbrev)
        Assert.Equal(5, f.Po1)
        ' Pressing is read from byte &H5D4.
        Assert.Equal(2, f.Pressing)

        f.TeamName_Dutch = "Gunners"
        f.Po32 = 31
        f.Rosters = roster
        f.ModifierPlanJeuB = 1
        f.FKL = 10
        f.Capitaine = 11
        f.PlayerPosition2X = 20 : f.PlayerPosition11Y = 21
        f.PlayerPosition11 = 22
        f.Defensive_Strategy = 3
        f.PlayerPosition2XPA = 40
        f.Defensive_StrategyPB = 4
        Assert.Equal("Gunners", f.TeamName_Dutch)
        Assert.Equal(roster, f.Rosters)
        Assert.Equal({31, 1, 10, 11, 20, 21, 22, 3, 40, 4}, At(r, &H487, &H508, &H514, &H51A, &H520, &H533, &H53E, &H5D7, &H5E4, &H75F))
        ' The 130 bytes from &H487 cover Po32 and the 128-byte roster; 1052 to 1080 hold the Dutch
        ' name.
        Assert.Empty(ChangedOutside(before, r, 1052, 29, &H487, 130, &H514, 7, &H520, 31, &H5D7, 1, &H5E4, 1, &H75F, 1))

        Dim d As Byte() = Filled(110)
        d(0) = 42 : d(79) = 1
        Dim dBefore As Byte() = d.Clone()
        Dim db As New Formation10DB With {.TeamByte = d}
        Assert.Equal(42, db.TeamID)
        Assert.Equal(1, db.PlayerPositionGK)
        db.FKL = 9 : db.ModifierPlanJeuX = 2 : db.Player_Support = 3
        db.PlayerPosition2X = 50 : db.PlayerPosition2Y = 60 : db.PlayerPosition11Y = 70
        ' Six setters give six one-byte changes.
        Assert.Equal({2, 27, 56, 90, 100, 109}, ChangedOutside(dBefore, d))
        Assert.Equal({9, 2, 3, 50, 60, 70}, At(d, 2, 27, 56, 90, 100, 109))
    End Sub

    <Fact>
    Public Sub SquadsHoldPlayerIdsShirtNumbersAndTeamIds()
        Dim r As Byte() = Filled(128)
        Buffer.BlockCopy(BitConverter.GetBytes(4321), 0, r, 124, 4)
        Dim before As Byte() = r.Clone()
        Dim rosters As New Rosters10 With {.TeamByte = r}
        Assert.Equal(4321, rosters.Pl32)
        rosters.Pl2 = -1
        Assert.Equal(-1, rosters.Pl2)
        ' Pl2 is the second Int32, bytes 4 to 7.
        Assert.Empty(ChangedOutside(before, r, 4, 4))

        Dim n As Byte() = Filled(32)
        n(0) = 10
        Dim nBefore As Byte() = n.Clone()
        Dim numbers As New Numbers10 With {.TeamByte = n}
        Assert.Equal(10, numbers.NPl1)
        numbers.NPl32 = 99
        ' NPl32 is the last byte, 31.
        Assert.Equal({31}, ChangedOutside(nBefore, n))
        Assert.Equal({99}, At(n, 31))

        Dim t As Byte() = Filled(4)
        Dim rn As New Rosters_Numbers10 With {.Rosters_NumbersData = t}
        rn.IDTeam = 70000
        ' 70000 keeps its low 16 bits, 4464, in bytes 0 and 1; 17 and 24 are the untouched pattern
        ' values of bytes 2 and 3.
        Assert.Equal({4464, 17, 24}, {rn.IDTeam, t(2), t(3)})

        Dim p As Byte() = Filled(98)
        Dim pBefore As Byte() = p.Clone()
        Dim counts As New Numbers_Players_10DB With {.NbPlData = p}
        counts.Index_Fakes = 1000 : counts.Index_Extended = 2000 : counts.Max = 3000
        ' Three UInt16 values at 64, 80 and 96.
        Assert.Equal({1000, 2000, 3000}, {BitConverter.ToUInt16(p, 64), BitConverter.ToUInt16(p, 80), counts.Max})
        Assert.Empty(ChangedOutside(pBefore, p, 64, 2, 80, 2, 96, 2))
    End Sub

    <Fact>
    Public Sub BallsAndBootsReadAndEditNamesIdsAndBootStats()
        Dim b As Byte() = Filled(68)
        Put(b, 0, "Roteiro")
        Dim ball As New Balls10 With {.BallsData = b}
        Assert.Equal("Roteiro", ball.Name)
        ball.Name = "Teamgeist" : ball.ID = 12
        Assert.Equal("Teamgeist", ball.Name)
        Assert.Equal({12}, At(b, 64))
        ' The ball ID is one byte at 64, and every byte after it keeps the pattern.
        Assert.Equal(Filled(68).Skip(65), b.Skip(65))

        Dim r As Byte() = Filled(76)
        Put(r, 0, "Predator")
        Dim before As Byte() = r.Clone()
        Dim boots As New Boots10 With {.BootsData = r}
        Assert.Equal("Predator", boots.BootsName)
        boots.BootsName = "F50" : boots.ID = 3
        boots.Shot_Power = 1 : boots.Shot_Accuracy = 2 : boots.Acceleration = 3 : boots.Top_Speed = 4 : boots.Swerve = 5
        Assert.Equal("F50", boots.BootsName)
        Assert.Equal({3, 1, 2, 3, 4, 5}, At(r, 64, 68, 69, 70, 71, 72))
        ' The name slot runs to 64, the ID is at 64, the five stats at 68 to 72.
        Assert.Empty(ChangedOutside(before, r, 0, 65, 68, 5))
    End Sub

    <Fact>
    Public Sub Flag10SetsSlotAndDensityInEachTwelveByteRecord()
        ' As the banner relinker saves: each team's 12-byte record is copied out, edited, copied back.
        Dim flagsData As Byte() = Filled(36)
        Dim before As Byte() = flagsData.Clone()
        Dim flag10 As New Flag10
        For i As Integer = 0 To 2
            Dim record As Byte() = New Byte(11) {}
            ' One Flag10 is reused, pointed each time at a fresh 12-byte copy of the team's
            ' record.
            Buffer.BlockCopy(flagsData, 12 * i, record, 0, 12)
            flag10.FlagData = record
            flag10.Flag = i + 1
            flag10.SlotFlag = 20 + i
            ' The setters wrote into record, not flagsData, so the copy back is what puts the edit
            ' in the table.
            Buffer.BlockCopy(record, 0, flagsData, 12 * i, 12)
        Next
        ' In each record SlotFlag is byte 0 and Flag byte 10.
        Assert.Equal({0, 10, 12, 22, 24, 34}, ChangedOutside(before, flagsData))
        Assert.Equal({20, 1, 21, 2, 22, 3}, At(flagsData, 0, 10, 12, 22, 24, 34))
        ' The object still points at the last record, so it reads the third team's values.
        Assert.Equal({22, 3}, {flag10.SlotFlag, flag10.Flag})
    End Sub

    <Fact>
    Public Sub LeaguesAndStadiumsReadAndEditNamesActivationSeatsAndConstruction()
        Dim l As Byte() = Filled(153)
        Put(l, 76, "Ligue 1") : l(152) = 2
        Dim lBefore As Byte() = l.Clone()
        Dim league As New League10 With {.LeagueData = l}
        Assert.Equal("Ligue 1", league.LeagueName)
        ' 2 at 152 reads as activated; setting false writes 0.
        Assert.True(league.ActivationName)
        league.LeagueName = "Serie A"
        league.ActivationName = False
        Assert.Equal("Serie A", league.LeagueName)
        Assert.Equal({0}, At(l, 152))
        Assert.Empty(ChangedOutside(lBefore, l, 76, 30, 152, 1))

        Dim s As Byte() = Filled(128)
        Put(s, 97, "Wembley")
        Dim stadium As New Stadium10 With {.StadiumData = s}
        Assert.Equal("Wembley", stadium.StadiumName)
        stadium.StadiumName = "Anfield"
        Assert.Equal("Anfield", stadium.StadiumName)
        Assert.Equal(Filled(128).Take(97), s.Take(97))

        Dim d As Byte() = Filled(240)
        Put(d, 137, "San Siro")
        ' Seats is an Int32 at 32; Construction is written at 36.
        Buffer.BlockCopy(BitConverter.GetBytes(80018), 0, d, 32, 4)
        Dim dBefore As Byte() = d.Clone()
        Dim db As New Stadium10DB With {.StadiumDataDB = d}
        Assert.Equal("San Siro", db.StadiumName)
        Assert.Equal(80018, db.Seats)
        db.Construction = 1926
        db.StadiumName = "Meazza"
        Assert.Equal({1926, 80018}, {BitConverter.ToInt32(d, 36), db.Seats})
        Assert.Equal("Meazza", db.StadiumName)
        ' The name starts at 137 in a 99-byte slot.
        Assert.Empty(ChangedOutside(dBefore, d, 36, 4, 137, 99))
    End Sub

    <Fact>
    Public Sub ChantsOfOptionFileAndDatabaseReadAndEditTheChantByte()
        Dim o As Byte() = Filled(4)
        o(2) = 31
        Dim ofChant As New Other10_OF With {.OtherData = o}
        ' The hex is in capitals without a leading zero: 31 is "1F", and 10 below is "A".
        Assert.Equal({"31", "1F"}, {CStr(ofChant.Chant), ofChant.HexChant})
        ofChant.Chant = 200
        ' Only byte 2 changes; 3, 10 and 24 are the pattern values of bytes 0, 1 and 3.
        Assert.Equal({3, 10, 200, 24}, o.Select(Function(x) CInt(x)))

        Dim d As Byte() = Filled(2)
        d(0) = 10
        Dim dbChant As New Other10_DB With {.OtherData = d}
        Assert.Equal({"10", "A"}, {CStr(dbChant.Chant), dbChant.HexChant})
        dbChant.Chant = 7
        ' The database chant is byte 0, and byte 1 keeps 10.
        Assert.Equal({7, 10}, d.Select(Function(x) CInt(x)))
    End Sub

    <Fact>
    Public Sub TeamsManager10ReadsAndEditsIdsLicenceContinentAndRank()
        Dim r As Byte() = Filled(16)
        Buffer.BlockCopy(BitConverter.GetBytes(CShort(1200)), 0, r, 0, 2)
        r(14) = 4
        Dim before As Byte() = r.Clone()
        Dim tm As New Teams_Manager10 With {.Teams_M_Data = r}
        ' The ID is an Int16 at 0 and the rank is byte 14.
        Assert.Equal({1200, 4}, {tm.ID, tm.Rank})
        tm.Country = 300 : tm.License = 1 : tm.Continent = 2 : tm.Byte_7 = 3 : tm.Byte_11 = 0 : tm.Rank = 5
        Assert.Equal({300, 1, 2, 3, 5}, {tm.Country, tm.License, tm.Continent, tm.Byte_7, tm.Rank})
        ' Setting Byte_11 to 0 stores &HFF.
        Assert.Equal({&HFF}, At(r, 11))
        ' Country, license and continent fall within bytes 2 to 5, and Byte_7 is byte 7.
        Assert.Empty(ChangedOutside(before, r, 2, 4, 7, 1, 11, 1, 14, 1))
    End Sub

    <Fact>
    Public Sub HexChantWritesBackTheHexItReads()
        Dim a As Byte() = {0, 0, 26}, b As Byte() = {26}, c As Byte() = {0, 0, 26}, d As Byte() = {0, 0, 26}
        Dim ofChant As New Other10_OF With {.OtherData = a}
        Dim dbChant As New Other10_DB With {.OtherData = b}
        Dim chant09 As New PES2009Lib.Other09 With {.OtherData = c}
        Dim chant09OF2 As New PES2009Lib.Other09OF2 With {.OtherData2 = d}
        ' Assigning each HexChant its own value must leave the byte as it was: 26 reads as "1A"
        ' and writes back as 26.
        ofChant.HexChant = ofChant.HexChant : dbChant.HexChant = dbChant.HexChant
        chant09.HexChant = chant09.HexChant : chant09OF2.HexChant = chant09OF2.HexChant
        Assert.Equal({26, 26, 26, 26}, {a(2), b(0), c(2), d(2)}.Select(Function(x) CInt(x)))
        ofChant.HexChant = "ff"
        ' Lower-case hex is accepted as well.
        Assert.Equal(255, ofChant.Chant)
    End Sub

    <Fact>
    Public Sub ActivationNameReadsFalseOnAnyOtherByteAndSetsTrueFromIt()
        Dim a As Byte() = Filled(153), b As Byte() = Filled(153), c As Byte() = Filled(153)
        ' 5 is neither of the values the other tests use for the two states, 0 and 2, and all
        ' three classes read it as False.
        a(152) = 5 : b(152) = 5 : c(152) = 5
        Dim l10 As New League10 With {.LeagueData = a}
        Dim l09 As New PES2009Lib.League09 With {.LeagueData = b}
        Dim l09OF2 As New PES2009Lib.League09OF2 With {.LeagueData2 = c}
        Assert.Equal({False, False, False}, {l10.ActivationName, l09.ActivationName, l09OF2.ActivationName})
        l10.ActivationName = True : l09.ActivationName = True : l09OF2.ActivationName = True
        ' True writes 2 in each of the three classes.
        Assert.Equal({2, 2, 2}, {a(152), b(152), c(152)}.Select(Function(x) CInt(x)))
        Assert.Equal({True, True, True}, {l10.ActivationName, l09.ActivationName, l09OF2.ActivationName})
    End Sub

End Class
