Namespace DsTempListTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class TBL_DOC_SUB_CATTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "TBL_DOC_SUB_CAT"
            tableMapping.ColumnMappings.Add("DOC_SUB_CAT_ID", "DOC_SUB_CAT_ID")
            tableMapping.ColumnMappings.Add("DOC_CAT_ID", "DOC_CAT_ID")
            tableMapping.ColumnMappings.Add("DOC_SUB_CAT_TYPE", "DOC_SUB_CAT_TYPE")
            tableMapping.ColumnMappings.Add("DOC_SUB_CAT_DESC", "DOC_SUB_CAT_DESC")
            tableMapping.ColumnMappings.Add("DOC_SUB_CAT_ACTIVE", "DOC_SUB_CAT_ACTIVE")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.SelectCommand.Connection = New Global.System.Data.SqlClient.SqlConnection(Global.VirtualDesk.My.MySettings.Default.db_VirtualDeskConnectionString)
            Me._adapter.SelectCommand.CommandText = "SELECT DOC_SUB_CAT_ID, DOC_CAT_ID, DOC_SUB_CAT_TYPE, DOC_SUB_CAT_DESC, DOC_SUB_C"& _ 
                "AT_ACTIVE FROM dbo.TBL_DOC_SUB_CAT"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsTempList.TBL_DOC_SUB_CATDataTable) As Integer
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
