Imports System.IO

Public Class VorlagenTests

    <Fact>
    Public Sub DefaultTemplatesFile_LoadsWithTheExerciseKinds()
        Dim ds As New dsVorlagen
        ds.ReadXml(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Daten", "Vorlagen.xml"))
        Dim arten = ds.ÜbungsArt.Rows.Cast(Of dsVorlagen.ÜbungsArtRow)().Select(Function(r) r.Art).ToArray()
        Assert.Equal({"Kraft", "Kraftausdauer", "Ausdauer", "Sonstige"}, arten)
    End Sub

    <Fact>
    Public Sub AutoIncrementKeys_AndFindByLookups()
        Dim ds As New dsVorlagen
        Dim a = ds.Übungen.AddÜbungenRow("Bankdrücken", "Kraft", "kg")
        Dim b = ds.Übungen.AddÜbungenRow("Laufen", "Ausdauer", "km")
        Assert.Equal(a.Übungs_ID + 1, b.Übungs_ID)
        Assert.Same(b, ds.Übungen.FindByÜbungs_ID(b.Übungs_ID))
        Dim z = ds.Tageszustand.AddTageszustandRow("locker")
        Assert.Same(z, ds.Tageszustand.FindByTageszustand_ID(z.Tageszustand_ID))
        Dim k = ds.TEKat.AddTEKatRow("Oberkörper")
        Assert.Same(k, ds.TEKat.FindByKategorie_ID(k.Kategorie_ID))
        Assert.Null(ds.Einheiten.FindByEinheit_ID(99))
    End Sub

    <Fact>
    Public Sub TemplateExercise_IsFoundUnderItsUnit_AndGoesWithIt()
        Dim ds As New dsVorlagen
        Dim te = ds.Trainingseinheiten.AddTrainingseinheitenRow("Beine", "", "")
        Dim other = ds.Trainingseinheiten.AddTrainingseinheitenRow("Arme", "", "")
        Dim ex = ds.TE_Übungen.AddTE_ÜbungenRow("Kniebeuge", "Kraft", "kg", te, 1)
        ds.TE_Übungen.AddTE_ÜbungenRow("Curls", "Kraft", "kg", other, 1)
        Assert.Equal(te.Einheits_ID, ex.TE_ID)
        Assert.Same(te, ex.TrainingseinheitenRow)
        Assert.Equal({ex}, te.GetTE_ÜbungenRows())
        te.Delete()
        Assert.Equal(1, ds.TE_Übungen.Select().Length)
    End Sub

    <Fact>
    Public Sub WriteXmlReadXml_KeepsRowsAndKeys()
        Dim ds As New dsVorlagen
        ds.Übungen.AddÜbungenRow("Dips", "Kraft", "kg")
        Dim u = ds.Übungen.AddÜbungenRow("Dehnen", "Sonstige", "")
        Dim te = ds.Trainingseinheiten.AddTrainingseinheitenRow("Ganzkörper", "", "")
        ds.TE_Übungen.AddTE_ÜbungenRow("Dips", "Kraft", "kg", te, 1)
        ds.Supplemente.AddSupplementeRow("Magnesium", "mg")
        ds.TagesKat.AddTagesKatRow("Training")
        Dim file As String = Path.GetTempFileName()
        Try
            ds.WriteXml(file)
            Dim back As New dsVorlagen
            back.ReadXml(file)
            Assert.Equal("Dehnen", back.Übungen.FindByÜbungs_ID(u.Übungs_ID).Übungsname)
            Assert.Equal("", back.Übungen.FindByÜbungs_ID(u.Übungs_ID).Einheit)
            Assert.Single(back.Trainingseinheiten.FindByEinheits_ID(te.Einheits_ID).GetTE_ÜbungenRows())
            Assert.Equal("mg", back.Supplemente(0).Einheit)
            Assert.Equal("Training", back.TagesKat(0).Kategorie)
            ' keys keep counting after the loaded rows
            Assert.Equal(u.Übungs_ID + 1, back.Übungen.AddÜbungenRow("Neu", "Kraft", "kg").Übungs_ID)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub
End Class
