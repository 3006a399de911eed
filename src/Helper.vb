' Maps a training log held in a typed dataset to the program's object model and back, and writes
' the whole dataset to an XML file after each edit. The Hole… functions select rows by Zyklus_ID,
' Tag_ID or TE_ID and nest them into cycles, days, units, exercises, supplements and nutrition.
' The Speichere… and Lösche… methods find rows by key, change them, call AcceptChanges and then
' SaveData. Units and exercises are created from a template dataset, where opt picks one target,
' all matching targets of a cycle, or those from a date on. Copy methods duplicate days with their
' child rows, and print methods fill report datasets.
Imports Microsoft.VisualBasic

Public Class Helper

    ''' <summary>
    ''' Dataset that every read, edit and save in this class works on. It is the caller's instance,
    ''' so rows changed here are visible to anyone else holding the same reference. It stays Nothing
    ''' when the parameterless constructor is used.
    ''' </summary>
    Private _daten As dsData
    ''' <summary>
    ''' Template dataset. Only TE_anlegen and the three …Übungeinfügen methods read from it, and
    ''' nothing in this class writes to it.
    ''' </summary>
    Private _datenVorlagen As dsVorlagen

    ''' <summary>
    ''' Speichert die Trainingsdaten in die Datenbank
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub SaveData()

        ' The whole dataset is written to the file named in My.Settings.Datendatei. A failed write
        ' is reported, so the user knows the changes were not saved.
        Try
            ' WriteXml replaces the file with the current rows of every table, so a single changed
            ' field still rewrites the whole log. Callers run AcceptChanges first, so no pending
            ' row states remain when the data is written.
            _daten.WriteXml(My.Settings.Datendatei)
        Catch ex As Exception
            MessageBox.Show("Die Trainingsdaten konnten nicht gespeichert werden!" + vbCrLf + ex.Message, "Datenfehler", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    ''' <summary>
    ''' Lädt die Datenbank
    ''' </summary>
    ''' <param name="Filename"></param>
    ''' <remarks></remarks>
    Sub ReadData(Filename As String)
        Try
            ' ReadXml fills the existing tables of _daten from the file. Any exception is caught
            ' and dropped, so a missing or unreadable file returns normally and the caller cannot
            ' tell whether data was loaded.
            _daten.ReadXml(Filename)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Leaves _daten and _datenVorlagen as Nothing. Only HoleWochentag does its work without them.
    ''' ReadData and SaveData catch the resulting NullReferenceException, and the other members let
    ''' it escape once they touch the dataset.
    ''' </summary>
    Sub New()

    End Sub


    ''' <summary>
    ''' Konstruktor
    ''' </summary>
    ''' <param name="Daten"></param>
    ''' <param name="DatenVorlagen"></param>
    ''' <remarks></remarks>
    Sub New(ByVal Daten As dsData, ByVal DatenVorlagen As dsVorlagen)
        ' Stores references, not copies. Edits go straight into the caller's dataset objects, and
        ' SaveData later writes that same dataset to disk.
        _daten = Daten
        _datenVorlagen = DatenVorlagen
    End Sub

    ''' <summary>
    ''' Gibt die Ernährungsdaten für einen Zeitraum zurück
    ''' </summary>
    ''' <param name="Zyklus_id"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function HoleErnährungsdaten(Zyklus_id As Integer) As ErnährungsDatenReihen
        ' Builds one entry per day of the given cycle that has nutrition data. Days without a
        ' tbl_Ernährung row are skipped, so the series can be shorter than the day list. No sort
        ' order is passed to Select, so the entries are not explicitly ordered by date.
        Dim Reihe As New ErnährungsDatenReihen()
        Dim x As ErnährungDaten
        For Each Day As DataRow In _daten.tbl_Tage.Select("Zyklus_ID=" & Zyklus_id)
            x = New ErnährungDaten
            ' Select on a typed table returns an array of its typed row class, which is why the
            ' DirectCast to tbl_ErnährungRow() succeeds. Only the first matching row of a day is
            ' used below.
            Dim ErnährungDataRows() As dsData.tbl_ErnährungRow = DirectCast(_daten.tbl_Ernährung.Select("Tag_ID = " & Day.Item("Tag_ID")), dsData.tbl_ErnährungRow())
            ' GetUpperBound(0) is -1 for an empty array, so this tests for at least one nutrition
            ' row on the day.
            If ErnährungDataRows.GetUpperBound(0) >= 0 Then
                With x
                    ' These columns are read without a null check and assigned late-bound, so they
                    ' must hold values; a DBNull there makes the conversion to the property type
                    ' fail. Only Kategorie_soll, Kategorie_ist and Bemerkung may be DBNull, in
                    ' which case the property keeps its default.
                    .Ernährungs_ID = ErnährungDataRows(0).Item(_daten.tbl_Ernährung.Ernährungs_IDColumn)
                    .Eiweiß_g_kg_Soll = ErnährungDataRows(0).Item(_daten.tbl_Ernährung.Eiweiß_g_kg_sollColumn)
                    .Eiweiß_g_kg_Ist = ErnährungDataRows(0).Item(_daten.tbl_Ernährung.Eiweiß_g_kg_istColumn)
                    .Ernährung_kcal_Soll = ErnährungDataRows(0).Item(_daten.tbl_Ernährung.Ernährung_kcal_sollColumn)
                    .Ernährung_kcal_Ist = ErnährungDataRows(0).Item(_daten.tbl_Ernährung.Ernährung_kcal_istColumn)
                    If Not ErnährungDataRows(0).IsKategorie_sollNull Then
                        .Kategorie_soll = ErnährungDataRows(0).Item(_daten.tbl_Ernährung.Kategorie_sollColumn)
                    End If
                    If Not ErnährungDataRows(0).IsKategorie_istNull Then
                        .Kategorie_ist = ErnährungDataRows(0).Item(_daten.tbl_Ernährung.Kategorie_istColumn)
                    End If
                    .Körpergewicht = ErnährungDataRows(0).Item(_daten.tbl_Ernährung.GewichtColumn)
                    .Kohlenhydrate_g_soll = ErnährungDataRows(0).Item(_daten.tbl_Ernährung.Kohlenhydrate_g_sollColumn)
                    .Kohlenhydrate_g_Ist = ErnährungDataRows(0).Item(_daten.tbl_Ernährung.Kohlenhydrate_g_istColumn)
                    ' Label that joins the day's date and category with " - ". The date part is
                    ' the default string form of the Datum value in the current culture.
                    .TagesKategorie = Day.Item("Datum") & " - " & Day.Item("Kategorie")
                    If Not ErnährungDataRows(0).IsBemerkungNull Then
                        .Bemerkung = ErnährungDataRows(0).Item(_daten.tbl_Ernährung.BemerkungColumn)
                    End If

                End With
                ' Only days that passed the row check above are added. The loop variable x is
                ' replaced with a new object for each day, so entries never share an instance.
                Reihe.Add(x)
            End If
        Next
        Return Reihe
    End Function

    ''' <summary>
    ''' Gibt eine Ernährungsreihe pro Tag zurück
    ''' </summary>
    ''' <param name="Tag_id"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetErnährungreiheProTag(Tag_id As Integer) As ErnährungDaten
        ' Returns the nutrition data of one day as an object. When the day has no tbl_Ernährung
        ' row, a new ErnährungDaten with default values is returned instead of Nothing. Unlike
        ' HoleErnährungsdaten, every column here is null-checked before it is read.
        Dim r As New ErnährungDaten

        Dim ErnährungDataRows() As dsData.tbl_ErnährungRow = DirectCast(_daten.tbl_Ernährung.Select("Tag_ID = " & Tag_id), dsData.tbl_ErnährungRow())
        If ErnährungDataRows.GetUpperBound(0) >= 0 Then
            With r
                ' Bemerkung becomes an empty string when null. The numeric and category fields are
                ' left unset instead, so this is the only field given an explicit fallback.
                If Not ErnährungDataRows(0).IsBemerkungNull Then
                    .Bemerkung = ErnährungDataRows(0).Bemerkung
                Else
                    .Bemerkung = ""
                End If
                If Not ErnährungDataRows(0).IsEiweiß_g_kg_istNull Then
                    .Eiweiß_g_kg_Ist = Convert.ToSingle(ErnährungDataRows(0).Eiweiß_g_kg_ist)
                End If
                If Not ErnährungDataRows(0).IsEiweiß_g_kg_sollNull Then
                    .Eiweiß_g_kg_Soll = Convert.ToSingle(ErnährungDataRows(0).Eiweiß_g_kg_soll)
                End If
                If Not ErnährungDataRows(0).IsErnährung_kcal_istNull Then
                    .Ernährung_kcal_Ist = Convert.ToSingle(ErnährungDataRows(0).Ernährung_kcal_ist)
                End If
                If Not ErnährungDataRows(0).IsErnährung_kcal_sollNull Then
                    .Ernährung_kcal_Soll = Convert.ToSingle(ErnährungDataRows(0).Ernährung_kcal_soll)
                End If
                If Not ErnährungDataRows(0).IsKohlenhydrate_g_istNull Then
                    .Kohlenhydrate_g_Ist = Convert.ToSingle(ErnährungDataRows(0).Kohlenhydrate_g_ist)
                End If
                If Not ErnährungDataRows(0).IsKohlenhydrate_g_sollNull Then
                    .Kohlenhydrate_g_soll = Convert.ToSingle(ErnährungDataRows(0).Kohlenhydrate_g_soll)
                End If
                If Not ErnährungDataRows(0).IsKategorie_istNull Then
                    .Kategorie_ist = ErnährungDataRows(0).Kategorie_ist
                End If
                If Not ErnährungDataRows(0).IsKategorie_sollNull Then
                    .Kategorie_soll = ErnährungDataRows(0).Kategorie_soll
                End If
                If Not ErnährungDataRows(0).IsGewichtNull Then
                    .Körpergewicht = Convert.ToSingle(ErnährungDataRows(0).Gewicht)
                End If
                ' Ernährungs_ID is the key that SpeichereErnährungsDaten later passes to
                ' FindByErnährungs_ID, so this object can only be written back through it.
                .Ernährungs_ID = ErnährungDataRows(0).Ernährungs_ID
            End With
        End If

        Return r
    End Function

    ''' <summary>
    ''' Gibt alle Zyklen mit Tagen, Übungen etc zurück
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function HoleZyklen() As Zyklen
        ' Builds the full object tree for every cycle in tbl_Zyklen, in the table's row order.
        ' Each day is loaded through HoleTrainingsTag, which also loads units, exercises,
        ' supplements and the cycle's nutrition series, so the work grows with the number of days
        ' times their child rows.
        Dim _zyklen As New Zyklen()

        For Each cycle As dsData.tbl_ZyklenRow In _daten.tbl_Zyklen.Rows
            Dim z As New Zyklus
            With z
                If Not cycle.IsZyklusnameNull Then
                    .Zyklusname = cycle.Zyklusname
                End If
                If Not cycle.IsBemerkungNull Then
                    .Bemerkung = cycle.Bemerkung
                End If
                If Not cycle.IsGewichtNull Then
                    .Gewicht = cycle.Gewicht
                End If
                .Zyklus_ID = cycle.Item("Zyklus_ID")
            End With

            ' Days are sorted by Datum ascending, so z.Tage is in calendar order no matter in
            ' which order the rows were added.
            For Each tag As dsData.tbl_TageRow In _daten.tbl_Tage.Select("Zyklus_ID = " & z.Zyklus_ID, "Datum asc")
                z.Tage.Add(HoleTrainingsTag(tag.Tag_ID))
            Next

            _zyklen.Add(z)
        Next
        Return _zyklen
    End Function

    ''' <summary>
    ''' Holt Supplementdaten
    ''' </summary>
    ''' <param name="Id"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function HoleSupplemente(Id As Integer) As SupplementReihe
        ' Collects the rows of tbl_Supplemente for one day. SpeichereSupplement and
        ' LöscheSupplement work on tbl_Supplemente_ist instead. In this class, tbl_Supplemente
        ' rows are only added by the two copy methods, which duplicate them onto new days.
        Dim _supplemente As New SupplementReihe()
        Dim _sup As Supplemente

        For Each Supp As dsData.tbl_SupplementeRow In _daten.tbl_Supplemente.Select("Tag_ID =" & Id)
            _sup = New Supplemente()
            With _sup
                ' Supplement_ID is taken from the row. The object's Tag_ID is not filled here, and
                ' optional columns that are DBNull leave the matching property at its default.
                .Supplement_ID = Supp.Item("Supplement_ID")
                If Not Supp.IsEinheitNull Then
                    .Einheit = Supp.Einheit
                End If
                If Not Supp.IsProduktnameNull Then
                    .Produktname = Supp.Produktname
                End If
                If Not Supp.IsMengeNull Then
                    ' Menge is converted with Convert.ToSingle here, while HoleSupplemente_ist
                    ' assigns the same column directly.
                    .Menge = Convert.ToSingle(Supp.Menge)
                End If
            End With
            _supplemente.Add(_sup)
        Next

        Return _supplemente
    End Function

    ''' <summary>
    ''' Holt Supplementdaten
    ''' </summary>
    ''' <param name="Id"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function HoleSupplemente_ist(Id As Integer) As SupplementReihe
        ' Same mapping as HoleSupplemente, but it reads tbl_Supplemente_ist, the table that
        ' SpeichereSupplement appends to and LöscheSupplement removes from. The Supplement_ID set
        ' here is the key LöscheSupplement expects.
        Dim _supplemente As New SupplementReihe()
        Dim _sup As Supplemente

        For Each Supp As dsData.tbl_Supplemente_istRow In _daten.tbl_Supplemente_ist.Select("Tag_ID =" & Id)
            _sup = New Supplemente()
            With _sup
                .Supplement_ID = Supp.Item("Supplement_ID")
                If Not Supp.IsEinheitNull Then
                    .Einheit = Supp.Einheit
                End If
                If Not Supp.IsProduktnameNull Then
                    .Produktname = Supp.Produktname
                End If
                If Not Supp.IsMengeNull Then
                    .Menge = Supp.Menge
                End If
            End With
            _supplemente.Add(_sup)
        Next

        Return _supplemente
    End Function


    ''' <summary>
    ''' Holt ein Trainingsreihe für einen Tag. Ob die Einheit wirklich trainiert wurde wird nicht geprüft.
    ''' </summary>
    ''' <param name="Tag_ID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function HoleTrainingseinheiten(Tag_ID As Integer) As Trainingseinheiten
        ' Loads every training unit of a day and, for each unit, its exercises from the Kraft,
        ' Ausdauer and Sonstige tables into three separate lists. The three tables share one
        ' position sequence per unit (see findlastpos and the delete methods). Each list is sorted
        ' by pos, but restoring one combined order needs the pos values.
        Dim _einheiten As New Trainingseinheiten()
        For Each _einheit As dsData.tbl_TrainingseinheitRow In _daten.tbl_Trainingseinheit.Select("Tag_ID =" & Tag_ID)
            Dim e As New Trainingseinheit()
            With e
                .Trainingseinheit_ID = _einheit.Item("Trainingseinheit_ID")
                .Tag_ID = _einheit.Item("Tag_ID")
                If Not _einheit.IsStartzeitNull Then
                    ' Only the time part is kept, as the current culture's short time text. For
                    ' example, a Startzeit at 18:05 becomes "18:05" under a 24-hour culture.
                    .Startzeit = _einheit.Startzeit.ToShortTimeString()
                End If
                If Not _einheit.IsPosNull Then
                    .Position = _einheit.Pos
                End If
                If Not _einheit.IsNameNull Then
                    .Name = _einheit.Name
                End If

                If Not _einheit.IsBemerkungNull Then
                    .Bemerkung = _einheit.Bemerkung
                End If

            End With

            ' Each exercise row is linked to its unit by TE_ID. Sorting by pos keeps the order in
            ' which the rows were placed when they were created.
            For Each _row As dsData.KraftRow In _daten.Kraft.Select("TE_ID=" & e.Trainingseinheit_ID, "pos asc")
                Dim kraftÜbung As New KraftÜbung()
                With kraftÜbung
                    If Not _row.IsÜbungsnameNull Then
                        .Übungsname = _row.Übungsname
                    End If
                    If Not _row.IsBemerkungNull Then
                        .Bemerkung = _row.Bemerkung
                    End If
                    .TE_ID = _row.Item("TE_ID")
                    If Not _row.IsEinheitNull Then
                        .Übungseinheit = _row.Einheit
                    End If

                    If Not _row.IsÜbungsnameNull Then
                        .Übungsname = _row.Übungsname
                    End If
                    If Not _row.IsPause_istNull Then
                        .Pause_ist = _row.Pause_ist
                    End If
                    If Not _row.IsPause_sollNull Then
                        .Pause_soll = _row.Pause_soll
                    End If
                    If Not _row.IsWh_istNull Then
                        .Wh_ist = _row.Wh_ist
                    End If
                    If Not _row.IsWh_sollNull Then
                        .Wh_soll = _row.Wh_soll
                    End If
                    If Not _row.IsSatz_istNull Then
                        .Satz_ist = _row.Satz_ist
                    End If
                    If Not _row.IsSatz_sollNull Then
                        .Satz_soll = _row.Satz_soll
                    End If
                    If Not _row.IsLeistung_istNull Then
                        .Leistung_ist = _row.Leistung_ist
                    End If
                    If Not _row.IsLeistung_sollNull Then
                        .Leistung_soll = _row.Leistung_soll
                    End If
                    If Not _row.IsArtNull Then
                        .Art = _row.Art
                    End If
                    If Not _row.IsposNull Then
                        .pos = _row.pos
                    End If
                    ' ID is the key that SpeichereKraftÜbung and LöscheKraftÜbung pass to
                    ' FindByID. It is what ties this object back to its row for saving or
                    ' deleting.
                    .ID = _row.ID
                    ' IsDirty is set to False after all assignments, so any flag raised while
                    ' filling the object is cleared.
                    .IsDirty = False
                End With
                e.KraftÜbungen.Add(kraftÜbung)
            Next

            ' Ausdauer rows are mapped the same way, with duration and performance values instead
            ' of sets, repetitions and rest.
            For Each _row As dsData.AusdauerRow In _daten.Ausdauer.Select("TE_ID=" & e.Trainingseinheit_ID, "pos asc")
                Dim ausdauerÜbung As New AusdauerÜbung()
                With ausdauerÜbung
                    If Not _row.IsÜbungsnameNull Then
                        .Übungsname = _row.Übungsname
                    End If
                    If Not _row.IsBemerkungNull Then
                        .Bemerkung = _row.Bemerkung
                    End If
                    .TE_ID = _row.Item("TE_ID")
                    If Not _row.IsEinheitNull Then
                        .Übungseinheit = _row.Einheit
                    End If

                    If Not _row.IsÜbungsnameNull Then
                        .Übungsname = _row.Übungsname
                    End If
                    If Not _row.IsArtNull Then
                        .Art = _row.Art
                    End If
                    If Not _row.IsDauer_istNull Then
                        .Dauer_ist = _row.Dauer_ist
                    End If
                    If Not _row.IsDauer_sollNull Then
                        .Dauer_soll = _row.Dauer_soll
                    End If
                    If Not _row.IsLeistung_istNull Then
                        .Leistung_ist = _row.Leistung_ist
                    End If
                    If Not _row.IsLeistung_sollNull Then
                        .Leistung_soll = _row.Leistung_soll
                    End If
                    If Not _row.IsposNull Then
                        .pos = _row.pos
                    End If
                    .ID = _row.ID
                    .IsDirty = False
                End With
                e.AusdauerÜbungen.Add(ausdauerÜbung)
            Next

            ' Besides the common name, remark, unit and position, Sonstige rows carry only
            ' duration values.
            For Each _row As dsData.SonstigeRow In _daten.Sonstige.Select("TE_ID=" & e.Trainingseinheit_ID, "pos asc")
                Dim sonstigeÜbung As New SonstigeÜbung()
                With sonstigeÜbung
                    If Not _row.IsÜbungsnameNull Then
                        .Übungsname = _row.Übungsname
                    End If
                    If Not _row.IsBemerkungNull Then
                        .Bemerkung = _row.Bemerkung
                    End If
                    .TE_ID = _row.Item("TE_ID")
                    If Not _row.IsEinheitNull Then
                        .Übungseinheit = _row.Einheit
                    End If

                    If Not _row.IsÜbungsnameNull Then
                        .Übungsname = _row.Übungsname
                    End If
                    If Not _row.IsDauer_istNull Then
                        .Dauer_ist = _row.Dauer_ist
                    End If
                    If Not _row.IsDauer_sollNull Then
                        .Dauer_soll = _row.Dauer_soll
                    End If
                    If Not _row.IsposNull Then
                        .pos = _row.pos
                    End If
                    .ID = _row.ID
                    .IsDirty = False
                End With
                e.SonstigeÜbungen.Add(sonstigeÜbung)
            Next
            ' The unit's own flag is cleared last, after its three exercise lists are filled.
            e.IsDirty = False
            _einheiten.Add(e)
        Next


        Return _einheiten

    End Function

    ''' <summary>
    ''' Holt einen Trainingstag inklusive Einheiten, Supplementdaten und Ernährungsdaten
    ''' </summary>
    ''' <param name="Tag_ID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function HoleTrainingsTag(Tag_ID As Integer) As Trainingstag
        ' Loads one day with all its child data. FindByTag_ID returns Nothing for an unknown key,
        ' and the first property access then throws, so Tag_ID must exist in tbl_Tage.
        Dim Tag As New Trainingstag()
        Dim row As dsData.tbl_TageRow = _daten.tbl_Tage.FindByTag_ID(Tag_ID)
        With Tag

            .Tag_ID = row.Tag_ID
            If Not row.IsAllgemeine_VerfassungNull Then
                .Allgemeine_Verfassung = row.Allgemeine_Verfassung
            End If
            If Not row.IsBemerkungNull Then
                .Bemerkung = row.Bemerkung
            End If
            If Not row.IsCPKNull Then
                .CPK = Convert.ToSingle(row.CPK)
            End If
            If Not row.IsDatumNull Then
                .Datum = row.Datum
            End If
            If Not row.IsEntspannungNull Then
                .Entspannung = row.Entspannung
            End If
            If Not row.IsFeld1Null Then
                .Feld1 = row.Feld1
            End If
            If Not row.IsFeld2Null Then
                .Feld2 = row.Feld2
            End If
            If Not row.IsFeld3Null Then
                .Feld3 = row.Feld3
            End If
            If Not row.IsFeld4Null Then
                .Feld4 = row.Feld4
            End If
            If Not row.IsFeld5Null Then
                .Feld5 = row.Feld5
            End If

            If Not row.IsGewichtNull Then
                .Gewicht = Convert.ToSingle(row.Gewicht)
            End If
            If Not row.IsKategorieNull Then
                .Kategorie = row.Kategorie
            End If
            If Not row.IsNachtruheNull Then
                .Nachtruhe = row.Nachtruhe
            End If
            ' 0 is the column's default and means not measured; the property takes 20 to 180.
            If Not row.IsRuhepulsNull AndAlso row.Ruhepuls <> 0 Then
                .Ruhepuls = row.Ruhepuls
            End If
            If Not row.IsSchlafqualitätNull Then
                .Schlafqualitaet = row.Schlafqualität
            End If
            If Not row.IsUhrzeit_d_MessungNull Then
                .Uhrzeit_der_Messung = row.Uhrzeit_d_Messung
            End If
            If Not row.IsTagessollzustandNull Then
                .Tagessollzustand = row.Tagessollzustand
            End If
            If Not row.IsKörperfettNull Then
                .Körperfett = row.Körperfett
            End If
            If Not row.IsBemerkung_SupplementNull Then
                .Bemerkung_Supplement = row.Bemerkung_Supplement
            End If
            ' Units and supplements are loaded by this day's key, so they belong to this day only.
            .Trainingseinheiten = HoleTrainingseinheiten(.Tag_ID)
            .Supplemente = HoleSupplemente(.Tag_ID)
            ' Nutrition is loaded by the day's Zyklus_ID, not its Tag_ID. Each day of a cycle
            ' therefore carries the whole cycle's nutrition series, and HoleZyklen builds that
            ' series once per day.
            .ErnährungDaten = HoleErnährungsdaten(row.Zyklus_ID)
            ' Cleared after the child loads, so the returned day starts with IsDirty False.
            .IsDirty = False
        End With
        Return Tag
    End Function

    ''' <summary>
    ''' Speichert die Eigenschaften eines Trainingstages
    ''' </summary>
    ''' <param name="tag"></param>
    ''' <remarks></remarks>
    Sub SpeichereTrainingstag(tag As Trainingstag)
        ' Writes the editable day fields back to the row found by Tag_ID, then optionally fills
        ' weight and body-fat gaps, and saves. Datum, Zyklus_ID and Tagessollzustand are not
        ' copied from the object, so they keep their stored values. A Tag_ID missing from tbl_Tage
        ' leaves row as Nothing, and the With block throws.
        Dim row As dsData.tbl_TageRow = _daten.tbl_Tage.FindByTag_ID(tag.Tag_ID)

        With row
            .Gewicht = tag.Gewicht
            .CPK = tag.CPK
            .Schlafqualität = tag.Schlafqualitaet
            .Allgemeine_Verfassung = tag.Allgemeine_Verfassung

            .Kategorie = tag.Kategorie
            .Uhrzeit_d_Messung = tag.Uhrzeit_der_Messung
            .Ruhepuls = tag.Ruhepuls
            .Bemerkung = tag.Bemerkung
            .Nachtruhe = tag.Nachtruhe
            .Körperfett = tag.Körperfett
            .Feld1 = tag.Feld1
            .Feld2 = tag.Feld2
            .Feld3 = tag.Feld3
            .Feld4 = tag.Feld4
            .Feld5 = tag.Feld5
            .Entspannung = tag.Entspannung
            .Bemerkung_Supplement = tag.Bemerkung_Supplement
        End With
        ' With "Automatische Mittelwertberechnung" on, a measured value fills the gap days before it.
        If My.Settings.Berechnung Then
            ' Only a positive value starts the fill, since both Autoberechnung methods treat 0 as
            ' an empty day. The filled rows are changed before AcceptChanges and SaveData, so they
            ' reach the file in the same write.
            If tag.Gewicht > 0 Then AutoberechnungGewicht(row.Zyklus_ID, tag.Gewicht, tag.Datum)
            If tag.Körperfett > 0 Then AutoberechnungKörperfett(row.Zyklus_ID, tag.Körperfett, tag.Datum)
        End If
        _daten.AcceptChanges()
        SaveData()
    End Sub

    ''' <summary>
    ''' Berechnet die Gewichtsdaten automatisch
    ''' </summary>
    ''' <param name="Zyklus_ID">ID des aktuellen Zyklus</param>
    ''' <param name="Gewicht">zu berechnender Wert</param>
    ''' <param name="Tag">Datum des eingegebenen Wertes</param>
    ''' <remarks></remarks>
    Private Sub AutoberechnungGewicht(Zyklus_ID As Integer, Gewicht As Single, Tag As DateTime)
        ' Fills days with Gewicht 0 between the last earlier measurement and the new one. The
        ' cycle's days are walked newest first, and the first day before Tag with a positive
        ' weight supplies the previous value and its date. Weights are read through the typed
        ' property, so a DBNull weight on a day the scan reaches throws StrongTypingException.
        Dim r() As DataRow = _daten.tbl_Tage.Select("Zyklus_ID=" & Zyklus_ID, "Datum desc")
        Dim Datum As DateTime
        Dim Gewicht2, GewichtAuto As Single
        For Each d As dsData.tbl_TageRow In r
            If d.Datum < Tag Then
                If d.Gewicht > 0 Then
                    Gewicht2 = d.Gewicht
                    Datum = d.Datum
                    Exit For
                End If
            End If
        Next

        ' Gewicht2 stays 0 when no earlier day of the cycle has a positive weight. The range then
        ' starts at the cycle's first day, and the gaps take the new value unchanged, since there
        ' is nothing to average with.
        If Gewicht2 = 0 Then
            Dim r2() As DataRow = _daten.tbl_Tage.Select("Zyklus_ID=" & Zyklus_ID, "Datum asc")
            ' r2 is never empty here, because the day being saved belongs to this cycle and
            ' matches the filter.
            Datum = r2(0).Item("Datum")
            GewichtAuto = Gewicht
        Else
            ' Midpoint of the two measurements, rounded to two decimals. For example, 80 earlier
            ' and 81.5 now give 80.75, which every empty day in between receives.
            GewichtAuto = System.Math.Round((Gewicht2 + Gewicht) / 2, 2)
        End If
        Dim r3() As DataRow = _daten.tbl_Tage.Select("Zyklus_ID=" & Zyklus_ID, "Datum desc")
        Dim d1 As dsData.tbl_TageRow
        ' Only days with Datum from the start date up to but excluding Tag, and a weight of
        ' exactly 0, are filled. The earlier measured day is positive and so stays unchanged, and
        ' the saved day is excluded by the strict comparison. Example: 80 on the third day and 82
        ' entered on the seventh give 81 on days four to six if they held 0.
        For Each d2 As DataRow In r3
            d1 = d2
            If d1.Datum < Tag And d1.Datum >= Datum Then
                If d1.Gewicht = 0 Then
                    d1.Gewicht = GewichtAuto
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Berechnet die Körperfettdaten automatisch
    ''' </summary>
    ''' <param name="Zyklus_ID">ID des aktuellen Zyklus</param>
    ''' <param name="Körperfett">zu berechnender Wert</param>
    ''' <param name="Tag">Datum des eingegebenen Wertes</param>
    ''' <remarks></remarks>
    Private Sub AutoberechnungKörperfett(Zyklus_ID As Integer, Körperfett As Single, Tag As DateTime)
        ' Same gap-filling scheme as AutoberechnungGewicht, applied to the Körperfett column. The
        ' most recent earlier positive value and the new one are averaged to two decimals (for
        ' example, 18 and 17 give 17.5), and the result is written into the days holding 0 in
        ' between.
        Dim r() As DataRow = _daten.tbl_Tage.Select("Zyklus_ID=" & Zyklus_ID, "Datum desc")
        Dim Datum As DateTime
        Dim Körperfett2, Körperfettauto As Single
        For Each d As dsData.tbl_TageRow In r
            If d.Datum < Tag Then
                If d.Körperfett > 0 Then
                    Körperfett2 = d.Körperfett
                    Datum = d.Datum
                    Exit For
                End If
            End If
        Next

        ' No earlier positive body-fat value exists, so the fill starts at the cycle's first day
        ' and uses the new value as it is.
        If Körperfett2 = 0 Then
            Dim r2() As DataRow = _daten.tbl_Tage.Select("Zyklus_ID=" & Zyklus_ID, "Datum asc")
            Datum = r2(0).Item("Datum")
            Körperfettauto = Körperfett
        Else
            Körperfettauto = System.Math.Round((Körperfett2 + Körperfett) / 2, 2)
        End If
        Dim r3() As DataRow = _daten.tbl_Tage.Select("Zyklus_ID=" & Zyklus_ID, "Datum desc")
        For Each d2 As dsData.tbl_TageRow In r3
            Dim d1 As dsData.tbl_TageRow = d2
            If d1.Datum < Tag And d1.Datum >= Datum Then
                If d1.Körperfett = 0 Then
                    d1.Körperfett = Körperfettauto
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Speichert die Eigenschaften einer Kraftübung
    ''' </summary>
    ''' <param name="übung"></param>
    ''' <remarks></remarks>
    Sub SpeichereKraftÜbung(übung As KraftÜbung)
        ' Copies the ist and soll values, remark and unit back to the Kraft row with the
        ' exercise's ID. Übungsname, Art and pos are not written and keep their stored values. An
        ' ID not present in Kraft leaves row as Nothing, and the With block throws.
        Dim row As dsData.KraftRow = _daten.Kraft.FindByID(übung.ID)

        With row
            .Pause_ist = übung.Pause_ist
            .Pause_soll = übung.Pause_soll
            .Wh_ist = übung.Wh_ist
            .Wh_soll = übung.Wh_soll
            .Satz_ist = übung.Satz_ist
            .Satz_soll = übung.Satz_soll
            .Leistung_ist = übung.Leistung_ist
            .Leistung_soll = übung.Leistung_soll
            .Bemerkung = übung.Bemerkung
            .Einheit = übung.Übungseinheit
        End With
        _daten.AcceptChanges()
        SaveData()
    End Sub

    ''' <summary>
    ''' Speichert die Eigenschaften einer Ausdauerübung
    ''' </summary>
    ''' <param name="übung"></param>
    ''' <remarks></remarks>
    Sub SpeichereAusdauerÜbung(übung As AusdauerÜbung)
        ' Ausdauer counterpart: writes durations, performance values, remark and unit. Name, Art
        ' and pos keep their stored values.
        Dim row As dsData.AusdauerRow = _daten.Ausdauer.FindByID(übung.ID)

        With row
            .Dauer_ist = übung.Dauer_ist
            .Dauer_soll = übung.Dauer_soll
            .Bemerkung = übung.Bemerkung
            .Leistung_ist = übung.Leistung_ist
            .Leistung_soll = übung.Leistung_soll
            .Einheit = übung.Übungseinheit
        End With
        _daten.AcceptChanges()
        SaveData()
    End Sub

    '''<summary>
    ''' Speichert die Eigenschaften einer Sonstigeübung
    ''' </summary>
    ''' <param name="übung"></param>
    ''' <remarks></remarks>
    Sub SpeichereSonstigeÜbung(übung As SonstigeÜbung)
        ' Sonstige counterpart: only durations, remark and unit are written back.
        Dim row As dsData.SonstigeRow = _daten.Sonstige.FindByID(übung.ID)

        With row
            .Dauer_ist = übung.Dauer_ist
            .Dauer_soll = übung.Dauer_soll
            .Bemerkung = übung.Bemerkung

            .Einheit = übung.Übungseinheit
        End With
        _daten.AcceptChanges()
        SaveData()
    End Sub

    ''' <summary>
    ''' Speichert die Eigenschaften einer Ernährungsreihe
    ''' </summary>
    ''' <param name="daten"></param>
    ''' <remarks></remarks>
    Sub SpeichereErnährungsDaten(daten As ErnährungDaten)
        ' Writes the nutrition object back to the row with its Ernährungs_ID. An object that
        ' GetErnährungreiheProTag returned for a day without a row still has its default ID, so
        ' the lookup finds a row only if one has that key; otherwise the With block throws.
        ' Fett_g_soll is not touched here.
        Dim row As dsData.tbl_ErnährungRow = _daten.tbl_Ernährung.FindByErnährungs_ID(daten.Ernährungs_ID)
        With row
            .Bemerkung = daten.Bemerkung
            .Eiweiß_g_kg_ist = daten.Eiweiß_g_kg_Ist
            .Eiweiß_g_kg_soll = daten.Eiweiß_g_kg_Soll
            .Ernährung_kcal_ist = daten.Ernährung_kcal_Ist
            .Ernährung_kcal_soll = daten.Ernährung_kcal_Soll
            .Kategorie_soll = daten.Kategorie_soll
            .Kategorie_ist = daten.Kategorie_ist
            .Kohlenhydrate_g_ist = daten.Kohlenhydrate_g_Ist
            .Kohlenhydrate_g_soll = daten.Kohlenhydrate_g_soll
            .Gewicht = daten.Körpergewicht
        End With
        _daten.AcceptChanges()
        SaveData()
    End Sub

    ''' <summary>
    ''' Appends a new tbl_Supplemente_ist row for the object's Tag_ID without looking for an
    ''' existing one. Saving the same supplement twice therefore stores it twice, and the object's
    ''' Supplement_ID is not used.
    ''' </summary>
    Sub SpeichereSupplement(daten As Supplemente)
        Dim row As dsData.tbl_Supplemente_istRow = _daten.tbl_Supplemente_ist.NewRow()

        With row
            .Produktname = daten.Produktname
            .Tag_ID = daten.Tag_ID
            .Menge = daten.Menge
            .Einheit = daten.Einheit
        End With
        _daten.tbl_Supplemente_ist.Rows.Add(row)
        _daten.AcceptChanges()
        SaveData()
    End Sub

    ''' <summary>
    ''' Speichert eine Trainingseinheit
    ''' </summary>
    ''' <param name="daten"></param>
    ''' <remarks></remarks>
    Sub SpeichereTE(daten As Trainingseinheit)
        ' Only Bemerkung and Startzeit are written back. The unit's name, position and exercises
        ' stay as stored.
        Dim row As dsData.tbl_TrainingseinheitRow = _daten.tbl_Trainingseinheit.FindByTrainingseinheit_ID(daten.Trainingseinheit_ID)
        With row
            .Bemerkung = daten.Bemerkung
            .Startzeit = daten.Startzeit
        End With

        _daten.AcceptChanges()
        SaveData()
    End Sub

    ''' <summary>
    ''' Löscht eine Kraftübung aus der Datenbank
    ''' </summary>
    ''' <param name="Übungs_ID"></param>
    ''' <remarks></remarks>
    Sub LöscheKraftÜbung(Übungs_ID As Integer)
        ' Deletes one Kraft row and closes the gap in the unit's position sequence. Positions are
        ' shared by the Kraft, Ausdauer and Sonstige rows of a unit, so all three tables are
        ' renumbered. With positions 0 to 4 and pos 2 deleted, the rows at 3 and 4 move to 2 and
        ' 3.
        Dim r As DataRow = _daten.Kraft.FindByID(Übungs_ID)

        ' pos and TE_ID are read before the row is removed, because a removed row no longer gives
        ' access to its values. Both are held as Int16, so a TE_ID above 32767 throws
        ' OverflowException on conversion.
        Dim pos As Int16 = r.Item("pos")
        Dim TE_ID As Int16 = r.Item("TE_ID")
        ' FindByID is called again with the same key and returns the same row as r.
        _daten.Kraft.RemoveKraftRow(_daten.Kraft.FindByID(Übungs_ID))
        For Each d As DataRow In _daten.Kraft.Select("TE_ID=" & TE_ID)
            If d.Item("pos") > pos Then
                d.Item("pos") = d.Item("pos") - 1
            End If
        Next
        For Each x As DataRow In _daten.Ausdauer.Select("TE_ID=" & TE_ID)
            If x.Item("pos") > pos Then
                x.Item("pos") = x.Item("pos") - 1
            End If
        Next
        For Each x As DataRow In _daten.Sonstige.Select("TE_ID=" & TE_ID)
            If x.Item("pos") > pos Then
                x.Item("pos") = x.Item("pos") - 1
            End If
        Next

        _daten.AcceptChanges()
        SaveData()
    End Sub

    ''' <summary>
    ''' Löscht eine Kraftübung aus der Datenbank
    ''' </summary>
    ''' <param name="Übungs_ID"></param>
    ''' <remarks></remarks>
    Sub LöscheKraftausdauerÜbung(Übungs_ID As Integer)
        ' Kraftausdauer exercises are stored in the Kraft table (see TE_anlegen), so this deletes
        ' and renumbers exactly as LöscheKraftÜbung does.
        Dim r As DataRow = _daten.Kraft.FindByID(Übungs_ID)

        Dim pos As Int16 = r.Item("pos")
        Dim TE_ID As Int16 = r.Item("TE_ID")
        _daten.Kraft.RemoveKraftRow(_daten.Kraft.FindByID(Übungs_ID))
        For Each d As DataRow In _daten.Kraft.Select("TE_ID=" & TE_ID)
            If d.Item("pos") > pos Then
                d.Item("pos") = d.Item("pos") - 1
            End If
        Next
        For Each x As DataRow In _daten.Ausdauer.Select("TE_ID=" & TE_ID)
            If x.Item("pos") > pos Then
                x.Item("pos") = x.Item("pos") - 1
            End If
        Next
        For Each x As DataRow In _daten.Sonstige.Select("TE_ID=" & TE_ID)
            If x.Item("pos") > pos Then
                x.Item("pos") = x.Item("pos") - 1
            End If
        Next

        _daten.AcceptChanges()
        SaveData()
    End Sub
    ''' <summary>
    ''' Löscht eine Ausdauerübung aus der Datenbank
    ''' </summary>
    ''' <param name="Übungs_ID"></param>
    ''' <remarks></remarks>
    Sub LöscheAusdauerÜbung(Übungs_ID As Integer)
        ' Deletes an Ausdauer row and shifts the later positions of the same unit down by one in
        ' all three exercise tables.
        Dim r As DataRow = _daten.Ausdauer.FindByID(Übungs_ID)

        Dim pos As Int16 = r.Item("pos")
        Dim TE_ID As Int16 = r.Item("TE_ID")
        _daten.Ausdauer.RemoveAusdauerRow(_daten.Ausdauer.FindByID(Übungs_ID))
        For Each d As DataRow In _daten.Kraft.Select("TE_ID=" & TE_ID)
            If d.Item("pos") > pos Then
                d.Item("pos") = d.Item("pos") - 1
            End If
        Next
        For Each x As DataRow In _daten.Ausdauer.Select("TE_ID=" & TE_ID)
            If x.Item("pos") > pos Then
                x.Item("pos") = x.Item("pos") - 1
            End If
        Next
        For Each x As DataRow In _daten.Sonstige.Select("TE_ID=" & TE_ID)
            If x.Item("pos") > pos Then
                x.Item("pos") = x.Item("pos") - 1
            End If
        Next

        _daten.AcceptChanges()
        SaveData()
    End Sub

    ''' <summary>
    ''' Löscht eine Sonstigeübung aus der Datenbank
    ''' </summary>
    ''' <param name="Übungs_ID"></param>
    ''' <remarks></remarks>
    Sub LöscheSonstigeÜbung(Übungs_ID As Integer)
        ' Deletes a Sonstige row. The renumbering is the same as for the other exercise kinds,
        ' because the position sequence spans all three tables.
        Dim r As DataRow = _daten.Sonstige.FindByID(Übungs_ID)

        Dim pos As Int16 = r.Item("pos")
        Dim TE_ID As Int16 = r.Item("TE_ID")
        _daten.Sonstige.RemoveSonstigeRow(_daten.Sonstige.FindByID(Übungs_ID))
        For Each d As DataRow In _daten.Kraft.Select("TE_ID=" & TE_ID)
            If d.Item("pos") > pos Then
                d.Item("pos") = d.Item("pos") - 1
            End If
        Next
        For Each x As DataRow In _daten.Ausdauer.Select("TE_ID=" & TE_ID)
            If x.Item("pos") > pos Then
                x.Item("pos") = x.Item("pos") - 1
            End If
        Next
        For Each x As DataRow In _daten.Sonstige.Select("TE_ID=" & TE_ID)
            If x.Item("pos") > pos Then
                x.Item("pos") = x.Item("pos") - 1
            End If
        Next

        _daten.AcceptChanges()
        SaveData()
    End Sub

    ''' <summary>
    ''' Löscht einen Trainingseinheit aus der Datenbank
    ''' </summary>
    ''' <param name="TE_ID"></param>
    ''' <remarks></remarks>
    Sub LöscheTrainingseinheit(TE_ID As Int32)
        ' Removes only the tbl_Trainingseinheit row. This method does not touch the exercise rows
        ' that reference its ID.
        _daten.tbl_Trainingseinheit.Removetbl_TrainingseinheitRow(_daten.tbl_Trainingseinheit.FindByTrainingseinheit_ID(TE_ID))
        _daten.AcceptChanges()
        SaveData()
    End Sub

    ''' <summary>
    ''' Löscht ein Trainingstag aus der Datenbank
    ''' </summary>
    ''' <param name="Tag_ID"></param>
    ''' <remarks></remarks>
    Sub LöscheTag(Tag_ID As Integer)

        ' Deletes a day and pulls every later day of the same cycle one day earlier, keeping the
        ' cycle's dates contiguous. Deleting the third of five consecutive days moves days four
        ' and five onto the third and fourth dates. The deleted day's units, supplements and
        ' nutrition rows are not removed here.
        Dim Zyklus_ID As Integer = _daten.tbl_Tage.FindByTag_ID(Tag_ID).Item("Zyklus_ID")
        Dim Datum As DateTime = _daten.tbl_Tage.FindByTag_ID(Tag_ID).Item("Datum")
        _daten.tbl_Tage.Removetbl_TageRow(_daten.tbl_Tage.FindByTag_ID(Tag_ID))
        ' Zyklus_ID and Datum were read before the removal, since the row can no longer be read
        ' afterwards. The ascending sort moves each day onto a date that the previous step has
        ' already vacated.
        For Each r As dsData.tbl_TageRow In _daten.tbl_Tage.Select("Zyklus_ID =" & Zyklus_ID, "Datum asc")
            If r.Datum > Datum Then
                r.Datum = r.Datum.AddDays(-1)
                Debug.Print(r.Datum)

            End If
        Next
        _daten.AcceptChanges()
        SaveData()
    End Sub

    ''' <summary>
    ''' Löscht ein Supplement aus der Datenbank
    ''' </summary>
    ''' <param name="Supplement_ID"></param>
    ''' <remarks></remarks>
    Sub LöscheSupplement(Supplement_ID As Integer)
        _daten.tbl_Supplemente_ist.Removetbl_Supplemente_istRow(_daten.tbl_Supplemente_ist.FindBySupplement_ID(Supplement_ID))
        _daten.AcceptChanges()
        SaveData()
    End Sub

    ''' <summary>
    ''' Teilt mit wie eine Trainingseinheit eingefügt werden soll
    ''' </summary>
    ''' <param name="Trainingseinheit_ID"></param>
    ''' <param name="Tag_ID"></param>
    ''' <remarks></remarks>
    Sub TE_einfügen(Trainingseinheit_ID As Integer, Tag_ID As Integer, opt As Integer)
        ' Creates units from the template Trainingseinheit_ID. opt 0 adds the unit to the given
        ' day. opt 1 adds it to every day of that day's cycle with the same Kategorie. opt 2 adds
        ' it to those same-category days dated on or after the given day. Any other opt value adds
        ' nothing.
        Select Case opt
            Case 0
                ' TE_anlegen saves the file itself, so options 1 and 2 write the dataset once per
                ' matching day.
                TE_anlegen(Trainingseinheit_ID, Tag_ID)

            Case 1
                Dim Zyklus_ID As Integer = 0
                Zyklus_ID = _daten.tbl_Tage.FindByTag_ID(Tag_ID).Zyklus_ID

                For Each dat As DataRow In _daten.tbl_Tage.Select("Zyklus_ID =" & Zyklus_ID)
                    ' The given day matches its own category, so option 1 includes it along with
                    ' every other same-category day.
                    If _daten.tbl_Tage.FindByTag_ID(Tag_ID).Kategorie = dat.Item("Kategorie") Then
                        TE_anlegen(Trainingseinheit_ID, dat.Item("Tag_ID"))

                    End If
                Next
            Case 2
                Dim Query As String = ""
                Dim Zyklus_ID As Integer = 0
                Zyklus_ID = _daten.tbl_Tage.FindByTag_ID(Tag_ID).Zyklus_ID
                Dim tagdat As DateTime = _daten.tbl_Tage.FindByTag_ID(Tag_ID).Datum
                ' DataTable expressions read date literals between # signs in month/day/year order
                ' regardless of culture, which is why the literal is built from its parts. The >=
                ' comparison includes the given day.
                Query = "Zyklus_ID= " & Zyklus_ID & " and Datum >= #" & tagdat.Month & "/" & tagdat.Day & "/" & tagdat.Year & "#"
                For Each dat As DataRow In _daten.tbl_Tage.Select(Query)
                    If _daten.tbl_Tage.FindByTag_ID(Tag_ID).Kategorie = dat.Item("Kategorie") Then
                        TE_anlegen(Trainingseinheit_ID, dat.Item("Tag_ID"))

                    End If
                Next
        End Select

    End Sub

    ''' <summary>
    ''' Legt eine TE zu einem bestimmten Tag an
    ''' </summary>
    ''' <param name="Trainingseinheit_ID"></param>
    ''' <param name="Tag_ID"></param>
    ''' <remarks></remarks>
    Private Sub TE_anlegen(Trainingseinheit_ID As Integer, Tag_ID As Integer)
        ' Creates one unit for a day from a template and copies the template's exercises into the
        ' table that matches each Übungsart. The new row's Trainingseinheit_ID is read before
        ' Rows.Add, so the exercise rows can reference it.
        Dim newRow As DataRow = _daten.tbl_Trainingseinheit.NewRow
        Dim TE_ID As Integer = newRow.Item("Trainingseinheit_ID")
        newRow.Item("Tag_ID") = Tag_ID

        ' The template ID must exist in the template's Trainingseinheiten table. With no match,
        ' Vorlagedaten(0) throws IndexOutOfRangeException before anything is added.
        Dim Vorlagedaten() As DataRow = _datenVorlagen.Trainingseinheiten.Select("Einheits_ID = " & Trainingseinheit_ID)

        newRow.Item("Name") = Vorlagedaten(0).Item("Name").ToString
        newRow.Item("Bemerkung") = Vorlagedaten(0).Item("Bemerkung")

        _daten.tbl_Trainingseinheit.Rows.Add(newRow)
        ' Template exercises keep their Pos, so the new unit repeats the template's order. Kraft
        ' and Kraftausdauer both go to the Kraft table and differ only in Art. An Übungsart that
        ' matches none of the four cases is skipped.
        For Each d As dsVorlagen.TE_ÜbungenRow In _datenVorlagen.TE_Übungen.Select("TE_ID =" & Trainingseinheit_ID, "pos asc")
            Select Case d.Übungsart
                Case "Kraft"
                    Dim z As DataRow = _daten.Kraft.NewRow
                    z.Item("TE_ID") = TE_ID
                    z.Item("Übungsname") = d.Übungsname
                    z.Item("Art") = "Kraft"
                    z.Item("Pos") = d.Pos
                    z.Item("Einheit") = d.Einheit
                    _daten.Kraft.Rows.Add(z)
                Case "Kraftausdauer"
                    Dim z As DataRow = _daten.Kraft.NewRow
                    z.Item("TE_ID") = TE_ID
                    z.Item("Übungsname") = d.Übungsname
                    z.Item("Art") = "Kraftausdauer"
                    z.Item("Einheit") = d.Einheit
                    z.Item("Pos") = d.Pos
                    _daten.Kraft.Rows.Add(z)
                Case "Ausdauer"
                    Dim z As DataRow = _daten.Ausdauer.NewRow
                    z.Item("TE_ID") = TE_ID
                    z.Item("Einheit") = d.Einheit
                    z.Item("Übungsname") = d.Übungsname
                    z.Item("Art") = "Ausdauer"
                    z.Item("Pos") = d.Pos
                    _daten.Ausdauer.Rows.Add(z)
                Case "Sonstige"
                    Dim z As DataRow = _daten.Sonstige.NewRow
                    z.Item("TE_ID") = TE_ID
                    z.Item("Übungsname") = d.Übungsname
                    z.Item("Pos") = d.Pos
                    z.Item("Art") = "Sonstige"
                    z.Item("Einheit") = d.Einheit
                    _daten.Sonstige.Rows.Add(z)
            End Select

        Next
        _daten.AcceptChanges()
        SaveData()

    End Sub
    ''' <summary>
    ''' Legt eine Übung für die TE an
    ''' </summary>
    ''' <param name="Übungs_ID"></param>
    ''' <param name="Trainigseinheit_ID"></param>
    ''' <remarks></remarks>
    Sub KraftÜbungeinfügen(Übungs_ID As Integer, Trainigseinheit_ID As Integer, pos As Int16, Zyklus_ID As Integer, opt As Integer)
        ' Adds a template exercise to the Kraft table. opt 0 inserts it into the given unit at the
        ' supplied pos without shifting other positions. opt 1 appends it to every unit in cycle
        ' Zyklus_ID whose Name equals the given unit's. opt 2 does the same, but only for days on
        ' or after the given unit's date. The cycle comes from the argument, not from the unit.
        Dim übung As dsVorlagen.ÜbungenRow = _datenVorlagen.Übungen.FindByÜbungs_ID(Übungs_ID)
        ' The name and date of the given unit are read first because they are the match criteria
        ' for options 1 and 2. The given unit must therefore exist in tbl_Trainingseinheit.
        Dim Name As String = _daten.tbl_Trainingseinheit.FindByTrainingseinheit_ID(Trainigseinheit_ID).Name
        Dim Datum As DateTime = _daten.tbl_Tage.FindByTag_ID(_daten.tbl_Trainingseinheit.FindByTrainingseinheit_ID(Trainigseinheit_ID).Tag_ID).Datum
        Select Case opt
            Case 0
                Dim z As dsData.KraftRow = _daten.Kraft.NewKraftRow()
                z.TE_ID = Trainigseinheit_ID
                z.Übungsname = übung.Übungsname
                z.pos = pos
                z.Art = übung.Art
                z.Einheit = übung.Einheit
                _daten.Kraft.Rows.Add(z)
            Case 1

                Dim days() As DataRow = _daten.tbl_Tage.Select("Zyklus_ID=" & Zyklus_ID)
                For Each d As DataRow In days
                    For Each TE As DataRow In _daten.tbl_Trainingseinheit.Select("Tag_ID=" & d.Item("Tag_ID"))
                        If TE.Item("Name") = Name Then
                            Dim z As dsData.KraftRow = _daten.Kraft.NewKraftRow()
                            z.TE_ID = TE.Item("Trainingseinheit_ID")
                            z.Übungsname = übung.Übungsname
                            ' In options 1 and 2, the position comes from findlastpos for each
                            ' matching unit, which places the exercise after all existing ones.
                            ' The pos argument is used by option 0 alone.
                            z.pos = findlastpos(TE.Item("Trainingseinheit_ID"))
                            z.Art = übung.Art
                            z.Einheit = übung.Einheit
                            _daten.Kraft.Rows.Add(z)
                            _daten.AcceptChanges()
                        End If
                    Next
                Next
            Case 2
                Dim Query As String = ""
                ' Same month/day/year date literal as in TE_einfügen, limited to days on or after
                ' the given unit's date, which includes the unit's own day.
                Query = "Zyklus_ID= " & Zyklus_ID & " and Datum >= #" & Datum.Month & "/" & Datum.Day & "/" & Datum.Year & "#"
                For Each d As DataRow In _daten.tbl_Tage.Select(Query)
                    For Each TE As DataRow In _daten.tbl_Trainingseinheit.Select("Tag_ID=" & d.Item("Tag_ID"))
                        If TE.Item("Name") = Name Then
                            Dim z As dsData.KraftRow = _daten.Kraft.NewKraftRow()
                            z.TE_ID = TE.Item("Trainingseinheit_ID")
                            z.Übungsname = übung.Übungsname
                            z.pos = findlastpos(TE.Item("Trainingseinheit_ID"))
                            z.Art = übung.Art
                            z.Einheit = übung.Einheit
                            _daten.Kraft.Rows.Add(z)
                            _daten.AcceptChanges()
                        End If
                    Next
                Next
        End Select

        ' Option 0's row is committed here. Options 1 and 2 have already accepted each added row,
        ' and for all options the file is written once at the end.
        _daten.AcceptChanges()
        SaveData()
    End Sub
    ''' <summary>
    ''' Hilfsfunktion für das anlegen von Übungen. Ermittelt die letzte Position innerhalb einer TE
    ''' </summary>
    ''' <param name="TE_ID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function findlastpos(TE_ID As Integer)
        ' Counts the exercise rows of a unit across Kraft, Ausdauer and Sonstige; for example, 3 +
        ' 1 + 2 rows give 6. The insert methods store that count as the new exercise's pos. No
        ' return type is declared, so the Integer comes back as Object and is converted when
        ' assigned to pos.
        Dim pos As Integer = 0
        pos = _daten.Kraft.Select("TE_ID=" & TE_ID).GetLength(0)
        pos += _daten.Ausdauer.Select("TE_ID=" & TE_ID).GetLength(0)
        pos += _daten.Sonstige.Select("TE_ID=" & TE_ID).GetLength(0)
        Return pos
    End Function

    ''' <summary>
    ''' Legt eine Übung für die TE an
    ''' </summary>
    ''' <param name="Übungs_ID"></param>
    ''' <param name="Trainigseinheit_ID"></param>
    ''' <remarks></remarks>
    Sub AusdauerÜbungeinfügen(Übungs_ID As Integer, Trainigseinheit_ID As Integer, pos As Int16, Zyklus_ID As Integer, opt As Integer)
        ' Ausdauer counterpart of KraftÜbungeinfügen, with the same three options and matching
        ' rules. The rows go to the Ausdauer table.
        Dim übung As dsVorlagen.ÜbungenRow = _datenVorlagen.Übungen.FindByÜbungs_ID(Übungs_ID)
        Dim Name As String = _daten.tbl_Trainingseinheit.FindByTrainingseinheit_ID(Trainigseinheit_ID).Name
        Dim Datum As DateTime = _daten.tbl_Tage.FindByTag_ID(_daten.tbl_Trainingseinheit.FindByTrainingseinheit_ID(Trainigseinheit_ID).Tag_ID).Datum
        Select Case opt
            Case 0
                Dim z As dsData.AusdauerRow = _daten.Ausdauer.NewAusdauerRow()
                z.TE_ID = Trainigseinheit_ID
                z.Übungsname = übung.Übungsname
                z.Art = übung.Art
                z.pos = pos
                z.Einheit = übung.Einheit
                _daten.Ausdauer.Rows.Add(z)
            Case 1
                Dim days() As DataRow = _daten.tbl_Tage.Select("Zyklus_ID=" & Zyklus_ID)
                For Each d As DataRow In days
                    For Each TE As DataRow In _daten.tbl_Trainingseinheit.Select("Tag_ID=" & d.Item("Tag_ID"))
                        If TE.Item("Name") = Name Then
                            Dim z As dsData.AusdauerRow = _daten.Ausdauer.NewAusdauerRow()
                            z.TE_ID = TE.Item("Trainingseinheit_ID")
                            z.Übungsname = übung.Übungsname
                            z.Art = übung.Art
                            z.pos = findlastpos(TE.Item("Trainingseinheit_ID"))
                            z.Einheit = übung.Einheit
                            _daten.Ausdauer.Rows.Add(z)
                            _daten.AcceptChanges()
                        End If
                    Next
                Next
            Case 2
                Dim Query As String = ""
                Query = "Zyklus_ID= " & Zyklus_ID & " and Datum >= #" & Datum.Month & "/" & Datum.Day & "/" & Datum.Year & "#"
                For Each d As DataRow In _daten.tbl_Tage.Select(Query)
                    For Each TE As DataRow In _daten.tbl_Trainingseinheit.Select("Tag_ID=" & d.Item("Tag_ID"))
                        If TE.Item("Name") = Name Then
                            Dim z As dsData.AusdauerRow = _daten.Ausdauer.NewAusdauerRow()
                            z.TE_ID = TE.Item("Trainingseinheit_ID")
                            z.Übungsname = übung.Übungsname
                            z.Art = übung.Art
                            z.pos = findlastpos(TE.Item("Trainingseinheit_ID"))
                            z.Einheit = übung.Einheit
                            _daten.Ausdauer.Rows.Add(z)
                            _daten.AcceptChanges()
                        End If
                    Next
                Next
        End Select

        _daten.AcceptChanges()
        SaveData()
    End Sub

    ''' <summary>
    ''' Legt eine Übung für die TE an
    ''' </summary>
    ''' <param name="Übungs_ID"></param>
    ''' <param name="Trainigseinheit_ID"></param>
    ''' <remarks></remarks>
    Sub SonstigeÜbungeinfügen(Übungs_ID As Integer, Trainigseinheit_ID As Integer, pos As Int16, Zyklus_ID As Integer, opt As Integer)
        Dim übung As dsVorlagen.ÜbungenRow = _datenVorlagen.Übungen.FindByÜbungs_ID(Übungs_ID)
        Dim Name As String = _daten.tbl_Trainingseinheit.FindByTrainingseinheit_ID(Trainigseinheit_ID).Name
        Dim Datum As DateTime = _daten.tbl_Tage.FindByTag_ID(_daten.tbl_Trainingseinheit.FindByTrainingseinheit_ID(Trainigseinheit_ID).Tag_ID).Datum
        Select Case opt
            Case 0
                ' The untyped NewRow of a typed table still creates a SonstigeRow instance, so
                ' assigning it to a SonstigeRow variable works here and in the copy methods.
                Dim z As dsData.SonstigeRow = _daten.Sonstige.NewRow

                z.TE_ID = Trainigseinheit_ID
                z.Übungsname = übung.Übungsname
                z.Art = übung.Art
                z.pos = pos
                z.Einheit = übung.Einheit
                _daten.Sonstige.Rows.Add(z)
            Case 1
                Dim days() As DataRow = _daten.tbl_Tage.Select("Zyklus_ID=" & Zyklus_ID)
                For Each d As DataRow In days
                    For Each TE As DataRow In _daten.tbl_Trainingseinheit.Select("Tag_ID=" & d.Item("Tag_ID"))
                        If TE.Item("Name") = Name Then
                            Dim z As dsData.SonstigeRow = _daten.Sonstige.NewSonstigeRow()
                            z.TE_ID = TE.Item("Trainingseinheit_ID")
                            z.Übungsname = übung.Übungsname
                            z.Art = übung.Art
                            z.pos = findlastpos(TE.Item("Trainingseinheit_ID"))
                            z.Einheit = übung.Einheit
                            _daten.Sonstige.Rows.Add(z)
                            _daten.AcceptChanges()
                        End If
                    Next
                Next
            Case 2
                Dim Query As String = ""
                Query = "Zyklus_ID= " & Zyklus_ID & " and Datum >= #" & Datum.Month & "/" & Datum.Day & "/" & Datum.Year & "#"
                For Each d As DataRow In _daten.tbl_Tage.Select(Query)
                    For Each TE As DataRow In _daten.tbl_Trainingseinheit.Select("Tag_ID=" & d.Item("Tag_ID"))
                        If TE.Item("Name") = Name Then
                            Dim z As dsData.SonstigeRow = _daten.Sonstige.NewSonstigeRow()
                            z.TE_ID = TE.Item("Trainingseinheit_ID")
                            z.Übungsname = übung.Übungsname
                            z.Art = übung.Art
                            z.pos = findlastpos(TE.Item("Trainingseinheit_ID"))
                            z.Einheit = übung.Einheit
                            _daten.Sonstige.Rows.Add(z)
                            _daten.AcceptChanges()
                        End If
                    Next
                Next
        End Select

        _daten.AcceptChanges()
        SaveData()
    End Sub

#Region "Printfunctions"

    ''' <summary>
    ''' Erzeugt das Übersichtsjournal
    ''' </summary>
    ''' <param name="VonDatum"></param>
    ''' <param name="bisDatum"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function HoleUebersichtsjournal(VonDatum As DateTime, bisDatum As DateTime) As dsPrint
        ' Builds one journal row per row of tbl_Tage across all cycles, in table order. Each row
        ' combines the day's values, the names of its units and its planned nutrition.
        Dim d As New dsPrint()
        For Each tag As dsData.tbl_TageRow In _daten.tbl_Tage.Rows
            Dim row As dsPrint.tbl_UebersichtsjournalRow = d.tbl_Uebersichtsjournal.NewRow()

            ' The short weekday already ends in a space, so with the extra " " the text is, for
            ' example, "Mo  " followed by the date, with two spaces in between.
            row.Tag = HoleWochentag(tag.Item("Datum"), True) & " " & tag.Item("Datum")
            If Not tag.IsKategorieNull Then
                row.Tageskategorie = tag.Kategorie
            End If
            If Not tag.IsGewichtNull Then
                row.Gewicht = tag.Gewicht
            End If
            If Not tag.IsCPKNull Then

                row.CPK = tag.Item("CPK")
            End If

            If Not tag.IsRuhepulsNull Then
                row.Ruhepuls = tag.Item("Ruhepuls")
            End If

            ' e collects unit names, each followed by a space. e3 receives Kategorie_soll from the
            ' nutrition rows, and when a day has several rows, the last one read wins for it and
            ' for the numeric fields.
            Dim e As String = ""
            Dim e3 As String = ""
            For Each te As DataRow In _daten.tbl_Trainingseinheit.Select("Tag_ID=" & tag.Item("Tag_ID"))
                e = e + te.Item("Name") & " "
            Next
            For Each ernaehrung As dsData.tbl_ErnährungRow In _daten.tbl_Ernährung.Select("Tag_ID=" & tag.Item("Tag_ID"))
                If Not ernaehrung.IsKategorie_sollNull Then
                    e3 = ernaehrung.Kategorie_soll
                End If
                If Not ernaehrung.IsFett_g_sollNull Then
                    row.Fett = ernaehrung.Fett_g_soll
                End If
                If Not ernaehrung.IsEiweiß_g_kg_sollNull Then
                    row.Eiweiß = ernaehrung.Eiweiß_g_kg_soll
                End If
                If Not ernaehrung.IsKohlenhydrate_g_sollNull Then
                    row.Kohlehydrate = ernaehrung.Kohlenhydrate_g_soll
                End If
                If Not ernaehrung.IsErnährung_kcal_sollNull Then
                    row.Tageskalorien = ernaehrung.Ernährung_kcal_soll
                End If

            Next
            row.Trainingseinheiten = e
            row.Ernaehrung = e3
            If Not tag.IsBemerkungNull Then
                row.Tagesbemerkung = tag.Bemerkung
            End If
            d.tbl_Uebersichtsjournal.Rows.Add(row)

        Next
        Return d

    End Function
    ''' <summary>
    ''' Erzeugt eine Perioisierung von und bis Datum
    ''' </summary>
    ''' <param name="von"></param>
    ''' <param name="bis"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function HolePeriodisierung(von As DateTime, bis As DateTime) As dsPrint
        ' Adds one period row per cycle, with name, remark, week span and duration from StartEnde.
        ' Each cycle needs at least one day, because StartEnde reads the first element of its day
        ' list.
        Dim d As New dsPrint()
        Dim a(1) As String

        For Each Row As DataRow In _daten.tbl_Zyklen.Rows

            Dim t As dsPrint.tbl_PeridodenRow = d.tbl_Peridoden.NewRow
            t.Periode = Row.Item("Zyklusname")
            t.Bemerkung = Row.Item("Bemerkung")
            ' a(0) is the "KW … bis KW …" text, and a(1) is the duration in weeks.
            a = StartEnde(Row.Item("Zyklus_ID"))
            t.vonbis = a(0)
            t.Dauer = a(1)

            d.tbl_Peridoden.Rows.Add(t)
        Next
        Return d
    End Function

    ''' <summary>
    ''' Erzeugt einen Wochenplan von und bis
    ''' </summary>
    ''' <param name="von"></param>
    ''' <param name="bis"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function HoleWochenplan(von As DateTime, bis As DateTime) As dsPrint
        ' Lists each cycle's name and remark in the period table of a new report dataset, without
        ' the date span that HolePeriodisierung adds.
        Dim d As New dsPrint()
        For Each Row As DataRow In _daten.tbl_Zyklen.Rows
            Dim t As dsPrint.tbl_PeridodenRow = d.tbl_Peridoden.NewRow
            t.Periode = Row.Item("Zyklusname")
            t.Bemerkung = Row.Item("Bemerkung")
            d.tbl_Peridoden.Rows.Add(t)
        Next

        Return d
    End Function

    ''' <summary>
    ''' Erzeugt einen Tageslan von Datum
    ''' </summary>
    ''' <param name="von"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function HoleTageslan(von As DateTime) As dsPrint
        ' Same content as HoleWochenplan: one row per cycle with name and remark.
        Dim d As New dsPrint()
        For Each Row As DataRow In _daten.tbl_Zyklen.Rows
            Dim t As dsPrint.tbl_PeridodenRow = d.tbl_Peridoden.NewRow
            t.Periode = Row.Item("Zyklusname")
            t.Bemerkung = Row.Item("Bemerkung")
            d.tbl_Peridoden.Rows.Add(t)
        Next

        Return d
    End Function

    ''' <summary>
    ''' Ermittelt den Zeitraum eines Zyklus in Form von KW - xx xxxx bis KW - xx xxxx
    ''' </summary>
    ''' <param name="ID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function StartEnde(ID As Integer) As String()
        ' Returns two strings for a cycle: the calendar-week span from its earliest to its latest
        ' day, and the number of weeks between them. Week numbers use the de-AT culture's
        ' calendar, week rule and first day of week, so they do not depend on the machine's
        ' culture.
        Dim Voncw, biscw As Int16
        Dim gCalendar As System.Globalization.Calendar
        Dim d As New System.Globalization.CultureInfo("de-AT")
        gCalendar = d.Calendar
        Dim dayRule As System.Globalization.CalendarWeekRule = d.DateTimeFormat.CalendarWeekRule
        Dim firstDay As System.DayOfWeek = d.DateTimeFormat.FirstDayOfWeek
        Dim vonbis(1) As String
        Dim r(0) As DataRow
        Dim r2(0) As DataRow
        r = _daten.tbl_Tage.Select("Zyklus_ID=" & ID, "Datum asc")
        r2 = _daten.tbl_Tage.Select("Zyklus_ID=" & ID, "Datum desc")
        ' Despite their names, biscw holds the week of the earliest day (from the ascending list)
        ' and Voncw holds the week of the latest day. The text therefore reads from earliest to
        ' latest, for example "KW - 10 … bis KW - 14 …", each week followed by its day's year.
        biscw = gCalendar.GetWeekOfYear(r(0).Item("Datum"), dayRule, firstDay)
        Voncw = gCalendar.GetWeekOfYear(r2(0).Item("Datum"), dayRule, firstDay)
        vonbis(0) = "KW - " & biscw.ToString & " " & CDate(r(0).Item("Datum")).Year.ToString & " bis KW - " & Voncw.ToString & " " & CDate(r2(0).Item("Datum")).Year.ToString

        ' The duration counts the week starts between the first and the last day, so it holds across
        ' a year change too. Example: first day in week 10 and last day in week 14 give "4 Wochen".
        vonbis(1) = DateDiff(DateInterval.WeekOfYear, CDate(r(0).Item("Datum")), CDate(r2(0).Item("Datum")), FirstDayOfWeek.Monday).ToString & " Wochen"
        Return vonbis

    End Function

#End Region

    ''' <summary>
    ''' Kopiert Tage eines bestimmten Zyklus
    ''' </summary>
    ''' <param name="zyklus_id"></param>
    ''' <param name="Wiederholungen"></param>
    ''' <param name="AnzahlTage"></param>
    ''' <remarks></remarks>
    Sub KopiereTrainingstage(zyklus_id As Integer, Wiederholungen As Integer, AnzahlTage As Integer)
        ' Repeats every day of a cycle Wiederholungen - 1 times, each copy AnzahlTage × i days
        ' after its source, together with its supplements, units, exercises and nutrition. A value
        ' of 1 or less copies nothing. The changes are accepted but not written, so SaveData has
        ' to run afterwards to persist the copies.
        If Wiederholungen > 1 Then
            Dim i As Integer = 1
            ' Select returns a fixed array, so the copies added inside the loop are not copied
            ' again, even though they carry the same Zyklus_ID.
            For Each tag As dsData.tbl_TageRow In _daten.tbl_Tage.Select("Zyklus_ID =" & zyklus_id)
                Do While i < Wiederholungen
                    Dim newTag As dsData.tbl_TageRow = _daten.tbl_Tage.NewRow

                    ' Example: Wiederholungen 3 and AnzahlTage 7 give i = 1 and 2, so each day
                    ' gets copies 7 and 14 days later.
                    newTag.Datum = tag.Datum.AddDays(i * AnzahlTage)
                    ' Gewicht is copied without a null check, so the source day's weight must not
                    ' be DBNull.
                    newTag.Gewicht = tag.Gewicht
                    If Not tag.IsTagessollzustandNull Then
                        newTag.Tagessollzustand = tag.Tagessollzustand
                    End If
                    If Not tag.IsKategorieNull Then
                        newTag.Kategorie = tag.Kategorie
                    End If
                    If Not tag.IsKörperfettNull Then
                        newTag.Körperfett = tag.Körperfett
                    End If
                    newTag.Zyklus_ID = tag.Zyklus_ID
                    If Not tag.IsBemerkungNull Then
                        newTag.Bemerkung = tag.Bemerkung
                    End If
                    If Not tag.IsTagessollzustandNull Then
                        newTag.Tagessollzustand = tag.Tagessollzustand
                    End If

                    _daten.tbl_Tage.Rows.Add(newTag)

                    ' Children are selected from the source day on every repetition, so each copy
                    ' gets its own set of child rows, linked through the new day's Tag_ID.
                    For Each suppl As dsData.tbl_SupplementeRow In _daten.tbl_Supplemente.Select("Tag_ID=" & tag.Tag_ID)
                        Dim newSuppl As dsData.tbl_SupplementeRow = _daten.tbl_Supplemente.NewRow()
                        If Not suppl.IsProduktnameNull Then
                            newSuppl.Produktname = suppl.Produktname
                        End If
                        If Not suppl.IsMengeNull Then
                            newSuppl.Menge = suppl.Menge
                        End If
                        If Not suppl.IsEinheitNull Then
                            newSuppl.Einheit = suppl.Einheit
                        End If
                        newSuppl.Tag_ID = newTag.Tag_ID
                        _daten.tbl_Supplemente.Rows.Add(newSuppl)

                    Next

                    For Each te As dsData.tbl_TrainingseinheitRow In _daten.tbl_Trainingseinheit.Select("Tag_ID=" & tag.Tag_ID)
                        Dim newTeRow As dsData.tbl_TrainingseinheitRow = _daten.tbl_Trainingseinheit.NewRow()
                        If Not te.IsNameNull Then
                            newTeRow.Name = te.Name
                        End If
                        If Not te.IsBemerkungNull Then
                            newTeRow.Bemerkung = te.Bemerkung
                        End If
                        If Not te.IsPosNull Then
                            newTeRow.Pos = te.Pos
                        End If
                        If Not te.IsÜbungsartNull Then
                            newTeRow.Übungsart = te.Übungsart
                        End If
                        newTeRow.Tag_ID = newTag.Tag_ID
                        _daten.tbl_Trainingseinheit.Rows.Add(newTeRow)

                        ' Exercises are copied with Art, name, pos and unit only. Remarks and ist
                        ' and soll values stay unset on the copies.
                        For Each teu As dsData.AusdauerRow In _daten.Ausdauer.Select("TE_ID=" & te.Trainingseinheit_ID)
                            Dim newTeu As dsData.AusdauerRow = _daten.Ausdauer.NewRow()
                            If Not teu.IsArtNull Then
                                newTeu.Art = teu.Art
                            End If
                            If Not teu.IsÜbungsnameNull Then
                                newTeu.Übungsname = teu.Übungsname
                            End If
                            If Not teu.IsposNull Then
                                newTeu.pos = teu.pos
                            End If
                            If Not teu.IsEinheitNull Then
                                newTeu.Einheit = teu.Einheit
                            End If
                            newTeu.TE_ID = newTeRow.Trainingseinheit_ID
                            _daten.Ausdauer.Rows.Add(newTeu)

                        Next
                        For Each teu As dsData.KraftRow In _daten.Kraft.Select("TE_ID=" & te.Trainingseinheit_ID)
                            Dim newTeu As dsData.KraftRow = _daten.Kraft.NewRow()
                            If Not teu.IsArtNull Then
                                newTeu.Art = teu.Art
                            End If
                            If Not teu.IsEinheitNull Then
                                newTeu.Einheit = teu.Einheit
                            End If
                            If Not teu.IsposNull Then
                                newTeu.pos = teu.pos
                            End If
                            If Not teu.IsÜbungsnameNull Then
                                newTeu.Übungsname = teu.Übungsname
                            End If
                            newTeu.TE_ID = newTeRow.Trainingseinheit_ID
                            _daten.Kraft.Rows.Add(newTeu)

                        Next
                        For Each teu As dsData.SonstigeRow In _daten.Sonstige.Select("TE_ID=" & te.Trainingseinheit_ID)
                            Dim newTeu As dsData.SonstigeRow = _daten.Sonstige.NewRow()
                            If Not teu.IsArtNull Then
                                newTeu.Art = teu.Art
                            End If
                            If Not teu.IsposNull Then
                                newTeu.pos = teu.pos
                            End If
                            If Not teu.IsEinheitNull Then
                                newTeu.Einheit = teu.Einheit
                            End If
                            If Not teu.IsÜbungsnameNull Then
                                newTeu.Übungsname = teu.Übungsname
                            End If
                            newTeu.TE_ID = newTeRow.Trainingseinheit_ID
                            _daten.Sonstige.Rows.Add(newTeu)

                        Next

                    Next
                    ' Nutrition copies keep the planned values and Gewicht. The actual values and
                    ' the remark are not carried over.
                    For Each ernaehrung As dsData.tbl_ErnährungRow In _daten.tbl_Ernährung.Select("Tag_ID =" & tag.Tag_ID)
                        Dim newErnaehrung As dsData.tbl_ErnährungRow = _daten.tbl_Ernährung.NewRow()
                        If Not ernaehrung.IsKategorie_sollNull Then
                            newErnaehrung.Kategorie_soll = ernaehrung.Kategorie_soll
                        End If
                        If Not ernaehrung.IsFett_g_sollNull Then
                            newErnaehrung.Fett_g_soll = ernaehrung.Fett_g_soll
                        End If
                        If Not ernaehrung.IsKohlenhydrate_g_sollNull Then
                            newErnaehrung.Kohlenhydrate_g_soll = ernaehrung.Kohlenhydrate_g_soll
                        End If
                        If Not ernaehrung.IsErnährung_kcal_sollNull Then
                            newErnaehrung.Ernährung_kcal_soll = ernaehrung.Ernährung_kcal_soll
                        End If
                        If Not ernaehrung.IsEiweiß_g_kg_sollNull Then
                            newErnaehrung.Eiweiß_g_kg_soll = ernaehrung.Eiweiß_g_kg_soll
                        End If
                        If Not ernaehrung.IsGewichtNull Then
                            newErnaehrung.Gewicht = ernaehrung.Gewicht
                        End If
                        newErnaehrung.Tag_ID = newTag.Tag_ID
                        _daten.tbl_Ernährung.Rows.Add(newErnaehrung)
                    Next

                    i += 1
                Loop
                ' i restarts at 1 for the next source day. Without this reset, the Do While would
                ' not run again after the first day.
                i = 1

            Next
            _daten.AcceptChanges()
        End If

    End Sub
    ''' <summary>
    ''' Kopiert Trainingstage von bis. Wird benötigt um einen Zyklus mit Inhalten zu kopieren
    ''' </summary>
    ''' <param name="zyklus_id"></param>
    ''' <param name="Startdatum"></param>
    ''' <param name="Zyklusname"></param>
    ''' <param name="Bemerkung"></param>
    ''' <param name="Gewicht"></param>
    ''' <remarks></remarks>
    Sub KopiereZyklus(zyklus_id As Integer, Startdatum As DateTime, Optional Zyklusname As String = "", Optional Bemerkung As String = "", Optional Gewicht As Single = 0)
        ' Creates a new cycle and copies the old cycle's days onto consecutive dates from
        ' Startdatum, with their supplements, units, exercises and nutrition, then adds diary
        ' headings. An empty Zyklusname or Bemerkung, or a Gewicht of 0, falls back to the old
        ' cycle's value. Like KopiereTrainingstage, it accepts the changes but does not write the
        ' file.
        Dim i As Integer
        Dim from As DataRow() = _daten.tbl_Tage.Select("Zyklus_ID=" & zyklus_id)
        ' db is the highest index of the old day list. It is -1 when the cycle has no days, and
        ' the copy loop is then skipped.
        Dim db As Integer = from.GetUpperBound(0)

        ' oldZyklus is read only for a fallback value. An unknown zyklus_id gives Nothing here,
        ' which throws as soon as a fallback is needed.
        Dim oldZyklus As dsData.tbl_ZyklenRow = _daten.tbl_Zyklen.FindByZyklus_ID(zyklus_id)

        Dim newZyklus As dsData.tbl_ZyklenRow = _daten.tbl_Zyklen.NewRow()
        If Zyklusname = "" Then
            newZyklus.Zyklusname = oldZyklus.Zyklusname
        Else
            newZyklus.Zyklusname = Zyklusname
        End If
        If Not Gewicht = 0 Then
            newZyklus.Gewicht = Gewicht
        Else
            newZyklus.Gewicht = oldZyklus.Gewicht
        End If
        If Bemerkung = "" Then
            newZyklus.Bemerkung = oldZyklus.Bemerkung
        Else
            newZyklus.Bemerkung = Bemerkung
        End If
        ' The new cycle's ID is read before Rows.Add and then stamped on every copied day.
        Dim newZyklus_ID As Integer = newZyklus.Zyklus_ID
        _daten.tbl_Zyklen.Rows.Add(newZyklus)
        _daten.AcceptChanges()
        i = 0
        ' The inner For Each walks every old day once and advances i per day, so i reaches db + 1
        ' after one pass and the outer loop ends. Example: five old days give db = 4, copies dated
        ' Startdatum + 0 to + 4, and i = 5 afterwards.
        Do While i <= db

            For Each tag As dsData.tbl_TageRow In _daten.tbl_Tage.Select("Zyklus_ID =" & zyklus_id, "Datum asc")
                Dim newTag As dsData.tbl_TageRow = _daten.tbl_Tage.NewRow

                ' Copies are placed on consecutive dates in date order, so gaps between the old
                ' days are not kept.
                newTag.Datum = Startdatum.AddDays(i)
                If Not tag.IsGewichtNull Then
                    newTag.Gewicht = tag.Gewicht
                End If
                newTag.Zyklus_ID = newZyklus_ID
                If Not tag.IsBemerkungNull Then
                    newTag.Bemerkung = tag.Bemerkung
                End If
                If Not tag.IsTagessollzustandNull Then
                    newTag.Tagessollzustand = tag.Tagessollzustand
                End If
                If Not tag.IsKörperfettNull Then
                    newTag.Körperfett = tag.Körperfett
                End If
                If Not tag.IsKategorieNull Then
                    newTag.Kategorie = tag.Kategorie
                End If
                _daten.tbl_Tage.Rows.Add(newTag)

                For Each suppl As dsData.tbl_SupplementeRow In _daten.tbl_Supplemente.Select("Tag_ID=" & tag.Tag_ID)
                    Dim newSuppl As dsData.tbl_SupplementeRow = _daten.tbl_Supplemente.NewRow()
                    If Not suppl.IsProduktnameNull Then
                        newSuppl.Produktname = suppl.Produktname
                    End If
                    If Not suppl.IsMengeNull Then
                        newSuppl.Menge = suppl.Menge
                    End If
                    If Not suppl.IsEinheitNull Then
                        newSuppl.Einheit = suppl.Einheit
                    End If
                    newSuppl.Tag_ID = newTag.Tag_ID
                    _daten.tbl_Supplemente.Rows.Add(newSuppl)

                Next

                For Each te As dsData.tbl_TrainingseinheitRow In _daten.tbl_Trainingseinheit.Select("Tag_ID=" & tag.Tag_ID)
                    Dim newTeRow As dsData.tbl_TrainingseinheitRow = _daten.tbl_Trainingseinheit.NewRow()
                    If Not te.IsNameNull Then
                        newTeRow.Name = te.Name
                    End If
                    If Not te.IsBemerkungNull Then
                        newTeRow.Bemerkung = te.Bemerkung
                    End If
                    If Not te.IsPosNull Then
                        newTeRow.Pos = te.Pos
                    End If
                    If Not te.IsÜbungsartNull Then
                        newTeRow.Übungsart = te.Übungsart
                    End If
                    newTeRow.Tag_ID = newTag.Tag_ID
                    _daten.tbl_Trainingseinheit.Rows.Add(newTeRow)
                    For Each teu As dsData.AusdauerRow In _daten.Ausdauer.Select("TE_ID=" & te.Trainingseinheit_ID)
                        Dim newTeu As dsData.AusdauerRow = _daten.Ausdauer.NewRow()
                        If Not teu.IsArtNull Then
                            newTeu.Art = teu.Art
                        End If
                        If Not teu.IsÜbungsnameNull Then
                            newTeu.Übungsname = teu.Übungsname
                        End If
                        If Not teu.IsEinheitNull Then
                            newTeu.Einheit = teu.Einheit
                        End If
                        If Not teu.IsposNull Then
                            newTeu.pos = teu.pos
                        End If
                        newTeu.TE_ID = newTeRow.Trainingseinheit_ID
                        _daten.Ausdauer.Rows.Add(newTeu)

                    Next
                    For Each teu As dsData.KraftRow In _daten.Kraft.Select("TE_ID=" & te.Trainingseinheit_ID)
                        Dim newTeu As dsData.KraftRow = _daten.Kraft.NewRow()
                        If Not teu.IsArtNull Then
                            newTeu.Art = teu.Art
                        End If
                        If Not teu.IsEinheitNull Then
                            newTeu.Einheit = teu.Einheit
                        End If
                        If Not teu.IsÜbungsnameNull Then
                            newTeu.Übungsname = teu.Übungsname
                        End If
                        If Not teu.IsposNull Then
                            newTeu.pos = teu.pos
                        End If
                        newTeu.TE_ID = newTeRow.Trainingseinheit_ID
                        _daten.Kraft.Rows.Add(newTeu)

                    Next
                    For Each teu As dsData.SonstigeRow In _daten.Sonstige.Select("TE_ID=" & te.Trainingseinheit_ID)
                        Dim newTeu As dsData.SonstigeRow = _daten.Sonstige.NewRow()
                        If Not teu.IsArtNull Then
                            newTeu.Art = teu.Art
                        End If
                        If Not teu.IsEinheitNull Then
                            newTeu.Einheit = teu.Einheit
                        End If
                        If Not teu.IsÜbungsnameNull Then
                            newTeu.Übungsname = teu.Übungsname
                        End If
                        If Not teu.IsposNull Then
                            newTeu.pos = teu.pos
                        End If
                        newTeu.TE_ID = newTeRow.Trainingseinheit_ID
                        _daten.Sonstige.Rows.Add(newTeu)

                    Next

                Next
                For Each ernaehrung As dsData.tbl_ErnährungRow In _daten.tbl_Ernährung.Select("Tag_ID =" & tag.Tag_ID)
                    Dim newErnaehrung As dsData.tbl_ErnährungRow = _daten.tbl_Ernährung.NewRow()
                    If Not ernaehrung.IsKategorie_sollNull Then
                        newErnaehrung.Kategorie_soll = ernaehrung.Kategorie_soll
                    End If
                    If Not ernaehrung.IsFett_g_sollNull Then
                        newErnaehrung.Fett_g_soll = ernaehrung.Fett_g_soll
                    End If
                    If Not ernaehrung.IsKohlenhydrate_g_sollNull Then
                        newErnaehrung.Kohlenhydrate_g_soll = ernaehrung.Kohlenhydrate_g_soll
                    End If
                    If Not ernaehrung.IsErnährung_kcal_sollNull Then
                        newErnaehrung.Ernährung_kcal_soll = ernaehrung.Ernährung_kcal_soll
                    End If
                    If Not ernaehrung.IsEiweiß_g_kg_sollNull Then
                        newErnaehrung.Eiweiß_g_kg_soll = ernaehrung.Eiweiß_g_kg_soll
                    End If

                    ' A non-zero Gewicht argument replaces the nutrition weight on every copied
                    ' day, in addition to the cycle's weight.
                    If Not Gewicht = 0 Then
                        newErnaehrung.Gewicht = Gewicht
                    Else
                        If Not ernaehrung.IsGewichtNull Then
                            newErnaehrung.Gewicht = ernaehrung.Gewicht
                        End If
                    End If

                    newErnaehrung.Tag_ID = newTag.Tag_ID
                    _daten.tbl_Ernährung.Rows.Add(newErnaehrung)
                Next
                i += 1
            Next
        Loop
        ' The diary step reads the new days through tbl_Tage, and they are already in the table at
        ' this point. LoadFile throws if the diary file does not exist, and this happens before
        ' the final AcceptChanges.
        Tagebucheintrag(newZyklus.Zyklus_ID, newZyklus.Zyklusname)
        _daten.AcceptChanges()


    End Sub
    ''' <summary>
    ''' Holt den Wochentag als String in Form von Kurz oder Lang
    ''' </summary>
    ''' <param name="Datum"></param>
    ''' <param name="kurz"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function HoleWochentag(Datum As DateTime, kurz As Boolean) As String
        ' Maps a date to its German weekday name. The short form is two letters with a trailing
        ' space, such as "Mo ", and the long form has no trailing space. All seven DayOfWeek
        ' values are handled, so the empty start value is never returned.
        Dim wochentag As String = ""

        Select Case Datum.DayOfWeek
            Case DayOfWeek.Monday
                If kurz Then
                    wochentag = "Mo "
                Else
                    wochentag = "Montag"
                End If
            Case DayOfWeek.Tuesday
                If kurz Then
                    wochentag = "Di "
                Else
                    wochentag = "Dienstag"
                End If
            Case DayOfWeek.Wednesday
                If kurz Then
                    wochentag = "Mi "
                Else
                    wochentag = "Mittwoch"
                End If
            Case DayOfWeek.Thursday
                If kurz Then
                    wochentag = "Do "
                Else
                    wochentag = "Donnerstag"
                End If
            Case DayOfWeek.Friday
                If kurz Then
                    wochentag = "Fr "
                Else
                    wochentag = "Freitag"
                End If
            Case DayOfWeek.Saturday
                If kurz Then
                    wochentag = "Sa "
                Else
                    wochentag = "Samstag"
                End If
            Case DayOfWeek.Sunday
                If kurz Then
                    wochentag = "So "
                Else
                    wochentag = "Sonntag"
                End If
        End Select
        Return wochentag
    End Function

    ''' <summary>
    ''' Erzeugt einen Eintrag im Tagebuch
    ''' </summary>
    ''' <param name="Zyklus_ID"></param>
    ''' <param name="Zyklusname"></param>
    ''' <remarks></remarks>
    Private Sub Tagebucheintrag(ByVal Zyklus_ID As Integer, Zyklusname As String)
        ' Adds a bold heading for each day of a cycle to the diary RTF in My Documents, using an
        ' off-screen RichTextBox that loads, edits and saves the file. The insertion point is
        ' chosen once, from the cycle's first day: before the heading of the earliest later day of
        ' another cycle, or at the end of the text.
        Dim r As New RichTextBox
        Dim Wochentag As String = ""
        Dim found As Boolean = False


        r.LoadFile(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Peak-Log\Tagebuch.rtf")
        For Each dat As dsData.tbl_TageRow In _daten.tbl_Tage.Select("Zyklus_ID =" & Zyklus_ID, "Datum asc")
            If found = False Then
                ' holeLetztenTag returns that later day's date, or DateTime's default value when
                ' none exists. The search looks for its short date text.
                Dim d As String = holeLetztenTag(dat.Datum, Zyklus_ID)
                Dim pos As Integer = r.Find(FormatDateTime(d, DateFormat.ShortDate))
                ' When the date text is not found, the new headings go after the existing text.
                If pos = -1 Then
                    r.SelectionStart = r.Text.Length + 1
                ElseIf pos < 12 Then
                    r.SelectionStart = 0
                Else
                    Dim day As DateTime = CDate(d)

                    ' Each offset equals the length of the weekday string written further down
                    ' plus the space after it, for example 8 for "Montag " and 12 for "Donnerstag ".
                    ' The insertion point therefore steps back from the found date to the start of
                    ' that day's heading.
                    Select Case day.DayOfWeek
                        Case DayOfWeek.Monday
                            r.SelectionStart = pos - 8

                        Case DayOfWeek.Tuesday
                            r.SelectionStart = pos - 10

                        Case DayOfWeek.Wednesday
                            r.SelectionStart = pos - 10

                        Case DayOfWeek.Thursday
                            r.SelectionStart = pos - 12

                        Case DayOfWeek.Friday
                            r.SelectionStart = pos - 9

                        Case DayOfWeek.Saturday
                            r.SelectionStart = pos - 9

                        Case DayOfWeek.Sunday
                            r.SelectionStart = pos - 9

                    End Select
                End If
                ' found stays True, so each following heading is inserted where the previous one
                ' ended, since setting SelectedText leaves the caret after the inserted text.
                found = True
            End If

            Select Case dat.Datum.DayOfWeek
                Case DayOfWeek.Monday
                    Wochentag = "Montag "

                Case DayOfWeek.Tuesday
                    Wochentag = "Dienstag "

                Case DayOfWeek.Wednesday
                    Wochentag = "Mittwoch "

                Case DayOfWeek.Thursday
                    Wochentag = "Donnerstag "

                Case DayOfWeek.Friday
                    Wochentag = "Freitag "

                Case DayOfWeek.Saturday
                    Wochentag = "Samstag "

                Case DayOfWeek.Sunday
                    Wochentag = "Sonntag "

            End Select
            r.SelectionFont = New Font("Arial", 10, FontStyle.Bold)
            ' The heading is written bold: a line break, then the weekday, date, cycle name and
            ' Kategorie, separated by " - ". A DBNull Kategorie makes the typed property throw.
            r.SelectedText = vbNewLine & Wochentag & " " & dat.Datum & " - " & Zyklusname & " - " & dat.Kategorie

            r.SelectionFont = New Font("Arial", 10, FontStyle.Regular)
            ' Nine regular-weight line breaks follow each heading, leaving empty lines below it
            ' and switching later text back to the regular font.
            r.SelectedText = vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine

        Next

        ' The file is overwritten with the edited content and the control is disposed. An
        ' exception before this point leaves the file unchanged.
        r.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Peak-Log\Tagebuch.rtf")
        r.Dispose()

    End Sub

    ''' <summary>
    ''' Holt die Letztes Datum
    ''' </summary>
    ''' <param name="datum"></param>
    ''' <param name="Zyklus_ID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function holeLetztenTag(datum As DateTime, Zyklus_ID As Integer) As DateTime
        Dim vordatum As DateTime
        ' Finds the earliest day after datum that belongs to a different cycle. The date is
        ' embedded as quoted text in the current culture's default form, unlike the
        ' #month/day/year# literals of the insert methods. The ascending sort with Exit For keeps
        ' only the first match, and with no match the default DateTime is returned.
        Dim d() As DataRow = _daten.tbl_Tage.Select(" Datum >'" & datum & "'and Zyklus_ID <>" & Zyklus_ID, "Datum asc")
        For Each da As DataRow In d
            vordatum = CDate(da.Item("Datum"))
            Exit For
        Next
        Return vordatum

    End Function


End Class
