' Runs a four-step wizard for a new cycle on four tab pages. The steps are: edit the cycle's days
' in a grid, drag training unit templates onto each day in a tree, review the nutrition targets,
' then assign supplements per day. Each step's button writes its result into the shared _daten
' dataset, loads the next page and disables the previous page's controls, so the steps must run in
' this order. Day queries filter on actZyklusID, and tree nodes carry a Tag_ID or template ID in
' their Tag so later steps can map them back to rows. Templates come from _datenVorlagen, and
' nutrition items live in daten, whose summary handler decides whether the wizard may finish.
Imports Microsoft.Reporting.WinForms
Imports Microsoft.Reporting
Imports System.Reflection.Assembly

Partial Public Class frmNeuerZyklus
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Binds the day grid to a DataView of the cycle's days, hides the detail and key columns, then
    ''' adds the combo columns and the unit templates. With actZyklusID 7 the filter reads
    ''' "Zyklus_ID =7". The hide-by-name lookups need DataSource set first so the columns exist, and
    ''' a name the table lacks would throw.
    ''' </summary>
    Private Sub LoadTage()
        dgrTage.Visible = True
        Dim dvTage As New DataView(_daten.tbl_Tage)
        dvTage.RowFilter = "Zyklus_ID =" & actZyklusID
        dgrTage.DataSource = dvTage

        dgrTage.Columns("Gewicht").Visible = False
        dgrTage.Columns("CPK").Visible = False
        dgrTage.Columns("Schlafqualität").Visible = False
        dgrTage.Columns("Allgemeine_Verfassung").Visible = False
        dgrTage.Columns("Nachtruhe").Visible = False
        dgrTage.Columns("Entspannung").Visible = False
        dgrTage.Columns("Zyklus_ID").Visible = False
        dgrTage.Columns("Kategorie").Visible = False
        dgrTage.Columns("Tag_ID").Visible = False
        dgrTage.Columns("Ruhepuls").Visible = False
        dgrTage.Columns("Uhrzeit_d_Messung").Visible = False
        dgrTage.Columns("Bemerkung").Visible = False
        dgrTage.Columns("Feld1").Visible = False
        dgrTage.Columns("Feld2").Visible = False
        dgrTage.Columns("Feld3").Visible = False
        dgrTage.Columns("Feld4").Visible = False
        dgrTage.Columns("Feld5").Visible = False
        dgrTage.Columns("Tagessollzustand").Visible = False
        dgrTage.Columns("Bemerkung_Supplement").Visible = False
        dgrTage.Columns("Körperfett").Visible = False

        ' Kategorie and Tagessollzustand are hidden above because they are edited through the
        ' combo columns bound to the same fields.
        AddComboBoxColumns()
        loadEinheiten()

    End Sub
    ''' <summary>
    ''' Inserts two combo columns at positions 2 and 3. Each is bound by DataPropertyName to a day
    ''' field and lists values from a template table, whose single column serves as both the stored
    ''' value and the shown text.
    ''' </summary>
    Private Sub AddComboBoxColumns()
        Dim CbKategorie As New DataGridViewComboBoxColumn
        With CbKategorie
            .DataPropertyName = "Kategorie"
            .DataSource = _datenVorlagen.TagesKat
            .ValueMember = "Kategorie"
            .DisplayMember = "Kategorie"
            .HeaderText = "Kategorie"
        End With
        dgrTage.Columns.Insert(2, CbKategorie)


        Dim CbTagssollzustand As New DataGridViewComboBoxColumn
        With CbTagssollzustand
            .DataPropertyName = "Tagessollzustand"
            .DataSource = _datenVorlagen.Tageszustand
            .ValueMember = "Tagessollzustand"
            .DisplayMember = "Tagessollzustand"
            .HeaderText = "Tagessollzustand"
        End With
        dgrTage.Columns.Insert(3, CbTagssollzustand)
    End Sub
    ''' <summary>
    ''' Opens a combo cell's list on the first click: BeginEdit(True) creates the editing ComboBox,
    ''' which is then dropped down. Column 0 and the header row (RowIndex -1) are excluded, and
    ''' other cell types keep the normal click behaviour.
    ''' </summary>
    Private Sub dgrTage_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrTage.CellClick
        If e.ColumnIndex >= 1 And e.RowIndex >= 0 Then
            If TypeOf dgrTage.Rows(e.RowIndex).Cells(e.ColumnIndex) Is DataGridViewComboBoxCell Then
                dgrTage.BeginEdit(True)
                Dim comboBox1 As ComboBox = CType(dgrTage.EditingControl, ComboBox)
                comboBox1.DroppedDown = True
            End If
        End If
    End Sub


    ''' <summary>
    ''' Commits the day edits, builds the day tree and moves to page 2, locking page 1 behind the
    ''' locked notice. Pages 3 and 4 show a hint that page 2 must be finished first.
    ''' </summary>
    Private Sub btnweiter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnweiter.Click
        _daten.AcceptChanges()
        TabControl1.SelectedIndex = 1
        LoadTree()
        EnablePage1(False)
        lblStatuspage1.Enabled = True
        EnablePage2(True)
        lblStatuspage1.Visible = True
        lblStatuspage1.Text = My.Resources.Meldung_Daten_gesperrt
        lblInfoPage2.Visible = False
        lblInfoPage3.Text = "Bitte füllen Sie das zweite Formular fertig aus."
        lblInfoPage4.Text = "Bitte füllen Sie das zweite Formular fertig aus."

    End Sub
    ''' <summary>
    ''' Sets Enabled on each control placed directly on the first tab page; nested controls follow
    ''' their container.
    ''' </summary>
    Private Sub EnablePage1(ByVal status As Boolean)
        For Each cntrl As Control In TabPage1.Controls
            cntrl.Enabled = status
        Next
    End Sub

    Private Sub loadEinheiten()
        TrainingseinheitenBindingSource.DataSource = _datenVorlagen.Trainingseinheiten
    End Sub

    ''' <summary>
    ''' Appends one root node per day of the cycle, labelled with weekday, date and category. Each
    ''' node's Tag holds the Tag_ID that btnZyklusSpeichern later casts to Int16 to link new units
    ''' to the day. Also sets weiter and selects page 2.
    ''' </summary>
    Private Sub LoadTree()
        Dim rows() As DataRow
        rows = _daten.tbl_Tage.Select("Zyklus_ID =" & actZyklusID)
        For i = 0 To (rows.Length - 1)
            Dim row As DataRow = rows(i)
            Dim newnode As New TreeNode
            newnode.Text = clsHelper.HoleWochentag(CDate(row("Datum")), True) & " " & row("Datum") & " - " & row.Item("Kategorie")
            newnode.Tag = row("Tag_ID")
            trvEinheitenZyklus.Nodes.Add(newnode)
        Next i
        For Each cntrl As Control In TabPage2.Controls
            cntrl.Enabled = True
        Next
        weiter = True
        TabControl1.SelectedTab = TabPage2
    End Sub

    ''' <summary>
    ''' Turns each unit node under a day node into a row of tbl_Trainingseinheit, copies that
    ''' template's exercises to it, then moves to the nutrition page. A child's Tag is the template
    ''' Einheits_ID set when it was dragged in, and the parent's Tag is the day's Tag_ID.
    ''' </summary>
    Private Sub btnZyklusSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZyklusSpeichern.Click
        For Each rootnode As TreeNode In trvEinheitenZyklus.Nodes
            ' Each node in the Nodes collection is a root, so this passes for all of them;
            ' children are walked one level deep only.
            If rootnode.Level = 0 Then
                For Each tenode As TreeNode In rootnode.Nodes
                    Dim tagid As Int16 = CType(rootnode.Tag, Int16)
                    Dim newrow As DataRow = _daten.tbl_Trainingseinheit.NewRow
                    ' The key is read from the fresh row before it is added, so the value the
                    ' table gives at NewRow becomes the TE_ID the exercise rows refer to. The
                    ' Int16 cast throws once a key exceeds 32767.
                    Dim TE_ID As Int16 = CType(newrow.Item("Trainingseinheit_ID"), Int16)
                    newrow.Item("Tag_ID") = tagid
                    ' Default_Startzeit is a resource string that CDate parses with the current
                    ' culture.
                    newrow.Item("Startzeit") = CDate(My.Resources.Default_Startzeit)
                    ' Finds the template by the node's Tag. An unmatched ID leaves TE empty, and
                    ' TE(0) then throws.
                    Dim TE As DataRow() = _datenVorlagen.Trainingseinheiten.Select("Einheits_ID = " & tenode.Tag)
                    Dim TE_Vorlage_ID As Int16 = CType(TE(0).Item("Einheits_ID"), Int16)
                    newrow.Item("Name") = TE(0).Item("Name").ToString
                    newrow.Item("Bemerkung") = TE(0).Item("Bemerkung")
                    _daten.tbl_Trainingseinheit.Rows.Add(newrow)
                    ÜbungenAnlegen(TE_ID, TE_Vorlage_ID)
                Next tenode
            End If
        Next rootnode
        ' Nutrition data is loaded only after the units exist, then page 3 is unlocked and page 2
        ' locked.
        LoadGrid()
        For Each cntrl As Control In TabPage3.Controls
            cntrl.Enabled = True
        Next
        weiter1 = True
        TabControl1.SelectedTab = TabPage3
        EnablePage2(False)
        EnablePage3(True)
        lblInfoPage2.Text = My.Resources.Meldung_Daten_gesperrt
        lblInfoPage2.Enabled = True
        lblInfoPage3.Visible = False
        lblInfoPage4.Text = "Bitte füllen Sie das dritte Formular fertig aus."
    End Sub

    ''' <summary>
    ''' Also shows lblInfoPage2 whatever the status.
    ''' </summary>
    Private Sub EnablePage2(ByVal status As Boolean)
        For Each cntrl As Control In TabPage2.Controls
            cntrl.Enabled = status
        Next
        lblInfoPage2.Visible = True
    End Sub

    ''' <summary>
    ''' Inserts a combo column as the first column of the nutrition grid, bound to Kategorie and
    ''' filled from the day category templates. Column 0 lies outside the range that
    ''' dgrErnährung_CellClick opens on one click.
    ''' </summary>
    Private Sub AddTextBoxColumn()
        Dim CbTagssollzustand As New DataGridViewComboBoxColumn
        With CbTagssollzustand
            .DataPropertyName = "Kategorie"
            .DataSource = _datenVorlagen.TagesKat
            .ValueMember = "Kategorie"
            .DisplayMember = "Kategorie"
            .HeaderText = "Kategorie"
        End With
        dgrErnährung.Columns.Insert(0, CbTagssollzustand)
    End Sub


    ''' <summary>
    ''' Copies the exercises of template TEVorlage_id into the working tables for unit TE_ID,
    ''' keeping name, position, unit and type. Kraft and Kraftausdauer rows both go into Kraft,
    ''' Ausdauer into Ausdauer and Sonstige into Sonstige. Any other Übungsart is skipped without
    ''' error.
    ''' </summary>
    Private Sub ÜbungenAnlegen(ByVal TE_ID As Integer, ByVal TEVorlage_id As Integer)

        Dim TeÜbungen() As DataRow
        ' The "pos asc" sort returns rows already in position order. The cast below needs rows of
        ' the template dataset's typed TE_Übungen table.
        TeÜbungen = _datenVorlagen.TE_Übungen.Select("TE_ID =" & TEVorlage_id, "pos asc")
        For i = 0 To (TeÜbungen.Length - 1)
            Dim TEÜbung As dsVorlagen.TE_ÜbungenRow = CType(TeÜbungen(i), dsVorlagen.TE_ÜbungenRow)

            Select Case TEÜbung.Übungsart
                Case "Kraft"
                    Dim newrow As DataRow = _daten.Kraft.NewRow
                    newrow.Item("TE_ID") = TE_ID
                    newrow.Item("Übungsname") = TEÜbung.Übungsname
                    newrow.Item("pos") = TEÜbung.Pos
                    newrow.Item("Einheit") = TEÜbung.Einheit
                    newrow.Item("Art") = TEÜbung.Übungsart
                    _daten.Kraft.Rows.Add(newrow)
                Case "Ausdauer"
                    Dim newrow As DataRow = _daten.Ausdauer.NewRow
                    newrow.Item("TE_ID") = TE_ID
                    newrow.Item("Übungsname") = TEÜbung.Übungsname
                    newrow.Item("pos") = TEÜbung.Pos
                    newrow.Item("Art") = TEÜbung.Übungsart
                    newrow.Item("Einheit") = TEÜbung.Einheit
                    _daten.Ausdauer.Rows.Add(newrow)
                Case "Sonstige"
                    Dim newrow As DataRow = _daten.Sonstige.NewRow
                    newrow.Item("TE_ID") = TE_ID
                    newrow.Item("Übungsname") = TEÜbung.Übungsname
                    newrow.Item("pos") = TEÜbung.Pos
                    newrow.Item("Einheit") = TEÜbung.Einheit
                    newrow.Item("Art") = TEÜbung.Übungsart
                    _daten.Sonstige.Rows.Add(newrow)
                Case "Kraftausdauer"
                    Dim newrow As DataRow = _daten.Kraft.NewRow
                    newrow.Item("TE_ID") = TE_ID
                    newrow.Item("Übungsname") = TEÜbung.Übungsname
                    newrow.Item("Art") = TEÜbung.Übungsart
                    newrow.Item("Einheit") = TEÜbung.Einheit
                    newrow.Item("pos") = TEÜbung.Pos
                    _daten.Kraft.Rows.Add(newrow)
            End Select

        Next i

    End Sub
    ''' <summary>
    ''' Adds one nutrition row for a day, prefilled with the form's Gewicht value and the given
    ''' Tag_ID.
    ''' </summary>
    Private Sub Ernährung_row_anlegen(ByVal tag_ID As Integer)
        Dim newrow As DataRow = _daten.tbl_Ernährung.NewRow
        newrow.Item("Gewicht") = Gewicht
        newrow.Item("Tag_ID") = tag_ID
        _daten.tbl_Ernährung.Rows.Add(newrow)
    End Sub

    ''' <summary>
    ''' Selects the node under the cursor for any button, so a right-click also selects it. Only
    ''' unit nodes (level 1) get the context menu, shown at the screen mouse position.
    ''' currentTE_Node keeps the clicked node for the delete item and becomes Nothing over empty
    ''' space.
    ''' </summary>
    Private Sub trvEinheitenZyklus_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles trvEinheitenZyklus.MouseDown
        trvEinheitenZyklus.SelectedNode = trvEinheitenZyklus.GetNodeAt(e.X, e.Y)
        currentTE_Node = trvEinheitenZyklus.SelectedNode
        If currentTE_Node IsNot Nothing AndAlso currentTE_Node.Level = 1 Then
            If e.Button = MouseButtons.Right Then
                With CMenuEinheiten
                    .Show()
                    .Top = MousePosition.Y
                    .Left = MousePosition.X
                End With
            End If
        End If

    End Sub

    ''' <summary>
    ''' The menu is opened only over level-1 nodes, so this drops one planned unit from its day.
    ''' </summary>
    Private Sub LöschenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LöschenToolStripMenuItem.Click
        currentTE_Node.Remove()
    End Sub

    ''' <summary>
    ''' The exercise list accepts every drop as a copy, and file drops with all effects.
    ''' </summary>
    Private Sub lsbÜbungenZyklus_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs) Handles lsbÜbungenZyklus.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        Else
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    ''' <summary>
    ''' Starts a copy drag as soon as the mouse goes down while an entry is selected. The dragged
    ''' TreeNode takes its text from the row's second column and its Tag from SelectedValue, which
    ''' btnZyklusSpeichern later uses as Einheits_ID.
    ''' </summary>
    Private Sub lsbÜbungenZyklus_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lsbÜbungenZyklus.MouseDown
        If lsbÜbungenZyklus.SelectedIndices.Count > 0 Then
            Dim _node As New TreeNode
            _node.Text = CType(lsbÜbungenZyklus.SelectedItem, DataRowView)(1).ToString
            _node.Tag = lsbÜbungenZyklus.SelectedValue
            lsbÜbungenZyklus.DoDragDrop(_node, DragDropEffects.Copy)
        End If
    End Sub

    ''' <summary>
    ''' Adds a copy of the dragged node under the node at the drop point and expands it. e.X and e.Y
    ''' are screen coordinates, so they are converted to client coordinates before the hit test. A
    ''' clone is added because the dragged instance comes from the drag data; for an internal move
    ''' the original is then removed and the flag reset.
    ''' </summary>
    Private Sub trvEinheitenZyklus_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles trvEinheitenZyklus.DragDrop
        If e.Data.GetDataPresent("System.Windows.Forms.TreeNode", False) Then
            Dim tv As TreeView = CType(sender, TreeView)
            Dim targetpoint As Point = New Point(e.X, e.Y)
            Dim relativetargetpoint As Point = tv.PointToClient(targetpoint)
            Dim TargetNode As TreeNode = (CType(sender, TreeView)).GetNodeAt(relativetargetpoint)
            Dim _node As TreeNode = CType(e.Data.GetData("System.Windows.Forms.TreeNode"), TreeNode)
            ' Over empty space TargetNode is Nothing. For drags from the lists, DragOver sets the
            ' effect None there, so no drop happens.
            TargetNode.Nodes.Add(_node.Clone)
            TargetNode.Expand()
            If dragintern Then
                _node.Remove()
                dragintern = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Focuses the tree so the target selection made in DragOver shows, and accepts only data
    ''' convertible to a TreeNode.
    ''' </summary>
    Private Sub trvEinheitenZyklus_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs) Handles trvEinheitenZyklus.DragEnter
        trvEinheitenZyklus.Select()
        If e.Data.GetDataPresent("System.Windows.Forms.TreeNode", True) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the effect on every move. Internal drags may move anywhere, while drags from the
    ''' lists may land only on a day node (level 0), which is selected to mark the target. Over a
    ''' unit node or empty space the effect is None.
    ''' </summary>
    Private Sub trvEinheitenZyklus_DragOver(ByVal sender As Object, ByVal e As DragEventArgs) Handles trvEinheitenZyklus.DragOver
        Dim tv As TreeView = CType(sender, TreeView)
        Dim targetpoint As Point = New Point(e.X, e.Y)
        Dim relativetargetpoint As Point = tv.PointToClient(targetpoint)
        Dim TargetNode As TreeNode = (CType(sender, TreeView)).GetNodeAt(relativetargetpoint)
        If dragintern Then
            e.Effect = DragDropEffects.Move
        Else
            If TargetNode IsNot Nothing AndAlso TargetNode.Level = 0 Then
                e.Effect = DragDropEffects.Copy
                trvEinheitenZyklus.SelectedNode = TargetNode
            Else
                e.Effect = DragDropEffects.None
            End If
        End If
    End Sub


    ''' <summary>
    ''' Replaces daten with the cycle's nutrition series from clsHelper.HoleErnährungsdaten and
    ''' rebinds it; the summary handler and btnAbschließen_Click both read this collection.
    ''' </summary>
    Public Sub LoadGrid()
        daten = New ErnährungsDatenReihen

        daten = clsHelper.HoleErnährungsdaten(actZyklusID)
        ErnährungsDatenReihenBindingSource.DataSource = daten
    End Sub

    ''' <summary>
    ''' Writes each nutrition item back to tbl_Ernährung, fills the supplement page and moves to it,
    ''' locking page 3. The summary handler enables this button only when it counted no negative fat
    ''' value.
    ''' </summary>
    Private Sub btnAbschließen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbschließen.Click
        For Each ds As ErnährungDaten In daten
            UpdateDataset(ds)
        Next
        loadSupplemente()
        TabControl1.SelectedTab = TabPage4
        EnablePage3(False)
        lblInfoPage4.Visible = False
        lblInfoPage3.Text = My.Resources.Meldung_Daten_gesperrt
        lblInfoPage3.Enabled = True
        lblInfoPage3.Visible = True
        EnablePage4(True)

    End Sub
    Private Sub EnablePage3(ByVal Status As Boolean)
        For Each cntrl As Control In TabPage3.Controls
            cntrl.Enabled = Status
        Next
    End Sub
    ''' <summary>
    ''' Finds the nutrition row by Ernährungs_ID and copies in the targets, seeding each ist column
    ''' with its soll value and the weight with Körpergewicht. If no row has that ID, FindBy returns
    ''' Nothing and the With block throws. AcceptChanges then marks pending changes unchanged, once
    ''' per item.
    ''' </summary>
    Private Sub UpdateDataset(ByVal Datenreihe As ErnährungDaten)

        Dim Ernährungsrow As DataRow

        Ernährungsrow = _daten.tbl_Ernährung.FindByErnährungs_ID(Datenreihe.Ernährungs_ID)
        With Ernährungsrow
            .Item(_daten.tbl_Ernährung.Kategorie_sollColumn) = Datenreihe.Kategorie_soll
            .Item(_daten.tbl_Ernährung.Kategorie_istColumn) = Datenreihe.Kategorie_soll
            .Item(_daten.tbl_Ernährung.Ernährung_kcal_sollColumn) = Datenreihe.Ernährung_kcal_Soll
            .Item(_daten.tbl_Ernährung.Ernährung_kcal_istColumn) = Datenreihe.Ernährung_kcal_Soll
            .Item(_daten.tbl_Ernährung.Eiweiß_g_kg_sollColumn) = Datenreihe.Eiweiß_g_kg_Soll
            .Item(_daten.tbl_Ernährung.Eiweiß_g_kg_istColumn) = Datenreihe.Eiweiß_g_kg_Soll
            .Item(_daten.tbl_Ernährung.Kohlenhydrate_g_sollColumn) = Datenreihe.Kohlenhydrate_g_soll
            .Item(_daten.tbl_Ernährung.Kohlenhydrate_g_istColumn) = Datenreihe.Kohlenhydrate_g_soll
            .Item(_daten.tbl_Ernährung.GewichtColumn) = Datenreihe.Körpergewicht
        End With
        _daten.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Rebuilds the summary list from every item of daten, not just the current one, whenever the
    ''' current item changes. Each row shows fat g, fat kcal, protein g, protein kcal and
    ''' carbohydrate kcal, and even-indexed rows are shaded. Totals and averages go to the labels,
    ''' and negative fat locks btnAbschließen.
    ''' </summary>
    Private Sub ErnährungsDatenReihenBindingSource_CurrentItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ErnährungsDatenReihenBindingSource.CurrentItemChanged
        lsvBerechnet.Items.Clear()
        Dim i As Integer = 0
        Dim Anzahl_negativ As Integer = 0
        Dim KalorienGesamt As Decimal = 0
        Dim FettGesamt As Decimal = 0
        Dim EiweißGesamt As Decimal = 0
        Dim KhGesamt As Decimal = 0
        Dim maximum_Kh As Decimal = 0
        For Each temp As ErnährungDaten In daten
            Dim row As New ListViewItem
            ' A day is checked for negative fat only when its calorie and protein kcal targets are
            ' both positive. A non-negative day lowers Anzahl_negativ only while it is above 1, so
            ' once a negative day is counted the count stays at least 1 for this pass.
            If temp.Ernährung_kcal_Soll > 0 And temp.Eiweiß_kcal_soll > 0 Then
                If temp.Fett_g_soll < 0 Then
                    row.ForeColor = Color.Red
                    Anzahl_negativ += 1
                Else
                    row.ForeColor = Color.Black
                    If Anzahl_negativ > 1 Then Anzahl_negativ -= 1
                End If
            End If
            ' Days without a protein target show 0 fat and are left out of the fat total.
            If temp.Eiweiß_g_kg_Soll > 0 Then
                row.Text = temp.Fett_g_soll
            Else
                row.Text = 0
            End If
            row.SubItems.Add(temp.Fett_kcal_Soll)
            row.SubItems.Add(temp.Eiweiß_g_soll)
            row.SubItems.Add(temp.Eiweiß_kcal_soll)
            row.SubItems.Add(temp.Kohlenhydrate_kcal_soll)
            If temp.Fett_g_soll < 0 Then
                If temp.Ernährung_kcal_Soll > 0 And temp.Eiweiß_kcal_soll > 0 Then
                    ' Largest carbohydrate grams the remaining calories allow, at 4.1 kcal per
                    ' gram. For 2000 kcal with 400 kcal protein, 1600 / 4.1 = 390.24, shown as
                    ' 390. A later negative day overwrites an earlier one's value.
                    maximum_Kh = CInt((temp.Ernährung_kcal_Soll - temp.Eiweiß_kcal_soll) / 4.1)
                End If
            End If
            If (i Mod 2) = 0 Then
                row.BackColor = Color.LightGray
            End If
            lsvBerechnet.Items.Add(row)

            KalorienGesamt += temp.Ernährung_kcal_Soll
            If temp.Eiweiß_g_kg_Soll > 0 Then
                FettGesamt += temp.Fett_g_soll
            End If
            ' Protein is summed in g per kg, and the labels multiply by Gewicht_Sportler. Three
            ' days at 2.0 g/kg and 80 kg give a total of 6.0 * 80 = 480 g.
            EiweißGesamt += temp.Eiweiß_g_kg_Soll
            KhGesamt += temp.Kohlenhydrate_g_soll
            i += 1
        Next
        lblGesamt_kcal.Text = Math.Round(KalorienGesamt, 2)
        lblGesamt_Fett.Text = Math.Round(FettGesamt, 2)
        lblGesamt_Eiweiß.Text = Math.Round((EiweißGesamt * Gewicht_Sportler), 2)
        lblGesamt_KH.Text = Math.Round(KhGesamt, 2)
        ' Averages are taken per listed day. i is zero only when daten is empty, and then the
        ' averages stay 0.
        If i > 0 Then
            KalorienGesamt = Math.Round((KalorienGesamt / i), 2)
            ' The fat total counts only days with a protein target but is divided by all days. Fat
            ' 60 plus one day without a target gives a total of 60 and an average of 30.
            FettGesamt = Math.Round((FettGesamt / i), 2)
            EiweißGesamt = Math.Round((EiweißGesamt / i), 2)
            KhGesamt = Math.Round((KhGesamt / i), 2)
        End If
        lblDurchschnitt_Ernährung.Text = KalorienGesamt
        lblDurchschnitt_Fett.Text = FettGesamt
        lblDurchschnitt_Eiweiß.Text = EiweißGesamt
        lblDurchschnitt_KH.Text = KhGesamt
        ' Uses the averaged protein: 2.0 g/kg at 80 kg shows 160.
        lbl_Durchschnitt_EW.Text = Math.Round((EiweißGesamt * Gewicht_Sportler), 2)

        ' The message shows the carbohydrate maximum from the last negative day evaluated.
        If Anzahl_negativ > 0 Then
            btnAbschließen.Enabled = False
            Errorlabel_Minus.Text = "Es dürfen sich keine negativen Werte ergeben! Bitte passen Sie die Makronährstoffe entsprechend an."
            Errorlabel_Minus.Visible = True
            lblMaximumWert.Text = "Maximal zulässige Kohlenhydrate in g: " & maximum_Kh
            lblMaximumWert.Visible = True
        Else
            btnAbschließen.Enabled = True
            Errorlabel_Minus.Visible = False
            lblMaximumWert.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Same single-click dropdown as dgrTage_CellClick, for the nutrition grid.
    ''' </summary>
    Private Sub dgrErnährung_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrErnährung.CellClick

        If e.ColumnIndex >= 1 And e.RowIndex >= 0 Then
            If TypeOf dgrErnährung.Rows(e.RowIndex).Cells(e.ColumnIndex) Is DataGridViewComboBoxCell Then
                dgrErnährung.BeginEdit(True)
                Dim comboBox1 As ComboBox = CType(dgrErnährung.EditingControl, ComboBox)
                comboBox1.DroppedDown = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the grid's conversion or validation message in place of the default error dialog, then
    ''' reselects the first selected cell.
    ''' </summary>
    Private Sub dgrErnährung_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgrErnährung.DataError
        MessageBox.Show(e.Exception.Message.ToString, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        dgrErnährung.SelectedCells(0).Selected = True
    End Sub

    ''' <summary>
    ''' Adds one root node per cycle day to the supplement tree, with Tag_ID in its Tag. The label
    ''' is the date and the Kategorie_soll of that day's first nutrition row, so a day without a
    ''' nutrition row makes supprows(0) throw. Then binds the supplement templates.
    ''' </summary>
    Private Sub loadSupplemente()
        Dim rows() As DataRow
        Dim supprows() As DataRow

        rows = _daten.tbl_Tage.Select("Zyklus_ID =" & actZyklusID)
        For Each row As DataRow In rows
            supprows = _daten.tbl_Ernährung.Select("Tag_ID =" & row("Tag_ID"))
            Dim newnode As New TreeNode
            newnode.Text = row("Datum") & " - " & supprows(0)("Kategorie_soll")
            newnode.Tag = row("Tag_ID")
            trvSupplementeTag.Nodes.Add(newnode)
        Next
        SupplementeBindingSource.DataSource = _datenVorlagen.Supplemente
    End Sub

    ''' <summary>
    ''' Same drop rule as the exercise list.
    ''' </summary>
    Private Sub lsbsupplemente_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs) Handles lsbSupplemente.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        Else
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    ''' <summary>
    ''' Same drag start as lsbÜbungenZyklus_MouseDown: text from the row's second column, Tag from
    ''' SelectedValue.
    ''' </summary>
    Private Sub lsbSupplemente_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lsbSupplemente.MouseDown
        If lsbSupplemente.SelectedIndices.Count > 0 Then
            Dim _node As New TreeNode
            _node.Text = CType(lsbSupplemente.SelectedItem, DataRowView)(1).ToString
            _node.Tag = lsbSupplemente.SelectedValue
            lsbSupplemente.DoDragDrop(_node, DragDropEffects.Copy)
        End If
    End Sub

End Class
