''' <summary>
''' Dialog that inserts a training day into a cycle the day after a given date, then writes a
''' matching heading into the user's RTF diary. The caller must set Daten, DatenVorlagen, Zyklus_ID
''' and EinfügeDatum before showing the form, because Load and the insert logic read them without
''' checks. Button1 runs CheckDatum and closes with OK only if a row was added to tbl_Tage.
''' CheckDatum shifts later days of the cycle, adds the new day and its nutrition row, and calls
''' Tagebucheintrag. Tagebucheintrag uses holeLetztenTag to choose where in the diary the heading
''' goes.
''' </summary>
Public Class frmTag

    Private _daten As dsData
    Private _datenVorlagen As dsVorlagen
    Private _Tag_ID As Integer
    Private _zyklus_ID As Integer
    Private _zyklen As Zyklen
    Private _einfügeDatum As Date

    Public WriteOnly Property Daten() As dsData
        Set(ByVal value As Peak_Log.dsData)
            _daten = value
        End Set
    End Property
    Public WriteOnly Property DatenVorlagen() As dsVorlagen
        Set(ByVal value As Peak_Log.dsVorlagen)
            _datenVorlagen = value
        End Set
    End Property
    Public WriteOnly Property Tag_ID() As Integer
        Set(ByVal value As Integer)
            _Tag_ID = value
        End Set
    End Property
    Public WriteOnly Property Zyklus_ID() As Integer
        Set(ByVal value As Integer)
            _zyklus_ID = value
        End Set
    End Property
    Public WriteOnly Property Trainingszyklen() As Zyklen
        Set(ByVal value As Peak_Log.Zyklen)
            _zyklen = value
        End Set
    End Property
    Public WriteOnly Property EinfügeDatum() As Date
        Set(ByVal value As Date)
            _einfügeDatum = value
        End Set
    End Property

    Private Sub frmTag_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        lblTag.Text = _einfügeDatum.AddDays(1)

        TagesKatBindingSource.DataSource = _datenVorlagen.TagesKat
        TageszustandBindingSource.DataSource = _datenVorlagen.Tageszustand

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Success is detected by comparing tbl_Tage row counts before and after, because
        ' CheckDatum returns nothing and exits early without adding a row when the date clashes.
        Dim anzahlTage As Integer = _daten.tbl_Tage.Rows.Count
        CheckDatum(_einfügeDatum)
        If _daten.tbl_Tage.Rows.Count = anzahlTage Then Exit Sub

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    Private Sub CheckDatum(ByVal datum As Date)
        Dim row As DataRow
        ' Only the cycle's latest day is checked, since the loop always leaves after one row: the
        ' day after it must not already exist in any cycle.
        For Each row In _daten.tbl_Tage.Select("Zyklus_ID =" & _zyklus_ID, "Datum desc")
            Dim ausgabeDatum As Date = CDate(row("Datum")).AddDays(1)
            For Each TagRow As DataRow In _daten.tbl_Tage.Rows
                If FormatDateTime(CDate(TagRow("Datum")), DateFormat.ShortDate) = FormatDateTime(ausgabeDatum, DateFormat.ShortDate) Then
                    'Datum gibt es schon
                    lblStatusNeuerTag.Text = "Am " + FormatDateTime(ausgabeDatum, DateFormat.ShortDate) + " wurde schon ein Trainingstag definiert!"
                    Exit Sub
                End If
            Next
            Exit For
        Next
        'Update alle Daten, die nach dem übergebegen Datum liegen
        For Each row In _daten.tbl_Tage.Select("Zyklus_ID =" & _zyklus_ID, "Datum desc")
            If row("Datum") > _einfügeDatum Then
                row("Datum") = CDate(row("Datum")).AddDays(1)
            Else
                Dim NewTRow As dsData.tbl_TageRow = CType(_daten.tbl_Tage.Newtbl_TageRow, dsData.tbl_TageRow)
                NewTRow.Zyklus_ID = _zyklus_ID
                NewTRow.Datum = _einfügeDatum.AddDays(1)
                ' The new day's target state takes column 0 of the chosen state template. Its
                ' category takes column 1 of the chosen category template.
                NewTRow.Tagessollzustand = CType(cboSollzustand.SelectedItem, DataRowView)(0).ToString
                NewTRow.Kategorie = CType(cboKategorie.SelectedItem, DataRowView)(1).ToString
                _daten.tbl_Tage.Rows.Add(NewTRow)
                Dim NewErnährungRow As dsData.tbl_ErnährungRow = CType(_daten.tbl_Ernährung.NewRow, dsData.tbl_ErnährungRow)
                ' Each new day gets an empty tbl_Ernährung row keyed to its Tag_ID.
                NewErnährungRow.Tag_ID = NewTRow.Tag_ID
                _daten.tbl_Ernährung.Rows.Add(NewErnährungRow)

                Tagebucheintrag(NewTRow)
                Exit For
            End If
        Next
        lblStatusNeuerTag.Text = CStr(row("datum"))
        ' AcceptChanges sets every row in the dataset back to Unchanged, including the rows added
        ' and shifted here.
        _daten.AcceptChanges()
    End Sub
    Private Sub Tagebucheintrag(ByVal TagRow As dsData.tbl_TageRow)
        Dim Vortag As String
        Dim neuStart As Integer
        Dim Ausgabe As String = ""
        Dim tagebuch As New RichTextBox
        tagebuch.LoadFile(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\Peak-Log\Tagebuch.rtf")
        Dim ZyklusName As String = _daten.tbl_Zyklen.FindByZyklus_ID(TagRow.Zyklus_ID).Zyklusname

        ' The anchor is the earliest day from another cycle after the new date. The new heading is
        ' inserted before that day's diary heading so entries stay in date order.
        Vortag = CStr(holeLetztenTag(TagRow.Datum, TagRow.Zyklus_ID))
        neuStart = tagebuch.Find(FormatDateTime(CDate(Vortag), DateFormat.ShortDate))
        ' If the anchor date is not in the diary, the heading is appended at the end.
        If neuStart = -1 Then
            tagebuch.SelectionStart = tagebuch.Text.Length + 1
        ElseIf neuStart < 12 Then
            tagebuch.SelectionStart = 0
        Else
            ' Each step back is the German weekday name's length plus the two spaces before the
            ' date, so the insertion lands before that day's heading. For example, Donnerstag is 10
            ' letters, so the step is 12.
            Select Case CDate(Vortag).DayOfWeek
                Case DayOfWeek.Monday
                    tagebuch.SelectionStart = neuStart - 8
                Case DayOfWeek.Tuesday
                    tagebuch.SelectionStart = neuStart - 10
                Case DayOfWeek.Wednesday
                    tagebuch.SelectionStart = neuStart - 10
                Case DayOfWeek.Thursday
                    tagebuch.SelectionStart = neuStart - 12
                Case DayOfWeek.Friday
                    tagebuch.SelectionStart = neuStart - 9
                Case DayOfWeek.Saturday
                    tagebuch.SelectionStart = neuStart - 9
                Case DayOfWeek.Sunday
                    tagebuch.SelectionStart = neuStart - 9
            End Select
        End If

        Select Case TagRow.Datum.DayOfWeek
            Case DayOfWeek.Monday
                Ausgabe = "Montag "
            Case DayOfWeek.Tuesday
                Ausgabe = "Dienstag "
            Case DayOfWeek.Wednesday
                Ausgabe = "Mittwoch "
            Case DayOfWeek.Thursday
                Ausgabe = "Donnerstag "
            Case DayOfWeek.Friday
                Ausgabe = "Freitag "
            Case DayOfWeek.Saturday
                Ausgabe = "Samstag "
            Case DayOfWeek.Sunday
                Ausgabe = "Sonntag "
        End Select
        Dim fettSchrift As New Font("Arial", 10, FontStyle.Bold)
        Dim normalSchrift As New Font("Arial", 10, FontStyle.Regular)
        tagebuch.SelectionFont = fettSchrift
        ' Ausgabe already ends in a space, and one more is added here. This gives the weekday plus
        ' two spaces before the date, which the step-back arithmetic above relies on when later
        ' entries are placed.
        tagebuch.SelectedText = vbCrLf & Ausgabe & " " & CStr(TagRow.Datum) & " - " & ZyklusName & " - " & TagRow.Kategorie
        tagebuch.SelectionFont = normalSchrift
        ' The nine regular-font line breaks leave blank space under the heading for the day's
        ' notes.
        tagebuch.SelectedText = vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf
        tagebuch.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\Peak-Log\Tagebuch.rtf")
        fettSchrift.Dispose()
        normalSchrift.Dispose()
        tagebuch.Dispose()
    End Sub
    ''' <summary>
    ''' Returns the earliest date later than datum whose Zyklus_ID differs from the given one. If no
    ''' row matches, the function is never assigned and returns the default Date value.
    ''' </summary>
    Private Function holeLetztenTag(ByVal datum As Date, ByVal Zyklus_ID As Integer) As Date
        Dim Row As DataRow
        For Each Row In _daten.tbl_Tage.Select(" Datum >'" & datum & "'and Zyklus_ID <>" & Zyklus_ID, "Datum asc")
            holeLetztenTag = CDate(Row("Datum"))
            Exit Function
        Next
    End Function
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

End Class
