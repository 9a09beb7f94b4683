'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsTempList"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsTempList
    Inherits Global.System.Data.DataSet
    
    Private tableTBL_DOC As TBL_DOCDataTable
    
    Private tableTBL_DOC_COMMENT As TBL_DOC_COMMENTDataTable
    
    Private tableTBL_DOC_CAT As TBL_DOC_CATDataTable
    
    Private tableTBL_ATTCH_DOC As TBL_ATTCH_DOCDataTable
    
    Private tableTBL_DOC_SUB_CAT As TBL_DOC_SUB_CATDataTable
    
    Private tableV_DOCUMENTS As V_DOCUMENTSDataTable
    
    Private tableTBL_ACCOUNT As TBL_ACCOUNTDataTable
    
    Private tableTBL_ZIPCODES As TBL_ZIPCODESDataTable
    
    Private tableTBL_ACCTOUNT_SECURITY As TBL_ACCTOUNT_SECURITYDataTable
    
    Private tableTempList As TempListDataTable
    
    Private relationFK_TBL_DOC_TBL_DOC_CAT As Global.System.Data.DataRelation
    
    Private relationFK_TBL_DOC_COMMENT_TBL_DOC As Global.System.Data.DataRelation
    
    Private relationFK_TBL_DOC_TBL_DOC_SUB_CAT As Global.System.Data.DataRelation
    
    Private relationFK_TBL_DOC_SUB_CAT_TBL_DOC_CAT As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("TBL_DOC")) Is Nothing) Then
                MyBase.Tables.Add(New TBL_DOCDataTable(ds.Tables("TBL_DOC")))
            End If
            If (Not (ds.Tables("TBL_DOC_COMMENT")) Is Nothing) Then
                MyBase.Tables.Add(New TBL_DOC_COMMENTDataTable(ds.Tables("TBL_DOC_COMMENT")))
            End If
            If (Not (ds.Tables("TBL_DOC_CAT")) Is Nothing) Then
                MyBase.Tables.Add(New TBL_DOC_CATDataTable(ds.Tables("TBL_DOC_CAT")))
            End If
            If (Not (ds.Tables("TBL_ATTCH_DOC")) Is Nothing) Then
                MyBase.Tables.Add(New TBL_ATTCH_DOCDataTable(ds.Tables("TBL_ATTCH_DOC")))
            End If
            If (Not (ds.Tables("TBL_DOC_SUB_CAT")) Is Nothing) Then
                MyBase.Tables.Add(New TBL_DOC_SUB_CATDataTable(ds.Tables("TBL_DOC_SUB_CAT")))
            End If
            If (Not (ds.Tables("V_DOCUMENTS")) Is Nothing) Then
                MyBase.Tables.Add(New V_DOCUMENTSDataTable(ds.Tables("V_DOCUMENTS")))
            End If
            If (Not (ds.Tables("TBL_ACCOUNT")) Is Nothing) Then
                MyBase.Tables.Add(New TBL_ACCOUNTDataTable(ds.Tables("TBL_ACCOUNT")))
            End If
            If (Not (ds.Tables("TBL_ZIPCODES")) Is Nothing) Then
                MyBase.Tables.Add(New TBL_ZIPCODESDataTable(ds.Tables("TBL_ZIPCODES")))
            End If
            If (Not (ds.Tables("TBL_ACCTOUNT_SECURITY")) Is Nothing) Then
                MyBase.Tables.Add(New TBL_ACCTOUNT_SECURITYDataTable(ds.Tables("TBL_ACCTOUNT_SECURITY")))
            End If
            If (Not (ds.Tables("TempList")) Is Nothing) Then
                MyBase.Tables.Add(New TempListDataTable(ds.Tables("TempList")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL_DOC() As TBL_DOCDataTable
        Get
            Return Me.tableTBL_DOC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL_DOC_COMMENT() As TBL_DOC_COMMENTDataTable
        Get
            Return Me.tableTBL_DOC_COMMENT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL_DOC_CAT() As TBL_DOC_CATDataTable
        Get
            Return Me.tableTBL_DOC_CAT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL_ATTCH_DOC() As TBL_ATTCH_DOCDataTable
        Get
            Return Me.tableTBL_ATTCH_DOC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL_DOC_SUB_CAT() As TBL_DOC_SUB_CATDataTable
        Get
            Return Me.tableTBL_DOC_SUB_CAT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property V_DOCUMENTS() As V_DOCUMENTSDataTable
        Get
            Return Me.tableV_DOCUMENTS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL_ACCOUNT() As TBL_ACCOUNTDataTable
        Get
            Return Me.tableTBL_ACCOUNT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL_ZIPCODES() As TBL_ZIPCODESDataTable
        Get
            Return Me.tableTBL_ZIPCODES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL_ACCTOUNT_SECURITY() As TBL_ACCTOUNT_SECURITYDataTable
        Get
            Return Me.tableTBL_ACCTOUNT_SECURITY
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TempList() As TempListDataTable
        Get
            Return Me.tableTempList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsTempList = CType(MyBase.Clone,DsTempList)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("TBL_DOC")) Is Nothing) Then
                MyBase.Tables.Add(New TBL_DOCDataTable(ds.Tables("TBL_DOC")))
            End If
            If (Not (ds.Tables("TBL_DOC_COMMENT")) Is Nothing) Then
                MyBase.Tables.Add(New TBL_DOC_COMMENTDataTable(ds.Tables("TBL_DOC_COMMENT")))
            End If
            If (Not (ds.Tables("TBL_DOC_CAT")) Is Nothing) Then
                MyBase.Tables.Add(New TBL_DOC_CATDataTable(ds.Tables("TBL_DOC_CAT")))
            End If
            If (Not (ds.Tables("TBL_ATTCH_DOC")) Is Nothing) Then
                MyBase.Tables.Add(New TBL_ATTCH_DOCDataTable(ds.Tables("TBL_ATTCH_DOC")))
            End If
            If (Not (ds.Tables("TBL_DOC_SUB_CAT")) Is Nothing) Then
                MyBase.Tables.Add(New TBL_DOC_SUB_CATDataTable(ds.Tables("TBL_DOC_SUB_CAT")))
            End If
            If (Not (ds.Tables("V_DOCUMENTS")) Is Nothing) Then
                MyBase.Tables.Add(New V_DOCUMENTSDataTable(ds.Tables("V_DOCUMENTS")))
            End If
            If (Not (ds.Tables("TBL_ACCOUNT")) Is Nothing) Then
                MyBase.Tables.Add(New TBL_ACCOUNTDataTable(ds.Tables("TBL_ACCOUNT")))
            End If
            If (Not (ds.Tables("TBL_ZIPCODES")) Is Nothing) Then
                MyBase.Tables.Add(New TBL_ZIPCODESDataTable(ds.Tables("TBL_ZIPCODES")))
            End If
            If (Not (ds.Tables("TBL_ACCTOUNT_SECURITY")) Is Nothing) Then
                MyBase.Tables.Add(New TBL_ACCTOUNT_SECURITYDataTable(ds.Tables("TBL_ACCTOUNT_SECURITY")))
            End If
            If (Not (ds.Tables("TempList")) Is Nothing) Then
                MyBase.Tables.Add(New TempListDataTable(ds.Tables("TempList")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTBL_DOC = CType(MyBase.Tables("TBL_DOC"),TBL_DOCDataTable)
        If (initTable = true) AndAlso (Not (Me.tableTBL_DOC) Is Nothing) Then
            Me.tableTBL_DOC.InitVars
        End If
        Me.tableTBL_DOC_COMMENT = CType(MyBase.Tables("TBL_DOC_COMMENT"),TBL_DOC_COMMENTDataTable)
        If (initTable = true) AndAlso (Not (Me.tableTBL_DOC_COMMENT) Is Nothing) Then
            Me.tableTBL_DOC_COMMENT.InitVars
        End If
        Me.tableTBL_DOC_CAT = CType(MyBase.Tables("TBL_DOC_CAT"),TBL_DOC_CATDataTable)
        If (initTable = true) AndAlso (Not (Me.tableTBL_DOC_CAT) Is Nothing) Then
            Me.tableTBL_DOC_CAT.InitVars
        End If
        Me.tableTBL_ATTCH_DOC = CType(MyBase.Tables("TBL_ATTCH_DOC"),TBL_ATTCH_DOCDataTable)
        If (initTable = true) AndAlso (Not (Me.tableTBL_ATTCH_DOC) Is Nothing) Then
            Me.tableTBL_ATTCH_DOC.InitVars
        End If
        Me.tableTBL_DOC_SUB_CAT = CType(MyBase.Tables("TBL_DOC_SUB_CAT"),TBL_DOC_SUB_CATDataTable)
        If (initTable = true) AndAlso (Not (Me.tableTBL_DOC_SUB_CAT) Is Nothing) Then
            Me.tableTBL_DOC_SUB_CAT.InitVars
        End If
        Me.tableV_DOCUMENTS = CType(MyBase.Tables("V_DOCUMENTS"),V_DOCUMENTSDataTable)
        If (initTable = true) AndAlso (Not (Me.tableV_DOCUMENTS) Is Nothing) Then
            Me.tableV_DOCUMENTS.InitVars
        End If
        Me.tableTBL_ACCOUNT = CType(MyBase.Tables("TBL_ACCOUNT"),TBL_ACCOUNTDataTable)
        If (initTable = true) AndAlso (Not (Me.tableTBL_ACCOUNT) Is Nothing) Then
            Me.tableTBL_ACCOUNT.InitVars
        End If
        Me.tableTBL_ZIPCODES = CType(MyBase.Tables("TBL_ZIPCODES"),TBL_ZIPCODESDataTable)
        If (initTable = true) AndAlso (Not (Me.tableTBL_ZIPCODES) Is Nothing) Then
            Me.tableTBL_ZIPCODES.InitVars
        End If
        Me.tableTBL_ACCTOUNT_SECURITY = CType(MyBase.Tables("TBL_ACCTOUNT_SECURITY"),TBL_ACCTOUNT_SECURITYDataTable)
        If (initTable = true) AndAlso (Not (Me.tableTBL_ACCTOUNT_SECURITY) Is Nothing) Then
            Me.tableTBL_ACCTOUNT_SECURITY.InitVars
        End If
        Me.tableTempList = CType(MyBase.Tables("TempList"),TempListDataTable)
        If (initTable = true) AndAlso (Not (Me.tableTempList) Is Nothing) Then
            Me.tableTempList.InitVars
        End If
        Me.relationFK_TBL_DOC_TBL_DOC_CAT = Me.Relations("FK_TBL_DOC_TBL_DOC_CAT")
        Me.relationFK_TBL_DOC_COMMENT_TBL_DOC = Me.Relations("FK_TBL_DOC_COMMENT_TBL_DOC")
        Me.relationFK_TBL_DOC_TBL_DOC_SUB_CAT = Me.Relations("FK_TBL_DOC_TBL_DOC_SUB_CAT")
        Me.relationFK_TBL_DOC_SUB_CAT_TBL_DOC_CAT = Me.Relations("FK_TBL_DOC_SUB_CAT_TBL_DOC_CAT")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DsTempList"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsTempList.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTBL_DOC = New TBL_DOCDataTable()
        MyBase.Tables.Add(Me.tableTBL_DOC)
        Me.tableTBL_DOC_COMMENT = New TBL_DOC_COMMENTDataTable()
        MyBase.Tables.Add(Me.tableTBL_DOC_COMMENT)
        Me.tableTBL_DOC_CAT = New TBL_DOC_CATDataTable()
        MyBase.Tables.Add(Me.tableTBL_DOC_CAT)
        Me.tableTBL_ATTCH_DOC = New TBL_ATTCH_DOCDataTable()
        MyBase.Tables.Add(Me.tableTBL_ATTCH_DOC)
        Me.tableTBL_DOC_SUB_CAT = New TBL_DOC_SUB_CATDataTable()
        MyBase.Tables.Add(Me.tableTBL_DOC_SUB_CAT)
        Me.tableV_DOCUMENTS = New V_DOCUMENTSDataTable()
        MyBase.Tables.Add(Me.tableV_DOCUMENTS)
        Me.tableTBL_ACCOUNT = New TBL_ACCOUNTDataTable()
        MyBase.Tables.Add(Me.tableTBL_ACCOUNT)
        Me.tableTBL_ZIPCODES = New TBL_ZIPCODESDataTable()
        MyBase.Tables.Add(Me.tableTBL_ZIPCODES)
        Me.tableTBL_ACCTOUNT_SECURITY = New TBL_ACCTOUNT_SECURITYDataTable()
        MyBase.Tables.Add(Me.tableTBL_ACCTOUNT_SECURITY)
        Me.tableTempList = New TempListDataTable()
        MyBase.Tables.Add(Me.tableTempList)
        Me.relationFK_TBL_DOC_TBL_DOC_CAT = New Global.System.Data.DataRelation("FK_TBL_DOC_TBL_DOC_CAT", New Global.System.Data.DataColumn() {Me.tableTBL_DOC_CAT.DOC_CAT_IDColumn}, New Global.System.Data.DataColumn() {Me.tableTBL_DOC.DOC_CAT_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_TBL_DOC_TBL_DOC_CAT)
        Me.relationFK_TBL_DOC_COMMENT_TBL_DOC = New Global.System.Data.DataRelation("FK_TBL_DOC_COMMENT_TBL_DOC", New Global.System.Data.DataColumn() {Me.tableTBL_DOC.DOC_IDColumn}, New Global.System.Data.DataColumn() {Me.tableTBL_DOC_COMMENT.COMMENT_DOC_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_TBL_DOC_COMMENT_TBL_DOC)
        Me.relationFK_TBL_DOC_TBL_DOC_SUB_CAT = New Global.System.Data.DataRelation("FK_TBL_DOC_TBL_DOC_SUB_CAT", New Global.System.Data.DataColumn() {Me.tableTBL_DOC_SUB_CAT.DOC_SUB_CAT_IDColumn}, New Global.System.Data.DataColumn() {Me.tableTBL_DOC.DOC_SUB_CAT_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_TBL_DOC_TBL_DOC_SUB_CAT)
        Me.relationFK_TBL_DOC_SUB_CAT_TBL_DOC_CAT = New Global.System.Data.DataRelation("FK_TBL_DOC_SUB_CAT_TBL_DOC_CAT", New Global.System.Data.DataColumn() {Me.tableTBL_DOC_CAT.DOC_CAT_IDColumn}, New Global.System.Data.DataColumn() {Me.tableTBL_DOC_SUB_CAT.DOC_CAT_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_TBL_DOC_SUB_CAT_TBL_DOC_CAT)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTBL_DOC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTBL_DOC_COMMENT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTBL_DOC_CAT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTBL_ATTCH_DOC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTBL_DOC_SUB_CAT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeV_DOCUMENTS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTBL_ACCOUNT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTBL_ZIPCODES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTBL_ACCTOUNT_SECURITY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTempList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DsTempList = New DsTempList()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TBL_DOCDataTable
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBL_DOC"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event TBL_DOCRowChanging As TBL_DOCRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event TBL_DOCRowChanged As TBL_DOCRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event TBL_DOCRowDeleting As TBL_DOCRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event TBL_DOCRowDeleted As TBL_DOCRowChangeEventHandler
        
    End Class
    
End Class
