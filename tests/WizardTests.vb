Imports System.Windows.Forms

<Collection("Settings")>
Public Class WizardTests

    <Fact>
    Public Sub NewCycleWizard_CreatesTheCycleWithItsDaysAndNutritionRows()
        Dim data As New TrainingsDaten
        DataFolder()
        Dim vorlagen As New dsVorlagen
        vorlagen.TagesKat.AddTagesKatRow("Training")
        Using frm As New frmNeuerZyklus
            frm.Trainingszyklen = New Zyklen
            frm.Dataset = data.Daten
            frm.DatasetVorlagen = vorlagen
            frm.Show()
            frm.txtZykusname.Text = "Sommer"
            frm.txtGewicht.Text = "75"
            frm.dtStart.Value = New Date(2026, 6, 1)
            frm.numAnzahl.Value = 7
            Klick(frm.btnZyklusAnlegen)
            Klick(frm.btnweiter)
            Klick(frm.btnZyklusSpeichern)
            Klick(frm.btnAbschließen)
            Klick(frm.btnFertig)
            Assert.Equal(DialogResult.OK, frm.DialogResult)
        End Using
        Dim zyklus = data.Daten.tbl_Zyklen.Rows.Cast(Of dsData.tbl_ZyklenRow)().Single(Function(z) z.Zyklusname = "Sommer")
        Dim tage = zyklus.Gettbl_TageRows().OrderBy(Function(t) t.Datum).ToArray()
        Assert.Equal(New Date(2026, 6, 1), tage.First().Datum)
        Assert.True(tage.Length >= 7)
        Assert.All(tage, Sub(t) Assert.Single(data.Daten.tbl_Ernährung.Select("Tag_ID=" & t.Tag_ID)))
    End Sub
End Class
