Option Strict Off
Option Explicit On

Partial Public Class DsTempList
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBL_ATTCH_DOCDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnATTCH_ID As Global.System.Data.DataColumn
        
        Private columnATTCH_DOC_ID As Global.System.Data.DataColumn
        
        Private columnATTCH_REF_DOC_ID As Global.System.Data.DataColumn
        
        Private columnATTCH_NOTE As Global.System.Data.DataColumn
        
        Private columnATTCH_DATE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByATTCH_ID(ByVal ATTCH_ID As Integer) As TBL_ATTCH_DOCRow
            Return CType(Me.Rows.Find(New Object() {ATTCH_ID}),TBL_ATTCH_DOCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBL_ATTCH_DOCDataTable = CType(MyBase.Clone,TBL_ATTCH_DOCDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBL_ATTCH_DOCDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnATTCH_ID = MyBase.Columns("ATTCH_ID")
            Me.columnATTCH_DOC_ID = MyBase.Columns("ATTCH_DOC_ID")
            Me.columnATTCH_REF_DOC_ID = MyBase.Columns("ATTCH_REF_DOC_ID")
            Me.columnATTCH_NOTE = MyBase.Columns("ATTCH_NOTE")
            Me.columnATTCH_DATE = MyBase.Columns("ATTCH_DATE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnATTCH_ID = New Global.System.Data.DataColumn("ATTCH_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTCH_ID)
            Me.columnATTCH_DOC_ID = New Global.System.Data.DataColumn("ATTCH_DOC_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTCH_DOC_ID)
            Me.columnATTCH_REF_DOC_ID = New Global.System.Data.DataColumn("ATTCH_REF_DOC_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTCH_REF_DOC_ID)
            Me.columnATTCH_NOTE = New Global.System.Data.DataColumn("ATTCH_NOTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTCH_NOTE)
            Me.columnATTCH_DATE = New Global.System.Data.DataColumn("ATTCH_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTCH_DATE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnATTCH_ID}, true))
            Me.columnATTCH_ID.AutoIncrement = true
            Me.columnATTCH_ID.AllowDBNull = false
            Me.columnATTCH_ID.ReadOnly = true
            Me.columnATTCH_ID.Unique = true
            Me.columnATTCH_DOC_ID.AllowDBNull = false
            Me.columnATTCH_REF_DOC_ID.AllowDBNull = false
            Me.columnATTCH_NOTE.AllowDBNull = false
            Me.columnATTCH_NOTE.MaxLength = 2147483647
            Me.columnATTCH_DATE.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTBL_ATTCH_DOCRow() As TBL_ATTCH_DOCRow
            Return CType(Me.NewRow,TBL_ATTCH_DOCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBL_ATTCH_DOCRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBL_ATTCH_DOCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TBL_ATTCH_DOCRowChangedEvent) Is Nothing) Then
                RaiseEvent TBL_ATTCH_DOCRowChanged(Me, New TBL_ATTCH_DOCRowChangeEvent(CType(e.Row,TBL_ATTCH_DOCRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TBL_ATTCH_DOCRowChangingEvent) Is Nothing) Then
                RaiseEvent TBL_ATTCH_DOCRowChanging(Me, New TBL_ATTCH_DOCRowChangeEvent(CType(e.Row,TBL_ATTCH_DOCRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TBL_ATTCH_DOCRowDeletedEvent) Is Nothing) Then
                RaiseEvent TBL_ATTCH_DOCRowDeleted(Me, New TBL_ATTCH_DOCRowChangeEvent(CType(e.Row,TBL_ATTCH_DOCRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TBL_ATTCH_DOCRowDeletingEvent) Is Nothing) Then
                RaiseEvent TBL_ATTCH_DOCRowDeleting(Me, New TBL_ATTCH_DOCRowChangeEvent(CType(e.Row,TBL_ATTCH_DOCRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTBL_ATTCH_DOCRow(ByVal row As TBL_ATTCH_DOCRow)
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
            attribute2.FixedValue = "TBL_ATTCH_DOCDataTable"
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
    Partial Public Class TBL_DOC_SUB_CATDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDOC_SUB_CAT_ID As Global.System.Data.DataColumn
        
        Private columnDOC_CAT_ID As Global.System.Data.DataColumn
        
        Private columnDOC_SUB_CAT_TYPE As Global.System.Data.DataColumn
        
        Private columnDOC_SUB_CAT_DESC As Global.System.Data.DataColumn
        
        Private columnDOC_SUB_CAT_ACTIVE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBL_DOC_SUB_CAT"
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
        Public ReadOnly Property DOC_SUB_CAT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_SUB_CAT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOC_CAT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_CAT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOC_SUB_CAT_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_SUB_CAT_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOC_SUB_CAT_DESCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_SUB_CAT_DESC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOC_SUB_CAT_ACTIVEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_SUB_CAT_ACTIVE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBL_DOC_SUB_CATRow
            Get
                Return CType(Me.Rows(index),TBL_DOC_SUB_CATRow)
            End Get
        End Property
        
        Public Event TBL_DOC_SUB_CATRowChanging As TBL_DOC_SUB_CATRowChangeEventHandler
        
        Public Event TBL_DOC_SUB_CATRowChanged As TBL_DOC_SUB_CATRowChangeEventHandler
        
        Public Event TBL_DOC_SUB_CATRowDeleting As TBL_DOC_SUB_CATRowChangeEventHandler
        
        Public Event TBL_DOC_SUB_CATRowDeleted As TBL_DOC_SUB_CATRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBL_DOC_SUB_CATRow(ByVal row As TBL_DOC_SUB_CATRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTBL_DOC_SUB_CATRow(ByVal parentTBL_DOC_CATRowByFK_TBL_DOC_SUB_CAT_TBL_DOC_CAT As TBL_DOC_CATRow, ByVal DOC_SUB_CAT_TYPE As String, ByVal DOC_SUB_CAT_DESC As String, ByVal DOC_SUB_CAT_ACTIVE As Boolean) As TBL_DOC_SUB_CATRow
            Dim rowTBL_DOC_SUB_CATRow As TBL_DOC_SUB_CATRow = CType(Me.NewRow,TBL_DOC_SUB_CATRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, parentTBL_DOC_CATRowByFK_TBL_DOC_SUB_CAT_TBL_DOC_CAT(0), DOC_SUB_CAT_TYPE, DOC_SUB_CAT_DESC, DOC_SUB_CAT_ACTIVE}
            rowTBL_DOC_SUB_CATRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBL_DOC_SUB_CATRow)
            Return rowTBL_DOC_SUB_CATRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDOC_SUB_CAT_ID(ByVal DOC_SUB_CAT_ID As Integer) As TBL_DOC_SUB_CATRow
            Return CType(Me.Rows.Find(New Object() {DOC_SUB_CAT_ID}),TBL_DOC_SUB_CATRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBL_DOC_SUB_CATDataTable = CType(MyBase.Clone,TBL_DOC_SUB_CATDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBL_DOC_SUB_CATDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDOC_SUB_CAT_ID = MyBase.Columns("DOC_SUB_CAT_ID")
            Me.columnDOC_CAT_ID = MyBase.Columns("DOC_CAT_ID")
            Me.columnDOC_SUB_CAT_TYPE = MyBase.Columns("DOC_SUB_CAT_TYPE")
            Me.columnDOC_SUB_CAT_DESC = MyBase.Columns("DOC_SUB_CAT_DESC")
            Me.columnDOC_SUB_CAT_ACTIVE = MyBase.Columns("DOC_SUB_CAT_ACTIVE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDOC_SUB_CAT_ID = New Global.System.Data.DataColumn("DOC_SUB_CAT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_SUB_CAT_ID)
            Me.columnDOC_CAT_ID = New Global.System.Data.DataColumn("DOC_CAT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_CAT_ID)
            Me.columnDOC_SUB_CAT_TYPE = New Global.System.Data.DataColumn("DOC_SUB_CAT_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_SUB_CAT_TYPE)
            Me.columnDOC_SUB_CAT_DESC = New Global.System.Data.DataColumn("DOC_SUB_CAT_DESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_SUB_CAT_DESC)
            Me.columnDOC_SUB_CAT_ACTIVE = New Global.System.Data.DataColumn("DOC_SUB_CAT_ACTIVE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_SUB_CAT_ACTIVE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDOC_SUB_CAT_ID}, true))
            Me.columnDOC_SUB_CAT_ID.AutoIncrement = true
            Me.columnDOC_SUB_CAT_ID.AllowDBNull = false
            Me.columnDOC_SUB_CAT_ID.ReadOnly = true
            Me.columnDOC_SUB_CAT_ID.Unique = true
            Me.columnDOC_CAT_ID.AllowDBNull = false
            Me.columnDOC_SUB_CAT_TYPE.AllowDBNull = false
            Me.columnDOC_SUB_CAT_TYPE.MaxLength = 50
            Me.columnDOC_SUB_CAT_DESC.AllowDBNull = false
            Me.columnDOC_SUB_CAT_DESC.MaxLength = 2147483647
            Me.columnDOC_SUB_CAT_ACTIVE.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTBL_DOC_SUB_CATRow() As TBL_DOC_SUB_CATRow
            Return CType(Me.NewRow,TBL_DOC_SUB_CATRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBL_DOC_SUB_CATRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBL_DOC_SUB_CATRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TBL_DOC_SUB_CATRowChangedEvent) Is Nothing) Then
                RaiseEvent TBL_DOC_SUB_CATRowChanged(Me, New TBL_DOC_SUB_CATRowChangeEvent(CType(e.Row,TBL_DOC_SUB_CATRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TBL_DOC_SUB_CATRowChangingEvent) Is Nothing) Then
                RaiseEvent TBL_DOC_SUB_CATRowChanging(Me, New TBL_DOC_SUB_CATRowChangeEvent(CType(e.Row,TBL_DOC_SUB_CATRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TBL_DOC_SUB_CATRowDeletedEvent) Is Nothing) Then
                RaiseEvent TBL_DOC_SUB_CATRowDeleted(Me, New TBL_DOC_SUB_CATRowChangeEvent(CType(e.Row,TBL_DOC_SUB_CATRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TBL_DOC_SUB_CATRowDeletingEvent) Is Nothing) Then
                RaiseEvent TBL_DOC_SUB_CATRowDeleting(Me, New TBL_DOC_SUB_CATRowChangeEvent(CType(e.Row,TBL_DOC_SUB_CATRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTBL_DOC_SUB_CATRow(ByVal row As TBL_DOC_SUB_CATRow)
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
            attribute2.FixedValue = "TBL_DOC_SUB_CATDataTable"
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
    Partial Public Class V_DOCUMENTSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDOC_ID As Global.System.Data.DataColumn
        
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
        
        Private columnDOC_CAT_TYPE As Global.System.Data.DataColumn
        
        Private columnDOC_CAT_DESC As Global.System.Data.DataColumn
        
        Private columnDOC_SUB_CAT_TYPE As Global.System.Data.DataColumn
        
        Private columnDOC_CAT_ID As Global.System.Data.DataColumn
        
        Private columnDOC_SUB_CAT_ID As Global.System.Data.DataColumn
        
        Private columnDOC_INUSE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "V_DOCUMENTS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
