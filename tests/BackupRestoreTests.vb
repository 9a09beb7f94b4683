Imports ICSharpCode.SharpZipLib.Zip
Imports VirtualDesk

Public Class BackupRestoreTests

    ''' <summary>
    ''' Every test in the class uses this one manager, and the shared constructor loads its settings
    ''' once before any test runs, so the directory properties below are already filled.
    ''' </summary>
    Private Shared ReadOnly Manager As New BackupManager

    Shared Sub New()
        Manager.GetConfigData()
    End Sub

    <Fact>
    Public Sub RestoringABackupBringsBackADocumentDeletedAfterIt()
        Dim id As Integer = NewDocument("backup-restore", Content(3000))

        ' The backup is taken before the delete, so the row can come back only if the restore
        ' replaces the data with the backup's contents.
        Assert.True(Manager.BackupDB("restore-test.bak", Now))
        Assert.True(File.Exists(Path.Combine(Manager.SQLServerBackupDirectory, "restore-test.bak")))
        Scalar("DELETE FROM TBL_DOC WHERE DOC_ID = @p0", id)
        Assert.Null(Scalar("SELECT DOC_NAME FROM TBL_DOC WHERE DOC_ID = @p0", id))

        Assert.True(Manager.RestoreDB("restore-test.bak"))

        Assert.Equal("backup-restore", Scalar("SELECT DOC_NAME FROM TBL_DOC WHERE DOC_ID = @p0", id))
    End Sub

    <Fact>
    Public Sub TheZipHoldsTheDatabaseFileAndTheDatabaseIsUsableAfterwards()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim id As Integer = NewDocument("backup-zip", Content(10))

        ' The second argument is the archive's base name: the test expects the file to be called
        ' that name plus ".zip" inside the given folder.
        Assert.True(Manager.CreateZipFiles(folder, "bkVirtualdesk"))

        Using zip As New ZipFile(Path.Combine(folder, "bkVirtualdesk.zip"))
            Dim entry As ZipEntry = zip(0)
            Assert.EndsWith("VirtualDesk.mdf", entry.Name)
            ' The entry size must equal the data file's size on disk, so the archive holds the
            ' whole file; the query after it checks that the database still answers afterwards.
            Assert.Equal(New FileInfo(Path.Combine(Manager.SQLServerDataDirectory, "VirtualDesk.mdf")).Length, entry.Size)
        End Using
        Assert.Equal("backup-zip", Scalar("SELECT DOC_NAME FROM TBL_DOC WHERE DOC_ID = @p0", id))
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub AZipBackupThatCannotDetachReportsFailureAndLeavesTheDatabaseAttached()
        Dim id As Integer = NewDocument("backup-no-detach", Content(10))
        Using form As New FrmConfiguration
            ' A wrong password in the shared config file makes the manager's database calls fail,
            ' and the Finally restores the value the other tests depend on.
            form.UpdateAppSettings("DatabasePassword", "wrong")
            Try
                Dim zipped As Boolean = True
                ' Answering closes the message boxes the failure shows, so the call returns
                ' instead of waiting for a click; zipped starts as True, so False can only come
                ' from the call.
                Answering(Sub() zipped = Manager.CreateZipFiles(Path.GetTempPath(), "bkNoDetach"))
                Assert.False(zipped)
            Finally
                form.UpdateAppSettings("DatabasePassword", "Desk#2026")
            End Try
        End Using
        Assert.Equal("backup-no-detach", Scalar("SELECT DOC_NAME FROM TBL_DOC WHERE DOC_ID = @p0", id))
    End Sub

    <Fact>
    Public Sub TheRestoreScreenListsTheBackupFiles()
        ' A non-backup file in the same folder checks that the list keeps only ".bak" files.
        File.WriteAllText(Path.Combine(Manager.SQLServerBackupDirectory, "notes.txt"), "not a backup")
        Manager.BackupDB("listed.bak", Now)

        Using form As New FrmRestore
            form.GetBackupList()
            Dim names As List(Of String) = form.lstBackuplist.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToList()

            Assert.Contains("listed.bak", names)
            Assert.DoesNotContain("notes.txt", names)
            Assert.All(names, Sub(name) Assert.EndsWith(".bak", name))
        End Using
    End Sub

    <Fact>
    Public Sub TheServerListShowsTheServerOnThisMachine()
        Using form As New gFrmSQLServer
            Assert.True(form.getNames())
            Assert.Contains("localhost", form.sqllist.Items.Cast(Of Object).Select(Function(i) i.ToString()))

            ' Checking or unchecking an item runs the form's handler, which may open a dialog;
            ' checking sets sqlselected to the item's text, and unchecking sets it back to an
            ' empty string.
            Answering(Sub() form.sqllist.SetItemChecked(0, True))
            Assert.Equal("localhost", form.sqlselected)
            Answering(Sub() form.sqllist.SetItemChecked(0, False))
            Assert.Equal("", form.sqlselected)
        End Using
    End Sub

End Class
