' Lets the user maintain the template data: units, day and nutrition categories, day states,
' exercises and training units, plus user settings kept in My.Settings. Assigning Dataset stores
' the typed dataset and calls LoadData, which binds the category lists, builds the exercise lists
' and the training-unit tree, and sets the signature picture. Each add or delete handler changes a
' table of that dataset and then calls LoadEinheiten or Load_TETree, which rebind the lists and
' recheck button limits through CheckAnzahl. Exercises reach a training unit by dragging them from
' lsvÜbungen1 onto the tree trvTE. Deleting an exercise from a unit renumbers the remaining
' positions.
Imports System.Data
Partial Public Class ucVorbereitung
    Inherits System.Windows.Forms.UserControl

#Region "Declarations"

#End Region

#Region "Properties"
    ''' <summary>
    ''' Member to hold the datset
    ''' for the current user
    ''' control
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Dataset() As dsVorlagen
        Get
            Return _data
        End Get
        Set(ByVal Value As dsVorlagen)
            ' Setting the dataset immediately fills every binding source and list through
            ' LoadData, so the value must be a filled dataset before the control is shown with
            ' data.
            _data = Value
            LoadData()
        End Set
    End Property
#End Region

#Region "Methods"
    ''' <summary>
    ''' Offload the loading of data
    ''' from the dataset to the forms
    ''' bindigsources
    ''' </summary>
    ''' <remarks>this will be triggered once
    ''' we get the dataset, passed in from the parent form</remarks>
    Private Sub LoadData()
        ' bind  kategorieBindSource
        KategorieBindingSource.DataSource = _data.ÜbungsKat

        ' Exercise lists and category bindings come first, then the training-unit tree, then the
        ' supplements, all read from the dataset just stored.
        LoadEinheiten()
        Load_TETree()
        LoadSupplemente()

        'Unterschriftbild anzeigen wenn vorhanden
        If My.Settings.Unterschriftdatei.ToString <> "" Then
            ' The picture appears only when a path is stored and the file exists. If a path is
            ' stored but the file is missing, neither the picture nor the delete button is
            ' changed.
            If My.Computer.FileSystem.FileExists(My.Settings.Unterschriftdatei) Then
                picUnterschrift.ImageLocation = My.Settings.Unterschriftdatei
                btndelUnterschrift.Enabled = True
            End If
        Else
            btndelUnterschrift.Enabled = False
        End If
    End Sub
#End Region

    Private Sub ucVorbereitung_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Settings fill the text boxes and check boxes before the column widths are set.
        Einstellungenladen()
        ' Spaltenbreite in der ListViews verteilen 
        lsvÜbungen.Columns(0).Width = lsvÜbungen.Width / 2
        lsvÜbungen.Columns(1).Width = lsvÜbungen.Width / 4
        lsvÜbungen.Columns(2).Width = lsvÜbungen.Width / 4
        lsvÜbungen1.Columns(0).Width = lsvÜbungen1.Width / 2
        lsvÜbungen1.Columns(1).Width = lsvÜbungen1.Width / 4
        lsvÜbungen1.Columns(2).Width = lsvÜbungen1.Width / 4

    End Sub

    Private Sub SaveData(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKennwort.KeyDown, txtNachname.KeyDown, txtOrt.KeyDown, txtPLZ.KeyDown, txtVorname.KeyDown, txtStrasse.KeyDown, btnBenutzereinstellungenSpeichern.KeyDown, chkSplashscreen.KeyDown, chkLastmode.KeyDown, chkBerechnung.KeyDown
        ' Ctrl+S in any of the handled settings controls saves the same way as the save button.
        ' The comparison with ModifierKeys requires Ctrl alone, so Ctrl+Shift+S does not save.
        If Control.ModifierKeys = Keys.Control And e.KeyCode = Keys.S Then
            EinstellungenSpeichern()
        End If
    End Sub

#Region "Benutzereinstellungen"
    ''' <summary>
    ''' Copies the stored settings into the settings controls and enables the save and password
    ''' buttons.
    ''' </summary>
    Private Sub Einstellungenladen()
        txtVorname.Text = My.Settings.Vorname
        txtNachname.Text = My.Settings.Nachname
        txtStrasse.Text = My.Settings.Strasse
        txtPLZ.Text = My.Settings.PLZ
        txtOrt.Text = My.Settings.Ort
        txtKennwort.Text = My.Settings.Kennwort

        chkLastmode.Checked = My.Settings.rememberSettings
        chkSplashscreen.Checked = My.Settings.Splashscreen
        chkBerechnung.Checked = My.Settings.Berechnung
        chkShowColors.Checked = My.Settings.Showcolors
        ' The data file text box is left unchanged when no data file path is stored.
        If My.Settings.Datendatei.Length > 0 Then
            Dim str As String = My.Settings.Datendatei
            txtTrainingsdatei.Text = str
        End If
        btnBenutzereinstellungenSpeichern.Enabled = True
        btnKennwort.Enabled = True
    End Sub

    Private Sub btnBenutzereinstellungenSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBenutzereinstellungenSpeichern.Click
        EinstellungenSpeichern()

    End Sub

    ''' <summary>
    ''' Counterpart of Einstellungenladen. The password is left out: frmKennwort stores it.
    ''' </summary>
    Private Sub EinstellungenSpeichern()
        ' Each field is written back to My.Settings and Save persists all of them at once.
        My.Settings.Vorname = txtVorname.Text
        My.Settings.Nachname = txtNachname.Text
        My.Settings.Strasse = txtStrasse.Text
        My.Settings.PLZ = txtPLZ.Text
        My.Settings.Ort = txtOrt.Text

        My.Settings.rememberSettings = chkLastmode.Checked
        My.Settings.Splashscreen = chkSplashscreen.Checked
        My.Settings.Berechnung = chkBerechnung.Checked
        My.Settings.Showcolors = chkShowColors.Checked
        My.Settings.Save()
    End Sub


#End Region

#Region "anlegen/bearbeiten von Übungen"

    ''' <summary>
    ''' Rebinds every list of the preparation tab from the current tables and is the common refresh
    ''' after each add or delete.
    ''' </summary>
    Private Sub LoadEinheiten()
        'hier rufen wir die accpetchanges auf um zu verhindern dass der dataset änderungen enthält
        _data.AcceptChanges()
        ' Load einheiten listview
        ÜbungenBindingSource.DataSource = _data.Übungen.Select("", "Übungsname asc")
        ' Select with an empty filter returns all current rows as an array sorted by the given
        ' column. Lists bound this way hold DataRow items, which LöscheEintrag relies on.
        EinheitenBindingSource.DataSource = _data.Einheiten.Select("", "Einheit asc")

        'Load Übungskat, Tageskat, Ernährungskat, Tageszustand in tabstops
        ÜbungsKatBindingSource.DataSource = _data.ÜbungsKat.Select("", "Kategorie asc")
        ' TEKat and Tageszustand are bound to the tables themselves, so their lists hold
        ' DataRowView items.
        TEKatBindingSource.DataSource = _data.TEKat
        TagesKatBindingSource.DataSource = _data.TagesKat.Select("", "Kategorie asc")
        ErnährungsKatBindingSource.DataSource = _data.ErnährungsKat.Select("", "Kategorie asc")
        TageszustandBindingSource.DataSource = _data.Tageszustand
        ÜbungsArtBindingSource.DataSource = _data.ÜbungsArt.Select("", "Art asc")
        cboEinheiten.Enabled = True
        ' Clearing both combo selections makes the user pick a kind again before btnSave adds the
        ' next exercise.
        cboEinheiten.SelectedIndex = -1


        cboArt.SelectedIndex = -1
        ListÜbungen()
        ' Button states are recomputed after each reload because the row counts may have changed.
        CheckAnzahl()

    End Sub

    ''' <summary>
    ''' An add button is enabled while its table is below its limit, a delete button while its
    ''' list has an entry.
    ''' </summary>
    Private Sub CheckAnzahl()
        ' Each add button is checked against its own limit; exercises, training units and
        ' supplements have no limit here.
        PrüfeGrenze(btnNeueEinheit, _data.Einheiten.Count, AnzUebungseinheiten)
        PrüfeGrenze(btnNeueTageskat, _data.TagesKat.Count, AnzTagesKat)
        PrüfeGrenze(btnErnährungskathizufügen, _data.ErnährungsKat.Count, AnzErnaehrungskat)
        PrüfeGrenze(btnNeuerTageszustand, _data.Tageszustand.Count, AnzTageszustand)
        btnSave.Enabled = True
        btnNeueTE.Enabled = True
        btnSupplementHinzufügen.Enabled = True

        btnEinheitLöschen.Enabled = _data.Einheiten.Count > 0
        btnTageskatlöschen.Enabled = _data.TagesKat.Count > 0
        btnlöscheErnährungskat.Enabled = _data.ErnährungsKat.Count > 0
        btnTageszustandlöschen.Enabled = _data.Tageszustand.Count > 0
        btnLoescheÜbung.Enabled = _data.Übungen.Count > 0
        btnLöscheTE.Enabled = _data.Trainingseinheiten.Count > 0
        btnSupplementLöschen.Enabled = _data.Supplemente.Count > 0
    End Sub

    Private Sub PrüfeGrenze(ByVal btn As Button, ByVal anzahl As Integer, ByVal grenze As Short)
        ' For example, 10 rows with a limit of 10 disable the button and show the too-many message
        ' beside it; 9 rows enable it and clear the message.
        btn.Enabled = anzahl < grenze
        ErrorProvider1.SetError(btn, If(btn.Enabled, "", My.Resources.Meldung_zuvieleEinheiten))
    End Sub

    ''' <summary>
    ''' An entry is taken when it is not empty and checkLänge has set no error on its text box.
    ''' </summary>
    Private Function EintragGültig(ByVal txt As TextBox) As Boolean
        ' checkLänge is given a limit of 20 or 30 characters by the TextChanged handlers, so an
        ' over-long entry is refused here even when it is not empty.
        Return txt.Text.Length > 0 AndAlso ErrorProvider1.GetError(txt) = ""
    End Function

    ''' <summary>
    ''' Deletes the row selected in a list bound to a table (DataRowView) or to a Select (DataRow).
    ''' </summary>
    Private Sub LöscheEintrag(ByVal lsb As ListBox)
        If lsb.SelectedItem IsNot Nothing Then
            ' A DataRowView is unwrapped to its Row; a DataRow is used as it stands. Delete only
            ' marks the row, and the AcceptChanges in the following LoadEinheiten removes it from
            ' its table.
            DirectCast(If(TryCast(lsb.SelectedItem, DataRowView)?.Row, lsb.SelectedItem), DataRow).Delete()
            LoadEinheiten()
        End If
    End Sub

    Private Sub btnNeueEinheit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNeueEinheit.Click
        If EintragGültig(txtEinheiten) Then
            ' The new row is added, the text box is cleared and the lists are reloaded, which also
            ' rechecks the limit for the next add.
            _data.Einheiten.AddEinheitenRow(txtEinheiten.Text)
            txtEinheiten.Text = ""
            LoadEinheiten()
        End If
    End Sub


    Private Sub btnEinheitLöschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEinheitLöschen.Click
        LöscheEintrag(lsbEinheiten)
    End Sub

    Private Sub btnNeueTageskat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNeueTageskat.Click
        If EintragGültig(txtTageskat) Then
            ' Same add sequence as for units: validate, add the row, clear the input, reload.
            _data.TagesKat.AddTagesKatRow(txtTageskat.Text)
            txtTageskat.Text = ""
            LoadEinheiten()
        End If
    End Sub


    Private Sub btnTageskatlöschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTageskatlöschen.Click
        LöscheEintrag(lsbTageskat)
    End Sub

    Private Sub btnErnährungskathizufügen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnErnährungskathizufügen.Click
        If EintragGültig(txtErnährungskat) Then
            ' Same add sequence as for units, for nutrition categories.
            _data.ErnährungsKat.AddErnährungsKatRow(txtErnährungskat.Text)
            txtErnährungskat.Text = ""
            LoadEinheiten()
        End If
    End Sub


    Private Sub btnlöscheErnährungskat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlöscheErnährungskat.Click
        LöscheEintrag(lsbErnährungskat)
    End Sub
#End Region


#Region "Tageszustand Sektion"
    Private Sub LoadTageszustand()
        ' Rebinds only the day-state list, without the AcceptChanges and button checks of
        ' LoadEinheiten.
        TageszustandBindingSource.DataSource = _data.Tageszustand
    End Sub

    Private Sub btnNeuerTageszustand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNeuerTageszustand.Click
        If EintragGültig(txtTageszustand) Then
            ' Same add sequence as for units, for day states.
            _data.Tageszustand.AddTageszustandRow(txtTageszustand.Text)
            txtTageszustand.Text = ""
            LoadEinheiten()
        End If
    End Sub

    Private Sub btnTageszustandlöschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTageszustandlöschen.Click
        LöscheEintrag(lsbTageszustand)
    End Sub

#End Region

#Region "Benutzereinstellungen"

    Private Sub txtEinheiten_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEinheiten.TextChanged
        ' Units, nutrition categories and day categories allow 20 characters; exercise names and
        ' day states allow 30.
        checkLänge(txtEinheiten, 20)
    End Sub

    Private Sub txtErnährungskat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtErnährungskat.TextChanged
        checkLänge(txtErnährungskat, 20)
    End Sub

    Private Sub txtTageskat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTageskat.TextChanged
        checkLänge(txtTageskat, 20)
    End Sub

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        checkLänge(txtName, 30)
    End Sub

    Private Sub txtTageszustand_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTageszustand.TextChanged
        checkLänge(txtTageszustand, 30)
    End Sub

    ''' <summary>
    ''' Fills both exercise lists with all exercises sorted by name, then lets the two filter
    ''' methods narrow each list by its own filter combo.
    ''' </summary>
    Private Sub ListÜbungen()
        lsvÜbungen.Items.Clear()
        lsvÜbungen1.Items.Clear()

        ' From TE Übungen
        Dim Dv As DataView
        Dv = _data.Übungen.DefaultView
        ' Sorting the table's DefaultView also changes the order seen by anything else bound to
        ' that view.
        Dv.Sort = "Übungsname asc"


        Dim row As DataRowView
        For Each row In Dv
            Dim item As New ListViewItem
            Dim item1 As New ListViewItem
            item.Text = row("Übungsname")
            ' The tag holds Übungs_ID so that delete and drag-and-drop can find the exercise row
            ' again.
            item.Tag = row("Übungs_ID")
            item.SubItems.Add(row("Art"))
            item.SubItems.Add(row("Einheit"))

            If chkShowColors.Checked Then
                ' Only the four kinds Kraft, Kraftausdauer, Ausdauer and Sonstige get a color from
                ' the settings; any other kind keeps the default background.
                Select Case row("Art")
                    Case "Kraft"
                        item.BackColor = My.Settings.ColorKraft
                    Case "Kraftausdauer"
                        item.BackColor = My.Settings.ColorKraftAusdauer
                    Case "Ausdauer"
                        item.BackColor = My.Settings.ColorAusdauer
                    Case "Sonstige"
                        item.BackColor = My.Settings.ColorSonstige
                End Select
            End If
            ' A ListViewItem can belong to only one ListView, so the second list gets a clone
            ' carrying the same text, tag, subitems and color.
            item1 = item.Clone
            lsvÜbungen1.Items.Add(item1)

            lsvÜbungen.Items.Add(item)
        Next row

        lsvÜbungen.Refresh()
        lsvÜbungen1.Refresh()
        ' Both lists are rebuilt once more with the current filter selections.
        FilterÜbungen()
        FilterÜbungenTrainingseinheit()

    End Sub
    Private Sub cboFilter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFilter.SelectedIndexChanged
        FilterÜbungen()
    End Sub

    ''' <summary>
    ''' Rebuilds lsvÜbungen from the Übungen table, limited to the kind chosen in cboFilter; the
    ''' entry alle shows every kind.
    ''' </summary>
    Private Sub FilterÜbungen()

        ' From Übungen List in Grid
        If Not IsNothing(_data) Then
            Dim Dv As DataView
            lsvÜbungen.Items.Clear()
            Dim Filter As String
            If cboFilter.SelectedItem.ToString = "alle" Then
                Filter = ""
            Else
                ' Single quotes are doubled for the filter expression, e.g. a kind O'Neil becomes
                ' Art = 'O''Neil'.
                Filter = "Art = '" & cboFilter.SelectedItem.ToString.Replace("'", "''") & "'"
            End If
            ' CurrentRows leaves out rows marked as deleted, so they never appear in the list.
            Dv = New DataView(_data.Übungen,
                Filter,
                "Übungsname asc",
                DataViewRowState.CurrentRows)
            Dim row As DataRowView
            For Each row In Dv
                Dim item As New ListViewItem
                item.Text = row("Übungsname")
                item.Tag = row("Übungs_ID")
                item.SubItems.Add(row("Art"))
                item.SubItems.Add(row("Einheit"))
                If chkShowColors.Checked Then
                    Select Case row("Art")
                        Case "Kraft"
                            item.BackColor = My.Settings.ColorKraft
                        Case "Kraftausdauer"
                            item.BackColor = My.Settings.ColorKraftAusdauer
                        Case "Ausdauer"
                            item.BackColor = My.Settings.ColorAusdauer
                        Case "Sonstige"
                            item.BackColor = My.Settings.ColorSonstige
                    End Select
                End If

                lsvÜbungen.Items.Add(item)
            Next row
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Adds an exercise from name, kind and unit. An exercise of kind Sonstige takes no unit.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' A valid name and a chosen kind are required; the unit is optional and stays empty when
        ' cboEinheiten is disabled or nothing is selected in it.
        If EintragGültig(txtName) AndAlso cboArt.SelectedIndex >= 0 Then
            Dim Einheit As String = ""
            ' The selected value of each combo is what is stored in the new exercise row.
            If cboEinheiten.Enabled AndAlso cboEinheiten.SelectedIndex >= 0 Then Einheit = cboEinheiten.SelectedValue.ToString
            _data.Übungen.AddÜbungenRow(txtName.Text, cboArt.SelectedValue.ToString, Einheit)
            txtName.Text = ""
            LoadEinheiten()
        End If
    End Sub

    Private Sub cboFiler1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFilter1.SelectedIndexChanged
        FilterÜbungenTrainingseinheit()
    End Sub

    ''' <summary>
    ''' Same rebuild as FilterÜbungen, but for lsvÜbungen1, the drag source for training units,
    ''' using cboFilter1.
    ''' </summary>
    Private Sub FilterÜbungenTrainingseinheit()
        ' From TE Übungen
        If Not IsNothing(_data) Then
            Dim Dv As DataView
            lsvÜbungen1.Items.Clear()

            Dim Filter As String
            If cboFilter1.SelectedItem.ToString = "alle" Then
                Filter = ""
            Else
                Filter = "Art = '" & cboFilter1.SelectedItem.ToString.Replace("'", "''") & "'"
            End If
            Dv = New DataView(_data.Übungen,
                Filter,
                "Übungsname asc",
                DataViewRowState.CurrentRows)


            Dim row As DataRowView
            For Each row In Dv

                Dim item As New ListViewItem

                item.Text = row("Übungsname")
                item.Tag = row("Übungs_ID")
                item.SubItems.Add(row("Art"))
                item.SubItems.Add(row("Einheit"))
                If chkShowColors.Checked Then
                    Select Case row("Art")
                        Case "Kraft"
                            item.BackColor = My.Settings.ColorKraft
                        Case "Kraftausdauer"
                            item.BackColor = My.Settings.ColorKraftAusdauer
                        Case "Ausdauer"
                            item.BackColor = My.Settings.ColorAusdauer
                        Case "Sonstige"
                            item.BackColor = My.Settings.ColorSonstige
                    End Select
                End If
                lsvÜbungen1.Items.Add(item)

            Next row
        End If
    End Sub

    Private Sub cboArt_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboArt.SelectedIndexChanged
        ' An index of -1 occurs when LoadEinheiten clears the selection; leaving early avoids
        ' reading SelectedValue when nothing is selected.
        If cboArt.SelectedIndex < 0 Then
            Exit Sub
        End If
        ' Sonstige disables the unit combo, so btnSave stores an empty unit for that kind.
        If cboArt.SelectedValue.ToString = "Sonstige" Then
            cboEinheiten.Enabled = False
        Else
            cboEinheiten.Enabled = True
        End If
    End Sub
    Private Sub btnLoescheÜbung_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLoescheÜbung.Click
        ' Only the first selected item is deleted, after the user confirms with Yes.
        If lsvÜbungen.SelectedItems.Count > 0 Then
            If MessageBox.Show("Wollen Sie die Übung '" & Me.lsvÜbungen.SelectedItems(0).Text & "' wirklich löschen?", "Übung löschen", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                ' The item's tag holds Übungs_ID, which FindByÜbungs_ID turns back into the row
                ' that is removed before the lists are reloaded.
                Me._data.Übungen.RemoveÜbungenRow(Me._data.Übungen.FindByÜbungs_ID(CInt(Me.lsvÜbungen.SelectedItems(0).Tag)))
                Me.LoadEinheiten()
            End If
        End If
    End Sub

#Region "Training Einheit"

    ''' <summary>
    ''' Builds one root node per training unit, with its name, its Einheits_ID as tag and its remark
    ''' as tooltip, and hangs its exercises below it.
    ''' </summary>
    Private Sub Load_TETree()
        '   Load existed training einheit from typed dataset
        trvTE.BeginUpdate()
        ' BeginUpdate and EndUpdate suppress redrawing while the tree is cleared and refilled.
        trvTE.Nodes.Clear()
        trvTE.ShowNodeToolTips = True
        For Each row As DataRow In _data.Trainingseinheiten.Rows
            Dim rootNode As New TreeNode
            rootNode.Text = row("Name")
            rootNode.Tag = row("Einheits_ID")
            rootNode.ToolTipText = row("Bemerkung")
            Load_SubNodes(rootNode, row("Einheits_ID"))
            trvTE.Nodes.Add(rootNode)
        Next
        trvTE.EndUpdate()
        trvTE.ExpandAll()

    End Sub

    ''' <summary>
    ''' Adds the exercises of one training unit as child nodes. Sorting by pos ascending keeps them
    ''' in their stored order, e.g. positions 3, 1, 2 are shown as 1, 2, 3.
    ''' </summary>
    Private Sub Load_SubNodes(ByVal parentNode As TreeNode, ByVal id As Integer)
        'zur geordneten Ladereihenfolge der DB SELECT fügen wir einen ORDER BY an pos asc
        Dim rows As DataRow() = _data.TE_Übungen.Select("TE_ID=" & id, "pos asc")
        Dim row As DataRow
        Dim node As TreeNode
        For Each row In rows
            node = New TreeNode
            node.Text = row("Übungsname").ToString
            ' A child node's tag is its TE_Übungs_ID as a string; LöscheTE tells child nodes from
            ' root nodes by their parent.
            node.Tag = row("TE_Übungs_ID").ToString
            node.ToolTipText = "Art: " & row("Übungsart") & vbCrLf & "Einheit: " & row("Einheit")
            parentNode.Nodes.Add(node)
        Next
    End Sub

    Private Sub btnNeueTE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNeueTE.Click
        ' The dialog works on the same dataset, so after OK the tree is rebuilt and the delete
        ' button state is rechecked.
        frmNeueTE.DatenVorlagen = _data
        If frmNeueTE.ShowDialog() = DialogResult.OK Then
            Load_TETree()
            CheckAnzahl()
        End If
    End Sub
#End Region '-------------------------------------------------

    Private Sub btnLöscheTE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLöscheTE.Click
        LöscheTE()
    End Sub
    Public Sub LöscheTE()
        'Lösche die gesamte Trainingseinheit , bzw alle Übungen der Trainingseinheit
        'Wenn es sich um die ganze Trainsingeinheit handelt dann diese samt Übungen löschen
        If Not IsNothing(trvTE.SelectedNode) Then

            ' A node without parent is a training unit; its tag holds Einheits_ID.
            If IsNothing(trvTE.SelectedNode.Parent) Then
                Dim ID As Integer = trvTE.SelectedNode.Tag
                If MessageBox.Show("Wollen Sie die ganze Trainingseinheit incl. Übungen löschen?", "Löschen", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.OK Then
                    ' Finde alle Übungen der Trainingseinheit
                    Dim rows() As DataRow = _data.Tables("TE_Übungen").Select("TE_ID = " & ID)
                    'Löschen jeder Zeile
                    Dim i As Integer
                    ' All exercise rows of the unit are removed first, then the unit row itself.
                    ' Rows.Remove takes a row out of its table at once rather than only marking it
                    ' as deleted.
                    For i = 0 To rows.Length - 1
                        Dim row As DataRow = rows(i)
                        _data.TE_Übungen.Rows.Remove(row)


                    Next i
                    ' Finden und Löschen der Trainingseinheit
                    Dim roww() As DataRow = _data.Tables("Trainingseinheiten").Select("Einheits_ID = " & ID)
                    ' The first row matching the Einheits_ID is taken as the training unit to
                    ' remove.
                    _data.Trainingseinheiten.Rows.Remove(roww(0))
                End If
            Else
                'Node selektiert also eine Übung löschen

                If MessageBox.Show("Wollen Sie die Übung " & trvTE.SelectedNode.Text & " löschen?", "Löschen", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.OK Then
                    Dim Daten(1) As String
                    Dim TE_ID As Integer
                    ' The first semicolon-separated part of the child node's tag is passed on to
                    ' LöscheÜbung, which looks it up as TE_Übungs_ID.
                    Daten = trvTE.SelectedNode.Tag.Split(";")
                    TE_ID = Daten(0)
                    LöscheÜbung(TE_ID)
                End If

            End If
            ' The tree is rebuilt after either kind of delete, even when the user cancelled.
            Load_TETree()
        End If

    End Sub
    ''' <summary>
    ''' Removes one exercise from its training unit and closes the gap in the positions. For
    ''' example, removing pos 2 from a unit with positions 1 to 4 turns 3 and 4 into 2 and 3.
    ''' </summary>
    Public Sub LöscheÜbung(ByVal Übungs_ID As Integer)
        Dim rowToDelete As DataRow = _data.TE_Übungen.FindByTE_Übungs_ID(Übungs_ID)
        'ALLE übungen mit noch höheren positionen um eins verringern
        Dim oldPos As Int16 = rowToDelete("pos")
        Dim TE_ID As Int16 = rowToDelete("TE_ID")
        _data.TE_Übungen.RemoveTE_ÜbungenRow(rowToDelete)

        ' Reduziere pos for all rows (after delete)

        Dim rows() As DataRow = _data.TE_Übungen.Select("TE_ID=" & TE_ID)
        For Each row As DataRow In rows
            ' Only rows after the removed position move up by one; rows before it keep their
            ' numbers.
            If row("pos") > oldPos Then
                row("pos") -= 1
            End If

        Next
        ' AcceptChanges commits the renumbering, and the settings are saved afterwards.
        _data.AcceptChanges()
        EinstellungenSpeichern()

    End Sub
    Private Sub LöschenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LöschenToolStripMenuItem.Click
        'Trainingseinheit löschen
        LöscheTE()
    End Sub
    ''' <summary>
    ''' Adds a copy of an exercise to a training unit. Info is the text Übungs_ID;pos, e.g. 7;3 adds
    ''' exercise 7 at position 3 of the unit given by Einheits_ID.
    ''' </summary>
    Private Sub Übung_zur_Trainingseinheit(ByVal Info As String, ByVal str As String, ByVal Einheits_ID As Integer)

        Dim Daten(1) As String
        Daten = Info.Split(";")
        'Daten aus _data.Übungen holen
        Dim rows() As DataRow = _data.Übungen.Select("Übungs_ID =" & CInt(Daten(0)))

        'Daten nach _data.TE_Übungen einfügen (mit pos = Daten(1) und TE_ID = Einheits_ID)
        Dim row As DataRow
        row = _data.TE_Übungen.NewRow
        ' Name, kind and unit are copied from the exercise row, the kind going into the Übungsart
        ' column.
        row("Übungsname") = rows(0)("Übungsname").ToString
        row("Übungsart") = rows(0)("Art").ToString
        row("Einheit") = rows(0)("Einheit").ToString
        row("pos") = CInt(Daten(1))
        row("TE_ID") = Einheits_ID

        'Datenset füllen
        _data.Tables("TE_Übungen").Rows.Add(row)

        ' The new row is committed before the tree is rebuilt, so it appears in its position
        ' order.
        _data.AcceptChanges()
        EinstellungenSpeichern()
        'Trainingseinheiten neu laden, um Übungspos anzupassen
        Load_TETree()
    End Sub

    Private Sub lsvÜbungen1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lsvÜbungen1.MouseDown
        ' Clicks outside any item do nothing.
        Dim lv_item As ListViewItem = lsvÜbungen1.GetItemAt(e.X, e.Y)
        If lv_item Is Nothing Then
            Exit Sub
        End If
        ' The item under the mouse is selected first, for both the context menu and the drag.
        lsvÜbungen1.Items(lv_item.Index).Selected = True
        If e.Button = MouseButtons.Right Then
            ' Wenn rechte Mausbutton via Kontextmenü löschen
            If e.X > lsvÜbungen1.Columns(0).Width Then
                ' Right-clicks on the kind or unit columns are ignored; the menu only opens over
                ' the name column, e.g. beyond x = 200 in a first column 200 pixels wide.
                Exit Sub
            End If
            With Me.CMenuÜbung
                ' The menu is moved to the mouse position after it is shown.
                .Show()
                .Top = Control.MousePosition.Y
                .Left = Control.MousePosition.X
            End With

        Else
            ' Create a new Tree Node
            Dim newItem As New TreeNode()

            newItem.Text = lv_item.Text
            ' The tree node carries the exercise name and its Übungs_ID tag, which is how the tree
            ' side knows which exercise was dragged.
            newItem.Tag = lv_item.Tag

            ' Begin the drag and move event.
            lsvÜbungen1.DoDragDrop(newItem, DragDropEffects.Copy)

        End If
    End Sub

    Private Sub trvTE_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles trvTE.DragEnter
        Debug.WriteLine("DragEnter")
        'gib den focus zurück, sonst wird das Kontextmenü immer gesperrt
        trvTE.Select()

        ' Only TreeNode data is accepted; anything else gets the None effect and cannot be dropped
        ' on the tree.
        If e.Data.GetDataPresent("System.Windows.Forms.TreeNode", True) Then


            ' The effect is Move when dragnode is set and Copy otherwise, which is the effect
            ' started by a drag from lsvÜbungen1.
            If dragnode = True Then
                e.Effect = DragDropEffects.Move
                Debug.Write("Move")
            Else
                e.Effect = DragDropEffects.Copy
            End If
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub


End Class
