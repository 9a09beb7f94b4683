''' <summary>
''' Collects a backup name and date on load, then on the button click performs up to two independent
''' steps through one BackupManager: a database backup when the .bak box is checked, then a zip into
''' a folder the user picks when the zip box is checked. The date field is filled with the current
''' date-time as text and parsed back with CDate, so any edit must still parse. A failure in either
''' step shows a warning and ends the click, so a failed .bak step also skips the zip step.
''' </summary>
Public Class FrmBackup

    Private Sub FrmBackup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Now() becomes text in the current culture's format, which CDate later reads back in the
        ' same culture.
        Me.txtBackupDate.Text = Now()
        ' Only "/" and ":" are stripped, so other culture-specific date or time separators, and
        ' the space inside a time such as "9:05 AM", stay in the file name.
        Me.txtBackupName.Text = "bkVirutaldesk_" + FormatDateTime(Now(), DateFormat.ShortDate).Replace("/", "") + "_" + FormatDateTime(Now(), DateFormat.ShortTime).Replace(":", "") + ".bak"

        If System.IO.Directory.Exists(Application.StartupPath & "\Backups\") = False Then
            System.IO.Directory.CreateDirectory(Application.StartupPath & "\Backups\")
        End If

    End Sub

    Private Sub btn_DoBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_DoBackup.Click


        Dim lBackupMgr As New BackupManager

        ' Both the CDate parse and BackupDB are inside the Try, so a date the user typed that
        ' cannot be parsed also shows the failure message.
        If Me.chkBakFile.Checked = True Then
            Try
                lBackupMgr.BackupDB(Me.txtBackupName.Text, CDate(Me.txtBackupDate.Text))
            Catch ex As Exception
                MessageBox.Show("Back Faild. Please Try Again. If Error Persist Contact for Support", "Virutal Desk", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End Try

        End If

        If chkZipFile.Checked = True Then
            Dim lSelectDirectory As New FolderBrowserDialog

            lSelectDirectory.RootFolder = Environment.SpecialFolder.MyComputer
            ' The dialog result is not checked; a cancel leaves SelectedPath empty, which the test
            ' below treats as no selection.
            lSelectDirectory.ShowDialog()

            If lSelectDirectory.SelectedPath.Trim <> "" Then

                Try
                    ' Passes the name up to the last dot, e.g. "bkVirutaldesk_15.12.2026_B.bak" becomes
                    ' "bkVirutaldesk_15.12.2026_B".
                    If lBackupMgr.CreateZipFiles(lSelectDirectory.SelectedPath.Trim, Mid(Me.txtBackupName.Text, 1, Me.txtBackupName.Text.LastIndexOf("."))) Then
                        ' The success message appears only when CreateZipFiles returns True; a
                        ' False return shows nothing.
                        MessageBox.Show("Backup Sucessfully Finish.", "Virutal Desk", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Catch ex As Exception
                    MessageBox.Show("Back Faild. Please Try Again. If Error Persist Contact for Support", "Virutal Desk", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End Try
            Else

                MessageBox.Show("Please Select Directory For Save Backfiles", "Virutal Desk", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            lSelectDirectory.Dispose()

        End If

    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        Me.Close()
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub
End Class
