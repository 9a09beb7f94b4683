' Produces the procedure name followed by the parameter names that GetParameterNamesAsStatement
' builds from Parameters. Parameters is its own FieldCollection, separate from the inherited
' Fields, and starts empty rather than Nothing.
Namespace MSAccessDB
Public Class StoredProcedure
    Inherits Statement

    Private _procedurename As String
    Private _parameters As New FieldCollection

    Public Property ProcedureName() As String
        Get
            Return _procedurename
        End Get
        Set(ByVal Value As String)
            _procedurename = Value
        End Set
    End Property

    Public Property Parameters() As FieldCollection
        Get
            Return _parameters
        End Get
        Set(ByVal Value As FieldCollection)
            _parameters = Value
        End Set
    End Property

    Public Overrides Function GetStatement() As String
        Dim lSqlStatement As New System.Text.StringBuilder(_procedurename)

        Try
            ' The separating space is added only when Parameters has items, so a procedure with no
            ' parameters gets nothing after its name except what the helper returns for an empty
            ' list.
            If _parameters.Count > 0 Then
                lSqlStatement.Append(" ")
            End If
            lSqlStatement.Append(GetParameterNamesAsStatement(Parameters))
        Catch objException As Exception
            DataAccessErrorLog.LogError(objException.ToString)
            Throw
        End Try

        Return lSqlStatement.ToString
    End Function

End Class
End Namespace
