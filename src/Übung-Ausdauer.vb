''' <summary>
''' Exercise entity with duration and performance values, each held as a target and an actual
''' string, plus an ID, a unit ID and a type text. Setters for the text values skip unchanged input,
''' let CheckText throw on overlong text and report the change through DataStateChanged, which marks
''' the object Modified. The IEditableObject members let a binding take a snapshot with BeginEdit,
''' roll back with CancelEdit or keep the changes with EndEdit.
''' </summary>
Public Class AusdauerÜbung
    Inherits BaseÜbung
    Implements System.ComponentModel.IEditableObject
    Private _art As String
    Private _ID As Integer
    Private _TE_ID As Integer
    Private _Dauer_soll As String
    Private _Dauer_ist As String
    Private _Leistung_soll As String
    Private _Leistung_ist As String
    Private _Bemerkung As String
    ''' <summary>
    ''' Snapshot fields filled by BeginEdit and read only by CancelEdit.
    ''' </summary>
    Private old_art As String
    Private old_ID As Integer
    Private old_TE_ID As Integer
    Private old_Dauer_soll As String
    Private old_Dauer_ist As String
    Private old_Leistung_soll As String
    Private old_Leistung_ist As String
    Private _oldBemerkung As String
    ''' <summary>
    ''' Starts True and becomes False after the first EndEdit or CancelEdit.
    ''' </summary>
    Private mIsNew As Boolean = True
    ''' <summary>
    ''' True between BeginEdit and the matching EndEdit or CancelEdit.
    ''' </summary>
    Private mEdit As Boolean


    ''' <summary>
    ''' Fields are restored directly, bypassing the setters, except the base-class Bemerkung property,
    ''' which is restored through its setter. For the other fields no PropertyChanged is raised and
    ''' EntityState is not reset. Base-class fields such as Übungsname and pos are not part of the
    ''' snapshot.
    ''' </summary>
    Public Sub CancelEdit() Implements System.ComponentModel.IEditableObject.CancelEdit
        If Not mEdit Then Exit Sub
        mEdit = False
        _art = old_art
        _ID = old_ID
        _TE_ID = old_TE_ID
        _Dauer_soll = old_Dauer_soll
        _Dauer_ist = old_Dauer_ist
        _Leistung_soll = old_Leistung_soll
        _Leistung_ist = old_Leistung_ist
        ' The remark lives in the base class's Bemerkung property, not in this class's _Bemerkung field.
        Bemerkung = _oldBemerkung
        If mIsNew Then mIsNew = False
    End Sub

    Public Sub BeginEdit() Implements System.ComponentModel.IEditableObject.BeginEdit
        ' Repeated BeginEdit calls during one edit keep the first snapshot, so CancelEdit returns
        ' to the state from before the edit began.
        If Not mEdit Then
            mEdit = True
            old_art = _art
            old_ID = _ID
            old_TE_ID = _TE_ID
            old_Dauer_soll = _Dauer_soll
            old_Dauer_ist = _Dauer_ist
            old_Leistung_soll = _Leistung_soll
            old_Leistung_ist = _Leistung_ist
            _oldBemerkung = Bemerkung
        End If

    End Sub

    Public Sub EndEdit() Implements System.ComponentModel.IEditableObject.EndEdit
        ' Keeps the current values. The old snapshot stays in place but is ignored until the next
        ' BeginEdit overwrites it.
        mEdit = False
        mIsNew = False
    End Sub

    ''' <summary>
    ''' ID and TE_ID change without validation, notification or a state change.
    ''' </summary>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            _ID = value
        End Set
    End Property
    Public Property TE_ID() As Integer
        Get
            Return _TE_ID
        End Get
        Set(ByVal value As Integer)
            _TE_ID = value
        End Set
    End Property
    Public Property Art() As String
        Get
            Return _art
        End Get
        Set(ByVal value As String)
            ' VB string comparison treats Nothing and an empty string as equal, so assigning "" to
            ' an unset value counts as no change. A text longer than 40 characters throws from
            ' CheckText and leaves the value as it was.
            If Not value = _art Then
                If CheckText(value, 40, "") Then
                    _art = value
                    DataStateChanged(EntityStateEnum.Modified, "Übungsart")
                End If
            End If
        End Set
    End Property


    Public Property Dauer_soll() As String
        Get
            Return _Dauer_soll
        End Get
        Set(ByVal value As String)
            If Not value = _Dauer_soll Then

                ' Duration and performance texts allow up to 100 characters.
                If CheckText(value, 100, "") Then
                    _Dauer_soll = value
                    DataStateChanged(EntityStateEnum.Modified, "Dauer soll")
                End If
            End If
        End Set
    End Property

    Public Property Dauer_ist() As String
        Get
            Return _Dauer_ist
        End Get
        Set(ByVal value As String)
            If Not value = _Dauer_ist Then
                If CheckText(value, 100, "") Then
                    _Dauer_ist = value
                    DataStateChanged(EntityStateEnum.Modified, "Dauer ist")

                End If
            End If
        End Set
    End Property
    Public Property Leistung_soll() As String
        Get
            Return _Leistung_soll
        End Get
        Set(ByVal value As String)
            If Not value = _Leistung_soll Then

                If CheckText(value, 100, "") Then
                    _Leistung_soll = value
                    DataStateChanged(EntityStateEnum.Modified, "Leistung_soll")
                End If
            End If
        End Set
    End Property
    Public Property Leistung_ist() As String
        Get
            Return _Leistung_ist
        End Get
        Set(ByVal value As String)
            If Not value = _Leistung_ist Then

                If CheckText(value, 100, "") Then
                    _Leistung_ist = value
                    DataStateChanged(EntityStateEnum.Modified, "Leistung_ist")
                End If
            End If
        End Set
    End Property
End Class
