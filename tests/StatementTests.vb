Imports VirtualDesk.MSAccessDB

Public Class StatementTests

    <Fact>
    Public Sub InsertListsTheColumnsAndTheirParameters()
        ' Columns appear in the order they were added, each bound to a parameter named "@" plus
        ' the column name.
        Dim insert As New InsertStatement
        insert.TableNames.Add("TBL_DOC")
        insert.Fields.Add("DOC_NAME")
        ' The value given here does not appear in the text; only the parameter name does.
        insert.Fields.Add("DOC_EXT", ".txt")

        Assert.Equal("insert into TBL_DOC (DOC_NAME,DOC_EXT) values(@DOC_NAME,@DOC_EXT)", insert.GetStatement())
    End Sub

    <Fact>
    Public Sub UpdateSetsEachColumnFromItsParameterUnderTheCondition()
        Dim update As New UpdateStatement
        update.TableNames.Add("TBL_DOC")
        update.Fields.Add("DOC_NAME")
        update.Fields.Add("DOC_VERSION")
        ' Operators.EQUAL supplies the spaced " = " seen in the expected where clause.
        update.WhereCondition = "DOC_ID" & Operators.EQUAL & "@DOC_ID"

        Assert.Equal("update TBL_DOC set DOC_NAME=@DOC_NAME,DOC_VERSION=@DOC_VERSION where DOC_ID = @DOC_ID", update.GetStatement())
    End Sub

    <Fact>
    Public Sub DeleteWithoutConditionDeletesFromTheTable()
        Dim delete As New DeleteStatement
        delete.TableNames.Add("TBL_DOC_COMMENT")

        ' With no WhereCondition the statement has no where clause, so it would remove every row.
        Assert.Equal("delete from TBL_DOC_COMMENT", delete.GetStatement())
    End Sub

    <Fact>
    Public Sub StoredProcedureNamesItsParametersAfterTheProcedure()
        Dim procedure As New StoredProcedure
        procedure.ProcedureName = "TBL_DOC_CAT_Select"
        procedure.Parameters = New FieldCollection
        procedure.Parameters.Add("DOC_CAT_ID")
        ' A FieldValue built with True and a name beginning "@" is written as given, next to
        ' "@DOC_CAT_ID" made from the plain name.
        procedure.Parameters.Add(New FieldValue(True, "@ACTIVE"))

        Assert.Equal("TBL_DOC_CAT_Select @DOC_CAT_ID,@ACTIVE", procedure.GetStatement())
        ' With no parameters the statement is just the procedure name, with no trailing space.
        Assert.Equal("TBL_DOC_CAT_SelectAll", New StoredProcedure With {.ProcedureName = "TBL_DOC_CAT_SelectAll"}.GetStatement())
    End Sub

    <Fact>
    Public Sub InsertAndUpdateWithoutFieldsFail()
        Dim insert As New InsertStatement
        insert.TableNames.Add("TBL_DOC")
        Dim update As New UpdateStatement
        update.TableNames.Add("TBL_DOC")

        ' Both statements fail with a plain Exception whose message mentions "no fields" instead
        ' of producing an empty column list.
        Assert.Contains("no fields", Assert.Throws(Of Exception)(Function() insert.GetStatement()).Message)
        Assert.Contains("no fields", Assert.Throws(Of Exception)(Function() update.GetStatement()).Message)
    End Sub

End Class
