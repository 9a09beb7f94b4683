<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBackup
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmBackup))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtBackupName = New System.Windows.Forms.TextBox
        Me.txtBackupDate = New System.Windows.Forms.TextBox
        Me.btn_DoBackup = New System.Windows.Forms.Button
        Me.btn_Cancel = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkZipFile = New System.Windows.Forms.CheckBox
        Me.chkBakFile = New System.Windows.Forms.CheckBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(9, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Backup Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(9, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Backup Date"
        '
        'txtBackupName
        '
        Me.txtBackupName.BackColor = System.Drawing.Color.White
        Me.txtBackupName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBackupName.Location = New System.Drawing.Point(93, 16)
        Me.txtBackupName.Name = "txtBackupName"
        Me.txtBackupName.ReadOnly = True
        Me.txtBackupName.Size = New System.Drawing.Size(163, 20)
        Me.txtBackupName.TabIndex = 5
        '
        'txtBackupDate
        '
        Me.txtBackupDate.BackColor = System.Drawing.Color.White
        Me.txtBackupDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBackupDate.Location = New System.Drawing.Point(93, 45)
        Me.txtBackupDate.Name = "txtBackupDate"
        Me.txtBackupDate.ReadOnly = True
        Me.txtBackupDate.Size = New System.Drawing.Size(163, 20)
        Me.txtBackupDate.TabIndex = 6
        '
        'btn_DoBackup
        '
        Me.btn_DoBackup.Location = New System.Drawing.Point(160, 59)
        Me.btn_DoBackup.Name = "btn_DoBackup"
        Me.btn_DoBackup.Size = New System.Drawing.Size(75, 48)
        Me.btn_DoBackup.TabIndex = 8
        Me.btn_DoBackup.Text = "Start Backup"
        Me.btn_DoBackup.UseVisualStyleBackColor = True
        '
        'btn_Cancel
        '
        Me.btn_Cancel.Location = New System.Drawing.Point(6, 59)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.Size = New System.Drawing.Size(75, 48)
        Me.btn_Cancel.TabIndex = 9
        Me.btn_Cancel.Text = "Cancel Backup"
        Me.btn_Cancel.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.chkZipFile)
        Me.GroupBox1.Controls.Add(Me.btn_Cancel)
        Me.GroupBox1.Controls.Add(Me.chkBakFile)
        Me.GroupBox1.Controls.Add(Me.btn_DoBackup)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 71)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(241, 113)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Backup Options"
        '
        'chkZipFile
        '
        Me.chkZipFile.AutoSize = True
        Me.chkZipFile.Checked = True
        Me.chkZipFile.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkZipFile.Location = New System.Drawing.Point(6, 42)
        Me.chkZipFile.Name = "chkZipFile"
        Me.chkZipFile.Size = New System.Drawing.Size(171, 17)
        Me.chkZipFile.TabIndex = 1
        Me.chkZipFile.Text = "Make Compress File and save "
        Me.chkZipFile.UseVisualStyleBackColor = True
        '
        'chkBakFile
        '
        Me.chkBakFile.AutoSize = True
        Me.chkBakFile.Checked = True
        Me.chkBakFile.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBakFile.Location = New System.Drawing.Point(6, 19)
        Me.chkBakFile.Name = "chkBakFile"
        Me.chkBakFile.Size = New System.Drawing.Size(97, 17)
        Me.chkBakFile.TabIndex = 0
        Me.chkBakFile.Text = "Create bak File"
        Me.chkBakFile.UseVisualStyleBackColor = True
        '
        'FrmBackup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(271, 204)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtBackupDate)
        Me.Controls.Add(Me.txtBackupName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmBackup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Style = "Vista"
        Me.Text = "Backup Virtual Desk Database"
        Me.Theme = resources.GetString("$this.Theme")
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtBackupName As System.Windows.Forms.TextBox
    Friend WithEvents txtBackupDate As System.Windows.Forms.TextBox
    Friend WithEvents btn_DoBackup As System.Windows.Forms.Button
    Friend WithEvents btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkZipFile As System.Windows.Forms.CheckBox
    Friend WithEvents chkBakFile As System.Windows.Forms.CheckBox
End Class
