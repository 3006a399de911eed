Imports System.ComponentModel
''' <summary>Peak-Log Klasse.</summary>
''' <remarks>Geteilte Klasse</remarks>
Public Class Supplemente
    Inherits BaseClass
    Implements IEditableObject

#Region " Konstruktor "
    ''' <summary>
    ''' mIsNew has no initializer in this class, unlike the other diary objects, so the constructor
    ''' sets it.
    ''' </summary>
    Public Sub New()
        mIsNew = True
    End Sub
#End Region

#Region " IEditableObject "
    Private old_Supplement_ID As Integer
    Private old_Produktname As String
    Private old_Menge As Single
    Private old_Einheit As String
    Private old_Tag_ID As Integer
    Private mIsNew As Boolean
    Private mEdit As Boolean

    ''' <summary>Beendet den bearbeitungsmodus und übernimmt die neuen einstellungen</summary>
    ''' <remarks>Gegestück zur BeginEdit Methode.</remarks>
    Public Sub EndEdit() Implements System.ComponentModel.IEditableObject.EndEdit
        mEdit = False
        mIsNew = False
    End Sub

    ''' <summary>Beendet die Bearbeitungs als auch den AddNew modus. Wiederherstellung der Originaldaten</summary>
    ''' <remarks>Gegestück zur BeginEdit Methode.</remarks>
    Public Sub CancelEdit() Implements System.ComponentModel.IEditableObject.CancelEdit
        If Not mEdit Then Exit Sub
        ' The snapshot goes directly back into the fields, without validation or change reports.
        mEdit = False
        Me._Supplement_ID = Me.old_Supplement_ID
        Me._Produktname = Me.old_Produktname
        Me._Menge = Me.old_Menge
        Me._Einheit = Me.old_Einheit
        Me._Tag_ID = Me.old_Tag_ID
        If mIsNew = True Then
            mIsNew = False
        End If
    End Sub

    ''' <summary>Erstellt ein Datensicherung und aktiviert den Edit status</summary>
    ''' <remarks>Beinhaltet dies nicht muss der Reset ausgesetzt werden.</remarks>
    Public Sub BeginEdit() Implements System.ComponentModel.IEditableObject.BeginEdit

        ' Repeated BeginEdit calls keep the first snapshot.
        If Not mEdit Then
            mEdit = True
            Me.old_Supplement_ID = Me._Supplement_ID
            Me.old_Produktname = Me._Produktname
            Me.old_Menge = Me._Menge
            Me.old_Einheit = Me._Einheit
            Me.old_Tag_ID = Me._Tag_ID
        End If
    End Sub

#End Region

#Region " Eigenschaften "
    Private _Supplement_ID As Integer
    Private _Produktname As String
    Private _Menge As Single
    Private _Einheit As String
    Private _Tag_ID As Integer

#Region " gesperrte Eigenschaften "

    ''' <remarks>keine externen Zuweisungen erlaubt</remarks>
    Public Property Supplement_ID() As Integer
        Get
            Return _Supplement_ID
        End Get
        Set(ByVal Value As Integer)
            ' Keys are set without a check or a change report.
            _Supplement_ID = Value
        End Set
    End Property

    ''' <summary>gibt die Tag ID an mit der die Daten verknüpft sind</summary>
    ''' <remarks>keine externen Zuweisungen erlaubt</remarks>
    Public Property Tag_ID() As Integer
        Get
            Return _Tag_ID
        End Get
        Set(ByVal Value As Integer)
            _Tag_ID = Value
        End Set
    End Property


#End Region

    Public Property Produktname() As String
        Get
            Return _Produktname
        End Get
        Set(ByVal Value As String)
            ' Unlike the exercise texts, CheckText runs even when the value is unchanged.
            Dim erg As Boolean = CheckText(Value, 30, "")
            If erg Then
                If Value <> _Produktname Then
                    ' This is raised before the field is assigned, so a listener reading
                    ' Produktname at this moment still sees the old name.
                    DataStateChanged(EntityStateEnum.Modified, "Produktname")
                End If
                _Produktname = Value
            End If
        End Set


    End Property

    ''' <summary>Mengenangabe in Prozent</summary>
    ''' <remarks>Die angabe erfolgt dezimal für die Berechnung: z.B. von 50% wurde 0.5</remarks>
    Public Property Menge() As Single
        Get
            Return _Menge
        End Get
        Set(ByVal Value As Single)
            ' The accepted range is 0 to 10000. Per the remark, 50 % is given as 0.5.
            Dim erg As Boolean = CheckDec(Value, 10000, 0, "")
            If erg Then
                If Not Value = _Menge Then
                    ' Same order as Produktname: the report comes before the assignment.
                    DataStateChanged(EntityStateEnum.Modified, "Menge")
                End If
                _Menge = Value
            End If

        End Set
    End Property


    ''' <summary>Die Einheit des Produkts</summary>
    ''' <remarks>keine Prüfung erfolgt. Die erhaltenen daten werden ungeprüft übernommen.</remarks>
    Public Property Einheit() As String
        Get
            Return _Einheit
        End Get
        Set(ByVal Value As String)
            ' No DataStateChanged is raised, so changing only the unit does not mark the object as
            ' modified.
            _Einheit = Value
        End Set
    End Property

#End Region
End Class
''' <summary>Blatt Übergabe Klasse. Beinhaltet Supplementobjekte</summary>
Public Class SupplementReihe
    Inherits BindingList(Of Supplemente)
End Class
