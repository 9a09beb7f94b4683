Option Strict Off
Option Explicit On

Partial Public Class DsTempList
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBL_DOCDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property DOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property DOC_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property DOC_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property DOC_VERSIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_VERSION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property DOC_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property DOC_EXTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_EXT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property DOC_AUTHORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_AUTHOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property DOC_SUBJECTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_SUBJECT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property DOC_KEYWORDSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_KEYWORDS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property DOC_TEXTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_TEXT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property DOC_INUSEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_INUSE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property DOC_USERIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_USERID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBL_DOCRow
            Get
                Return CType(Me.Rows(index),TBL_DOCRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Sub AddTBL_DOCRow(ByVal row As TBL_DOCRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Function AddTBL_DOCRow( _
                    ByVal parentTBL_DOC_CATRowByFK_TBL_DOC_TBL_DOC_CAT As TBL_DOC_CATRow,  _
                    ByVal parentTBL_DOC_SUB_CATRowByFK_TBL_DOC_TBL_DOC_SUB_CAT As TBL_DOC_SUB_CATRow,  _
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
                    ByVal DOC_INUSE As Boolean,  _
                    ByVal DOC_USERID As Integer) As TBL_DOCRow
            Dim rowTBL_DOCRow As TBL_DOCRow = CType(Me.NewRow,TBL_DOCRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, parentTBL_DOC_CATRowByFK_TBL_DOC_TBL_DOC_CAT(0), parentTBL_DOC_SUB_CATRowByFK_TBL_DOC_TBL_DOC_SUB_CAT(0), DOC, DOC_TYPE, DOC_DATE, DOC_VERSION, DOC_NAME, DOC_EXT, DOC_AUTHOR, DOC_SUBJECT, DOC_KEYWORDS, DOC_TEXT, DOC_INUSE, DOC_USERID}
            rowTBL_DOCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBL_DOCRow)
            Return rowTBL_DOCRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function FindByDOC_ID( _
                    ByVal DOC_ID As Integer) As TBL_DOCRow
            Return CType(Me.Rows.Find(New Object() {DOC_ID}),TBL_DOCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBL_DOCDataTable = CType(MyBase.Clone,TBL_DOCDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBL_DOCDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDOC_ID = MyBase.Columns("DOC_ID")
            Me.columnDOC_CAT_ID = MyBase.Columns("DOC_CAT_ID")
            Me.columnDOC_SUB_CAT_ID = MyBase.Columns("DOC_SUB_CAT_ID")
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
            Me.columnDOC_INUSE = MyBase.Columns("DOC_INUSE")
            Me.columnDOC_USERID = MyBase.Columns("DOC_USERID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDOC_ID = New Global.System.Data.DataColumn("DOC_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_ID)
            Me.columnDOC_CAT_ID = New Global.System.Data.DataColumn("DOC_CAT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_CAT_ID)
            Me.columnDOC_SUB_CAT_ID = New Global.System.Data.DataColumn("DOC_SUB_CAT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_SUB_CAT_ID)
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
            Me.columnDOC_INUSE = New Global.System.Data.DataColumn("DOC_INUSE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_INUSE)
            Me.columnDOC_USERID = New Global.System.Data.DataColumn("DOC_USERID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_USERID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDOC_ID}, true))
            Me.columnDOC_ID.AutoIncrement = true
            Me.columnDOC_ID.AllowDBNull = false
            Me.columnDOC_ID.ReadOnly = true
            Me.columnDOC_ID.Unique = true
            Me.columnDOC_CAT_ID.AllowDBNull = false
            Me.columnDOC_SUB_CAT_ID.AllowDBNull = false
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function NewTBL_DOCRow() As TBL_DOCRow
            Return CType(Me.NewRow,TBL_DOCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBL_DOCRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBL_DOCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TBL_DOCRowChanged(Me, New TBL_DOCRowChangeEvent(CType(e.Row,TBL_DOCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TBL_DOCRowChanging(Me, New TBL_DOCRowChangeEvent(CType(e.Row,TBL_DOCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TBL_DOCRowDeleted(Me, New TBL_DOCRowChangeEvent(CType(e.Row,TBL_DOCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TBL_DOCRowDeleting(Me, New TBL_DOCRowChangeEvent(CType(e.Row,TBL_DOCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub RemoveTBL_DOCRow(ByVal row As TBL_DOCRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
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
            attribute2.FixedValue = "TBL_DOCDataTable"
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
    Partial Public Class TBL_DOC_COMMENTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCOMMENT_ID As Global.System.Data.DataColumn
        
        Private columnCOMMENT_DOC_ID As Global.System.Data.DataColumn
        
        Private columnCOMMENT_TITLE As Global.System.Data.DataColumn
        
        Private columnCOMMENT_DESC As Global.System.Data.DataColumn
        
        Private columnCOMMENT_DATE As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event TBL_DOC_COMMENTRowChanging As TBL_DOC_COMMENTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event TBL_DOC_COMMENTRowChanged As TBL_DOC_COMMENTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event TBL_DOC_COMMENTRowDeleting As TBL_DOC_COMMENTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event TBL_DOC_COMMENTRowDeleted As TBL_DOC_COMMENTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBL_DOC_COMMENT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property COMMENT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property COMMENT_DOC_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENT_DOC_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property COMMENT_TITLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENT_TITLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property COMMENT_DESCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENT_DESC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property COMMENT_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENT_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBL_DOC_COMMENTRow
            Get
                Return CType(Me.Rows(index),TBL_DOC_COMMENTRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Sub AddTBL_DOC_COMMENTRow(ByVal row As TBL_DOC_COMMENTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Function AddTBL_DOC_COMMENTRow(ByVal parentTBL_DOCRowByFK_TBL_DOC_COMMENT_TBL_DOC As TBL_DOCRow, ByVal COMMENT_TITLE As String, ByVal COMMENT_DESC As String, ByVal COMMENT_DATE As Date) As TBL_DOC_COMMENTRow
            Dim rowTBL_DOC_COMMENTRow As TBL_DOC_COMMENTRow = CType(Me.NewRow,TBL_DOC_COMMENTRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, parentTBL_DOCRowByFK_TBL_DOC_COMMENT_TBL_DOC(0), COMMENT_TITLE, COMMENT_DESC, COMMENT_DATE}
            rowTBL_DOC_COMMENTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBL_DOC_COMMENTRow)
            Return rowTBL_DOC_COMMENTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function FindByCOMMENT_ID(ByVal COMMENT_ID As Integer) As TBL_DOC_COMMENTRow
            Return CType(Me.Rows.Find(New Object() {COMMENT_ID}),TBL_DOC_COMMENTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBL_DOC_COMMENTDataTable = CType(MyBase.Clone,TBL_DOC_COMMENTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBL_DOC_COMMENTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCOMMENT_ID = MyBase.Columns("COMMENT_ID")
            Me.columnCOMMENT_DOC_ID = MyBase.Columns("COMMENT_DOC_ID")
            Me.columnCOMMENT_TITLE = MyBase.Columns("COMMENT_TITLE")
            Me.columnCOMMENT_DESC = MyBase.Columns("COMMENT_DESC")
            Me.columnCOMMENT_DATE = MyBase.Columns("COMMENT_DATE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCOMMENT_ID = New Global.System.Data.DataColumn("COMMENT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMENT_ID)
            Me.columnCOMMENT_DOC_ID = New Global.System.Data.DataColumn("COMMENT_DOC_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMENT_DOC_ID)
            Me.columnCOMMENT_TITLE = New Global.System.Data.DataColumn("COMMENT_TITLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMENT_TITLE)
            Me.columnCOMMENT_DESC = New Global.System.Data.DataColumn("COMMENT_DESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMENT_DESC)
            Me.columnCOMMENT_DATE = New Global.System.Data.DataColumn("COMMENT_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMENT_DATE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCOMMENT_ID}, true))
            Me.columnCOMMENT_ID.AutoIncrement = true
            Me.columnCOMMENT_ID.AllowDBNull = false
            Me.columnCOMMENT_ID.ReadOnly = true
            Me.columnCOMMENT_ID.Unique = true
            Me.columnCOMMENT_DOC_ID.AllowDBNull = false
            Me.columnCOMMENT_TITLE.AllowDBNull = false
            Me.columnCOMMENT_TITLE.MaxLength = 100
            Me.columnCOMMENT_DESC.AllowDBNull = false
            Me.columnCOMMENT_DESC.MaxLength = 2147483647
            Me.columnCOMMENT_DATE.AllowDBNull = false
        End Sub
        
    End Class
    
End Class
