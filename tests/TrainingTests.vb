Imports System.Windows.Forms

<Collection("Settings")>
Public Class TrainingTests
    Implements IDisposable

    Private ReadOnly host As New Form
    Private ReadOnly page As ucTraining
    Private ReadOnly data As New TrainingsDaten

    Public Sub New()
        page = Trainingsseite(host, data.Daten, New dsVorlagen)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        host.Dispose()
        Settings.Berechnung = False
    End Sub

    Private Function Knoten(ByVal ParamArray pfad() As Integer) As TreeNode
        Dim node As TreeNode = page.trvTE.Nodes(0)
        For Each i As Integer In pfad
            node = node.Nodes(i)
        Next
        page.trvTE.SelectedNode = node
        Return node
    End Function

    <Fact>
    Public Sub Cycle_AndDay_AreShownWithTheDaysTreeInPositionOrder()
        Assert.Equal("Aufbau", DirectCast(page.cboZyklen.SelectedItem, Zyklus).Zyklusname)
        Assert.Equal("Montag, " & New Date(2026, 3, 2).ToShortDateString, page.lblAktuellerTag.Text)
        Assert.Equal("normal", page.lblSollzustand.Text)
        Dim unit As TreeNode = page.trvTE.Nodes(0).Nodes(0)
        Assert.Equal({"Laufen", "Kniebeuge", "Dehnen"}, unit.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text.Split(" "c)(0)).ToArray())
        Assert.IsType(Of ucTrainingsdaten)(page.TabPageTraining.Controls(0))
        Assert.False(page.ÜbungLöschenToolStripMenuItem1.Enabled)

        page.Kalender.SetDate(New Date(2026, 3, 4))
        Assert.Equal("Mittwoch, " & New Date(2026, 3, 4).ToShortDateString, page.lblAktuellerTag.Text)
        Assert.Empty(page.trvTE.Nodes(0).Nodes)
        Klick(page.btnaktiverTag)
        Assert.Single(page.trvTE.Nodes(0).Nodes)
    End Sub

    <Fact>
    Public Sub EachDetailControl_SavesItsObjectToTheDataFile()
        Knoten(0)
        Assert.True(page.TrainingseinheitLöschenToolStripMenuItem.Enabled)
        page.ctrlTE.TEDaten.Startzeit = New Date(2026, 3, 2, 17, 30, 0)
        page.ctrlTE.TEDaten.Bemerkung = "locker"
        Klick(page.ctrlTE.btnSpeichern)
        Dim kraft As TreeNode = Knoten(0, 1)
        Assert.True(page.ÜbungLöschenToolStripMenuItem1.Enabled)
        page.ctrlKraft.KraftDaten.Satz_ist = "4"
        page.ctrlKraft.KraftDaten.Wh_ist = "8"
        Klick(page.ctrlKraft.btnSpeichern)
        Assert.Equal("Kniebeuge (4 x 8)", kraft.Text)
        Knoten(0, 0)
        page.ctrlAusdauer.AusdauerDaten.Dauer_ist = "25"
        Klick(page.ctrlAusdauer.btnSpeichern)
        Knoten(0, 2)
        page.ctrlSonstige.SonstigeDaten.Dauer_ist = "15"
        Klick(page.ctrlSonstige.btnSpeichern)

        Dim file As dsData = data.Gelesen()
        Dim te As dsData.tbl_TrainingseinheitRow = file.tbl_Trainingseinheit(0)
        Assert.Equal(New TimeSpan(17, 30, 0), te.Startzeit.TimeOfDay)
        Assert.Equal("locker", te.Bemerkung)
        Assert.Equal("4", file.Kraft(0).Satz_ist)
        Assert.Equal("8", file.Kraft(0).Wh_ist)
        Assert.Equal("25", file.Ausdauer(0).Dauer_ist)
        Assert.Equal("15", file.Sonstige(0).Dauer_ist)
        Assert.Equal("10", file.Sonstige(0).Dauer_soll)
    End Sub

    Private Sub Verlasse(ByVal ctrl As UserControl, ByVal feld As TextBox, ByVal text As String)
        feld.Text = text
        Aufruf(ctrl, feld.Name & "_Validating", feld, New System.ComponentModel.CancelEventArgs)
    End Sub

    <Fact>
    Public Sub TimeFields_TakeABareHour_AndLeaveOtherTextToTheirBinding()
        Verlasse(page.ctrlTrainingsdaten, page.ctrlTrainingsdaten.Uhrzeit_d_MessungTextBox, "6,8")
        Assert.Equal(New TimeSpan(7, 0, 0), page.ctrlTrainingsdaten.Trainingsdaten.Uhrzeit_der_Messung.TimeOfDay)
        Knoten(0)
        Verlasse(page.ctrlTE, page.ctrlTE.txtstartzeit, "123")
        Verlasse(page.ctrlTE, page.ctrlTE.txtstartzeit, "18")
        Assert.Equal(New TimeSpan(18, 0, 0), page.ctrlTE.TEDaten.Startzeit.TimeOfDay)
    End Sub

    <Fact>
    Public Sub SwitchingToACycleWithFewerDays_ShowsItsDay()
        Dim zyklus As dsData.tbl_ZyklenRow = data.Daten.tbl_Zyklen.Addtbl_ZyklenRow("Test", 80D, "")
        Dim tag As dsData.tbl_TageRow = data.Daten.tbl_Tage.Newtbl_TageRow()
        tag.Datum = New Date(2026, 4, 1)
        tag.Uhrzeit_d_Messung = tag.Datum
        tag.Zyklus_ID = zyklus.Zyklus_ID
        data.Daten.tbl_Tage.Addtbl_TageRow(tag)
        Aufruf(page, "NeuLaden")
        page.Kalender.SetDate(New Date(2026, 3, 4))
        page.TabControl1.SelectedTab = page.TabPageSupplemente
        page.cboZyklen.SelectedIndex = 1
        Assert.Equal("Mittwoch, " & tag.Datum.ToShortDateString, page.lblAktuellerTag.Text)
    End Sub

    Private Function Gewichte() As Decimal()
        Return data.Gelesen().tbl_Tage.Rows.Cast(Of dsData.tbl_TageRow)().OrderBy(Function(t) t.Datum).Select(Function(t) If(t.IsGewichtNull, 0D, t.Gewicht)).ToArray()
    End Function

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub SavedWeight_FillsTheEarlierDays_OnlyWithTheOptionOn(ByVal berechnung As Boolean)
        Settings.Berechnung = berechnung
        page.Kalender.SetDate(New Date(2026, 3, 4))
        page.ctrlTrainingsdaten.Trainingsdaten.Gewicht = 81.5F
        Klick(page.ctrlTrainingsdaten.btnSpeichern)
        If berechnung Then
            Assert.Equal({81.5D, 81.5D, 81.5D}, Gewichte())
        Else
            Assert.Equal({0D, 0D, 81.5D}, Gewichte())
        End If
    End Sub
End Class
