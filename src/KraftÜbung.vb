' Holds one record made of paired _soll and _ist text values for Satz, Wh, Pause and Leistung, an
' Art text and two integer keys, built on BaseÜbung. Each text setter stores a new value only if
' it differs and the base class's CheckText accepts it, then reports it to DataStateChanged as
' Modified under the property's name. The two integer keys are stored without either step.
' BeginEdit copies every value into the old_ fields, EndEdit keeps the current values, and
' CancelEdit copies the snapshot back, in the order a binding control calls them.
Imports System.ComponentModel
Public Class KraftÜbung
    Inherits BaseÜbung
    Implements IEditableObject


    Private _ID As Integer
    Private _Übungs_ID As Integer
    Private _Pause_soll As String
    Private _Pause_ist As String
    Private _Satz_ist As String
    Private _Satz_soll As String
    Private _Wh_soll As String
    Private _Wh_ist As String
    Private _Bemerkung As String
    Private _TE_ID As Integer
    Private _Leistung_soll As String
    Private _Leistung_ist As String
    Private _Art As String
    ''' <summary>
    ''' Snapshot fields: BeginEdit fills them and only CancelEdit reads them back.
    ''' </summary>
    Private old_Art As String
    Private old_ID As Integer
    Private old_Übungs_ID As Integer
    Private old_Pause_soll As String
    Private old_Pause_ist As String
    Private old_Satz_ist As String
    Private old_Satz_soll As String
    Private old_Wh_soll As String
    Private old_Wh_ist As String
    Private old_Bemerkung As String
    Private old_TE_ID As Integer
    Private old_Leistung_soll As String
    Private old_Leistung_ist As String


    ''' <summary>
    ''' Starts True and becomes False after EndEdit, or after CancelEdit of a running edit.
    ''' </summary>
    Private mIsNew As Boolean = True
    ''' <summary>
    ''' True from BeginEdit until EndEdit or CancelEdit, so a repeated BeginEdit cannot overwrite
    ''' the snapshot.
    ''' </summary>
    Private mEdit As Boolean


    ''' <summary>
    ''' Restores the snapshot straight into the fields, so no change is reported and no length check
    ''' runs. The remark lives in the base class's Bemerkung property and goes back through its
    ''' setter. Changes already reported by the setters stay reported. Without a running edit
    ''' nothing changes.
    ''' </summary>
    Public Sub CancelEdit() Implements IEditableObject.CancelEdit
        If Not mEdit Then Exit Sub
        ' Cleared before restoring, so a second CancelEdit in a row stops at the guard and does
        ' not restore again.
        mEdit = False
        _ID = old_ID
        _Art = old_Art
        _Übungs_ID = old_Übungs_ID
        _Pause_soll = old_Pause_soll
        _Pause_ist = old_Pause_ist
        _Satz_ist = old_Satz_ist
        _Satz_soll = old_Satz_soll
        _Wh_soll = old_Wh_soll
        _Wh_ist = old_Wh_ist
        Bemerkung = old_Bemerkung
        _TE_ID = old_TE_ID
        _Leistung_ist = old_Leistung_ist
        _Leistung_soll = old_Leistung_soll
        If mIsNew Then
            mIsNew = False
        End If

    End Sub

    Public Sub BeginEdit() Implements IEditableObject.BeginEdit
        ' A nested call keeps the first snapshot: with Art "A", BeginEdit, set Art to "B",
        ' BeginEdit again, then CancelEdit gives back "A", not "B".
        If Not mEdit Then
            mEdit = True
            old_ID = _ID
            old_Art = _Art
            old_Übungs_ID = _Übungs_ID
            old_Pause_soll = _Pause_soll
            old_Pause_ist = _Pause_ist
            old_Satz_ist = _Satz_ist
            old_Satz_soll = _Satz_soll
            old_Wh_soll = _Wh_soll
            old_Wh_ist = _Wh_ist
            ' Read through the base property so that it pairs with the setter call in CancelEdit.
            old_Bemerkung = Bemerkung
            old_TE_ID = _TE_ID
            old_Leistung_ist = _Leistung_ist
            old_Leistung_soll = _Leistung_soll
        End If


    End Sub

    ''' <summary>
    ''' Does not check mEdit, so calling it without BeginEdit still clears mIsNew. The snapshot
    ''' stays in the fields, but a later CancelEdit ignores it because mEdit is False.
    ''' </summary>
    Public Sub EndEdit() Implements IEditableObject.EndEdit
        mEdit = False
        mIsNew = False
    End Sub


    Public Property ID() As Integer
        Get
            Return (_ID)
        End Get
        Set(ByVal Value As Integer)
            ' Stored without CheckText or DataStateChanged, so a new ID is not reported as a
            ' change.
            _ID = Value
        End Set
    End Property
    Public Property Art() As String
        Get
            Return (_Art)
        End Get
        Set(ByVal Value As String)
            ' VB's <> treats Nothing and "" as equal, so assigning "" while the field is still
            ' Nothing does nothing. An equal value likewise reports nothing. Otherwise the value
            ' is stored and reported only if CheckText accepts it with 20 as its second argument.
            If Value <> _Art AndAlso CheckText(Value, 20, "") Then
                _Art = Value
                DataStateChanged(EntityStateEnum.Modified, "Art")
            End If
        End Set
    End Property
    Public Property Leistung_soll() As String
        Get
            Return (_Leistung_soll)
        End Get
        Set(ByVal Value As String)

            ' Same pattern as Art, with 100 passed to CheckText. Leistung_ist, Wh_soll, Wh_ist,
            ' Pause_soll and Pause_ist also pass 100, while Satz_soll and Satz_ist pass 20 like
            ' Art.
            If Value <> _Leistung_soll AndAlso CheckText(Value, 100, "") Then
                _Leistung_soll = Value
                DataStateChanged(EntityStateEnum.Modified, "Leistung_soll")
            End If
        End Set
    End Property

    Public Property Leistung_ist() As String
        Get
            Return (_Leistung_ist)
        End Get
        Set(ByVal Value As String)
            If Value <> _Leistung_ist AndAlso CheckText(Value, 100, "") Then
                _Leistung_ist = Value
                DataStateChanged(EntityStateEnum.Modified, "Leistung_ist")
            End If
        End Set
    End Property


    Public Property Wh_soll() As String
        Get
            Return (_Wh_soll)
        End Get
        Set(ByVal Value As String)
            If Value <> _Wh_soll AndAlso CheckText(Value, 100, "") Then
                _Wh_soll = Value
                DataStateChanged(EntityStateEnum.Modified, "Wh_soll")
            End If
        End Set
    End Property
    Public Property Wh_ist() As String
        Get
            Return (_Wh_ist)
        End Get
        Set(ByVal Value As String)
            If Value <> _Wh_ist AndAlso CheckText(Value, 100, "") Then
                _Wh_ist = Value
                DataStateChanged(EntityStateEnum.Modified, "Wh_ist")
            End If
        End Set
    End Property

    Public Property Satz_soll() As String
        Get
            Return (_Satz_soll)
        End Get
        Set(ByVal Value As String)
            ' A value that CheckText rejects leaves _Satz_soll as it was and raises no report.
            If Value <> _Satz_soll AndAlso CheckText(Value, 20, "") Then
                _Satz_soll = Value
                DataStateChanged(EntityStateEnum.Modified, "Satz_soll")
            End If
        End Set
    End Property
    Public Property Satz_ist() As String
        Get
            Return (_Satz_ist)
        End Get
        Set(ByVal Value As String)
            If Value <> _Satz_ist AndAlso CheckText(Value, 20, "") Then
                _Satz_ist = Value
                DataStateChanged(EntityStateEnum.Modified, "Satz_ist")
            End If
        End Set
    End Property


    Public Property Pause_soll() As String
        Get
            Return (_Pause_soll)
        End Get
        Set(ByVal Value As String)
            If Value <> _Pause_soll AndAlso CheckText(Value, 100, "") Then
                _Pause_soll = Value
                DataStateChanged(EntityStateEnum.Modified, "Pause_soll")
            End If
        End Set
    End Property

    Public Property Pause_ist() As String
        Get
            Return (_Pause_ist)
        End Get
        Set(ByVal Value As String)
            If Value <> _Pause_ist AndAlso CheckText(Value, 100, "") Then
                _Pause_ist = Value
                DataStateChanged(EntityStateEnum.Modified, "Pause_ist")
            End If
        End Set
    End Property

    Public Property TE_ID() As Integer
        Get
            Return (_TE_ID)
        End Get
        Set(ByVal Value As Integer)
            ' Like ID, stored with no check and no report, yet it is still restored by CancelEdit.
            _TE_ID = Value
        End Set
    End Property
End Class
