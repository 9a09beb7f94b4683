<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmConfiguration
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle


        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmConfiguration))
        Me.dgConfiguration = New System.Windows.Forms.DataGridView
        Me.pnlloading = New System.Windows.Forms.Panel
        Me.picImageLoading = New System.Windows.Forms.PictureBox
        Me.lblloading = New System.Windows.Forms.Label
        CType(Me.dgConfiguration, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlloading.SuspendLayout()
        CType(Me.picImageLoading, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgConfiguration
        '
        Me.dgConfiguration.AllowUserToAddRows = False
        Me.dgConfiguration.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgConfiguration.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgConfiguration.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgConfiguration.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgConfiguration.Location = New System.Drawing.Point(0, 0)
        Me.dgConfiguration.MultiSelect = False
        Me.dgConfiguration.Name = "dgConfiguration"
        Me.dgConfiguration.Size = New System.Drawing.Size(442, 222)
        Me.dgConfiguration.TabIndex = 0
        '
        'pnlloading
        '
        Me.pnlloading.Controls.Add(Me.picImageLoading)
        Me.pnlloading.Controls.Add(Me.lblloading)
        Me.pnlloading.Location = New System.Drawing.Point(111, 84)
        Me.pnlloading.Name = "pnlloading"
        Me.pnlloading.Size = New System.Drawing.Size(215, 36)
        Me.pnlloading.TabIndex = 1
        Me.pnlloading.Visible = False
        '
        'picImageLoading
        '
        Me.picImageLoading.Image = Global.VirtualDesk.My.Resources.Resources.bigrotation2
        Me.picImageLoading.Location = New System.Drawing.Point(5, 3)
        Me.picImageLoading.Name = "picImageLoading"
        Me.picImageLoading.Size = New System.Drawing.Size(39, 33)
        Me.picImageLoading.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picImageLoading.TabIndex = 1
        Me.picImageLoading.TabStop = False
        '
        'lblloading
        '
        Me.lblloading.AutoSize = True
        Me.lblloading.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblloading.ForeColor = System.Drawing.Color.Red
        Me.lblloading.Location = New System.Drawing.Point(50, 14)
        Me.lblloading.Name = "lblloading"
        Me.lblloading.Size = New System.Drawing.Size(139, 13)
        Me.lblloading.TabIndex = 0
        Me.lblloading.Text = "Loading Sql Server List"
        '
        'FrmConfiguration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(442, 222)
        Me.Controls.Add(Me.pnlloading)
        Me.Controls.Add(Me.dgConfiguration)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmConfiguration"
        Me.Style = "Vista"
        Me.Text = "Backup Application Configuration"
        Me.Theme = resources.GetString("$this.Theme")
        CType(Me.dgConfiguration, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlloading.ResumeLayout(False)
        Me.pnlloading.PerformLayout()
        CType(Me.picImageLoading, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgConfiguration As System.Windows.Forms.DataGridView
    Friend WithEvents pnlloading As System.Windows.Forms.Panel
    Friend WithEvents lblloading As System.Windows.Forms.Label
    Friend WithEvents picImageLoading As System.Windows.Forms.PictureBox
End Class
