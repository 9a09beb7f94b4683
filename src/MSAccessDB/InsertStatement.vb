Namespace MSAccessDB
Public Class InsertStatement
    Inherits Statement

    Public Overrides Function GetStatement() As String
        Dim lSqlStatement As New System.Text.StringBuilder("insert into ")
        Try
            ' Checked first so that an empty field list fails with a message pointing at
            ' Fields.Add rather than producing empty lists.
            If Not (Fields.Count > 0) Then Throw New Exception("There are no fields in Insert Statement. Please check Insert.Fields.Add() code")

            Dim i As Integer
            For i = 0 To TableNames.Count - 1
                lSqlStatement.Append(TableNames.Item(i))
            Next

            lSqlStatement.Append(" (")
            lSqlStatement.Append(GetFieldNamesAsStatement(Fields))
            lSqlStatement.Append(") values(")
            lSqlStatement.Append(GetParameterNamesAsStatement(Fields))
            lSqlStatement.Append(")")

            lSqlStatement.Append(GetWhereStatement)

        Catch objException As Exception
            DataAccessErrorLog.LogError(objException.ToString)
            Throw
        End Try

        Return lSqlStatement.ToString

    End Function
End Class
End Namespace
