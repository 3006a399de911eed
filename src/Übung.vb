''' <summary>
''' Base for exercise entities with a name, a unit, a remark and a position. The name and the remark
''' are length-checked by CheckText, and changes are reported through DataStateChanged.
''' </summary>
Public Class BaseÜbung
    Inherits BaseClass
    Private _Übungsname As String
    Private _Übungseinheit As String
    Private _Bemerkung As String
    Private _pos As Short

    Public Property Übungseinheit() As String
        Get
            Return _Übungseinheit
        End Get
        Set(ByVal value As String)
            ' No check, no notification and no state change.
            _Übungseinheit = value
        End Set
    End Property
    Public Property Übungsname() As String
        Get
            Return _Übungsname
        End Get
        Set(ByVal value As String)

            ' The change is reported before the field is assigned, so a PropertyChanged handler
            ' that reads Übungsname still sees the old value. An overlong name throws before any
            ' assignment.
            If CheckText(value, 40, "") Then
                If Not value = _Übungsname Then

                    DataStateChanged(EntityStateEnum.Modified, "Übungsname")

                End If
            End If
            _Übungsname = value
        End Set
    End Property

    Public Property Bemerkung() As String
        Get
            Return _Bemerkung
        End Get
        Set(ByVal value As String)

            If CheckText(value, 400, "") Then

                If Not value = _Bemerkung Then

                    DataStateChanged(EntityStateEnum.Modified, "Bemerkung")
                End If
            End If
            _Bemerkung = value
        End Set
    End Property

    Public Property pos() As Short
        Get
            Return _pos
        End Get
        Set(ByVal value As Short)

            ' A Short has at most six characters as text, so this length check cannot fail.
            If CheckText(CStr(value), 400, "") Then
                If Not value = _pos Then

                    DataStateChanged(EntityStateEnum.Modified, "Position")
                End If
            End If
            _pos = value
        End Set
    End Property

End Class
