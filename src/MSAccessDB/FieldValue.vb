' A Field that sets SelectFieldName to False; its constructor takes the value first and the name
' second.
Namespace MSAccessDB
Public Class FieldValue
    Inherits Field

    Public Sub New(ByVal pFieldValue As Object, ByVal pParameterName As String)
        SelectFieldName = False
        MyBase.FieldValue = pFieldValue
        MyBase.FieldName = pParameterName
    End Sub

End Class
End Namespace
