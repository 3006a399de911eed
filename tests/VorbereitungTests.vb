Imports System.IO
Imports System.Windows.Forms

<Collection("Settings")>
Public Class VorbereitungTests
    Implements IDisposable

    Private ReadOnly host As New Form
    Private ReadOnly page As New ucVorbereitung
    Private ReadOnly vorlagen As New dsVorlagen

    Public Sub New()
        vorlagen.ReadXml(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Daten", "Vorlagen.xml"))
        page.Parent = host
        page.Dock = DockStyle.Fill
        page.Dataset = vorlagen
        host.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        host.Dispose()
    End Sub

    Private Function Kategorien() As String()
        Return vorlagen.TagesKat.Rows.Cast(Of dsVorlagen.TagesKatRow)().Select(Function(r) r.Kategorie).ToArray()
    End Function

    <Fact>
    Public Sub Entries_AreAdded_ButNotEmptyOrTooLong_AndTheSelectedOneIsDeleted()
        page.txtTageskat.Text = "Regeneration"
        Klick(page.btnNeueTageskat)
        page.txtTageskat.Text = ""
        Klick(page.btnNeueTageskat)
        page.txtTageskat.Text = New String("x"c, 20)
        Klick(page.btnNeueTageskat)
        Assert.Equal({"Regeneration"}, Kategorien())

        page.txtEinheiten.Text = "kg"
        Klick(page.btnNeueEinheit)
        page.txtErnährungskat.Text = "Diät"
        Klick(page.btnErnährungskathizufügen)
        page.txtTageszustand.Text = "erholt"
        Klick(page.btnNeuerTageszustand)
        Assert.Equal("kg", vorlagen.Einheiten(0).Einheit)
        Assert.Equal("Diät", vorlagen.ErnährungsKat(0).Kategorie)
        Assert.Equal("erholt", vorlagen.Tageszustand(0).Tagessollzustand)

        page.lsbTageskat.SelectedIndex = 0
        Klick(page.btnTageskatlöschen)
        page.lsbTageszustand.SelectedIndex = 0
        Klick(page.btnTageszustandlöschen)
        Assert.Empty(Kategorien())
        Assert.Equal(0, vorlagen.Tageszustand.Count)
        Assert.False(page.btnTageskatlöschen.Enabled)
    End Sub

    <Fact>
    Public Sub ReachingALimit_DisablesAdding()
        For i As Integer = 1 To 29
            vorlagen.TagesKat.AddTagesKatRow("Kat" & i)
        Next
        page.Dataset = vorlagen
        Assert.True(page.btnNeueTageskat.Enabled)
        page.txtTageskat.Text = "Kat30"
        Klick(page.btnNeueTageskat)
        Assert.Equal(30, vorlagen.TagesKat.Count)
        Assert.False(page.btnNeueTageskat.Enabled)
    End Sub

    <Fact>
    Public Sub Exercise_TakesNameKindAndUnit_ButNoUnitForSonstige()
        vorlagen.Einheiten.AddEinheitenRow("kg")
        page.Dataset = vorlagen
        page.txtName.Text = "Kniebeuge"
        page.cboArt.SelectedValue = "Kraft"
        page.cboEinheiten.SelectedValue = "kg"
        Klick(page.btnSave)
        page.txtName.Text = "Dehnen"
        page.cboArt.SelectedValue = "Sonstige"
        page.cboEinheiten.SelectedValue = "kg"
        Klick(page.btnSave)

        Dim rows = vorlagen.Übungen.Rows.Cast(Of dsVorlagen.ÜbungenRow)().ToDictionary(Function(r) r.Übungsname)
        Assert.Equal("Kraft", rows("Kniebeuge").Art)
        Assert.Equal("kg", rows("Kniebeuge").Einheit)
        Assert.Equal("Sonstige", rows("Dehnen").Art)
        Assert.Equal("", rows("Dehnen").Einheit)
        Assert.Equal(2, page.lsvÜbungen.Items.Count)
    End Sub

    <Fact>
    Public Sub Page_LoadsAgainWithSeveralUnits()
        vorlagen.Einheiten.AddEinheitenRow("kg")
        vorlagen.Einheiten.AddEinheitenRow("Wdh")
        Using other As New Form, seite As New ucVorbereitung
            seite.Parent = other
            seite.Dataset = vorlagen
            other.Show()
            Assert.Equal(2, seite.lsbEinheiten.Items.Count)
            Assert.Equal(2, seite.cboEinheiten.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub KindColours_AreShownAfterTheSettingsWereSavedAndReloaded()
        Settings.Save()
        Settings.Reload()
        vorlagen.Übungen.AddÜbungenRow("Kniebeuge", "Kraft", "kg")
        page.chkShowColors.Checked = True
        Assert.Equal(Drawing.Color.LightSalmon.ToArgb(), page.lsvÜbungen.Items(0).BackColor.ToArgb())
        page.chkShowColors.Checked = False
        Assert.NotEqual(Drawing.Color.LightSalmon.ToArgb(), page.lsvÜbungen.Items(0).BackColor.ToArgb())
    End Sub

    Private Sub Ziehe(ByVal node As TreeNode, ByVal ziel As TreeNode)
        SetzeFeld(page, "dragnode", True)
        page.trvTE.SelectedNode = ziel
        Dim args As New DragEventArgs(New DataObject("System.Windows.Forms.TreeNode", node), 0, 0, 0, DragDropEffects.Move, DragDropEffects.Move)
        Aufruf(page, "trvTE_DragDrop", page.trvTE, args)
    End Sub

    <Fact>
    Public Sub DraggingAnExercise_ReordersItsOwnTemplate_ButNotAnother()
        Dim a As dsVorlagen.TrainingseinheitenRow = vorlagen.Trainingseinheiten.AddTrainingseinheitenRow("A", "", "")
        Dim b As dsVorlagen.TrainingseinheitenRow = vorlagen.Trainingseinheiten.AddTrainingseinheitenRow("B", "", "")
        vorlagen.TE_Übungen.AddTE_ÜbungenRow("Bankdrücken", "Kraft", "kg", a, 0)
        vorlagen.TE_Übungen.AddTE_ÜbungenRow("Kniebeugen", "Kraft", "kg", b, 0)
        vorlagen.TE_Übungen.AddTE_ÜbungenRow("Laufen", "Ausdauer", "km", b, 1)
        page.Dataset = vorlagen
        Dim namenB = Function() page.trvTE.Nodes(1).Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray()

        Ziehe(page.trvTE.Nodes(0).Nodes(0), page.trvTE.Nodes(1).Nodes(1))
        Assert.Equal({"Kniebeugen", "Laufen"}, namenB())
        Assert.Single(page.trvTE.Nodes(0).Nodes)

        Ziehe(page.trvTE.Nodes(1).Nodes(1), page.trvTE.Nodes(1).Nodes(0))
        Assert.Equal({"Laufen", "Kniebeugen"}, namenB())
    End Sub

    Private Sub Rechtsklick(ByVal ctrl As Control, ByVal handler As String, ByVal y As Integer)
        Aufruf(page, handler, ctrl, New MouseEventArgs(MouseButtons.Right, 1, 5, y, 0))
    End Sub

    <Fact>
    Public Sub RightClick_OpensTheMenus_OnlyOverANodeOrAnItem()
        vorlagen.Trainingseinheiten.AddTrainingseinheitenRow("A", "", "")
        vorlagen.Übungen.AddÜbungenRow("Kniebeuge", "Kraft", "kg")
        page.Dataset = vorlagen
        page.TabControl1.SelectedIndex = 2
        Rechtsklick(page.lsvÜbungen, "lsvÜbungen_MouseDown", page.lsvÜbungen.Height - 5)
        Assert.False(page.CMenuÜbung.Visible)
        Rechtsklick(page.lsvÜbungen, "lsvÜbungen_MouseDown", page.lsvÜbungen.Items(0).Bounds.Top + 2)
        Assert.True(page.CMenuÜbung.Visible)
        page.CMenuÜbung.Close()

        page.TabControl1.SelectedIndex = 3
        Rechtsklick(page.trvTE, "trvTE_MouseDown", page.trvTE.Height - 5)
        Assert.False(page.CMenuTE.Visible)
    End Sub

    <Fact>
    Public Sub NewTemplate_TakesNameAndRemarkOfTheFullLength()
        Using frm As New frmNeueTE
            frm.DatenVorlagen = vorlagen
            frm.Show()
            frm.txtTEName.Text = New String("x"c, 30)
            frm.txtTEBemerkung.Text = New String("y"c, 100)
            frm.Button1.PerformClick()
            Assert.Equal(DialogResult.OK, frm.DialogResult)
        End Using
        Assert.Contains(New String("x"c, 30), vorlagen.Trainingseinheiten.Rows.Cast(Of dsVorlagen.TrainingseinheitenRow)().Select(Function(r) r.Name))
    End Sub

    <Fact>
    Public Sub Supplement_IsAddedAndDeleted()
        page.txtSupplementname.Text = "Zink"
        page.txtSupplementEinheit.Text = "mg"
        Klick(page.btnSupplementHinzufügen)
        Assert.Equal("mg", vorlagen.Supplemente(0).Einheit)
        Klick(page.btnSupplementLöschen)
        Assert.Equal(0, vorlagen.Supplemente.Count)
    End Sub

    <Fact>
    Public Sub SaveButton_StoresTheUserFieldsAndOptions()
        page.txtVorname.Text = "Anna"
        page.txtPLZ.Text = "12345"
        page.chkBerechnung.Checked = True
        Klick(page.btnBenutzereinstellungenSpeichern)
        Assert.Equal("Anna", Settings.Vorname)
        Assert.Equal("12345", Settings.PLZ)
        Assert.True(Settings.Berechnung)

        page.txtPLZ.Text = "123x"
        Assert.False(page.btnBenutzereinstellungenSpeichern.Enabled)
        Settings.Berechnung = False
    End Sub
End Class
