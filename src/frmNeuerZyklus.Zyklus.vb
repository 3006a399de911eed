' Creates a new training cycle from the dialog and fills the shared dataset with its rows. The
' caller sets the cycle collection and both datasets through the properties before showing the
' form, because Load and the create button read them. Load keeps pages 2 to 4 disabled. The create
' button validates the input, checks for date overlaps, then adds one cycle row plus one day row
' and one nutrition row per day. Closing without OK rolls every pending dataset change back.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms

Partial Public Class frmNeuerZyklus
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gives the caller access to the cycle collection kept in the form's field.
    ''' </summary>
    Public Property Trainingszyklen() As Zyklen
        Get
            Return _clsZyklen
        End Get
        Set(ByVal value As Zyklen)
            _clsZyklen = value
        End Set
    End Property

    ''' <summary>
    ''' Must be assigned before the form loads, since Load builds the helper from it and every
    ''' created row goes into its tables.
    ''' </summary>
    Public Property Dataset() As dsData
        Get
            Return _daten
        End Get
        Set(ByVal value As dsData)
            _daten = value
        End Set
    End Property

    ''' <summary>
    ''' Supplies the template data; Load binds the nutrition categories from it, so it must be set
    ''' first.
    ''' </summary>
    Public Property DatasetVorlagen() As dsVorlagen
        Get
            Return _datenVorlagen
        End Get
        Set(ByVal value As dsVorlagen)
            _datenVorlagen = value
        End Set
    End Property

    Private Sub frmNeuerZyklus_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Wenn OK nicht geklickt wurde, Änderungen verwerfen
        If Me.DialogResult <> DialogResult.OK Then
            ' RejectChanges undoes every uncommitted change in the whole dataset, including rows
            ' the create button added and any other unsaved edits made before the dialog opened.
            _daten.RejectChanges()
        End If
    End Sub

    Private Sub frmNeuerZyklus_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The helper is built from both datasets, so a dataset property left unset reaches it as
        ' Nothing.
        clsHelper = New Helper(_daten, _datenVorlagen)
        ErnährungsKatBindingSource.DataSource = _datenVorlagen.ErnährungsKat

        ' Pages 2 to 4 start disabled, each with the same hint shown in its label.
        Call EnablePage2(False)
        lblInfoPage2.Enabled = True
        lblInfoPage2.Text = "Bitte füllen Sie das erste Formular fertig aus."
        Call EnablePage3(False)
        lblInfoPage3.Enabled = True
        lblInfoPage3.Text = "Bitte füllen Sie das erste Formular fertig aus."
        Call EnablePage4(False)
        lblInfoPage4.Enabled = True
        lblInfoPage4.Text = "Bitte füllen Sie das erste Formular fertig aus."

    End Sub

    Private Sub btnZyklusAnlegen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZyklusAnlegen.Click
        If txtGewicht.Text <> "" And txtZykusname.Text <> "" Then
            ' Each error provider text comes from a TextChanged handler or CheckAnzahlTageWH; an
            ' empty string means that field passed.
            If ErrorProvider3.GetError(txtGewicht) = "" And ErrorProvider2.GetError(numWiederholungen) = "" And ErrorProvider4.GetError(txtZykusname) = "" Then
                If CheckAnzahlTageWH() = True Then
                    Dim datum As Date = dtStart.Value
                    Dim anzahlTage As Integer = CInt(numAnzahl.Value)
                    Dim row As DataRow

                    ' Checks the whole repeated span, for example 7 days times 4 repetitions gives
                    ' 28 days from the start date.
                    If CheckDatum(datum, CInt(anzahlTage * numWiederholungen.Value)) = True Then
                        ' Tabelle Zyklen füllen - mit Rückgabewert
                        row = _daten.tbl_Zyklen.NewRow
                        row("Zyklusname") = txtZykusname.Text.ToString
                        row("Gewicht") = CDec(txtGewicht.Text)
                        Gewicht_Sportler = CDec(txtGewicht.Text)
                        If txtBemerkung.TextLength > 200 Then
                            ' Remove keeps the first 200 characters, so 250 characters lose the
                            ' last 50; the textbox is updated to show what was stored.
                            row("Bemerkung") = txtBemerkung.Text.Remove(200, txtBemerkung.TextLength - 200)
                            txtBemerkung.Text = CStr(row("Bemerkung"))
                        Else
                            row("Bemerkung") = txtBemerkung.Text
                        End If
                        'anschließend neue ID ermitteln
                        actZyklusID = CInt(row("Zyklus_ID"))
                        ' The ID was read from the row before it was added, and each day row below
                        ' copies that value as its Zyklus_ID.
                        _daten.tbl_Zyklen.Rows.Add(row)
                        'Gesamtzeit ausgehend vom Startdatum in Tagen ausrechnen
                        For j As Integer = 0 To anzahlTage - 1
                            'für jeden Tag eine Datenzeile anlegen
                            row = _daten.tbl_Tage.NewRow
                            ' Day 0 is the start date itself. The date is stored as text, which
                            ' CheckDatum later parses back with CDate.
                            row("Datum") = DateAdd(DateInterval.Day, j, datum).ToString("dd.MM.yyyy")
                            ' Every new day gets the start time from the resources, and both
                            ' ratings below start at 1.
                            row("Uhrzeit_d_Messung") = CDate(My.Resources.Default_Startzeit)
                            row("Zyklus_ID") = actZyklusID
                            row("Schlafqualität") = 1
                            row("Allgemeine_Verfassung") = 1
                            _daten.tbl_Tage.Rows.Add(row)
                            'Ernährungsfeld anlegen!
                            Call Ernährung_row_anlegen(CInt(row("Tag_ID")))
                        Next
                        weiter = True

                        Call LoadTage()
                        ' Disabling the create button after success keeps the same cycle from
                        ' being added twice.
                        btnweiter.Enabled = True
                        btnZyklusAnlegen.Enabled = False
                    Else
                        MessageBox.Show("Im gewählten Zeitraum ist schon ein Zyklus angelegt!", "Fehler beim anlegen", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End If
            End If
        Else
            MessageBox.Show("Bitte Zyklusname und Gewicht angeben!", "Angaben fehlen!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub txtGewicht_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGewicht.TextChanged
        If Not IsNumeric(txtGewicht.Text) Then
            ErrorProvider3.SetError(txtGewicht, "Bitte einen numerischen Wert eingeben!")
        Else
            ErrorProvider3.SetError(txtGewicht, "")
            ' Accepts 30 to 250 inclusive: 29.5 or 251 sets the error, and only a value in range
            ' is copied into Gewicht.
            If CDec(txtGewicht.Text) > 250 Or CDec(txtGewicht.Text) < 30 Then
                ErrorProvider3.SetError(txtGewicht, "Bitte einen Wert zwischen 30 und 250kg eingeben!")
            Else
                ErrorProvider3.SetError(txtGewicht, "")
                Gewicht = CDec(txtGewicht.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The second check runs after the first and sets the provider again, so only the length limit
    ''' decides the final state: 41 characters show the message, 40 or fewer clear it.
    ''' </summary>
    Private Sub txtZykusname_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZykusname.TextChanged
        If txtZykusname.Text.Length > 0 Then
            ErrorProvider4.SetError(txtZykusname, "Bitte Zyklusname angeben!")
        Else
            ErrorProvider4.SetError(txtZykusname, "")
        End If

        If txtZykusname.Text.Length > 40 Then
            ErrorProvider4.SetError(txtZykusname, "Maximal 40 Zeichen zulässig!")
        Else
            ErrorProvider4.SetError(txtZykusname, "")
        End If
    End Sub

    Private Function CheckAnzahlTageWH() As Boolean
        Dim result As Boolean = False
        ' The product of days and repetitions may not exceed 365, so 30 times 12 (360) passes and
        ' 30 times 13 (390) fails.
        If numAnzahl.Value * numWiederholungen.Value > 365 Then
            ErrorProvider2.SetError(numWiederholungen, "Bitte die Anzahl der Wiederholungen verkleinern")
        Else
            ErrorProvider2.SetError(numWiederholungen, "")
            result = True
        End If
        Return result
    End Function

    ''' <summary>
    ''' Adds one supplement row that points at the given day ID.
    ''' </summary>
    Private Sub Supplemente_row_anlegen(ByVal tag_id As Integer)
        Dim row As DataRow

        row = _daten.tbl_Supplemente.NewRow
        row("Tag_ID") = tag_id
        _daten.tbl_Supplemente.Rows.Add(row)
    End Sub

    Private Function CheckDatum(ByVal datum As Date, ByVal anzahlTage As Integer) As Boolean
        Dim erg As Boolean = True
        Dim arrDatum As New ArrayList
        Dim nextDatum As DateTime
        Dim row As DataRow
        Dim i As Integer

        nextDatum = datum

        ' Both lists are compared as short date strings in the current culture, so the stored text
        ' and the generated dates share one format.
        For Each row In _daten.tbl_Tage.Rows
            arrDatum.Add(CDate(row("Datum")).ToShortDateString)
        Next

        For i = 0 To anzahlTage - 1
            datum = DateAdd(DateInterval.Day, i, nextDatum)
            ' A match does not end the loop; erg simply stays False, so any single overlapping day
            ' rejects the whole range.
            If arrDatum.Contains(datum.ToShortDateString) = True Then
                erg = False
            End If
        Next

        Return erg

    End Function

End Class
