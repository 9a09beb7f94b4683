Imports System.Data.SqlClient

Public Class BackupManager
    Dim cData As Data
    Public sqlServer As String
    Public UserName, Password As String
    Public databasename As String
    Public SQLServerDataDirectory As String
    Public SQLServerBackupDirectory As String
    ''' <summary>
    ''' Reads the appSettings add entries of the running application's config file, taking
    ''' attribute 0 as the key and attribute 1 as the value; comments and other nodes are passed
    ''' over. Keys that are absent leave the field at its previous value.
    ''' </summary>
    Public Function GetConfigData() As Boolean
        Dim xmlDoc As System.Xml.XmlDocument = New System.Xml.XmlDocument
        xmlDoc.Load(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile)
        For Each element As System.Xml.XmlNode In xmlDoc.DocumentElement
            If element.Name = "appSettings" Then
                For Each node As System.Xml.XmlNode In element.SelectNodes("add")
                    Dim key As String = node.Attributes(0).Value
                    If key = "Database" Then
                        databasename = node.Attributes(1).Value
                    ElseIf key = "DatabaseUser" Then
                        UserName = node.Attributes(1).Value
                    ElseIf key = "DatabasePassword" Then
                        Password = New Encrypt().decryption(node.Attributes(1).Value)
                    ElseIf key = "DatabaseServer" Then
                        sqlServer = node.Attributes(1).Value
                    ElseIf key = "SQLServerBackupDirectory" Then
                        SQLServerBackupDirectory = node.Attributes(1).Value
                    ElseIf key = "SQLServerDataDirectory" Then
                        SQLServerDataDirectory = node.Attributes(1).Value
                    End If
                Next
            End If
        Next
        Return True
    End Function
    Public Function BackupDB(ByVal backupname As String, ByVal backupdate As Date) As Boolean
        Try
            ' Settings are re-read on every call, so edits to the config file apply without
            ' restarting.
            Me.GetConfigData()
            Dim objBackup As New SQLDMO.Backup
            Dim objServer As New SQLDMO.SQLServer
            ' SQL Server authentication with the configured UserName and Password, not Windows
            ' authentication.
            objServer.LoginSecure = False
            objServer.Connect(sqlServer, UserName, Password)
            objBackup.Action = SQLDMO.SQLDMO_BACKUP_TYPE.SQLDMOBackup_Database
            objBackup.Database = databasename
            objBackup.Files = backupname
            objBackup.BackupSetDescription = "This Backup is from " & backupdate
            ' Overwrites any backup sets already in the target file instead of appending, so each
            ' file holds one backup.
            objBackup.Initialize = True
            objBackup.SQLBackup(objServer)
            objServer.DisConnect()
            Return True
        Catch ex As Exception
            MsgBox(ex.ToString)
            MessageBox.Show("Error Ocurre Trying to Backup Database" & vbNewLine & "If This Error Continue. Call For Assistant.", "Virtual Desk", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Err.Clear()
            Return False
        End Try
    End Function
    Public Function RestoreDB(ByVal RestoreBackFile As String) As Boolean
        Try
            Me.GetConfigData()
            Dim objServer As New SQLDMO.SQLServer
            Dim rest As New SQLDMO.Restore
            objServer.LoginSecure = False
            objServer.Connect(sqlServer, UserName, Password)
            rest.Action = SQLDMO.SQLDMO_RESTORE_TYPE.SQLDMORestore_Database
            rest.Database = databasename
            rest.Files = RestoreBackFile
            ' Restores the first backup set in the file, which is the only one when the file was
            ' written by BackupDB.
            rest.FileNumber = 1
            rest.SQLRestore(objServer)
            objServer.DisConnect()
            Return True
        Catch ex As Exception
            MsgBox(ex.ToString)
            MessageBox.Show("Error Ocurre Trying to Restore Backup Database" & vbNewLine & "If This Error Continue. Call For Assistant.", "Virtual Desk", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Err.Clear()
            Return False
        End Try
    End Function
    Public Function KillConnections() As Boolean
        Me.GetConfigData()
        Dim objServer As New SQLDMO.SQLServer
        Dim oApp As New SQLDMO.Application
        Dim d As SQLDMO.Database
        objServer.Connect(sqlServer, UserName, Password)
        d = objServer.Databases.ItemByID(databasename)
        objServer.DisConnect()

    End Function
    Public Function DetachDb() As Boolean
        Dim objServer As New SQLDMO.SQLServer
        GetConfigData()
        objServer.Connect(sqlServer, UserName, Password)
        objServer.DetachDB(databasename, True)
        objServer.DisConnect()
    End Function
    Public Function AttachDb() As Boolean
        Dim objServer As New SQLDMO.SQLServer
        GetConfigData()
        ' The path is built by plain concatenation, so SQLServerDataDirectory must end with a
        ' separator, e.g. "C:\Data\" & "Docs" & ".mdf" gives "C:\Data\Docs.mdf".
        Dim physicalFiles As String = SQLServerDataDirectory & databasename & ".mdf"
        objServer.Connect(sqlServer, UserName, Password)
        ' Attaches from the .mdf alone; no log file path is passed.
        objServer.AttachDBWithSingleFile(databasename, physicalFiles)
        objServer.DisConnect()
    End Function
    Public Function CreateZipFiles(ByVal OUTPATH As String, ByVal filename As String) As Boolean
        Dim detached As Boolean = False
        Try
            'here call detachdb.
            DetachDb()
            detached = True
            Dim filenametozip As String = SQLServerDataDirectory & databasename & ".mdf"
            Dim outPathname As String = IO.Path.Combine(OUTPATH, filename & ".zip")
            If outPathname.Length = 0 Then
                MessageBox.Show("No name specified", "Zip file name error")
                Return False
            End If

            Dim fs As IO.FileStream = IO.File.Create(outPathname) 'open output file.
            Dim zipOut As New ICSharpCode.SharpZipLib.Zip.ZipOutputStream(fs) 'create zip output stream.

            ' 9 is highest compression level.  We can also choose none and STORE only...
            zipOut.SetLevel(9)

            'open input file and read all bytes into buff.
            Dim fs2 As IO.FileStream = IO.File.OpenRead(filenametozip)
            ' The whole data file is held in memory, so memory use grows with the database size.
            Dim buffer(fs2.Length - 1) As Byte
            fs2.Read(buffer, 0, buffer.Length)

            'now create a new ZipEntry with current filename as the name.
            Dim entry As New ICSharpCode.SharpZipLib.Zip.ZipEntry(filenametozip)
            entry.DateTime = Date.Now 'set date/time stamp.
            ' Size is set before PutNextEntry so the entry header carries it.
            entry.Size = fs2.Length  'need to set file size.
            fs2.Close()  'close input file.

            'now put a compressed entry into the output zip stream, read
            'from the input stream, then copy it all to the zip output stream.
            zipOut.PutNextEntry(entry)
            zipOut.Write(buffer, 0, buffer.Length)

            ' Finish writes the zip central directory, and Close also closes the underlying file
            ' stream.
            zipOut.Finish()
            zipOut.Close()

            ' The database is reattached on success here, and in the Catch when it was detached,
            ' so it goes back online whichever later step failed.
            AttachDb()
            Return True
        Catch ex As Exception
            MessageBox.Show("One Error Occure when try do backup database." & vbNewLine & "Please try again. If error persist contact for support", "Virtual Desk", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Err.Clear()
            If detached Then AttachDb()

        End Try

    End Function

End Class
