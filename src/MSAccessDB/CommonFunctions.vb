' Converts a value to Boolean: True when its text is "1" or any casing of "true", otherwise False.
Namespace MSAccessDB
Public NotInheritable Class CommonFunctions
    Public Shared Function GetTrueFalse(ByVal pValue As Object) As Boolean
        If pValue.ToString = "1" Or pValue.ToString.ToUpper = "TRUE" Then
            Return True
        Else
            Return False
        End If
    End Function
End Class
End Namespace
