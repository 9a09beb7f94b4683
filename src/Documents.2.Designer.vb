Partial Class Documents
    Inherits BurtonSoftware.ThemeKit.ThemeForm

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
