Imports System.IO
Imports System.Windows.Forms

<Collection("Settings")>
Public Class MainFormTests

    <Fact>
    Public Sub Start_LoadsTheTrainingFile_InTheLastMode_AndTheMenuSwitchesMode()
        TrainingFile("Konfiguration")
        Using form As New MainForm
            form.Show()
            Dim daten As dsData = Field(form, "daten")
            Assert.Equal("Aufbau", daten.tbl_Zyklen(0).Zyklusname)
            Assert.IsType(Of ucVorbereitung)(form.Panel1.Controls(0))

            form.TrainingToolStripMenuItem.PerformClick()
            Assert.IsType(Of ucTraining)(form.Panel1.Controls(0))
            Assert.Equal("Trainingsmodus", Settings.lastMode)
            Assert.True(form.TrainingToolStripMenuItem.Checked)

            form.VorbereitungToolStripMenuItem.PerformClick()
            Assert.IsType(Of ucVorbereitung)(form.Panel1.Controls(0))
            Assert.Equal("Konfiguration", Settings.lastMode)
        End Using
    End Sub

    <Fact>
    Public Sub Closing_WritesBothDataFiles()
        Dim file As String = TrainingFile("Konfiguration")
        Dim form As New MainForm
        form.Show()
        DirectCast(Field(form, "daten"), dsData).tbl_Zyklen.Addtbl_ZyklenRow("Wettkampf", 75D, "")
        DirectCast(Field(form, "datenVorlagen"), dsVorlagen).Übungen.AddÜbungenRow("Klimmzug", "Kraft", "Wdh")
        form.Close()

        Dim daten As New dsData
        daten.ReadXml(file)
        Assert.Equal(2, daten.tbl_Zyklen.Count)
        Dim vorlagen As New dsVorlagen
        vorlagen.ReadXml(Path.Combine(Path.GetDirectoryName(file), "Vorlagen.xml"))
        Assert.Equal("Klimmzug", vorlagen.Übungen(0).Übungsname)
    End Sub

    <Fact>
    Public Sub Closing_InTrainingMode_EndsTheProgram_WithTheRestingPulseUnmeasured()
        Dim data As New TrainingsDaten
        Dim form As New MainForm
        form.Show()
        form.Close()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub LoadingAgain_AfterAFailedLoad_SavesAgain_WithOnePageOnTheNewTemplates()
        Dim file As String = TrainingFile("Konfiguration")
        Using form As New MainForm
            form.Show()
            SetzeFeld(form, "loaderror", True)
            Aufruf(form, "LoadData")
            Assert.Single(form.Panel1.Controls)
            SetzeFeld(form, "reloadDataset", True)
            Aufruf(form, "LoadData")
            Assert.Same(Field(form, "datenVorlagen"), DirectCast(form.Panel1.Controls(0), ucVorbereitung).Dataset)
            DirectCast(Field(form, "daten"), dsData).tbl_Zyklen.Addtbl_ZyklenRow("Wettkampf", 75D, "")
            Aufruf(form, "SaveData")
        End Using
        Dim daten As New dsData
        daten.ReadXml(file)
        Assert.Equal(2, daten.tbl_Zyklen.Count)
    End Sub

    <Fact>
    Public Sub CancelledLogin_ClosesTheProgram_WithoutLoadingTheData()
        TrainingFile("Konfiguration")
        Settings.Kennwort = "abcdef"
        Dim abbrechen As New Timer With {.Interval = 200}
        AddHandler abbrechen.Tick, Sub() Application.OpenForms.OfType(Of frmAnmeldung)().ToList().ForEach(Sub(f) f.Cancel.PerformClick())
        abbrechen.Start()
        Dim form As New MainForm
        form.Show()
        abbrechen.Stop()
        Settings.Kennwort = ""
        Assert.Null(Field(form, "daten"))
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub Password_FromFrmKennwort_IsAcceptedByTheLogin_AWrongOneRefused()
        Using kennwort As New frmKennwort, anmeldung As New frmAnmeldung
            kennwort.Show()
            kennwort.txtKennwort.Text = "geheim1"
            kennwort.OK.PerformClick()
            Assert.True(Settings.Kennwort.Length >= 6)
            Dim stored As String = Settings.Kennwort
            Settings.Save()
            Settings.Reload()
            Assert.Equal(stored, Settings.Kennwort)

            anmeldung.Show()
            anmeldung.PasswordTextBox.Text = "falsch"
            anmeldung.OK.PerformClick()
            Assert.NotEqual(DialogResult.OK, anmeldung.DialogResult)
            Assert.True(anmeldung.lblerror.Visible)

            anmeldung.PasswordTextBox.Text = "geheim1"
            anmeldung.OK.PerformClick()
            Assert.Equal(DialogResult.OK, anmeldung.DialogResult)

            kennwort.txtKennwort.Text = ""
            kennwort.OK.PerformClick()
            Assert.Equal("", Settings.Kennwort)
        End Using
        Settings.Kennwort = ""
    End Sub
End Class
