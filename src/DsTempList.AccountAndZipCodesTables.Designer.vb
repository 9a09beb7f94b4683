Option Strict Off
Option Explicit On

Partial Public Class DsTempList
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBL_ACCOUNTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event TBL_ACCOUNTRowChanging As TBL_ACCOUNTRowChangeEventHandler
        
        Public Event TBL_ACCOUNTRowChanged As TBL_ACCOUNTRowChangeEventHandler
        
        Public Event TBL_ACCOUNTRowDeleting As TBL_ACCOUNTRowChangeEventHandler
        
        Public Event TBL_ACCOUNTRowDeleted As TBL_ACCOUNTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBL_ACCOUNTRow(ByVal row As TBL_ACCOUNTRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' ACCT_ID is not a parameter because the table assigns it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTBL_ACCOUNTRow(ByVal ACCT_NAME As String, ByVal ACCT_LASTNAME As String, ByVal ACCT_ADD1 As String, ByVal ACCT_ADD2 As String, ByVal ACCT_ADD3 As String, ByVal ACCT_CITY As String, ByVal ACCT_STATE As String, ByVal ACCT_ZIPCODE As String, ByVal ACCT_ZIPCODE2 As String, ByVal ACCT_PHY1 As String, ByVal ACCT_PHY2 As String, ByVal ACCT_PHY3 As String, ByVal ACCT_PHYCITY As String, ByVal ACCT_PHYSTATE As String, ByVal ACCT_PHYZIPCODE As String, ByVal ACCT_EMAIL As String, ByVal ACCT_USERNAME As String, ByVal ACCT_PASSWORD As String) As TBL_ACCOUNTRow
            ' NewRow already holds the next ACCT_ID and any column defaults before the values
            ' below are assigned.
            Dim rowTBL_ACCOUNTRow As TBL_ACCOUNTRow = CType(Me.NewRow,TBL_ACCOUNTRow)
            ' Values must follow the column order set in InitClass. The leading Nothing stands for
            ' ACCT_ID, and a Nothing entry in ItemArray leaves that column untouched, so the
            ' auto-increment value from NewRow is kept.
            Dim columnValuesArray() As Object = New Object() {Nothing, ACCT_NAME, ACCT_LASTNAME, ACCT_ADD1, ACCT_ADD2, ACCT_ADD3, ACCT_CITY, ACCT_STATE, ACCT_ZIPCODE, ACCT_ZIPCODE2, ACCT_PHY1, ACCT_PHY2, ACCT_PHY3, ACCT_PHYCITY, ACCT_PHYSTATE, ACCT_PHYZIPCODE, ACCT_EMAIL, ACCT_USERNAME, ACCT_PASSWORD}
            rowTBL_ACCOUNTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBL_ACCOUNTRow)
            Return rowTBL_ACCOUNTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByACCT_USERNAMEACCT_PASSWORD(ByVal ACCT_USERNAME As String, ByVal ACCT_PASSWORD As String) As TBL_ACCOUNTRow
            ' Key values go in primary-key order, username then password, and both must match.
            ' Nothing comes back when no row matches, and comparison follows the table's
            ' CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {ACCT_USERNAME, ACCT_PASSWORD}),TBL_ACCOUNTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' The enumerator returns rows as Object. Each one is a typed row and can be cast back.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' Base Clone builds the copy through CreateInstance and copies the schema. InitVars
            ' then rebinds the typed column fields by name to the columns the copy holds, so they
            ' refer to the copy and not to this table.
            Dim cln As TBL_ACCOUNTDataTable = CType(MyBase.Clone,TBL_ACCOUNTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning the typed class here is what lets Clone and the other base copy operations
            ' cast back to TBL_ACCOUNTDataTable.
            Return New TBL_ACCOUNTDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Lookup is by column name. A column missing under that name leaves its field Nothing.
            Me.columnACCT_ID = MyBase.Columns("ACCT_ID")
            Me.columnACCT_NAME = MyBase.Columns("ACCT_NAME")
            Me.columnACCT_LASTNAME = MyBase.Columns("ACCT_LASTNAME")
            Me.columnACCT_ADD1 = MyBase.Columns("ACCT_ADD1")
            Me.columnACCT_ADD2 = MyBase.Columns("ACCT_ADD2")
            Me.columnACCT_ADD3 = MyBase.Columns("ACCT_ADD3")
            Me.columnACCT_CITY = MyBase.Columns("ACCT_CITY")
            Me.columnACCT_STATE = MyBase.Columns("ACCT_STATE")
            Me.columnACCT_ZIPCODE = MyBase.Columns("ACCT_ZIPCODE")
            Me.columnACCT_ZIPCODE2 = MyBase.Columns("ACCT_ZIPCODE2")
            Me.columnACCT_PHY1 = MyBase.Columns("ACCT_PHY1")
            Me.columnACCT_PHY2 = MyBase.Columns("ACCT_PHY2")
            Me.columnACCT_PHY3 = MyBase.Columns("ACCT_PHY3")
            Me.columnACCT_PHYCITY = MyBase.Columns("ACCT_PHYCITY")
            Me.columnACCT_PHYSTATE = MyBase.Columns("ACCT_PHYSTATE")
            Me.columnACCT_PHYZIPCODE = MyBase.Columns("ACCT_PHYZIPCODE")
            Me.columnACCT_EMAIL = MyBase.Columns("ACCT_EMAIL")
            Me.columnACCT_USERNAME = MyBase.Columns("ACCT_USERNAME")
            Me.columnACCT_PASSWORD = MyBase.Columns("ACCT_PASSWORD")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnACCT_ID = New Global.System.Data.DataColumn("ACCT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_ID)
            Me.columnACCT_NAME = New Global.System.Data.DataColumn("ACCT_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_NAME)
            Me.columnACCT_LASTNAME = New Global.System.Data.DataColumn("ACCT_LASTNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_LASTNAME)
            Me.columnACCT_ADD1 = New Global.System.Data.DataColumn("ACCT_ADD1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_ADD1)
            Me.columnACCT_ADD2 = New Global.System.Data.DataColumn("ACCT_ADD2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_ADD2)
            Me.columnACCT_ADD3 = New Global.System.Data.DataColumn("ACCT_ADD3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_ADD3)
            Me.columnACCT_CITY = New Global.System.Data.DataColumn("ACCT_CITY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_CITY)
            Me.columnACCT_STATE = New Global.System.Data.DataColumn("ACCT_STATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_STATE)
            Me.columnACCT_ZIPCODE = New Global.System.Data.DataColumn("ACCT_ZIPCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_ZIPCODE)
            Me.columnACCT_ZIPCODE2 = New Global.System.Data.DataColumn("ACCT_ZIPCODE2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_ZIPCODE2)
            Me.columnACCT_PHY1 = New Global.System.Data.DataColumn("ACCT_PHY1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_PHY1)
            Me.columnACCT_PHY2 = New Global.System.Data.DataColumn("ACCT_PHY2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_PHY2)
            Me.columnACCT_PHY3 = New Global.System.Data.DataColumn("ACCT_PHY3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_PHY3)
            Me.columnACCT_PHYCITY = New Global.System.Data.DataColumn("ACCT_PHYCITY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_PHYCITY)
            Me.columnACCT_PHYSTATE = New Global.System.Data.DataColumn("ACCT_PHYSTATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_PHYSTATE)
            Me.columnACCT_PHYZIPCODE = New Global.System.Data.DataColumn("ACCT_PHYZIPCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_PHYZIPCODE)
            Me.columnACCT_EMAIL = New Global.System.Data.DataColumn("ACCT_EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_EMAIL)
            Me.columnACCT_USERNAME = New Global.System.Data.DataColumn("ACCT_USERNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_USERNAME)
            Me.columnACCT_PASSWORD = New Global.System.Data.DataColumn("ACCT_PASSWORD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_PASSWORD)
            ' The primary key is the pair of username and password, not ACCT_ID. The same username
            ' may appear on several rows as long as each password differs, and an exact duplicate
            ' pair raises a ConstraintException when the row is added.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnACCT_USERNAME, Me.columnACCT_PASSWORD}, true))
            ' ACCT_ID gets a unique constraint that is not the primary key, so there is no Find by
            ' ACCT_ID; rows can only be found this way by username and password.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnACCT_ID}, false))
            ' With the default seed and step, the first row gets 0, then 1, 2 and so on. ReadOnly
            ' stops the value from being changed once the row is in the table.
            Me.columnACCT_ID.AutoIncrement = true
            Me.columnACCT_ID.AllowDBNull = false
            Me.columnACCT_ID.ReadOnly = true
            Me.columnACCT_ID.Unique = true
            Me.columnACCT_NAME.AllowDBNull = false
            ' MaxLength is checked when a value is assigned. A longer string raises an
            ' ArgumentException rather than being cut short.
            Me.columnACCT_NAME.MaxLength = 20
            Me.columnACCT_LASTNAME.AllowDBNull = false
            Me.columnACCT_LASTNAME.MaxLength = 30
            Me.columnACCT_ADD1.AllowDBNull = false
            Me.columnACCT_ADD1.MaxLength = 35
            Me.columnACCT_ADD2.MaxLength = 35
            Me.columnACCT_ADD3.MaxLength = 35
            Me.columnACCT_CITY.MaxLength = 15
            Me.columnACCT_STATE.AllowDBNull = false
            Me.columnACCT_STATE.MaxLength = 5
            Me.columnACCT_ZIPCODE.AllowDBNull = false
            ' ACCT_ZIPCODE holds at most 5 characters and ACCT_ZIPCODE2 at most 4. For example,
            ' "12345" and "6789" fit in the two columns, but "12345-6789" in ACCT_ZIPCODE does
            ' not.
            Me.columnACCT_ZIPCODE.MaxLength = 5
            Me.columnACCT_ZIPCODE2.MaxLength = 4
            Me.columnACCT_PHY1.AllowDBNull = false
            Me.columnACCT_PHY1.MaxLength = 35
            Me.columnACCT_PHY2.MaxLength = 35
            Me.columnACCT_PHY3.MaxLength = 35
            Me.columnACCT_PHYCITY.MaxLength = 15
            Me.columnACCT_PHYSTATE.AllowDBNull = false
            Me.columnACCT_PHYSTATE.MaxLength = 5
            Me.columnACCT_PHYZIPCODE.AllowDBNull = false
            Me.columnACCT_PHYZIPCODE.MaxLength = 5
            Me.columnACCT_EMAIL.MaxLength = 60
            Me.columnACCT_USERNAME.AllowDBNull = false
            Me.columnACCT_USERNAME.MaxLength = 20
            Me.columnACCT_PASSWORD.AllowDBNull = false
            Me.columnACCT_PASSWORD.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTBL_ACCOUNTRow() As TBL_ACCOUNTRow
            Return CType(Me.NewRow,TBL_ACCOUNTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row made by NewRow comes from here, which is why the casts to TBL_ACCOUNTRow
            ' in NewTBL_ACCOUNTRow and in the event overrides hold.
            Return New TBL_ACCOUNTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBL_ACCOUNTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so handlers on the untyped RowChanged event fire before
            ' the typed event.
            MyBase.OnRowChanged(e)
            RaiseEvent TBL_ACCOUNTRowChanged(Me, New TBL_ACCOUNTRowChangeEvent(CType(e.Row,TBL_ACCOUNTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TBL_ACCOUNTRowChanging(Me, New TBL_ACCOUNTRowChangeEvent(CType(e.Row,TBL_ACCOUNTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TBL_ACCOUNTRowDeleted(Me, New TBL_ACCOUNTRowChangeEvent(CType(e.Row,TBL_ACCOUNTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TBL_ACCOUNTRowDeleting(Me, New TBL_ACCOUNTRowChangeEvent(CType(e.Row,TBL_ACCOUNTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTBL_ACCOUNTRow(ByVal row As TBL_ACCOUNTRow)
            ' Rows.Remove takes the row out at once instead of marking it Deleted, so no pending
            ' delete is left for a later save.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DsTempList = New DsTempList
            ' Each call builds a fresh DsTempList and adds the whole dataset schema to the set,
            ' not only this table's part.
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The first wildcard admits any number of elements from the XML Schema namespace,
            ' including none. Lax processing validates them only where a matching schema is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The second wildcard takes diffgram content and requires at least one element.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' These fixed attributes carry the dataset namespace and the typed table name, so a
            ' reader of the schema can tell which typed table it describes.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TBL_ACCOUNTDataTable"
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
    Partial Public Class TBL_ZIPCODESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnZIPCODEID As Global.System.Data.DataColumn
        
        Private columnZIPCODE As Global.System.Data.DataColumn
        
        Private columnCITY As Global.System.Data.DataColumn
        
        Private columnSTATE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The table name is what XML reading and writing and the owning dataset use to find
            ' this table.
            Me.TableName = "TBL_ZIPCODES"
            ' BeginInit and EndInit bracket InitClass so the columns and constraints are set up as
            ' one initialization.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' This constructor adds no columns, so the column fields stay Nothing until InitVars
            ' or InitClass runs.
            MyBase.New
            Me.TableName = table.TableName
            ' table.DataSet must not be Nothing here, or the comparison throws. Settings are
            ' copied only where they differ from the owning dataset, so equal values stay
            ' inherited from the dataset this table belongs to.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name through ToString.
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
            ' Columns come from the serialized data, so InitVars only binds the fields by name
            ' instead of building the columns again.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZIPCODEIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZIPCODEID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZIPCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZIPCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBL_ZIPCODESRow
            Get
                ' An index outside 0 to Count minus 1 raises IndexOutOfRangeException from the row
                ' collection.
                Return CType(Me.Rows(index),TBL_ZIPCODESRow)
            End Get
        End Property
        
        Public Event TBL_ZIPCODESRowChanging As TBL_ZIPCODESRowChangeEventHandler
        
        Public Event TBL_ZIPCODESRowChanged As TBL_ZIPCODESRowChangeEventHandler
        
        Public Event TBL_ZIPCODESRowDeleting As TBL_ZIPCODESRowChangeEventHandler
        
        Public Event TBL_ZIPCODESRowDeleted As TBL_ZIPCODESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBL_ZIPCODESRow(ByVal row As TBL_ZIPCODESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTBL_ZIPCODESRow(ByVal ZIPCODEID As Integer, ByVal ZIPCODE As String, ByVal CITY As String, ByVal STATE As String) As TBL_ZIPCODESRow
            Dim rowTBL_ZIPCODESRow As TBL_ZIPCODESRow = CType(Me.NewRow,TBL_ZIPCODESRow)
            ' ZIPCODEID is not auto-increment, so the caller supplies it. A value already in the
            ' table raises a ConstraintException on add.
            Dim columnValuesArray() As Object = New Object() {ZIPCODEID, ZIPCODE, CITY, STATE}
            rowTBL_ZIPCODESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBL_ZIPCODESRow)
            Return rowTBL_ZIPCODESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByZIPCODEID(ByVal ZIPCODEID As Integer) As TBL_ZIPCODESRow
            ' Returns Nothing when no row has that ZIPCODEID.
            Return CType(Me.Rows.Find(New Object() {ZIPCODEID}),TBL_ZIPCODESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBL_ZIPCODESDataTable = CType(MyBase.Clone,TBL_ZIPCODESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBL_ZIPCODESDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnZIPCODEID = MyBase.Columns("ZIPCODEID")
            Me.columnZIPCODE = MyBase.Columns("ZIPCODE")
            Me.columnCITY = MyBase.Columns("CITY")
            Me.columnSTATE = MyBase.Columns("STATE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnZIPCODEID = New Global.System.Data.DataColumn("ZIPCODEID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZIPCODEID)
            Me.columnZIPCODE = New Global.System.Data.DataColumn("ZIPCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZIPCODE)
            Me.columnCITY = New Global.System.Data.DataColumn("CITY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCITY)
            Me.columnSTATE = New Global.System.Data.DataColumn("STATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATE)
            ' ZIPCODEID is the primary key. ZIPCODE itself carries no unique rule, so one zip code
            ' may appear on several rows, for example with different cities.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnZIPCODEID}, true))
            Me.columnZIPCODEID.AllowDBNull = false
            Me.columnZIPCODEID.Unique = true
            Me.columnZIPCODE.AllowDBNull = false
            Me.columnZIPCODE.MaxLength = 5
            Me.columnCITY.AllowDBNull = false
            Me.columnCITY.MaxLength = 15
            ' STATE may be null here, unlike ACCT_STATE in the account table.
            Me.columnSTATE.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTBL_ZIPCODESRow() As TBL_ZIPCODESRow
            Return CType(Me.NewRow,TBL_ZIPCODESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBL_ZIPCODESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBL_ZIPCODESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TBL_ZIPCODESRowChanged(Me, New TBL_ZIPCODESRowChangeEvent(CType(e.Row,TBL_ZIPCODESRow), e.Action))
        End Sub
        
    End Class
    
End Class
