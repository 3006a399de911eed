' Holds one cycle's name, weight, note and the list of Trainingstag objects that belong to it,
' while Zyklen collects cycles in a BindingList. Unlike the day class, it has no edit snapshot and
' never calls DataStateChanged.
Imports System.ComponentModel
''' <summary>Peak-Log Klasse.</summary>
''' <remarks>Geteilte Klasse.</remarks>
Public Class Zyklus
    Inherits BaseClass
#Region " Eigenschaften"
    Private _Zyklus_Id As Integer
    Private _Zyklusname As String
    Private _Gewicht As Decimal
    Private _Bemerkung As String
    Private _Tage As New BindingList(Of Trainingstag)


    Public Property Zyklusname() As String
        Get
            Return _Zyklusname
        End Get
        Set(ByVal Value As String)
            ' The result of CheckText is not used, so the name is stored whatever it returns.
            CheckText(Value, 40, "Zyklusname")
            _Zyklusname = Value
        End Set
    End Property

    Public Property Zyklus_ID() As Int16
        Get

            ' The Integer field is narrowed on read; the setter only writes Int16 values, so the
            ' conversion stays in range.
            Return CType(_Zyklus_Id, Int16)

        End Get
        Set(ByVal Value As Int16)
            _Zyklus_Id = Value
        End Set
    End Property

    Public Property Gewicht() As Decimal
        Get
            Return _Gewicht
        End Get
        Set(ByVal Value As Decimal)
            ' A weight that CheckDec does not accept with 250 and 20 leaves the old value in
            ' place.
            Dim erg As Boolean = CheckDec(Value, 250, 20, "")
            If erg Then
                _Gewicht = Value
            End If

        End Set
    End Property

    Public Property Bemerkung() As String
        Get
            Return _Bemerkung
        End Get
        Set(ByVal Value As String)
            _Bemerkung = Value
        End Set
    End Property

    Public Property Tage() As BindingList(Of Trainingstag)
        Get
            Return _Tage
        End Get
        Set(ByVal Value As BindingList(Of Trainingstag))
            _Tage = Value
        End Set
    End Property
#End Region
End Class
''' <summary>Sammelt mehrer Zyklusobjekte in einer Reihenfolge an</summary>
Public Class Zyklen
    Inherits BindingList(Of Zyklus)
End Class
