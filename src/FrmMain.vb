''' <summary>
''' Main window: opens the repository, configuration, backup and restore screens, and shows the
''' three-month calendar.
''' </summary>
Public Class FrmMain

    ''' <summary>
    ''' Show is called here rather than ShowDialog as in the handlers below, so this handler returns
    ''' at once; the configuration, backup and restore screens block the main window until they
    ''' close.
    ''' </summary>
    Private Sub mnuDocuments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDocuments.Click
        Dim lDocuments As New Documents
        lDocuments.Show()
    End Sub

    Private Sub mnuConfiguration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuConfiguration.Click
        Dim lConfiguration As New FrmConfiguration
        lConfiguration.ShowDialog()
    End Sub

    Private Sub mnuBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBackup.Click
        Dim lBackup As New FrmBackup
        lBackup.ShowDialog()
    End Sub

    Private Sub mnuRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRestore.Click
        Dim lRestore As New FrmRestore
        lRestore.ShowDialog()
    End Sub
End Class
