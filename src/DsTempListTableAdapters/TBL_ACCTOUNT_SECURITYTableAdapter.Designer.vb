Namespace DsTempListTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class TBL_ACCTOUNT_SECURITYTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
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
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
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
            tableMapping.DataSetTable = "TBL_ACCTOUNT_SECURITY"
            tableMapping.ColumnMappings.Add("ACC_PER_ID", "ACC_PER_ID")
            tableMapping.ColumnMappings.Add("ACCT_ID", "ACCT_ID")
            tableMapping.ColumnMappings.Add("ACCT_LOAD", "ACCT_LOAD")
            tableMapping.ColumnMappings.Add("ACCT_REANONLY", "ACCT_REANONLY")
            tableMapping.ColumnMappings.Add("ACCT_DELETE", "ACCT_DELETE")
            tableMapping.ColumnMappings.Add("ACCT_COMMENT", "ACCT_COMMENT")
            tableMapping.ColumnMappings.Add("ACCT_VERSION", "ACCT_VERSION")
            tableMapping.ColumnMappings.Add("ACCT_CREATECOPY", "ACCT_CREATECOPY")
            tableMapping.ColumnMappings.Add("ACCT_DUPLICATE", "ACCT_DUPLICATE")
            tableMapping.ColumnMappings.Add("ACCT_DOC_SUB_CAT_ID", "ACCT_DOC_SUB_CAT_ID")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[TBL_ACCTOUNT_SECURITY] WHERE (([ACC_PER_ID] = @Original_ACC_PE"& _ 
                "R_ID) AND ([ACCT_ID] = @Original_ACCT_ID) AND ([ACCT_LOAD] = @Original_ACCT_LOA"& _ 
                "D) AND ([ACCT_REANONLY] = @Original_ACCT_REANONLY) AND ([ACCT_DELETE] = @Origina"& _ 
                "l_ACCT_DELETE) AND ([ACCT_COMMENT] = @Original_ACCT_COMMENT) AND ([ACCT_VERSION]"& _ 
                " = @Original_ACCT_VERSION) AND ([ACCT_CREATECOPY] = @Original_ACCT_CREATECOPY) A"& _ 
                "ND ([ACCT_DUPLICATE] = @Original_ACCT_DUPLICATE) AND ([ACCT_DOC_SUB_CAT_ID] = @O"& _ 
                "riginal_ACCT_DOC_SUB_CAT_ID))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ACC_PER_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACC_PER_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ACCT_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ACCT_LOAD", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_LOAD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ACCT_REANONLY", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_REANONLY", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ACCT_DELETE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_DELETE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ACCT_COMMENT", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_COMMENT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ACCT_VERSION", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_VERSION", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ACCT_CREATECOPY", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_CREATECOPY", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ACCT_DUPLICATE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_DUPLICATE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ACCT_DOC_SUB_CAT_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_DOC_SUB_CAT_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[TBL_ACCTOUNT_SECURITY] ([ACCT_ID], [ACCT_LOAD], [ACCT_REANONLY"& _ 
                "], [ACCT_DELETE], [ACCT_COMMENT], [ACCT_VERSION], [ACCT_CREATECOPY], [ACCT_DUPLIC"& _ 
                "ATE], [ACCT_DOC_SUB_CAT_ID]) VALUES (@ACCT_ID, @ACCT_LOAD, @ACCT_REANONLY, @ACCT"& _ 
                "_DELETE, @ACCT_COMMENT, @ACCT_VERSION, @ACCT_CREATECOPY, @ACCT_DUPLICATE, @ACCT_"& _ 
                "DOC_SUB_CAT_ID);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ACC_PER_ID, ACCT_ID, ACCT_LOAD, ACCT_REANONLY, ACC"& _ 
                "T_DELETE, ACCT_COMMENT, ACCT_VERSION, ACCT_CREATECOPY, ACCT_DUPLICATE, ACCT_DOC_"& _ 
                "SUB_CAT_ID FROM TBL_ACCTOUNT_SECURITY WHERE (ACC_PER_ID = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACCT_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACCT_LOAD", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_LOAD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACCT_REANONLY", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_REANONLY", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACCT_DELETE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_DELETE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACCT_COMMENT", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_COMMENT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACCT_VERSION", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_VERSION", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACCT_CREATECOPY", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_CREATECOPY", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACCT_DUPLICATE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_DUPLICATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACCT_DOC_SUB_CAT_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_DOC_SUB_CAT_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[TBL_ACCTOUNT_SECURITY] SET [ACCT_ID] = @ACCT_ID, [ACCT_LOAD] = @ACC"& _ 
                "T_LOAD, [ACCT_REANONLY] = @ACCT_REANONLY, [ACCT_DELETE] = @ACCT_DELETE, [ACCT_CO"& _ 
                "MMENT] = @ACCT_COMMENT, [ACCT_VERSION] = @ACCT_VERSION, [ACCT_CREATECOPY] = @ACC"& _ 
                "T_CREATECOPY, [ACCT_DUPLICATE] = @ACCT_DUPLICATE, [ACCT_DOC_SUB_CAT_ID] = @ACCT_"& _ 
                "DOC_SUB_CAT_ID WHERE (([ACC_PER_ID] = @Original_ACC_PER_ID) AND ([ACCT_ID] = @Or"& _ 
                "iginal_ACCT_ID) AND ([ACCT_LOAD] = @Original_ACCT_LOAD) AND ([ACCT_REANONLY] = @"& _ 
                "Original_ACCT_REANONLY) AND ([ACCT_DELETE] = @Original_ACCT_DELETE) AND ([ACCT_C"& _ 
                "OMMENT] = @Original_ACCT_COMMENT) AND ([ACCT_VERSION] = @Original_ACCT_VERSION) "& _ 
                "AND ([ACCT_CREATECOPY] = @Original_ACCT_CREATECOPY) AND ([ACCT_DUPLICATE] = @Ori"& _ 
                "ginal_ACCT_DUPLICATE) AND ([ACCT_DOC_SUB_CAT_ID] = @Original_ACCT_DOC_SUB_CAT_ID"& _ 
                "));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ACC_PER_ID, ACCT_ID, ACCT_LOAD, ACCT_REANONLY, ACCT_DELETE,"& _ 
                " ACCT_COMMENT, ACCT_VERSION, ACCT_CREATECOPY, ACCT_DUPLICATE, ACCT_DOC_SUB_CAT_I"& _ 
                "D FROM TBL_ACCTOUNT_SECURITY WHERE (ACC_PER_ID = @ACC_PER_ID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACCT_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACCT_LOAD", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_LOAD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACCT_REANONLY", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_REANONLY", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACCT_DELETE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_DELETE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACCT_COMMENT", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_COMMENT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACCT_VERSION", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_VERSION", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACCT_CREATECOPY", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_CREATECOPY", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACCT_DUPLICATE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_DUPLICATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACCT_DOC_SUB_CAT_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_DOC_SUB_CAT_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ACC_PER_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACC_PER_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ACCT_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ACCT_LOAD", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_LOAD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ACCT_REANONLY", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_REANONLY", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ACCT_DELETE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_DELETE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ACCT_COMMENT", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_COMMENT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ACCT_VERSION", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_VERSION", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ACCT_CREATECOPY", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_CREATECOPY", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ACCT_DUPLICATE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_DUPLICATE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ACCT_DOC_SUB_CAT_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_DOC_SUB_CAT_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACC_PER_ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ACC_PER_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = Global.VirtualDesk.My.MySettings.Default.db_VirtualDeskConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(3) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ACC_PER_ID, ACCT_ID, ACCT_LOAD, ACCT_REANONLY, ACCT_DELETE, ACCT_COMMENT,"& _ 
                " ACCT_VERSION, ACCT_CREATECOPY, ACCT_DUPLICATE, ACCT_DOC_SUB_CAT_ID FROM dbo.TBL"& _ 
                "_ACCTOUNT_SECURITY"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT ACC_PER_ID, ACCT_ID, ACCT_LOAD, ACCT_REANONLY, ACCT_DELETE, ACCT_COMMENT, "& _ 
                "ACCT_VERSION, ACCT_CREATECOPY, ACCT_DUPLICATE, ACCT_DOC_SUB_CAT_ID FROM dbo.TBL_"& _ 
                "ACCTOUNT_SECURITY WHERE ACC_PER_ID=@ACC_PER_ID"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACC_PER_ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ACC_PER_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT ACC_PER_ID, ACCT_ID, ACCT_LOAD, ACCT_REANONLY, ACCT_DELETE, ACCT_COMMENT, "& _ 
                "ACCT_VERSION, ACCT_CREATECOPY, ACCT_DUPLICATE, ACCT_DOC_SUB_CAT_ID FROM dbo.TBL_"& _ 
                "ACCTOUNT_SECURITY WHERE ACCT_ID = @ACCT_ID AND  ACCT_DOC_SUB_CAT_ID = @ACCT_DOC"& _ 
                "_SUB_CAT_ID"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACCT_ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACCT_DOC_SUB_CAT_ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_DOC_SUB_CAT_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT ACC_PER_ID, ACCT_ID, ACCT_LOAD, ACCT_REANONLY, ACCT_DELETE, ACCT_COMMENT, "& _ 
                "ACCT_VERSION, ACCT_CREATECOPY, ACCT_DUPLICATE, ACCT_DOC_SUB_CAT_ID FROM dbo.TBL_"& _ 
                "ACCTOUNT_SECURITY WHERE ACCT_ID = @ACCT_ID"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACCT_ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ACCT_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsTempList.TBL_ACCTOUNT_SECURITYDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DsTempList.TBL_ACCTOUNT_SECURITYDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsTempList.TBL_ACCTOUNT_SECURITYDataTable = New DsTempList.TBL_ACCTOUNT_SECURITYDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByACC_PER_ID(ByVal dataTable As DsTempList.TBL_ACCTOUNT_SECURITYDataTable, ByVal ACC_PER_ID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ACC_PER_ID,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByACC_PER_ID(ByVal ACC_PER_ID As Integer) As DsTempList.TBL_ACCTOUNT_SECURITYDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ACC_PER_ID,Integer)
            Dim dataTable As DsTempList.TBL_ACCTOUNT_SECURITYDataTable = New DsTempList.TBL_ACCTOUNT_SECURITYDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByACCT_DOC_SUB_CAT_ID(ByVal dataTable As DsTempList.TBL_ACCTOUNT_SECURITYDataTable, ByVal ACCT_ID As Integer, ByVal ACCT_DOC_SUB_CAT_ID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ACCT_ID,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(ACCT_DOC_SUB_CAT_ID,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByACCT_DOC_SUB_CAT_ID(ByVal ACCT_ID As Integer, ByVal ACCT_DOC_SUB_CAT_ID As Integer) As DsTempList.TBL_ACCTOUNT_SECURITYDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ACCT_ID,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(ACCT_DOC_SUB_CAT_ID,Integer)
            Dim dataTable As DsTempList.TBL_ACCTOUNT_SECURITYDataTable = New DsTempList.TBL_ACCTOUNT_SECURITYDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByACCT_ID(ByVal dataTable As DsTempList.TBL_ACCTOUNT_SECURITYDataTable, ByVal ACCT_ID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ACCT_ID,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByACCT_ID(ByVal ACCT_ID As Integer) As DsTempList.TBL_ACCTOUNT_SECURITYDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ACCT_ID,Integer)
            Dim dataTable As DsTempList.TBL_ACCTOUNT_SECURITYDataTable = New DsTempList.TBL_ACCTOUNT_SECURITYDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsTempList.TBL_ACCTOUNT_SECURITYDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsTempList) As Integer
            Return Me.Adapter.Update(dataSet, "TBL_ACCTOUNT_SECURITY")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_ACC_PER_ID As Integer, ByVal Original_ACCT_ID As Integer, ByVal Original_ACCT_LOAD As Boolean, ByVal Original_ACCT_REANONLY As Boolean, ByVal Original_ACCT_DELETE As Boolean, ByVal Original_ACCT_COMMENT As Boolean, ByVal Original_ACCT_VERSION As Boolean, ByVal Original_ACCT_CREATECOPY As Boolean, ByVal Original_ACCT_DUPLICATE As Boolean, ByVal Original_ACCT_DOC_SUB_CAT_ID As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ACC_PER_ID,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_ACCT_ID,Integer)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_ACCT_LOAD,Boolean)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_ACCT_REANONLY,Boolean)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_ACCT_DELETE,Boolean)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_ACCT_COMMENT,Boolean)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_ACCT_VERSION,Boolean)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_ACCT_CREATECOPY,Boolean)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_ACCT_DUPLICATE,Boolean)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_ACCT_DOC_SUB_CAT_ID,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ACCT_ID As Integer, ByVal ACCT_LOAD As Boolean, ByVal ACCT_REANONLY As Boolean, ByVal ACCT_DELETE As Boolean, ByVal ACCT_COMMENT As Boolean, ByVal ACCT_VERSION As Boolean, ByVal ACCT_CREATECOPY As Boolean, ByVal ACCT_DUPLICATE As Boolean, ByVal ACCT_DOC_SUB_CAT_ID As Integer) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ACCT_ID,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(ACCT_LOAD,Boolean)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(ACCT_REANONLY,Boolean)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(ACCT_DELETE,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(ACCT_COMMENT,Boolean)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(ACCT_VERSION,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(ACCT_CREATECOPY,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(ACCT_DUPLICATE,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(ACCT_DOC_SUB_CAT_ID,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ACCT_ID As Integer, ByVal ACCT_LOAD As Boolean, ByVal ACCT_REANONLY As Boolean, ByVal ACCT_DELETE As Boolean, ByVal ACCT_COMMENT As Boolean, ByVal ACCT_VERSION As Boolean, ByVal ACCT_CREATECOPY As Boolean, ByVal ACCT_DUPLICATE As Boolean, ByVal ACCT_DOC_SUB_CAT_ID As Integer, ByVal Original_ACC_PER_ID As Integer, ByVal Original_ACCT_ID As Integer, ByVal Original_ACCT_LOAD As Boolean, ByVal Original_ACCT_REANONLY As Boolean, ByVal Original_ACCT_DELETE As Boolean, ByVal Original_ACCT_COMMENT As Boolean, ByVal Original_ACCT_VERSION As Boolean, ByVal Original_ACCT_CREATECOPY As Boolean, ByVal Original_ACCT_DUPLICATE As Boolean, ByVal Original_ACCT_DOC_SUB_CAT_ID As Integer, ByVal ACC_PER_ID As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ACCT_ID,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ACCT_LOAD,Boolean)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ACCT_REANONLY,Boolean)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ACCT_DELETE,Boolean)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ACCT_COMMENT,Boolean)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ACCT_VERSION,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ACCT_CREATECOPY,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ACCT_DUPLICATE,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ACCT_DOC_SUB_CAT_ID,Integer)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_ACC_PER_ID,Integer)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_ACCT_ID,Integer)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_ACCT_LOAD,Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_ACCT_REANONLY,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_ACCT_DELETE,Boolean)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_ACCT_COMMENT,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_ACCT_VERSION,Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_ACCT_CREATECOPY,Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_ACCT_DUPLICATE,Boolean)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_ACCT_DOC_SUB_CAT_ID,Integer)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(ACC_PER_ID,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
