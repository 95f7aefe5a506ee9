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

    <Fact>
    Public Sub SettingsNobodyReadKeepTheirDefaultsThroughASave()
        ' A new instance, as at a start that reads the team file's settings and not these.
        Dim settings As New PROEVOEditeur2010.My.MySettings
        Assert.NotNull(settings.PathUn11_TeamNames)
        settings.Save()
        settings.Reload()
        Assert.Equal({"English", ";"}, {settings.Language_OF, settings.csvSeparator})
    End Sub

End Class
