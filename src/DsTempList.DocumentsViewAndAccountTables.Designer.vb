Partial Public Class DsTempList
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_DOCUMENTSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOC_VERSIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_VERSION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOC_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOC_EXTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_EXT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOC_AUTHORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_AUTHOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOC_SUBJECTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_SUBJECT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOC_KEYWORDSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_KEYWORDS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOC_TEXTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_TEXT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOC_CAT_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_CAT_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOC_CAT_DESCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_CAT_DESC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOC_SUB_CAT_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_SUB_CAT_TYPE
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
        Public ReadOnly Property DOC_INUSEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_INUSE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As V_DOCUMENTSRow
            Get
                Return CType(Me.Rows(index),V_DOCUMENTSRow)
            End Get
        End Property
        
        Public Event V_DOCUMENTSRowChanging As V_DOCUMENTSRowChangeEventHandler
        
        Public Event V_DOCUMENTSRowChanged As V_DOCUMENTSRowChangeEventHandler
        
        Public Event V_DOCUMENTSRowDeleting As V_DOCUMENTSRowChangeEventHandler
        
        Public Event V_DOCUMENTSRowDeleted As V_DOCUMENTSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddV_DOCUMENTSRow(ByVal row As V_DOCUMENTSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddV_DOCUMENTSRow( _
                    ByVal DOC_ID As Integer,  _
                    ByVal DOC() As Byte,  _
                    ByVal DOC_TYPE As String,  _
                    ByVal DOC_DATE As Date,  _
                    ByVal DOC_VERSION As Decimal,  _
                    ByVal DOC_NAME As String,  _
                    ByVal DOC_EXT As String,  _
                    ByVal DOC_AUTHOR As String,  _
                    ByVal DOC_SUBJECT As String,  _
                    ByVal DOC_KEYWORDS As String,  _
                    ByVal DOC_TEXT As String,  _
                    ByVal DOC_CAT_TYPE As String,  _
                    ByVal DOC_CAT_DESC As String,  _
                    ByVal DOC_SUB_CAT_TYPE As String,  _
                    ByVal DOC_CAT_ID As Integer,  _
                    ByVal DOC_SUB_CAT_ID As Integer,  _
                    ByVal DOC_INUSE As Boolean) As V_DOCUMENTSRow
            Dim rowV_DOCUMENTSRow As V_DOCUMENTSRow = CType(Me.NewRow,V_DOCUMENTSRow)
            Dim columnValuesArray() As Object = New Object() {DOC_ID, DOC, DOC_TYPE, DOC_DATE, DOC_VERSION, DOC_NAME, DOC_EXT, DOC_AUTHOR, DOC_SUBJECT, DOC_KEYWORDS, DOC_TEXT, DOC_CAT_TYPE, DOC_CAT_DESC, DOC_SUB_CAT_TYPE, DOC_CAT_ID, DOC_SUB_CAT_ID, DOC_INUSE}
            rowV_DOCUMENTSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_DOCUMENTSRow)
            Return rowV_DOCUMENTSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDOC_ID(ByVal DOC_ID As Integer) As V_DOCUMENTSRow
            Return CType(Me.Rows.Find(New Object() {DOC_ID}),V_DOCUMENTSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_DOCUMENTSDataTable = CType(MyBase.Clone,V_DOCUMENTSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_DOCUMENTSDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDOC_ID = MyBase.Columns("DOC_ID")
            Me.columnDOC = MyBase.Columns("DOC")
            Me.columnDOC_TYPE = MyBase.Columns("DOC_TYPE")
            Me.columnDOC_DATE = MyBase.Columns("DOC_DATE")
            Me.columnDOC_VERSION = MyBase.Columns("DOC_VERSION")
            Me.columnDOC_NAME = MyBase.Columns("DOC_NAME")
            Me.columnDOC_EXT = MyBase.Columns("DOC_EXT")
            Me.columnDOC_AUTHOR = MyBase.Columns("DOC_AUTHOR")
            Me.columnDOC_SUBJECT = MyBase.Columns("DOC_SUBJECT")
            Me.columnDOC_KEYWORDS = MyBase.Columns("DOC_KEYWORDS")
            Me.columnDOC_TEXT = MyBase.Columns("DOC_TEXT")
            Me.columnDOC_CAT_TYPE = MyBase.Columns("DOC_CAT_TYPE")
            Me.columnDOC_CAT_DESC = MyBase.Columns("DOC_CAT_DESC")
            Me.columnDOC_SUB_CAT_TYPE = MyBase.Columns("DOC_SUB_CAT_TYPE")
            Me.columnDOC_CAT_ID = MyBase.Columns("DOC_CAT_ID")
            Me.columnDOC_SUB_CAT_ID = MyBase.Columns("DOC_SUB_CAT_ID")
            Me.columnDOC_INUSE = MyBase.Columns("DOC_INUSE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDOC_ID = New Global.System.Data.DataColumn("DOC_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_ID)
            Me.columnDOC = New Global.System.Data.DataColumn("DOC", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC)
            Me.columnDOC_TYPE = New Global.System.Data.DataColumn("DOC_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_TYPE)
            Me.columnDOC_DATE = New Global.System.Data.DataColumn("DOC_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_DATE)
            Me.columnDOC_VERSION = New Global.System.Data.DataColumn("DOC_VERSION", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_VERSION)
            Me.columnDOC_NAME = New Global.System.Data.DataColumn("DOC_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_NAME)
            Me.columnDOC_EXT = New Global.System.Data.DataColumn("DOC_EXT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_EXT)
            Me.columnDOC_AUTHOR = New Global.System.Data.DataColumn("DOC_AUTHOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_AUTHOR)
            Me.columnDOC_SUBJECT = New Global.System.Data.DataColumn("DOC_SUBJECT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_SUBJECT)
            Me.columnDOC_KEYWORDS = New Global.System.Data.DataColumn("DOC_KEYWORDS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_KEYWORDS)
            Me.columnDOC_TEXT = New Global.System.Data.DataColumn("DOC_TEXT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_TEXT)
            Me.columnDOC_CAT_TYPE = New Global.System.Data.DataColumn("DOC_CAT_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_CAT_TYPE)
            Me.columnDOC_CAT_DESC = New Global.System.Data.DataColumn("DOC_CAT_DESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_CAT_DESC)
            Me.columnDOC_SUB_CAT_TYPE = New Global.System.Data.DataColumn("DOC_SUB_CAT_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_SUB_CAT_TYPE)
            Me.columnDOC_CAT_ID = New Global.System.Data.DataColumn("DOC_CAT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_CAT_ID)
            Me.columnDOC_SUB_CAT_ID = New Global.System.Data.DataColumn("DOC_SUB_CAT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_SUB_CAT_ID)
            Me.columnDOC_INUSE = New Global.System.Data.DataColumn("DOC_INUSE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_INUSE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDOC_ID}, true))
            Me.columnDOC_ID.AllowDBNull = false
            Me.columnDOC_ID.Unique = true
            Me.columnDOC.AllowDBNull = false
            Me.columnDOC_TYPE.AllowDBNull = false
            Me.columnDOC_TYPE.MaxLength = 50
            Me.columnDOC_DATE.AllowDBNull = false
            Me.columnDOC_VERSION.AllowDBNull = false
            Me.columnDOC_NAME.AllowDBNull = false
            Me.columnDOC_NAME.MaxLength = 50
            Me.columnDOC_EXT.AllowDBNull = false
            Me.columnDOC_EXT.MaxLength = 5
            Me.columnDOC_AUTHOR.AllowDBNull = false
            Me.columnDOC_AUTHOR.MaxLength = 85
            Me.columnDOC_SUBJECT.AllowDBNull = false
            Me.columnDOC_SUBJECT.MaxLength = 100
            Me.columnDOC_KEYWORDS.AllowDBNull = false
            Me.columnDOC_KEYWORDS.MaxLength = 255
            Me.columnDOC_TEXT.MaxLength = 2147483647
            Me.columnDOC_CAT_TYPE.AllowDBNull = false
            Me.columnDOC_CAT_TYPE.MaxLength = 50
            Me.columnDOC_CAT_DESC.AllowDBNull = false
            Me.columnDOC_CAT_DESC.MaxLength = 2147483647
            Me.columnDOC_SUB_CAT_TYPE.AllowDBNull = false
            Me.columnDOC_SUB_CAT_TYPE.MaxLength = 50
            Me.columnDOC_CAT_ID.AllowDBNull = false
            Me.columnDOC_SUB_CAT_ID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewV_DOCUMENTSRow() As V_DOCUMENTSRow
            Return CType(Me.NewRow,V_DOCUMENTSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V_DOCUMENTSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V_DOCUMENTSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.V_DOCUMENTSRowChangedEvent) Is Nothing) Then
                RaiseEvent V_DOCUMENTSRowChanged(Me, New V_DOCUMENTSRowChangeEvent(CType(e.Row,V_DOCUMENTSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.V_DOCUMENTSRowChangingEvent) Is Nothing) Then
                RaiseEvent V_DOCUMENTSRowChanging(Me, New V_DOCUMENTSRowChangeEvent(CType(e.Row,V_DOCUMENTSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.V_DOCUMENTSRowDeletedEvent) Is Nothing) Then
                RaiseEvent V_DOCUMENTSRowDeleted(Me, New V_DOCUMENTSRowChangeEvent(CType(e.Row,V_DOCUMENTSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.V_DOCUMENTSRowDeletingEvent) Is Nothing) Then
                RaiseEvent V_DOCUMENTSRowDeleting(Me, New V_DOCUMENTSRowChangeEvent(CType(e.Row,V_DOCUMENTSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveV_DOCUMENTSRow(ByVal row As V_DOCUMENTSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DsTempList = New DsTempList
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "V_DOCUMENTSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TBL_ACCOUNTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnACCT_ID As Global.System.Data.DataColumn
        
        Private columnACCT_NAME As Global.System.Data.DataColumn
        
        Private columnACCT_LASTNAME As Global.System.Data.DataColumn
        
        Private columnACCT_ADD1 As Global.System.Data.DataColumn
        
        Private columnACCT_ADD2 As Global.System.Data.DataColumn
        
        Private columnACCT_ADD3 As Global.System.Data.DataColumn
        
        Private columnACCT_CITY As Global.System.Data.DataColumn
        
        Private columnACCT_STATE As Global.System.Data.DataColumn
        
        Private columnACCT_ZIPCODE As Global.System.Data.DataColumn
        
        Private columnACCT_ZIPCODE2 As Global.System.Data.DataColumn
        
        Private columnACCT_PHY1 As Global.System.Data.DataColumn
        
        Private columnACCT_PHY2 As Global.System.Data.DataColumn
        
        Private columnACCT_PHY3 As Global.System.Data.DataColumn
        
        Private columnACCT_PHYCITY As Global.System.Data.DataColumn
        
        Private columnACCT_PHYSTATE As Global.System.Data.DataColumn
        
        Private columnACCT_PHYZIPCODE As Global.System.Data.DataColumn
        
        Private columnACCT_EMAIL As Global.System.Data.DataColumn
        
        Private columnACCT_USERNAME As Global.System.Data.DataColumn
        
        Private columnACCT_PASSWORD As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBL_ACCOUNT"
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
        Public ReadOnly Property ACCT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCT_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCT_LASTNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_LASTNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCT_ADD1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_ADD1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCT_ADD2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_ADD2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCT_ADD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_ADD3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCT_CITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_CITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCT_STATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_STATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCT_ZIPCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_ZIPCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCT_ZIPCODE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_ZIPCODE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCT_PHY1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_PHY1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCT_PHY2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_PHY2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCT_PHY3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_PHY3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCT_PHYCITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_PHYCITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCT_PHYSTATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_PHYSTATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCT_PHYZIPCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_PHYZIPCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCT_EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_EMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCT_USERNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_USERNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCT_PASSWORDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_PASSWORD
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBL_ACCOUNTRow
            Get
                Return CType(Me.Rows(index),TBL_ACCOUNTRow)
            End Get
        End Property
        
    End Class
    
End Class
