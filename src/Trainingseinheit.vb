Imports System.ComponentModel
''' <summary>Peak-Log Klasse.</summary>
''' <remarks>Geteilte Klasse.</remarks>
Public Class Trainingseinheit
    Inherits BaseClass
    Implements IEditableObject

#Region "IEditableObject"
    ''' <summary>
    ''' Only Name, Bemerkung, Startzeit, Position and Übungsart are saved in the snapshot.
    ''' CancelEdit does not restore the IDs or the three exercise lists.
    ''' </summary>
    Private _Name_old As String
    Private _Bemerkung_old As String
    Private _Startzeit_old As Date
    Private _Position_old As Int16
    Private _Übungsart_old As String

    Private mIsNew As Boolean = True
    Private mEdit As Boolean


    ''' <summary>Hebt die Änderungen auf und stellt den vorherigen status wieder her.</summary>
    ''' <remarks>Gegestück zur BeginEdit Methode.</remarks>
    Public Sub CancelEdit() Implements System.ComponentModel.IEditableObject.CancelEdit
        If Not mEdit Then Exit Sub
        ' Values go directly back into the fields, so neither the "leer" substitution nor any
        ' change report runs.
        mEdit = False
        Me._Name = Me._Name_old
        Me._Bemerkung = Me._Bemerkung_old
        Me._Startzeit = Me._Startzeit_old
        Me._Position = Me._Position_old
        Me._Übungsart = Me._Übungsart_old

        If mIsNew Then
            mIsNew = False
        End If
    End Sub

    ''' <summary>Erstellt ein Datensicherung und aktiviert den Edit status</summary>
    ''' <remarks>Beinhaltet dies nicht muss der Reset ausgesetzt </remarks>
    Public Sub BeginEdit() Implements System.ComponentModel.IEditableObject.BeginEdit
        ' A second BeginEdit while editing keeps the first snapshot.
        If Not mEdit Then
            mEdit = True
            Me._Name_old = Me._Name
            Me._Bemerkung_old = Me._Bemerkung
            Me._Startzeit_old = Me._Startzeit
            Me._Position_old = Me._Position
            Me._Übungsart_old = Me._Übungsart
        End If
    End Sub

    ''' <summary>Beendet den bearbeitungsmodus und übernimmt die neuen einstellungen</summary>
    ''' <remarks>Gegestück zur BeginEdit Methode.</remarks>
    Public Sub EndEdit() Implements System.ComponentModel.IEditableObject.EndEdit
        ' mIsNew stays False from here on.
        mEdit = False
        mIsNew = False
    End Sub

#End Region

#Region "Eigenschaften"
    Private _Trainingseinheit_ID As Integer
    Private _Tag_ID As Integer
    Private _Name As String
    Private _Bemerkung As String
    Private _Startzeit As Date
    Private _Position As Int16
    Private _Übungsart As String
    Private _KraftÜbungen As New BindingList(Of KraftÜbung)
    Private _AusdauerÜbungen As New BindingList(Of AusdauerÜbung)
    Private _SonstigeÜbungen As New BindingList(Of SonstigeÜbung)

#Region "gesperrte Eigenschaften"
    ''' <summary>gibt die ID der Trainingseinheit an, mit der es verknüft ist</summary>
    ''' <remarks>keine Zuweisungen erlaubt</remarks>
    Public Property Trainingseinheit_ID() As Integer
        Get
            Return _Trainingseinheit_ID
        End Get
        Set(ByVal Value As Integer)
            _Trainingseinheit_ID = Value
        End Set
    End Property

    ''' <summary>gibt die Tag ID an mit der die Daten verknüpft sind</summary>
    ''' <remarks>keine Zuweisungen erlaubt</remarks>
    Public Property Tag_ID() As Integer
        Get
            Return _Tag_ID
        End Get
        Set(ByVal Value As Integer)
            _Tag_ID = Value
        End Set
    End Property

    ''' <summary>Zeitpunkt des Eintrags auf dem Trainingstag</summary>
    ''' <remarks>verweist auf die Zeit als letzte Änderung vorgenommen wurde. Ändert sich hier eine Einstellung wurde der Eintrag neu geschrieben. </remarks>
    Public Property Startzeit() As Date
        Get
            Return _Startzeit
        End Get
        Set(ByVal Value As Date)
            ' The report follows the assignment, so listeners see the new time.
            If Value <> _Startzeit Then
                _Startzeit = Value
                DataStateChanged(EntityStateEnum.Modified, "Startzeit")
            End If
        End Set
    End Property

    ''' <summary>Position Innerhalb Eines Trainings Tages</summary>
    ''' <remarks>Eine Zahl die die Position Innerhalb einer Menge an Einträgen Repräsentiert.</remarks>
    Public Property Position() As Int16
        Get
            Return _Position
        End Get
        Set(ByVal Value As Int16)
            ' This is set without a check or DataStateChanged, so reordering does not mark the
            ' unit as modified.
            _Position = Value
        End Set
    End Property

    ''' <summary>unterrscheint Krafttraining und Ausdauertraining voneinander ab</summary>
    ''' <remarks>Der Wert ist abhängig von der datenquelle</remarks>
    Public Property Übungsart() As String
        Get
            Return _Übungsart
        End Get
        Set(ByVal Value As String)
            ' This is also set without a check or a report.
            _Übungsart = Value
        End Set
    End Property

#End Region

    ' Angepaßte Eigenschaften sind alle Eigenschaften die für die Überprüfung benötigt werden 

    ''' <summary>Gibt an um welche Trainingseinheit es sich handelt</summary>
    ''' <remarks>Name darf 40 Zeichen lang sein</remarks>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal Value As String)
            ' The name may be up to 40 characters.
            Dim erg As Boolean = CheckText(Value, 40, "Name")
            If erg Then
                If Value <> _Name Then
                    ' This is reported before the assignment, so listeners still read the old
                    ' name.
                    DataStateChanged(EntityStateEnum.Modified, "Name")
                End If
                _Name = Value
            Else
                ' A rejected name is replaced by "leer" rather than keeping the previous one, and
                ' no change is reported for it.
                _Name = "leer"
            End If
        End Set
    End Property

    ''' <summary>Zusätzliche Informationen zu dem Training</summary>
    ''' <remarks>Nur ein Text wenn es gebraucht wird.</remarks>
    Public Property Bemerkung() As String
        Get
            Return _Bemerkung
        End Get
        Set(ByVal Value As String)
            ' There is no validation, and the report comes before the assignment.
            If Value <> _Bemerkung Then
                DataStateChanged(EntityStateEnum.Modified, "Bemerkung")
            End If
            _Bemerkung = Value
        End Set
    End Property
    ''' <summary>Aufnahme der Sport oder Kraftübungen</summary>
    Public Property AusdauerÜbungen() As BindingList(Of AusdauerÜbung)
        Get
            Return _AusdauerÜbungen
        End Get
        Set(ByVal Value As BindingList(Of AusdauerÜbung))
            ' The whole list is replaced without a change report. The same holds for KraftÜbungen
            ' and SonstigeÜbungen.
            _AusdauerÜbungen = Value
        End Set
    End Property
    Public Property KraftÜbungen() As BindingList(Of KraftÜbung)
        Get
            Return _KraftÜbungen
        End Get
        Set(ByVal Value As BindingList(Of KraftÜbung))
            _KraftÜbungen = Value
        End Set
    End Property
    Public Property SonstigeÜbungen() As BindingList(Of SonstigeÜbung)
        Get
            Return _SonstigeÜbungen
        End Get
        Set(ByVal Value As BindingList(Of SonstigeÜbung))
            _SonstigeÜbungen = Value
        End Set
    End Property
#End Region
End Class
