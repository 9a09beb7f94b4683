Partial Public Class DsTempList
    Inherits Global.System.Data.DataSet

    Public Delegate Sub TBL_DOCRowChangeEventHandler(ByVal sender As Object, ByVal e As TBL_DOCRowChangeEvent)

    Public Delegate Sub TBL_DOC_COMMENTRowChangeEventHandler(ByVal sender As Object, ByVal e As TBL_DOC_COMMENTRowChangeEvent)

    Public Delegate Sub TBL_DOC_CATRowChangeEventHandler(ByVal sender As Object, ByVal e As TBL_DOC_CATRowChangeEvent)

    Public Delegate Sub TBL_ATTCH_DOCRowChangeEventHandler(ByVal sender As Object, ByVal e As TBL_ATTCH_DOCRowChangeEvent)

    Public Delegate Sub TBL_DOC_SUB_CATRowChangeEventHandler(ByVal sender As Object, ByVal e As TBL_DOC_SUB_CATRowChangeEvent)

    Public Delegate Sub V_DOCUMENTSRowChangeEventHandler(ByVal sender As Object, ByVal e As V_DOCUMENTSRowChangeEvent)

    Public Delegate Sub TBL_ACCOUNTRowChangeEventHandler(ByVal sender As Object, ByVal e As TBL_ACCOUNTRowChangeEvent)

    Public Delegate Sub TBL_ZIPCODESRowChangeEventHandler(ByVal sender As Object, ByVal e As TBL_ZIPCODESRowChangeEvent)

    Public Delegate Sub TBL_ACCTOUNT_SECURITYRowChangeEventHandler(ByVal sender As Object, ByVal e As TBL_ACCTOUNT_SECURITYRowChangeEvent)

    Public Delegate Sub TempListRowChangeEventHandler(ByVal sender As Object, ByVal e As TempListRowChangeEvent)

    Partial Public Class TBL_ACCOUNTRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetACCT_PHYCITYNull()
            Me(Me.tableTBL_ACCOUNT.ACCT_PHYCITYColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsACCT_EMAILNull() As Boolean
            Return Me.IsNull(Me.tableTBL_ACCOUNT.ACCT_EMAILColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetACCT_EMAILNull()
            Me(Me.tableTBL_ACCOUNT.ACCT_EMAILColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class TBL_ZIPCODESRow
        Inherits Global.System.Data.DataRow

        Private tableTBL_ZIPCODES As TBL_ZIPCODESDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBL_ZIPCODES = CType(Me.Table, TBL_ZIPCODESDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ZIPCODEID() As Integer
            Get
                Return CType(Me(Me.tableTBL_ZIPCODES.ZIPCODEIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTBL_ZIPCODES.ZIPCODEIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ZIPCODE() As String
            Get
                Return CType(Me(Me.tableTBL_ZIPCODES.ZIPCODEColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableTBL_ZIPCODES.ZIPCODEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CITY() As String
            Get
                Return CType(Me(Me.tableTBL_ZIPCODES.CITYColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableTBL_ZIPCODES.CITYColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property STATE() As String
            Get
                Try
                    Return CType(Me(Me.tableTBL_ZIPCODES.STATEColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STATE' in table 'TBL_ZIPCODES' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTBL_ZIPCODES.STATEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSTATENull() As Boolean
            Return Me.IsNull(Me.tableTBL_ZIPCODES.STATEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSTATENull()
            Me(Me.tableTBL_ZIPCODES.STATEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class TBL_ACCTOUNT_SECURITYRow
        Inherits Global.System.Data.DataRow

        Private tableTBL_ACCTOUNT_SECURITY As TBL_ACCTOUNT_SECURITYDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBL_ACCTOUNT_SECURITY = CType(Me.Table, TBL_ACCTOUNT_SECURITYDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ACC_PER_ID() As Integer
            Get
                Return CType(Me(Me.tableTBL_ACCTOUNT_SECURITY.ACC_PER_IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTBL_ACCTOUNT_SECURITY.ACC_PER_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ACCT_ID() As Integer
            Get
                Return CType(Me(Me.tableTBL_ACCTOUNT_SECURITY.ACCT_IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTBL_ACCTOUNT_SECURITY.ACCT_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ACCT_LOAD() As Boolean
            Get
                Return CType(Me(Me.tableTBL_ACCTOUNT_SECURITY.ACCT_LOADColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableTBL_ACCTOUNT_SECURITY.ACCT_LOADColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ACCT_REANONLY() As Boolean
            Get
                Return CType(Me(Me.tableTBL_ACCTOUNT_SECURITY.ACCT_REANONLYColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableTBL_ACCTOUNT_SECURITY.ACCT_REANONLYColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ACCT_DELETE() As Boolean
            Get
                Return CType(Me(Me.tableTBL_ACCTOUNT_SECURITY.ACCT_DELETEColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableTBL_ACCTOUNT_SECURITY.ACCT_DELETEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ACCT_COMMENT() As Boolean
            Get
                Return CType(Me(Me.tableTBL_ACCTOUNT_SECURITY.ACCT_COMMENTColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableTBL_ACCTOUNT_SECURITY.ACCT_COMMENTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ACCT_VERSION() As Boolean
            Get
                Return CType(Me(Me.tableTBL_ACCTOUNT_SECURITY.ACCT_VERSIONColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableTBL_ACCTOUNT_SECURITY.ACCT_VERSIONColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ACCT_CREATECOPY() As Boolean
            Get
                Return CType(Me(Me.tableTBL_ACCTOUNT_SECURITY.ACCT_CREATECOPYColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableTBL_ACCTOUNT_SECURITY.ACCT_CREATECOPYColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ACCT_DUPLICATE() As Boolean
            Get
                Return CType(Me(Me.tableTBL_ACCTOUNT_SECURITY.ACCT_DUPLICATEColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableTBL_ACCTOUNT_SECURITY.ACCT_DUPLICATEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ACCT_DOC_SUB_CAT_ID() As Integer
            Get
                Return CType(Me(Me.tableTBL_ACCTOUNT_SECURITY.ACCT_DOC_SUB_CAT_IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTBL_ACCTOUNT_SECURITY.ACCT_DOC_SUB_CAT_IDColumn) = value
            End Set
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class TempListRow
        Inherits Global.System.Data.DataRow

        Private tableTempList As TempListDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTempList = CType(Me.Table, TempListDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DOC_ID() As Integer
            Get
                Return CType(Me(Me.tableTempList.DOC_IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTempList.DOC_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DOC_CAT_ID() As Integer
            Get
                Return CType(Me(Me.tableTempList.DOC_CAT_IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTempList.DOC_CAT_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DOC_SUB_CAT_ID() As Integer
            Get
                Return CType(Me(Me.tableTempList.DOC_SUB_CAT_IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTempList.DOC_SUB_CAT_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DOC() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableTempList.DOCColumn), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOC' in table 'TempList' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tableTempList.DOCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DOC_TYPE() As String
            Get
                Return CType(Me(Me.tableTempList.DOC_TYPEColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableTempList.DOC_TYPEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DOC_DATE() As Date
            Get
                Return CType(Me(Me.tableTempList.DOC_DATEColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tableTempList.DOC_DATEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DOC_VERSION() As Decimal
            Get
                Return CType(Me(Me.tableTempList.DOC_VERSIONColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableTempList.DOC_VERSIONColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DOC_NAME() As String
            Get
                Return CType(Me(Me.tableTempList.DOC_NAMEColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableTempList.DOC_NAMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DOC_EXT() As String
            Get
                Return CType(Me(Me.tableTempList.DOC_EXTColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableTempList.DOC_EXTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DOC_AUTHOR() As String
            Get
                Try
                    Return CType(Me(Me.tableTempList.DOC_AUTHORColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOC_AUTHOR' in table 'TempList' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTempList.DOC_AUTHORColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DOC_SUBJECT() As String
            Get
                Try
                    Return CType(Me(Me.tableTempList.DOC_SUBJECTColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOC_SUBJECT' in table 'TempList' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTempList.DOC_SUBJECTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DOC_KEYWORDS() As String
            Get
                Try
                    Return CType(Me(Me.tableTempList.DOC_KEYWORDSColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOC_KEYWORDS' in table 'TempList' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTempList.DOC_KEYWORDSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DOC_TEXT() As String
            Get
                Try
                    Return CType(Me(Me.tableTempList.DOC_TEXTColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOC_TEXT' in table 'TempList' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTempList.DOC_TEXTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DOC_INUSE() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableTempList.DOC_INUSEColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOC_INUSE' in table 'TempList' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableTempList.DOC_INUSEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DOC_USERID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableTempList.DOC_USERIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOC_USERID' in table 'TempList' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTempList.DOC_USERIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DOC_PATH() As String
            Get
                Try
                    Return CType(Me(Me.tableTempList.DOC_PATHColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOC_PATH' in table 'TempList' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTempList.DOC_PATHColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDOCNull() As Boolean
            Return Me.IsNull(Me.tableTempList.DOCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDOCNull()
            Me(Me.tableTempList.DOCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDOC_AUTHORNull() As Boolean
            Return Me.IsNull(Me.tableTempList.DOC_AUTHORColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDOC_AUTHORNull()
            Me(Me.tableTempList.DOC_AUTHORColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDOC_SUBJECTNull() As Boolean
            Return Me.IsNull(Me.tableTempList.DOC_SUBJECTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDOC_SUBJECTNull()
            Me(Me.tableTempList.DOC_SUBJECTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDOC_KEYWORDSNull() As Boolean
            Return Me.IsNull(Me.tableTempList.DOC_KEYWORDSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDOC_KEYWORDSNull()
            Me(Me.tableTempList.DOC_KEYWORDSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDOC_TEXTNull() As Boolean
            Return Me.IsNull(Me.tableTempList.DOC_TEXTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDOC_TEXTNull()
            Me(Me.tableTempList.DOC_TEXTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDOC_INUSENull() As Boolean
            Return Me.IsNull(Me.tableTempList.DOC_INUSEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDOC_INUSENull()
            Me(Me.tableTempList.DOC_INUSEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDOC_USERIDNull() As Boolean
            Return Me.IsNull(Me.tableTempList.DOC_USERIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDOC_USERIDNull()
            Me(Me.tableTempList.DOC_USERIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDOC_PATHNull() As Boolean
            Return Me.IsNull(Me.tableTempList.DOC_PATHColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDOC_PATHNull()
            Me(Me.tableTempList.DOC_PATHColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class TBL_DOCRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TBL_DOCRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As TBL_DOCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As TBL_DOCRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class TBL_DOC_COMMENTRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TBL_DOC_COMMENTRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As TBL_DOC_COMMENTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As TBL_DOC_COMMENTRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class TBL_DOC_CATRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TBL_DOC_CATRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As TBL_DOC_CATRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As TBL_DOC_CATRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class TBL_ATTCH_DOCRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TBL_ATTCH_DOCRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As TBL_ATTCH_DOCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As TBL_ATTCH_DOCRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class TBL_DOC_SUB_CATRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TBL_DOC_SUB_CATRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As TBL_DOC_SUB_CATRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As TBL_DOC_SUB_CATRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class V_DOCUMENTSRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As V_DOCUMENTSRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As V_DOCUMENTSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As V_DOCUMENTSRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class TBL_ACCOUNTRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TBL_ACCOUNTRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As TBL_ACCOUNTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As TBL_ACCOUNTRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class TBL_ZIPCODESRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TBL_ZIPCODESRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As TBL_ZIPCODESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As TBL_ZIPCODESRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class TBL_ACCTOUNT_SECURITYRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TBL_ACCTOUNT_SECURITYRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As TBL_ACCTOUNT_SECURITYRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As TBL_ACCTOUNT_SECURITYRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class TempListRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TempListRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As TempListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As TempListRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
