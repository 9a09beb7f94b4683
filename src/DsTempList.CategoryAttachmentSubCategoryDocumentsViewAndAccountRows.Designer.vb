Partial Public Class DsTempList
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBL_DOC_CATRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_CAT_ID() As Integer
            Get
                Return CType(Me(Me.tableTBL_DOC_CAT.DOC_CAT_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTBL_DOC_CAT.DOC_CAT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_CAT_TYPE() As String
            Get
                Return CType(Me(Me.tableTBL_DOC_CAT.DOC_CAT_TYPEColumn),String)
            End Get
            Set
                Me(Me.tableTBL_DOC_CAT.DOC_CAT_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_CAT_DESC() As String
            Get
                Return CType(Me(Me.tableTBL_DOC_CAT.DOC_CAT_DESCColumn),String)
            End Get
            Set
                Me(Me.tableTBL_DOC_CAT.DOC_CAT_DESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_CAT_ACTIVE() As Boolean
            Get
                Return CType(Me(Me.tableTBL_DOC_CAT.DOC_CAT_ACTIVEColumn),Boolean)
            End Get
            Set
                Me(Me.tableTBL_DOC_CAT.DOC_CAT_ACTIVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTBL_DOCRows() As TBL_DOCRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TBL_DOC_TBL_DOC_CAT")),TBL_DOCRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTBL_DOC_SUB_CATRows() As TBL_DOC_SUB_CATRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TBL_DOC_SUB_CAT_TBL_DOC_CAT")),TBL_DOC_SUB_CATRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TBL_ATTCH_DOCRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBL_ATTCH_DOC As TBL_ATTCH_DOCDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBL_ATTCH_DOC = CType(Me.Table,TBL_ATTCH_DOCDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATTCH_ID() As Integer
            Get
                Return CType(Me(Me.tableTBL_ATTCH_DOC.ATTCH_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTBL_ATTCH_DOC.ATTCH_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATTCH_DOC_ID() As Integer
            Get
                Return CType(Me(Me.tableTBL_ATTCH_DOC.ATTCH_DOC_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTBL_ATTCH_DOC.ATTCH_DOC_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATTCH_REF_DOC_ID() As Integer
            Get
                Return CType(Me(Me.tableTBL_ATTCH_DOC.ATTCH_REF_DOC_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTBL_ATTCH_DOC.ATTCH_REF_DOC_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATTCH_NOTE() As String
            Get
                Return CType(Me(Me.tableTBL_ATTCH_DOC.ATTCH_NOTEColumn),String)
            End Get
            Set
                Me(Me.tableTBL_ATTCH_DOC.ATTCH_NOTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATTCH_DATE() As Date
            Get
                Return CType(Me(Me.tableTBL_ATTCH_DOC.ATTCH_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableTBL_ATTCH_DOC.ATTCH_DATEColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TBL_DOC_SUB_CATRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBL_DOC_SUB_CAT As TBL_DOC_SUB_CATDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBL_DOC_SUB_CAT = CType(Me.Table,TBL_DOC_SUB_CATDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_SUB_CAT_ID() As Integer
            Get
                Return CType(Me(Me.tableTBL_DOC_SUB_CAT.DOC_SUB_CAT_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTBL_DOC_SUB_CAT.DOC_SUB_CAT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_CAT_ID() As Integer
            Get
                Return CType(Me(Me.tableTBL_DOC_SUB_CAT.DOC_CAT_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTBL_DOC_SUB_CAT.DOC_CAT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_SUB_CAT_TYPE() As String
            Get
                Return CType(Me(Me.tableTBL_DOC_SUB_CAT.DOC_SUB_CAT_TYPEColumn),String)
            End Get
            Set
                Me(Me.tableTBL_DOC_SUB_CAT.DOC_SUB_CAT_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_SUB_CAT_DESC() As String
            Get
                Return CType(Me(Me.tableTBL_DOC_SUB_CAT.DOC_SUB_CAT_DESCColumn),String)
            End Get
            Set
                Me(Me.tableTBL_DOC_SUB_CAT.DOC_SUB_CAT_DESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_SUB_CAT_ACTIVE() As Boolean
            Get
                Return CType(Me(Me.tableTBL_DOC_SUB_CAT.DOC_SUB_CAT_ACTIVEColumn),Boolean)
            End Get
            Set
                Me(Me.tableTBL_DOC_SUB_CAT.DOC_SUB_CAT_ACTIVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TBL_DOC_CATRow() As TBL_DOC_CATRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TBL_DOC_SUB_CAT_TBL_DOC_CAT")),TBL_DOC_CATRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TBL_DOC_SUB_CAT_TBL_DOC_CAT"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTBL_DOCRows() As TBL_DOCRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TBL_DOC_TBL_DOC_SUB_CAT")),TBL_DOCRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class V_DOCUMENTSRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_DOCUMENTS As V_DOCUMENTSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_DOCUMENTS = CType(Me.Table,V_DOCUMENTSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_ID() As Integer
            Get
                Return CType(Me(Me.tableV_DOCUMENTS.DOC_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableV_DOCUMENTS.DOC_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC() As Byte()
            Get
                Return CType(Me(Me.tableV_DOCUMENTS.DOCColumn),Byte())
            End Get
            Set
                Me(Me.tableV_DOCUMENTS.DOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_TYPE() As String
            Get
                Return CType(Me(Me.tableV_DOCUMENTS.DOC_TYPEColumn),String)
            End Get
            Set
                Me(Me.tableV_DOCUMENTS.DOC_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_DATE() As Date
            Get
                Return CType(Me(Me.tableV_DOCUMENTS.DOC_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableV_DOCUMENTS.DOC_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_VERSION() As Decimal
            Get
                Return CType(Me(Me.tableV_DOCUMENTS.DOC_VERSIONColumn),Decimal)
            End Get
            Set
                Me(Me.tableV_DOCUMENTS.DOC_VERSIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_NAME() As String
            Get
                Return CType(Me(Me.tableV_DOCUMENTS.DOC_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableV_DOCUMENTS.DOC_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_EXT() As String
            Get
                Return CType(Me(Me.tableV_DOCUMENTS.DOC_EXTColumn),String)
            End Get
            Set
                Me(Me.tableV_DOCUMENTS.DOC_EXTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_AUTHOR() As String
            Get
                Return CType(Me(Me.tableV_DOCUMENTS.DOC_AUTHORColumn),String)
            End Get
            Set
                Me(Me.tableV_DOCUMENTS.DOC_AUTHORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_SUBJECT() As String
            Get
                Return CType(Me(Me.tableV_DOCUMENTS.DOC_SUBJECTColumn),String)
            End Get
            Set
                Me(Me.tableV_DOCUMENTS.DOC_SUBJECTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_KEYWORDS() As String
            Get
                Return CType(Me(Me.tableV_DOCUMENTS.DOC_KEYWORDSColumn),String)
            End Get
            Set
                Me(Me.tableV_DOCUMENTS.DOC_KEYWORDSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_TEXT() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_DOCUMENTS.DOC_TEXTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOC_TEXT' in table 'V_DOCUMENTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_DOCUMENTS.DOC_TEXTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_CAT_TYPE() As String
            Get
                Return CType(Me(Me.tableV_DOCUMENTS.DOC_CAT_TYPEColumn),String)
            End Get
            Set
                Me(Me.tableV_DOCUMENTS.DOC_CAT_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_CAT_DESC() As String
            Get
                Return CType(Me(Me.tableV_DOCUMENTS.DOC_CAT_DESCColumn),String)
            End Get
            Set
                Me(Me.tableV_DOCUMENTS.DOC_CAT_DESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_SUB_CAT_TYPE() As String
            Get
                Return CType(Me(Me.tableV_DOCUMENTS.DOC_SUB_CAT_TYPEColumn),String)
            End Get
            Set
                Me(Me.tableV_DOCUMENTS.DOC_SUB_CAT_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_CAT_ID() As Integer
            Get
                Return CType(Me(Me.tableV_DOCUMENTS.DOC_CAT_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableV_DOCUMENTS.DOC_CAT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_SUB_CAT_ID() As Integer
            Get
                Return CType(Me(Me.tableV_DOCUMENTS.DOC_SUB_CAT_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableV_DOCUMENTS.DOC_SUB_CAT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_INUSE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableV_DOCUMENTS.DOC_INUSEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOC_INUSE' in table 'V_DOCUMENTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_DOCUMENTS.DOC_INUSEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOC_TEXTNull() As Boolean
            Return Me.IsNull(Me.tableV_DOCUMENTS.DOC_TEXTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOC_TEXTNull()
            Me(Me.tableV_DOCUMENTS.DOC_TEXTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOC_INUSENull() As Boolean
            Return Me.IsNull(Me.tableV_DOCUMENTS.DOC_INUSEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOC_INUSENull()
            Me(Me.tableV_DOCUMENTS.DOC_INUSEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TBL_ACCOUNTRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBL_ACCOUNT As TBL_ACCOUNTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBL_ACCOUNT = CType(Me.Table,TBL_ACCOUNTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCT_ID() As Integer
            Get
                Return CType(Me(Me.tableTBL_ACCOUNT.ACCT_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTBL_ACCOUNT.ACCT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCT_NAME() As String
            Get
                Return CType(Me(Me.tableTBL_ACCOUNT.ACCT_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableTBL_ACCOUNT.ACCT_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCT_LASTNAME() As String
            Get
                Return CType(Me(Me.tableTBL_ACCOUNT.ACCT_LASTNAMEColumn),String)
            End Get
            Set
                Me(Me.tableTBL_ACCOUNT.ACCT_LASTNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCT_ADD1() As String
            Get
                Return CType(Me(Me.tableTBL_ACCOUNT.ACCT_ADD1Column),String)
            End Get
            Set
                Me(Me.tableTBL_ACCOUNT.ACCT_ADD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCT_ADD2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL_ACCOUNT.ACCT_ADD2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCT_ADD2' in table 'TBL_ACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL_ACCOUNT.ACCT_ADD2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCT_ADD3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL_ACCOUNT.ACCT_ADD3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCT_ADD3' in table 'TBL_ACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL_ACCOUNT.ACCT_ADD3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCT_CITY() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL_ACCOUNT.ACCT_CITYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCT_CITY' in table 'TBL_ACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL_ACCOUNT.ACCT_CITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCT_STATE() As String
            Get
                Return CType(Me(Me.tableTBL_ACCOUNT.ACCT_STATEColumn),String)
            End Get
            Set
                Me(Me.tableTBL_ACCOUNT.ACCT_STATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCT_ZIPCODE() As String
            Get
                Return CType(Me(Me.tableTBL_ACCOUNT.ACCT_ZIPCODEColumn),String)
            End Get
            Set
                Me(Me.tableTBL_ACCOUNT.ACCT_ZIPCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCT_ZIPCODE2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL_ACCOUNT.ACCT_ZIPCODE2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCT_ZIPCODE2' in table 'TBL_ACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL_ACCOUNT.ACCT_ZIPCODE2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCT_PHY1() As String
            Get
                Return CType(Me(Me.tableTBL_ACCOUNT.ACCT_PHY1Column),String)
            End Get
            Set
                Me(Me.tableTBL_ACCOUNT.ACCT_PHY1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCT_PHY2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL_ACCOUNT.ACCT_PHY2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCT_PHY2' in table 'TBL_ACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL_ACCOUNT.ACCT_PHY2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCT_PHY3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL_ACCOUNT.ACCT_PHY3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCT_PHY3' in table 'TBL_ACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL_ACCOUNT.ACCT_PHY3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCT_PHYCITY() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL_ACCOUNT.ACCT_PHYCITYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCT_PHYCITY' in table 'TBL_ACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL_ACCOUNT.ACCT_PHYCITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCT_PHYSTATE() As String
            Get
                Return CType(Me(Me.tableTBL_ACCOUNT.ACCT_PHYSTATEColumn),String)
            End Get
            Set
                Me(Me.tableTBL_ACCOUNT.ACCT_PHYSTATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCT_PHYZIPCODE() As String
            Get
                Return CType(Me(Me.tableTBL_ACCOUNT.ACCT_PHYZIPCODEColumn),String)
            End Get
            Set
                Me(Me.tableTBL_ACCOUNT.ACCT_PHYZIPCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCT_EMAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL_ACCOUNT.ACCT_EMAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCT_EMAIL' in table 'TBL_ACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL_ACCOUNT.ACCT_EMAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCT_USERNAME() As String
            Get
                Return CType(Me(Me.tableTBL_ACCOUNT.ACCT_USERNAMEColumn),String)
            End Get
            Set
                Me(Me.tableTBL_ACCOUNT.ACCT_USERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCT_PASSWORD() As String
            Get
                Return CType(Me(Me.tableTBL_ACCOUNT.ACCT_PASSWORDColumn),String)
            End Get
            Set
                Me(Me.tableTBL_ACCOUNT.ACCT_PASSWORDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCT_ADD2Null() As Boolean
            Return Me.IsNull(Me.tableTBL_ACCOUNT.ACCT_ADD2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACCT_ADD2Null()
            Me(Me.tableTBL_ACCOUNT.ACCT_ADD2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCT_ADD3Null() As Boolean
            Return Me.IsNull(Me.tableTBL_ACCOUNT.ACCT_ADD3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACCT_ADD3Null()
            Me(Me.tableTBL_ACCOUNT.ACCT_ADD3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCT_CITYNull() As Boolean
            Return Me.IsNull(Me.tableTBL_ACCOUNT.ACCT_CITYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACCT_CITYNull()
            Me(Me.tableTBL_ACCOUNT.ACCT_CITYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCT_ZIPCODE2Null() As Boolean
            Return Me.IsNull(Me.tableTBL_ACCOUNT.ACCT_ZIPCODE2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACCT_ZIPCODE2Null()
            Me(Me.tableTBL_ACCOUNT.ACCT_ZIPCODE2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCT_PHY2Null() As Boolean
            Return Me.IsNull(Me.tableTBL_ACCOUNT.ACCT_PHY2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACCT_PHY2Null()
            Me(Me.tableTBL_ACCOUNT.ACCT_PHY2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCT_PHY3Null() As Boolean
            Return Me.IsNull(Me.tableTBL_ACCOUNT.ACCT_PHY3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACCT_PHY3Null()
            Me(Me.tableTBL_ACCOUNT.ACCT_PHY3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCT_PHYCITYNull() As Boolean
            Return Me.IsNull(Me.tableTBL_ACCOUNT.ACCT_PHYCITYColumn)
        End Function
        
    End Class
    
End Class
