''' <summary>
''' The special abilities of the player the converters (FIFAtoPES, FMtoPES, same control names)
''' show. An ability is ticked when the average of its ratings (1 to 20) is above 17.49, the top
''' level of the conversion formulas. Every box is set both ways, so the ticks of the player shown
''' before are cleared.
''' </summary>
Module SpecialAbilities

    ' Check box, who gets it (G goalkeepers, P outfield players), then its rating text boxes.
    Private ReadOnly Abilities As String()() = {
        New String() {"CheckBoxDribble", "P", "TextBoxDribbling"},
        New String() {"CheckBoxGarderBalDrib", "P", "TextBoxDribbling", "TextBoxDecisions"},
        New String() {"CheckBoxPlacement", "P", "TextBoxOffTheBall"},
        New String() {"CheckBoxReflexe", "GP", "TextBoxAnticipation"},
        New String() {"CheckBoxLeader", "P", "TextBoxCreativity", "TextBoxPassing"},
        New String() {"CheckBoxPasseur", "P", "TextBoxPassing"},
        New String() {"CheckBoxButeur", "P", "TextBoxFinishing"},
        New String() {"CheckBoxBut1vs1", "P", "TextBoxFinishing", "TextBoxComposure"},
        New String() {"CheckBoxJoueurPointe", "P", "TextBoxStrength", "TextBoxFirstTouch"},
        New String() {"CheckBoxLignes", "P", "TextBoxOffTheBall", "TextBoxAnticipation"},
        New String() {"CheckBoxTirCentre", "P", "TextBoxLongShots"},
        New String() {"CheckBoxCote", "P", "TextBoxCrossing", "TextBoxPace"},
        New String() {"CheckBoxCentre", "P", "TextBoxCrossing"},
        New String() {"CheckBoxTirPenalty", "P", "TextBoxPenTaking"},
        New String() {"CheckBoxPasseSSCont", "P", "TextBoxPassing", "TextBoxFirstTouch"},
        New String() {"CheckBoxExt", "P", "TextBoxTechnique", "TextBoxFlair"},
        New String() {"CheckBoxMarquage", "P", "TextBoxMarking"},
        New String() {"CheckBoxTacleGlis", "P", "TextBoxTackling"},
        New String() {"CheckBoxCouv", "P", "TextBoxPositionning", "TextBoxAnticipation"},
        New String() {"CheckBoxDefenLigne", "P", "TextBoxPositionning", "TextBoxDecisions"},
        New String() {"CheckBoxGBTab", "G", "TextBoxReflexes"},
        New String() {"CheckBoxGB1vs1", "G", "TextBoxOneonOnes"},
        New String() {"CheckBoxToucheLg", "P", "TextBoxLongThrows"}}

    Sub ConvertSpecialAbility(ByVal f As Form, ByVal GK As Boolean)
        For Each a As String() In Abilities
            Dim moyenne As Double = a.Skip(2).Average(Function(nom) CInt(f.Controls.Find(nom, True)(0).Text))
            CType(f.Controls.Find(a(0), True)(0), CheckBox).Checked = a(1).Contains(If(GK, "G", "P")) AndAlso moyenne > 17.49
        Next
    End Sub

End Module
