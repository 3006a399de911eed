' Holds one logged day's measurements, ratings, free text fields and the lists of training units,
' supplements and nutrition data that belong to it, ready for binding through IEditableObject.
' Most setters pass the value to CheckText, CheckDec or Checkint, store it only when that check
' returns True, and then report the property name to DataStateChanged as Modified. A value equal
' to the stored one causes no report. BeginEdit copies the single-value fields into the _old
' fields, CancelEdit writes them back, and EndEdit keeps the current values; both end the edit and
' clear the new flag. Trainingstage and Trainingseinheiten are plain BindingLists for these
' objects.
Imports System.ComponentModel
''' <summary>Peak-Log Klasse</summary>
''' <remarks>Geteilte Klasse.</remarks>
Public Class Trainingstag
    Inherits BaseClass
    Implements IEditableObject

#Region " Variablen "

#Region " Grenzwerte "
    ''' <summary>
    ''' Maximum text length handed to CheckText by Feld1 through Feld5, so changing it moves all
    ''' five limits at once.
    ''' </summary>
    Const Feldlänge As Int16 = 40

#End Region

#Region " IEditableObject "
    ''' <summary>
    ''' Snapshot taken by BeginEdit for CancelEdit; Tag_ID and the three lists have no copy here, so
    ''' a cancelled edit leaves them as they are.
    ''' </summary>
    Private _Allgemeine_Verfassung_old As String
    Private _CPK_old As Single
    Private _Datum_old As Date
    Private _Entspannung_old As Single
    Private _Gewicht_old As Single
    Private _Schlafqualitaet_old As Byte
    Private _Tag_ID_old As Integer
    Private _Feld1_old As String
    Private _Feld2_old As String
    Private _Feld3_old As String
    Private _Feld4_old As String
    Private _Feld5_old As String
    Private _Ruhepuls_old As Byte
    Private _Bemerkung_old As String
    Private _Bemerkung_Supplement_old As String
    Private _Kategorie_old As String
    Private _Nachtruhe_old As Single
    Private _Uhrzeit_der_Messung_old As Date
    Private _Tagessollzustand_old As String
    Private _körperfett_old As Single
    ''' <summary>
    ''' Cleared by EndEdit, and by CancelEdit only after an edit was begun, since CancelEdit returns
    ''' early otherwise.
    ''' </summary>
    Private mIsNew As Boolean = True
    ''' <summary>
    ''' Set by BeginEdit; it stops a repeated BeginEdit from overwriting the snapshot and makes
    ''' CancelEdit do nothing when no edit is open.
    ''' </summary>
    Private mEdit As Boolean

    ''' <summary>Hebt die Änderungen auf und stellt den vorherigen status wieder her.</summary>
    ''' <remarks>Gegestück zur BeginEdit Methode.</remarks>
    Public Sub CancelEdit() Implements System.ComponentModel.IEditableObject.CancelEdit
        ' Without an open edit the _old fields hold no snapshot, so returning here keeps the
        ' current values instead of writing back defaults.
        If Not mEdit Then Exit Sub
        mEdit = False
        ' Fields are written directly rather than through the properties, so no check runs and
        ' DataStateChanged is not called for the restored values.
        Me._Allgemeine_Verfassung = Me._Allgemeine_Verfassung_old
        Me._CPK = Me._CPK_old
        Me._Datum = Me._Datum_old
        Me._Entspannung = Me._Entspannung_old
        Me._Gewicht = Me._Gewicht_old
        Me._Schlafqualitaet = Me._Schlafqualitaet_old
        Me._Feld1 = _Feld1_old
        Me._Feld2 = _Feld2_old
        Me._Feld3 = _Feld3_old
        Me._Feld4 = _Feld4_old
        Me._Feld5 = _Feld5_old
        Me._Ruhepuls = Me._Ruhepuls_old
        Me._Bemerkung = _Bemerkung_old
        Me._Bemerkung_Supplement = Me._Bemerkung_Supplement_old
        Me._Kategorie = Me._Kategorie_old
        Me._Nachtruhe = Me._Nachtruhe_old
        Me._Uhrzeit_der_Messung = Me._Uhrzeit_der_Messung_old
        Me._Tagessollzustand = Me._Tagessollzustand_old
        Me._Körperfett = Me._körperfett_old
        ' A cancelled edit also ends the new state, just as EndEdit does.
        If mIsNew Then mIsNew = False
    End Sub

    ''' <summary>Erstellt ein Datensicherung und aktiviert den Edit status</summary>
    ''' <remarks>Beinhaltet dies nicht muss der Reset ausgesetzt werden.</remarks>
    Public Sub BeginEdit() Implements System.ComponentModel.IEditableObject.BeginEdit
        ' Only the first call of an edit takes the snapshot, so a repeated BeginEdit cannot
        ' replace the original values with already edited ones.
        If Not mEdit Then
            mEdit = True
            Me._Allgemeine_Verfassung_old = Me._Allgemeine_Verfassung
            Me._CPK_old = Me._CPK
            Me._Datum_old = Me._Datum
            Me._Entspannung_old = Me._Entspannung
            Me._Gewicht_old = Me._Gewicht
            Me._Schlafqualitaet_old = Me._Schlafqualitaet
            Me._Feld1_old = Me._Feld1
            Me._Feld2_old = _Feld2
            Me._Feld3_old = _Feld3
            Me._Feld4_old = _Feld4
            Me._Feld5_old = _Feld5
            Me._Ruhepuls_old = Me._Ruhepuls
            Me._Bemerkung_old = Me._Bemerkung
            Me._Bemerkung_Supplement_old = Me._Bemerkung_Supplement
            Me._Kategorie_old = Me._Kategorie
            Me._Nachtruhe_old = Me._Nachtruhe
            Me._Uhrzeit_der_Messung_old = Me._Uhrzeit_der_Messung
            Me._Tagessollzustand_old = Me._Tagessollzustand
            Me._körperfett_old = Me._Körperfett
        End If
    End Sub

    ''' <summary>Beendet den bearbeitungsmodus und übernimmt die neuen einstellungen</summary>
    ''' <remarks>Gegestück zur BeginEdit Methode.</remarks>
    Public Sub EndEdit() Implements System.ComponentModel.IEditableObject.EndEdit
        ' Unlike CancelEdit this runs even when no edit was begun; the snapshot stays in place
        ' until the next BeginEdit overwrites it.
        mEdit = False
        mIsNew = False
    End Sub
#End Region
#End Region

#Region " Eigenschaften"
    Private _Allgemeine_Verfassung As String
    Private _CPK As Single
    Private _Datum As Date
    Private _Entspannung As Single
    Private _Gewicht As Single
    Private _Schlafqualitaet As Byte
    Private _Tag_ID As Integer
    Private _Feld1 As String
    Private _Feld2 As String
    Private _Feld3 As String
    Private _Feld4 As String
    Private _Feld5 As String
    Private _Ruhepuls As Byte
    Private _Bemerkung As String
    Private _Bemerkung_Supplement As String
    Private _Kategorie As String
    Private _Nachtruhe As Single
    Private _Uhrzeit_der_Messung As Date
    Private _Tagessollzustand As String
    Private _Körperfett As Single

    ''' <summary>
    ''' Created with the object, so the list getters return an empty list rather than Nothing until
    ''' a setter assigns another list.
    ''' </summary>
    Private _Trainingseinheiten As New BindingList(Of Trainingseinheit)
    Private _Supplemente As New BindingList(Of Supplemente)
    Private _Ernährungsdatenreihe As New BindingList(Of ErnährungDaten)


#Region " gesperrte Eigenschaften "

    ''' <remarks>keine Zuweisungen erlaubt</remarks>
    Public Property Tagessollzustand() As String
        Get
            Return _Tagessollzustand
        End Get
        Set(ByVal Value As String)
            ' The report is made before the field is written, so code run by DataStateChanged
            ' still reads the old value here, unlike the Feld setters, which assign first.
            If Value <> _Tagessollzustand Then
                DataStateChanged(EntityStateEnum.Modified, "Tagessollzustand")
            End If
            _Tagessollzustand = Value
        End Set
    End Property
    ''' <summary>gibt das Datum des Eintrags an</summary>
    ''' <remarks>keine Zuweisungen erlaubt</remarks>
    Public Property Datum() As Date
        Get
            Return _Datum
        End Get
        Set(ByVal Value As Date)
            ' As in Tagessollzustand, the report comes before the assignment, and no check limits
            ' the date.
            If Value <> _Datum Then
                DataStateChanged(EntityStateEnum.Modified, "Datum")
            End If
            _Datum = Value
        End Set
    End Property

    ''' <summary>gibt das Gewicht an</summary>
    ''' <remarks>keine Zuweisungen erlaubt</remarks>
    Public Property Gewicht() As Single
        Get
            Return _Gewicht
        End Get
        Set(ByVal Value As Single)
            ' CheckDec receives 250 and 0; only a True result lets the value through, otherwise
            ' the stored weight stays unchanged.
            Dim erg As Boolean = CheckDec(Value, 250, 0, "")
            If erg Then
                If Not Value = _Gewicht Then
                    ' Stored rounded to two places, so 80.456 becomes 80.46; the change test
                    ' before it uses the unrounded value.
                    _Gewicht = Math.Round(Value, 2)
                    DataStateChanged(EntityStateEnum.Modified, "Gewicht")
                End If
            End If
        End Set
    End Property
    ''' <summary>gibt das Körperfett in Prozent an</summary>
    Public Property Körperfett() As Single
        Get
            Return _Körperfett
        End Get
        Set(ByVal Value As Single)
            ' CheckDec receives 69.99 and 0 here; a value it rejects is not stored.
            Dim erg As Boolean = CheckDec(Value, 69.99D, 0, "")
            If erg Then
                If Not Value = _Körperfett Then
                    ' Rounded to two places like Gewicht, for example 12.3456 becomes 12.35.
                    _Körperfett = Math.Round(Value, 2)
                    DataStateChanged(EntityStateEnum.Modified, "Körperfett")
                End If
            End If
        End Set
    End Property
    ''' <summary>gibt die Creatinphosphokinase des Eintrags an</summary>
    ''' <remarks>keine Zuweisungen erlaubt</remarks>
    Public Property CPK() As Single
        Get
            Return _CPK
        End Get
        Set(ByVal Value As Single)
            Dim erg As Boolean = CheckDec(Value, 999.99D, 0, "")
            If erg Then
                If Not Value = _CPK Then
                    ' CPK keeps three places, so 123.4567 is stored as 123.457.
                    _CPK = Math.Round(Value, 3)
                    DataStateChanged(EntityStateEnum.Modified, "CPK")
                End If
            End If
        End Set
    End Property

    ''' <summary>gibt den Zustand der allgemeinen Schlafqualität an</summary>
    ''' <remarks>Wertebereich von 1-5</remarks>
    Public Property Schlafqualitaet() As Byte
        Get
            Return _Schlafqualitaet
        End Get
        Set(ByVal Value As Byte)
            ' Checkint receives 5 and 1, matching the range 1-5 given in the remarks; the byte is
            ' stored only on a True result.
            Dim erg As Boolean = Checkint(Value, 5, 1, "")
            If erg Then
                If Value <> _Schlafqualitaet Then
                    _Schlafqualitaet = Value
                    DataStateChanged(EntityStateEnum.Modified, "Schlafqualität")
                End If
            End If
        End Set
    End Property

    ''' <summary>persönliche Einschätzung der Allgemeinen Verfassung für den Tag</summary>
    ''' <remarks>Wertebereich von 1-5</remarks>
    Public Property Allgemeine_Verfassung() As Byte
        Get
            ' The rating is held as text, a numeric string such as "3" written by the setter
            ' below, and CByte turns it back into a number.
            Return CByte(_Allgemeine_Verfassung)
        End Get
        Set(ByVal Value As Byte)
            Dim erg As Boolean = Checkint(Value, 5, 1, "")
            If erg Then
                ' CDbl turns the stored text into a number for the comparison, so 3 and the stored
                ' "3" count as equal and cause no report.
                If Value <> CDbl(_Allgemeine_Verfassung) Then
                    _Allgemeine_Verfassung = CStr(Value)
                    DataStateChanged(EntityStateEnum.Modified, "Allgemeine_Verfassung")
                End If
            End If
        End Set
    End Property

    ''' <summary>Informationen über den Entspannungszustand des Körpers</summary>
    ''' <remarks>Besondere Betonung liegt hierbei auf "Körper". Sk bedeutet eine psychische Entspannung.</remarks>
    Public Property Entspannung() As Single
        Get
            ' Only the returned value is rounded; the field keeps full precision, so 12.3456 reads
            ' as 12.35 while the setter compares against 12.3456.
            Return Math.Round(_Entspannung, 2)
        End Get
        Set(ByVal Value As Single)
            ' The upper argument is 5 * 60, that is 300; the label "Entspannung" is passed where
            ' most setters here pass an empty string or "Der Text".
            Dim erg As Boolean = CheckDec(Value, 5 * 60, 0, "Entspannung")
            If erg Then
                If Value <> _Entspannung Then
                    _Entspannung = Value
                    DataStateChanged(EntityStateEnum.Modified, "Entspannung")
                End If
            End If
        End Set
    End Property

    ''' <summary>Speichert die zu dem Trainingstag gehörenden Produkte der einkaufsliste</summary>
    Public Property Supplemente() As BindingList(Of Supplemente)
        Get
            ' Returns the list itself, so callers add and remove entries directly; the setter
            ' replaces it without any check or report.
            Return _Supplemente
        End Get
        Set(ByVal Value As BindingList(Of Supplemente))
            _Supplemente = Value
        End Set
    End Property
    ''' <remarks>keine Zuweisungen erlaubt</remarks>
    Public Property Trainingseinheiten() As BindingList(Of Trainingseinheit)
        Get
            Return _Trainingseinheiten
        End Get
        Set(ByVal Value As BindingList(Of Trainingseinheit))
            _Trainingseinheiten = Value
        End Set
    End Property
    ''' <summary>gibt die Tag ID an mit der die Daten verknüpft sind</summary>
    ''' <remarks>keine Zuweisungen erlaubt</remarks>
    Public Property Tag_ID() As Integer
        Get
            Return _Tag_ID
        End Get
        Set(ByVal Value As Integer)
            ' Written without a check or a report, and not part of the edit snapshot.
            _Tag_ID = Value
        End Set
    End Property
    ''' <summary>Aufnahme der Produkte</summary>
    Public Property ErnährungDaten() As BindingList(Of ErnährungDaten)
        Get
            Return _Ernährungsdatenreihe
        End Get
        Set(ByVal Value As BindingList(Of ErnährungDaten))
            _Ernährungsdatenreihe = Value
        End Set
    End Property


#End Region

    Public Property Feld1() As String
        Get
            Return _Feld1
        End Get
        Set(ByVal Value As String)
            ' Feld1 to Feld5 share one pattern: CheckText with the length Feldlänge (40), then
            ' assignment and a report only when the text differs.
            Dim erg As Boolean = CheckText(Value, Feldlänge, "Der Text")
            If erg Then
                If Value <> _Feld1 Then
                    _Feld1 = Value
                    DataStateChanged(EntityStateEnum.Modified, "Feld1")
                End If
            End If

        End Set
    End Property

    Public Property Feld2() As String
        Get
            Return _Feld2
        End Get
        Set(ByVal Value As String)
            Dim erg As Boolean = CheckText(Value, Feldlänge, "Der Text")
            If erg Then
                If Value <> _Feld2 Then
                    _Feld2 = Value
                    DataStateChanged(EntityStateEnum.Modified, "Feld2")
                End If
            End If

        End Set
    End Property

    Public Property Feld3() As String
        Get
            Return _Feld3
        End Get
        Set(ByVal Value As String)
            Dim erg As Boolean = CheckText(Value, Feldlänge, "Der Text")
            If erg Then
                If Value <> _Feld3 Then
                    _Feld3 = Value
                    DataStateChanged(EntityStateEnum.Modified, "Feld3")
                End If
            End If

        End Set
    End Property

    Public Property Feld4() As String
        Get
            Return _Feld4
        End Get
        Set(ByVal Value As String)
            Dim erg As Boolean = CheckText(Value, Feldlänge, "Der Text")
            If erg Then
                If Value <> _Feld4 Then
                    _Feld4 = Value
                    DataStateChanged(EntityStateEnum.Modified, "Feld4")
                End If
            End If
        End Set
    End Property

    Public Property Feld5() As String
        Get
            Return _Feld5

        End Get
        Set(ByVal Value As String)
            Dim erg As Boolean = CheckText(Value, Feldlänge, "Der Text")
            If erg Then
                If Value <> _Feld5 Then
                    _Feld5 = Value
                    DataStateChanged(EntityStateEnum.Modified, "Feld5")
                End If
            End If
        End Set
    End Property
    ''' <summary>Enthält Informationen die nur schlecht verarbeitbar sind und in eine Art Notiz geeignet sind</summary>
    Public Property Bemerkung() As String
        Get
            Return _Bemerkung
        End Get
        Set(ByVal Value As String)
            ' Both note fields pass 500 to CheckText, far more than the 40 used for the Feld
            ' properties.
            Dim erg As Boolean = CheckText(Value, 500, "Der Text")
            If erg Then
                If Value <> _Bemerkung Then
                    _Bemerkung = Value
                    DataStateChanged(EntityStateEnum.Modified, "Bemerkung")
                End If
            End If
        End Set
    End Property

    ''' <summary>Spezielle Bemerkungen zu den Supplementen</summary>
    ''' <remarks>kann über die Kopierfunktion übernommen werden.</remarks>
    Public Property Bemerkung_Supplement() As String
        Get
            Return _Bemerkung_Supplement
        End Get
        Set(ByVal Value As String)
            Dim erg As Boolean = CheckText(Value, 500, "Der Text")
            If erg Then
                If Value <> _Bemerkung_Supplement Then
                    _Bemerkung_Supplement = Value
                    DataStateChanged(EntityStateEnum.Modified, "Bemerkung_Supplement")
                End If
            End If
        End Set
    End Property
    ''' <summary>Zur genaueren Analyse des Trainings</summary>
    ''' <remarks>zur genaueren Analyse des Trainings</remarks>
    Public Property Kategorie() As String
        Get
            Return _Kategorie
        End Get
        Set(ByVal Value As String)
            ' No check is made on the category, so any text that differs from the stored one is
            ' taken and reported.
            If Value <> _Kategorie Then
                _Kategorie = Value
                DataStateChanged(EntityStateEnum.Modified, "Kategorie")
            End If
        End Set
    End Property
    ''' <summary>Numerische Angabe des sudierten Schlafs</summary>
    ''' <remarks>Eine Dezimal Zahl</remarks>
    Public Property Nachtruhe() As String
        Get
            ' CStr formats with the current culture, so 7.5 reads back as "7,5" under German
            ' settings, the same form the setter parses.
            Return CStr(_Nachtruhe)
        End Get
        Set(ByVal Value As String)
            ' The text is parsed before any check, so text that is not a number, including an
            ' empty string, is rejected. Conversion follows the current culture, so "7,5" under
            ' German settings is 7.5.
            Dim wert As Decimal
            Dim erg As Boolean = Decimal.TryParse(Value, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, wert) AndAlso CheckDec(wert, 24, 0, "Nachtruhe")
            If erg Then
                ' CDbl and CSng convert the text again with the current culture, matching the
                ' TryParse above; the stored Single is compared as a Double.
                If CDbl(Value) <> _Nachtruhe Then
                    _Nachtruhe = CSng(Value)
                    DataStateChanged(EntityStateEnum.Modified, "Nachtruhe")
                End If
            End If
        End Set
    End Property

    ''' <summary>Bestimmt den Zeitpunkt an dem der Ruhepuls festgestellt wurde</summary>
    ''' <remarks>enthält nur die Zeit bestimmt aber nicht den Tag.</remarks>
    Public Property Uhrzeit_der_Messung() As Date
        Get
            ' The date part is dropped on read. The short time text, converted back by CDate,
            ' gives that time on the default date, and with the usual short time pattern the
            ' seconds are lost, so 07:15:42 reads as 07:15.
            Return CDate(_Uhrzeit_der_Messung.ToShortTimeString)
        End Get
        Set(ByVal Value As Date)
            ' The setter compares and stores the full Date, so the same clock time on another day
            ' still counts as a change.
            If Value <> _Uhrzeit_der_Messung Then
                _Uhrzeit_der_Messung = Value
                DataStateChanged(EntityStateEnum.Modified, "Uhrzeit_der_Messung")
            End If
        End Set
    End Property

    ''' <summary>Zustand des Ruhepulses, gemessen in Schlägen pro Minute</summary>
    ''' <remarks>Wertebereich liegt zwischen 20-180</remarks>
    Public Property Ruhepuls() As Byte
        Get
            Return _Ruhepuls
        End Get
        Set(ByVal Value As Byte)
            ' Checkint receives 180 and 20, the 20-180 range from the remarks, and its result
            ' decides whether the pulse is stored.
            Dim erg As Boolean = Checkint(Value, 180, 20, "")
            If erg Then
                If Value <> _Ruhepuls Then
                    _Ruhepuls = Value
                    DataStateChanged(EntityStateEnum.Modified, "Ruhepuls")
                End If
            End If
        End Set
    End Property

#End Region

End Class
''' <summary>Übernimmt eine Reihe von Trainingstagobjekten</summary>
Public Class Trainingstage
    Inherits BindingList(Of Trainingstag)

End Class
''' <summary>Übernimmt eine Reihe von Trainingseinheiten</summary>
Public Class Trainingseinheiten
    Inherits BindingList(Of Trainingseinheit)

End Class
