<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
    Inherits BurtonSoftware.ThemeKit.ThemeForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mnuMain = New System.Windows.Forms.MenuStrip
        Me.mnuDocuments = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuConfiguration = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuBackup = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRestore = New System.Windows.Forms.ToolStripMenuItem
        Me.ThreeCalendar1 = New VirtualDesk.ThreeCalendar
        Me.mnuMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDocuments, Me.mnuConfiguration, Me.mnuBackup, Me.mnuRestore})
        Me.mnuMain.Name = "mnuMain"
        '
        'mnuDocuments
        '
        Me.mnuDocuments.Image = Global.VirtualDesk.My.Resources.Resources.open_repository
        Me.mnuDocuments.Name = "mnuDocuments"
        Me.mnuDocuments.Text = "Documents"
        '
        'mnuConfiguration
        '
        Me.mnuConfiguration.Image = Global.VirtualDesk.My.Resources.Resources.icontexto_webdev_config
        Me.mnuConfiguration.Name = "mnuConfiguration"
        Me.mnuConfiguration.Text = "Configuration"
        '
        'mnuBackup
        '
        Me.mnuBackup.Image = Global.VirtualDesk.My.Resources.Resources.download_server
        Me.mnuBackup.Name = "mnuBackup"
        Me.mnuBackup.Text = "Backup"
        '
        'mnuRestore
        '
        Me.mnuRestore.Image = Global.VirtualDesk.My.Resources.Resources.upload_server
        Me.mnuRestore.Name = "mnuRestore"
        Me.mnuRestore.Text = "Restore"
        '
        'ThreeCalendar1
        '
        Me.ThreeCalendar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ThreeCalendar1.Name = "ThreeCalendar1"
        '
        'FrmMain
        '
        Me.ClientSize = New System.Drawing.Size(640, 560)
        Me.Controls.Add(Me.ThreeCalendar1)
        Me.Controls.Add(Me.mnuMain)
        Me.MainMenuStrip = Me.mnuMain
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Style = "Vista"
        Me.Text = "Virtual Desk"
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuDocuments As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuConfiguration As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuBackup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRestore As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThreeCalendar1 As VirtualDesk.ThreeCalendar
End Class
