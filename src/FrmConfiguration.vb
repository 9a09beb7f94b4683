' Shows the appSettings entries of the running application's configuration file in an editable
' grid and writes each finished edit straight back to that file. ReadAppSettings fills the public
' table that is bound to the grid. CellBeginEdit offers pickers for the directory and server keys
' and shows the stored password decrypted. CellEndEdit passes the key and the new value to
' UpdateAppSettings, which saves the file and then calls SetConnectionString. The password entry
' is kept encrypted on disk through the Encrypt class.
Imports System.Xml                  'Add this Namespace to GET support for XML opperation 
Public Class FrmConfiguration


    'Funtion to write the Connection string to the application
    Private Sub SetConnectionString()
        ' GetConfigData fills the values that UseTrust, TrustConnStr and ConnStr expose, and
        ' UseTrust decides which of the two strings becomes the application connection string. Any
        ' failure is shown in a message box and swallowed, so UpdateAppSettings still returns
        ' True.
        Try
            Dim msdata As Data
            msdata = New Data
            msdata.GetConfigData()
            If msdata.UseTrust = True Then
                My.MySettings.Default.Item("db_VirtualDeskConnectionString") = msdata.TrustConnStr
            Else
                My.MySettings.Default.Item("db_VirtualDeskConnectionString") = msdata.ConnStr
            End If

            My.MySettings.Default.Save()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "Virtual Desk", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' Filled by ReadAppSettings with one row per add entry, in file order, holding the key in
    ''' column 0 and the value in column 1.
    ''' </summary>
    Public Dtable As DataTable
    ''' <summary>
    ''' Builds a fresh table on each call, so a reload drops earlier rows. Only appSettings elements
    ''' directly under the root are read. A missing or malformed file makes Load throw, and nothing
    ''' here catches it.
    ''' </summary>
    Public Function ReadAppSettings()

        Dtable = New DataTable
        Dim col As DataColumn
        col = New DataColumn
        col.ColumnName = "Configuration Name"
        col.Caption = "Configuration Name"
        Dtable.Columns.Add(col)
        col = New DataColumn
        col.Caption = "Configuration Value"
        col.ColumnName = "Configuration Value"
        Dtable.Columns.Add(col)

        Dim row As DataRow

        Dim xmlDoc As New XmlDocument()
        xmlDoc.Load(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile)
        Dim element As XmlNode
        ' Comments and other nodes under the config root and in appSettings are passed over.
        For Each element In xmlDoc.DocumentElement
            If element.Name = "appSettings" Then
                Dim node As XmlNode
                For Each node In element.SelectNodes("add")
                    row = Dtable.NewRow
                    ' Each add entry is read as key first and value second, so it must carry both
                    ' attributes in that order.
                    If node.Attributes(0).Value = "DatabasePassword" Then
                        doCrypt = New Encrypt
                        row(0) = node.Attributes(0).Value
                        row(1) = doCrypt.decryption(node.Attributes(1).Value)
                    Else
                        row(0) = node.Attributes(0).Value
                        row(1) = node.Attributes(1).Value
                    End If
                    Dtable.Rows.Add(row)
                Next
            End If
        Next
        ' The table is bound here so that the Load handler can index the grid columns afterwards.
        dgConfiguration.DataSource = Dtable
        Return True
    End Function


    'Function To Write value to the Configuration files
    Public Function UpdateAppSettings(ByVal KeyName As String, ByVal KeyValue As String)
        ' Every add entry whose first attribute equals KeyName is rewritten, so duplicated keys
        ' all receive the value. An unknown key changes nothing, but the file is still saved. Only
        ' the password is encrypted before it is stored.
        Dim xmlDoc As New XmlDocument()
        xmlDoc.Load(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile)
        Dim element As XmlNode
        For Each element In xmlDoc.DocumentElement
            If element.Name = "appSettings" Then
                Dim node As XmlNode
                For Each node In element.SelectNodes("add")

                    If node.Attributes(0).Value = KeyName Then
                        If KeyName = "DatabasePassword" Then
                            doCrypt = New Encrypt
                            node.Attributes(1).Value = doCrypt.encryption(KeyValue)
                        Else
                            node.Attributes(1).Value = KeyValue
                        End If

                    End If
                Next
            End If
        Next
        ' The save comes before SetConnectionString, so the connection string is set only after
        ' the updated file is on disk.
        xmlDoc.Save(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile)
        SetConnectionString()
        Return True
    End Function


    Private Sub FrmConfiguration_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub FrmConfiguration_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReadAppSettings()

        ' Column 0 holds the keys that UpdateAppSettings matches on, so it is locked against
        ' edits.
        dgConfiguration.Columns(0).ReadOnly = True
        dgConfiguration.Columns(0).Width = 200
        dgConfiguration.Columns(1).Width = 200

    End Sub

    ''' <summary>
    ''' Each check compares the key in column 0. The edit is not cancelled, so a value a picker
    ''' places in the cell stays there and is saved by CellEndEdit when editing finishes.
    ''' </summary>
    Private Sub dgConfiguration_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dgConfiguration.CellBeginEdit
        If dgConfiguration.Rows(e.RowIndex).Cells(0).Value = "SQLServerBackupDirectory" Then
            Dim fb As New FolderBrowserDialog()
            fb.RootFolder = Environment.SpecialFolder.ProgramFiles
            fb.ShowDialog()
            ' A blank selection, as after cancelling the dialog, keeps the existing path.
            If fb.SelectedPath.Trim <> "" Then
                dgConfiguration.Rows(e.RowIndex).Cells(1).Value = fb.SelectedPath

            Else

            End If
        End If
        If dgConfiguration.Rows(e.RowIndex).Cells(0).Value = "SQLServerDataDirectory" Then
            Dim fb As New FolderBrowserDialog()
            fb.RootFolder = Environment.SpecialFolder.ProgramFiles
            fb.ShowDialog()
            If fb.SelectedPath.Trim <> "" Then
                dgConfiguration.Rows(e.RowIndex).Cells(1).Value = fb.SelectedPath

            Else

            End If
        End If
        If dgConfiguration.Rows(e.RowIndex).Cells(0).Value = "DatabaseServer" Then
            ' The panel is shown and repainted before gFrmSQLServer is created and queried, and
            ' DoEvents lets pending painting run first.
            pnlloading.Visible = True
            pnlloading.Update()
            Me.Update()
            Dim sqlServerList As New gFrmSQLServer
            Application.DoEvents()
            If sqlServerList.getNames = True Then
                sqlServerList.ShowDialog()
            End If
            ' The value is replaced only when a server was chosen and the dialog returned OK. If
            ' getNames returned False, the dialog never opens and the cell keeps its value.
            If sqlServerList.sqlselected <> "" And sqlServerList.DialogResult = DialogResult.OK Then
                dgConfiguration.Rows(e.RowIndex).Cells(1).Value = sqlServerList.sqlselected
            Else

            End If
            sqlServerList.Dispose()
            pnlloading.Visible = False

        End If

        If dgConfiguration.Rows(e.RowIndex).Cells(0).Value = "DatabasePassword" Then

            doCrypt = New Encrypt
            Dim password As String
            password = dgConfiguration.Rows(e.RowIndex).Cells(1).Value
            ' A value that splits into more than three parts on hyphens is treated as encrypted.
            ' For example, "a-b-c-d" gives 4 parts and is decrypted for editing, while "secret"
            ' gives 1 part and is left as it is.
            If password.Split("-").Length > 3 Then
                dgConfiguration.Rows(e.RowIndex).Cells(1).Value = doCrypt.decryption(password)
            End If
        End If

    End Sub

    Private Sub dgConfiguration_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgConfiguration.CellContentClick

    End Sub

    ''' <summary>
    ''' Each finished edit is written to the file at once, one key per call, and each write also
    ''' resets the connection string.
    ''' </summary>
    Private Sub dgConfiguration_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgConfiguration.CellEndEdit
        If dgConfiguration.Rows(e.RowIndex).Cells(0).Value = "DatabasePassword" Then

            doCrypt = New Encrypt
            Dim password As String
            password = dgConfiguration.Rows(e.RowIndex).Cells(1).Value
            dgConfiguration.Rows(e.RowIndex).Cells(1).Value = doCrypt.encryption(password)
            ' The cell shows the encrypted text; UpdateAppSettings encrypts the typed value once
            ' before writing it.
            UpdateAppSettings(dgConfiguration.Rows(e.RowIndex).Cells(0).Value, password)
        Else
            UpdateAppSettings(dgConfiguration.Rows(e.RowIndex).Cells(0).Value, dgConfiguration.Rows(e.RowIndex).Cells(1).Value)
        End If

    End Sub

    ''' <summary>
    ''' A new Encrypt instance is assigned before each use in this form.
    ''' </summary>
    Private doCrypt As Encrypt
    Private Sub dgConfiguration_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgConfiguration.CellLeave

    End Sub

    Private Sub dgConfiguration_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgConfiguration.CellValueChanged

    End Sub
End Class
