Namespace MSAccessDB
''' <summary>
''' Base of the statement builders: the tables, the fields and an optional where condition, built
''' by the caller with the Operators constants, for example "DOC_ID" &amp; Operators.EQUAL &amp; "@DOC_ID".
''' </summary>
Public MustInherit Class Statement

    Private _tablenames As New List(Of String)
    Private _fields As New FieldCollection
    Private _wherecondition As String = ""

    Public Property TableNames() As List(Of String)
        Get
            Return _tablenames
        End Get
        Set(ByVal Value As List(Of String))
            _tablenames = Value
        End Set
    End Property

    Public Property Fields() As FieldCollection
        Get
            Return _fields
        End Get
        Set(ByVal Value As FieldCollection)
            _fields = Value
        End Set
    End Property

    Public Property WhereCondition() As String
        Get
            Return _wherecondition
        End Get
        Set(ByVal Value As String)
            _wherecondition = Value
        End Set
    End Property

    Public MustOverride Function GetStatement() As String

    ''' <summary>
    ''' " where " and the condition, or "" when no condition is set.
    ''' </summary>
    Public Function GetWhereStatement() As String
        If String.IsNullOrEmpty(_wherecondition) Then Return ""
        Return " where " & _wherecondition
    End Function

    ''' <summary>
    ''' The field names separated by commas, e.g. "DOC_NAME,DOC_EXT".
    ''' </summary>
    Public Function GetFieldNamesAsStatement(ByVal pFields As FieldCollection) As String
        Dim lNames As New List(Of String)
        For i As Integer = 0 To pFields.Count - 1
            lNames.Add(pFields(i).FieldName)
        Next
        Return String.Join(",", lNames)
    End Function

    ''' <summary>
    ''' The parameter of each field separated by commas, e.g. "@DOC_NAME,@DOC_EXT". A field whose
    ''' SelectFieldName is False gives its FieldName unchanged.
    ''' </summary>
    Public Function GetParameterNamesAsStatement(ByVal pFields As FieldCollection) As String
        Dim lNames As New List(Of String)
        For i As Integer = 0 To pFields.Count - 1
            If pFields(i).SelectFieldName Then
                lNames.Add(GetParameterName(pFields(i).FieldName))
            Else
                lNames.Add(pFields(i).FieldName)
            End If
        Next
        Return String.Join(",", lNames)
    End Function

    Public Function GetParameterName(ByVal pFieldName As String) As String
        Return "@" & pFieldName
    End Function

End Class
End Namespace
