' Builds the print data sets for five reports (overview journal, periodization, weekly plan, daily
' plan and nutrition plan) from the training data set handed to the constructor. Each public
' Drucke method selects days from tbl_Tage, either by a date range or by a single date. It then
' follows Tag_ID and Trainingseinheit_ID into the unit, exercise, nutrition and supplement tables
' and copies or combines the values into rows of a new dsPrint, which it returns. The source data
' is only read, never changed. StartEnde and HoleWochentag are shared helpers that format a
' cycle's span and a weekday name.
Imports Peak_Log.dsPrint
Imports Peak_Log.dsData
Imports System.Text
Public Class ReportHelper

    ''' <summary>
    ''' Source data set read by every report method; its rows are only queried with Select and
    ''' FindByZyklus_ID, never modified here.
    ''' </summary>
    Private _daten As dsData
    Private _datenVorlagen As dsVorlagen

    ''' <summary>
    ''' Stores the given data sets by reference, so the reports always reflect the current contents
    ''' of the caller's data sets at the moment each Drucke method runs.
    ''' </summary>
    Public Sub New(ByVal Daten As dsData, ByVal DatenVorlagen As dsVorlagen)
        _daten = Daten
        _datenVorlagen = DatenVorlagen
    End Sub


    ''' <summary>
    ''' Produces one tbl_Uebersichtsjournal row per day whose Datum lies between VonDatum and
    ''' bisDatum, both ends included. Days come out in whatever order tbl_Tage.Select returns them,
    ''' since no sort is given. Each row combines the day's own values, the names of its training
    ''' units and its nutrition targets. An empty range yields a dsPrint with no rows.
    ''' </summary>
    Public Function DruckeUebersichtsjournal(ByVal VonDatum As Date, ByVal bisDatum As Date) As dsPrint

        'Tage von bis mit Zyklen
        'hier werden die Daten in das Dataset geschrieben

        'in das tbl_Übersichtsjournal wird geschrieben


        Dim Daten As New dsPrint
        Dim TagRow As dsData.tbl_TageRow, UebersichtsjournalRow As dsPrint.tbl_UebersichtsjournalRow
        Dim EmpfindungenString As String = ""
        Dim String_select As String, VonDatumString As String, BisdatumString As String
        Dim gewählte_Daten As DataRow()
        Dim Ernährungsstring As String = ""

        ' DataTable.Select expects # date literals in month/day/year order regardless of culture,
        ' so the parts are assembled by hand rather than with ToString.
        VonDatumString = "#" & VonDatum.Month & "/" & VonDatum.Day & "/" & VonDatum.Year & "#"
        BisdatumString = "#" & bisDatum.Month & "/" & bisDatum.Day & "/" & bisDatum.Year & "#"
        ' Completes the filter that is prefixed with "Datum >=" below, giving an inclusive range:
        ' Datum >= #from# and Datum <= #to#.
        String_select = VonDatumString & " and Datum <= " & BisdatumString

        'wählt alle Tage zwischen ausgewähltem von bis Datum
        gewählte_Daten = _daten.tbl_Tage.Select("Datum >=" & String_select)
        'geht Tageweise durch
        For i As Integer = 0 To gewählte_Daten.Length - 1
            ' Both accumulators must be reset per day; otherwise unit names and the nutrition
            ' category of earlier days would carry over into the next row.
            EmpfindungenString = ""
            Ernährungsstring = ""
            TagRow = CType(gewählte_Daten(i), dsData.tbl_TageRow)
            UebersichtsjournalRow = CType(Daten.tbl_Uebersichtsjournal.NewRow, dsPrint.tbl_UebersichtsjournalRow)

            'fügt in übersichtsjournal rows ein
            'und setzt Werte

            'DATE
            UebersichtsjournalRow.Tag = HoleWochentag(CDate(TagRow("Datum")), True) & " " & TagRow("Datum")
            'trainingskat?
            If Not TagRow.IsKategorieNull Then
                UebersichtsjournalRow.Tageskategorie = TagRow("Kategorie")
            End If

            'GEWICHT
            If Not TagRow.IsGewichtNull Then
                UebersichtsjournalRow.Gewicht = CType(TagRow("Gewicht"), String)
            End If

            'CPK
            If Not TagRow.IsCPKNull Then
                UebersichtsjournalRow.CPK = CType(TagRow("CPK"), String)
            End If

            'RUHEPULS
            If Not TagRow.IsRuhepulsNull Then
                UebersichtsjournalRow.Ruhepuls = CType(TagRow("Ruhepuls"), String)
            End If

            'Tagessollzustand
            If Not TagRow.IsTagessollzustandNull Then
                UebersichtsjournalRow.Tagessollzustand = TagRow.Tagessollzustand
            End If

            'körperfett
            If Not TagRow.IsKörperfettNull Then
                UebersichtsjournalRow.Körperfett = TagRow.Körperfett
            End If

            'Trainingseinheiten des tages auslesen
            Dim tbl_Trainingseinheit() As DataRow
            ' Units are matched by the day's Tag_ID; a day with no units leaves EmpfindungenString
            ' empty.
            tbl_Trainingseinheit = _daten.tbl_Trainingseinheit.Select("Tag_ID=" & TagRow("Tag_ID"))

            'trainingseinheit der Reihe nach in string addieren

            Dim TrainingseinheitRow As DataRow

            For k As Integer = 0 To tbl_Trainingseinheit.Length - 1
                TrainingseinheitRow = tbl_Trainingseinheit(k)
                ' Each unit name is followed by a line break, so two units "A" and "B" produce
                ' "A", newline, "B", newline in the Trainingseinheiten column.
                EmpfindungenString = EmpfindungenString + TrainingseinheitRow("Name") & vbNewLine
            Next


            'Ernährungsplan heraussuchen
            Dim Ernährungsplaene() As DataRow
            ' If a day has several nutrition rows, they are applied in order, and each non-null
            ' field overwrites the previous one, so the last row with a value for a field wins.
            Ernährungsplaene = _daten.tbl_Ernährung.Select("Tag_ID=" & TagRow("Tag_ID"))
            For j As Integer = 0 To Ernährungsplaene.Length - 1
                Dim ErnährungsplanRow As dsData.tbl_ErnährungRow
                ErnährungsplanRow = CType(Ernährungsplaene(j), dsData.tbl_ErnährungRow)
                If Not ErnährungsplanRow.IsKategorie_sollNull Then
                    Ernährungsstring = ErnährungsplanRow.Kategorie_soll
                End If
                If Not ErnährungsplanRow.IsFett_g_sollNull Then
                    UebersichtsjournalRow.Fett = CStr(ErnährungsplanRow.Fett_g_soll)
                End If
                If Not ErnährungsplanRow.IsEiweiß_g_kg_sollNull Then
                    UebersichtsjournalRow.Eiweiß = CStr(ErnährungsplanRow.Eiweiß_g_kg_soll)
                End If
                If Not ErnährungsplanRow.IsKohlenhydrate_g_sollNull Then
                    UebersichtsjournalRow.Kohlehydrate = CStr(ErnährungsplanRow.Kohlenhydrate_g_soll)
                End If
                If Not ErnährungsplanRow.IsErnährung_kcal_sollNull Then
                    UebersichtsjournalRow.Tageskalorien = CStr(ErnährungsplanRow.Ernährung_kcal_soll)
                End If


            Next


            'empfindungsstring reinschmeissen
            UebersichtsjournalRow.Trainingseinheiten = EmpfindungenString
            'Ernährungsstring reinschmeißen
            UebersichtsjournalRow.Ernaehrung = Ernährungsstring

            'TAGESBEMERKUNG
            If Not TagRow.IsBemerkungNull Then
                UebersichtsjournalRow.Tagesbemerkung = CType(TagRow("Bemerkung"), String)
            End If


            ' The row is added only after all columns are set; fields whose source was null simply
            ' stay unset in the print row.
            Daten.tbl_Uebersichtsjournal.Rows.Add(UebersichtsjournalRow)
        Next
        Return Daten

    End Function

    ''' <summary>
    ''' Produces one tbl_Peridoden row per cycle met while walking the days in the range in date
    ''' order. Each row holds the cycle's name, remark, date span and duration. Every day's
    ''' Zyklus_ID must exist in tbl_Zyklen, because the result of FindByZyklus_ID is used without a
    ''' check.
    ''' </summary>
    Public Function DruckePeriodisierung(ByVal vonDatum As Date, ByVal bisDatum As Date) As dsPrint

        Dim Daten As New dsPrint
        ' -1 serves as "no cycle yet", so the very first day always opens a period row; real cycle
        ' IDs are assumed not to be -1.
        Dim TodayZyklus_ID As Integer = -1
        Dim ZyklusRow As dsData.tbl_ZyklenRow, PeriodenRow As dsPrint.tbl_PeridodenRow
        Dim StartEndArray() As String = New String(1) {}
        Dim TagRow As dsData.tbl_TageRow
        Dim String_select As String, VonDatumString As String, BisdatumString As String
        Dim gewählteZyklen As DataRow()

        VonDatumString = "#" & vonDatum.Month & "/" & vonDatum.Day & "/" & vonDatum.Year & "#"
        BisdatumString = "#" & bisDatum.Month & "/" & bisDatum.Day & "/" & bisDatum.Year & "#"
        String_select = VonDatumString & " and Datum <= " & BisdatumString
        ' The date sort is what makes the change-of-cycle test below work; without it, one cycle
        ' could be emitted several times.
        gewählteZyklen = _daten.tbl_Tage.Select("Datum >=" & String_select, "Datum asc")

        'geht Zyklusweise durch
        For i As Integer = 0 To gewählteZyklen.Length - 1
            TagRow = CType(gewählteZyklen(i), dsData.tbl_TageRow)

            ' A new period row starts only when the cycle differs from the previous day's. The
            ' days are sorted by date, so the days of one cycle come together.
            Dim today_ZyklusID As Integer = TagRow.Zyklus_ID

            'Hier wird geprüft ob der Tag im selben Zyklus ist, wie der vorherige
            If today_ZyklusID <> TodayZyklus_ID Then
                'Suchen nach ZyklusTag mit der ID
                ZyklusRow = _daten.tbl_Zyklen.FindByZyklus_ID(today_ZyklusID)
                ' Name and remark are copied only when present, so a cycle without them still gets
                ' a row with span and duration.
                PeriodenRow = CType(Daten.tbl_Peridoden.NewRow, dsPrint.tbl_PeridodenRow)
                If Not ZyklusRow.IsZyklusnameNull Then
                    PeriodenRow.Periode = CType(ZyklusRow("Zyklusname"), String)
                End If
                If Not ZyklusRow.IsBemerkungNull Then
                    PeriodenRow.Bemerkung = CType(ZyklusRow("Bemerkung"), String)
                End If


                ' The span is computed over all days of the cycle in tbl_Tage, not just the days
                ' inside the selected range, so a cycle partly outside the range still shows its
                ' full start, end and length.
                StartEndArray = StartEnde(CType(ZyklusRow("Zyklus_ID"), Integer))
                PeriodenRow.vonbis = StartEndArray(0)
                PeriodenRow.Dauer = StartEndArray(1)


                Daten.tbl_Peridoden.Rows.Add(PeriodenRow)

                ' Remembering the cycle ID here is what suppresses further rows until a day of a
                ' different cycle appears.
                TodayZyklus_ID = today_ZyklusID
            End If

        Next

        Return Daten


    End Function

    ''' <summary>
    ''' Produces one tbl_Wochenplan row per day of a seven-day week starting at vonDatum. Each row
    ''' lists the day's units with their strength, endurance and other exercises, plus the nutrition
    ''' category. It ends with a single tbl_Bemerkung row holding the remark of the cycle of the
    ''' last day processed.
    ''' </summary>
    Public Function DruckeWochenplan(ByVal vonDatum As Date, ByVal bisDatum As Date) As dsPrint

        Dim Daten As New dsPrint
        Dim lastZyklusID As Integer = -1
        ' The end date passed in is replaced: the plan always covers vonDatum plus six days, seven
        ' days with both ends included.
        bisDatum = vonDatum.AddDays(6)
        Dim TagRow As dsData.tbl_TageRow
        Dim WochenplanRow As dsPrint.tbl_WochenplanRow
        Dim String_select As String, VonDatumString As String, BisdatumString As String
        Dim gewählteTage As DataRow()
        Dim TrainingseinheitRow As dsData.tbl_TrainingseinheitRow
        Dim KraftUebungRow As dsData.KraftRow
        Dim AusdauerUebungRow As dsData.AusdauerRow
        Dim SonstigeUebungRow As dsData.SonstigeRow
        Dim ErnährungsplanRow As dsData.tbl_ErnährungRow
        Dim sBuilder As StringBuilder
        Dim BemerkungRow As dsPrint.tbl_BemerkungRow

        VonDatumString = "#" & vonDatum.Month & "/" & vonDatum.Day & "/" & vonDatum.Year & "#"
        BisdatumString = "#" & bisDatum.Month & "/" & bisDatum.Day & "/" & bisDatum.Year & "#"

        String_select = VonDatumString & " and Datum <= " & BisdatumString
        gewählteTage = _daten.tbl_Tage.Select("Datum >=" & String_select)
        For i As Integer = 0 To gewählteTage.Length - 1
            ' lastZyklusID is overwritten for every day, so after the loop it holds the cycle of
            ' the last day returned by Select, which is unsorted here.
            TagRow = CType(gewählteTage(i), dsData.tbl_TageRow)
            sBuilder = New StringBuilder
            'LastzyklusID
            lastZyklusID = TagRow.Zyklus_ID

            WochenplanRow = CType(Daten.tbl_Wochenplan.NewRow, dsPrint.tbl_WochenplanRow)

            ' The short weekday form already ends with a space, so the column reads like "Mo  - "
            ' followed by the date.
            WochenplanRow.Datum = HoleWochentag(TagRow.Datum, True) & " - " & TagRow.Datum

            'Tageskategorie
            If Not TagRow.IsKategorieNull Then
                WochenplanRow.Tageskategorie = TagRow.Kategorie
            End If
            If Not TagRow.IsTagessollzustandNull Then
                WochenplanRow.Tageszustand = TagRow.Tagessollzustand
            End If

            'Trainingskategorien des tages in ein stringbuilder scheissen
            Dim TrainingseinheitRows() As DataRow
            ' Each unit contributes its name followed by a colon and a line break, then its
            ' exercises on the next line.
            TrainingseinheitRows = _daten.tbl_Trainingseinheit.Select("Tag_ID = " & TagRow.Tag_ID)
            'trainingseinheit rausfiltern
            For j As Integer = 0 To TrainingseinheitRows.Length - 1
                TrainingseinheitRow = CType(TrainingseinheitRows(j), dsData.tbl_TrainingseinheitRow)
                sBuilder.Append(TrainingseinheitRow("Name") & ":" & vbNewLine)
                'übung einsetzen:

                'krafträume heraussuchen
                Dim KraftRows As DataRow()
                ' Exercises are listed in the order strength, endurance, other, each group in the
                ' order Select returns the rows, and every name is followed by ", ".
                KraftRows = _daten.Kraft.Select("TE_ID=" & TrainingseinheitRow.Trainingseinheit_ID)
                'durchgehen
                For k As Integer = 0 To KraftRows.Length - 1
                    KraftUebungRow = CType(KraftRows(k), dsData.KraftRow)
                    sBuilder.Append(KraftUebungRow.Übungsname & ", ")
                Next

                Dim AusdauerRows As DataRow()
                AusdauerRows = _daten.Ausdauer.Select("TE_ID=" & TrainingseinheitRow.Trainingseinheit_ID)
                'durchgehen
                For k As Integer = 0 To AusdauerRows.Length - 1
                    AusdauerUebungRow = CType(AusdauerRows(k), dsData.AusdauerRow)
                    sBuilder.Append(AusdauerUebungRow.Übungsname & ", ")
                Next

                Dim sonstigeRows As DataRow()
                sonstigeRows = _daten.Sonstige.Select("TE_ID=" & TrainingseinheitRow.Trainingseinheit_ID)
                'durchgehen
                For k As Integer = 0 To sonstigeRows.Length - 1
                    SonstigeUebungRow = CType(sonstigeRows(k), dsData.SonstigeRow)
                    sBuilder.Append(SonstigeUebungRow.Übungsname & ", ")
                Next
                ' Drops the last two characters, i.e. the ", " after the final exercise name,
                ' before the line break closes this unit's block.
                sBuilder.Remove(sBuilder.Length - 2, 2)
                sBuilder.Append(vbNewLine)

            Next
            WochenplanRow.Trainingskat = sBuilder.ToString()

            Dim Ernährungsplaene() As DataRow
            ' With several nutrition rows for the day, the last one that has a Kategorie_soll
            ' determines Ernährungskategorie.
            Ernährungsplaene = _daten.tbl_Ernährung.Select("Tag_ID = " & TagRow.Tag_ID)
            For j As Integer = 0 To Ernährungsplaene.Length - 1
                ErnährungsplanRow = CType(Ernährungsplaene(j), dsData.tbl_ErnährungRow)
                If Not ErnährungsplanRow.IsKategorie_sollNull Then
                    WochenplanRow.Ernährungskategorie = ErnährungsplanRow("Kategorie_soll")
                End If
            Next

            Daten.tbl_Wochenplan.Rows.Add(WochenplanRow)

        Next

        'Bemerkung
        If Not lastZyklusID = -1 Then
            ' The remark row is written only if at least one day was found. It is added even when
            ' the cycle has no remark, in which case its Bemerkung stays unset. The cycle must
            ' exist, since FindByZyklus_ID is dereferenced directly.
            BemerkungRow = CType(Daten.tbl_Bemerkung.NewRow, dsPrint.tbl_BemerkungRow)
            If Not _daten.tbl_Zyklen.FindByZyklus_ID(lastZyklusID).IsBemerkungNull Then
                BemerkungRow.Bemerkung = _daten.tbl_Zyklen.FindByZyklus_ID(lastZyklusID).Bemerkung
            End If
            Daten.tbl_Bemerkung.Rows.Add(BemerkungRow)

        End If


        Return Daten

    End Function
    ''' <summary>
    ''' Returns a two-element array for the cycle with the given ID: index 0 is "first date bis last
    ''' date" and index 1 is the inclusive length as German text in days and/or weeks. The cycle
    ''' must have at least one day in tbl_Tage, because element 0 of both selections is read
    ''' unconditionally.
    ''' </summary>
    Private Function StartEnde(ByVal ID As Integer) As String()
        Dim CI As New Globalization.CultureInfo("de-AT")
        Dim cal As Globalization.Calendar = CI.Calendar
        Dim CWR As Globalization.CalendarWeekRule = CI.DateTimeFormat.CalendarWeekRule
        Dim FDOW As DayOfWeek = CI.DateTimeFormat.FirstDayOfWeek

        Dim Start As Short, Ende As Short

        Dim rows_First As Data.DataRow()
        Dim rows_Last As Data.DataRow()
        Dim result As String()
        result = New String(1) {}
        rows_First = New DataRow(0) {}
        rows_Last = New DataRow(0) {}
        Dim DayDiff As Short = 0

        'Start und Endedatum eines Zyklus wird herausgesucht

        rows_First = _daten.tbl_Tage.Select("Zyklus_ID=" & ID, "Datum asc")
        ' The same filter is sorted both ways so that element 0 of each array is the earliest and
        ' the latest day respectively.
        rows_Last = _daten.tbl_Tage.Select("Zyklus_ID=" & ID, "Datum desc")

        'Abrunden der Kalenderwochen
        Start = CType(cal.GetWeekOfYear(CType(rows_First(0).Item("Datum"), DateTime), CWR, FDOW), Short)
        Ende = CType(cal.GetWeekOfYear(CType(rows_Last(0).Item("Datum"), DateTime), CWR, FDOW), Short)

        ' ToShortDateString formats with the current culture, not with the de-AT culture created
        ' above.
        result(0) = CType(rows_First(0).Item("Datum"), DateTime).ToShortDateString & " bis " & CType(rows_Last(0).Item("Datum"), DateTime).ToShortDateString
        ' The day difference plus one counts both end days. A first and last day nine days apart
        ' give DayDiff 10; a single-day cycle gives 1.
        DayDiff = CType(DateDiff(DateInterval.Day, CType(rows_First(0).Item("Datum"), DateTime), CType(rows_Last(0).Item("Datum"), DateTime), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) + 1, Short)
        ' Fewer than seven days are shown as days only: DayDiff 5 gives "5 Tage".
        If DayDiff < 7 Then
            result(1) = CStr(DayDiff) & " Tage"
        ElseIf DayDiff Mod 7 = 0 Then
            ' Exact multiples of seven are shown in weeks: 7 gives "1 Woche", 14 gives "2 Wochen".
            ' The / operator yields a Double, and a whole value prints without decimals.
            If DayDiff / 7 = 1 Then
                result(1) = DayDiff / 7 & " Woche"
            Else
                result(1) = DayDiff / 7 & " Wochen"
            End If

        Else
            ' Other lengths are split into whole weeks and remaining days by \ and Mod: DayDiff 10
            ' gives "1 Wochen und 3 Tage", 17 gives "2 Wochen und 3 Tage".
            result(1) = CInt(DayDiff \ 7) & " Wochen und " & DayDiff Mod 7 & " Tage"
        End If
        Return result

    End Function

    ''' <summary>
    ''' Produces the daily plan for one date. It writes one tbl_Trainingseinheit print row per unit
    ''' of that day and one Übungen print row per strength, endurance or other exercise, plus a
    ''' tbl_Bemerkung row with the remark of the day's cycle. If no day exists for the date, the
    ''' dsPrint comes back empty.
    ''' </summary>
    Public Function DruckeTagesplan(ByVal Trainingstag As Date) As dsPrint

        Dim Daten As New dsPrint
        Dim Tage() As DataRow
        Dim tag_ID As Integer
        Dim TagZyklus_ID As Integer = -1
        Dim strDate As String = ""
        Dim TrainingseinheitRow As DataRow
        Dim TrainingseinheitPrintRow As dsPrint.tbl_TrainingseinheitRow
        Dim UebungenPrintRow As dsPrint.ÜbungenRow
        Dim UebungenRow As dsData.KraftRow
        Dim AusdauerPrintRow As dsPrint.ÜbungenRow
        Dim AusdauerDatenRow As dsData.AusdauerRow
        Dim SonstigeDatenRow As dsData.SonstigeRow
        Dim SonstigePrintrow As dsPrint.ÜbungenRow
        Dim TrainingseinheitID As Int16
        Dim BemerkungRow_dsPrint As dsPrint.tbl_BemerkungRow

        ' Same month/day/year # literal as in the range reports, here used for an equality match
        ' on Datum.
        strDate = "#" & Trainingstag.Month & "/" & Trainingstag.Day & "/" & Trainingstag.Year & "#"

        tag_ID = 0
        TrainingseinheitID = 0
        'Der Tag wird gesucht

        Tage = _daten.tbl_Tage.Select("Datum =" & strDate)
        'wird angewendet, wenn der Tag vorhanden ist
        If Not Tage.GetUpperBound(0) = -1 Then
            ' GetUpperBound(0) is -1 only for an empty array. If several days share the date, only
            ' the first one returned is used.
            tag_ID = CInt(Tage(0)("Tag_ID"))
            TagZyklus_ID = CInt(Tage(0)("Zyklus_ID"))

            Dim Trainingseinheiten() As DataRow
            Trainingseinheiten = _daten.tbl_Trainingseinheit.Select("Tag_ID=" & tag_ID)


            For j As Integer = 0 To Trainingseinheiten.Length - 1
                TrainingseinheitRow = Trainingseinheiten(j)
                'Trainingseinheit wird geschrieben

                TrainingseinheitPrintRow = CType(Daten.tbl_Trainingseinheit.NewRow, dsPrint.tbl_TrainingseinheitRow)
                With TrainingseinheitPrintRow
                    .Name = TrainingseinheitRow("Name")
                    .Startzeit = CDate(TrainingseinheitRow("Startzeit"))
                    If Not IsDBNull(TrainingseinheitRow("Bemerkung")) Then
                        .Bemerkung = TrainingseinheitRow("Bemerkung")
                    Else
                        .Bemerkung = " "
                    End If

                End With
                ' The ID is read from the newly created print row, not from the source unit, so
                ' exercise print rows are linked via TE_ID to the print-side unit. The conversion
                ' to Int16 throws OverflowException above 32767.
                TrainingseinheitID = CType(TrainingseinheitPrintRow.Trainingseinheit_ID, Int16)

                Dim KraftRows() As DataRow
                ' The source unit's own Trainingseinheit_ID is what links it to its exercises in
                ' the Kraft, Ausdauer and Sonstige tables.
                KraftRows = _daten.Kraft.Select("TE_ID=" & TrainingseinheitRow("Trainingseinheit_ID"))
                For i As Integer = 0 To KraftRows.Length - 1
                    UebungenRow = CType(KraftRows(i), dsData.KraftRow)
                    UebungenPrintRow = CType(Daten.Übungen.NewRow, dsPrint.ÜbungenRow)
                    With UebungenPrintRow
                        .Übungsart = UebungenRow("Art")
                        .TE_Name = TrainingseinheitRow("Name")
                        .Übungsname = UebungenRow("Übungsname")
                        .TE_ID = TrainingseinheitID
                        ' pos is carried over as Single, presumably for ordering within the unit
                        ' in the printed report.
                        .pos = CType(UebungenRow("pos"), Single)
                        .Bemerkung = CType(UebungenRow("Bemerkung"), String)
                        If Not UebungenRow.IsLeistung_sollNull Then
                            .Leistung_soll = UebungenRow.Leistung_soll
                        End If
                        If Not UebungenRow.IsWh_sollNull Then
                            .WH_soll = UebungenRow.Wh_soll
                        End If
                        If Not UebungenRow.IsSatz_sollNull Then
                            .Satz_Soll = UebungenRow.Satz_soll
                        End If
                        If Not UebungenRow.IsPause_sollNull Then
                            .Pause_soll = UebungenRow.Pause_soll
                        End If
                    End With
                    ' All three exercise kinds go into the same Übungen table and are told apart
                    ' by Übungsart. Strength rows fill the set, repetition and rest targets;
                    ' endurance and other rows fill Dauer_soll instead.
                    Daten.Übungen.Rows.Add(UebungenPrintRow)
                Next
                Dim AusdauerRows() As DataRow
                AusdauerRows = _daten.Ausdauer.Select("TE_ID=" & TrainingseinheitRow("Trainingseinheit_ID"))
                For i As Integer = 0 To AusdauerRows.Length - 1
                    AusdauerDatenRow = CType(AusdauerRows(i), dsData.AusdauerRow)
                    AusdauerPrintRow = CType(Daten.Übungen.NewRow, dsPrint.ÜbungenRow)
                    With AusdauerPrintRow
                        .Übungsart = AusdauerDatenRow("Art")
                        .TE_Name = TrainingseinheitRow("Name")
                        .Übungsname = AusdauerDatenRow("Übungsname")
                        .pos = CType(AusdauerDatenRow("pos"), Single)
                        If Not AusdauerDatenRow.IsBemerkungNull Then
                            .Bemerkung = CType(AusdauerDatenRow("Bemerkung"), String)
                        End If
                        .TE_ID = TrainingseinheitID
                        If Not AusdauerDatenRow.IsLeistung_sollNull Then
                            .Leistung_soll = CStr(AusdauerDatenRow("Leistung_soll"))
                        End If

                        If Not AusdauerDatenRow.IsDauer_sollNull Then
                            .Dauer_soll = CStr(AusdauerDatenRow("Dauer_soll"))
                        End If

                    End With
                    Daten.Übungen.Rows.Add(AusdauerPrintRow)
                Next

                Dim SonstigeRows() As DataRow
                SonstigeRows = _daten.Sonstige.Select("TE_ID=" & TrainingseinheitRow("Trainingseinheit_ID"))
                For i As Integer = 0 To SonstigeRows.Length - 1
                    SonstigeDatenRow = CType(SonstigeRows(i), dsData.SonstigeRow)
                    SonstigePrintrow = CType(Daten.Übungen.NewRow, dsPrint.ÜbungenRow)
                    With SonstigePrintrow
                        .Übungsart = SonstigeDatenRow("Art")
                        .TE_Name = TrainingseinheitRow("Name")
                        .Übungsname = SonstigeDatenRow("Übungsname")
                        .pos = CType(SonstigeDatenRow("pos"), Single)
                        If Not SonstigeDatenRow.IsBemerkungNull Then
                            .Bemerkung = CType(SonstigeDatenRow("Bemerkung"), String)
                        End If
                        .TE_ID = TrainingseinheitID
                        If Not SonstigeDatenRow.IsDauer_sollNull Then
                            .Dauer_soll = CStr(SonstigeDatenRow("Dauer_soll"))
                        End If

                    End With
                    Daten.Übungen.Rows.Add(SonstigePrintrow)
                Next

                ' The unit print row is added after its exercises; its values were fixed when it
                ' was created, so the order does not affect the TE_ID already copied.
                Daten.tbl_Trainingseinheit.Rows.Add(TrainingseinheitPrintRow)
            Next
        End If

        ' TagZyklus_ID stays -1 only when no day was found, so a remark row exists whenever the
        ' date had a day, even one with no units. The cycle must exist in tbl_Zyklen.
        If Not TagZyklus_ID = -1 Then
            'Bemerkung des Zyklus, zu dem der Tag gehört
            BemerkungRow_dsPrint = CType(Daten.tbl_Bemerkung.NewRow, dsPrint.tbl_BemerkungRow)
            If Not _daten.tbl_Zyklen.FindByZyklus_ID(TagZyklus_ID).IsBemerkungNull Then
                BemerkungRow_dsPrint.Bemerkung = CType(_daten.tbl_Zyklen.FindByZyklus_ID(TagZyklus_ID).Bemerkung, String)
            End If
            Daten.tbl_Bemerkung.Rows.Add(BemerkungRow_dsPrint)
        End If

        Return Daten
    End Function

    ''' <summary>
    ''' Produces one tbl_Ernähungsplan row per day in the inclusive date range, with macronutrient
    ''' targets in grams and kcal and the day's supplements. Protein in grams is derived from the
    ''' g/kg target times the body weight stored on the day's cycle. Fat is whatever is left of the
    ''' kcal target after protein and carbohydrates.
    ''' </summary>
    Public Function DruckeErnaehrungsplan(ByVal vonDatum As Date, ByVal bisDatum As Date) As dsPrint

        Dim Daten As New dsPrint

        Dim TageRow As dsData.tbl_TageRow
        Dim ErnähungsplanRow As dsPrint.tbl_ErnähungsplanRow
        Dim String_select As String, VonDatumString As String, BisdatumString As String
        Dim gewählteTage As DataRow()
        Dim ErnährungsplanRow As dsData.tbl_ErnährungRow
        Dim sBuilder As StringBuilder
        Dim ZyklusRow As DataRow


        VonDatumString = "#" & vonDatum.Month & "/" & vonDatum.Day & "/" & vonDatum.Year & "#"
        BisdatumString = "#" & bisDatum.Month & "/" & bisDatum.Day & "/" & bisDatum.Year & "#"
        String_select = VonDatumString & " and Datum <= " & BisdatumString

        'Hole alle Tage zwischen ausgewähltem von bis Datum
        gewählteTage = _daten.tbl_Tage.Select("Datum >=" & String_select)
        'geht Tageweise durch
        For i As Integer = 0 To gewählteTage.Length - 1
            ' The day's cycle is looked up for its Gewicht; it must exist, because ZyklusRow is
            ' indexed without a null check.
            TageRow = CType(gewählteTage(i), dsData.tbl_TageRow)


            'hole den Zyklus des tages
            ZyklusRow = _daten.tbl_Zyklen.FindByZyklus_ID(TageRow.Zyklus_ID)


            ErnähungsplanRow = CType(Daten.tbl_Ernähungsplan.NewRow, dsPrint.tbl_ErnähungsplanRow)
            sBuilder = New StringBuilder
            ErnähungsplanRow.Tag = TageRow.Datum

            'Tageskategorie
            If Not TageRow.IsKategorieNull Then
                ErnähungsplanRow.Tageskategorie = TageRow.Kategorie
            End If

            'Ernährungsplan der Tage heraussuchen
            Dim Ernährungsplaene() As DataRow
            Ernährungsplaene = _daten.tbl_Ernährung.Select("Tag_ID = " & TageRow.Tag_ID)
            ' With several nutrition rows per day, each later row overwrites the fields it has
            ' values for.
            for j as INteger = 0 To Ernährungsplaene.length - 1
                ErnährungsplanRow = CType(Ernährungsplaene(j), dsData.tbl_ErnährungRow)

                'Kohlenhydrate in g Kohlenhydrate
                If Not ErnährungsplanRow.IsKohlenhydrate_g_sollNull Then
                    ErnähungsplanRow.Kohlenhydrate_in_g = ErnährungsplanRow.Kohlenhydrate_g_soll
                End If

                If Not ErnährungsplanRow.IsKohlenhydrate_g_sollNull Then
                    ' Carbohydrate grams are converted at 4.1 kcal per gram: 250 g gives 1025
                    ' kcal.
                    ErnähungsplanRow.Kohlenhydrate_in_kcal = Convert.ToDouble(ErnährungsplanRow.Kohlenhydrate_g_soll) * 4.1
                End If

                If Not ErnährungsplanRow.IsKategorie_sollNull Then
                    ErnähungsplanRow.Ernaeherungskategorie = ErnährungsplanRow.Kategorie_soll
                End If
                'Eiweiß
                If Not ErnährungsplanRow.IsEiweiß_g_kg_sollNull AndAlso Not IsDBNull(ZyklusRow("Gewicht")) Then
                    ' Grams of protein are g/kg times the cycle's weight: 2 g/kg at a weight of 80
                    ' gives 160 g, which at 4.1 kcal/g below becomes 656 kcal.
                    ErnähungsplanRow.Eiweiß_in_g = ErnährungsplanRow.Eiweiß_g_kg_soll * ZyklusRow("Gewicht")
                End If

                If Not ErnährungsplanRow.IsErnährung_kcal_sollNull Then
                    ErnähungsplanRow.Ernaehrung = ErnährungsplanRow.Ernährung_kcal_soll
                End If


                'kcal eiweiß
                If Not ErnährungsplanRow.IsEiweiß_g_kg_sollNull AndAlso Not IsDBNull(ZyklusRow("Gewicht")) Then
                    ErnähungsplanRow.Eiweiß_in_kcal = CDbl(ErnähungsplanRow.Eiweiß_in_g) * 4.1
                End If

                If Not ErnährungsplanRow.IsErnährung_kcal_sollNull AndAlso Not ErnährungsplanRow.IsKohlenhydrate_g_sollNull AndAlso Not ErnährungsplanRow.IsEiweiß_g_kg_sollNull AndAlso Not IsDBNull(ZyklusRow("Gewicht")) Then
                    ' Fat is computed only when the kcal target, carbohydrates, protein and weight
                    ' are all present, since it depends on the other two kcal values. With 2000
                    ' kcal, 656 kcal protein and 1025 kcal carbohydrates, 319 kcal remain for fat.
                    ' A target below protein plus carbohydrates gives a negative result.
                    ErnähungsplanRow.Fett_in_kcal = CDbl(ErnähungsplanRow.Ernaehrung) - CDbl(ErnähungsplanRow.Eiweiß_in_kcal) - CDbl(ErnähungsplanRow.Kohlenhydrate_in_kcal)

                    ' Fat kcal are converted at 9.3 kcal per gram and rounded to two decimals: 319
                    ' / 9.3 gives 34.3.
                    ErnähungsplanRow.Fett_in_g = Math.Round(CDbl(ErnähungsplanRow.Fett_in_kcal) / 9.3, 2)
                End If

                If Not ErnährungsplanRow.IsEiweiß_g_kg_sollNull Then
                    ErnähungsplanRow.Eiweiß_in_g_KG = ErnährungsplanRow.Eiweiß_g_kg_soll
                End If

                If Not ErnährungsplanRow.IsBemerkungNull Then
                    ErnähungsplanRow.Bemerkung = ErnährungsplanRow.Bemerkung
                End If

            next
            'Supplemente
            Dim supplementeRows() As DataRow
            supplementeRows = _daten.tbl_Supplemente.Select("Tag_ID=" & TageRow.Tag_ID)
            for j as Integer = 0 To supplementeRows.Length - 1
                Dim supplementeRow As dsData.tbl_SupplementeRow = CType(supplementeRows(j), dsData.tbl_SupplementeRow)
                If Not supplementeRow.IsProduktnameNull Then
                    ' Supplements without a product name are skipped; each other one adds "name
                    ' amount unit, ".
                    sBuilder.Append(supplementeRow.Produktname & " " & supplementeRow.Menge & " " & supplementeRow.Einheit & ", ")
                End If
            Next
            ' The length check keeps Remove from running on an empty builder when the day has no
            ' named supplements; otherwise it strips the final ", ".
            If sBuilder.Length > 0 Then
                sBuilder.Remove(sBuilder.Length - 2, 2)
            End If
            ErnähungsplanRow.Supplemente = sBuilder.ToString()


            Daten.tbl_Ernähungsplan.Rows.Add(ErnähungsplanRow)

        Next

        Return Daten
    End Function

    ''' <summary>
    ''' Returns the German weekday for the date: kurz gives the two-letter abbreviation followed by
    ''' a space, otherwise the full name without a trailing space.
    ''' </summary>
    Public Function HoleWochentag(ByVal Datum As Date, ByVal kurz As Boolean) As String
        Dim result As String = ""

        ' All seven DayOfWeek values are covered, so the empty initial result is never returned.
        Select Case Datum.DayOfWeek
            Case DayOfWeek.Monday
                If kurz Then
                    result = "Mo "
                Else
                    result = "Montag"
                End If
            Case DayOfWeek.Tuesday
                If kurz Then
                    result = "Di "
                Else
                    result = "Dienstag"
                End If
            Case DayOfWeek.Wednesday
                If kurz Then
                    result = "Mi "
                Else
                    result = "Mittwoch"
                End If
            Case DayOfWeek.Thursday
                If kurz Then
                    result = "Do "
                Else
                    result = "Donnerstag"
                End If
            Case DayOfWeek.Friday
                If kurz Then
                    result = "Fr "
                Else
                    result = "Freitag"
                End If
            Case DayOfWeek.Saturday
                If kurz Then
                    result = "Sa "
                Else
                    result = "Samstag"
                End If
            Case DayOfWeek.Sunday
                If kurz Then
                    result = "So "
                Else
                    result = "Sonntag"
                End If
        End Select

        Return result
    End Function

End Class
