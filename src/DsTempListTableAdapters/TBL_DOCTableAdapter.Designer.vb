Namespace DsTempListTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class TBL_DOCTableAdapter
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
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "TBL_DOC"
            tableMapping.ColumnMappings.Add("DOC_ID", "DOC_ID")
            tableMapping.ColumnMappings.Add("DOC_CAT_ID", "DOC_CAT_ID")
            tableMapping.ColumnMappings.Add("DOC_SUB_CAT_ID", "DOC_SUB_CAT_ID")
            tableMapping.ColumnMappings.Add("DOC", "DOC")
            tableMapping.ColumnMappings.Add("DOC_TYPE", "DOC_TYPE")
            tableMapping.ColumnMappings.Add("DOC_DATE", "DOC_DATE")
            tableMapping.ColumnMappings.Add("DOC_VERSION", "DOC_VERSION")
            tableMapping.ColumnMappings.Add("DOC_NAME", "DOC_NAME")
            tableMapping.ColumnMappings.Add("DOC_EXT", "DOC_EXT")
            tableMapping.ColumnMappings.Add("DOC_AUTHOR", "DOC_AUTHOR")
            tableMapping.ColumnMappings.Add("DOC_SUBJECT", "DOC_SUBJECT")
            tableMapping.ColumnMappings.Add("DOC_KEYWORDS", "DOC_KEYWORDS")
            tableMapping.ColumnMappings.Add("DOC_TEXT", "DOC_TEXT")
            tableMapping.ColumnMappings.Add("DOC_INUSE", "DOC_INUSE")
            tableMapping.ColumnMappings.Add("DOC_USERID", "DOC_USERID")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [TBL_DOC] WHERE (([DOC_ID] = @Original_DOC_ID) AND ([DOC_CAT_ID] = @O"& _ 
                "riginal_DOC_CAT_ID) AND ([DOC_SUB_CAT_ID] = @Original_DOC_SUB_CAT_ID) AND ([DOC_"& _ 
                "TYPE] = @Original_DOC_TYPE) AND ([DOC_DATE] = @Original_DOC_DATE) AND ([DOC_VERSI"& _ 
                "ON] = @Original_DOC_VERSION) AND ([DOC_NAME] = @Original_DOC_NAME) AND ([DOC_EXT"& _ 
                "] = @Original_DOC_EXT) AND ([DOC_AUTHOR] = @Original_DOC_AUTHOR) AND ([DOC_SUBJEC"& _ 
                "T] = @Original_DOC_SUBJECT) AND ([DOC_KEYWORDS] = @Original_DOC_KEYWORDS) AND ((@"& _ 
                "IsNull_DOC_INUSE = 1 AND [DOC_INUSE] IS NULL) OR ([DOC_INUSE] = @Original_DOC_INU"& _ 
                "SE)) AND ((@IsNull_DOC_USERID = 1 AND [DOC_USERID] IS NULL) OR ([DOC_USERID] = @O"& _ 
                "riginal_DOC_USERID)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DOC_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DOC_CAT_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_CAT_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DOC_SUB_CAT_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_SUB_CAT_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DOC_TYPE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_TYPE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DOC_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_DATE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DOC_VERSION", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "DOC_VERSION", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DOC_NAME", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_NAME", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DOC_EXT", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_EXT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DOC_AUTHOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_AUTHOR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DOC_SUBJECT", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_SUBJECT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DOC_KEYWORDS", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_KEYWORDS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DOC_INUSE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_INUSE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DOC_INUSE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_INUSE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DOC_USERID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_USERID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DOC_USERID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_USERID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [TBL_DOC] ([DOC_CAT_ID], [DOC_SUB_CAT_ID], [DOC], [DOC_TYPE], [DOC_DAT"& _ 
                "E], [DOC_VERSION], [DOC_NAME], [DOC_EXT], [DOC_AUTHOR], [DOC_SUBJECT], [DOC_KEYWO"& _ 
                "RDS], [DOC_TEXT], [DOC_INUSE], [DOC_USERID]) VALUES (@DOC_CAT_ID, @DOC_SUB_CAT_ID"& _ 
                ", @DOC, @DOC_TYPE, @DOC_DATE, @DOC_VERSION, @DOC_NAME, @DOC_EXT, @DOC_AUTHOR, @DO"& _ 
                "C_SUBJECT, @DOC_KEYWORDS, @DOC_TEXT, @DOC_INUSE, @DOC_USERID);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT "& _ 
                "DOC_ID, DOC_CAT_ID, DOC_SUB_CAT_ID, DOC, DOC_TYPE, DOC_DATE, DOC_VERSION, DOC_NAM"& _ 
                "E, DOC_EXT, DOC_AUTHOR, DOC_SUBJECT, DOC_KEYWORDS, DOC_TEXT, DOC_INUSE, DOC_USERI"& _ 
                "D FROM TBL_DOC WHERE (DOC_ID = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_CAT_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_CAT_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_SUB_CAT_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_SUB_CAT_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC", Global.System.Data.SqlDbType.Image, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_TYPE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_VERSION", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "DOC_VERSION", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_NAME", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_EXT", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_EXT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_AUTHOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_AUTHOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_SUBJECT", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_SUBJECT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_KEYWORDS", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_KEYWORDS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_TEXT", Global.System.Data.SqlDbType.Text, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_TEXT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_INUSE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_INUSE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_USERID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_USERID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [TBL_DOC] SET [DOC_CAT_ID] = @DOC_CAT_ID, [DOC_SUB_CAT_ID] = @DOC_SUB_CAT_I"& _ 
                "D, [DOC] = @DOC, [DOC_TYPE] = @DOC_TYPE, [DOC_DATE] = @DOC_DATE, [DOC_VERSION] = "& _ 
                "@DOC_VERSION, [DOC_NAME] = @DOC_NAME, [DOC_EXT] = @DOC_EXT, [DOC_AUTHOR] = @DOC_A"& _ 
                "UTHOR, [DOC_SUBJECT] = @DOC_SUBJECT, [DOC_KEYWORDS] = @DOC_KEYWORDS, [DOC_TEXT] ="& _ 
                " @DOC_TEXT, [DOC_INUSE] = @DOC_INUSE, [DOC_USERID] = @DOC_USERID WHERE (([DOC_ID]"& _ 
                " = @Original_DOC_ID) AND ([DOC_CAT_ID] = @Original_DOC_CAT_ID) AND ([DOC_SUB_CAT_"& _ 
                "ID] = @Original_DOC_SUB_CAT_ID) AND ([DOC_TYPE] = @Original_DOC_TYPE) AND ([DOC_D"& _ 
                "ATE] = @Original_DOC_DATE) AND ([DOC_VERSION] = @Original_DOC_VERSION) AND ([DOC_"& _ 
                "NAME] = @Original_DOC_NAME) AND ([DOC_EXT] = @Original_DOC_EXT) AND ([DOC_AUTHOR]"& _ 
                " = @Original_DOC_AUTHOR) AND ([DOC_SUBJECT] = @Original_DOC_SUBJECT) AND ([DOC_KE"& _ 
                "YWORDS] = @Original_DOC_KEYWORDS) AND ((@IsNull_DOC_INUSE = 1 AND [DOC_INUSE] IS "& _ 
                "NULL) OR ([DOC_INUSE] = @Original_DOC_INUSE)) AND ((@IsNull_DOC_USERID = 1 AND [D"& _ 
                "OC_USERID] IS NULL) OR ([DOC_USERID] = @Original_DOC_USERID)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELE"& _ 
                "CT DOC_ID, DOC_CAT_ID, DOC_SUB_CAT_ID, DOC, DOC_TYPE, DOC_DATE, DOC_VERSION, DOC_"& _ 
                "NAME, DOC_EXT, DOC_AUTHOR, DOC_SUBJECT, DOC_KEYWORDS, DOC_TEXT, DOC_INUSE, DOC_US"& _ 
                "ERID FROM TBL_DOC WHERE (DOC_ID = @DOC_ID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_CAT_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_CAT_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_SUB_CAT_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_SUB_CAT_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC", Global.System.Data.SqlDbType.Image, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_TYPE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_VERSION", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "DOC_VERSION", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_NAME", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_EXT", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_EXT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_AUTHOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_AUTHOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_SUBJECT", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_SUBJECT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_KEYWORDS", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_KEYWORDS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_TEXT", Global.System.Data.SqlDbType.Text, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_TEXT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_INUSE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_INUSE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_USERID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_USERID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DOC_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DOC_CAT_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_CAT_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DOC_SUB_CAT_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_SUB_CAT_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DOC_TYPE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_TYPE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DOC_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_DATE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DOC_VERSION", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "DOC_VERSION", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DOC_NAME", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_NAME", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DOC_EXT", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_EXT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DOC_AUTHOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_AUTHOR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DOC_SUBJECT", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_SUBJECT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DOC_KEYWORDS", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_KEYWORDS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DOC_INUSE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_INUSE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DOC_INUSE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_INUSE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DOC_USERID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_USERID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DOC_USERID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_USERID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.VirtualDesk.My.MySettings.Default.db_VirtualDeskConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     DOC_ID, DOC_CAT_ID, DOC_SUB_CAT_ID, DOC, DOC_TYPE, DOC_DATE, DOC_VERSION"& _ 
                ", DOC_NAME, DOC_EXT, DOC_AUTHOR, DOC_SUBJECT, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  "& _ 
                "    DOC_KEYWORDS, DOC_TEXT, DOC_INUSE, DOC_USERID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         TBL_DOC"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     TBL_DOC.DOC_ID, TBL_DOC.DOC_CAT_ID, TBL_DOC.DOC_SUB_CAT_ID, TBL_DOC.DOC, "& _ 
                "TBL_DOC.DOC_TYPE, TBL_DOC.DOC_DATE, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      TBL_DOC."& _ 
                "DOC_VERSION, TBL_DOC.DOC_NAME, TBL_DOC.DOC_EXT, TBL_DOC.DOC_AUTHOR, TBL_DOC.DOC_S"& _ 
                "UBJECT, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      TBL_DOC.DOC_KEYWORDS, TBL_DOC.DOC_TEXT, TBL_DOC_CAT.DO"& _ 
                "C_CAT_TYPE, TBL_DOC_SUB_CAT.DOC_SUB_CAT_TYPE, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                     "& _ 
                " TBL_DOC.DOC_INUSE, TBL_DOC.DOC_USERID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         TBL_DOC"& _ 
                " INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      TBL_DOC_CAT ON TBL_DOC.DOC_CAT_ID = TBL_DOC_C"& _ 
                "AT.DOC_CAT_ID INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      TBL_DOC_SUB_CAT ON TBL_DOC.DO"& _ 
                "C_SUB_CAT_ID = TBL_DOC_SUB_CAT.DOC_SUB_CAT_ID AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   TBL_DOC_CAT.DOC_CAT_ID = TBL_DOC_SUB_CAT.DOC_CAT_ID"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT DOC, DOC_AUTHOR, DOC_CAT_ID, DOC_DATE, DOC_EXT, DOC_ID, DOC_INUSE, DOC_KE"& _ 
                "YWORDS, DOC_NAME, DOC_SUBJECT, DOC_SUB_CAT_ID, DOC_TEXT, DOC_TYPE, DOC_USERID, DO"& _ 
                "C_VERSION FROM TBL_DOC WHERE (DOC_ID = @DOC_ID)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsTempList.TBL_DOCDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsTempList.TBL_DOCDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsTempList.TBL_DOCDataTable = New DsTempList.TBL_DOCDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCategories(ByVal dataTable As DsTempList.TBL_DOCDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByCategories() As DsTempList.TBL_DOCDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Dim dataTable As DsTempList.TBL_DOCDataTable = New DsTempList.TBL_DOCDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDOC_ID(ByVal dataTable As DsTempList.TBL_DOCDataTable, ByVal DOC_ID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(DOC_ID,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByDOC_ID(ByVal DOC_ID As Integer) As DsTempList.TBL_DOCDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(DOC_ID,Integer)
            Dim dataTable As DsTempList.TBL_DOCDataTable = New DsTempList.TBL_DOCDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsTempList.TBL_DOCDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsTempList) As Integer
            Return Me.Adapter.Update(dataSet, "TBL_DOC")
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
        Public Overloads Overridable Function Delete(ByVal Original_DOC_ID As Integer, ByVal Original_DOC_CAT_ID As Integer, ByVal Original_DOC_SUB_CAT_ID As Integer, ByVal Original_DOC_TYPE As String, ByVal Original_DOC_DATE As Date, ByVal Original_DOC_VERSION As Decimal, ByVal Original_DOC_NAME As String, ByVal Original_DOC_EXT As String, ByVal Original_DOC_AUTHOR As String, ByVal Original_DOC_SUBJECT As String, ByVal Original_DOC_KEYWORDS As String, ByVal Original_DOC_INUSE As Global.System.Nullable(Of Boolean), ByVal Original_DOC_USERID As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_DOC_ID,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_DOC_CAT_ID,Integer)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_DOC_SUB_CAT_ID,Integer)
            If (Original_DOC_TYPE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DOC_TYPE")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_DOC_TYPE,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_DOC_DATE,Date)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_DOC_VERSION,Decimal)
            If (Original_DOC_NAME Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DOC_NAME")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_DOC_NAME,String)
            End If
            If (Original_DOC_EXT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DOC_EXT")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_DOC_EXT,String)
            End If
            If (Original_DOC_AUTHOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DOC_AUTHOR")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_DOC_AUTHOR,String)
            End If
            If (Original_DOC_SUBJECT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DOC_SUBJECT")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_DOC_SUBJECT,String)
            End If
            If (Original_DOC_KEYWORDS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DOC_KEYWORDS")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_DOC_KEYWORDS,String)
            End If
            If (Original_DOC_INUSE.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_DOC_INUSE.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Original_DOC_USERID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_DOC_USERID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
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
        Public Overloads Overridable Function Insert(ByVal DOC_CAT_ID As Integer, ByVal DOC_SUB_CAT_ID As Integer, ByVal DOC() As Byte, ByVal DOC_TYPE As String, ByVal DOC_DATE As Date, ByVal DOC_VERSION As Decimal, ByVal DOC_NAME As String, ByVal DOC_EXT As String, ByVal DOC_AUTHOR As String, ByVal DOC_SUBJECT As String, ByVal DOC_KEYWORDS As String, ByVal DOC_TEXT As String, ByVal DOC_INUSE As Global.System.Nullable(Of Boolean), ByVal DOC_USERID As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(DOC_CAT_ID,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(DOC_SUB_CAT_ID,Integer)
            If (DOC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DOC")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(DOC,Byte())
            End If
            If (DOC_TYPE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DOC_TYPE")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(DOC_TYPE,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(DOC_DATE,Date)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(DOC_VERSION,Decimal)
            If (DOC_NAME Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DOC_NAME")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(DOC_NAME,String)
            End If
            If (DOC_EXT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DOC_EXT")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(DOC_EXT,String)
            End If
            If (DOC_AUTHOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DOC_AUTHOR")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(DOC_AUTHOR,String)
            End If
            If (DOC_SUBJECT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DOC_SUBJECT")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(DOC_SUBJECT,String)
            End If
            If (DOC_KEYWORDS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DOC_KEYWORDS")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(DOC_KEYWORDS,String)
            End If
            If (DOC_TEXT Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(DOC_TEXT,String)
            End If
            If (DOC_INUSE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(DOC_INUSE.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (DOC_USERID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(DOC_USERID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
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
        Public Overloads Overridable Function Update(ByVal DOC_CAT_ID As Integer, ByVal DOC_SUB_CAT_ID As Integer, ByVal DOC() As Byte, ByVal DOC_TYPE As String, ByVal DOC_DATE As Date, ByVal DOC_VERSION As Decimal, ByVal DOC_NAME As String, ByVal DOC_EXT As String, ByVal DOC_AUTHOR As String, ByVal DOC_SUBJECT As String, ByVal DOC_KEYWORDS As String, ByVal DOC_TEXT As String, ByVal DOC_INUSE As Global.System.Nullable(Of Boolean), ByVal DOC_USERID As Global.System.Nullable(Of Integer), ByVal Original_DOC_ID As Integer, ByVal Original_DOC_CAT_ID As Integer, ByVal Original_DOC_SUB_CAT_ID As Integer, ByVal Original_DOC_TYPE As String, ByVal Original_DOC_DATE As Date, ByVal Original_DOC_VERSION As Decimal, ByVal Original_DOC_NAME As String, ByVal Original_DOC_EXT As String, ByVal Original_DOC_AUTHOR As String, ByVal Original_DOC_SUBJECT As String, ByVal Original_DOC_KEYWORDS As String, ByVal Original_DOC_INUSE As Global.System.Nullable(Of Boolean), ByVal Original_DOC_USERID As Global.System.Nullable(Of Integer), ByVal DOC_ID As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(DOC_CAT_ID,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(DOC_SUB_CAT_ID,Integer)
            If (DOC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DOC")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(DOC,Byte())
            End If
            If (DOC_TYPE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DOC_TYPE")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(DOC_TYPE,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(DOC_DATE,Date)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(DOC_VERSION,Decimal)
            If (DOC_NAME Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DOC_NAME")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(DOC_NAME,String)
            End If
            If (DOC_EXT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DOC_EXT")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(DOC_EXT,String)
            End If
            If (DOC_AUTHOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DOC_AUTHOR")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(DOC_AUTHOR,String)
            End If
            If (DOC_SUBJECT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DOC_SUBJECT")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(DOC_SUBJECT,String)
            End If
            If (DOC_KEYWORDS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DOC_KEYWORDS")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(DOC_KEYWORDS,String)
            End If
            If (DOC_TEXT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(DOC_TEXT,String)
            End If
            If (DOC_INUSE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(DOC_INUSE.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (DOC_USERID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(DOC_USERID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_DOC_ID,Integer)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_DOC_CAT_ID,Integer)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_DOC_SUB_CAT_ID,Integer)
            If (Original_DOC_TYPE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DOC_TYPE")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_DOC_TYPE,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_DOC_DATE,Date)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_DOC_VERSION,Decimal)
            If (Original_DOC_NAME Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DOC_NAME")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_DOC_NAME,String)
            End If
            If (Original_DOC_EXT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DOC_EXT")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_DOC_EXT,String)
            End If
            If (Original_DOC_AUTHOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DOC_AUTHOR")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_DOC_AUTHOR,String)
            End If
            If (Original_DOC_SUBJECT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DOC_SUBJECT")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_DOC_SUBJECT,String)
            End If
            If (Original_DOC_KEYWORDS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DOC_KEYWORDS")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_DOC_KEYWORDS,String)
            End If
            If (Original_DOC_INUSE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_DOC_INUSE.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Original_DOC_USERID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_DOC_USERID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(DOC_ID,Integer)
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
