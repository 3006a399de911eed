' Gives derived entity classes change notification and a simple change state. Derived setters call
' DataStateChanged, which raises PropertyChanged and moves EntityState away from Unchanged.
' IsDirty reads that state and lets a caller reset it to Unchanged. CheckText, CheckDec and
' Checkint throw on bad input and otherwise return True.
Imports System.ComponentModel
Public MustInherit Class BaseClass
    Implements INotifyPropertyChanged



    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    Public Property EntityState() As EntityStateEnum
        Get
            Return _EntityState
        End Get
        Private Set(ByVal value As EntityStateEnum)
            _EntityState = value
        End Set
    End Property

    Private _EntityState As EntityStateEnum
    ''' <summary>
    ''' Only the first change after Unchanged is kept, but Deleted always wins. An Added entity that
    ''' is later modified stays Added, and a Modified one becomes Deleted.
    ''' </summary>
    Public Sub DataStateChanged(ByVal dataState As EntityStateEnum, ByVal propertyName As String)
        If Not String.IsNullOrEmpty(propertyName) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

        If dataState = EntityStateEnum.Deleted Then
            EntityState = dataState
        End If
        If EntityState = EntityStateEnum.Unchanged Then
            EntityState = dataState
        End If
    End Sub
    Public Property IsDirty() As Boolean
        Get
            Return Not (EntityState = EntityStateEnum.Unchanged)
        End Get
        Set(ByVal value As Boolean)
            ' Assigning True has no effect; only False changes the state, back to Unchanged.
            If value = False Then
                EntityState = EntityStateEnum.Unchanged
            End If
        End Set
    End Property
    Public Enum EntityStateEnum
        Unchanged = 0
        Added = 1
        Deleted = 2
        Modified = 3
    End Enum
    Function CheckText(ByVal Text As String, ByVal Länge As Short, ByVal Meldung As String) As Boolean
        Dim isvalid As Boolean = False
        ' A length equal to the limit passes: with Länge 40, a 40-character text is accepted and
        ' 41 characters throw. The function never returns False.
        If Text.Length > Länge Then
            Throw New Exception(Meldung & " darf max. " & Länge & " Zeichen lang sein!")
        End If
        isvalid = True
        Return isvalid
    End Function

    Public Function CheckDec(ByVal Val As Decimal, ByVal max As Decimal, ByVal min As Decimal, ByVal Meldung As String) As Boolean
        Dim isvalid As Boolean = False
        ' Both bounds are inclusive: with min 0 and max 10, the value 10 passes and 11 throws.
        If Val > max Or Val < min Then
            Throw New Exception("Bitte einen Wert zwischen " & min & " und " & max & " eingeben! ")
        End If
        isvalid = True
        Return isvalid
    End Function

    Public Function Checkint(ByVal Val As Int32, ByVal max As Int32, ByVal min As Int32, ByVal Meldung As String) As Boolean
        Dim isvalid As Boolean = False
        If Val > max Or Val < min Then
            Throw New Exception("Bitte einen Wert zwischen " & min & " und " & max & " eingeben! ")
        End If
        isvalid = True
        Return isvalid
    End Function
End Class
