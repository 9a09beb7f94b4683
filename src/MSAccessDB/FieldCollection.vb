' Typed list of Field objects over CollectionBase. The Add overloads build a Field from a name, or
' from a name and value, and the indexer casts each stored item back to Field.
Namespace MSAccessDB
Public Class FieldCollection
    Inherits CollectionBase

    Default Public Property Item(ByVal pIndex As Integer) As Field
        Get
            Return CType(list.Item(pIndex), Field)
        End Get
        Set(ByVal Value As Field)
            Me.List.Item(pIndex) = Value
        End Set
    End Property

    Public Sub Add(ByVal pField As Field)
        Me.List.Add(pField)
    End Sub

    Public Sub Add(ByVal pFieldName As String)
        Me.List.Add(New Field(pFieldName))
    End Sub

    Public Sub Add(ByVal pFieldName As String, ByVal pFieldValue As Object)
        Me.List.Add(New Field(pFieldName, pFieldValue))
    End Sub
End Class
End Namespace
