''' <summary>Bildet eine einzelne Übung einer Trainingseinheit ab.</summary>
''' <remarks>Eingeführt wurde die unterscheidung der Objekte, um allgemeine einheitliche Eigenschaften zu bilden.</remarks>
Public Class SonstigeÜbung
    Inherits BaseÜbung
    Implements System.ComponentModel.IEditableObject

#Region " Felder "
    ''' <summary>Beinhaltet den Index der Übung auf der Datenbank</summary>
    Private _ID As Integer

    ''' <summary>Gibt die Anzahl an Sätzen an die als Ziel definiert worden war</summary>
    ''' <remarks>Die beinhaltete Information ist der Standart Text. Er kann als Idee "x1 60sec" gesehen werden.</remarks>
    Private _Dauer_soll As String

    ''' <summary>Gibt die Anzahl der letztendlich ausgeführten Sätze an</summary>
    ''' <remarks>Ist das Pendant zur "Dauer_soll" Eigenschaft. Beinhaltet ebenfalls die Art und Weise der Belastung.
    ''' Die Informationen wurden hier als String eingegeben, da sich der Anwender frei bei der Beschreibung entscheiden kann</remarks>
    Private _Dauer_ist As String

    ''' <summary>verweist auf die zughörige Trainingseineit</summary>
    Private _TE_ID As Integer
#End Region

#Region "beinhaltet Daten im Edit status"
    ''' <summary>Beinhaltet den Index der Übung auf der Datenbank</summary> 
    Private old_ID As Integer

    ''' <summary>Gibt die Anzahl an Sätzen an die als Ziel definiert worden war</summary>
    ''' <remarks>Die beinhaltete Information ist der Standart Text. Er kann als Idee "x1 60sec" gesehen werden.</remarks>
    Private old_Dauer_soll As String

    ''' <summary>Gibt die Anzahl der letztendlich ausgeführten Sätze an</summary>
    ''' <remarks>Ist das Pendant zur "Dauer_soll" Eigenschaft. Beinhaltet ebenfalls die Art und Weise der Belastung.
    ''' Die Informationen wurden hier als String eingegeben, da sich der Anwender frei bei der Beschreibung entscheiden kann</remarks>
    Private old_Dauer_ist As String

    ''' <summary>verweist auf die zughörige Trainingseineit</summary>
    Private old_TE_ID As Integer

    ''' <summary>gibt an ob es sich um ein neues Objekt handelt</summary>
    Private mIsNew As Boolean = True

    ''' <summary>Gibt an ob sich das Objeket im Edit oder AddNew zustand befindet</summary>
    Private mEdit As Boolean
#End Region

#Region " IEditableObject "
    ''' <summary>Erstellt ein Datensicherung und aktiviert den Edit status</summary>
    ''' <remarks>Beinhaltet dies nicht muss der Reset ausgesetzt werden.</remarks>
    Public Sub BeginEdit() Implements System.ComponentModel.IEditableObject.BeginEdit
        ' A second BeginEdit while editing is ignored. The snapshot therefore always holds the
        ' values from before the first call, and CancelEdit returns to that state.
        If Not mEdit Then
            mEdit = True
            Me.old_ID = _ID
            Me.old_Dauer_soll = _Dauer_soll
            Me.old_Dauer_ist = _Dauer_ist
            Me.old_TE_ID = _TE_ID

        End If
    End Sub

    ''' <summary>Hebt die Änderungen auf und stellt den vorherigen status wieder her.</summary>
    ''' <remarks>Gegestück zur BeginEdit Methode.</remarks>
    Public Sub CancelEdit() Implements System.ComponentModel.IEditableObject.CancelEdit
        If Not mEdit Then Exit Sub
        ' Values go straight back into the fields, so CheckText and DataStateChanged do not run on
        ' cancel.
        mEdit = False
        Me._ID = Me.old_ID
        Me._Dauer_soll = Me.old_Dauer_soll
        Me._Dauer_ist = Me.old_Dauer_ist
        Me._TE_ID = old_TE_ID

        ' After the first CancelEdit or EndEdit the object is never treated as new again.
        If mIsNew Then mIsNew = False
    End Sub

    ''' <summary>Beendet den bearbeitungsmodus und übernimmt die neuen einstellungen</summary>
    ''' <remarks>Gegestück zur BeginEdit Methode.</remarks>
    Public Sub EndEdit() Implements System.ComponentModel.IEditableObject.EndEdit
        ' The current values are kept. The old snapshot is only overwritten at the next BeginEdit.
        mEdit = False
        mIsNew = False
    End Sub
#End Region

#Region " Eigenschaften "
    ''' <summary>Beinhaltet den Index der Übung auf der Datenbank</summary>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal Value As Integer)
            ' There is no check and no DataStateChanged here, so assigning the key does not mark
            ' the object as modified.
            _ID = Value
        End Set
    End Property

    ''' <summary>Gibt die Anzahl an Sätzen an die als Ziel definiert worden war</summary>
    ''' <remarks>Die beinhaltete Information ist der Standart Text. Er kann als Idee "x1 60sec" gesehen werden.</remarks>
    Public Property Dauer_soll() As String
        Get
            Return _Dauer_soll
        End Get
        Set(ByVal Value As String)
            ' An equal value leaves before CheckText runs, so rebinding the same text raises no
            ' message and no Modified state.
            If Value <> _Dauer_soll Then
                ' If CheckText returns False the previous text stays and no change is reported.
                Dim erg As Boolean = CheckText(Value, 100, "")
                If erg Then
                    _Dauer_soll = Value
                    ' This is raised after the field is set, so listeners already read the new
                    ' text.
                    DataStateChanged(EntityStateEnum.Modified, "Dauer_soll")
                    Exit Property
                End If
            Else
                Exit Property
            End If

        End Set
    End Property

    ''' <summary>Gibt die Anzahl der letztendlich ausgeführten Sätze an</summary>
    ''' <remarks>Ist das Pendant zur "Dauer_soll" Eigenschaft. Beinhaltet ebenfalls die Art und Weise der Belastung.
    ''' Die Informationen wurden hier als String eingegeben, da sich der Anwender frei bei der Beschreibung entscheiden kann</remarks>
    Public Property Dauer_ist() As String
        Get
            Return _Dauer_ist
        End Get
        Set(ByVal Value As String)
            ' Same rule as Dauer_soll: an equal value returns at once, the limit is 100, and the
            ' change is reported after storing.
            If Value <> _Dauer_ist Then
                Dim erg As Boolean = CheckText(Value, 100, "")
                If erg Then
                    _Dauer_ist = Value
                    DataStateChanged(EntityStateEnum.Modified, "Dauer_ist")
                    Exit Property
                End If
            Else
                Exit Property
            End If

        End Set
    End Property

    ''' <summary>verweist auf die zughörige Trainingseineit</summary>
    Public Property TE_ID() As Integer
        Get
            Return _TE_ID
        End Get
        Set(ByVal Value As Integer)
            ' Like ID, the link to the training unit is set without a Modified report.
            _TE_ID = Value
        End Set
    End Property
#End Region

End Class
