Imports System.Reflection
Imports PROEVOEditeur2010

''' <summary>
''' The two converters (FIFAtoPES, FMtoPES) are separate copies of the same code: each job is run
''' through both forms' own handlers.
''' </summary>
Public Class ConverterTests

    Private Const Membres As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    ''' <summary>
    ''' Three players in the row layout the forms read (FIFAtoPES.SelectedPlayer.vb): 0 Index,
    ''' 1 LastName, 2 FirstName, 3 Age, 4 Nationality, 5 Club, 6 height, 7 weight, 8-80 ratings
    ''' (62-77 the positions, named as the position filter reads them), 81 date of birth,
    ''' 82 nickname, 83 number.
    ''' </summary>
    Private Shared Function Joueurs() As DataSet
        Dim t As New DataTable
        Dim noms As String() = ("Index LastName FirstName Age Nationality Club Height Weight Goalkeeper Sweeper DefenderLeft DefenderCentral " &
            "DefenderRight DefensiveMidfielderCentral WingBackLeft WingBackRight MidfielderLeft MidfielderCentral MidfielderRight " &
            "AttackingMidLeft AttackingMidCentral AttackingMidRight AttackerCentral FreeRole").Split(" "c)
        For i As Integer = 0 To 83
            t.Columns.Add(If(i < 8, noms(i), If(i >= 62 AndAlso i <= 77, noms(i - 54), "C" & i)), If(i = 1 OrElse i = 2 OrElse i = 4 OrElse i = 5 OrElse i > 80, GetType(String), GetType(Integer)))
        Next
        ' Zidane: Dribbling 19, MC 20, AMC 16, left foot 10, right foot 20.
        Ligne(t, 1, "Zidane", 30, "FRANCE", "Real", 15, 10, 19, 71, 20, 74, 16, 60, 10, 61, 20)
        ' Buffon: GK 20, Anticipation 18, One on ones 19, Reflexes 19.
        Ligne(t, 2, "Buffon", 31, "ITALIE", "Juventus", 10, 62, 20, 23, 18, 55, 19, 56, 19)
        Ligne(t, 3, "Abidal", 17, "FRANCE", "Real", 12)
        Dim ds As New DataSet
        ds.Tables.Add(t)
        Return ds
    End Function

    ''' <summary>Ratings 8-61 at note, positions and sides at 1, then (column, value) pairs.</summary>
    Private Shared Sub Ligne(t As DataTable, index As Integer, nom As String, age As Integer, nation As String, club As String, note As Integer, ParamArray autres As Integer())
        Dim v(83) As Object
        Dim debut As Object() = {index, nom, "X", age, nation, club, 180, 75}
        For i As Integer = 0 To 80
            v(i) = If(i < 8, debut(i), If(i < 62, note, 1))
        Next
        For i As Integer = 0 To autres.Length - 1 Step 2
            v(autres(i)) = autres(i + 1)
        Next
        v(81) = "01/01/1980" : v(82) = "" : v(83) = "10"
        t.Rows.Add(v)
    End Sub

    ' The forms' controls are Friend: read through reflection, then used late bound.
    Private Shared Function C(f As Form, nom As String) As Object
        Return f.GetType().GetProperty(nom, Membres).GetValue(f)
    End Function

    Private Shared Sub Clic(f As Form, handler As String, Optional sender As Object = Nothing)
        f.GetType().GetMethod(handler, Membres).Invoke(f, {sender, EventArgs.Empty})
    End Sub

    Private Shared Function Ouvrir(type As Type) As Form
        Dim f As Form = CType(Activator.CreateInstance(type), Form)
        f.Show()
        f.GetType().GetProperty("DataSet1", Membres).SetValue(f, Joueurs())
        Return f
    End Function

    Private Shared Function Liste(f As Form, nom As String) As String
        Dim items As IEnumerable = C(f, nom).Items
        Return String.Join(",", items.Cast(Of Object).Select(Function(i) If(TypeOf i Is ListViewItem, CType(i, ListViewItem).Text, i.ToString())))
    End Function

    <Theory, InlineData(GetType(FIFAtoPES)), InlineData(GetType(FMtoPES))>
    Public Sub ListsAndFiltersThePlayers(type As Type)
        Dim f As Form = Ouvrir(type)
        PROEVOEditeur2010.My.Forms.Editeur.ComboBox1.SelectedIndex = 3
        C(f, "ComboBox1").SelectedIndex = 0
        Assert.Equal("Zidane,Buffon,Abidal", Liste(f, "ListView1"))
        C(f, "NUDMinimumAge").Value = 17
        Assert.Equal("Zidane,Buffon", Liste(f, "ListView1"))
        Assert.Equal("2 players in list", C(f, "Label13").Text)
        C(f, "ComboBox1").SelectedIndex = 1
        Assert.Equal("Buffon,Zidane", Liste(f, "ListView1"))
        C(f, "ComboBox1").SelectedIndex = 2
        Assert.Equal("FRANCE,ITALIE", Liste(f, "ComboSelec"))
        Assert.Equal("Abidal,Zidane", Liste(f, "ListView1"))
        C(f, "ComboBox1").SelectedIndex = 3
        Assert.Equal("Juventus,Real", Liste(f, "ComboSelec"))
        Assert.Equal("Buffon", Liste(f, "ListView1"))
        Assert.True(C(f, "ListView1").CheckBoxes)
        Assert.Equal("ok !", C(f, "Label6").Text)
        C(f, "ComboSelec").SelectedIndex = 1
        Assert.Equal("Zidane", Liste(f, "ListView1"))
        C(f, "ComboBox1").SelectedIndex = 4
        Assert.Equal("Buffon", Liste(f, "ListView1"))
        Assert.False(C(f, "ListView1").CheckBoxes)
        f.Close()
    End Sub

    <Theory, InlineData(GetType(FIFAtoPES)), InlineData(GetType(FMtoPES))>
    Public Sub SortAgeAndSearchListNothingBeforeADatabaseIsLoaded(type As Type)
        Dim f As Form = CType(Activator.CreateInstance(type), Form)
        f.Show()
        C(f, "ComboBox1").SelectedIndex = 2
        C(f, "NUDMinimumAge").Value = 20
        Clic(f, "ButtonSearch_Click")
        Assert.Equal("", Liste(f, "ListView1"))
        f.Close()
    End Sub

    <Theory, InlineData(GetType(FIFAtoPES)), InlineData(GetType(FMtoPES))>
    Public Sub SearchesByLastName(type As Type)
        Dim f As Form = Ouvrir(type)
        C(f, "TextBoxName3").Text = "Zid*"
        Clic(f, "ButtonSearch_Click")
        Assert.Equal("Zidane", Liste(f, "ListView1"))
        Assert.Equal("1", C(f, "Label13").Text)
        f.Close()
    End Sub

    <Theory, InlineData(GetType(FIFAtoPES)), InlineData(GetType(FMtoPES))>
    Public Sub ShowsTheSelectedPlayersConverted(type As Type)
        Dim f As Form = Ouvrir(type)
        C(f, "ComboBox1").SelectedIndex = 1
        C(f, "ListView1").Items(2).Selected = True
        Assert.Equal("Zidane", C(f, "TextBoxLastName").Text)
        Assert.Equal("19", C(f, "TextBoxDribbling").Text)
        ' 31 + Finishing + OffTheBall + Technique (15 each) + 2 (average above 14.49).
        Assert.Equal(78D, C(f, "NUDAttaque").Value)
        ' 51 + Dribbling x 2 + 2 for each of 14.49, 15.49, 16.49, 17.49 passed.
        Assert.Equal(97D, C(f, "NUDPrecDrib").Value)
        Assert.Equal(Color.Red, C(f, "NUDPrecDrib").BackColor)
        Assert.Equal(83D, C(f, "NUDReac").Value)
        Assert.True(C(f, "CheckBoxDribble").Checked)
        Assert.Equal(11, C(f, "Label62").ImageIndex)
        Assert.False(C(f, "CheckBoxButeur").Checked)
        Assert.Equal("Zidane", C(f, "TextNom").Text)
        Assert.Equal("FRANCE", C(f, "ComboNation").SelectedItem)
        Assert.Equal("Right", C(f, "ComboPiedFort").SelectedItem)
        Assert.Equal(4D, C(f, "NUDFrPiedFai").Value)
        Assert.Equal(6D, C(f, "NUDEndu").Value)
        Assert.Equal("CMF", C(f, "ComboPosEnreg").SelectedItem)
        Assert.False(C(f, "ComboCotePref").Enabled)
        C(f, "ComboPosEnreg").SelectedItem = "SB"
        Assert.True(C(f, "ComboCotePref").Enabled)
        ' A goalkeeper (GK 20) takes the goalkeeper rules; the outfield player's ticks are cleared.
        C(f, "ListView1").Items(2).Selected = False
        C(f, "ListView1").Items(1).Selected = True
        Assert.Equal("Buffon", C(f, "TextBoxLastName").Text)
        ' 51 + nine goalkeeping ratings (sum 108) / 4.5; their average 12 adds nothing.
        Assert.Equal(75D, C(f, "NUDDefense").Value)
        ' 51 + eight ratings (sum 98) / 4 = 75.5, rounded half to even.
        Assert.Equal(76D, C(f, "NUDTechGB").Value)
        ' 51 + Anticipation 18 x 1.5 + Decisions 10 x 0.5; the average of the two, 14, adds nothing.
        Assert.Equal(83D, C(f, "NUDReac").Value)
        Assert.Equal("ITALY", C(f, "ComboNation").SelectedItem)
        Assert.True(C(f, "CheckBoxGK").Checked)
        Assert.True(C(f, "CheckBoxGBTab").Checked And C(f, "CheckBoxGB1vs1").Checked And C(f, "CheckBoxReflexe").Checked)
        Assert.False(C(f, "CheckBoxDribble").Checked Or C(f, "CheckBoxCMF").Checked)
        f.Close()
    End Sub

    <Theory, InlineData(GetType(FIFAtoPES)), InlineData(GetType(FMtoPES))>
    Public Sub ASweeperIsRegisteredSWP(type As Type)
        Dim f As Form = Ouvrir(type)
        ' Zidane at 20 as a sweeper (column 63) too: SW comes before MC.
        f.GetType().GetProperty("DataSet1", Membres).GetValue(f).Tables(0).Rows(0)(63) = 20
        C(f, "ComboBox1").SelectedIndex = 1
        C(f, "ListView1").Items(2).Selected = True
        Assert.Equal("SWP", C(f, "ComboPosEnreg").SelectedItem)
        f.Close()
    End Sub

    <Fact>
    Public Sub Button902LoadsTheFM902DatabaseThroughTheSameRoutine()
        Dim dossier As String = IO.Path.Combine(Application.StartupPath, "FM09")
        IO.Directory.CreateDirectory(dossier)
        IO.File.WriteAllText(IO.Path.Combine(dossier, "FM09DB9.0.2.mdb"), "")
        IO.File.WriteAllText(IO.Path.Combine(dossier, "FM09DB9.0.3.mdb"), "")
        Dim f As New FMtoPES
        ' A worker with no handlers: the form's own would reach OleDb on its thread.
        GetType(FMtoPES).GetField("_BackgroundWorker1", Membres).SetValue(f, New ComponentModel.BackgroundWorker)
        Dim e As Exception = Record.Exception(Sub() Clic(f, "BtnLoadFMDatabase903_Click", f.BtnLoadFMDatabase902))
        IO.Directory.Delete(dossier, True)
        Assert.EndsWith("Data source=" & Application.StartupPath & "\FM09\FM09DB9.0.2.mdb", GetType(FMtoPES).GetField("ParamConnexion", Membres).GetValue(f))
        Assert.False(PROEVOEditeur2010.My.Forms.Dialog1.OK_Button.Visible)
        ' Mono has no OleDb: the routine stops at the connection that fills ListView1.
        Assert.IsType(Of NotImplementedException)(e.InnerException)
        PROEVOEditeur2010.My.Forms.Dialog1.Close()
    End Sub

    <Theory, InlineData(GetType(FIFAtoPES)), InlineData(GetType(FMtoPES))>
    Public Sub HeadingIsKeptInItsOwnRange(type As Type)
        Dim f As Form = Ouvrir(type)
        C(f, "NUDTete").Value = 100
        Assert.Equal(99D, C(f, "NUDTete").Value)
        Assert.Equal(Color.Red, C(f, "NUDTete").BackColor)
        f.Close()
    End Sub

End Class
