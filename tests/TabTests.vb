Imports System.IO
Imports System.Windows.Forms

<Collection("Settings")>
Public Class TabTests
    Implements IDisposable

    Private ReadOnly host As New Form
    Private ReadOnly page As ucTraining
    Private ReadOnly data As New TrainingsDaten

    Public Sub New()
        Dim vorlagen As New dsVorlagen
        vorlagen.Supplemente.AddSupplementeRow("Zink", "mg")
        page = Trainingsseite(host, data.Daten, vorlagen)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        host.Dispose()
    End Sub

    <Fact>
    Public Sub Nutrition_IsSaved_AndTheWarningShowsWhileFatIsNegative()
        page.TabControl1.SelectedTab = page.TabPageErnaehrung
        Eingabe(page.Ernährung_kcal_IstTextBox, "1000")
        Eingabe(page.Eiweiß_g_kg_IstTextBox1, "2")
        Eingabe(page.Kohlenhydrate_g_IstTextBox1, "300")
        Assert.True(page.lblError.Visible)
        Eingabe(page.Ernährung_kcal_IstTextBox, "2500")
        Assert.False(page.lblError.Visible)
        Klick(page.btnErnaehrungSpeichern)
        Eingabe(page.Ernährung_kcal_IstTextBox, "1000")
        Assert.True(page.lblError.Visible)
        Eingabe(page.Ernährung_kcal_IstTextBox, "2500")
        Klick(page.btnErnaehrungSpeichern)

        Dim row As dsData.tbl_ErnährungRow = data.Gelesen().tbl_Ernährung.Select("Tag_ID=" & data.Tage(0).Tag_ID)(0)
        Assert.Equal(2500D, row.Ernährung_kcal_ist)
        Assert.Equal(2D, row.Eiweiß_g_kg_ist)
        Assert.Equal(300D, row.Kohlenhydrate_g_ist)
    End Sub

    <Fact>
    Public Sub Day_CarriesTheNutritionOfItsCycle_AndARowWithoutCaloriesIsRead()
        Dim helper As New Helper(data.Daten, New dsVorlagen)
        Dim ernährung As dsData.tbl_ErnährungRow = data.Daten.tbl_Ernährung.Select("Tag_ID=" & data.Tage(1).Tag_ID)(0)
        Assert.Contains(ernährung.Ernährungs_ID, helper.HoleTrainingsTag(data.Tage(1).Tag_ID).ErnährungDaten.Select(Function(n) n.Ernährungs_ID))
        ' as read from a training file whose nutrition entry lacks the calories
        ernährung.SetErnährung_kcal_istNull()
        ernährung.SetErnährung_kcal_sollNull()
        Assert.Equal(0!, helper.GetErnährungreiheProTag(data.Tage(1).Tag_ID).Ernährung_kcal_Ist)
    End Sub

    <Fact>
    Public Sub Supplement_WithoutQuantityIsNotAdded_OneWithIsAddedAndDeleted()
        Klick(page.btnSupplementHinzufügen)
        Assert.Equal(0, page.lsvSupplemente_ist.Items.Count)
        page.txtSuppMenge.Text = "15"
        Klick(page.btnSupplementHinzufügen)
        Assert.Equal({"Zink", "15", "mg"}, page.lsvSupplemente_ist.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(x) x.Text).ToArray())
        Assert.Equal(1, data.Gelesen().tbl_Supplemente_ist.Count)

        page.lsvSupplemente_ist.Items(0).Selected = True
        Klick(page.btnLöscheSupplement)
        Assert.Equal(0, data.Gelesen().tbl_Supplemente_ist.Count)
    End Sub

    <Fact>
    Public Sub SuccessJournal_IsSavedWithTheDay()
        page.TabControl1.SelectedTab = page.TabPageMental
        Eingabe(page.Feld1TextBox, "Bestzeit gelaufen")
        Eingabe(page.SchlafqualitätNumericUpDown, "4")
        Klick(page.btnErfolgsjounalSpeichern)
        Dim tag As dsData.tbl_TageRow = data.Gelesen().tbl_Tage.FindByTag_ID(data.Tage(0).Tag_ID)
        Assert.Equal("Bestzeit gelaufen", tag.Feld1)
        Assert.Equal(4, tag.Schlafqualität)
    End Sub

    <Fact>
    Public Sub Diary_IsWrittenBack_AndReadOnTheNextStart()
        page.RichTextBox1.Text = "Heute lief es gut."
        Klick(page.btnTagebuchSpeichern)
        Using again As New ucTraining
            again.DatasetVorlagen = New dsVorlagen
            again.Dataset = data.Daten
            Assert.Equal("Heute lief es gut.", again.RichTextBox1.Text.Trim())
        End Using
    End Sub
End Class
