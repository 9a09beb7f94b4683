Imports BurtonSoftware.ThemeKit
Imports System.Data.SqlClient
Imports DirectoryTreeview
Imports System.IO
Imports SoftwareLocker

Partial Public Class Documents
    Inherits ThemeForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim NameListViewGroup As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Name", System.Windows.Forms.HorizontalAlignment.Left)
        Dim SizeListViewGroup As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Size", System.Windows.Forms.HorizontalAlignment.Left)
        Dim TypeListViewGroup As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Type", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ModifiedListViewGroup As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Modified", System.Windows.Forms.HorizontalAlignment.Left)
        Dim FullPathListViewGroup As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("FullPath", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"My Documents", "", "System Folder", "6/16/2008 8:29:17 AM", ""}, 10)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"My Computer", "", "System Folder", "", ""}, 11)
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"My Network Places", "", "System Folder", "", ""}, 12)
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"My Private Folder", "", "System Folder", "4/11/2008 9:27:20 AM", ""}, 13)
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Recycle Bin", "", "System Folder", "", ""}, 14)
        Dim ListViewItem13 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"accordion", "", "File Folder", "6/3/2008 2:45:42 PM", "C:\Documents and Settings\user01\Desktop\accordion"}, 6)
        Dim ListViewItem14 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"apup", "", "File Folder", "4/2/2008 3:32:08 PM", "C:\Documents and Settings\user01\Desktop\apup"}, 6)
        Dim ListViewItem15 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Avast", "", "File Folder", "5/15/2008 6:39:41 PM", "C:\Documents and Settings\user01\Desktop\Avast"}, 6)
        Dim ListViewItem16 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Backup", "", "File Folder", "5/27/2008 12:46:45 PM", "C:\Documents and Settings\user01\Desktop\Backup"}, 6)
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"captivework", "", "File Folder", "1/14/2008 12:13:18 PM", "C:\Documents and Settings\user01\Desktop\captivework"}, 6)
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"crmtool", "", "File Folder", "5/6/2008 4:25:42 PM", "C:\Documents and Settings\user01\Desktop\crmtool"}, 6)
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"DataControls", "", "File Folder", "5/15/2008 10:25:04 AM", "C:\Documents and Settings\user01\Desktop\DataControls"}, 6)
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"dbEntry", "", "File Folder", "4/28/2008 3:11:40 PM", "C:\Documents and Settings\user01\Desktop\dbEntry"}, 6)
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"DIGI_DOC", "", "File Folder", "3/7/2008 10:47:24 AM", "C:\Documents and Settings\user01\Desktop\DIGI_DOC"}, 6)
        Dim ListViewItem11 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"DIGI_DOC_2008", "", "File Folder", "3/14/2008 2:32:10 PM", "C:\Documents and Settings\user01\Desktop\DIGI_DOC_2008"}, 6)
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"DIGI_DOC_SETUP", "", "File Folder", "3/7/2008 8:43:01 AM", "C:\Documents and Settings\user01\Desktop\DIGI_DOC_SETUP"}, 6)
        Dim ListViewItem17 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"DIGIDOC_CONTROLS", "", "File Folder", "6/10/2008 4:35:58 PM", "C:\Documents and Settings\user01\Desktop\DIGIDOC_CONTROLS"}, 6)
        Dim ListViewItem18 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"digisystem", "", "File Folder", "6/3/2008 11:15:25 AM", "C:\Documents and Settings\user01\Desktop\digisystem"}, 6)
        Dim ListViewItem19 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"DotNetOpenMail-0.5.8b-bin", "", "File Folder", "4/10/2008 1:02:46 PM", "C:\Documents and Settings\user01\Desktop\DotNetOpenMail-0.5.8b-bin"}, 6)
        Dim ListViewItem20 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Drawing_sh19495211192005", "", "File Folder", "6/8/2008 11:55:22 AM", "C:\Documents and Settings\user01\Desktop\Drawing_sh19495211192005"}, 6)
        Dim ListViewItem21 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"easyinstall", "", "File Folder", "5/6/2008 4:20:35 PM", "C:\Documents and Settings\user01\Desktop\easyinstall"}, 6)
        Dim ListViewItem22 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Eclipse", "", "File Folder", "3/4/2008 8:43:07 AM", "C:\Documents and Settings\user01\Desktop\Eclipse"}, 6)
        Dim ListViewItem23 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Ejercicio36", "", "File Folder", "6/4/2008 9:09:16 PM", "C:\Documents and Settings\user01\Desktop\Ejercicio36"}, 6)
        Dim ListViewItem24 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Ejercisio 30", "", "File Folder", "6/8/2008 12:31:50 PM", "C:\Documents and Settings\user01\Desktop\Ejercisio 30"}, 6)
        Dim ListViewItem25 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"epesi-1.0.0rc1", "", "File Folder", "5/6/2008 3:41:22 PM", "C:\Documents and Settings\user01\Desktop\epesi-1.0.0rc1"}, 6)
        Dim ListViewItem26 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"ExtJSEntenderControls", "", "File Folder", "4/27/2008 7:20:52 PM", "C:\Documents and Settings\user01\Desktop\ExtJSEntenderControls"}, 6)
        Dim ListViewItem27 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"FLOODRENEWAL", "", "File Folder", "5/28/2008 10:18:51 AM", "C:\Documents and Settings\user01\Desktop\FLOODRENEWAL"}, 6)
        Dim ListViewItem28 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Graph", "", "File Folder", "4/29/2008 11:49:57 AM", "C:\Documents and Settings\user01\Desktop\Graph"}, 6)
        Dim ListViewItem29 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"MasterDetailGridExp", "", "File Folder", "4/16/2008 10:44:00 AM", "C:\Documents and Settings\user01\Desktop\MasterDetailGridExp"}, 6)
        Dim ListViewItem30 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"mikescroll", "", "File Folder", "6/6/2008 2:55:05 PM", "C:\Documents and Settings\user01\Desktop\mikescroll"}, 6)
        Dim ListViewItem31 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"MiniTools", "", "File Folder", "4/17/2008 11:30:11 AM", "C:\Documents and Settings\user01\Desktop\MiniTools"}, 6)
        Dim ListViewItem32 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"OpenDBDiff", "", "File Folder", "5/1/2008 1:19:02 PM", "C:\Documents and Settings\user01\Desktop\OpenDBDiff"}, 6)
        Dim ListViewItem33 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"OpenPDF09122007", "", "File Folder", "6/5/2008 2:53:01 PM", "C:\Documents and Settings\user01\Desktop\OpenPDF09122007"}, 6)
        Dim ListViewItem34 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"openproj-1.1", "", "File Folder", "5/6/2008 1:53:40 PM", "C:\Documents and Settings\user01\Desktop\openproj-1.1"}, 6)
        Dim ListViewItem35 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"PACBASE", "", "File Folder", "4/3/2008 4:32:50 PM", "C:\Documents and Settings\user01\Desktop\PACBASE"}, 6)
        Dim ListViewItem36 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"pdflib", "", "File Folder", "5/29/2008 1:09:11 PM", "C:\Documents and Settings\user01\Desktop\pdflib"}, 6)
        Dim ListViewItem37 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"PokerTHPortable", "", "File Folder", "11/16/2007 4:25:39 PM", "C:\Documents and Settings\user01\Desktop\PokerTHPortable"}, 6)
        Dim ListViewItem38 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"PrintScreens", "", "File Folder", "6/11/2008 11:00:19 AM", "C:\Documents and Settings\user01\Desktop\PrintScreens"}, 6)
        Dim ListViewItem39 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"PROGRAM (LAPTOP)", "", "File Folder", "4/28/2008 8:42:24 AM", "C:\Documents and Settings\user01\Desktop\PROGRAM (LAPTOP)"}, 6)
        Dim ListViewItem40 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"PROGRAMS", "", "File Folder", "5/29/2008 11:38:18 AM", "C:\Documents and Settings\user01\Desktop\PROGRAMS"}, 6)
        Dim ListViewItem41 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"SDXGrid", "", "File Folder", "2/28/2008 4:23:17 PM", "C:\Documents and Settings\user01\Desktop\SDXGrid"}, 6)
        Dim ListViewItem42 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"ServerCodeFromClientSide", "", "File Folder", "4/1/2008 2:36:31 PM", "C:\Documents and Settings\user01\Desktop\ServerCodeFromClientSide"}, 6)
        Dim ListViewItem43 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Shape_Cont1102157242002", "", "File Folder", "6/8/2008 12:12:25 PM", "C:\Documents and Settings\user01\Desktop\Shape_Cont1102157242002"}, 6)
        Dim ListViewItem44 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"SQLDBBackupUtility", "", "File Folder", "5/27/2008 12:24:34 PM", "C:\Documents and Settings\user01\Desktop\SQLDBBackupUtility"}, 6)
        Dim ListViewItem45 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Support(No Borrar)", "", "File Folder", "6/12/2008 8:46:34 AM", "C:\Documents and Settings\user01\Desktop\Support(No Borrar)"}, 6)
        Dim ListViewItem46 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"TimeRep102", "", "File Folder", "5/6/2008 3:40:01 PM", "C:\Documents and Settings\user01\Desktop\TimeRep102"}, 6)
        Dim ListViewItem47 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"vault", "", "File Folder", "8/13/2007 10:53:17 AM", "C:\Documents and Settings\user01\Desktop\vault"}, 6)
        Dim ListViewItem48 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Viewsat", "", "File Folder", "1/4/2008 8:53:08 AM", "C:\Documents and Settings\user01\Desktop\Viewsat"}, 6)
        Dim ListViewItem49 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"VisualWebGui-Gizmox", "", "File Folder", "5/24/2008 10:11:56 AM", "C:\Documents and Settings\user01\Desktop\VisualWebGui-Gizmox"}, 6)
        Dim ListViewItem50 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"YYControls", "", "File Folder", "4/28/2008 2:16:01 PM", "C:\Documents and Settings\user01\Desktop\YYControls"}, 6)
        Dim ListViewItem51 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Internet Explorer", "", "System Folder", "", ""}, 16)
        Dim ListViewItem52 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"ArKvnn_-_B08_by_1000VA.rar", "66,017 KB", "WinRAR archive", "6/16/2008 8:31:38 AM", "C:\Documents and Settings\user01\Desktop\ArKvnn_-_B08_by_1000VA.rar"}, 17)
        Dim ListViewItem53 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"cashflow.pdf", "151 KB", "Adobe Acrobat Document", "6/16/2008 10:52:57 AM", "C:\Documents and Settings\user01\Desktop\cashflow.pdf"}, 19)
        Dim ListViewItem54 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"CashflowMatrix.xls", "50 KB", "Microsoft Excel Worksheet", "6/16/2008 10:22:46 AM", "C:\Documents and Settings\user01\Desktop\CashflowMatrix.xls"}, 18)
        Dim ListViewItem55 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"IPP 10019.pdf", "655 KB", "Adobe Acrobat Document", "6/13/2008 8:34:00 AM", "C:\Documents and Settings\user01\Desktop\IPP 10019.pdf"}, 19)
        Dim ListViewItem56 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Ir8089-08-Cx.rar", "96,996 KB", "WinRAR archive", "6/17/2008 10:32:00 AM", "C:\Documents and Settings\user01\Desktop\Ir8089-08-Cx.rar"}, 17)
        Dim ListViewItem57 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"openproj-1.2.msi", "6,602 KB", "Windows Installer Package", "6/16/2008 8:22:04 AM", "C:\Documents and Settings\user01\Desktop\openproj-1.2.msi"}, 20)
        Dim ListViewItem58 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Statement of cash flows.xls", "20 KB", "Microsoft Excel Worksheet", "6/16/2008 10:28:05 AM", "C:\Documents and Settings\user01\Desktop\Statement of cash flows.xls"}, 18)
        Dim ListViewItem59 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"VirtualDeskInstall.zip", "6,590 KB", "WinRAR ZIP archive", "6/12/2008 4:44:52 PM", "C:\Documents and Settings\user01\Desktop\VirtualDeskInstall.zip"}, 17)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Documents))
        Me.VirtualMnu = New Ascend.Windows.Forms.NavigationPane
        Me.NppComputer = New Ascend.Windows.Forms.NavigationPanePage
        Me.myDtView = New DirectoryTreeview.DirectoryTreeview
        Me.lstvMyComputer = New System.Windows.Forms.ListView
        Me.cmnuFileOptions = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddToTemporaryListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GoToTemporaryListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClearTemporaryListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NppRepositories = New Ascend.Windows.Forms.NavigationPanePage
        Me.TreeViewRepository = New System.Windows.Forms.TreeView
        Me.TreeViewIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.pnlMyComputer = New System.Windows.Forms.Panel
        Me.ThemeToolStrip1 = New BurtonSoftware.ThemeKit.ThemeToolStrip(Me.components)
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripDropDownButton3 = New System.Windows.Forms.ToolStripDropDownButton
        Me.AddSelectFileToListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClearListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.DetailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SmallIconsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LargeIconsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TitleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.pnlRepository = New System.Windows.Forms.Panel
        Me.dgDocuments = New System.Windows.Forms.DataGridView
        Me.DOCIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DOCNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DOCCATTYPEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DOCSUBCATTYPEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DOCAUTHORDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DOCDATEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DOCTYPEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DOCVERSIONDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DOCSUBJECTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DOCKEYWORDSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VDOCUMENTSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTempList = New VirtualDesk.DsTempList
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnClearFilter = New BurtonSoftware.ThemeKit.ThemeButton
        Me.btnSearch = New BurtonSoftware.ThemeKit.ThemeButton
        Me.lblColumn = New System.Windows.Forms.Label
        Me.txtSearch = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btn_EditDocInf = New BurtonSoftware.ThemeKit.ThemeButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.DGCOMMENTS = New System.Windows.Forms.DataGridView
        Me.COMMENT_ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COMMENTDATEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COMMENTTITLEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COMMENTDESCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TBLDOCCOMMENTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnDuplicate = New BurtonSoftware.ThemeKit.ThemeButton
        Me.btnCopy = New BurtonSoftware.ThemeKit.ThemeButton
        Me.ThemeButton3 = New BurtonSoftware.ThemeKit.ThemeButton
        Me.btnViewDocument = New BurtonSoftware.ThemeKit.ThemeButton
        Me.btn_addComment = New BurtonSoftware.ThemeKit.ThemeButton
        Me.btn_editDoc = New BurtonSoftware.ThemeKit.ThemeButton
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmsCheckin = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.LoadToRepositoryMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CancelEditingMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GetLastMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TBLDOCCATBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLDOCSUBCATBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TbL_DOC_CATTableAdapter1 = New VirtualDesk.DsTempListTableAdapters.TBL_DOC_CATTableAdapter
        Me.TbL_DOC_SUB_CATTableAdapter1 = New VirtualDesk.DsTempListTableAdapters.TBL_DOC_SUB_CATTableAdapter
        Me.V_DOCUMENTSTableAdapter = New VirtualDesk.DsTempListTableAdapters.V_DOCUMENTSTableAdapter
        Me.TBL_DOC_COMMENTTableAdapter = New VirtualDesk.DsTempListTableAdapters.TBL_DOC_COMMENTTableAdapter
        Me.TbL_DOCTableAdapter1 = New VirtualDesk.DsTempListTableAdapters.TBL_DOCTableAdapter
        Me.VirtualMnu.SuspendLayout()
        Me.NppComputer.SuspendLayout()
        Me.cmnuFileOptions.SuspendLayout()
        Me.NppRepositories.SuspendLayout()
        Me.pnlMyComputer.SuspendLayout()
        Me.ThemeToolStrip1.SuspendLayout()
        Me.pnlRepository.SuspendLayout()
        CType(Me.dgDocuments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VDOCUMENTSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTempList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DGCOMMENTS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLDOCCOMMENTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.cmsCheckin.SuspendLayout()
        CType(Me.TBLDOCCATBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLDOCSUBCATBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VirtualMnu
        '
        Me.VirtualMnu.AntiAlias = True
        Me.VirtualMnu.ButtonActiveGradientHighColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.VirtualMnu.ButtonActiveGradientLowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.VirtualMnu.ButtonBorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.VirtualMnu.ButtonFont = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.VirtualMnu.ButtonForeColor = System.Drawing.SystemColors.ControlText
        Me.VirtualMnu.ButtonGradientHighColor = System.Drawing.SystemColors.ButtonHighlight
        Me.VirtualMnu.ButtonGradientLowColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.VirtualMnu.ButtonHighlightGradientHighColor = System.Drawing.Color.White
        Me.VirtualMnu.ButtonHighlightGradientLowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.VirtualMnu.CaptionBorderColor = System.Drawing.SystemColors.ActiveCaption
        Me.VirtualMnu.CaptionFont = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold)
        Me.VirtualMnu.CaptionForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.VirtualMnu.CaptionGradientHighColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.VirtualMnu.CaptionGradientLowColor = System.Drawing.SystemColors.ActiveCaption
        Me.VirtualMnu.Controls.Add(Me.NppRepositories)
        Me.VirtualMnu.Controls.Add(Me.NppComputer)
        Me.VirtualMnu.Cursor = System.Windows.Forms.Cursors.Default
        Me.VirtualMnu.Dock = System.Windows.Forms.DockStyle.Left
        Me.VirtualMnu.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VirtualMnu.FooterGradientHighColor = System.Drawing.SystemColors.ButtonHighlight
        Me.VirtualMnu.FooterGradientLowColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.VirtualMnu.FooterHeight = 30
        Me.VirtualMnu.FooterHighlightGradientHighColor = System.Drawing.Color.White
        Me.VirtualMnu.FooterHighlightGradientLowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.VirtualMnu.Location = New System.Drawing.Point(0, 0)
        Me.VirtualMnu.Name = "VirtualMnu"
        Me.VirtualMnu.NavigationPages.AddRange(New Ascend.Windows.Forms.NavigationPanePage() {Me.NppRepositories, Me.NppComputer})
        Me.VirtualMnu.Size = New System.Drawing.Size(245, 647)
        Me.VirtualMnu.TabIndex = 0
        Me.VirtualMnu.VisibleButtonCount = 2
        '
        'NppComputer
        '
        Me.NppComputer.ActiveGradientHighColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.NppComputer.ActiveGradientLowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.NppComputer.AutoScroll = True
        Me.NppComputer.ButtonFont = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.NppComputer.ButtonForeColor = System.Drawing.SystemColors.ControlText
        Me.NppComputer.Controls.Add(Me.myDtView)
        Me.NppComputer.GradientHighColor = System.Drawing.SystemColors.ButtonHighlight
        Me.NppComputer.GradientLowColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.NppComputer.HighlightGradientHighColor = System.Drawing.Color.White
        Me.NppComputer.HighlightGradientLowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.NppComputer.Image = Nothing
        Me.NppComputer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NppComputer.ImageFooter = Nothing
        Me.NppComputer.ImageIndex = -1
        Me.NppComputer.ImageIndexFooter = -1
        Me.NppComputer.ImageKey = ""
        Me.NppComputer.ImageKeyFooter = ""
        Me.NppComputer.ImageList = Nothing
        Me.NppComputer.ImageListFooter = Nothing
        Me.NppComputer.Key = "MyComputer"
        Me.NppComputer.Location = New System.Drawing.Point(1, 27)
        Me.NppComputer.Name = "NppComputer"
        Me.NppComputer.Size = New System.Drawing.Size(243, 518)
        Me.NppComputer.TabIndex = 1
        Me.NppComputer.Text = "My Computer"
        Me.NppComputer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NppComputer.ToolTipText = Nothing
        '
        'myDtView
        '
        Me.myDtView.AllowDrop = True
        Me.myDtView.ChildListView = Me.lstvMyComputer
        Me.myDtView.CollapseRoot = False
        Me.myDtView.Cursor = System.Windows.Forms.Cursors.Default
        Me.myDtView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.myDtView.InitialDirectory = DirectoryTreeview.DirectoryTreeview.InitialDir.MyComputer
        Me.myDtView.InitialView = DirectoryTreeview.DirectoryTreeview.ViewType.LargeIcons
        Me.myDtView.Location = New System.Drawing.Point(0, 0)
        Me.myDtView.Name = "myDtView"
        Me.myDtView.Size = New System.Drawing.Size(243, 518)
        Me.myDtView.StatusLabel = Nothing
        Me.myDtView.TabIndex = 0
        '
        'lstvMyComputer
        '
        Me.lstvMyComputer.AllowColumnReorder = True
        Me.lstvMyComputer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstvMyComputer.ContextMenuStrip = Me.cmnuFileOptions
        Me.lstvMyComputer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstvMyComputer.FullRowSelect = True
        NameListViewGroup.Header = "Name"
        NameListViewGroup.Name = "Name"
        NameListViewGroup.Tag = "Name"
        SizeListViewGroup.Header = "Size"
        SizeListViewGroup.Name = "Size"
        SizeListViewGroup.Tag = "Size"
        TypeListViewGroup.Header = "Type"
        TypeListViewGroup.Name = "Type"
        TypeListViewGroup.Tag = "Type"
        ModifiedListViewGroup.Header = "Modified"
        ModifiedListViewGroup.Name = "Modified"
        ModifiedListViewGroup.Tag = "Modified"
        FullPathListViewGroup.Header = "FullPath"
        FullPathListViewGroup.Name = "FullPath"
        FullPathListViewGroup.Tag = "FullPath"
        Me.lstvMyComputer.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {NameListViewGroup, SizeListViewGroup, TypeListViewGroup, ModifiedListViewGroup, FullPathListViewGroup})
        Me.lstvMyComputer.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem13, ListViewItem14, ListViewItem15, ListViewItem16, ListViewItem6, ListViewItem7, ListViewItem8, ListViewItem9, ListViewItem10, ListViewItem11, ListViewItem12, ListViewItem17, ListViewItem18, ListViewItem19, ListViewItem20, ListViewItem21, ListViewItem22, ListViewItem23, ListViewItem24, ListViewItem25, ListViewItem26, ListViewItem27, ListViewItem28, ListViewItem29, ListViewItem30, ListViewItem31, ListViewItem32, ListViewItem33, ListViewItem34, ListViewItem35, ListViewItem36, ListViewItem37, ListViewItem38, ListViewItem39, ListViewItem40, ListViewItem41, ListViewItem42, ListViewItem43, ListViewItem44, ListViewItem45, ListViewItem46, ListViewItem47, ListViewItem48, ListViewItem49, ListViewItem50, ListViewItem51, ListViewItem52, ListViewItem53, ListViewItem54, ListViewItem55, ListViewItem56, ListViewItem57, ListViewItem58, ListViewItem59})
        Me.lstvMyComputer.Location = New System.Drawing.Point(0, 25)
        Me.lstvMyComputer.Name = "lstvMyComputer"
        Me.lstvMyComputer.Size = New System.Drawing.Size(763, 622)
        Me.lstvMyComputer.TabIndex = 0
        Me.lstvMyComputer.UseCompatibleStateImageBehavior = False
        Me.lstvMyComputer.View = System.Windows.Forms.View.Details
        '
        'cmnuFileOptions
        '
        Me.cmnuFileOptions.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddToTemporaryListToolStripMenuItem, Me.GoToTemporaryListToolStripMenuItem, Me.ClearTemporaryListToolStripMenuItem})
        Me.cmnuFileOptions.Name = "cmnuFileOptions"
        Me.cmnuFileOptions.Size = New System.Drawing.Size(194, 70)
        '
        'AddToTemporaryListToolStripMenuItem
        '
        Me.AddToTemporaryListToolStripMenuItem.Name = "AddToTemporaryListToolStripMenuItem"
        Me.AddToTemporaryListToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.AddToTemporaryListToolStripMenuItem.Text = "Add To Temporary List"
        '
        'GoToTemporaryListToolStripMenuItem
        '
        Me.GoToTemporaryListToolStripMenuItem.Name = "GoToTemporaryListToolStripMenuItem"
        Me.GoToTemporaryListToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.GoToTemporaryListToolStripMenuItem.Text = "Edit Temporary List"
        '
        'ClearTemporaryListToolStripMenuItem
        '
        Me.ClearTemporaryListToolStripMenuItem.Name = "ClearTemporaryListToolStripMenuItem"
        Me.ClearTemporaryListToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ClearTemporaryListToolStripMenuItem.Text = "Clear Temporary List"
        '
        'NppRepositories
        '
        Me.NppRepositories.ActiveGradientHighColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.NppRepositories.ActiveGradientLowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.NppRepositories.AutoScroll = True
        Me.NppRepositories.ButtonFont = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.NppRepositories.ButtonForeColor = System.Drawing.SystemColors.ControlText
        Me.NppRepositories.Controls.Add(Me.TreeViewRepository)
        Me.NppRepositories.GradientHighColor = System.Drawing.SystemColors.ButtonHighlight
        Me.NppRepositories.GradientLowColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.NppRepositories.HighlightGradientHighColor = System.Drawing.Color.White
        Me.NppRepositories.HighlightGradientLowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.NppRepositories.Image = Nothing
        Me.NppRepositories.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NppRepositories.ImageFooter = Nothing
        Me.NppRepositories.ImageIndex = -1
        Me.NppRepositories.ImageIndexFooter = -1
        Me.NppRepositories.ImageKey = ""
        Me.NppRepositories.ImageKeyFooter = ""
        Me.NppRepositories.ImageList = Nothing
        Me.NppRepositories.ImageListFooter = Nothing
        Me.NppRepositories.Key = "Repository"
        Me.NppRepositories.Location = New System.Drawing.Point(1, 27)
        Me.NppRepositories.Name = "NppRepositories"
        Me.NppRepositories.Size = New System.Drawing.Size(243, 518)
        Me.NppRepositories.TabIndex = 0
        Me.NppRepositories.Text = "Repositories"
        Me.NppRepositories.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NppRepositories.ToolTipText = Nothing
        '
        'TreeViewRepository
        '
        Me.TreeViewRepository.BackColor = System.Drawing.Color.White
        Me.TreeViewRepository.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeViewRepository.ImageIndex = 4
        Me.TreeViewRepository.ImageList = Me.TreeViewIcons
        Me.TreeViewRepository.Location = New System.Drawing.Point(0, 0)
        Me.TreeViewRepository.Name = "TreeViewRepository"
        Me.TreeViewRepository.SelectedImageIndex = 2
        Me.TreeViewRepository.Size = New System.Drawing.Size(243, 518)
        Me.TreeViewRepository.TabIndex = 0
        '
        'TreeViewIcons
        '
        Me.TreeViewIcons.ImageStream = CType(resources.GetObject("TreeViewIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.TreeViewIcons.TransparentColor = System.Drawing.Color.Empty
        Me.TreeViewIcons.Images.SetKeyName(0, "Blue Folder XP.ico")
        Me.TreeViewIcons.Images.SetKeyName(1, "Green Folder.ico")
        Me.TreeViewIcons.Images.SetKeyName(2, "Red Folder.ico")
        Me.TreeViewIcons.Images.SetKeyName(3, "File.ico")
        Me.TreeViewIcons.Images.SetKeyName(4, "My Fireworks Files XP2.ico")
        '
        'pnlMyComputer
        '
        Me.pnlMyComputer.Controls.Add(Me.lstvMyComputer)
        Me.pnlMyComputer.Controls.Add(Me.ThemeToolStrip1)
        Me.pnlMyComputer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMyComputer.Location = New System.Drawing.Point(245, 0)
        Me.pnlMyComputer.Name = "pnlMyComputer"
        Me.pnlMyComputer.Size = New System.Drawing.Size(763, 647)
        Me.pnlMyComputer.TabIndex = 1
        Me.pnlMyComputer.Visible = False
        '
        'ThemeToolStrip1
        '
        Me.ThemeToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ThemeToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator2, Me.ToolStripDropDownButton3, Me.ToolStripSeparator1, Me.ToolStripDropDownButton1})
        Me.ThemeToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ThemeToolStrip1.Name = "ThemeToolStrip1"
        Me.ThemeToolStrip1.Size = New System.Drawing.Size(763, 25)
        Me.ThemeToolStrip1.Style = "Vista"
        Me.ThemeToolStrip1.TabIndex = 1
        Me.ThemeToolStrip1.Text = "ThemeToolStrip1"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripDropDownButton3
        '
        Me.ToolStripDropDownButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddSelectFileToListToolStripMenuItem, Me.EditListToolStripMenuItem, Me.ClearListToolStripMenuItem})
        Me.ToolStripDropDownButton3.Image = My.Resources.Resources.window_list_16x16
        Me.ToolStripDropDownButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton3.Name = "ToolStripDropDownButton3"
        Me.ToolStripDropDownButton3.Size = New System.Drawing.Size(162, 22)
        Me.ToolStripDropDownButton3.Text = "Create Temporary File List"
        Me.ToolStripDropDownButton3.ToolTipText = "Crete File List to Add files to Repository"
        '
        'AddSelectFileToListToolStripMenuItem
        '
        Me.AddSelectFileToListToolStripMenuItem.Image = My.Resources.Resources.upload_server
        Me.AddSelectFileToListToolStripMenuItem.Name = "AddSelectFileToListToolStripMenuItem"
        Me.AddSelectFileToListToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.AddSelectFileToListToolStripMenuItem.Text = "Add Select File To Temporary List"
        '
        'EditListToolStripMenuItem
        '
        Me.EditListToolStripMenuItem.Image = My.Resources.Resources.open_repository
        Me.EditListToolStripMenuItem.Name = "EditListToolStripMenuItem"
        Me.EditListToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.EditListToolStripMenuItem.Text = "Edit Temporary List"
        '
        'ClearListToolStripMenuItem
        '
        Me.ClearListToolStripMenuItem.Image = My.Resources.Resources.icontexto_webdev_remove
        Me.ClearListToolStripMenuItem.Name = "ClearListToolStripMenuItem"
        Me.ClearListToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.ClearListToolStripMenuItem.Text = "Clear Temporary List"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.BackColor = System.Drawing.Color.Black
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DetailToolStripMenuItem, Me.ListToolStripMenuItem, Me.SmallIconsToolStripMenuItem, Me.LargeIconsToolStripMenuItem, Me.TitleToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = My.Resources.Resources.Windows_View_Icon_16x16
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(77, 22)
        Me.ToolStripDropDownButton1.Text = "File View"
        '
        'DetailToolStripMenuItem
        '
        Me.DetailToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DetailToolStripMenuItem.Name = "DetailToolStripMenuItem"
        Me.DetailToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.DetailToolStripMenuItem.Text = "Detail"
        '
        'ListToolStripMenuItem
        '
        Me.ListToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ListToolStripMenuItem.Name = "ListToolStripMenuItem"
        Me.ListToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.ListToolStripMenuItem.Text = "List"
        '
        'SmallIconsToolStripMenuItem
        '
        Me.SmallIconsToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SmallIconsToolStripMenuItem.Name = "SmallIconsToolStripMenuItem"
        Me.SmallIconsToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.SmallIconsToolStripMenuItem.Text = "Small Icons"
        '
        'LargeIconsToolStripMenuItem
        '
        Me.LargeIconsToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.LargeIconsToolStripMenuItem.Name = "LargeIconsToolStripMenuItem"
        Me.LargeIconsToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.LargeIconsToolStripMenuItem.Text = "Large Icons"
        '
        'TitleToolStripMenuItem
        '
        Me.TitleToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TitleToolStripMenuItem.Name = "TitleToolStripMenuItem"
        Me.TitleToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.TitleToolStripMenuItem.Text = "Tiles"
        Me.TitleToolStripMenuItem.Visible = False
        '
        'pnlRepository
        '
        Me.pnlRepository.Controls.Add(Me.dgDocuments)
        Me.pnlRepository.Controls.Add(Me.Panel1)
        Me.pnlRepository.Controls.Add(Me.GroupBox1)
        Me.pnlRepository.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlRepository.Location = New System.Drawing.Point(245, 0)
        Me.pnlRepository.Name = "pnlRepository"
        Me.pnlRepository.Size = New System.Drawing.Size(763, 647)
        Me.pnlRepository.TabIndex = 2
        '
        'dgDocuments
        '
        Me.dgDocuments.AllowUserToAddRows = False
        Me.dgDocuments.AllowUserToDeleteRows = False
        Me.dgDocuments.AutoGenerateColumns = False
        Me.dgDocuments.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgDocuments.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DOCIDDataGridViewTextBoxColumn, Me.DOCNAMEDataGridViewTextBoxColumn, Me.DOCCATTYPEDataGridViewTextBoxColumn, Me.DOCSUBCATTYPEDataGridViewTextBoxColumn, Me.DOCAUTHORDataGridViewTextBoxColumn, Me.DOCDATEDataGridViewTextBoxColumn, Me.DOCTYPEDataGridViewTextBoxColumn, Me.DOCVERSIONDataGridViewTextBoxColumn, Me.DOCSUBJECTDataGridViewTextBoxColumn, Me.DOCKEYWORDSDataGridViewTextBoxColumn})
        Me.dgDocuments.DataSource = Me.VDOCUMENTSBindingSource
        Me.dgDocuments.Dock = System.Windows.Forms.DockStyle.Top
        Me.dgDocuments.Location = New System.Drawing.Point(0, 40)
        Me.dgDocuments.MultiSelect = False
        Me.dgDocuments.Name = "dgDocuments"
        Me.dgDocuments.ReadOnly = True
        Me.dgDocuments.Size = New System.Drawing.Size(763, 272)
        Me.dgDocuments.TabIndex = 0
        '
        'DOCIDDataGridViewTextBoxColumn
        '
        Me.DOCIDDataGridViewTextBoxColumn.DataPropertyName = "DOC_ID"
        Me.DOCIDDataGridViewTextBoxColumn.HeaderText = "#"
        Me.DOCIDDataGridViewTextBoxColumn.Name = "DOCIDDataGridViewTextBoxColumn"
        Me.DOCIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.DOCIDDataGridViewTextBoxColumn.Width = 25
        '
        'DOCNAMEDataGridViewTextBoxColumn
        '
        Me.DOCNAMEDataGridViewTextBoxColumn.DataPropertyName = "DOC_NAME"
        Me.DOCNAMEDataGridViewTextBoxColumn.HeaderText = "Document Name"
        Me.DOCNAMEDataGridViewTextBoxColumn.Name = "DOCNAMEDataGridViewTextBoxColumn"
        Me.DOCNAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.DOCNAMEDataGridViewTextBoxColumn.Width = 200
        '
        'DOCCATTYPEDataGridViewTextBoxColumn
        '
        Me.DOCCATTYPEDataGridViewTextBoxColumn.DataPropertyName = "DOC_CAT_TYPE"
        Me.DOCCATTYPEDataGridViewTextBoxColumn.HeaderText = "Repository"
        Me.DOCCATTYPEDataGridViewTextBoxColumn.Name = "DOCCATTYPEDataGridViewTextBoxColumn"
        Me.DOCCATTYPEDataGridViewTextBoxColumn.ReadOnly = True
        Me.DOCCATTYPEDataGridViewTextBoxColumn.Width = 200
        '
        'DOCSUBCATTYPEDataGridViewTextBoxColumn
        '
        Me.DOCSUBCATTYPEDataGridViewTextBoxColumn.DataPropertyName = "DOC_SUB_CAT_TYPE"
        Me.DOCSUBCATTYPEDataGridViewTextBoxColumn.HeaderText = "Sub Repository"
        Me.DOCSUBCATTYPEDataGridViewTextBoxColumn.Name = "DOCSUBCATTYPEDataGridViewTextBoxColumn"
        Me.DOCSUBCATTYPEDataGridViewTextBoxColumn.ReadOnly = True
        Me.DOCSUBCATTYPEDataGridViewTextBoxColumn.Width = 200
        '
        'DOCAUTHORDataGridViewTextBoxColumn
        '
        Me.DOCAUTHORDataGridViewTextBoxColumn.DataPropertyName = "DOC_AUTHOR"
        Me.DOCAUTHORDataGridViewTextBoxColumn.HeaderText = "Author"
        Me.DOCAUTHORDataGridViewTextBoxColumn.Name = "DOCAUTHORDataGridViewTextBoxColumn"
        Me.DOCAUTHORDataGridViewTextBoxColumn.ReadOnly = True
        Me.DOCAUTHORDataGridViewTextBoxColumn.Width = 200
        '
        'DOCDATEDataGridViewTextBoxColumn
        '
        Me.DOCDATEDataGridViewTextBoxColumn.DataPropertyName = "DOC_DATE"
        Me.DOCDATEDataGridViewTextBoxColumn.HeaderText = "Modify Date"
        Me.DOCDATEDataGridViewTextBoxColumn.Name = "DOCDATEDataGridViewTextBoxColumn"
        Me.DOCDATEDataGridViewTextBoxColumn.ReadOnly = True
        Me.DOCDATEDataGridViewTextBoxColumn.Width = 200
        '
        'DOCTYPEDataGridViewTextBoxColumn
        '
        Me.DOCTYPEDataGridViewTextBoxColumn.DataPropertyName = "DOC_TYPE"
        Me.DOCTYPEDataGridViewTextBoxColumn.HeaderText = "Document Type"
        Me.DOCTYPEDataGridViewTextBoxColumn.Name = "DOCTYPEDataGridViewTextBoxColumn"
        Me.DOCTYPEDataGridViewTextBoxColumn.ReadOnly = True
        Me.DOCTYPEDataGridViewTextBoxColumn.Width = 200
        '
        'DOCVERSIONDataGridViewTextBoxColumn
        '
        Me.DOCVERSIONDataGridViewTextBoxColumn.DataPropertyName = "DOC_VERSION"
        Me.DOCVERSIONDataGridViewTextBoxColumn.HeaderText = "Version"
        Me.DOCVERSIONDataGridViewTextBoxColumn.Name = "DOCVERSIONDataGridViewTextBoxColumn"
        Me.DOCVERSIONDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DOCSUBJECTDataGridViewTextBoxColumn
        '
        Me.DOCSUBJECTDataGridViewTextBoxColumn.DataPropertyName = "DOC_SUBJECT"
        Me.DOCSUBJECTDataGridViewTextBoxColumn.HeaderText = "Document About"
        Me.DOCSUBJECTDataGridViewTextBoxColumn.Name = "DOCSUBJECTDataGridViewTextBoxColumn"
        Me.DOCSUBJECTDataGridViewTextBoxColumn.ReadOnly = True
        Me.DOCSUBJECTDataGridViewTextBoxColumn.Width = 200
        '
        'DOCKEYWORDSDataGridViewTextBoxColumn
        '
        Me.DOCKEYWORDSDataGridViewTextBoxColumn.DataPropertyName = "DOC_KEYWORDS"
        Me.DOCKEYWORDSDataGridViewTextBoxColumn.HeaderText = "Keywords"
        Me.DOCKEYWORDSDataGridViewTextBoxColumn.Name = "DOCKEYWORDSDataGridViewTextBoxColumn"
        Me.DOCKEYWORDSDataGridViewTextBoxColumn.ReadOnly = True
        Me.DOCKEYWORDSDataGridViewTextBoxColumn.Width = 300
        '
        'VDOCUMENTSBindingSource
        '
        Me.VDOCUMENTSBindingSource.DataMember = "V_DOCUMENTS"
        Me.VDOCUMENTSBindingSource.DataSource = Me.DsTempList
        '
        'DsTempList
        '
        Me.DsTempList.DataSetName = "DsTempList"
        Me.DsTempList.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnClearFilter)
        Me.Panel1.Controls.Add(Me.btnSearch)
        Me.Panel1.Controls.Add(Me.lblColumn)
        Me.Panel1.Controls.Add(Me.txtSearch)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(763, 40)
        Me.Panel1.TabIndex = 4
        '
        'btnClearFilter
        '
        Me.btnClearFilter.DropDown = Nothing
        Me.btnClearFilter.DropDownAlignment = BurtonSoftware.ThemeKit.ThemeButton.DropDownPosition.Right
        Me.btnClearFilter.Image = My.Resources.Resources.icontexto_webdev_reload
        Me.btnClearFilter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClearFilter.ImageIndex = 0
        Me.btnClearFilter.ImageList = Nothing
        Me.btnClearFilter.Location = New System.Drawing.Point(430, 3)
        Me.btnClearFilter.Name = "btnClearFilter"
        Me.btnClearFilter.Size = New System.Drawing.Size(87, 31)
        Me.btnClearFilter.Style = "Vista"
        Me.btnClearFilter.TabIndex = 6
        Me.btnClearFilter.Text = "Clear Filter"
        Me.btnClearFilter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnSearch
        '
        Me.btnSearch.DropDown = Nothing
        Me.btnSearch.DropDownAlignment = BurtonSoftware.ThemeKit.ThemeButton.DropDownPosition.Right
        Me.btnSearch.Image = My.Resources.Resources.icontexto_webdev_search
        Me.btnSearch.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSearch.ImageIndex = 0
        Me.btnSearch.ImageList = Nothing
        Me.btnSearch.Location = New System.Drawing.Point(357, 3)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(67, 31)
        Me.btnSearch.Style = "Vista"
        Me.btnSearch.TabIndex = 5
        Me.btnSearch.Text = "Search"
        Me.btnSearch.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblColumn
        '
        Me.lblColumn.AutoSize = True
        Me.lblColumn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColumn.ForeColor = System.Drawing.Color.Red
        Me.lblColumn.Location = New System.Drawing.Point(545, 13)
        Me.lblColumn.Name = "lblColumn"
        Me.lblColumn.Size = New System.Drawing.Size(154, 13)
        Me.lblColumn.TabIndex = 2
        Me.lblColumn.Text = "Select Column For Search"
        '
        'txtSearch
        '
        Me.txtSearch.ForeColor = System.Drawing.Color.DarkGray
        Me.txtSearch.Location = New System.Drawing.Point(110, 9)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(243, 20)
        Me.txtSearch.TabIndex = 1
        Me.txtSearch.Text = "Type Search Criteria"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(13, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(92, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Search Option:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btn_EditDocInf)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox8)
        Me.GroupBox1.Controls.Add(Me.TextBox7)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 318)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(745, 294)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Document General Information"
        '
        'btn_EditDocInf
        '
        Me.btn_EditDocInf.DropDown = Nothing
        Me.btn_EditDocInf.DropDownAlignment = BurtonSoftware.ThemeKit.ThemeButton.DropDownPosition.Right
        Me.btn_EditDocInf.Image = My.Resources.Resources.icontexto_webdev_ok1
        Me.btn_EditDocInf.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_EditDocInf.ImageIndex = 0
        Me.btn_EditDocInf.ImageList = Nothing
        Me.btn_EditDocInf.Location = New System.Drawing.Point(25, 232)
        Me.btn_EditDocInf.Name = "btn_EditDocInf"
        Me.btn_EditDocInf.Size = New System.Drawing.Size(94, 46)
        Me.btn_EditDocInf.Style = "Vista"
        Me.btn_EditDocInf.TabIndex = 23
        Me.btn_EditDocInf.Text = "Edit Information"
        Me.btn_EditDocInf.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.DGCOMMENTS)
        Me.GroupBox3.Location = New System.Drawing.Point(443, 146)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(299, 147)
        Me.GroupBox3.TabIndex = 22
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Document Comments"
        '
        'DGCOMMENTS
        '
        Me.DGCOMMENTS.AllowUserToAddRows = False
        Me.DGCOMMENTS.AllowUserToDeleteRows = False
        Me.DGCOMMENTS.AutoGenerateColumns = False
        Me.DGCOMMENTS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGCOMMENTS.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DGCOMMENTS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGCOMMENTS.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.COMMENT_ID, Me.COMMENTDATEDataGridViewTextBoxColumn, Me.COMMENTTITLEDataGridViewTextBoxColumn, Me.COMMENTDESCDataGridViewTextBoxColumn})
        Me.DGCOMMENTS.DataSource = Me.TBLDOCCOMMENTBindingSource
        Me.DGCOMMENTS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGCOMMENTS.EnableHeadersVisualStyles = False
        Me.DGCOMMENTS.Location = New System.Drawing.Point(3, 16)
        Me.DGCOMMENTS.Name = "DGCOMMENTS"
        Me.DGCOMMENTS.ReadOnly = True
        Me.DGCOMMENTS.RowHeadersVisible = False
        Me.DGCOMMENTS.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGCOMMENTS.Size = New System.Drawing.Size(293, 128)
        Me.DGCOMMENTS.TabIndex = 0
        '
        'COMMENT_ID
        '
        Me.COMMENT_ID.DataPropertyName = "COMMENT_ID"
        Me.COMMENT_ID.HeaderText = "#"
        Me.COMMENT_ID.Name = "COMMENT_ID"
        Me.COMMENT_ID.ReadOnly = True
        Me.COMMENT_ID.Visible = False
        '
        'COMMENTDATEDataGridViewTextBoxColumn
        '
        Me.COMMENTDATEDataGridViewTextBoxColumn.DataPropertyName = "COMMENT_DATE"
        Me.COMMENTDATEDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.COMMENTDATEDataGridViewTextBoxColumn.Name = "COMMENTDATEDataGridViewTextBoxColumn"
        Me.COMMENTDATEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'COMMENTTITLEDataGridViewTextBoxColumn
        '
        Me.COMMENTTITLEDataGridViewTextBoxColumn.DataPropertyName = "COMMENT_TITLE"
        Me.COMMENTTITLEDataGridViewTextBoxColumn.HeaderText = "Title"
        Me.COMMENTTITLEDataGridViewTextBoxColumn.Name = "COMMENTTITLEDataGridViewTextBoxColumn"
        Me.COMMENTTITLEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'COMMENTDESCDataGridViewTextBoxColumn
        '
        Me.COMMENTDESCDataGridViewTextBoxColumn.DataPropertyName = "COMMENT_DESC"
        Me.COMMENTDESCDataGridViewTextBoxColumn.HeaderText = "Comment"
        Me.COMMENTDESCDataGridViewTextBoxColumn.Name = "COMMENTDESCDataGridViewTextBoxColumn"
        Me.COMMENTDESCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TBLDOCCOMMENTBindingSource
        '
        Me.TBLDOCCOMMENTBindingSource.DataMember = "TBL_DOC_COMMENT"
        Me.TBLDOCCOMMENTBindingSource.DataSource = Me.DsTempList
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnDuplicate)
        Me.GroupBox2.Controls.Add(Me.btnCopy)
        Me.GroupBox2.Controls.Add(Me.ThemeButton3)
        Me.GroupBox2.Controls.Add(Me.btnViewDocument)
        Me.GroupBox2.Controls.Add(Me.btn_addComment)
        Me.GroupBox2.Controls.Add(Me.btn_editDoc)
        Me.GroupBox2.Location = New System.Drawing.Point(437, 17)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(305, 123)
        Me.GroupBox2.TabIndex = 21
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tools To Work"
        '
        'btnDuplicate
        '
        Me.btnDuplicate.DropDown = Nothing
        Me.btnDuplicate.DropDownAlignment = BurtonSoftware.ThemeKit.ThemeButton.DropDownPosition.Right
        Me.btnDuplicate.Image = My.Resources.Resources.icontexto_webdev_site_map
        Me.btnDuplicate.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDuplicate.ImageIndex = 0
        Me.btnDuplicate.ImageList = Nothing
        Me.btnDuplicate.Location = New System.Drawing.Point(7, 71)
        Me.btnDuplicate.Name = "btnDuplicate"
        Me.btnDuplicate.Size = New System.Drawing.Size(94, 46)
        Me.btnDuplicate.Style = "Vista"
        Me.btnDuplicate.TabIndex = 7
        Me.btnDuplicate.Text = "Duplicate"
        Me.btnDuplicate.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnCopy
        '
        Me.btnCopy.DropDown = Nothing
        Me.btnCopy.DropDownAlignment = BurtonSoftware.ThemeKit.ThemeButton.DropDownPosition.Right
        Me.btnCopy.Image = My.Resources.Resources.download_server
        Me.btnCopy.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCopy.ImageIndex = 0
        Me.btnCopy.ImageList = Nothing
        Me.btnCopy.Location = New System.Drawing.Point(206, 18)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(94, 46)
        Me.btnCopy.Style = "Vista"
        Me.btnCopy.TabIndex = 6
        Me.btnCopy.Text = "Create a Copy"
        Me.btnCopy.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ThemeButton3
        '
        Me.ThemeButton3.DropDown = Nothing
        Me.ThemeButton3.DropDownAlignment = BurtonSoftware.ThemeKit.ThemeButton.DropDownPosition.Right
        Me.ThemeButton3.Image = My.Resources.Resources.icontexto_webdev_cancel
        Me.ThemeButton3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ThemeButton3.ImageIndex = 0
        Me.ThemeButton3.ImageList = Nothing
        Me.ThemeButton3.Location = New System.Drawing.Point(106, 70)
        Me.ThemeButton3.Name = "ThemeButton3"
        Me.ThemeButton3.Size = New System.Drawing.Size(94, 46)
        Me.ThemeButton3.Style = "Vista"
        Me.ThemeButton3.TabIndex = 4
        Me.ThemeButton3.Text = "Delete"
        Me.ThemeButton3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnViewDocument
        '
        Me.btnViewDocument.DropDown = Nothing
        Me.btnViewDocument.DropDownAlignment = BurtonSoftware.ThemeKit.ThemeButton.DropDownPosition.Right
        Me.btnViewDocument.Image = My.Resources.Resources.icontexto_webdev_file
        Me.btnViewDocument.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnViewDocument.ImageIndex = 0
        Me.btnViewDocument.ImageList = Nothing
        Me.btnViewDocument.Location = New System.Drawing.Point(6, 18)
        Me.btnViewDocument.Name = "btnViewDocument"
        Me.btnViewDocument.Size = New System.Drawing.Size(94, 46)
        Me.btnViewDocument.Style = "Vista"
        Me.btnViewDocument.TabIndex = 2
        Me.btnViewDocument.Text = "View Document"
        Me.btnViewDocument.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btn_addComment
        '
        Me.btn_addComment.DropDown = Nothing
        Me.btn_addComment.DropDownAlignment = BurtonSoftware.ThemeKit.ThemeButton.DropDownPosition.Right
        Me.btn_addComment.Image = My.Resources.Resources.icontexto_webdev_chat
        Me.btn_addComment.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_addComment.ImageIndex = 0
        Me.btn_addComment.ImageList = Nothing
        Me.btn_addComment.Location = New System.Drawing.Point(206, 70)
        Me.btn_addComment.Name = "btn_addComment"
        Me.btn_addComment.Size = New System.Drawing.Size(94, 46)
        Me.btn_addComment.Style = "Vista"
        Me.btn_addComment.TabIndex = 1
        Me.btn_addComment.Text = "Add Comment"
        Me.btn_addComment.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btn_editDoc
        '
        Me.btn_editDoc.DropDown = Nothing
        Me.btn_editDoc.DropDownAlignment = BurtonSoftware.ThemeKit.ThemeButton.DropDownPosition.Right
        Me.btn_editDoc.Image = My.Resources.Resources.icontexto_webdev_config
        Me.btn_editDoc.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_editDoc.ImageIndex = 0
        Me.btn_editDoc.ImageList = Nothing
        Me.btn_editDoc.Location = New System.Drawing.Point(106, 18)
        Me.btn_editDoc.Name = "btn_editDoc"
        Me.btn_editDoc.Size = New System.Drawing.Size(94, 46)
        Me.btn_editDoc.Style = "Vista"
        Me.btn_editDoc.TabIndex = 0
        Me.btn_editDoc.Text = "Edit Document"
        Me.btn_editDoc.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.White
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VDOCUMENTSBindingSource, "DOC_CAT_TYPE", True))
        Me.TextBox8.Location = New System.Drawing.Point(167, 17)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(264, 20)
        Me.TextBox8.TabIndex = 20
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.White
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VDOCUMENTSBindingSource, "DOC_SUB_CAT_TYPE", True))
        Me.TextBox7.Location = New System.Drawing.Point(167, 43)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(264, 20)
        Me.TextBox7.TabIndex = 19
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.White
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VDOCUMENTSBindingSource, "DOC_DATE", True))
        Me.TextBox6.Location = New System.Drawing.Point(167, 69)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(205, 20)
        Me.TextBox6.TabIndex = 18
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VDOCUMENTSBindingSource, "DOC_KEYWORDS", True))
        Me.TextBox5.Location = New System.Drawing.Point(167, 196)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(264, 97)
        Me.TextBox5.TabIndex = 17
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VDOCUMENTSBindingSource, "DOC_SUBJECT", True))
        Me.TextBox4.Location = New System.Drawing.Point(167, 170)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(264, 20)
        Me.TextBox4.TabIndex = 16
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VDOCUMENTSBindingSource, "DOC_AUTHOR", True))
        Me.TextBox3.Location = New System.Drawing.Point(167, 145)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(264, 20)
        Me.TextBox3.TabIndex = 15
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VDOCUMENTSBindingSource, "DOC_NAME", True))
        Me.TextBox2.Location = New System.Drawing.Point(167, 120)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(264, 20)
        Me.TextBox2.TabIndex = 14
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VDOCUMENTSBindingSource, "DOC_VERSION", True))
        Me.TextBox1.Location = New System.Drawing.Point(167, 95)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 198)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Keywords"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 174)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Subject"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 147)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Author"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 123)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Document Name"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 95)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Document Version"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Last Modification Date"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(131, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Document Sub Repository"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Document Repository"
        '
        'cmsCheckin
        '
        Me.cmsCheckin.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadToRepositoryMenuItem, Me.CancelEditingMenuItem, Me.GetLastMenuItem})
        Me.cmsCheckin.Name = "cmsCheckin"
        Me.cmsCheckin.Size = New System.Drawing.Size(246, 70)
        '
        'LoadToRepositoryMenuItem
        '
        Me.LoadToRepositoryMenuItem.Name = "LoadToRepositoryMenuItem"
        Me.LoadToRepositoryMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.LoadToRepositoryMenuItem.Text = "Load To Repository"
        '
        'CancelEditingMenuItem
        '
        Me.CancelEditingMenuItem.Name = "CancelEditingMenuItem"
        Me.CancelEditingMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.CancelEditingMenuItem.Text = "Cancel Editing"
        '
        'GetLastMenuItem
        '
        Me.GetLastMenuItem.Name = "GetLastMenuItem"
        Me.GetLastMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.GetLastMenuItem.Text = "Get Last Version From Repository"
        '
        'TBLDOCCATBindingSource
        '
        Me.TBLDOCCATBindingSource.DataMember = "TBL_DOC_CAT"
        Me.TBLDOCCATBindingSource.DataSource = Me.DsTempList
        '
        'TBLDOCSUBCATBindingSource
        '
        Me.TBLDOCSUBCATBindingSource.DataMember = "TBL_DOC_SUB_CAT"
        Me.TBLDOCSUBCATBindingSource.DataSource = Me.DsTempList
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "TBL_DOC"
        Me.BindingSource1.DataSource = Me.DsTempList
        '
        'TbL_DOC_CATTableAdapter1
        '
        Me.TbL_DOC_CATTableAdapter1.ClearBeforeFill = True
        '
        'TbL_DOC_SUB_CATTableAdapter1
        '
        Me.TbL_DOC_SUB_CATTableAdapter1.ClearBeforeFill = True
        '
        'V_DOCUMENTSTableAdapter
        '
        Me.V_DOCUMENTSTableAdapter.ClearBeforeFill = True
        '
        'TBL_DOC_COMMENTTableAdapter
        '
        Me.TBL_DOC_COMMENTTableAdapter.ClearBeforeFill = True
        '
        'TbL_DOCTableAdapter1
        '
        Me.TbL_DOCTableAdapter1.ClearBeforeFill = True
        '
        'Documents
        '
        Me.ClientSize = New System.Drawing.Size(1008, 647)
        Me.Controls.Add(Me.pnlRepository)
        Me.Controls.Add(Me.pnlMyComputer)
        Me.Controls.Add(Me.VirtualMnu)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Documents"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Style = "Vista"
        Me.Tag = ""
        Me.Text = "Respositories & Windows Explorer"
        Me.Theme = resources.GetString("$this.Theme")
        Me.VirtualMnu.ResumeLayout(False)
        Me.NppComputer.ResumeLayout(False)
        Me.cmnuFileOptions.ResumeLayout(False)
        Me.NppRepositories.ResumeLayout(False)
        Me.pnlMyComputer.ResumeLayout(False)
        Me.pnlMyComputer.PerformLayout()
        Me.ThemeToolStrip1.ResumeLayout(False)
        Me.ThemeToolStrip1.PerformLayout()
        Me.pnlRepository.ResumeLayout(False)
        CType(Me.dgDocuments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VDOCUMENTSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTempList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.DGCOMMENTS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLDOCCOMMENTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.cmsCheckin.ResumeLayout(False)
        CType(Me.TBLDOCCATBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLDOCSUBCATBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    ''' <summary>
    ''' SearchDocuments treats text equal to this placeholder as no search at all, and ClearFilter
    ''' writes it back into txtSearch.
    ''' </summary>
    Private Const SearchHint As String = "Type Search Criteria"
    ''' <summary>
    ''' Shown in lblColumn while searchColumn is Nothing; ClearFilter restores it.
    ''' </summary>
    Private Const ColumnHint As String = "Select Column For Search"

    ''' <summary>The DataPropertyName of the column chosen for searching, Nothing until one is clicked.</summary>
    Private searchColumn As String
    ''' <summary>The checked-out document and the working file it was written to.</summary>
    Private checkedOutId As Integer
    ''' <summary>
    ''' Set by CheckOut and read by CheckIn and GetLastVersion, whose menu items are reached through
    ''' cmsCheckin, which CheckOut attaches to btn_editDoc.
    ''' </summary>
    Private workingFile As String

    Private Sub Documents_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadRepository()
    End Sub

    ''' <summary>Fills the repositories, their tree and the documents.</summary>
    Friend Sub LoadRepository()
        ' Categories and subcategories are filled first because the tree is built from these
        ' in-memory tables.
        TbL_DOC_CATTableAdapter1.Fill(DsTempList.TBL_DOC_CAT)
        TbL_DOC_SUB_CATTableAdapter1.Fill(DsTempList.TBL_DOC_SUB_CAT)
        ' Clearing lets a repeat call rebuild the tree instead of appending a second copy of every
        ' node.
        TreeViewRepository.Nodes.Clear()
        For Each category As DsTempList.TBL_DOC_CATRow In DsTempList.TBL_DOC_CAT
            ' The node key is the category ID as text and its image is 0 from TreeViewIcons; for
            ' example, ID 3 gives key "3".
            Dim node As TreeNode = TreeViewRepository.Nodes.Add(category.DOC_CAT_ID.ToString(), category.DOC_CAT_TYPE, 0)
            ' Select filters the already filled subcategory table by the parent's ID, for example
            ' "DOC_CAT_ID = 3"; a category with no subcategories stays a leaf.
            For Each subCategory As DsTempList.TBL_DOC_SUB_CATRow In DsTempList.TBL_DOC_SUB_CAT.Select("DOC_CAT_ID = " & category.DOC_CAT_ID)
                node.Nodes.Add(subCategory.DOC_SUB_CAT_ID.ToString(), subCategory.DOC_SUB_CAT_TYPE, 1)
            Next
        Next
        TreeViewRepository.ExpandAll()
        ' Documents are loaded last so the comments shown belong to the freshly filled current
        ' row.
        RefreshDocuments()
    End Sub

    ''' <summary>Reloads V_DOCUMENTS and the current document's comments, staying on the same row.</summary>
    Friend Sub RefreshDocuments()
        ' The position is an index, not a document ID, so it keeps the same row number across the
        ' refill; after an insert or delete above it, another document can end up at that index.
        Dim position As Integer = VDOCUMENTSBindingSource.Position
        V_DOCUMENTSTableAdapter.Fill(DsTempList.V_DOCUMENTS)
        VDOCUMENTSBindingSource.Position = position
        ShowComments()
    End Sub

    ''' <summary>
    ''' Keeps TBL_DOC_COMMENT in step with the current document; with no current row the table is
    ''' emptied, so the grid never shows another document's comments.
    ''' </summary>
    Friend Sub ShowComments()
        Dim document As DsTempList.V_DOCUMENTSRow = CurrentDocument()
        If document Is Nothing Then
            DsTempList.TBL_DOC_COMMENT.Clear()
        Else
            ' The adapter has ClearBeforeFill set, so this replaces the table's contents with the
            ' comments of this DOC_ID only.
            TBL_DOC_COMMENTTableAdapter.FillByCOMMENT_DOC_ID(DsTempList.TBL_DOC_COMMENT, document.DOC_ID)
        End If
    End Sub

    Friend Function CurrentDocument() As DsTempList.V_DOCUMENTSRow
        ' Position is -1 when the list is empty or the filter matches nothing; returning Nothing
        ' here is what HasDocument and ShowComments test.
        If VDOCUMENTSBindingSource.Position < 0 OrElse VDOCUMENTSBindingSource.Position >= VDOCUMENTSBindingSource.Count Then Return Nothing
        ' Current is a DataRowView because the binding source sits over a DataTable, and its Row
        ' is the typed V_DOCUMENTS row.
        Return CType(CType(VDOCUMENTSBindingSource.Current, DataRowView).Row, DsTempList.V_DOCUMENTSRow)
    End Function

    ''' <summary>The document's row of TBL_DOC as the repository now holds it.</summary>
    Private Function RepositoryDocument(ByVal id As Integer) As DsTempList.TBL_DOCRow
        ' Contents and edits come from TBL_DOC rather than the grid's V_DOCUMENTS row, so the row
        ' is fetched from the database before each use and reflects changes made since the last
        ' fill.
        TbL_DOCTableAdapter1.FillByDOC_ID(DsTempList.TBL_DOC, id)
        ' FindByDOC_ID looks up the primary key in the local table and gives Nothing when the
        ' document is no longer in the database.
        Return DsTempList.TBL_DOC.FindByDOC_ID(id)
    End Function

    ''' <summary>
    ''' Both panels fill the same area right of the menu, so exactly one is shown; pnlMyComputer
    ''' starts hidden to match the repositories page.
    ''' </summary>
    Private Sub VirtualMnu_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VirtualMnu.SelectedIndexChanged
        Dim computer As Boolean = VirtualMnu.SelectedNavigationPage Is NppComputer
        pnlMyComputer.Visible = computer
        pnlRepository.Visible = Not computer
    End Sub

#Region " Search "

    Private Sub dgDocuments_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgDocuments.Click, dgDocuments.CellContentClick
        ShowComments()
        ' Clicking a cell picks its column for searching, so the user chooses what to search by
        ' clicking in the grid.
        If dgDocuments.CurrentCell IsNot Nothing Then SelectSearchColumn(dgDocuments.CurrentCell.ColumnIndex)
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub DGCOMMENTS_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGCOMMENTS.CellContentClick

    End Sub

    Friend Sub SelectSearchColumn(ByVal columnIndex As Integer)
        ' DataPropertyName goes into the filter and HeaderText into the label; clicking under
        ' "Author" sets searchColumn to "DOC_AUTHOR".
        searchColumn = dgDocuments.Columns(columnIndex).DataPropertyName
        lblColumn.Text = dgDocuments.Columns(columnIndex).HeaderText
    End Sub

    ''' <summary>Shows the documents whose search column contains the typed text; False when there is no column or no text.</summary>
    Friend Function SearchDocuments() As Boolean
        ' Leaves the current filter in place when no column has been chosen, the text is blank, or
        ' it is still the placeholder.
        If searchColumn Is Nothing OrElse txtSearch.Text.Trim() = "" OrElse txtSearch.Text = SearchHint Then Return False
        ' In a LIKE pattern [, ], * and % are special, so each is wrapped in brackets to match
        ' literally, and quotes are doubled for the string literal; "50% O'Neil" becomes "50[%]
        ' O''Neil".
        Dim text As String = System.Text.RegularExpressions.Regex.Replace(txtSearch.Text.Trim(), "[\[\]*%]", "[$0]").Replace("'", "''")
        ' Mono keeps the position of the unfiltered list, so the first row is made current first.
        VDOCUMENTSBindingSource.MoveFirst()
        ' Converting to a string lets LIKE work on numeric and date columns, and % on both sides
        ' makes a contains match: text ann on DOC_AUTHOR gives "Convert([DOC_AUTHOR],
        ' 'System.String') LIKE '%ann%'".
        VDOCUMENTSBindingSource.Filter = "Convert([" & searchColumn & "], 'System.String') LIKE '%" & text & "%'"
        ' The filter can change or remove the current row, so its comments are reloaded.
        ShowComments()
        Return True
    End Function

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        If Not SearchDocuments() Then
            MessageBox.Show("Click a column of the documents and type what to search for.", "Virtual Desk", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Resets every part of the search, so the next search needs a new column click.
    ''' </summary>
    Friend Sub ClearFilter()
        VDOCUMENTSBindingSource.RemoveFilter()
        searchColumn = Nothing
        lblColumn.Text = ColumnHint
        txtSearch.Text = SearchHint
        txtSearch.ForeColor = Color.DarkGray
        ShowComments()
    End Sub

    Private Sub btnClearFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearFilter.Click
        ClearFilter()
    End Sub

#End Region

#Region " Documents "

    ''' <summary>Writes the document's DOC as DOC_NAME and DOC_EXT into the folder; returns the file.</summary>
    Friend Function WriteDocument(ByVal folder As String, ByVal document As DsTempList.TBL_DOCRow) As String
        ' CreateDirectory also creates missing parent folders and does nothing when the folder
        ' exists.
        Directory.CreateDirectory(folder)
        ' DOC_EXT is stored with its dot, as AddSelectedFilesToTemporaryList takes it from
        ' Path.GetExtension, so "cashflow" and ".pdf" give cashflow.pdf; a file of that name is
        ' overwritten.
        Dim file As String = Path.Combine(folder, document.DOC_NAME & document.DOC_EXT)
        IO.File.WriteAllBytes(file, document.DOC)
        Return file
    End Function

    ''' <summary>Opens the file with the program the system associates with it.</summary>
    Private Sub OpenFile(ByVal file As String)
        Try
            ' Starting a file path lets the shell open it with its associated program; any failure
            ' becomes a message instead of an exception.
            Process.Start(file)
        Catch ex As Exception
            MessageBox.Show("No program could open " & file & "." & vbNewLine & ex.Message, "Virtual Desk", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>False, after a message, when no document is selected.</summary>
    Private Function HasDocument() As Boolean
        If CurrentDocument() IsNot Nothing Then Return True
        MessageBox.Show("Select a document first.", "Virtual Desk", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Return False
    End Function

    Private Sub btnViewDocument_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewDocument.Click
        ' Viewing writes into a "View" folder separate from the "Work" folder of check-out, so it
        ' cannot overwrite a working file of the same name.
        If HasDocument() Then OpenFile(WriteDocument(Path.Combine(Path.GetTempPath(), "VirtualDesk", "View"), RepositoryDocument(CurrentDocument().DOC_ID)))
    End Sub

    ''' <summary>Checks the current document out into a working file; Nothing when it is already in use.</summary>
    Friend Function CheckOut() As String
        ' Expects a current document; btn_editDoc_Click calls it only after HasDocument.
        Dim row As DsTempList.TBL_DOCRow = RepositoryDocument(CurrentDocument().DOC_ID)
        ' DOC_INUSE acts as the database lock: null or False means free, and Nothing tells the
        ' caller another check-out holds it.
        If Not row.IsDOC_INUSENull() AndAlso row.DOC_INUSE Then Return Nothing
        row.DOC_INUSE = True
        ' The lock is saved before the file is written, so other clients see the document as in
        ' use.
        TbL_DOCTableAdapter1.Update(row)
        checkedOutId = row.DOC_ID
        workingFile = WriteDocument(Path.Combine(Path.GetTempPath(), "VirtualDesk", "Work"), row)
        ' The attached menu also serves as the flag btn_editDoc_Click tests to refuse a second
        ' check-out.
        btn_editDoc.DropDown = cmsCheckin
        RefreshDocuments()
        Return workingFile
    End Function

    Private Sub btn_editDoc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_editDoc.Click
        ' While a document is checked out the button only offers the check-in menu.
        If btn_editDoc.DropDown IsNot Nothing OrElse Not HasDocument() Then Return
        Dim file As String = CheckOut()
        If file Is Nothing Then
            MessageBox.Show("This document is in use. Try again when it has been loaded back to the repository.", "Virtual Desk", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            OpenFile(file)
        End If
    End Sub

    ''' <summary>Ends the check-out: with the working file as the new version, or leaving DOC as it was.</summary>
    Friend Sub CheckIn(ByVal keepChanges As Boolean)
        ' Uses checkedOutId rather than the grid's current row, so check-in reaches the
        ' checked-out document even after the selection has moved.
        Dim row As DsTempList.TBL_DOCRow = RepositoryDocument(checkedOutId)
        If keepChanges Then
            ' The saved working file becomes DOC; a document at version 3 goes to 4, dated now.
            row.DOC = IO.File.ReadAllBytes(workingFile)
            row.DOC_VERSION += 1
            row.DOC_DATE = Now
        End If
        ' The lock is released whether or not the changes are kept.
        row.DOC_INUSE = False
        TbL_DOCTableAdapter1.Update(row)
        ' Removing the menu lets the next click check a document out again.
        btn_editDoc.DropDown = Nothing
        RefreshDocuments()
    End Sub

    Private Sub LoadToRepositoryMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadToRepositoryMenuItem.Click
        CheckIn(True)
    End Sub

    Private Sub CancelEditingMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelEditingMenuItem.Click
        CheckIn(False)
    End Sub

    ''' <summary>Writes the repository's DOC over the working file.</summary>
    Friend Sub GetLastVersion()
        ' Replaces the working file with the stored content without touching the lock or the
        ' version.
        IO.File.WriteAllBytes(workingFile, RepositoryDocument(checkedOutId).DOC)
    End Sub

    Private Sub GetLastMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetLastMenuItem.Click
        GetLastVersion()
    End Sub

    ''' <summary>Deletes the current document with its comments.</summary>
    Friend Sub DeleteDocument()
        ' Comments are deleted before the document, so no comment row is left with this DOC_ID.
        Dim id As Integer = CurrentDocument().DOC_ID
        TBL_DOC_COMMENTTableAdapter.FillByCOMMENT_DOC_ID(DsTempList.TBL_DOC_COMMENT, id)
        ' Select() returns an array, so marking rows deleted does not disturb the loop.
        For Each comment As DataRow In DsTempList.TBL_DOC_COMMENT.Select()
            comment.Delete()
        Next
        TBL_DOC_COMMENTTableAdapter.Update(DsTempList.TBL_DOC_COMMENT)
        ' Delete only marks the fetched row; the Update below sends it to the database.
        RepositoryDocument(id).Delete()
        TbL_DOCTableAdapter1.Update(DsTempList.TBL_DOC)
        RefreshDocuments()
    End Sub

    Private Sub ThemeButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThemeButton3.Click
        If Not HasDocument() Then Return
        If MessageBox.Show("Delete " & CurrentDocument().DOC_NAME & " and its comments from the repository?", "Virtual Desk", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            DeleteDocument()
        End If
    End Sub

    ''' <summary>Adds a comment dated today to the current document; False when the title is empty.</summary>
    Friend Function AddComment(ByVal title As String, ByVal comment As String) As Boolean
        ' The title is trimmed and must not be empty; the comment text may be empty.
        If title.Trim() = "" Then Return False
        TBL_DOC_COMMENTTableAdapter.Insert(CurrentDocument().DOC_ID, title.Trim(), comment, Today)
        ShowComments()
        Return True
    End Function

    Private Sub btn_addComment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_addComment.Click
        If Not HasDocument() Then Return
        ' InputBox returns an empty string on Cancel, so cancelling the title prompt ends in the
        ' "needs a title" message after the second prompt.
        Dim title As String = InputBox("Title of the comment:", "Add Comment")
        Dim comment As String = InputBox("Comment:", "Add Comment")
        If Not AddComment(title, comment) Then
            MessageBox.Show("A comment needs a title.", "Virtual Desk", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        If Not HasDocument() Then Return
        Dim dialog As New SaveFileDialog With {.FileName = CurrentDocument().DOC_NAME & CurrentDocument().DOC_EXT}
        ' The bytes come from the V_DOCUMENTS row as last filled, not refetched from TBL_DOC as
        ' viewing and editing do.
        If dialog.ShowDialog() = DialogResult.OK Then IO.File.WriteAllBytes(dialog.FileName, CurrentDocument().DOC)
    End Sub

    ''' <summary>Adds a copy of the current document to the repository as a new document.</summary>
    Friend Sub DuplicateDocument()
        Dim row As DsTempList.TBL_DOCRow = RepositoryDocument(CurrentDocument().DOC_ID)
        ' A null DOC_TEXT is passed as Nothing because reading a null typed column throws.
        TbL_DOCTableAdapter1.Insert(row.DOC_CAT_ID, row.DOC_SUB_CAT_ID, row.DOC, row.DOC_TYPE, row.DOC_DATE, row.DOC_VERSION, row.DOC_NAME, row.DOC_EXT, row.DOC_AUTHOR, row.DOC_SUBJECT, row.DOC_KEYWORDS, If(row.IsDOC_TEXTNull(), Nothing, row.DOC_TEXT), False, Nothing)
        RefreshDocuments()
    End Sub

    Private Sub btnDuplicate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDuplicate.Click
        If HasDocument() Then DuplicateDocument()
    End Sub

    ''' <summary>The first call opens name, author, subject and keywords to editing; the next saves them and locks them.</summary>
    Friend Sub EditInformation()
        ' Repository, sub repository, date and version stay read-only; only these four fields can
        ' be edited.
        Dim boxes As TextBox() = {TextBox2, TextBox3, TextBox4, TextBox5}
        ' TextBox2's ReadOnly state is the mode: read-only means this click opens editing,
        ' otherwise it saves.
        If TextBox2.ReadOnly Then
            For Each box As TextBox In boxes
                box.ReadOnly = False
            Next
            btn_EditDocInf.Text = "Save Information"
            Return
        End If
        ' The box values go into a freshly fetched TBL_DOC row of whichever document is current at
        ' the saving click.
        Dim row As DsTempList.TBL_DOCRow = RepositoryDocument(CurrentDocument().DOC_ID)
        row.DOC_NAME = TextBox2.Text
        row.DOC_AUTHOR = TextBox3.Text
        row.DOC_SUBJECT = TextBox4.Text
        row.DOC_KEYWORDS = TextBox5.Text
        TbL_DOCTableAdapter1.Update(row)
        For Each box As TextBox In boxes
            box.ReadOnly = True
        Next
        btn_EditDocInf.Text = "Edit Information"
        ' Reloading V_DOCUMENTS makes the boxes show the stored values.
        RefreshDocuments()
    End Sub

    Private Sub btn_EditDocInf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_EditDocInf.Click
        If HasDocument() Then EditInformation()
    End Sub

#End Region

#Region " Temporary list "

    ''' <summary>Adds each file selected in lstvMyComputer to DsTempList.TempList.</summary>
    Friend Sub AddSelectedFilesToTemporaryList()
        For Each item As ListViewItem In lstvMyComputer.SelectedItems
            ' Sub-item 4 is the FullPath column; system folders have an empty path and directories
            ' fail File.Exists, so only existing files get through.
            Dim file As String = item.SubItems(4).Text
            If Not IO.File.Exists(file) Then Continue For
            Dim row As DsTempList.TempListRow = DsTempList.TempList.NewTempListRow()
            row.DOC_PATH = file
            ' Names are cut to 50 characters and extensions, dot included, to 5, so ".xlsx" fits
            ' whole.
            row.DOC_NAME = Strings.Left(Path.GetFileNameWithoutExtension(file), 50)
            row.DOC_EXT = Strings.Left(Path.GetExtension(file), 5)
            row.DOC_TYPE = Strings.Left(item.SubItems(2).Text, 50)
            row.DOC_DATE = IO.File.GetLastWriteTime(file)
            ' New rows start with category and subcategory 0 and version 1; nothing is saved to
            ' the database here, and a file selected twice is added twice.
            row.DOC_CAT_ID = 0
            row.DOC_SUB_CAT_ID = 0
            row.DOC_VERSION = 1
            DsTempList.TempList.AddTempListRow(row)
        Next
    End Sub

    Private Sub AddToTemporaryListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToTemporaryListToolStripMenuItem.Click
        AddSelectedFilesToTemporaryList()
    End Sub

    Private Sub GoToTemporaryListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoToTemporaryListToolStripMenuItem.Click
        ' The dialog receives this form's DsTempList, so it works on the same TempList rows;
        ' documents are reloaded only when it returns OK.
        Dim dialog As New FrmTemporaryList(DsTempList)
        If dialog.ShowDialog() = DialogResult.OK Then RefreshDocuments()
    End Sub

#End Region

End Class
