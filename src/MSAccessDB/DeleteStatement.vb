' Builds "delete from " followed by the TableNames joined with commas, then appends whatever
' GetWhereStatement returns; any failure is logged and rethrown.
Namespace MSAccessDB
Public Class DeleteStatement
    Inherits Statement

    Public Overrides Function GetStatement() As String
        Dim lSqlStatement As New System.Text.StringBuilder("delete from ")
        Try
            'Build table names for Delete Statement
            Dim i As Integer
            ' Each name gets a trailing comma and the last one is removed after the loop; with no
            ' table names, that removal strips the space after "from" instead.
            For i = 0 To TableNames.Count - 1
                lSqlStatement.Append(TableNames.Item(i))
                lSqlStatement.Append(",")
            Next
            'Remove last comma
            lSqlStatement.Remove(lSqlStatement.Length - 1, 1)

            'Build where statement
            lSqlStatement.Append(GetWhereStatement)

        Catch objException As Exception
            DataAccessErrorLog.LogError(objException.ToString)
            Throw
        End Try

        Return lSqlStatement.ToString

    End Function
End Class
End Namespace
