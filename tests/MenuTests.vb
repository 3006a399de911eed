Imports System.Windows.Forms

''' <summary>The jobs of ucTraining's menus, through the dialogs' own logic without showing them modally.</summary>
<Collection("Settings")>
Public Class MenuTests
    Implements IDisposable

    Private ReadOnly data As New TrainingsDaten
    Private ReadOnly vorlagen As New dsVorlagen
    Private ReadOnly helper As Helper

    Public Sub New()
        vorlagen.TagesKat.AddTagesKatRow("Ruhe")
        vorlagen.Tageszustand.AddTageszustandRow("locker")
        Dim te = vorlagen.Trainingseinheiten.AddTrainingseinheitenRow("Oberkörper", "", "")
        vorlagen.TE_Übungen.AddTE_ÜbungenRow("Dips", "Kraft", "kg", te, 1)
        vorlagen.Übungen.AddÜbungenRow("Klimmzug", "Kraft", "Wdh")
        data.Tage(2).Kategorie = "Ruhe"
        helper = New Helper(data.Daten, vorlagen)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

    Private Function Datums() As Date()
        Return data.Gelesen().tbl_Tage.Rows.Cast(Of dsData.tbl_TageRow)().Select(Function(t) t.Datum).OrderBy(Function(d) d).ToArray()
    End Function

    <Theory>
    <InlineData(0, 1)>
    <InlineData(1, 2)>
    <InlineData(2, 1)>
    Public Sub UnitTemplate_GoesIntoTheDaysItsOptionNames(ByVal opt As Integer, ByVal tage As Integer)
        Using frm As New frmTEEinfügen
            frm.Daten = data.Daten
            frm.DatenVorlagen = vorlagen
            frm.Tag_ID = If(opt = 2, data.Tage(1).Tag_ID, data.Tage(0).Tag_ID)
            frm.Show()
            frm.RadioButton2.Checked = (opt = 1)
            frm.RadioButton3.Checked = (opt = 2)
            frm.Button1.PerformClick()
            Assert.Equal(DialogResult.OK, frm.DialogResult)
        End Using
        Dim neu = data.Gelesen().tbl_Trainingseinheit.Rows.Cast(Of dsData.tbl_TrainingseinheitRow)().Where(Function(r) r.Name = "Oberkörper").ToList()
        Assert.Equal(tage, neu.Count)
        Assert.Equal(tage, data.Gelesen().Kraft.Rows.Cast(Of dsData.KraftRow)().Count(Function(k) k.Übungsname = "Dips"))
    End Sub

    <Fact>
    Public Sub InsertedDay_PushesTheLaterDays_AndDeletingOnePullsThemBack()
        DataFolder()
        Using frm As New frmTag
            frm.Daten = data.Daten
            frm.DatenVorlagen = vorlagen
            frm.Zyklus_ID = data.Zyklus.Zyklus_ID
            frm.EinfügeDatum = New Date(2026, 3, 2)
            frm.Show()
            frm.Button1.PerformClick()
        End Using
        helper.SaveData()
        Assert.Equal({New Date(2026, 3, 2), New Date(2026, 3, 3), New Date(2026, 3, 4), New Date(2026, 3, 5)}, Datums())
        Dim neu = data.Daten.tbl_Tage.Rows.Cast(Of dsData.tbl_TageRow)().Single(Function(t) t.Datum = New Date(2026, 3, 3))
        Assert.Equal("Ruhe", neu.Kategorie)
        Assert.Equal("locker", neu.Tagessollzustand)

        helper.LöscheTag(neu.Tag_ID)
        Assert.Equal({New Date(2026, 3, 2), New Date(2026, 3, 3), New Date(2026, 3, 4)}, Datums())
    End Sub

    <Fact>
    Public Sub InsertedDay_IsRefusedOnATakenDate_AndItsDiaryHeadingGoesBeforeTheNextCycles()
        Dim diary As String = IO.Path.Combine(DataFolder(), "Tagebuch.rtf")
        Using rtb As New RichTextBox
            rtb.Text = vbLf & "Donnerstag  05.03.2026 - Aufbau - Training" & vbLf & vbLf & "Montag  09.03.2026 - Kraft - Training" & vbLf
            rtb.SaveFile(diary)
        End Using
        Dim zweiter As dsData.tbl_TageRow = data.Daten.tbl_Tage.Newtbl_TageRow()
        zweiter.Datum = New Date(2026, 3, 5)
        zweiter.Uhrzeit_d_Messung = zweiter.Datum
        zweiter.Zyklus_ID = data.Daten.tbl_Zyklen.Addtbl_ZyklenRow("Kraft", 80D, "").Zyklus_ID
        data.Daten.tbl_Tage.Addtbl_TageRow(zweiter)
        Using frm As New frmTag
            frm.Daten = data.Daten
            frm.DatenVorlagen = vorlagen
            frm.Zyklus_ID = data.Zyklus.Zyklus_ID
            frm.EinfügeDatum = New Date(2026, 3, 2)
            frm.Show()
            frm.Button1.PerformClick()
            Assert.Equal(DialogResult.None, frm.DialogResult)
            Assert.StartsWith("Am 05.03.2026", frm.lblStatusNeuerTag.Text)

            zweiter.Datum = New Date(2026, 3, 9)
            frm.Button1.PerformClick()
            Assert.Equal(DialogResult.OK, frm.DialogResult)
        End Using
        Using rtb As New RichTextBox
            rtb.LoadFile(diary)
            Dim neu As Integer = rtb.Text.IndexOf(vbLf & "Dienstag  03.03.2026 - Aufbau - Ruhe")
            Assert.InRange(neu, 0, rtb.Text.IndexOf(vbLf & "Montag  09.03.2026 - Kraft"))
        End Using
    End Sub

    <Fact>
    Public Sub InsertedExercises_TakeTheNextPositions_AndADeleteClosesTheGap()
        Dim te As Integer = data.Einheit.Trainingseinheit_ID
        Using frm As New frmÜbungEinfügen
            frm.Daten = data.Daten
            frm.DatenVorlagen = vorlagen
            frm.Trainingseinheit_ID = te
            frm.Zyklus_ID = data.Zyklus.Zyklus_ID
            frm.Übungsposition = 4
            frm.Show()
            frm.lsvÜbungen.Items(0).Checked = True
            frm.Button1.PerformClick()
        End Using
        Dim klimmzug = data.Daten.Kraft.Rows.Cast(Of dsData.KraftRow)().Single(Function(k) k.Übungsname = "Klimmzug")
        Assert.Equal(4.0F, klimmzug.pos)

        helper.LöscheAusdauerÜbung(data.Daten.Ausdauer(0).ID)
        Dim file = data.Gelesen()
        Assert.Equal({1.0F, 3.0F}, file.Kraft.Rows.Cast(Of dsData.KraftRow)().Select(Function(k) k.pos).OrderBy(Function(p) p).ToArray())
        Assert.Equal(2.0F, file.Sonstige(0).pos)
    End Sub

    <Fact>
    Public Sub CopiedCycle_StartsAtTheChosenDate_AndDeletingItRemovesItsRows()
        Using host As New Form
            Dim page As ucTraining = Trainingsseite(host, data.Daten, vorlagen)
            Using frm As New frmZyklusvonVorlage
                frm.Daten = data.Daten
                frm.DatenVorlagen = vorlagen
                frm.Show()
                frm.Kalender1.SetDate(New Date(2026, 4, 6))
                frm.chkuebernehmen.Checked = True
                frm.btnÜbernehmen.PerformClick()
                Assert.Equal(DialogResult.OK, frm.DialogResult)
            End Using
            helper.SaveData()
            Dim file = data.Gelesen()
            Assert.Equal(2, file.tbl_Zyklen.Count)
            Assert.Contains(New Date(2026, 4, 8), Datums())
            Assert.Equal(2, file.tbl_Trainingseinheit.Count)

            Aufruf(page, "NeuLaden")
            page.cboZyklen.SelectedIndex = 1
            Aufruf(page, "LöscheZyklus")
            file = data.Gelesen()
            Assert.Equal(1, file.tbl_Zyklen.Count)
            Assert.Equal(3, file.tbl_Tage.Count)
            Assert.Equal(1, file.tbl_Trainingseinheit.Count)
            Assert.Equal(1, file.Kraft.Count)
        End Using
    End Sub

    <Fact>
    Public Sub CopyWithNoCycleChosen_DoesNothing()
        Using frm As New frmZyklusvonVorlage
            frm.Daten = data.Daten
            frm.DatenVorlagen = vorlagen
            frm.Show()
            frm.lsbZyklen.SelectedIndex = -1
            frm.btnÜbernehmen.PerformClick()
            Assert.Equal(DialogResult.None, frm.DialogResult)
        End Using
        Assert.Equal(1, data.Daten.tbl_Zyklen.Count)
    End Sub

    <Fact>
    Public Sub Search_FindsARemark_AndTheTrainingPageLandsOnItsDay()
        data.Tage(1).Bemerkung = "Wettkampf gewonnen"
        Using host As New Form
            Dim page As ucTraining = Trainingsseite(host, data.Daten, vorlagen)
            Using frm As New frmSuche
                frm.Übungsdaten = data.Daten
                frm.Show()
                frm.txtSuchbegriff.Text = "wettkampf"
                frm.tbnSuche.PerformClick()
                frm.lsvErgebnis.Items(0).Selected = True
                frm.Button2.PerformClick()
                Assert.Equal(DialogResult.OK, frm.DialogResult)
                Aufruf(page, "GeheZu", frm.GesuchterZyklus, frm.GesuchterTag)
            End Using
            Assert.Equal("Dienstag, " & New Date(2026, 3, 3).ToShortDateString, page.lblAktuellerTag.Text)
        End Using
    End Sub
End Class
