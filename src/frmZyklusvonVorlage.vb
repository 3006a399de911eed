' Lets the user copy a chosen cycle to a new start date picked in a calendar. The caller must set
' Daten and DatenVorlagen before the form loads, because Load binds the cycle list to Daten, marks
' every day in its day table in bold, and builds the Helper from both data sets. On confirm, the
' day count of the chosen cycle gives the span to check for overlap with existing days. The fields
' are then validated and the Helper does the copy. A checkbox either takes name, remark and weight
' from the chosen cycle or lets the user enter them.
Option Explicit On
Public Class frmZyklusvonVorlage
    Private clshelper As Helper
    Private _daten As dsData
    Private _datenVorlagen As dsVorlagen
    
    Public WriteOnly Property Daten() As dsData
        Set(ByVal value As dsData)
            Me._daten = value
        End Set
    End Property
    Public WriteOnly Property DatenVorlagen() As dsVorlagen
        Set(ByVal value As dsVorlagen)
            Me._datenVorlagen = value
        End Set
    End Property
    Private Sub frmZyklusvonVorlage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '-- Lade die Kopiervorlage
        TblZyklenBindingSource.DataSource = _daten.tbl_Zyklen

        '-- baue den Kalender mit markierten Tagen auf
        Call loadKalender()

        '-- Helper-Objekt instanzieren
        clshelper = New Helper(_daten, _datenVorlagen)

        '-- Ersten Zyklus auswählen
        If _daten.tbl_Zyklen.Rows.Count > 0 Then
            TblZyklenBindingSource.MoveFirst()
        End If
    End Sub
    Private Sub loadKalender()
        Dim anzahl As Integer
        Dim Zeile As dsData.tbl_TageRow

        anzahl = _daten.tbl_Tage.Rows.Count
        ' VB array bounds are upper bounds, so this allocates anzahl + 1 entries.
        Dim datums(anzahl) As DateTime

        Kalender1.BoldedDates = datums

        ' Initialisieren des Schleifenzählers
        Dim i As Integer = 0
        ' Durchlaufen der Datentabelle
        For Each Zeile In _daten.tbl_Tage
            ' Zurückgeben der Werte für jede Zeile
            datums(i) = Zeile.Datum
            ' Erhöhen des Schleifenzählers
            i += 1
        Next

        '-- Markiere Daten im Kalender die mit Mahlzeiten belegt sind!
        Kalender1.BoldedDates = datums
    End Sub

    Private Sub btnÜbernehmen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnÜbernehmen.Click
        Dim rows As DataRow()
        ' With no cycle chosen there is nothing to copy.
        If lsbZyklen.SelectedValue Is Nothing Then Exit Sub

        '-- Kontrolle ob im anzugebenden Zeitraum bereits ein Zyklus liegt!
        rows = _daten.tbl_Tage.Select("Zyklus_ID=" & lsbZyklen.SelectedValue)

        ' Every day of the copy is checked: 7 day rows compare the start date and the next 6 days.
        ' With no rows nothing is checked and no overlap is reported.
        If CheckDatum(Kalender1.SelectionStart, rows.Length) = False Then

            If checkFields() = False Then

                If chkuebernehmen.CheckState = CheckState.Checked Then
                    ' With the checkbox set, empty name and remark and a weight of 0 are passed
                    ' instead of the form values.
                    clshelper.KopiereZyklus(lsbZyklen.SelectedValue, Kalender1.SelectionStart, "", "", 0)
                Else
                    If checkFields() = False Then
                        ' CDec reads the text in the current culture and Math.Round keeps two
                        ' decimals. With comma decimals, "72,456" becomes 72.46 before the
                        ' conversion to Single.
                        clshelper.KopiereZyklus(lsbZyklen.SelectedValue, Kalender1.SelectionStart, txtZyklusname.Text, txtBemerkung.Text, System.Convert.ToSingle(Math.Round(CDec(txtGewicht.Text), 2)))
                    End If
                End If
                ' When the form is shown with ShowDialog, setting this closes it and reports
                ' success to the caller.
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        Else
            MessageBox.Show("Im angegebenen Zeitraum ist schon ein Zyklus definiert!", "Zyklusüberschneidung", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub
    ''' <summary>
    ''' Returns True when at least one field is invalid, so callers proceed only on False. Each
    ''' check also clears its own ErrorProvider marker when it passes, so old warnings disappear on
    ''' a new attempt.
    ''' </summary>
    Private Function checkFields() As Boolean
        Dim IstIncorrect As Boolean

        IstIncorrect = False

        '-- Überprüfen ob Zyklusname eingegeben wurde...
        If txtZyklusname.Text = "" Then
            Me.ErrorProvider1.SetError(Me.txtZyklusname, "Bitte geben Sie einen Zyklusnamen an!")
            IstIncorrect = True
        ElseIf txtZyklusname.TextLength > 40 Then
            Me.ErrorProvider1.SetError(Me.txtZyklusname, "Zyklusname darf maximal 40 Zeichen lang sein!")
            IstIncorrect = True
        Else
            Me.ErrorProvider1.SetError(Me.txtZyklusname, "")
        End If

        '-- Bemerkung überprüfen...
        If txtBemerkung.TextLength > 200 Then
            Me.ErrorProvider1.SetError(Me.txtBemerkung, "Bemerkung darf maximal 200 Zeichen lang sein!")
            IstIncorrect = True
        Else
            Me.ErrorProvider1.SetError(Me.txtBemerkung, "")
        End If

        '-- Überprüfen ob Gewicht gültige Zahl...
        If txtGewicht.TextLength > 0 Then
            If Not IsNumeric(txtGewicht.Text) Then
                ' Weight errors are attached to the label rather than to the text box.
                Me.ErrorProvider1.SetError(Me.Label6, "Bitte eine gültige Zahl eingeben!")
                IstIncorrect = True
            Else
                Me.ErrorProvider1.SetError(Me.Label6, "")
                ' The range is 25 to 249.99: "249.99" passes, while "250" and "24.9" are rejected.
                If CDec(txtGewicht.Text) < 25 Or CDec(txtGewicht.Text) > 249.99 Then
                    Me.ErrorProvider1.SetError(Me.Label6, "Bitte einen Wert zwischen 25 und 250 eingeben!")
                    IstIncorrect = True
                Else
                    Me.ErrorProvider1.SetError(Me.Label6, "")
                End If
            End If
        Else
            Me.ErrorProvider1.SetError(Me.Label6, "Bitte Gewicht angeben!")
            IstIncorrect = True
        End If

        Return IstIncorrect
    End Function
    ''' <summary>
    ''' Returns True if any of the anzahlTage consecutive days from datum already has a row in
    ''' tbl_Tage.
    ''' </summary>
    Private Function CheckDatum(ByVal datum As Date, ByVal anzahlTage As Integer) As Boolean
        Dim i As Integer
        Dim Matches As Boolean = False
        Dim addedTags As ArrayList = New ArrayList
        Dim startDatum As DateTime = datum
        Dim row As DataRow

        For Each row In _daten.tbl_Tage.Rows
            ' Dates are compared as short date strings, so the time of day is ignored.
            addedTags.Add(CType(row("Datum"), DateTime).ToShortDateString)
        Next

        '-- Kontrolle ob im angegebenen Zeitraum ein Datum schon belegt ist mit einem anderen Zyklus
        For i = 0 To anzahlTage - 1
            ' startDatum keeps the original date because datum is reused. For example, a start on
            ' the 3rd with anzahlTage 3 tests the 3rd, 4th and 5th.
            datum = DateAdd(DateInterval.Day, i, startDatum)
            If addedTags.Contains(datum.ToShortDateString) Then
                ' The loop does not stop at the first hit; the result is the same either way.
                Matches = True
            End If
        Next

        Return Matches
    End Function

    Private Sub lsbZyklen_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lsbZyklen.SelectedIndexChanged

    End Sub

    Private Sub chkuebernehmen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkuebernehmen.CheckedChanged
        Select Case chkuebernehmen.CheckState
            ' Checked means the source cycle's values are shown and locked. They are only copied
            ' when a cycle is selected.
            Case CheckState.Checked
                txtZyklusname.Enabled = False
                txtGewicht.Enabled = False
                txtBemerkung.Enabled = False
                If Not IsNothing(lsbZyklen.SelectedItem) Then
                    txtZyklusname.Text = TblZyklenBindingSource.Current.Item("Zyklusname")
                    txtBemerkung.Text = TblZyklenBindingSource.Current.Item("Bemerkung")
                    txtGewicht.Text = TblZyklenBindingSource.Current.Item("Gewicht")
                End If

            ' Clearing the fields on uncheck means checkFields will flag the empty name and weight
            ' until the user fills them in.
            Case CheckState.Unchecked
                txtZyklusname.Enabled = True
                txtZyklusname.Text = ""
                txtGewicht.Enabled = True
                txtGewicht.Text = ""
                txtBemerkung.Enabled = True
                txtBemerkung.Text = ""
        End Select
    End Sub

    Private Sub TblZyklenBindingSource_CurrentItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblZyklenBindingSource.CurrentItemChanged
        ' Current can be Nothing while the list is empty or rebinding, so reading its items is
        ' skipped then.
        If Not IsNothing(Me.TblZyklenBindingSource.Current) Then
            If chkuebernehmen.CheckState = Windows.Forms.CheckState.Checked Then
                ' This keeps the locked fields in step with the current cycle when the selection
                ' changes while the checkbox is set.
                txtZyklusname.Text = TblZyklenBindingSource.Current.Item("Zyklusname")
                txtBemerkung.Text = TblZyklenBindingSource.Current.Item("Bemerkung")
                txtGewicht.Text = TblZyklenBindingSource.Current.Item("Gewicht")
            End If
        End If
    End Sub
End Class
