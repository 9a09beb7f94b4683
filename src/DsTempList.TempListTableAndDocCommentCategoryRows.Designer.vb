Option Strict Off
Option Explicit On

Partial Public Class DsTempList
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TempListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property DOC_INUSEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_INUSE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOC_USERIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_USERID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOC_PATHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_PATH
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TempListRow
            Get
                Return CType(Me.Rows(index),TempListRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTempListRow(ByVal row As TempListRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTempListRow( _
                    ByVal DOC_CAT_ID As Integer,  _
                    ByVal DOC_SUB_CAT_ID As Integer,  _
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
                    ByVal DOC_USERID As Integer,  _
                    ByVal DOC_PATH As String) As TempListRow
            Dim rowTempListRow As TempListRow = CType(Me.NewRow,TempListRow)
            rowTempListRow.ItemArray = New Object() {Nothing, DOC_CAT_ID, DOC_SUB_CAT_ID, DOC, DOC_TYPE, DOC_DATE, DOC_VERSION, DOC_NAME, DOC_EXT, DOC_AUTHOR, DOC_SUBJECT, DOC_KEYWORDS, DOC_TEXT, DOC_INUSE, DOC_USERID, DOC_PATH}
            Me.Rows.Add(rowTempListRow)
            Return rowTempListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDOC_ID(ByVal DOC_ID As Integer) As TempListRow
            Return CType(Me.Rows.Find(New Object() {DOC_ID}),TempListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TempListDataTable = CType(MyBase.Clone,TempListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TempListDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            Me.columnDOC_PATH = MyBase.Columns("DOC_PATH")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            Me.columnDOC_PATH = New Global.System.Data.DataColumn("DOC_PATH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_PATH)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDOC_ID}, true))
            Me.columnDOC_ID.AutoIncrement = true
            Me.columnDOC_ID.AllowDBNull = false
            Me.columnDOC_ID.ReadOnly = true
            Me.columnDOC_ID.Unique = true
            Me.columnDOC_CAT_ID.AllowDBNull = false
            Me.columnDOC_SUB_CAT_ID.AllowDBNull = false
            Me.columnDOC_TYPE.AllowDBNull = false
            Me.columnDOC_TYPE.MaxLength = 50
            Me.columnDOC_DATE.AllowDBNull = false
            Me.columnDOC_VERSION.AllowDBNull = false
            Me.columnDOC_NAME.AllowDBNull = false
            Me.columnDOC_NAME.MaxLength = 50
            Me.columnDOC_EXT.AllowDBNull = false
            Me.columnDOC_EXT.MaxLength = 5
            Me.columnDOC_AUTHOR.MaxLength = 85
            Me.columnDOC_SUBJECT.MaxLength = 100
            Me.columnDOC_KEYWORDS.MaxLength = 255
            Me.columnDOC_TEXT.MaxLength = 2147483647
            Me.columnDOC_PATH.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTempListRow() As TempListRow
            Return CType(Me.NewRow,TempListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TempListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TempListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TempListRowChanged(Me, New TempListRowChangeEvent(CType(e.Row,TempListRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TempListRowChanging(Me, New TempListRowChangeEvent(CType(e.Row,TempListRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TempListRowDeleted(Me, New TempListRowChangeEvent(CType(e.Row,TempListRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TempListRowDeleting(Me, New TempListRowChangeEvent(CType(e.Row,TempListRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTempListRow(ByVal row As TempListRow)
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
            attribute2.FixedValue = "TempListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
        
        Private Sub TempListDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.DOC_KEYWORDSColumn.ColumnName) Then
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TBL_DOCRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBL_DOC As TBL_DOCDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBL_DOC = CType(Me.Table,TBL_DOCDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_ID() As Integer
            Get
                Return CType(Me(Me.tableTBL_DOC.DOC_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTBL_DOC.DOC_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_CAT_ID() As Integer
            Get
                Return CType(Me(Me.tableTBL_DOC.DOC_CAT_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTBL_DOC.DOC_CAT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_SUB_CAT_ID() As Integer
            Get
                Return CType(Me(Me.tableTBL_DOC.DOC_SUB_CAT_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTBL_DOC.DOC_SUB_CAT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC() As Byte()
            Get
                Return CType(Me(Me.tableTBL_DOC.DOCColumn),Byte())
            End Get
            Set
                Me(Me.tableTBL_DOC.DOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_TYPE() As String
            Get
                Return CType(Me(Me.tableTBL_DOC.DOC_TYPEColumn),String)
            End Get
            Set
                Me(Me.tableTBL_DOC.DOC_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_DATE() As Date
            Get
                Return CType(Me(Me.tableTBL_DOC.DOC_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableTBL_DOC.DOC_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_VERSION() As Decimal
            Get
                Return CType(Me(Me.tableTBL_DOC.DOC_VERSIONColumn),Decimal)
            End Get
            Set
                Me(Me.tableTBL_DOC.DOC_VERSIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_NAME() As String
            Get
                Return CType(Me(Me.tableTBL_DOC.DOC_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableTBL_DOC.DOC_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_EXT() As String
            Get
                Return CType(Me(Me.tableTBL_DOC.DOC_EXTColumn),String)
            End Get
            Set
                Me(Me.tableTBL_DOC.DOC_EXTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_AUTHOR() As String
            Get
                Return CType(Me(Me.tableTBL_DOC.DOC_AUTHORColumn),String)
            End Get
            Set
                Me(Me.tableTBL_DOC.DOC_AUTHORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_SUBJECT() As String
            Get
                Return CType(Me(Me.tableTBL_DOC.DOC_SUBJECTColumn),String)
            End Get
            Set
                Me(Me.tableTBL_DOC.DOC_SUBJECTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_KEYWORDS() As String
            Get
                Return CType(Me(Me.tableTBL_DOC.DOC_KEYWORDSColumn),String)
            End Get
            Set
                Me(Me.tableTBL_DOC.DOC_KEYWORDSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_TEXT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL_DOC.DOC_TEXTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOC_TEXT' in table 'TBL_DOC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL_DOC.DOC_TEXTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_INUSE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTBL_DOC.DOC_INUSEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOC_INUSE' in table 'TBL_DOC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL_DOC.DOC_INUSEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_USERID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBL_DOC.DOC_USERIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOC_USERID' in table 'TBL_DOC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL_DOC.DOC_USERIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TBL_DOC_CATRow() As TBL_DOC_CATRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TBL_DOC_TBL_DOC_CAT")),TBL_DOC_CATRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TBL_DOC_TBL_DOC_CAT"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TBL_DOC_SUB_CATRow() As TBL_DOC_SUB_CATRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TBL_DOC_TBL_DOC_SUB_CAT")),TBL_DOC_SUB_CATRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TBL_DOC_TBL_DOC_SUB_CAT"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOC_TEXTNull() As Boolean
            Return Me.IsNull(Me.tableTBL_DOC.DOC_TEXTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOC_TEXTNull()
            Me(Me.tableTBL_DOC.DOC_TEXTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOC_INUSENull() As Boolean
            Return Me.IsNull(Me.tableTBL_DOC.DOC_INUSEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOC_INUSENull()
            Me(Me.tableTBL_DOC.DOC_INUSEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOC_USERIDNull() As Boolean
            Return Me.IsNull(Me.tableTBL_DOC.DOC_USERIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOC_USERIDNull()
            Me(Me.tableTBL_DOC.DOC_USERIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTBL_DOC_COMMENTRows() As TBL_DOC_COMMENTRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TBL_DOC_COMMENT_TBL_DOC")),TBL_DOC_COMMENTRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TBL_DOC_COMMENTRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBL_DOC_COMMENT As TBL_DOC_COMMENTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBL_DOC_COMMENT = CType(Me.Table,TBL_DOC_COMMENTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMMENT_ID() As Integer
            Get
                Return CType(Me(Me.tableTBL_DOC_COMMENT.COMMENT_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTBL_DOC_COMMENT.COMMENT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMMENT_DOC_ID() As Integer
            Get
                Return CType(Me(Me.tableTBL_DOC_COMMENT.COMMENT_DOC_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTBL_DOC_COMMENT.COMMENT_DOC_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMMENT_TITLE() As String
            Get
                Return CType(Me(Me.tableTBL_DOC_COMMENT.COMMENT_TITLEColumn),String)
            End Get
            Set
                Me(Me.tableTBL_DOC_COMMENT.COMMENT_TITLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMMENT_DESC() As String
            Get
                Return CType(Me(Me.tableTBL_DOC_COMMENT.COMMENT_DESCColumn),String)
            End Get
            Set
                Me(Me.tableTBL_DOC_COMMENT.COMMENT_DESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMMENT_DATE() As Date
            Get
                Return CType(Me(Me.tableTBL_DOC_COMMENT.COMMENT_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableTBL_DOC_COMMENT.COMMENT_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TBL_DOCRow() As TBL_DOCRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TBL_DOC_COMMENT_TBL_DOC")),TBL_DOCRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TBL_DOC_COMMENT_TBL_DOC"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TBL_DOC_CATRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBL_DOC_CAT As TBL_DOC_CATDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBL_DOC_CAT = CType(Me.Table,TBL_DOC_CATDataTable)
        End Sub
        
    End Class
    
End Class
