Imports System.IO
Imports System.Windows.Forms
Imports System.Xml.Linq
Imports Microsoft.Reporting.WinForms

<Collection("Settings")>
Public Class ReportTests
    Private ReadOnly data As New TrainingsDaten
    Private ReadOnly report As New ReportHelper(data.Daten, New dsVorlagen)
    Private Shared ReadOnly Montag As New Date(2026, 3, 2)

    <Fact>
    Public Sub Periodisierung_ListsTheCycleOfTheRange()
        Dim rows = report.DruckePeriodisierung(Montag, Montag.AddDays(2)).tbl_Peridoden
        Assert.Equal(1, rows.Count)
        Assert.Equal("Aufbau", rows(0).Periode)
    End Sub

    <Fact>
    Public Sub Uebersichtsjournal_HasOneRowPerDay_BoundsInclusive_WithTheNutritionCategory()
        data.Daten.tbl_Ernährung(0).Kategorie_soll = "Aufbau"
        Dim rows = report.DruckeUebersichtsjournal(Montag, Montag.AddDays(1)).tbl_Uebersichtsjournal
        Assert.Equal(2, rows.Count)
        Assert.StartsWith("Mo ", rows(0).Tag)
        Assert.StartsWith("Beine", rows(0).Trainingseinheiten)
        Assert.Equal("Aufbau", rows(0).Ernaehrung)
        Assert.Equal(0, report.DruckeUebersichtsjournal(Montag.AddDays(10), Montag.AddDays(12)).tbl_Uebersichtsjournal.Count)
    End Sub

    <Fact>
    Public Sub HelperJournalAndPeriod_TakeTheNutritionCategory_ADayWithoutRemark_AndTheCyclesYears()
        Dim helper As New Helper(data.Daten, New dsVorlagen)
        data.Daten.tbl_Ernährung(0).Kategorie_soll = "Aufbau"
        ' as read from a training file whose day lacks the remark
        data.Tage(1).SetBemerkungNull()
        Assert.Equal("Aufbau", helper.HoleUebersichtsjournal(Montag, Montag.AddDays(2)).tbl_Uebersichtsjournal(0).Ernaehrung)

        data.Tage(2).Datum = New Date(2027, 1, 5)
        Dim periode = helper.HolePeriodisierung(Montag, Montag).tbl_Peridoden(0)
        Assert.Equal("KW - 10 2026 bis KW - 1 2027", periode.vonbis)
        Assert.Equal("44 Wochen", periode.Dauer)
    End Sub

    <Fact>
    Public Sub Wochenplan_CoversTheWeekFromTheStartDay()
        Dim plan = report.DruckeWochenplan(Montag, Montag)
        Assert.Equal(3, plan.tbl_Wochenplan.Count)
        Assert.StartsWith("Mo  - ", plan.tbl_Wochenplan(0).Datum)
        Assert.Contains("Beine:", plan.tbl_Wochenplan(0).Trainingskat)
        Assert.Contains("Laufen", plan.tbl_Wochenplan(0).Trainingskat)
        Assert.Equal(1, plan.tbl_Bemerkung.Count)
    End Sub

    <Fact>
    Public Sub Tagesplan_HasTheDaysUnitAndItsExercisesInOrder()
        Dim plan = report.DruckeTagesplan(Montag)
        Assert.Equal("Beine", plan.tbl_Trainingseinheit(0).Name)
        Assert.Equal({"Laufen", "Kniebeuge", "Dehnen"}, plan.Übungen.Rows.Cast(Of dsPrint.ÜbungenRow)().OrderBy(Function(u) u.pos).Select(Function(u) u.Übungsname).ToArray())
    End Sub

    <Fact>
    Public Sub Ernaehrungsplan_HasOneRowPerDay()
        Assert.Equal(3, report.DruckeErnaehrungsplan(Montag, Montag.AddDays(2)).tbl_Ernähungsplan.Count)
    End Sub

    <Fact>
    Public Sub PrintDialog_HandsTheDayPlanToTheViewer()
        ' the dialog reads the reports beside the running exe, here the test host
        Dim ziel As String = Path.Combine(Application.StartupPath, "reports")
        Directory.CreateDirectory(ziel)
        For Each datei As String In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "reports"))
            File.Copy(datei, Path.Combine(ziel, Path.GetFileName(datei)), True)
        Next
        Settings.Vorname = "Anna"
        Settings.Nachname = "Berg"
        Using frm As New frmAusdruck
            frm.Daten = data.Daten
            frm.Show()
            frm.cboAuswahl.SelectedItem = "Tagesplan"
            frm.dtVon.Value = Montag
            frm.Button1.PerformClick()
            Dim viewer = Assert.IsType(Of ReportViewer)(frm.pnlReport.Controls(0))
            Assert.Equal({"Trainingseinheiten", "Übungen", "tbl_Bemerkungen"}, viewer.LocalReport.DataSources.Select(Function(d) d.Name).ToArray())
            Assert.Equal("Anna Berg", viewer.LocalReport.Parameters.Single(Function(p) p.Name = "NameSportler").Values(0))
        End Using
    End Sub

    <Theory>
    <InlineData("Periodisierung", "Daten_Periodisierung", False)>
    <InlineData("Uebersicht", "Daten_Uebersichtsjournal", False)>
    <InlineData("Wochenplan", "Daten_Wochenplan,tbl_Bemerkungen", False)>
    <InlineData("Tagesplan", "Trainingseinheiten,Übungen,tbl_Bemerkungen", True)>
    <InlineData("Ernaehrungsplan", "Daten_Ernaehrungsplan", False)>
    Public Sub ReportFile_DeclaresTheDataSetsAndParametersTheDialogHandsIt(ByVal name As String, ByVal sets As String, ByVal tagesdatum As Boolean)
        Dim rdl As XDocument = XDocument.Load(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "reports", name & ".rdlc"))
        Dim ns As XNamespace = rdl.Root.Name.Namespace
        Assert.Equal(sets.Split(","c), rdl.Descendants(ns + "DataSet").Select(Function(d) d.Attribute("Name").Value).ToArray())
        Dim params As New List(Of String) From {"NameSportler", "FillBackground"}
        If tagesdatum Then params.Add("Tagesdatum")
        Assert.Equal(params, rdl.Descendants(ns + "ReportParameter").Select(Function(p) p.Attribute("Name").Value).ToList())
        For Each tablix In rdl.Descendants(ns + "Tablix")
            Assert.Contains(tablix.Element(ns + "DataSetName").Value, sets.Split(","c))
        Next
    End Sub
End Class
