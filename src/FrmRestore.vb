' Lists the SQL Server backup files (.bak) found in the directory named by BackupManager's
' configuration and lets the user check one to restore. The list is filled on form load. The
' restore button then hands the checked row's file name to BackupManager.RestoreDB. A separate
' browse button puts a chosen file path into txtZipPath.
Imports System.Data.SqlClient
Imports System.Data.Sql
Imports System.Data.SqlDbType
Imports System.IO
Imports Microsoft.VisualBasic
Public Class FrmRestore
    Dim bkoptions As BackupManager
    Dim restoreFile As String
    Function GetBackupList() As Boolean
        ' Configuration must be loaded before the scan, because it supplies the directory to
        ' search.
        bkoptions = New BackupManager()
        bkoptions.GetConfigData()

        ' Each row shows the file name and keeps the full path in Tag.
        For Each backupFile As String In Directory.GetFiles(bkoptions.SQLServerBackupDirectory, "*.bak")
            Dim FileInf As New FileInfo(backupFile)
            Dim lstitem As New ListViewItem
            lstitem.Text = FileInf.Name
            lstitem.Tag = FileInf.FullName
            lstBackuplist.Items.Add(lstitem)

        Next
        lstBackuplist.View = View.Details
    End Function
    Private Sub FrmRestore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GetBackupList()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        opfDiag.ShowDialog()
        ' Only a non-blank chosen path is copied into the text box.
        If opfDiag.FileName.Trim <> "" Then
            txtZipPath.Text = opfDiag.FileName.Trim
        End If


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Exactly one checked row is required; zero or several shows the prompt instead.
        If lstBackuplist.CheckedItems.Count = 1 Then

            Dim bkoptions As New BackupManager
            ' RestoreDB receives the displayed file name, not the full path kept in Tag.
            restoreFile = lstBackuplist.CheckedItems(0).Text
            If Not restoreFile.Trim = "" Then
                bkoptions.RestoreDB(restoreFile)
            End If
        Else
            MessageBox.Show("Please Select One File of The List", "Virual Desk", MessageBoxButtons.OK, MessageBoxIcon.Information)


        End If

    End Sub

    Private Sub lstBackuplist_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles lstBackuplist.ItemCheck
        ' ItemCheck fires before the check state changes, so this records the toggled row whether
        ' it is being checked or unchecked.
        restoreFile = lstBackuplist.Items(e.Index).Text
        MsgBox(restoreFile)
    End Sub

    Private Sub lstBackuplist_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstBackuplist.SelectedIndexChanged

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub
End Class
