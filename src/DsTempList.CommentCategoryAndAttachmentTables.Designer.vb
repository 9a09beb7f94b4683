Option Strict Off
Option Explicit On

Partial Public Class DsTempList
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBL_DOC_COMMENTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTBL_DOC_COMMENTRow() As TBL_DOC_COMMENTRow
            Return CType(Me.NewRow,TBL_DOC_COMMENTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBL_DOC_COMMENTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBL_DOC_COMMENTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TBL_DOC_COMMENTRowChanged(Me, New TBL_DOC_COMMENTRowChangeEvent(CType(e.Row,TBL_DOC_COMMENTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TBL_DOC_COMMENTRowChanging(Me, New TBL_DOC_COMMENTRowChangeEvent(CType(e.Row,TBL_DOC_COMMENTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TBL_DOC_COMMENTRowDeleted(Me, New TBL_DOC_COMMENTRowChangeEvent(CType(e.Row,TBL_DOC_COMMENTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TBL_DOC_COMMENTRowDeleting(Me, New TBL_DOC_COMMENTRowChangeEvent(CType(e.Row,TBL_DOC_COMMENTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTBL_DOC_COMMENTRow(ByVal row As TBL_DOC_COMMENTRow)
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
            attribute2.FixedValue = "TBL_DOC_COMMENTDataTable"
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
    Public Class TBL_DOC_CATDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDOC_CAT_ID As Global.System.Data.DataColumn
        
        Private columnDOC_CAT_TYPE As Global.System.Data.DataColumn
        
        Private columnDOC_CAT_DESC As Global.System.Data.DataColumn
        
        Private columnDOC_CAT_ACTIVE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBL_DOC_CAT"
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
        Public ReadOnly Property DOC_CAT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_CAT_ID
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
        Public ReadOnly Property DOC_CAT_ACTIVEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_CAT_ACTIVE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBL_DOC_CATRow
            Get
                Return CType(Me.Rows(index),TBL_DOC_CATRow)
            End Get
        End Property
        
        Public Event TBL_DOC_CATRowChanging As TBL_DOC_CATRowChangeEventHandler
        
        Public Event TBL_DOC_CATRowChanged As TBL_DOC_CATRowChangeEventHandler
        
        Public Event TBL_DOC_CATRowDeleting As TBL_DOC_CATRowChangeEventHandler
        
        Public Event TBL_DOC_CATRowDeleted As TBL_DOC_CATRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBL_DOC_CATRow(ByVal row As TBL_DOC_CATRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTBL_DOC_CATRow(ByVal DOC_CAT_TYPE As String, ByVal DOC_CAT_DESC As String, ByVal DOC_CAT_ACTIVE As Boolean) As TBL_DOC_CATRow
            Dim rowTBL_DOC_CATRow As TBL_DOC_CATRow = CType(Me.NewRow,TBL_DOC_CATRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, DOC_CAT_TYPE, DOC_CAT_DESC, DOC_CAT_ACTIVE}
            rowTBL_DOC_CATRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBL_DOC_CATRow)
            Return rowTBL_DOC_CATRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDOC_CAT_ID(ByVal DOC_CAT_ID As Integer) As TBL_DOC_CATRow
            Return CType(Me.Rows.Find(New Object() {DOC_CAT_ID}),TBL_DOC_CATRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBL_DOC_CATDataTable = CType(MyBase.Clone,TBL_DOC_CATDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBL_DOC_CATDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDOC_CAT_ID = MyBase.Columns("DOC_CAT_ID")
            Me.columnDOC_CAT_TYPE = MyBase.Columns("DOC_CAT_TYPE")
            Me.columnDOC_CAT_DESC = MyBase.Columns("DOC_CAT_DESC")
            Me.columnDOC_CAT_ACTIVE = MyBase.Columns("DOC_CAT_ACTIVE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDOC_CAT_ID = New Global.System.Data.DataColumn("DOC_CAT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_CAT_ID)
            Me.columnDOC_CAT_TYPE = New Global.System.Data.DataColumn("DOC_CAT_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_CAT_TYPE)
            Me.columnDOC_CAT_DESC = New Global.System.Data.DataColumn("DOC_CAT_DESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_CAT_DESC)
            Me.columnDOC_CAT_ACTIVE = New Global.System.Data.DataColumn("DOC_CAT_ACTIVE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_CAT_ACTIVE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDOC_CAT_ID}, true))
            Me.columnDOC_CAT_ID.AutoIncrement = true
            Me.columnDOC_CAT_ID.AllowDBNull = false
            Me.columnDOC_CAT_ID.ReadOnly = true
            Me.columnDOC_CAT_ID.Unique = true
            Me.columnDOC_CAT_TYPE.AllowDBNull = false
            Me.columnDOC_CAT_TYPE.MaxLength = 50
            Me.columnDOC_CAT_DESC.AllowDBNull = false
            Me.columnDOC_CAT_DESC.MaxLength = 2147483647
            Me.columnDOC_CAT_ACTIVE.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTBL_DOC_CATRow() As TBL_DOC_CATRow
            Return CType(Me.NewRow,TBL_DOC_CATRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBL_DOC_CATRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBL_DOC_CATRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TBL_DOC_CATRowChanged(Me, New TBL_DOC_CATRowChangeEvent(CType(e.Row,TBL_DOC_CATRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TBL_DOC_CATRowChanging(Me, New TBL_DOC_CATRowChangeEvent(CType(e.Row,TBL_DOC_CATRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TBL_DOC_CATRowDeleted(Me, New TBL_DOC_CATRowChangeEvent(CType(e.Row,TBL_DOC_CATRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TBL_DOC_CATRowDeleting(Me, New TBL_DOC_CATRowChangeEvent(CType(e.Row,TBL_DOC_CATRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTBL_DOC_CATRow(ByVal row As TBL_DOC_CATRow)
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
            attribute2.FixedValue = "TBL_DOC_CATDataTable"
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
    Partial Public Class TBL_ATTCH_DOCDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBL_ATTCH_DOC"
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
        Public ReadOnly Property ATTCH_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTCH_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATTCH_DOC_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTCH_DOC_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATTCH_REF_DOC_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTCH_REF_DOC_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATTCH_NOTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTCH_NOTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATTCH_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTCH_DATE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBL_ATTCH_DOCRow
            Get
                Return CType(Me.Rows(index),TBL_ATTCH_DOCRow)
            End Get
        End Property
        
        Public Event TBL_ATTCH_DOCRowChanging As TBL_ATTCH_DOCRowChangeEventHandler
        
        Public Event TBL_ATTCH_DOCRowChanged As TBL_ATTCH_DOCRowChangeEventHandler
        
        Public Event TBL_ATTCH_DOCRowDeleting As TBL_ATTCH_DOCRowChangeEventHandler
        
        Public Event TBL_ATTCH_DOCRowDeleted As TBL_ATTCH_DOCRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBL_ATTCH_DOCRow(ByVal row As TBL_ATTCH_DOCRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTBL_ATTCH_DOCRow(ByVal ATTCH_DOC_ID As Integer, ByVal ATTCH_REF_DOC_ID As Integer, ByVal ATTCH_NOTE As String, ByVal ATTCH_DATE As Date) As TBL_ATTCH_DOCRow
            Dim rowTBL_ATTCH_DOCRow As TBL_ATTCH_DOCRow = CType(Me.NewRow,TBL_ATTCH_DOCRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ATTCH_DOC_ID, ATTCH_REF_DOC_ID, ATTCH_NOTE, ATTCH_DATE}
            rowTBL_ATTCH_DOCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBL_ATTCH_DOCRow)
            Return rowTBL_ATTCH_DOCRow
        End Function
        
    End Class
    
End Class
