''' <summary>
''' Shown at startup while appSettings holds Configure=True. Yes once the configuration has been
''' done; No ends the program.
''' </summary>
Public Class FrmInitialSetup

    Private Sub btnConfigure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfigure.Click
        Dim lConfiguration As New FrmConfiguration
        lConfiguration.ShowDialog()
        lConfiguration.UpdateAppSettings("Configure", "False")
        Me.DialogResult = System.Windows.Forms.DialogResult.Yes
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.No
    End Sub
End Class
