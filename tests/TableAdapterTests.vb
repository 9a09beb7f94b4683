Imports VirtualDesk
Imports VirtualDesk.DsTempListTableAdapters

Public Class TableAdapterTests

    <Fact>
    Public Sub DocumentIsInsertedFilledUpdatedAndDeleted()
        ' Content is seeded by its size, so the same 5000 bytes are produced each run.
        Dim bytes As Byte() = Content(5000)
        ' Each test uses its own name because NewDocument finds the new id by DOC_NAME and the
        ' tests share one database.
        Dim id As Integer = NewDocument("adapter-document", bytes)
        Dim adapter As New TBL_DOCTableAdapter
        Dim documents As New DsTempList.TBL_DOCDataTable

        adapter.Fill(documents)
        ' The byte arrays are compared element by element, so the stored blob must come back
        ' exactly as inserted.
        Assert.Equal(bytes, documents.FindByDOC_ID(id).DOC)
        adapter.FillByCategories(documents)
        ' NewDocument names the new repository after the document, so the joined DOC_CAT_TYPE
        ' equals "adapter-document".
        Assert.Equal("adapter-document", documents.FindByDOC_ID(id)("DOC_CAT_TYPE"))

        adapter.FillByDOC_ID(documents, id)
        ' Taking row 0 relies on the fill leaving only this document in the table.
        Dim row As DsTempList.TBL_DOCRow = documents(0)
        row.DOC_VERSION = 2D
        row.DOC_INUSE = True
        ' Update returns the number of rows written, here the single changed row.
        Assert.Equal(1, adapter.Update(row))
        adapter.FillByDOC_ID(documents, id)
        row = documents(0)
        Assert.Equal(2D, row.DOC_VERSION)
        Assert.True(row.DOC_INUSE)

        ' Delete matches on the original value of every listed column, so the row must be passed
        ' exactly as last read.
        Assert.Equal(1, adapter.Delete(row.DOC_ID, row.DOC_CAT_ID, row.DOC_SUB_CAT_ID, row.DOC_TYPE, row.DOC_DATE, row.DOC_VERSION, row.DOC_NAME, row.DOC_EXT, row.DOC_AUTHOR, row.DOC_SUBJECT, row.DOC_KEYWORDS, row.DOC_INUSE, Nothing))
        ' FillByDOC_ID returns the row count, 0 once the document is gone.
        Assert.Equal(0, adapter.FillByDOC_ID(documents, id))
    End Sub

    <Fact>
    Public Sub CommentIsInsertedFoundByDocumentUpdatedAndDeleted()
        Dim id As Integer = NewDocument("adapter-comment", Content(100))
        Dim adapter As New TBL_DOC_COMMENTTableAdapter
        Dim comments As New DsTempList.TBL_DOC_COMMENTDataTable
        Dim day As New Date(2026, 12, 2)

        Assert.Equal(1, adapter.Insert(id, "Review", "Looks right", day))
        Assert.Equal(1, adapter.FillByCOMMENT_DOC_ID(comments, id))
        Dim comment As Integer = comments(0).COMMENT_ID
        ' The first four values are the new ones; the rest are the original id, title and date
        ' that locate the row, so the title must still be "Review" here.
        Assert.Equal(1, adapter.Update(id, "Reviewed", "Done", day, comment, id, "Review", day, comment))
        adapter.FillByCOMMENT_DOC_ID(comments, id)
        Assert.Equal("Reviewed", comments(0).COMMENT_TITLE)
        ' The title passed is the updated one, because the delete matches the row as it now
        ' stands.
        Assert.Equal(1, adapter.Delete(comment, id, "Reviewed", day))
        Assert.Equal(0, adapter.FillByCOMMENT_DOC_ID(comments, id))
    End Sub

    <Fact>
    Public Sub AccountSecurityIsFoundByAccountAndSubRepository()
        Dim ids As Integer() = NewSubRepository("adapter-security")
        Dim adapter As New TBL_ACCTOUNT_SECURITYTableAdapter
        Dim rights As New DsTempList.TBL_ACCTOUNT_SECURITYDataTable

        ' Account 4242 gets rights on two different sub repositories, the second with every flag
        ' False.
        adapter.Insert(4242, True, False, True, False, True, False, True, ids(1))
        adapter.Insert(4242, False, False, False, False, False, False, False, NewSubRepository("adapter-security-2")(1))

        ' Filling by account alone returns both rows; adding the sub repository narrows it to the
        ' first.
        Assert.Equal(2, adapter.FillByACCT_ID(rights, 4242))
        Assert.Equal(1, adapter.FillByACCT_DOC_SUB_CAT_ID(rights, 4242, ids(1)))
        ' The remaining row is the one inserted with mixed flags.
        Assert.True(rights(0).ACCT_LOAD)
        Assert.False(rights(0).ACCT_REANONLY)
    End Sub

    <Fact>
    Public Sub RepositoriesAndTheDocumentViewAreFilled()
        Dim id As Integer = NewDocument("adapter-view", Content(10))
        Dim data As New DsTempList

        Call New TBL_DOC_CATTableAdapter().Fill(data.TBL_DOC_CAT)
        Call New TBL_DOC_SUB_CATTableAdapter().Fill(data.TBL_DOC_SUB_CAT)
        Call New V_DOCUMENTSTableAdapter().Fill(data.V_DOCUMENTS)

        Dim document As DsTempList.V_DOCUMENTSRow = data.V_DOCUMENTS.FindByDOC_ID(id)
        Assert.Equal("adapter-view", document.DOC_CAT_TYPE)
        ' NewSubRepository names the sub repository after the repository with " files" appended.
        Assert.Equal("adapter-view files", document.DOC_SUB_CAT_TYPE)
        ' The view shows version 1, the value NewDocument inserts.
        Assert.Equal(1D, document.DOC_VERSION)
        ' The view's ids must match rows loaded by the repository and sub repository adapters.
        Assert.NotNull(data.TBL_DOC_CAT.FindByDOC_CAT_ID(document.DOC_CAT_ID))
        Assert.NotNull(data.TBL_DOC_SUB_CAT.FindByDOC_SUB_CAT_ID(document.DOC_SUB_CAT_ID))
    End Sub

End Class
