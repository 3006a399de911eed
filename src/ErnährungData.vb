' Holds one nutrition record for a day, pairing a planned ("soll") and an actual ("ist") value for
' energy, protein per kilogram and carbohydrate grams, along with body weight, a category and a
' remark. Most setters store a value only when CheckDec accepts it and it differs from the current
' one, then report the field name to BaseClass through DataStateChanged. Protein grams, protein
' and carbohydrate kcal, and fat kcal and grams are computed on each read from those stored
' inputs. The IEditableObject methods let a binding host snapshot every field, then either roll
' back to that snapshot or keep the edits. ErnährungsDatenReihen is the bindable list type for
' these records.
Imports System.ComponentModel

Public Class ErnährungDaten : Inherits BaseClass : Implements IEditableObject

    Private _Ernährungs_ID As Integer

    Private _Kategorie_soll As String
    Private _Kategorie_ist As String

    Private _Ernährung_kcal_soll As Single
    Private _Ernährung_kcal_ist As Single

    Private _Ernährung_kJ_soll As Single
    Private _Ernährung_kJ_ist As Single

    Private _Fett_g_soll As Single
    Private _Fett_g_ist As Single

    Private _Fett_kcal_soll As Single
    Private _Fett_kcal_ist As Single

    Private _Eiweiß_g_kg_soll As Single
    Private _Eiweiß_g_kg_ist As Single

    Private _Eiweiß_g_soll As Single
    Private _Eiweiß_g_ist As Single

    Private _Eiweiß_kcal_soll As Single
    Private _Eiweiß_kcal_ist As Single

    Private _Kohlenhydrate_g_soll As Single
    Private _Kohlenhydrate_g_ist As Single

    Private _Kohlenhydrate_kcal As Single

    Private _Tag_ID As Integer
    Private _Körpergewicht As Single
    Private _Bemerkung As String
    Private _TagesKategorie As String

    ''' <summary>
    ''' The old_ fields hold the snapshot taken by BeginEdit and are read back only by CancelEdit,
    ''' so they are meaningful only between those two calls.
    ''' </summary>
    Private old_Ernährungs_ID As Integer

    Private old_Kategorie_soll As String
    Private old_Kategorie_ist As String

    Private old_Ernährung_kcal_soll As Single
    Private old_Ernährung_kcal_ist As Single

    Private old_Ernährung_kJ_soll As Single
    Private old_Ernährung_kJ_ist As Single

    Private old_Fett_g_soll As Single
    Private old_Fett_g_ist As Single

    Private old_Fett_kcal_soll As Single
    Private old_Fett_kcal_ist As Single

    Private old_Eiweiß_g_kg_soll As Single
    Private old_Eiweiß_g_kg_ist As Single

    Private old_Eiweiß_g_soll As Single
    Private old_Eiweiß_g_ist As Single

    Private old_Eiweiß_kcal_soll As Single
    Private old_Eiweiß_kcal_ist As Single

    Private old_Kohlenhydrate_g_soll As Single
    Private old_Kohlenhydrate_g_ist As Single

    Private old_Kohlenhydrate_kcal As Single

    Private old_Tag_ID As Integer
    Private old_Körpergewicht As Single
    Private old_Bemerkung As String

    Private old_TagesKategorie As String

#Region "EditMethods"
    ''' <summary>
    ''' EndEdit and CancelEdit both clear this flag, so after either one the record no longer counts
    ''' as new.
    ''' </summary>
    Private mIsNew As Boolean = True 'Should be changed to false after first save.
    ''' <summary>
    ''' True from the first BeginEdit until EndEdit or CancelEdit; it keeps a repeated BeginEdit
    ''' from overwriting the snapshot already taken.
    ''' </summary>
    Private mEdit As Boolean

    ''' <summary>
    ''' Fields are restored directly, bypassing the setters, so no CheckDec run and no
    ''' DataStateChanged report happens on rollback. Without a running edit nothing changes.
    ''' </summary>
    Public Sub CancelEdit() Implements System.ComponentModel.IEditableObject.CancelEdit
        If Not mEdit Then Exit Sub
        mEdit = False

        _Ernährungs_ID = old_Ernährungs_ID

        _Kategorie_soll = old_Kategorie_soll
        _Kategorie_ist = old_Kategorie_ist

        _Ernährung_kcal_soll = old_Ernährung_kcal_soll
        _Ernährung_kcal_ist = old_Ernährung_kcal_ist

        _Ernährung_kJ_soll = old_Ernährung_kJ_soll
        _Ernährung_kJ_ist = old_Ernährung_kJ_ist

        _Fett_g_soll = old_Fett_g_soll
        _Fett_g_ist = old_Fett_g_ist

        _Fett_kcal_soll = old_Fett_kcal_soll
        _Fett_kcal_ist = old_Fett_kcal_ist

        _Eiweiß_g_kg_soll = old_Eiweiß_g_kg_soll
        _Eiweiß_g_kg_ist = old_Eiweiß_g_kg_ist

        _Eiweiß_g_soll = old_Eiweiß_g_soll
        _Eiweiß_g_ist = old_Eiweiß_g_ist

        _Eiweiß_kcal_soll = old_Eiweiß_kcal_soll
        _Eiweiß_kcal_ist = old_Eiweiß_kcal_ist

        _Kohlenhydrate_g_soll = old_Kohlenhydrate_g_soll
        _Kohlenhydrate_g_ist = old_Kohlenhydrate_g_ist

        _Kohlenhydrate_kcal = old_Kohlenhydrate_kcal

        _Tag_ID = old_Tag_ID
        _Körpergewicht = old_Körpergewicht
        _Bemerkung = old_Bemerkung

        _TagesKategorie = old_TagesKategorie

        ' The record leaves the new state even when the edit is rolled back, the same as after
        ' EndEdit.
        If mIsNew Then
            mIsNew = False
        End If
    End Sub

    ''' <summary>
    ''' Only the first call in an edit takes the snapshot; a second BeginEdit before EndEdit or
    ''' CancelEdit is ignored, so a rollback returns to the state at that first call.
    ''' </summary>
    Public Sub BeginEdit() Implements System.ComponentModel.IEditableObject.BeginEdit
        If Not mEdit Then
            mEdit = True
            old_Ernährungs_ID = _Ernährungs_ID

            old_Kategorie_soll = _Kategorie_soll
            old_Kategorie_ist = _Kategorie_ist

            old_Ernährung_kcal_soll = _Ernährung_kcal_soll
            old_Ernährung_kcal_ist = _Ernährung_kcal_ist

            old_Ernährung_kJ_soll = _Ernährung_kJ_soll
            old_Ernährung_kJ_ist = _Ernährung_kJ_ist

            old_Fett_g_soll = _Fett_g_soll
            old_Fett_g_ist = _Fett_g_ist

            old_Fett_kcal_soll = _Fett_kcal_soll
            old_Fett_kcal_ist = _Fett_kcal_ist

            old_Eiweiß_g_kg_soll = _Eiweiß_g_kg_soll
            old_Eiweiß_g_kg_ist = _Eiweiß_g_kg_ist

            old_Eiweiß_g_soll = _Eiweiß_g_soll
            old_Eiweiß_g_ist = _Eiweiß_g_ist

            old_Eiweiß_kcal_soll = _Eiweiß_kcal_soll
            old_Eiweiß_kcal_ist = _Eiweiß_kcal_ist

            old_Kohlenhydrate_g_soll = _Kohlenhydrate_g_soll
            old_Kohlenhydrate_g_ist = _Kohlenhydrate_g_ist

            old_Kohlenhydrate_kcal = _Kohlenhydrate_kcal

            old_Tag_ID = _Tag_ID
            old_Körpergewicht = _Körpergewicht

            old_Bemerkung = _Bemerkung

            old_TagesKategorie = _TagesKategorie

        End If
    End Sub

    ''' <summary>
    ''' Values were already written by the setters during the edit, so committing only leaves edit
    ''' mode; the old_ snapshot is left as is and is replaced at the next BeginEdit.
    ''' </summary>
    Public Sub EndEdit() Implements System.ComponentModel.IEditableObject.EndEdit
        mEdit = False
        mIsNew = False
    End Sub
#End Region

#Region "AutoProperty"

    ''' <summary>
    ''' TagesKategorie, Ernährungs_ID and Tag_ID store any value directly, with no CheckDec and no
    ''' DataStateChanged, so changing them does not report the record as modified.
    ''' </summary>
    Public Property TagesKategorie() As String
        Get
            Return _TagesKategorie
        End Get
        Set(ByVal Value As String)
            _TagesKategorie = Value
        End Set
    End Property

    Public Property Ernährungs_ID() As Integer
        Get
            Return _Ernährungs_ID
        End Get
        Set(ByVal Value As Integer)
            _Ernährungs_ID = Value
        End Set
    End Property

    Public Property Körpergewicht() As Single
        Get
            Return _Körpergewicht
        End Get
        Set(ByVal Value As Single)
            ' A value CheckDec rejects is dropped and the old weight stays. The weight multiplies
            ' both protein-per-kilogram values, so a change here also changes protein grams and
            ' kcal and, through them, fat kcal and fat grams.
            If CheckDec(Value, 250, 0, "") Then
                If Value <> _Körpergewicht Then
                    _Körpergewicht = Value
                    DataStateChanged(BaseClass.EntityStateEnum.Modified, "Körpergewicht")
                End If
            End If
        End Set
    End Property

    Public Property Kategorie_soll() As String
        Get
            Return _Kategorie_soll
        End Get
        Set(ByVal Value As String)
            ' VB string comparison treats Nothing and "" as equal, so setting "" on an unset
            ' category is not reported as a change.
            If Value <> _Kategorie_soll Then
                _Kategorie_soll = Value
                DataStateChanged(BaseClass.EntityStateEnum.Modified, "Kategorie_soll")
            End If
        End Set
    End Property


    Public Property Kategorie_ist() As String
        Get
            Return _Kategorie_ist
        End Get
        Set(ByVal Value As String)
            If Value <> _Kategorie_ist Then
                _Kategorie_ist = Value
                DataStateChanged(BaseClass.EntityStateEnum.Modified, "Kategorie_ist")
            End If
        End Set
    End Property

    Public Property Ernährung_kcal_Soll() As Single
        Get
            Return _Ernährung_kcal_soll
        End Get
        Set(ByVal Value As Single)
            ' Both energy totals and both kJ values pass the same CheckDec arguments; only the
            ' kcal totals feed the fat remainder computed further down.
            If CheckDec(Value, 120000, 0, "") Then
                If Value <> _Ernährung_kcal_soll Then
                    _Ernährung_kcal_soll = Value
                    DataStateChanged(BaseClass.EntityStateEnum.Modified, "Ernährung_kcal_soll")
                End If
            End If
        End Set
    End Property

    Public Property Ernährung_kcal_Ist() As Single
        Get
            Return _Ernährung_kcal_ist
        End Get
        Set(ByVal Value As Single)
            If CheckDec(Value, 120000, 0, "") Then
                If Value <> _Ernährung_kcal_ist Then
                    _Ernährung_kcal_ist = Value
                    DataStateChanged(BaseClass.EntityStateEnum.Modified, "Ernährung_kcal_ist")
                End If
            End If
        End Set
    End Property


    Public Property Ernährung_kJ_Soll() As Single
        Get
            Return _Ernährung_kJ_soll
        End Get
        Set(ByVal Value As Single)
            If CheckDec(Value, 120000, 0, "") Then
                If Value <> _Ernährung_kJ_soll Then
                    _Ernährung_kJ_soll = Value
                    DataStateChanged(BaseClass.EntityStateEnum.Modified, "Ernährung_kJ_soll")
                End If
            End If
        End Set
    End Property

    Public Property Ernährung_kJ_Ist() As Single
        Get
            Return _Ernährung_kJ_ist
        End Get
        Set(ByVal Value As Single)
            If CheckDec(Value, 120000, 0, "") Then
                If Value <> _Ernährung_kJ_ist Then
                    _Ernährung_kJ_ist = Value
                    DataStateChanged(BaseClass.EntityStateEnum.Modified, "Ernährung_kJ_ist")
                End If
            End If
        End Set
    End Property


    Public Property Eiweiß_g_kg_Soll() As Single
        Get
            Return _Eiweiß_g_kg_soll
        End Get
        Set(ByVal Value As Single)
            ' Example: 2.0 g/kg at a body weight of 80 gives Eiweiß_g_soll = 160 g and
            ' Eiweiß_kcal_soll = 656 kcal.
            If CheckDec(Value, 7.99D, 0, "") Then
                If Value <> _Eiweiß_g_kg_soll Then
                    _Eiweiß_g_kg_soll = Value
                    DataStateChanged(BaseClass.EntityStateEnum.Modified, "Eiweiß_g_kg_soll")
                End If
            End If
        End Set
    End Property

    Public Property Eiweiß_g_kg_Ist() As Single
        Get
            Return _Eiweiß_g_kg_ist
        End Get
        Set(ByVal Value As Single)
            If CheckDec(Value, 7.99D, 0, "") Then
                If Value <> _Eiweiß_g_kg_ist Then
                    _Eiweiß_g_kg_ist = Value
                    DataStateChanged(BaseClass.EntityStateEnum.Modified, "Eiweiß_g_kg_ist")
                End If
            End If
        End Set
    End Property

    Public Property Kohlenhydrate_g_soll() As Single
        Get
            Return _Kohlenhydrate_g_soll
        End Get
        Set(ByVal Value As Single)
            If CheckDec(Value, 4999.99D, 0, "") Then

                ' Here the change is reported before the field is assigned, so a handler reacting
                ' to DataStateChanged still reads the previous carbohydrate value. The assignment
                ' then runs whenever CheckDec passes, even if the value is unchanged.
                If Value <> _Kohlenhydrate_g_soll Then
                    DataStateChanged(BaseClass.EntityStateEnum.Modified, "Kohlenhydrate_g_soll")
                End If

                _Kohlenhydrate_g_soll = Value

            End If
        End Set
    End Property

    Public Property Kohlenhydrate_g_Ist() As Single
        Get
            Return _Kohlenhydrate_g_ist
        End Get
        Set(ByVal Value As Single)
            If CheckDec(Value, 4999.99D, 0, "") Then

                If Value <> _Kohlenhydrate_g_ist Then
                    _Kohlenhydrate_g_ist = Value
                    DataStateChanged(BaseClass.EntityStateEnum.Modified, "Kohlenhydrate_g_ist")
                End If

            End If
        End Set
    End Property

    Public ReadOnly Property Kohlenhydrate_kcal_soll() As Single
        Get
            ' Carbohydrate energy is 4.1 kcal per gram, e.g. 250 g gives 1025 kcal. The product is
            ' computed in Double and narrowed to Single on return.
            Return (_Kohlenhydrate_g_soll * 4.1)
        End Get
    End Property

    Public ReadOnly Property Kohlenhydrate_kcal_ist() As Single
        Get
            Return (_Kohlenhydrate_g_ist * 4.1)
        End Get
    End Property

    Public Property Tag_ID() As Integer
        Get
            Return _Tag_ID
        End Get
        Set(ByVal Value As Integer)
            _Tag_ID = Value
        End Set
    End Property

    Public Property Bemerkung() As String
        Get
            Return _Bemerkung
        End Get
        Set(ByVal Value As String)
            ' The reported name ends with a space, so anything matching on this field name must
            ' use it exactly as written.
            If Value <> _Bemerkung Then
                _Bemerkung = Value
                DataStateChanged(BaseClass.EntityStateEnum.Modified, "Bemerkung ")
            End If
            ' After any assignment the field is never Nothing, since a Nothing value ends up as
            ' "". Before the first assignment the getter still returns Nothing.
            If IsNothing(_Bemerkung) Then
                _Bemerkung = ""
            End If
        End Set
    End Property

#End Region

#Region "NotAutoProperty"

    Public ReadOnly Property Eiweiß_g_soll() As Single
        Get
            ' Protein grams are not stored. They are the per-kilogram value times body weight, so
            ' both are zero until the weight is set.
            Return (_Eiweiß_g_kg_soll * _Körpergewicht)
        End Get
    End Property

    Public ReadOnly Property Eiweiß_g_ist() As Single
        Get
            Return (_Eiweiß_g_kg_ist * _Körpergewicht)
        End Get
    End Property

    Public ReadOnly Property Eiweiß_kcal_soll() As Single
        Get
            ' Protein energy uses the same 4.1 kcal per gram factor as carbohydrates.
            Return (Eiweiß_g_soll * 4.1)
        End Get
    End Property

    Public ReadOnly Property Eiweiß_kcal_ist() As Single
        Get
            Return (Eiweiß_g_ist * 4.1)
        End Get
    End Property

    Public ReadOnly Property Fett_g_soll() As Single
        Get
            ' Fat grams are the fat kcal divided by 9.3, rounded to two places. Math.Round rounds
            ' midpoints to even by default. Example: 819 kcal / 9.3 = 88.0645… gives 88.06.
            Return Math.Round(Fett_kcal_Soll / 9.3, 2)
        End Get
    End Property

    Public ReadOnly Property Fett_g_ist() As Single
        Get
            Return Math.Round(Fett_kcal_Ist / 9.3, 2)
        End Get
    End Property

    Public ReadOnly Property Fett_kcal_Soll() As Single
        Get
            ' Fat energy is whatever remains of the total after protein and carbohydrates.
            ' Example: 2500 − 656 − 1025 = 819 kcal. The result is not clamped, so it turns
            ' negative when protein and carbohydrates exceed the total, and fat grams follow.
            Return _Ernährung_kcal_soll - Eiweiß_kcal_soll - Kohlenhydrate_kcal_soll
        End Get
    End Property

    Public ReadOnly Property Fett_kcal_Ist() As Single
        Get
            Return _Ernährung_kcal_ist - Eiweiß_kcal_ist - Kohlenhydrate_kcal_ist
        End Get
    End Property
#End Region

End Class

''' <summary>
''' Adds no members of its own; as a BindingList it raises ListChanged when records are added or
''' removed, giving bound views a typed list of ErnährungDaten.
''' </summary>
Public Class ErnährungsDatenReihen : Inherits BindingList(Of ErnährungDaten)

End Class
