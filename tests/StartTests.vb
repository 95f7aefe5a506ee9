<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub MainFormShowsThroughMyForms()
        Dim form As PROEVOEditeur2010.Editeur = PROEVOEditeur2010.My.Forms.Editeur
        form.Show()
        Application.DoEvents()
        Assert.True(form.Visible)
        Assert.StartsWith("P.E.E.S. |", form.Text)
        Assert.NotNull(form.MainMenuStrip)
        form.Close()
    End Sub

End Class
