Partial Class Documents
    Inherits BurtonSoftware.ThemeKit.ThemeForm

    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents myDtView As DirectoryTreeview.DirectoryTreeview
    Friend WithEvents lstvMyComputer As System.Windows.Forms.ListView
    Friend WithEvents cmnuFileOptions As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ThemeToolStrip1 As BurtonSoftware.ThemeKit.ThemeToolStrip
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripDropDownButton3 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents AddSelectFileToListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DetailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SmallIconsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LargeIconsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TitleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents AddToTemporaryListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoToTemporaryListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearTemporaryListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlMyComputer As System.Windows.Forms.Panel
    Friend WithEvents pnlRepository As System.Windows.Forms.Panel
    Friend WithEvents dgDocuments As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TreeViewRepository As System.Windows.Forms.TreeView
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DsTempList As VirtualDesk.DsTempList
    Friend WithEvents TbL_DOC_CATTableAdapter1 As VirtualDesk.DsTempListTableAdapters.TBL_DOC_CATTableAdapter
    Friend WithEvents TbL_DOC_SUB_CATTableAdapter1 As VirtualDesk.DsTempListTableAdapters.TBL_DOC_SUB_CATTableAdapter
    Friend WithEvents VDOCUMENTSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_DOCUMENTSTableAdapter As VirtualDesk.DsTempListTableAdapters.V_DOCUMENTSTableAdapter
    Friend WithEvents TBLDOCSUBCATBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLDOCCATBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_editDoc As BurtonSoftware.ThemeKit.ThemeButton
    Friend WithEvents btn_addComment As BurtonSoftware.ThemeKit.ThemeButton
    Friend WithEvents btnViewDocument As BurtonSoftware.ThemeKit.ThemeButton
    Friend WithEvents cmsCheckin As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents LoadToRepositoryMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CancelEditingMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetLastMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DOCIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOCNAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOCCATTYPEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOCSUBCATTYPEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOCAUTHORDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOCDATEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOCTYPEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOCVERSIONDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOCSUBJECTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOCKEYWORDSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TreeViewIcons As System.Windows.Forms.ImageList
    Friend WithEvents ThemeButton3 As BurtonSoftware.ThemeKit.ThemeButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents DGCOMMENTS As System.Windows.Forms.DataGridView
    Friend WithEvents TBLDOCCOMMENTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBL_DOC_COMMENTTableAdapter As VirtualDesk.DsTempListTableAdapters.TBL_DOC_COMMENTTableAdapter
    Friend WithEvents COMMENT_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COMMENTDATEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COMMENTTITLEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COMMENTDESCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnCopy As BurtonSoftware.ThemeKit.ThemeButton
    Friend WithEvents btnDuplicate As BurtonSoftware.ThemeKit.ThemeButton
    Friend WithEvents TbL_DOCTableAdapter1 As VirtualDesk.DsTempListTableAdapters.TBL_DOCTableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblColumn As System.Windows.Forms.Label
    Friend WithEvents btn_EditDocInf As BurtonSoftware.ThemeKit.ThemeButton
    Friend WithEvents btnSearch As BurtonSoftware.ThemeKit.ThemeButton
    Friend WithEvents btnClearFilter As BurtonSoftware.ThemeKit.ThemeButton
    Friend WithEvents NppRepositories As Ascend.Windows.Forms.NavigationPanePage
    Friend WithEvents VirtualMnu As Ascend.Windows.Forms.NavigationPane
    Friend WithEvents NppComputer As Ascend.Windows.Forms.NavigationPanePage
End Class
