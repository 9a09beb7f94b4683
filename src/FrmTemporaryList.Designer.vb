<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTemporaryList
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
        Me.dgTempList = New System.Windows.Forms.DataGridView
        Me.DOCNAMEColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DOCEXTColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DOCAUTHORColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DOCSUBJECTColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DOCKEYWORDSColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DOCPATHColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblRepository = New System.Windows.Forms.Label
        Me.cboRepository = New System.Windows.Forms.ComboBox
        Me.lblSubRepository = New System.Windows.Forms.Label
        Me.cboSubRepository = New System.Windows.Forms.ComboBox
        Me.btnLoad = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        CType(Me.dgTempList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgTempList
        '
        Me.dgTempList.AllowUserToAddRows = False
        Me.dgTempList.AutoGenerateColumns = False
        Me.dgTempList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DOCNAMEColumn, Me.DOCEXTColumn, Me.DOCAUTHORColumn, Me.DOCSUBJECTColumn, Me.DOCKEYWORDSColumn, Me.DOCPATHColumn})
        Me.dgTempList.Location = New System.Drawing.Point(12, 12)
        Me.dgTempList.Name = "dgTempList"
        Me.dgTempList.Size = New System.Drawing.Size(760, 260)
        '
        'DOCNAMEColumn
        '
        Me.DOCNAMEColumn.DataPropertyName = "DOC_NAME"
        Me.DOCNAMEColumn.HeaderText = "Document Name"
        Me.DOCNAMEColumn.ReadOnly = True
        '
        'DOCEXTColumn
        '
        Me.DOCEXTColumn.DataPropertyName = "DOC_EXT"
        Me.DOCEXTColumn.HeaderText = "Type"
        Me.DOCEXTColumn.ReadOnly = True
        Me.DOCEXTColumn.Width = 50
        '
        'DOCAUTHORColumn
        '
        Me.DOCAUTHORColumn.DataPropertyName = "DOC_AUTHOR"
        Me.DOCAUTHORColumn.HeaderText = "Author"
        '
        'DOCSUBJECTColumn
        '
        Me.DOCSUBJECTColumn.DataPropertyName = "DOC_SUBJECT"
        Me.DOCSUBJECTColumn.HeaderText = "Subject"
        Me.DOCSUBJECTColumn.Width = 150
        '
        'DOCKEYWORDSColumn
        '
        Me.DOCKEYWORDSColumn.DataPropertyName = "DOC_KEYWORDS"
        Me.DOCKEYWORDSColumn.HeaderText = "Keywords"
        Me.DOCKEYWORDSColumn.Width = 150
        '
        'DOCPATHColumn
        '
        Me.DOCPATHColumn.DataPropertyName = "DOC_PATH"
        Me.DOCPATHColumn.HeaderText = "File"
        Me.DOCPATHColumn.ReadOnly = True
        Me.DOCPATHColumn.Width = 200
        '
        'lblRepository
        '
        Me.lblRepository.AutoSize = True
        Me.lblRepository.Location = New System.Drawing.Point(12, 285)
        Me.lblRepository.Text = "Repository"
        '
        'cboRepository
        '
        Me.cboRepository.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRepository.Location = New System.Drawing.Point(100, 282)
        Me.cboRepository.Name = "cboRepository"
        Me.cboRepository.Size = New System.Drawing.Size(200, 21)
        '
        'lblSubRepository
        '
        Me.lblSubRepository.AutoSize = True
        Me.lblSubRepository.Location = New System.Drawing.Point(320, 285)
        Me.lblSubRepository.Text = "Sub Repository"
        '
        'cboSubRepository
        '
        Me.cboSubRepository.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSubRepository.Location = New System.Drawing.Point(420, 282)
        Me.cboSubRepository.Name = "cboSubRepository"
        Me.cboSubRepository.Size = New System.Drawing.Size(200, 21)
        '
        'btnLoad
        '
        Me.btnLoad.Location = New System.Drawing.Point(560, 318)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(120, 30)
        Me.btnLoad.Text = "Load To Repository"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(692, 318)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 30)
        Me.btnCancel.Text = "Cancel"
        '
        'FrmTemporaryList
        '
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(784, 360)
        Me.Controls.Add(Me.dgTempList)
        Me.Controls.Add(Me.lblRepository)
        Me.Controls.Add(Me.cboRepository)
        Me.Controls.Add(Me.lblSubRepository)
        Me.Controls.Add(Me.cboSubRepository)
        Me.Controls.Add(Me.btnLoad)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FrmTemporaryList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Style = "Vista"
        Me.Text = "Temporary List"
        CType(Me.dgTempList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgTempList As System.Windows.Forms.DataGridView
    Friend WithEvents DOCNAMEColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOCEXTColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOCAUTHORColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOCSUBJECTColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOCKEYWORDSColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOCPATHColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblRepository As System.Windows.Forms.Label
    Friend WithEvents cboRepository As System.Windows.Forms.ComboBox
    Friend WithEvents lblSubRepository As System.Windows.Forms.Label
    Friend WithEvents cboSubRepository As System.Windows.Forms.ComboBox
    Friend WithEvents btnLoad As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
