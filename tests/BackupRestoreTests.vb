Imports ICSharpCode.SharpZipLib.Zip
Imports VirtualDesk

Public Class BackupRestoreTests

    Private Shared ReadOnly Manager As New BackupManager

    Shared Sub New()
        Manager.GetConfigData()
    End Sub

    <Fact>
    Public Sub RestoringABackupBringsBackADocumentDeletedAfterIt()
        Dim id As Integer = NewDocument("backup-restore", Content(3000))

        Assert.True(Manager.BackupDB("restore-test.bak", Now))
        Assert.True(File.Exists(Path.Combine(Manager.SQLServerBackupDirectory, "restore-test.bak")))
        Scalar("DELETE FROM TBL_DOC WHERE DOC_ID = @p0", id)
        Assert.Null(Scalar("SELECT DOC_NAME FROM TBL_DOC WHERE DOC_ID = @p0", id))

        Manager.RestoreDB("restore-test.bak")

        Assert.Equal("backup-restore", Scalar("SELECT DOC_NAME FROM TBL_DOC WHERE DOC_ID = @p0", id))
    End Sub

    <Fact>
    Public Sub TheZipHoldsTheDatabaseFileAndTheDatabaseIsUsableAfterwards()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim id As Integer = NewDocument("backup-zip", Content(10))

        Manager.CreateZipFiles(folder, "bkVirtualdesk")

        Using zip As New ZipFile(Path.Combine(folder, "bkVirtualdesk.zip"))
            Dim entry As ZipEntry = zip(0)
            Assert.EndsWith("VirtualDesk.mdf", entry.Name)
            Assert.Equal(New FileInfo(Path.Combine(Manager.SQLServerDataDirectory, "VirtualDesk.mdf")).Length, entry.Size)
        End Using
        Assert.Equal("backup-zip", Scalar("SELECT DOC_NAME FROM TBL_DOC WHERE DOC_ID = @p0", id))
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub TheRestoreScreenListsTheBackupFiles()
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
        End Using
    End Sub

End Class
