Option Strict Off
Option Explicit On

Partial Public Class DsTempList
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBL_ZIPCODESDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TBL_ZIPCODESRowChanging(Me, New TBL_ZIPCODESRowChangeEvent(CType(e.Row,TBL_ZIPCODESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TBL_ZIPCODESRowDeleted(Me, New TBL_ZIPCODESRowChangeEvent(CType(e.Row,TBL_ZIPCODESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TBL_ZIPCODESRowDeleting(Me, New TBL_ZIPCODESRowChangeEvent(CType(e.Row,TBL_ZIPCODESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTBL_ZIPCODESRow(ByVal row As TBL_ZIPCODESRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsTempList = New DsTempList()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TBL_ZIPCODESDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TBL_ACCTOUNT_SECURITYDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnACC_PER_ID As Global.System.Data.DataColumn
        
        Private columnACCT_ID As Global.System.Data.DataColumn
        
        Private columnACCT_LOAD As Global.System.Data.DataColumn
        
        Private columnACCT_REANONLY As Global.System.Data.DataColumn
        
        Private columnACCT_DELETE As Global.System.Data.DataColumn
        
        Private columnACCT_COMMENT As Global.System.Data.DataColumn
        
        Private columnACCT_VERSION As Global.System.Data.DataColumn
        
        Private columnACCT_CREATECOPY As Global.System.Data.DataColumn
        
        Private columnACCT_DUPLICATE As Global.System.Data.DataColumn
        
        Private columnACCT_DOC_SUB_CAT_ID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBL_ACCTOUNT_SECURITY"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PER_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_PER_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCT_LOADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_LOAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCT_REANONLYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_REANONLY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCT_DELETEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_DELETE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCT_COMMENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_COMMENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCT_VERSIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_VERSION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCT_CREATECOPYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_CREATECOPY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCT_DUPLICATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_DUPLICATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCT_DOC_SUB_CAT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_DOC_SUB_CAT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBL_ACCTOUNT_SECURITYRow
            Get
                Return CType(Me.Rows(index),TBL_ACCTOUNT_SECURITYRow)
            End Get
        End Property
        
        Public Event TBL_ACCTOUNT_SECURITYRowChanging As TBL_ACCTOUNT_SECURITYRowChangeEventHandler
        
        Public Event TBL_ACCTOUNT_SECURITYRowChanged As TBL_ACCTOUNT_SECURITYRowChangeEventHandler
        
        Public Event TBL_ACCTOUNT_SECURITYRowDeleting As TBL_ACCTOUNT_SECURITYRowChangeEventHandler
        
        Public Event TBL_ACCTOUNT_SECURITYRowDeleted As TBL_ACCTOUNT_SECURITYRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBL_ACCTOUNT_SECURITYRow(ByVal row As TBL_ACCTOUNT_SECURITYRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTBL_ACCTOUNT_SECURITYRow(ByVal ACCT_ID As Integer, ByVal ACCT_LOAD As Boolean, ByVal ACCT_REANONLY As Boolean, ByVal ACCT_DELETE As Boolean, ByVal ACCT_COMMENT As Boolean, ByVal ACCT_VERSION As Boolean, ByVal ACCT_CREATECOPY As Boolean, ByVal ACCT_DUPLICATE As Boolean, ByVal ACCT_DOC_SUB_CAT_ID As Integer) As TBL_ACCTOUNT_SECURITYRow
            Dim rowTBL_ACCTOUNT_SECURITYRow As TBL_ACCTOUNT_SECURITYRow = CType(Me.NewRow,TBL_ACCTOUNT_SECURITYRow)
            rowTBL_ACCTOUNT_SECURITYRow.ItemArray = New Object() {Nothing, ACCT_ID, ACCT_LOAD, ACCT_REANONLY, ACCT_DELETE, ACCT_COMMENT, ACCT_VERSION, ACCT_CREATECOPY, ACCT_DUPLICATE, ACCT_DOC_SUB_CAT_ID}
            Me.Rows.Add(rowTBL_ACCTOUNT_SECURITYRow)
            Return rowTBL_ACCTOUNT_SECURITYRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByACC_PER_ID(ByVal ACC_PER_ID As Integer) As TBL_ACCTOUNT_SECURITYRow
            Return CType(Me.Rows.Find(New Object() {ACC_PER_ID}),TBL_ACCTOUNT_SECURITYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBL_ACCTOUNT_SECURITYDataTable = CType(MyBase.Clone,TBL_ACCTOUNT_SECURITYDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBL_ACCTOUNT_SECURITYDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnACC_PER_ID = MyBase.Columns("ACC_PER_ID")
            Me.columnACCT_ID = MyBase.Columns("ACCT_ID")
            Me.columnACCT_LOAD = MyBase.Columns("ACCT_LOAD")
            Me.columnACCT_REANONLY = MyBase.Columns("ACCT_REANONLY")
            Me.columnACCT_DELETE = MyBase.Columns("ACCT_DELETE")
            Me.columnACCT_COMMENT = MyBase.Columns("ACCT_COMMENT")
            Me.columnACCT_VERSION = MyBase.Columns("ACCT_VERSION")
            Me.columnACCT_CREATECOPY = MyBase.Columns("ACCT_CREATECOPY")
            Me.columnACCT_DUPLICATE = MyBase.Columns("ACCT_DUPLICATE")
            Me.columnACCT_DOC_SUB_CAT_ID = MyBase.Columns("ACCT_DOC_SUB_CAT_ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnACC_PER_ID = New Global.System.Data.DataColumn("ACC_PER_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PER_ID)
            Me.columnACCT_ID = New Global.System.Data.DataColumn("ACCT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_ID)
            Me.columnACCT_LOAD = New Global.System.Data.DataColumn("ACCT_LOAD", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_LOAD)
            Me.columnACCT_REANONLY = New Global.System.Data.DataColumn("ACCT_REANONLY", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_REANONLY)
            Me.columnACCT_DELETE = New Global.System.Data.DataColumn("ACCT_DELETE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_DELETE)
            Me.columnACCT_COMMENT = New Global.System.Data.DataColumn("ACCT_COMMENT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_COMMENT)
            Me.columnACCT_VERSION = New Global.System.Data.DataColumn("ACCT_VERSION", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_VERSION)
            Me.columnACCT_CREATECOPY = New Global.System.Data.DataColumn("ACCT_CREATECOPY", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_CREATECOPY)
            Me.columnACCT_DUPLICATE = New Global.System.Data.DataColumn("ACCT_DUPLICATE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_DUPLICATE)
            Me.columnACCT_DOC_SUB_CAT_ID = New Global.System.Data.DataColumn("ACCT_DOC_SUB_CAT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_DOC_SUB_CAT_ID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnACC_PER_ID}, true))
            Me.columnACC_PER_ID.AutoIncrement = true
            Me.columnACC_PER_ID.AllowDBNull = false
            Me.columnACC_PER_ID.ReadOnly = true
            Me.columnACC_PER_ID.Unique = true
            Me.columnACCT_ID.AllowDBNull = false
            Me.columnACCT_LOAD.AllowDBNull = false
            Me.columnACCT_REANONLY.AllowDBNull = false
            Me.columnACCT_DELETE.AllowDBNull = false
            Me.columnACCT_COMMENT.AllowDBNull = false
            Me.columnACCT_VERSION.AllowDBNull = false
            Me.columnACCT_CREATECOPY.AllowDBNull = false
            Me.columnACCT_DUPLICATE.AllowDBNull = false
            Me.columnACCT_DOC_SUB_CAT_ID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTBL_ACCTOUNT_SECURITYRow() As TBL_ACCTOUNT_SECURITYRow
            Return CType(Me.NewRow,TBL_ACCTOUNT_SECURITYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBL_ACCTOUNT_SECURITYRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBL_ACCTOUNT_SECURITYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TBL_ACCTOUNT_SECURITYRowChanged(Me, New TBL_ACCTOUNT_SECURITYRowChangeEvent(CType(e.Row,TBL_ACCTOUNT_SECURITYRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TBL_ACCTOUNT_SECURITYRowChanging(Me, New TBL_ACCTOUNT_SECURITYRowChangeEvent(CType(e.Row,TBL_ACCTOUNT_SECURITYRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TBL_ACCTOUNT_SECURITYRowDeleted(Me, New TBL_ACCTOUNT_SECURITYRowChangeEvent(CType(e.Row,TBL_ACCTOUNT_SECURITYRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TBL_ACCTOUNT_SECURITYRowDeleting(Me, New TBL_ACCTOUNT_SECURITYRowChangeEvent(CType(e.Row,TBL_ACCTOUNT_SECURITYRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTBL_ACCTOUNT_SECURITYRow(ByVal row As TBL_ACCTOUNT_SECURITYRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsTempList = New DsTempList()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TBL_ACCTOUNT_SECURITYDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TempListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDOC_ID As Global.System.Data.DataColumn
        
        Private columnDOC_CAT_ID As Global.System.Data.DataColumn
        
        Private columnDOC_SUB_CAT_ID As Global.System.Data.DataColumn
        
        Private columnDOC As Global.System.Data.DataColumn
        
        Private columnDOC_TYPE As Global.System.Data.DataColumn
        
        Private columnDOC_DATE As Global.System.Data.DataColumn
        
        Private columnDOC_VERSION As Global.System.Data.DataColumn
        
        Private columnDOC_NAME As Global.System.Data.DataColumn
        
        Private columnDOC_EXT As Global.System.Data.DataColumn
        
        Private columnDOC_AUTHOR As Global.System.Data.DataColumn
        
        Private columnDOC_SUBJECT As Global.System.Data.DataColumn
        
        Private columnDOC_KEYWORDS As Global.System.Data.DataColumn
        
        Private columnDOC_TEXT As Global.System.Data.DataColumn
        
        Private columnDOC_INUSE As Global.System.Data.DataColumn
        
        Private columnDOC_USERID As Global.System.Data.DataColumn
        
        Private columnDOC_PATH As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TempList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOC_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOC_CAT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_CAT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOC_SUB_CAT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_SUB_CAT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOC_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOC_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_DATE
            End Get
        End Property
        
        Public Event TempListRowChanging As TempListRowChangeEventHandler
        
        Public Event TempListRowChanged As TempListRowChangeEventHandler
        
        Public Event TempListRowDeleting As TempListRowChangeEventHandler
        
        Public Event TempListRowDeleted As TempListRowChangeEventHandler
        
    End Class
    
End Class
