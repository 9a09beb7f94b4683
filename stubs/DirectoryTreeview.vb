' Stand-in for the DirectoryTreeview control library, which can't be had here. A TreeView of this
' machine's folders (the file system roots and the home folder) that fills ChildListView with the
' selected folder's folders and files. Only the members Virtual Desk sets.
Imports System.IO

Namespace DirectoryTreeview

    Public Class DirectoryTreeview
        Inherits TreeView

        Public Enum InitialDir
            MyComputer
        End Enum

        ''' <summary>Numbered as System.Windows.Forms.View.</summary>
        Public Enum ViewType
            LargeIcons = 0
            Details = 1
            SmallIcons = 2
            List = 3
            Tile = 4
        End Enum

        Private Const Placeholder As String = "..."
        Private _initialDirectory As InitialDir

        Public Property ChildListView As ListView
        Public Property CollapseRoot As Boolean
        Public Property InitialView As ViewType
        Public Property StatusLabel As ToolStripStatusLabel

        Public Property InitialDirectory As InitialDir
            Get
                Return _initialDirectory
            End Get
            Set(ByVal value As InitialDir)
                _initialDirectory = value
                Nodes.Clear()
                Dim roots As New List(Of String)(Directory.GetLogicalDrives())
                roots.Add(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile))
                For Each root As String In roots
                    Dim node As TreeNode = FolderNode(root, root)
                    Nodes.Add(node)
                    If Not CollapseRoot Then node.Expand()
                Next
            End Set
        End Property

        Private Function FolderNode(ByVal text As String, ByVal path As String) As TreeNode
            Dim node As New TreeNode(text) With {.Tag = path}
            node.Nodes.Add(Placeholder)
            Return node
        End Function

        Protected Overrides Sub OnBeforeExpand(ByVal e As TreeViewCancelEventArgs)
            MyBase.OnBeforeExpand(e)
            If e.Node.Nodes.Count = 1 AndAlso e.Node.Nodes(0).Text = Placeholder AndAlso e.Node.Nodes(0).Tag Is Nothing Then
                e.Node.Nodes.Clear()
                Try
                    For Each folder As String In Directory.GetDirectories(CStr(e.Node.Tag))
                        e.Node.Nodes.Add(FolderNode(Path.GetFileName(folder), folder))
                    Next
                Catch ex As UnauthorizedAccessException
                End Try
            End If
        End Sub

        Protected Overrides Sub OnAfterSelect(ByVal e As TreeViewEventArgs)
            MyBase.OnAfterSelect(e)
            If ChildListView Is Nothing OrElse e.Node.Tag Is Nothing Then Return
            Dim folder As New DirectoryInfo(CStr(e.Node.Tag))
            ChildListView.BeginUpdate()
            ChildListView.Items.Clear()
            ChildListView.Groups.Clear()
            If ChildListView.Columns.Count = 0 Then
                For Each header As String In New String() {"Name", "Size", "Type", "Modified", "FullPath"}
                    ChildListView.Columns.Add(header, 150)
                Next
            End If
            ChildListView.View = CType(InitialView, View)
            Try
                For Each entry As FileSystemInfo In folder.GetFileSystemInfos()
                    Dim file As FileInfo = TryCast(entry, FileInfo)
                    Dim size As String = If(file Is Nothing, "", Math.Ceiling(file.Length / 1024).ToString("#,0") & " KB")
                    Dim type As String = If(file Is Nothing, "File Folder", (entry.Extension.TrimStart("."c).ToUpper() & " File").Trim())
                    ChildListView.Items.Add(New ListViewItem(New String() {entry.Name, size, type, entry.LastWriteTime.ToString(), entry.FullName}))
                Next
            Catch ex As UnauthorizedAccessException
            End Try
            ChildListView.EndUpdate()
            If StatusLabel IsNot Nothing Then StatusLabel.Text = ChildListView.Items.Count & " items"
        End Sub
    End Class

End Namespace
