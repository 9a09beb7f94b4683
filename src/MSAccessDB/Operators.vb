' SQL operator and bracket text, each padded with spaces so it can sit directly between operands,
' as in "Qty" & GREATER_THAN & "?" giving "Qty > ?".
Namespace MSAccessDB
Public NotInheritable Class Operators
    Public Const [AND] As String = " AND "
    Public Const [OR] As String = " OR "
    Public Const LESS_THAN As String = " < "
    Public Const LESS_THAN_EQUAL As String = " <= "
    Public Const GREATER_THAN As String = " > "
    Public Const GREATER_THAN_EQUAL As String = " >= "
    Public Const [EQUAL] As String = " = "
    Public Const NOT_EQUAL As String = " <> "
    Public Const OPENING_BRACKET As String = " ( "
    Public Const CLOSING_BRACKET As String = " ) "
End Class
End Namespace
