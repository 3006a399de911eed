' Browses training cycles and their days, shows each day's units and exercises as a tree, and
' edits the day's nutrition, supplements, mental data and a separate RTF diary. The host sets
' DatasetVorlagen and then Dataset; Dataset builds the Helper and loads the cycles. Showing a
' cycle (ZeigeZyklus) marks its dates in the calendar and shows a day (ZeigeTag), which rebuilds
' the tree and reloads the day's nutrition and supplement data. Selecting a tree node swaps the
' matching detail control into the Training tab and records the act_* IDs that the insert and
' delete menu handlers hand to the Helper and to the dialogs. Most edits end in NeuLaden, which
' rebuilds everything from the data and restores the shown cycle and day by their IDs.
Imports System.Runtime.InteropServices
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucTraining
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is only created when the designer adds components, so it can be Nothing here.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets the Handles clauses below bind to these controls' events.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblSollzustand As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtBemerkung_Supplement As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents btnSpeichernBemerk_Supp As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NeuerTrRainingszyklusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrainingszyklusLöschenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VorhandenenZyklusKopierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TagToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TagEinfügenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TagLöschenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrainingseinheitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrainingseinheitEinfügenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrainingseinheitLöschenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÜbungToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÜbungEinfügenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÜbungLöschenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BottomToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents TopToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents RightToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents LeftToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents ContentPanel As System.Windows.Forms.ToolStripContentPanel
    Friend WithEvents Button2 As System.Windows.Forms.Button

#Region "Variablen"
    'Aktuell gewählter Tag in der View
    Private old_Tag_ID As Integer
    'Referenz zur Anzeige von Datum und Zyklus
    Private strg_old As String
    'Aktuell gewählter Tag im Kalender
    Private act_Tag_ID As Integer

    Private act_Tages_ID As Integer
    ''' <summary>
    ''' 0 while no cycle is shown; ZeigeZyklus keeps it in step with currentZyklus, and the cycle
    ''' and day dialogs and LöscheZyklus read it.
    ''' </summary>
    Private act_Zyklus_ID As Integer
    ''' <summary>
    ''' Set when a unit node is selected, and also when an exercise is selected, then to the
    ''' exercise's parent unit.
    ''' </summary>
    Private act_TE_ID As Integer
    Private act_Übungs_ID As Integer
    ''' <summary>
    ''' Index of the exercise node among its unit's children, which follow the exercises' pos order.
    ''' </summary>
    Private act_ÜbungsIndex As Int16
    ''' <summary>
    ''' Picks the delete method in LöscheÜbung; strength exercises copy their own Art, the other
    ''' kinds get the fixed strings "Ausdauer" or "Sonstige".
    ''' </summary>
    Private act_übungsart As String
    Private act_TEIndex As Int16
    Private act_RTF_ID As Integer
    Private act_Gewicht As Decimal
    Private aktuellerTag As String
    Private aktuellerZyklus As String
    Private neue_Parameter As Integer
    Private neue_ParameterRow As DataRow
    Private currentnode As TreeNode
    Private oldNode As TreeNode
    Private TreeChancedDate As Boolean
    ''' <summary>
    ''' True only while ZeigeTag moves the calendar itself, so Kalender_DateChanged ignores that
    ''' change instead of showing the day a second time.
    ''' </summary>
    Private KalenderChancedDate As Boolean
    Private mausclick As Boolean
    Private ComboChancedDate As Boolean
    Private col As TabPage()
    Private TabsVisible As Boolean

    ''' <summary>
    ''' Rebuilt by every LadeZyklen, so references to old Zyklus or Trainingstag objects go stale
    ''' after a reload; NeuLaden and GeheZu therefore find them again by ID.
    ''' </summary>
    Friend WithEvents Trainingszyklen As Zyklen
    Friend WithEvents Datenreihe As ErnährungDaten
    Friend WithEvents currentZyklus As Zyklus
    Friend WithEvents T_Einheiten As Trainingseinheiten
    Friend WithEvents current_Tag As Trainingstag
    Friend WithEvents SupplementReihe As SupplementReihe
    Friend WithEvents SupplementReihe_ist As SupplementReihe
    Private old_Tag As Trainingstag
    Private clsHelper As Helper
    ''' <summary>
    ''' The detail controls are created on first use and then reused; WithEvents binds their
    ''' Datenspeichern events to the save handlers below.
    ''' </summary>
    Friend WithEvents ctrlTrainingsdaten As ucTrainingsdaten
    Friend WithEvents ctrlAusdauer As ucAusdauer
    Friend WithEvents ctrlKraft As ucKraft
    Friend WithEvents ctrlSonstige As ucSonstige
    Friend WithEvents ctrlTE As ucTrainingseinheit
    ''' <summary>
    ''' Raised after the shown day, the selected unit or the selected exercise changes, once the
    ''' act_* fields hold the new values.
    ''' </summary>
    Event Tag_Gewechselt As Tag_GewechseltEventHandler
    Public Event TE_Gewechselt As TE_GewechseltEventHandler
    Event Übung_Gewechselt As Übung_GewechseltEventHandler
    Public Delegate Sub Tag_GewechseltEventHandler()
    Public Delegate Sub TE_GewechseltEventHandler()
    Public Delegate Sub Übung_GewechseltEventHandler()

    Dim _daten As dsData
    Dim _datenVorlagen As dsVorlagen
#End Region
    Dim str As String
    ''' <summary>
    ''' Set by any diary text change and cleared by loading or saving; while set, NeuLaden leaves
    ''' the diary alone so unsaved text is not overwritten from the file.
    ''' </summary>
    Dim Tagebuchgeaendert As Boolean

#Region "Eigenschaften"
    ''' <summary>
    ''' MainForm sets the templates first, then the training data.
    ''' </summary>
    Public WriteOnly Property DatasetVorlagen() As dsVorlagen
        Set(ByVal value As dsVorlagen)
            _datenVorlagen = value
            ErnährungsKatBindingSource.DataSource = _datenVorlagen
            SupplementeBindingSource.DataSource = _datenVorlagen
        End Set
    End Property

    Public WriteOnly Property Dataset() As dsData
        Set(ByVal value As dsData)
            _daten = value
            ' The Helper gets _datenVorlagen as it is at this moment, which is why the templates
            ' must be assigned before the training data; each new data set replaces the Helper.
            clsHelper = New Helper(_daten, _datenVorlagen)
            LadeZyklen()
            LadeTagebuch()
        End Set
    End Property
#End Region

#Region "Zyklus und Tag wählen"
    Private Sub LadeZyklen()
        ' After a rebind the binding source's current item is the first cycle, or Nothing when the
        ' list is empty, and ZeigeZyklus handles both cases.
        Trainingszyklen = clsHelper.HoleZyklen()
        ZyklenBindingSource.DataSource = Trainingszyklen
        ZeigeZyklus(TryCast(ZyklenBindingSource.Current, Zyklus))
    End Sub

    ''' <summary>
    ''' Reloads the cycles from the data and shows the cycle and day that were shown before.
    ''' </summary>
    Private Sub NeuLaden()
        ' The IDs are copied first because LadeZyklen shows the first cycle and its active day,
        ' which overwrites act_Zyklus_ID and act_Tag_ID. Example: while cycle 7, day 42 is shown,
        ' the reload briefly shows the first cycle, and the saved 7 and 42 bring the view back. If
        ' cycle 7 no longer exists, the first cycle stays; if day 42 is gone, that cycle's active
        ' day stays.
        Dim Zyklus_ID As Integer = act_Zyklus_ID
        Dim Tag_ID As Integer = act_Tag_ID
        LadeZyklen()
        If Not Tagebuchgeaendert Then LadeTagebuch()
        Dim z As Zyklus = Trainingszyklen.FirstOrDefault(Function(x) x.Zyklus_ID = Zyklus_ID)
        If z IsNot Nothing Then
            ' Moving the position keeps the binding source's current item on the restored cycle.
            ZyklenBindingSource.Position = Trainingszyklen.IndexOf(z)
            ZeigeZyklus(z)
            Dim t As Trainingstag = z.Tage.FirstOrDefault(Function(x) x.Tag_ID = Tag_ID)
            If t IsNot Nothing Then ZeigeTag(t)
        End If
    End Sub

    Private Sub cboZyklen_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboZyklen.SelectedIndexChanged
        ' The reference check skips selections of the cycle that is already shown, so it is not
        ' shown a second time.
        If TypeOf cboZyklen.SelectedItem Is Zyklus AndAlso cboZyklen.SelectedItem IsNot currentZyklus Then
            ZeigeZyklus(CType(cboZyklen.SelectedItem, Zyklus))
        End If
    End Sub

    ''' <summary>
    ''' Marks the cycle's training days in the calendar and shows its active day.
    ''' </summary>
    Private Sub ZeigeZyklus(ByVal z As Zyklus)
        currentZyklus = z
        ' The day's tabs bind to the days of this cycle; the position goes back to the first day
        ' first, since the new cycle may have fewer days than the position of the shown one.
        TageBindingSource.Position = 0
        ' With no cycle, an empty list is bound instead of Nothing, so the day-bound fields find a
        ' list without rows.
        TageBindingSource.DataMember = ""
        TageBindingSource.DataSource = If(z?.Tage, New System.ComponentModel.BindingList(Of Trainingstag))
        ' Clears the previous cycle's marks; after adding the new dates, UpdateBoldedDates is
        ' needed for the calendar to show them.
        Kalender.RemoveAllBoldedDates()
        If z Is Nothing Then
            ' With no cycle the day is cleared as well, which also empties the tree and the detail
            ' area.
            act_Zyklus_ID = 0
            ZeigeTag(Nothing)
        Else
            act_Zyklus_ID = z.Zyklus_ID
            For Each t As Trainingstag In z.Tage
                Kalender.AddBoldedDate(t.Datum)
            Next
            Kalender.UpdateBoldedDates()
            ZeigeTag(AktiverTag())
        End If
    End Sub

    ''' <summary>
    ''' The active day is today's day of the cycle, else its first day.
    ''' </summary>
    Private Function AktiverTag() As Trainingstag
        If currentZyklus Is Nothing OrElse currentZyklus.Tage.Count = 0 Then Return Nothing
        ' The two-argument If falls back to the first day in list order, not necessarily the
        ' earliest date. Example: days 1 to 7 March and today 3 March give that day; today 10
        ' March gives Tage(0).
        Return If(SucheTag(Date.Today), currentZyklus.Tage(0))
    End Function

    Private Function SucheTag(ByVal Datum As Date) As Trainingstag
        ' Only the date parts are compared, so times stored in Datum are ignored; if two days
        ' share a date, the first in the list wins.
        Return currentZyklus.Tage.FirstOrDefault(Function(t) t.Datum.Date = Datum.Date)
    End Function

    Private Sub Kalender_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles Kalender.DateChanged
        ' A date without a training day in the cycle shows Nothing, which clears the tree, the
        ' labels and the detail area.
        If KalenderChancedDate OrElse currentZyklus Is Nothing Then Exit Sub
        ZeigeTag(SucheTag(e.Start))
    End Sub

    Private Sub btnaktiverTag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnaktiverTag.Click
        ZeigeTag(AktiverTag())
    End Sub

    Private Sub ZeigeTag(ByVal tag As Trainingstag)
        ' Tree and detail area are emptied first, so a Nothing day leaves nothing stale behind.
        current_Tag = tag
        trvTE.Nodes.Clear()
        TabPageTraining.Controls.Clear()
        If tag Is Nothing Then
            act_Tag_ID = 0
            lblAktuellerTag.Text = ""
            lblSollzustand.Text = ""
        Else
            act_Tag_ID = tag.Tag_ID
            lblAktuellerTag.Text = clsHelper.HoleWochentag(tag.Datum, False) & ", " & tag.Datum.ToShortDateString
            lblSollzustand.Text = tag.Tagessollzustand
            ' Moving the day binding source keeps the day-bound tabs (supplement remark, mental
            ' data) on this day.
            TageBindingSource.Position = currentZyklus.Tage.IndexOf(tag)
            KalenderChancedDate = True
            Kalender.SetDate(tag.Datum)
            KalenderChancedDate = False
            ' The tree is built before the day data are loaded; LadeBaum selects the root node,
            ' which puts the day's detail control in place.
            LadeBaum()
            LadeTagesdaten()
        End If
        ' Runs for both a day and Nothing, so the menus and listeners always see the new state.
        MenüsAktualisieren()
        RaiseEvent Tag_Gewechselt()
    End Sub
#End Region

#Region "Baum und Detailansichten"
    ''' <summary>
    ''' The day is the root, its units beneath it, and each unit's exercises in position order;
    ''' Kraft, Ausdauer and Sonstige share one numbering.
    ''' </summary>
    Private Sub LadeBaum()
        ' BeginUpdate and EndUpdate suppress repainting while the tree is rebuilt.
        trvTE.BeginUpdate()
        trvTE.Nodes.Clear()
        Dim tagNode As TreeNode = trvTE.Nodes.Add(Knotentext(current_Tag))
        tagNode.Tag = current_Tag
        For Each te As Trainingseinheit In current_Tag.Trainingseinheiten.OrderBy(Function(t) t.Position)
            Dim teNode As TreeNode = tagNode.Nodes.Add(Knotentext(te))
            teNode.Tag = te
            ' Casting to the shared base type joins the three lists into one sequence, ordered by
            ' pos across kinds. Example: Kraft at pos 0 and 2 and Ausdauer at pos 1 give Kraft,
            ' Ausdauer, Kraft.
            Dim übungen As IEnumerable(Of BaseÜbung) = te.KraftÜbungen.Cast(Of BaseÜbung)().Concat(te.AusdauerÜbungen).Concat(te.SonstigeÜbungen)
            For Each übung As BaseÜbung In übungen.OrderBy(Function(ü) ü.pos)
                ' Node.Tag holds the object itself; AfterSelect, Knotentext and the exercise
                ' insert rely on it.
                teNode.Nodes.Add(Knotentext(übung)).Tag = übung
            Next
        Next
        trvTE.ExpandAll()
        trvTE.EndUpdate()
        ' Setting SelectedNode raises AfterSelect, which shows the day control in the Training
        ' tab.
        trvTE.SelectedNode = tagNode
    End Sub

    Private Function Knotentext(ByVal obj As Object) As String
        ' Select Case True runs the first Case whose test is true, so the order of the type tests
        ' matters.
        Select Case True
            Case TypeOf obj Is Trainingstag
                Dim t As Trainingstag = CType(obj, Trainingstag)
                Return clsHelper.HoleWochentag(t.Datum, True) & t.Datum.ToShortDateString & If(String.IsNullOrEmpty(t.Kategorie), "", " - " & t.Kategorie)
            Case TypeOf obj Is Trainingseinheit
                Dim te As Trainingseinheit = CType(obj, Trainingseinheit)
                Return te.Startzeit.ToShortTimeString & " " & te.Name
            Case TypeOf obj Is KraftÜbung
                Dim k As KraftÜbung = CType(obj, KraftÜbung)
                ' The suffix appears only when Satz_ist is filled. Example: Satz_ist "3" and
                ' Wh_ist "10" give "Übungsname (3 x 10)".
                Return k.Übungsname & If(String.IsNullOrEmpty(k.Satz_ist), "", " (" & k.Satz_ist & " x " & k.Wh_ist & ")")
            Case TypeOf obj Is AusdauerÜbung
                Dim a As AusdauerÜbung = CType(obj, AusdauerÜbung)
                Return a.Übungsname & If(String.IsNullOrEmpty(a.Dauer_ist), "", " (" & a.Dauer_ist & ")")
            ' Any object that is none of the earlier types is cast to SonstigeÜbung, so an unknown
            ' type raises an InvalidCastException here.
            Case Else
                Dim so As SonstigeÜbung = CType(obj, SonstigeÜbung)
                Return so.Übungsname & If(String.IsNullOrEmpty(so.Dauer_ist), "", " (" & so.Dauer_ist & ")")
        End Select
    End Function

    ''' <summary>
    ''' Shows the detail control of the selected day, unit or exercise in the Training tab.
    ''' </summary>
    Private Sub trvTE_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trvTE.AfterSelect
        ' Kept so the save handlers can refresh this node's text and the exercise insert and
        ' delete can reach its unit and text.
        currentnode = e.Node
        Dim ctrl As Control
        Select Case True
            Case TypeOf e.Node.Tag Is Trainingstag
                If ctrlTrainingsdaten Is Nothing Then ctrlTrainingsdaten = New ucTrainingsdaten
                ' Only the root is a day node, so current_Tag is the node's own object.
                ctrlTrainingsdaten.Trainingsdaten = current_Tag
                ctrl = ctrlTrainingsdaten
            Case TypeOf e.Node.Tag Is Trainingseinheit
                If ctrlTE Is Nothing Then ctrlTE = New ucTrainingseinheit
                ctrlTE.TEDaten = CType(e.Node.Tag, Trainingseinheit)
                act_TE_ID = ctrlTE.TEDaten.Trainingseinheit_ID
                ctrl = ctrlTE
                RaiseEvent TE_Gewechselt()
            Case Else
                ' Exercise nodes sit at level 2, so their parent node always holds the unit.
                act_TE_ID = CType(e.Node.Parent.Tag, Trainingseinheit).Trainingseinheit_ID
                act_ÜbungsIndex = e.Node.Index
                If TypeOf e.Node.Tag Is KraftÜbung Then
                    If ctrlKraft Is Nothing Then ctrlKraft = New ucKraft
                    ctrlKraft.KraftDaten = CType(e.Node.Tag, KraftÜbung)
                    act_Übungs_ID = ctrlKraft.KraftDaten.ID
                    act_übungsart = ctrlKraft.KraftDaten.Art
                    ctrl = ctrlKraft
                ElseIf TypeOf e.Node.Tag Is AusdauerÜbung Then
                    If ctrlAusdauer Is Nothing Then ctrlAusdauer = New ucAusdauer
                    ctrlAusdauer.AusdauerDaten = CType(e.Node.Tag, AusdauerÜbung)
                    act_Übungs_ID = ctrlAusdauer.AusdauerDaten.ID
                    act_übungsart = "Ausdauer"
                    ctrl = ctrlAusdauer
                Else
                    If ctrlSonstige Is Nothing Then ctrlSonstige = New ucSonstige
                    ctrlSonstige.SonstigeDaten = CType(e.Node.Tag, SonstigeÜbung)
                    act_Übungs_ID = ctrlSonstige.SonstigeDaten.ID
                    act_übungsart = "Sonstige"
                    ctrl = ctrlSonstige
                End If
                RaiseEvent Übung_Gewechselt()
        End Select
        ' Clear removes the previous detail control without disposing it, so the cached controls
        ' can be shown again.
        TabPageTraining.Controls.Clear()
        ctrl.Dock = DockStyle.Fill
        TabPageTraining.Controls.Add(ctrl)
        MenüsAktualisieren()
    End Sub

    ''' <summary>
    ''' The menu items are enabled for what is chosen: a cycle, a day, a unit or an exercise.
    ''' </summary>
    Private Sub MenüsAktualisieren()
        ' -1 with no selection, 0 for the day, 1 for a unit and 2 for an exercise.
        Dim Ebene As Integer = If(trvTE.SelectedNode Is Nothing, -1, trvTE.SelectedNode.Level)
        NeuerTrRainingszyklusToolStripMenuItem.Enabled = True
        TrainingszyklusLöschenToolStripMenuItem.Enabled = currentZyklus IsNot Nothing
        TagToolStripMenuItem.Enabled = currentZyklus IsNot Nothing
        TrainingseinheitToolStripMenuItem.Enabled = current_Tag IsNot Nothing
        ÜbungToolStripMenuItem2.Enabled = Ebene >= 1
        VorhandenenZyklusKopierenToolStripMenuItem.Enabled = currentZyklus IsNot Nothing
        TagEinfügenToolStripMenuItem1.Enabled = currentZyklus IsNot Nothing
        TagLöschenToolStripMenuItem1.Enabled = current_Tag IsNot Nothing
        TrainingseinheitEinfügenToolStripMenuItem1.Enabled = current_Tag IsNot Nothing
        ' Units can only be deleted with a unit node selected, exercises only with an exercise
        ' node.
        TrainingseinheitLöschenToolStripMenuItem.Enabled = Ebene = 1
        ÜbungEinfügenToolStripMenuItem1.Enabled = Ebene >= 1
        ÜbungLöschenToolStripMenuItem1.Enabled = Ebene = 2
        ' The numbered items share Click handlers with the named items above and mirror their
        ' enabled states.
        ToolStripMenuItem2.Enabled = TagEinfügenToolStripMenuItem1.Enabled
        ToolStripMenuItem3.Enabled = TagLöschenToolStripMenuItem1.Enabled
        ToolStripMenuItem4.Enabled = TrainingseinheitEinfügenToolStripMenuItem1.Enabled
        ToolStripMenuItem5.Enabled = TrainingseinheitLöschenToolStripMenuItem.Enabled
        ToolStripMenuItem6.Enabled = ÜbungEinfügenToolStripMenuItem1.Enabled
        ToolStripMenuItem7.Enabled = ÜbungLöschenToolStripMenuItem1.Enabled
    End Sub

    ''' <summary>
    ''' A saved day is read back with its cycle, since the mean-value fill may change other days.
    ''' </summary>
    Private Sub ctrlTrainingsdaten_Datenspeichern() Handles ctrlTrainingsdaten.Datenspeichern
        ' The whole view is reloaded because the save may also change other days.
        clsHelper.SpeichereTrainingstag(current_Tag)
        NeuLaden()
    End Sub

    Private Sub ctrlTE_Datenspeichern() Handles ctrlTE.Datenspeichern
        clsHelper.SpeichereTE(ctrlTE.TEDaten)
        ' Only the node text is refreshed; the tree is not rebuilt, so a changed order shows only
        ' after the next reload.
        currentnode.Text = Knotentext(currentnode.Tag)
    End Sub

    Private Sub ctrlKraft_Datenspeichern() Handles ctrlKraft.Datenspeichern
        clsHelper.SpeichereKraftÜbung(ctrlKraft.KraftDaten)
        currentnode.Text = Knotentext(currentnode.Tag)
    End Sub

    Private Sub ctrlAusdauer_Datenspeichern() Handles ctrlAusdauer.Datenspeichern
        clsHelper.SpeichereAusdauerÜbung(ctrlAusdauer.AusdauerDaten)
        currentnode.Text = Knotentext(currentnode.Tag)
    End Sub

    Private Sub ctrlSonstige_Datenspeichern() Handles ctrlSonstige.Datenspeichern
        clsHelper.SpeichereSonstigeÜbung(ctrlSonstige.SonstigeDaten)
        currentnode.Text = Knotentext(currentnode.Tag)
    End Sub
#End Region

#Region "Menüs"
    Private Sub ucTraining_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The tree's right-click menu is the context strip with the numbered items.
        trvTE.ContextMenuStrip = CMenuStrip1
        ' The signature image is shown only when a file is set and it exists.
        If My.Settings.Unterschriftdatei <> "" AndAlso My.Computer.FileSystem.FileExists(My.Settings.Unterschriftdatei) Then
            picUnter.ImageLocation = My.Settings.Unterschriftdatei
        End If
    End Sub

    Private Sub NeuerTrRainingszyklusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeuerTrRainingszyklusToolStripMenuItem.Click
        Using frm As New frmNeuerZyklus
            frm.Trainingszyklen = Trainingszyklen
            frm.Dataset = _daten
            frm.DatasetVorlagen = _datenVorlagen
            ' Saved only on OK, but NeuLaden runs in any case, so cancelling the dialog also
            ' reloads the view.
            If frm.ShowDialog() = DialogResult.OK Then clsHelper.SaveData()
        End Using
        NeuLaden()
    End Sub

    Private Sub VorhandenenZyklusKopierenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VorhandenenZyklusKopierenToolStripMenuItem.Click
        Using frm As New frmZyklusvonVorlage
            frm.Daten = _daten
            frm.DatenVorlagen = _datenVorlagen
            If frm.ShowDialog() = DialogResult.OK Then clsHelper.SaveData()
        End Using
        NeuLaden()
    End Sub

    ''' <summary>
    ''' The data set's cascade removes the cycle's days, units and exercises with it.
    ''' </summary>
    Private Sub TrainingszyklusLöschenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrainingszyklusLöschenToolStripMenuItem.Click
        ' The menu item is enabled only with a cycle shown, so currentZyklus is set here.
        If MessageBox.Show("Wollen Sie den Trainingszyklus '" & currentZyklus.Zyklusname & "' mit allen Tagen löschen?", "Löschen", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = DialogResult.OK Then
            LöscheZyklus()
        End If
    End Sub

    Private Sub LöscheZyklus()
        ' The typed lookup returns Nothing for an unknown ID, and Delete then fails, so
        ' act_Zyklus_ID must name an existing row.
        _daten.tbl_Zyklen.FindByZyklus_ID(act_Zyklus_ID).Delete()
        _daten.AcceptChanges()
        clsHelper.SaveData()
        ' LadeZyklen instead of NeuLaden, since the deleted cycle cannot be restored; the first
        ' remaining cycle is shown.
        LadeZyklen()
    End Sub

    Private Sub TagEinfügen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TagEinfügenToolStripMenuItem1.Click, ToolStripMenuItem2.Click
        Using frm As New frmTag
            frm.Daten = _daten
            frm.DatenVorlagen = _datenVorlagen
            frm.Tag_ID = act_Tag_ID
            frm.Zyklus_ID = act_Zyklus_ID
            frm.Trainingszyklen = Trainingszyklen
            ' New days default to the shown day's date, or to today when no day is shown.
            frm.EinfügeDatum = If(current_Tag Is Nothing, Date.Today, current_Tag.Datum)
            If frm.ShowDialog() = DialogResult.OK Then clsHelper.SaveData()
        End Using
        NeuLaden()
    End Sub

    Private Sub TagLöschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TagLöschenToolStripMenuItem1.Click, ToolStripMenuItem3.Click
        If MessageBox.Show("Wollen Sie den Tag " & lblAktuellerTag.Text & " löschen?", "Löschen", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = DialogResult.OK Then
            clsHelper.LöscheTag(act_Tag_ID)
            NeuLaden()
        End If
    End Sub

    Private Sub TrainingseinheitEinfügen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrainingseinheitEinfügenToolStripMenuItem1.Click, ToolStripMenuItem4.Click
        Using frm As New frmTEEinfügen
            frm.Daten = _daten
            frm.DatenVorlagen = _datenVorlagen
            frm.Tag_ID = act_Tag_ID
            ' The view is reloaded only when the dialog ends with OK.
            If frm.ShowDialog() = DialogResult.OK Then NeuLaden()
        End Using
    End Sub

    Private Sub TrainingseinheitLöschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrainingseinheitLöschenToolStripMenuItem.Click, ToolStripMenuItem5.Click
        If MessageBox.Show(My.Resources.Meldung_Lösche_trainingseinheit, "Löschen", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = DialogResult.OK Then
            clsHelper.LöscheTrainingseinheit(act_TE_ID)
            NeuLaden()
        End If
    End Sub

    ''' <summary>
    ''' A new exercise goes in after the unit's last one, at the next free position.
    ''' </summary>
    Private Sub ÜbungEinfügen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÜbungEinfügenToolStripMenuItem1.Click, ToolStripMenuItem6.Click
        ' The menu is enabled only at level 1 or 2, so teNode is always the unit: the selected
        ' unit, or the parent of the selected exercise.
        Dim teNode As TreeNode = If(currentnode.Level = 2, currentnode.Parent, currentnode)
        Using frm As New frmÜbungEinfügen
            frm.Daten = _daten
            frm.DatenVorlagen = _datenVorlagen
            frm.Trainingseinheit_ID = act_TE_ID
            frm.Zyklus_ID = act_Zyklus_ID
            ' Highest pos plus one, not the count, so gaps are kept. Example: pos 0, 2 and 3 give
            ' 1, 3 and 4, so 4; an empty unit gives the DefaultIfEmpty value 0.
            frm.Übungsposition = teNode.Nodes.Cast(Of TreeNode)().Select(Function(n) CType(n.Tag, BaseÜbung).pos + 1).DefaultIfEmpty(0).Max()
            If frm.ShowDialog() = DialogResult.OK Then NeuLaden()
        End Using
    End Sub

    Private Sub ÜbungLöschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÜbungLöschenToolStripMenuItem1.Click, ToolStripMenuItem7.Click
        If MessageBox.Show("Wollen Sie die Übung " & currentnode.Text & " löschen?", "Löschen", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = DialogResult.OK Then
            LöscheÜbung()
        End If
    End Sub

    Private Sub LöscheÜbung()
        ' Matched exactly; any other value deletes nothing, though the view is still reloaded.
        Select Case act_übungsart
            Case "Kraft"
                clsHelper.LöscheKraftÜbung(act_Übungs_ID)
            Case "Kraftausdauer"
                clsHelper.LöscheKraftausdauerÜbung(act_Übungs_ID)
            Case "Ausdauer"
                clsHelper.LöscheAusdauerÜbung(act_Übungs_ID)
            Case "Sonstige"
                clsHelper.LöscheSonstigeÜbung(act_Übungs_ID)
        End Select
        NeuLaden()
    End Sub

    ''' <summary>
    ''' A hit on a day carries -1 as its cycle; the day is then looked up by its date.
    ''' </summary>
    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        ' Uses the form's default instance, so the search dialog keeps its state between calls.
        frmSuche.Übungsdaten = _daten
        If frmSuche.ShowDialog() = DialogResult.OK Then
            GeheZu(frmSuche.GesuchterZyklus, frmSuche.GesuchterTag)
        End If
    End Sub

    Private Sub GeheZu(ByVal Zyklus_ID As Integer, ByVal Datum As Date)
        ' A real ID matches its cycle; -1 matches the first cycle with a day on that date. If
        ' nothing matches, the view stays as it was.
        Dim z As Zyklus = Trainingszyklen.FirstOrDefault(Function(x) x.Zyklus_ID = Zyklus_ID OrElse (Zyklus_ID = -1 AndAlso x.Tage.Any(Function(t) t.Datum.Date = Datum.Date)))
        If z Is Nothing Then Exit Sub
        ZyklenBindingSource.Position = Trainingszyklen.IndexOf(z)
        ZeigeZyklus(z)
        ' With a real cycle ID, the cycle's active day is shown instead of the searched date.
        If Zyklus_ID = -1 Then ZeigeTag(SucheTag(Datum))
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        frmAusdruck.Daten = _daten
        ' The print dialog starts at the shown day; with no day, its start date is left unchanged.
        If current_Tag IsNot Nothing Then frmAusdruck.dtVon.Value = current_Tag.Datum
        frmAusdruck.ShowDialog()
    End Sub
#End Region

#Region "Ernährung, Supplemente, Mental und Tagebuch"
    Private ReadOnly Property Tagebuchdatei() As String
        Get
            ' The diary lives in a fixed folder under the user's Documents folder.
            Return Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Peak-Log\Tagebuch.rtf"
        End Get
    End Property

    ''' <summary>
    ''' Fills the nutrition and supplement tabs for the shown day.
    ''' </summary>
    Private Sub LadeTagesdaten()
        ' The nutrition row of the shown day is bound to the tab's fields; IsDirty on it decides
        ' whether leaving the tab saves.
        Datenreihe = clsHelper.GetErnährungreiheProTag(act_Tag_ID)
        ErnährungDatenBindingSource.DataSource = Datenreihe
        LadeSupplemente()
        ' The save buttons are enabled here, once a day's data are loaded.
        btnErnaehrungSpeichern.Enabled = True
        btnSpeichernBemerk_Supp.Enabled = True
        btnErfolgsjounalSpeichern.Enabled = True
    End Sub

    Private Sub ErnährungSpeichern()
        ' Leaving the field writes the typed value; the binding keeps refreshing the computed fields.
        btnErnaehrungSpeichern.Focus()
        clsHelper.SpeichereErnährungsDaten(Datenreihe)
        ' Reset so leaving the tab does not save the same data a second time.
        Datenreihe.IsDirty = False
    End Sub

    Private Sub btnErnaehrungSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnErnaehrungSpeichern.Click
        ErnährungSpeichern()
    End Sub

    Private Sub Ernaehrung_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Eiweiß_g_istTextBox.KeyDown, Eiweiß_g_kg_IstTextBox1.KeyDown, Ernährung_kcal_IstTextBox.KeyDown, Fett_g_istTextBox.KeyDown, Kategorie_istComboBox1.KeyDown, Kohlenhydrate_g_IstTextBox1.KeyDown, BemerkungTextBox1.KeyDown
        ' ModifierKeys must equal Control exactly, so Ctrl+S saves but Ctrl+Shift+S does not.
        If Control.ModifierKeys = Keys.Control And e.KeyCode = Keys.S Then ErnährungSpeichern()
    End Sub

    Private Sub TabPageErnaehrung_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TabPageErnaehrung.Validating
        ' Leaving the tab with unsaved changes saves them.
        If Datenreihe IsNot Nothing AndAlso Datenreihe.IsDirty Then ErnährungSpeichern()
    End Sub

    ''' <summary>
    ''' Fat is what remains of the day's kcal after protein and carbohydrates; below zero the
    ''' tab asks to adjust the macronutrients.
    ''' </summary>
    Private Sub Fett_g_istTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fett_g_istTextBox.TextChanged
        lblError.Visible = Datenreihe IsNot Nothing AndAlso Datenreihe.Fett_g_ist < 0
    End Sub

    Private Sub LadeSupplemente()
        ' Target and actual supplements are fetched and listed separately.
        SupplementReihe = clsHelper.HoleSupplemente(act_Tag_ID)
        SupplementReihe_ist = clsHelper.HoleSupplemente_ist(act_Tag_ID)
        FülleSupplementliste(lsvSupplemente_soll, SupplementReihe)
        FülleSupplementliste(lsvSupplemente_ist, SupplementReihe_ist)
        ' Delete stays off until an entry in the actual list is selected.
        btnLöscheSupplement.Enabled = False
        btnSupplementHinzufügen.Enabled = True
    End Sub

    Private Sub FülleSupplementliste(ByVal lsv As ListView, ByVal reihe As SupplementReihe)
        lsv.Items.Clear()
        For Each s As Supplemente In reihe
            Dim item As ListViewItem = lsv.Items.Add(s.Produktname)
            ' CStr uses the current culture, so the amount is shown in the local number format.
            item.SubItems.Add(CStr(s.Menge))
            item.SubItems.Add(s.Einheit)
            ' The item's Tag holds the supplement ID that the delete handler uses.
            item.Tag = s.Supplement_ID
        Next
    End Sub

    Private Sub cboSupplemente_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSupplemente.SelectedIndexChanged
        If TypeOf cboSupplemente.SelectedItem Is DataRowView Then
            ' The unit comes from the template row of the chosen supplement and is stored with the
            ' new entry.
            lblSuppEinheit.Text = CType(cboSupplemente.SelectedItem, DataRowView)("Einheit").ToString
        End If
    End Sub

    Private Sub btnSupplementHinzufügen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSupplementHinzufügen.Click
        ' Nothing happens without a numeric amount, a chosen supplement and a shown day.
        If IsNumeric(txtSuppMenge.Text) AndAlso cboSupplemente.SelectedIndex >= 0 AndAlso current_Tag IsNot Nothing Then
            Dim s As New Supplemente
            s.Tag_ID = act_Tag_ID
            s.Produktname = cboSupplemente.Text
            s.Einheit = lblSuppEinheit.Text
            Try
                ' A failed conversion is reported, and the entry is not saved.
                s.Menge = CSng(txtSuppMenge.Text)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Datenfehler", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End Try
            clsHelper.SpeichereSupplement(s)
            ' The lists are reloaded from the data, so the new entry appears with its stored ID.
            txtSuppMenge.Text = ""
            LadeSupplemente()
        End If
    End Sub

    Private Sub lsvSupplemente_ist_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lsvSupplemente_ist.SelectedIndexChanged
        btnLöscheSupplement.Enabled = lsvSupplemente_ist.SelectedItems.Count > 0
    End Sub

    Private Sub btnLöscheSupplement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLöscheSupplement.Click
        If lsvSupplemente_ist.SelectedItems.Count > 0 Then
            ' Only the first selected entry is deleted.
            clsHelper.LöscheSupplement(CInt(lsvSupplemente_ist.SelectedItems(0).Tag))
            LadeSupplemente()
        End If
    End Sub

    ''' <summary>
    ''' The supplement remark and the success journal are fields of the day, bound through
    ''' TageBindingSource.
    ''' </summary>
    Private Sub TagSpeichern(ByVal btn As Button)
        If current_Tag Is Nothing Then Exit Sub
        ' Focusing the button ends editing in the active field so its binding writes the value;
        ' EndEdit then commits the pending edit to current_Tag before it is saved.
        btn.Focus()
        TageBindingSource.EndEdit()
        clsHelper.SpeichereTrainingstag(current_Tag)
    End Sub

    Private Sub btnSpeichernBemerk_Supp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpeichernBemerk_Supp.Click
        TagSpeichern(btnSpeichernBemerk_Supp)
    End Sub

    Private Sub btnErfolgsjounalSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnErfolgsjounalSpeichern.Click
        TagSpeichern(btnErfolgsjounalSpeichern)
    End Sub

    Private Sub Mental_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnErfolgsjounalSpeichern.KeyDown, Allgemeine_VerfassungNumericUpDown.KeyDown, SchlafqualitätNumericUpDown.KeyDown, EntspannungTextBox.KeyDown, NachtruheTextBox.KeyDown, BemerkungTextBox.KeyDown, Feld1TextBox.KeyDown, Feld2TextBox.KeyDown, Feld3TextBox.KeyDown, Feld4TextBox.KeyDown, Feld5TextBox.KeyDown
        ' The same Ctrl+S rule as in the nutrition tab, here saving the day's mental data.
        If Control.ModifierKeys = Keys.Control And e.KeyCode = Keys.S Then TagSpeichern(btnErfolgsjounalSpeichern)
    End Sub

    Private Sub LadeTagebuch()
        ' Without a file, the box keeps its current text.
        If My.Computer.FileSystem.FileExists(Tagebuchdatei) Then RichTextBox1.LoadFile(Tagebuchdatei)
        ' Reset after loading so the loaded text counts as unchanged.
        Tagebuchgeaendert = False
    End Sub

    Private Sub TagebuchSpeichern()
        If Tagebuchgeaendert Then
            ' Written only when something changed, and the flag is cleared afterwards.
            RichTextBox1.SaveFile(Tagebuchdatei)
            Tagebuchgeaendert = False
        End If
    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged
        Tagebuchgeaendert = True
    End Sub

    Private Sub btnTagebuchSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTagebuchSpeichern.Click
        TagebuchSpeichern()
    End Sub

    ''' <summary>
    ''' Ctrl+S on these controls, including the active-day button, saves the diary.
    ''' </summary>
    Private Sub Tagebuch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnTagebuchSpeichern.KeyDown, RichTextBox1.KeyDown, btnaktiverTag.KeyDown
        If Control.ModifierKeys = Keys.Control And e.KeyCode = Keys.S Then TagebuchSpeichern()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Saved first so the external program opens the current text.
        TagebuchSpeichern()
        Try
            ' Opening the file path starts the program associated with RTF files; any failure is
            ' reported as a missing RTF program.
            Process.Start(Tagebuchdatei)
        Catch ex As Exception
            MessageBox.Show("Das Tagebuch konnte nicht geöffnet werden." + vbCrLf + " Kontrollieren Sie ob ein Programm für RTF-Dateien installiert ist!", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub
#End Region

End Class
