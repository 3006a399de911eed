' Builds and shows printable reports for a date range chosen on the form, inside a panel. The
' caller sets Daten before the form loads, because Load passes that dataset to a ReportHelper
' along with a fresh dsVorlagen. Button1 picks a print routine from the combo text. Each routine
' asks the helper for a filled dsPrint and, if its main table has rows, creates a ReportViewer in
' pnlReport. It then loads an .rdlc file from the reports folder, binds named data sources and
' sets parameters before rendering.
Imports Microsoft.Reporting.WinForms
Public Class frmAusdruck

    ''' <summary>
    ''' Created once in Load and reused by every print routine, so it exists only after the form has
    ''' loaded.
    ''' </summary>
    Dim clsReportHelper As Peak_Log.ReportHelper
    Private _data As Peak_Log.dsData
    Private _trainingstage As Trainingstage
    ''' <summary>
    ''' Must be assigned before the form is shown, since Load hands this dataset to the ReportHelper
    ''' constructor.
    ''' </summary>
    Public WriteOnly Property Daten() As Peak_Log.dsData
        Set(value As Peak_Log.dsData)
            _data = value
        End Set
    End Property
    Public WriteOnly Property Tage() As Trainingstage
        Set(value As Trainingstage)
            _trainingstage = value
        End Set
    End Property
    Private Sub frmAusdruck_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim Data As New dsVorlagen
        clsReportHelper = New ReportHelper(_data, Data)
        ' Setting SelectedIndex to -1 also raises SelectedIndexChanged, which enables dtBis; the
        ' Text assignment then shows a prompt with no item selected.
        Me.pnlReport.Controls.Clear()
        Me.cboAuswahl.SelectedIndex = -1
        Me.cboAuswahl.Text = "Bitte Ausdruck wählen ..."
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Disposing a child control removes it from pnlReport.Controls, which shifts the later
        ' indices, so the loop walks backwards to reach every viewer a previous click created.
        For i As Integer = Me.pnlReport.Controls.Count - 1 To 0 Step -1
            Me.pnlReport.Controls(i).Dispose()
        Next
        Me.pnlReport.Controls.Clear()
        ' Compares the selected item's text, so each Case label must match the combo item exactly,
        ' character for character. With nothing selected, no case matches and the panel just stays
        ' empty.
        Select Case cboAuswahl.SelectedItem
            Case "Periodisierung"
                Call PeriodeDrucken()
            Case "Übersichtsjounal"
                Call UebersichtDrucken()
            Case "Wochenplan"
                Call WochenplanDrucken()
            Case "Ernährungsplan"
                Call ErnaehrungsplanDrucken()
            Case "Tagesplan"
                Call TagesplanDrucken()
        End Select
    End Sub

    ''' <summary>
    ''' The local _data hides the form's field of the same name; here it holds the dsPrint the
    ''' helper returns for the dtVon–dtBis range.
    ''' </summary>
    Private Sub PeriodeDrucken()
        Dim _data As dsPrint
        Dim rpt As LocalReport
        _data = clsReportHelper.DruckePeriodisierung(dtVon.Value, dtBis.Value)
        ' The viewer is created only when the period table has rows; otherwise the user gets an
        ' information box and the panel stays empty.
        If _data.tbl_Peridoden.Rows.Count > 0 Then
            Dim reportView As New Microsoft.Reporting.WinForms.ReportViewer
            reportView.ShowExportButton = True
            reportView.Parent = Me.pnlReport
            reportView.Dock = DockStyle.Fill
            'Parameter festlegen
            Dim par(1) As ReportParameter
            par(0) = New ReportParameter("NameSportler", My.Settings.Vorname & " " & My.Settings.Nachname)
            ' CheckState converts to Boolean by its numeric value: Unchecked (0) gives "False",
            ' while Checked (1) and Indeterminate (2) both give "True".
            par(1) = New ReportParameter("FillBackground", CStr(CBool(cboSchatten.CheckState)))
            rpt = reportView.LocalReport
            ' The report is read from a reports folder beside the executable. If it is missing,
            ' the method returns with the empty viewer already docked in the panel.
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\reports\Periodisierung.rdlc") Then
                rpt.ReportPath = Application.StartupPath & "\reports\Periodisierung.rdlc"
            Else
                MessageBox.Show("Bericht nicht gefunden!", "Dateifehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
            Dim Daten As ReportDataSource
            ' The first argument must equal the dataset name used inside Periodisierung.rdlc, or
            ' the report cannot find its data.
            Daten = New ReportDataSource("Daten_Periodisierung", _data.tbl_Peridoden)
            rpt.DataSources.Add(Daten)
            rpt.EnableHyperlinks = True
            reportView.LocalReport.SetParameters(par)
            reportView.RefreshReport()
        Else
            MessageBox.Show("Keine Daten zu diesem Datum gefunden!", "Keine Daten", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub UebersichtDrucken()
        Dim _data As dsPrint
        Dim rpt As LocalReport
        ' Works like PeriodeDrucken but binds the overview journal table and fits the page to the
        ' viewer width.
        _data = clsReportHelper.DruckeUebersichtsjournal(dtVon.Value, dtBis.Value)
        If _data.tbl_Uebersichtsjournal.Rows.Count > 0 Then
            Dim reportView As New Microsoft.Reporting.WinForms.ReportViewer
            reportView.ShowExportButton = True
            reportView.Parent = Me.pnlReport
            reportView.Dock = DockStyle.Fill
            'Parameter festlegen
            Dim par(1) As ReportParameter
            par(0) = New ReportParameter("NameSportler", My.Settings.Vorname & " " & My.Settings.Nachname)
            par(1) = New ReportParameter("FillBackground", CStr(CBool(cboSchatten.CheckState)))
            rpt = reportView.LocalReport
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\reports\Uebersicht.rdlc") Then
                rpt.ReportPath = Application.StartupPath & "\reports\Uebersicht.rdlc"
            Else
                MessageBox.Show("Bericht nicht gefunden!", "Dateifehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
            Dim Daten As ReportDataSource
            Daten = New ReportDataSource("Daten_Uebersichtsjournal", _data.tbl_Uebersichtsjournal)
            rpt.DataSources.Add(Daten)
            rpt.EnableHyperlinks = True
            reportView.ZoomMode = ZoomMode.PageWidth
            reportView.LocalReport.SetParameters(par)
            reportView.RefreshReport()
        Else
            MessageBox.Show("Keine Daten zu diesem Datum gefunden!", "Keine Daten", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub WochenplanDrucken()
        Dim _data As dsPrint
        Dim rpt As LocalReport
        ' Besides the week table, a second source bound as "tbl_Bemerkungen" feeds notes to
        ' Wochenplan.rdlc; both are added before rendering.
        _data = clsReportHelper.DruckeWochenplan(dtVon.Value, dtBis.Value)
        If _data.tbl_Wochenplan.Rows.Count > 0 Then
            Dim reportView As New Microsoft.Reporting.WinForms.ReportViewer
            reportView.ShowExportButton = True
            reportView.Parent = Me.pnlReport
            reportView.Dock = DockStyle.Fill
            reportView.ShowExportButton = True
            'Parameter festlegen
            Dim par(1) As ReportParameter
            par(0) = New ReportParameter("NameSportler", My.Settings.Vorname & " " & My.Settings.Nachname)
            par(1) = New ReportParameter("FillBackground", CStr(CBool(cboSchatten.CheckState)))

            rpt = reportView.LocalReport
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\reports\Wochenplan.rdlc") Then
                rpt.ReportPath = Application.StartupPath & "\reports\Wochenplan.rdlc"
            Else
                MessageBox.Show("Bericht nicht gefunden!", "Dateifehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
            Dim Daten As ReportDataSource
            Daten = New ReportDataSource("Daten_Wochenplan", _data.tbl_Wochenplan)
            Dim dsNotiz As ReportDataSource
            dsNotiz = New ReportDataSource("tbl_Bemerkungen", _data.tbl_Bemerkung)
            rpt.DataSources.Add(Daten)
            rpt.DataSources.Add(dsNotiz)
            rpt.EnableHyperlinks = True

            reportView.ZoomMode = ZoomMode.PageWidth
            reportView.LocalReport.SetParameters(par)
            reportView.RefreshReport()
        Else
            MessageBox.Show("Keine Daten zu diesem Datum gefunden!", "Keine Daten", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    ''' <summary>
    ''' Uses only dtVon, so the day plan covers a single day regardless of dtBis.
    ''' </summary>
    Private Sub TagesplanDrucken()
        Dim _data As dsPrint
        Dim rpt As LocalReport
        _data = clsReportHelper.DruckeTagesplan(dtVon.Value)
        ' Existence is judged by the training-unit table alone; an empty exercises or notes table
        ' still lets the report render.
        If _data.tbl_Trainingseinheit.Rows.Count > 0 Then
            Dim reportView As New Microsoft.Reporting.WinForms.ReportViewer
            reportView.ShowExportButton = True
            reportView.Parent = Me.pnlReport
            reportView.Dock = DockStyle.Fill
            'Parameter festlegen
            Dim par(2) As ReportParameter
            par(0) = New ReportParameter("NameSportler", My.Settings.Vorname & " " & My.Settings.Nachname)
            par(1) = New ReportParameter("FillBackground", CStr(CBool(cboSchatten.CheckState)))
            ' Combines the short weekday with the culture's short date. Because the short weekday
            ' already ends in a space, a Monday yields "Mo  - " followed by the date.
            par(2) = New ReportParameter("Tagesdatum", Me.HoleWochentag(dtVon.Value, True) & " - " & dtVon.Value.ToShortDateString)

            rpt = reportView.LocalReport
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\reports\Tagesplan.rdlc") Then
                rpt.ReportPath = Application.StartupPath & "\reports\Tagesplan.rdlc"
            Else
                MessageBox.Show("Bericht nicht gefunden!", "Dateifehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
            Dim Einheit As ReportDataSource
            Dim Uebung As ReportDataSource
            Einheit = New ReportDataSource("Trainingseinheiten", _data.tbl_Trainingseinheit)
            rpt.DataSources.Add(Einheit)
            ' Three sources are bound: training units, exercises and notes. Each name must match a
            ' dataset in Tagesplan.rdlc.
            Uebung = New ReportDataSource("Übungen", _data.Übungen)
            rpt.DataSources.Add(Uebung)

            Dim dsNotiz As ReportDataSource
            dsNotiz = New ReportDataSource("tbl_Bemerkungen", _data.tbl_Bemerkung)
            rpt.DataSources.Add(dsNotiz)
            rpt.EnableHyperlinks = True

            reportView.LocalReport.SetParameters(par)
            reportView.ZoomMode = ZoomMode.PageWidth
            reportView.RefreshReport()
        Else
            MessageBox.Show("Keine Daten zu diesem Datum gefunden!", "Keine Daten", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub ErnaehrungsplanDrucken()
        Dim _data As dsPrint
        Dim rpt As LocalReport
        ' Same flow as the other range reports; the nutrition table decides whether anything is
        ' shown.
        _data = clsReportHelper.DruckeErnaehrungsplan(dtVon.Value, dtBis.Value)
        If _data.tbl_Ernähungsplan.Rows.Count > 0 Then
            Dim reportView As New Microsoft.Reporting.WinForms.ReportViewer
            reportView.ShowExportButton = True
            reportView.Parent = Me.pnlReport
            reportView.Dock = DockStyle.Fill
            'Parameter festlegen
            Dim par(1) As ReportParameter
            par(0) = New ReportParameter("NameSportler", My.Settings.Vorname & " " & My.Settings.Nachname)
            par(1) = New ReportParameter("FillBackground", CStr(CBool(cboSchatten.CheckState)))
            rpt = reportView.LocalReport
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\reports\Ernaehrungsplan.rdlc") Then
                rpt.ReportPath = Application.StartupPath & "\reports\Ernaehrungsplan.rdlc"
            Else
                MessageBox.Show("Bericht nicht gefunden!", "Dateifehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
            Dim Daten As ReportDataSource
            Daten = New ReportDataSource("Daten_Ernaehrungsplan", _data.tbl_Ernähungsplan)
            rpt.DataSources.Add(Daten)
            rpt.EnableHyperlinks = True
            reportView.LocalReport.SetParameters(par)
            reportView.ZoomMode = ZoomMode.PageWidth
            reportView.RefreshReport()
        Else
            MessageBox.Show("Keine Daten zu diesem Datum gefunden!", "Keine Daten", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub cboAuswahl_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboAuswahl.SelectedIndexChanged
        ' For combo indices 1 and 2, the end date picker is disabled; every other index, including
        ' -1 after Load, enables it.
        If cboAuswahl.SelectedIndex = 1 Or cboAuswahl.SelectedIndex = 2 Then 'Wochenplan
            Me.dtBis.Enabled = False
        Else
            Me.dtBis.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Maps a date's DayOfWeek to a German weekday name. With kurz True it returns a two-letter
    ''' abbreviation plus a trailing space, for example "Mi "; with kurz False it returns the full
    ''' name, for example "Mittwoch".
    ''' </summary>
    Function HoleWochentag(ByVal Datum As DateTime, ByVal kurz As Boolean) As String
        Dim Tag As String = ""
        ' All seven DayOfWeek values are covered, so the empty default for Tag is replaced for
        ' every valid date.
        Select Case Datum.DayOfWeek
            Case DayOfWeek.Monday
                If kurz Then Tag = "Mo " Else Tag = "Montag"
            Case DayOfWeek.Tuesday
                If kurz Then Tag = "Di " Else Tag = "Dienstag"
            Case DayOfWeek.Wednesday
                If kurz Then Tag = "Mi " Else Tag = "Mittwoch"
            Case DayOfWeek.Thursday
                If kurz Then Tag = "Do " Else Tag = "Donnerstag"
            Case DayOfWeek.Friday
                If kurz Then Tag = "Fr " Else Tag = "Freitag"
            Case DayOfWeek.Saturday
                If kurz Then Tag = "Sa " Else Tag = "Samstag"
            Case DayOfWeek.Sunday
                If kurz Then Tag = "So " Else Tag = "Sonntag"
        End Select
        Return Tag
    End Function

End Class
