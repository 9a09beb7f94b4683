Imports System.Xml

Public Class ConfigurationTests

    ''' <summary>
    ''' Reads the value straight from the config file on disk, so the tests see what
    ''' UpdateAppSettings wrote rather than a cached setting; a key that is missing ends in a
    ''' NullReferenceException.
    ''' </summary>
    Private Shared Function ConfigValue(ByVal key As String) As String
        Dim doc As New XmlDocument
        doc.Load(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile)
        Return doc.SelectSingleNode("/configuration/appSettings/add[@key='" & key & "']").Attributes("value").Value
    End Function

    <Fact>
    Public Sub ReadAppSettingsShowsThePasswordDecrypted()
        Using form As New FrmConfiguration
            form.ReadAppSettings()

            Dim row As DataRow = form.Dtable.Select("[Configuration Name] = 'DatabasePassword'")(0)
            ' The config file holds the password encrypted, but the grid's table shows it in plain
            ' text; the row count is exactly 8, one row per setting, so adding a setting changes
            ' it.
            Assert.Equal("Desk#2026", row(1))
            Assert.Equal(8, form.Dtable.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub UpdateAppSettingsWritesTheChangedValueToTheConfigFile()
        Dim before As String = ConfigValue("SQLServerBackupDirectory")
        Using form As New FrmConfiguration
            Try
                form.UpdateAppSettings("SQLServerBackupDirectory", "/tmp/elsewhere/")
                Assert.Equal("/tmp/elsewhere/", ConfigValue("SQLServerBackupDirectory"))
            Finally
                ' Restores the old value even if the assertion fails, because every test shares
                ' this config file.
                form.UpdateAppSettings("SQLServerBackupDirectory", before)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub StartupReadsTheConfigureSettingPastCommentsAndClear()
        ' Passes when the stored "Configure" value equals "True", which needs the reader to get
        ' past comments and a clear element in appSettings.
        Assert.True(New Global.VirtualDesk.My.MyApplication().CheckAppSettings("Configure", "True"))
    End Sub

    ''' <summary>
    ''' Goes through the grid's own edit cycle (BeginEdit, the editing control's text, EndEdit), so
    ''' the form's end-of-edit handling runs as it would for a user, rather than setting the cell
    ''' value directly.
    ''' </summary>
    Private Shared Sub EditCell(ByVal form As FrmConfiguration, ByVal key As String, ByVal value As String)
        Dim grid As DataGridView = form.dgConfiguration
        Dim row As DataGridViewRow = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = key)
        grid.CurrentCell = row.Cells(1)
        grid.BeginEdit(True)
        grid.EditingControl.Text = value
        grid.EndEdit()
    End Sub

    <Fact>
    Public Sub EditingThePasswordInTheGridStoresItEncryptedOnce()
        Using form As New FrmConfiguration
            ' The form is shown so that the grid can enter edit mode in EditCell.
            form.Show()
            Try
                EditCell(form, "DatabasePassword", "Changed#1")
                EditCell(form, "Configure", "Later")

                Dim data As New Data
                data.GetConfigData()
                ' Reading through Data decrypts the stored value; getting back exactly the typed
                ' text shows it was encrypted once, and not again as a value already encrypted.
                Assert.Equal("Changed#1", data.Password)
                Assert.Equal("Later", ConfigValue("Configure"))
            Finally
                form.UpdateAppSettings("DatabasePassword", "Desk#2026")
                form.UpdateAppSettings("Configure", "False")
            End Try
        End Using
    End Sub

End Class
