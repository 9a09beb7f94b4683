Namespace MSAccessDB
Public Class UpdateStatement
    Inherits Statement

    Public Overrides Function GetStatement() As String
        Dim lSqlStatement As New System.Text.StringBuilder("update ")
        Try
            If Not (Fields.Count > 0) Then Throw New Exception("There are no fields in Update Statement. Please check Update.Fields.Add() code.")

            Dim i As Integer
            For i = 0 To TableNames.Count - 1
                lSqlStatement.Append(TableNames.Item(i))
            Next
            lSqlStatement.Append(" set ")
            ' Each assignment ends with a comma that is removed after the loop; because empty
            ' Fields was rejected above, that removal always strips a comma.
            For i = 0 To Fields.Count - 1
                lSqlStatement.Append(Fields(i).FieldName)
                lSqlStatement.Append("=")
                lSqlStatement.Append(GetParameterName(Fields(i).FieldName))
                lSqlStatement.Append(",")
            Next
            lSqlStatement.Remove(lSqlStatement.Length - 1, 1)

            lSqlStatement.Append(GetWhereStatement)

            Return lSqlStatement.ToString

        Catch objException As Exception
            DataAccessErrorLog.LogError(objException.ToString)
            Throw
        End Try

    End Function
End Class
End Namespace
