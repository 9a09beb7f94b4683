Imports VirtualDesk

''' <summary>The Documents screen's jobs, through the methods its handlers call, on a shown form.</summary>
Public Class DocumentsTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new instance for each test, so every test gets its own Documents form, shown
    ''' in the constructor and closed in Dispose.
    ''' </summary>
    Private ReadOnly _form As New Documents

    Public Sub New()
        ' Fails the test at once if the shared connection string is missing, before the form tries
        ' to load any data.
        Assert.NotNull(ConnectionString)
        _form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _form.Close()
    End Sub

    ''' <summary>A new document made current on the screen; returns its id.</summary>
    Private Function Current(ByVal name As String, ByVal content As Byte()) As Integer
        Dim id As Integer = NewDocument(name, content)
        ' The form reloads its data so that the new row is in the binding source before Find looks
        ' for its id.
        _form.LoadRepository()
        _form.VDOCUMENTSBindingSource.Position = _form.VDOCUMENTSBindingSource.Find("DOC_ID", id)
        Return id
    End Function

    <Fact>
    Public Sub OpeningShowsTheRepositoriesWithTheirSubRepositoriesAndTheDocuments()
        Dim id As Integer = Current("screen-open", Content(10))

        ' Each repository is expected as a top-level node with its sub-repository as the first
        ' child, and the General repository with a General child.
        Dim repository As TreeNode = _form.TreeViewRepository.Nodes.Cast(Of TreeNode).First(Function(n) n.Text = "screen-open")
        Assert.Equal("screen-open files", repository.Nodes(0).Text)
        Dim general As TreeNode = _form.TreeViewRepository.Nodes.Cast(Of TreeNode).First(Function(n) n.Text = "General")
        Assert.Equal("General", general.Nodes(0).Text)
        Assert.Equal(id, _form.CurrentDocument().DOC_ID)
    End Sub

    <Fact>
    Public Sub ThePagesShowTheirPanels()
        _form.VirtualMnu.SelectedNavigationPage = _form.NppComputer
        Assert.True(_form.pnlMyComputer.Visible)
        Assert.False(_form.pnlRepository.Visible)

        _form.VirtualMnu.SelectedNavigationPage = _form.NppRepositories
        Assert.True(_form.pnlRepository.Visible)
    End Sub

    <Fact>
    Public Sub SearchFiltersTheChosenColumnAndClearingPutsItBack()
        Current("screen-search-alpha", Content(10))
        Current("screen-search-beta", Content(10))
        ' With no column chosen the search returns False; it also does so while the box still
        ' holds its prompt; "search-BETA" then matches "screen-search-beta", so the filter ignores
        ' case and matches part of the name.
        Assert.False(_form.SearchDocuments())

        _form.SelectSearchColumn(1)
        Assert.Equal("Document Name", _form.lblColumn.Text)
        Assert.False(_form.SearchDocuments())
        _form.txtSearch.Text = "search-BETA"
        Assert.True(_form.SearchDocuments())
        Assert.Equal(1, _form.VDOCUMENTSBindingSource.Count)
        Assert.Equal("screen-search-beta", _form.CurrentDocument().DOC_NAME)

        ' Clearing removes the filter, so both documents are back, and it puts back the prompt
        ' texts.
        _form.ClearFilter()
        Assert.True(_form.VDOCUMENTSBindingSource.Count >= 2)
        Assert.Equal("Select Column For Search", _form.lblColumn.Text)
        Assert.Equal("Type Search Criteria", _form.txtSearch.Text)
    End Sub

    <Fact>
    Public Sub CheckOutRefusesADocumentInUseAndCheckInLoadsTheWorkingFile()
        Dim id As Integer = Current("screen-checkout", Content(2000))
        ' CheckOut returns the path of a working file holding the stored bytes and switches the
        ' edit button's drop-down to the check-in menu; a second CheckOut gives Nothing because
        ' the document is now in use.
        Dim file As String = _form.CheckOut()
        Assert.Equal(Content(2000), IO.File.ReadAllBytes(file))
        Assert.Same(_form.cmsCheckin, _form.btn_editDoc.DropDown)
        Assert.Null(_form.CheckOut())

        IO.File.WriteAllText(file, "edited")
        ' Checking in with True stores the edited file, raises the version from 1 to 2 (a decimal
        ' column, hence 2D), clears the in-use flag and removes the drop-down.
        _form.CheckIn(True)

        Dim row As DataRow = New DsTempListTableAdapters.TBL_DOCTableAdapter().GetDataByDOC_ID(id).Rows(0)
        Assert.Equal(Text.Encoding.ASCII.GetBytes("edited"), row("DOC"))
        Assert.Equal(2D, row("DOC_VERSION"))
        Assert.False(CBool(row("DOC_INUSE")))
        Assert.Null(_form.btn_editDoc.DropDown)
    End Sub

    <Fact>
    Public Sub CancellingKeepsTheDocumentAndGettingTheLastVersionRewritesTheWorkingFile()
        Dim id As Integer = Current("screen-cancel", Content(300))
        Dim file As String = _form.CheckOut()
        IO.File.WriteAllText(file, "scratch")

        ' GetLastVersion overwrites the working file with the stored bytes; CheckIn(False) then
        ' discards the edits, keeping the content and version 1 and clearing the in-use flag.
        _form.GetLastVersion()
        Assert.Equal(Content(300), IO.File.ReadAllBytes(file))
        IO.File.WriteAllText(file, "scratch")
        _form.CheckIn(False)

        Dim row As DataRow = New DsTempListTableAdapters.TBL_DOCTableAdapter().GetDataByDOC_ID(id).Rows(0)
        Assert.Equal(Content(300), row("DOC"))
        Assert.Equal(1D, row("DOC_VERSION"))
        Assert.False(CBool(row("DOC_INUSE")))
    End Sub

    <Fact>
    Public Sub ViewingWritesTheDocumentUnderItsName()
        Dim id As Integer = Current("screen-view", Content(50))
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

        ' The file is named after the document plus its stored extension, here "screen-view.txt"
        ' inside the given folder.
        Dim file As String = _form.WriteDocument(folder, New DsTempListTableAdapters.TBL_DOCTableAdapter().GetDataByDOC_ID(id)(0))

        Assert.Equal(Path.Combine(folder, "screen-view.txt"), file)
        Assert.Equal(Content(50), IO.File.ReadAllBytes(file))
    End Sub

    <Fact>
    Public Sub CommentsAreAddedWithATitleOnly()
        Dim id As Integer = Current("screen-comment", Content(10))

        ' A title that is only a space is refused and adds no row, so one comment remains, dated
        ' today.
        Assert.False(_form.AddComment(" ", "no title"))
        Assert.True(_form.AddComment("Checked", "All pages signed"))

        Assert.Equal(1, _form.DsTempList.TBL_DOC_COMMENT.Count)
        Assert.Equal("Checked", _form.DsTempList.TBL_DOC_COMMENT(0).COMMENT_TITLE)
        Assert.Equal(Today, _form.DsTempList.TBL_DOC_COMMENT(0).COMMENT_DATE)
    End Sub

    <Fact>
    Public Sub DeletingRemovesTheDocumentWithItsComments()
        Dim id As Integer = Current("screen-delete", Content(10))
        _form.AddComment("Old", "to go")

        ' Deletes the current document from the form's data and its comments from the database, so
        ' the comment count for the old id is 0.
        _form.DeleteDocument()

        Assert.Null(_form.DsTempList.V_DOCUMENTS.FindByDOC_ID(id))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM TBL_DOC_COMMENT WHERE COMMENT_DOC_ID = @p0", id)))
    End Sub

    <Fact>
    Public Sub DuplicatingAddsACopyAsANewDocument()
        Dim id As Integer = Current("screen-duplicate", Content(700))

        ' The copy gets a new id but the same name and bytes, so two rows share the name.
        _form.DuplicateDocument()

        Dim copies As DataRow() = _form.DsTempList.V_DOCUMENTS.Select("DOC_NAME = 'screen-duplicate'")
        Assert.Equal(2, copies.Length)
        Assert.Equal(Content(700), copies.First(Function(r) CInt(r("DOC_ID")) <> id)("DOC"))
    End Sub

    <Fact>
    Public Sub EditingInformationUnlocksTheBoxesThenSavesAndLocksThem()
        Dim id As Integer = Current("screen-info", Content(10))

        ' EditInformation works as a toggle: the first call unlocks the boxes, and the second
        ' saves TextBox3 as the author and TextBox5 as the keywords, then locks the boxes again.
        _form.EditInformation()
        Assert.False(_form.TextBox3.ReadOnly)
        _form.TextBox3.Text = "Carla"
        _form.TextBox5.Text = "signed, final"
        _form.EditInformation()

        Assert.True(_form.TextBox3.ReadOnly)
        Assert.Equal("Carla", Scalar("SELECT DOC_AUTHOR FROM TBL_DOC WHERE DOC_ID = @p0", id))
        Assert.Equal("signed, final", Scalar("SELECT DOC_KEYWORDS FROM TBL_DOC WHERE DOC_ID = @p0", id))
    End Sub

    <Fact>
    Public Sub SelectedFilesGoToTheTemporaryListAndLoadIntoTheRepository()
        Dim ids As Integer() = NewSubRepository("screen-templist")
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim file As String = Path.Combine(folder, "minutes.txt")
        IO.File.WriteAllText(file, "minutes of the meeting")
        ' The file row carries its full path in its fifth column; the folder row is left
        ' unselected, and only the selected row should reach the temporary list, its name split
        ' into name and extension with the dot.
        _form.VirtualMnu.SelectedNavigationPage = _form.NppComputer
        _form.lstvMyComputer.Items.Clear()
        _form.lstvMyComputer.Items.Add(New ListViewItem({"minutes.txt", "1 KB", "TXT File", "", file})).Selected = True
        _form.lstvMyComputer.Items.Add(New ListViewItem({"sub", "", "File Folder", "", folder}))

        _form.AddSelectedFilesToTemporaryList()
        Assert.Equal(1, _form.DsTempList.TempList.Count)
        Assert.Equal("minutes", _form.DsTempList.TempList(0).DOC_NAME)
        Assert.Equal(".txt", _form.DsTempList.TempList(0).DOC_EXT)

        _form.LoadRepository()
        ' The dialog works on the form's own DsTempList, so the author set on the temporary row
        ' before LoadFiles is stored with the document; LoadFiles takes the repository id and then
        ' the sub-repository id, and empties the list.
        Using dialog As New FrmTemporaryList(_form.DsTempList)
            _form.DsTempList.TempList(0).DOC_AUTHOR = "Dana"
            dialog.LoadFiles(ids(0), ids(1))
        End Using

        Assert.Equal(0, _form.DsTempList.TempList.Count)
        Dim row As DataRow = New DsTempListTableAdapters.TBL_DOCTableAdapter().GetDataByDOC_ID(CInt(Scalar("SELECT DOC_ID FROM TBL_DOC WHERE DOC_SUB_CAT_ID = @p0", ids(1)))).Rows(0)
        Assert.Equal(IO.File.ReadAllBytes(file), row("DOC"))
        ' A newly loaded document starts at version 1 and holds the file's bytes unchanged.
        Assert.Equal(1D, row("DOC_VERSION"))
        Assert.Equal("Dana", row("DOC_AUTHOR"))
    End Sub

End Class
