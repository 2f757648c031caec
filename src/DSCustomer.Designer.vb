'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DSCustomer"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DSCustomer
    Inherits Global.System.Data.DataSet
    
    Private tableGet_Contacts_by_CustomerID As Get_Contacts_by_CustomerIDDataTable
    
    Private tableGetCustomer As GetCustomerDataTable
    
    Private tableCustGroups As CustGroupsDataTable
    
    Private tableGet_calls_by_CustID As Get_calls_by_CustIDDataTable
    
    Private tableGet_Products_by_CustID As Get_Products_by_CustIDDataTable
    
    Private tableGet_Products_by_CustId_ProdGroup As Get_Products_by_CustId_ProdGroupDataTable
    
    Private tableGet_CustProducts As Get_CustProductsDataTable
    
    Private tableLinks As LinksDataTable
    
    Private tableAttachments As AttachmentsDataTable
    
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
            If (Not (ds.Tables("Get_Contacts_by_CustomerID")) Is Nothing) Then
                MyBase.Tables.Add(New Get_Contacts_by_CustomerIDDataTable(ds.Tables("Get_Contacts_by_CustomerID")))
            End If
            If (Not (ds.Tables("GetCustomer")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerDataTable(ds.Tables("GetCustomer")))
            End If
            If (Not (ds.Tables("CustGroups")) Is Nothing) Then
                MyBase.Tables.Add(New CustGroupsDataTable(ds.Tables("CustGroups")))
            End If
            If (Not (ds.Tables("Get_calls_by_CustID")) Is Nothing) Then
                MyBase.Tables.Add(New Get_calls_by_CustIDDataTable(ds.Tables("Get_calls_by_CustID")))
            End If
            If (Not (ds.Tables("Get_Products_by_CustID")) Is Nothing) Then
                MyBase.Tables.Add(New Get_Products_by_CustIDDataTable(ds.Tables("Get_Products_by_CustID")))
            End If
            If (Not (ds.Tables("Get_Products_by_CustId_ProdGroup")) Is Nothing) Then
                MyBase.Tables.Add(New Get_Products_by_CustId_ProdGroupDataTable(ds.Tables("Get_Products_by_CustId_ProdGroup")))
            End If
            If (Not (ds.Tables("Get_CustProducts")) Is Nothing) Then
                MyBase.Tables.Add(New Get_CustProductsDataTable(ds.Tables("Get_CustProducts")))
            End If
            If (Not (ds.Tables("Links")) Is Nothing) Then
                MyBase.Tables.Add(New LinksDataTable(ds.Tables("Links")))
            End If
            If (Not (ds.Tables("Attachments")) Is Nothing) Then
                MyBase.Tables.Add(New AttachmentsDataTable(ds.Tables("Attachments")))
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
    Public ReadOnly Property Get_Contacts_by_CustomerID() As Get_Contacts_by_CustomerIDDataTable
        Get
            Return Me.tableGet_Contacts_by_CustomerID
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetCustomer() As GetCustomerDataTable
        Get
            Return Me.tableGetCustomer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CustGroups() As CustGroupsDataTable
        Get
            Return Me.tableCustGroups
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Get_calls_by_CustID() As Get_calls_by_CustIDDataTable
        Get
            Return Me.tableGet_calls_by_CustID
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Get_Products_by_CustID() As Get_Products_by_CustIDDataTable
        Get
            Return Me.tableGet_Products_by_CustID
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Get_Products_by_CustId_ProdGroup() As Get_Products_by_CustId_ProdGroupDataTable
        Get
            Return Me.tableGet_Products_by_CustId_ProdGroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Get_CustProducts() As Get_CustProductsDataTable
        Get
            Return Me.tableGet_CustProducts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Links() As LinksDataTable
        Get
            Return Me.tableLinks
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Attachments() As AttachmentsDataTable
        Get
            Return Me.tableAttachments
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
        Dim cln As DSCustomer = CType(MyBase.Clone,DSCustomer)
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
            If (Not (ds.Tables("Get_Contacts_by_CustomerID")) Is Nothing) Then
                MyBase.Tables.Add(New Get_Contacts_by_CustomerIDDataTable(ds.Tables("Get_Contacts_by_CustomerID")))
            End If
            If (Not (ds.Tables("GetCustomer")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerDataTable(ds.Tables("GetCustomer")))
            End If
            If (Not (ds.Tables("CustGroups")) Is Nothing) Then
                MyBase.Tables.Add(New CustGroupsDataTable(ds.Tables("CustGroups")))
            End If
            If (Not (ds.Tables("Get_calls_by_CustID")) Is Nothing) Then
                MyBase.Tables.Add(New Get_calls_by_CustIDDataTable(ds.Tables("Get_calls_by_CustID")))
            End If
            If (Not (ds.Tables("Get_Products_by_CustID")) Is Nothing) Then
                MyBase.Tables.Add(New Get_Products_by_CustIDDataTable(ds.Tables("Get_Products_by_CustID")))
            End If
            If (Not (ds.Tables("Get_Products_by_CustId_ProdGroup")) Is Nothing) Then
                MyBase.Tables.Add(New Get_Products_by_CustId_ProdGroupDataTable(ds.Tables("Get_Products_by_CustId_ProdGroup")))
            End If
            If (Not (ds.Tables("Get_CustProducts")) Is Nothing) Then
                MyBase.Tables.Add(New Get_CustProductsDataTable(ds.Tables("Get_CustProducts")))
            End If
            If (Not (ds.Tables("Links")) Is Nothing) Then
                MyBase.Tables.Add(New LinksDataTable(ds.Tables("Links")))
            End If
            If (Not (ds.Tables("Attachments")) Is Nothing) Then
                MyBase.Tables.Add(New AttachmentsDataTable(ds.Tables("Attachments")))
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
        Me.tableGet_Contacts_by_CustomerID = CType(MyBase.Tables("Get_Contacts_by_CustomerID"),Get_Contacts_by_CustomerIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGet_Contacts_by_CustomerID) Is Nothing) Then
                Me.tableGet_Contacts_by_CustomerID.InitVars
            End If
        End If
        Me.tableGetCustomer = CType(MyBase.Tables("GetCustomer"),GetCustomerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetCustomer) Is Nothing) Then
                Me.tableGetCustomer.InitVars
            End If
        End If
        Me.tableCustGroups = CType(MyBase.Tables("CustGroups"),CustGroupsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustGroups) Is Nothing) Then
                Me.tableCustGroups.InitVars
            End If
        End If
        Me.tableGet_calls_by_CustID = CType(MyBase.Tables("Get_calls_by_CustID"),Get_calls_by_CustIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGet_calls_by_CustID) Is Nothing) Then
                Me.tableGet_calls_by_CustID.InitVars
            End If
        End If
        Me.tableGet_Products_by_CustID = CType(MyBase.Tables("Get_Products_by_CustID"),Get_Products_by_CustIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGet_Products_by_CustID) Is Nothing) Then
                Me.tableGet_Products_by_CustID.InitVars
            End If
        End If
        Me.tableGet_Products_by_CustId_ProdGroup = CType(MyBase.Tables("Get_Products_by_CustId_ProdGroup"),Get_Products_by_CustId_ProdGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGet_Products_by_CustId_ProdGroup) Is Nothing) Then
                Me.tableGet_Products_by_CustId_ProdGroup.InitVars
            End If
        End If
        Me.tableGet_CustProducts = CType(MyBase.Tables("Get_CustProducts"),Get_CustProductsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGet_CustProducts) Is Nothing) Then
                Me.tableGet_CustProducts.InitVars
            End If
        End If
        Me.tableLinks = CType(MyBase.Tables("Links"),LinksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLinks) Is Nothing) Then
                Me.tableLinks.InitVars
            End If
        End If
        Me.tableAttachments = CType(MyBase.Tables("Attachments"),AttachmentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAttachments) Is Nothing) Then
                Me.tableAttachments.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DSCustomer"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DSCustomer.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableGet_Contacts_by_CustomerID = New Get_Contacts_by_CustomerIDDataTable()
        MyBase.Tables.Add(Me.tableGet_Contacts_by_CustomerID)
        Me.tableGetCustomer = New GetCustomerDataTable()
        MyBase.Tables.Add(Me.tableGetCustomer)
        Me.tableCustGroups = New CustGroupsDataTable()
        MyBase.Tables.Add(Me.tableCustGroups)
        Me.tableGet_calls_by_CustID = New Get_calls_by_CustIDDataTable()
        MyBase.Tables.Add(Me.tableGet_calls_by_CustID)
        Me.tableGet_Products_by_CustID = New Get_Products_by_CustIDDataTable()
        MyBase.Tables.Add(Me.tableGet_Products_by_CustID)
        Me.tableGet_Products_by_CustId_ProdGroup = New Get_Products_by_CustId_ProdGroupDataTable()
        MyBase.Tables.Add(Me.tableGet_Products_by_CustId_ProdGroup)
        Me.tableGet_CustProducts = New Get_CustProductsDataTable()
        MyBase.Tables.Add(Me.tableGet_CustProducts)
        Me.tableLinks = New LinksDataTable()
        MyBase.Tables.Add(Me.tableLinks)
        Me.tableAttachments = New AttachmentsDataTable()
        MyBase.Tables.Add(Me.tableAttachments)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGet_Contacts_by_CustomerID() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetCustomer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCustGroups() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGet_calls_by_CustID() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGet_Products_by_CustID() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGet_Products_by_CustId_ProdGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGet_CustProducts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLinks() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAttachments() As Boolean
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
        Dim ds As DSCustomer = New DSCustomer()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Get_Contacts_by_CustomerIDDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnContactID As Global.System.Data.DataColumn
        
        Private columnContactName As Global.System.Data.DataColumn
        
        Private columnCustId As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnMobile As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnWorkNo As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Get_Contacts_by_CustomerID"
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
        Public ReadOnly Property ContactIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WorkNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Get_Contacts_by_CustomerIDRow
            Get
                Return CType(Me.Rows(index),Get_Contacts_by_CustomerIDRow)
            End Get
        End Property
        
        Public Event Get_Contacts_by_CustomerIDRowChanging As Get_Contacts_by_CustomerIDRowChangeEventHandler
        
        Public Event Get_Contacts_by_CustomerIDRowChanged As Get_Contacts_by_CustomerIDRowChangeEventHandler
        
        Public Event Get_Contacts_by_CustomerIDRowDeleting As Get_Contacts_by_CustomerIDRowChangeEventHandler
        
        Public Event Get_Contacts_by_CustomerIDRowDeleted As Get_Contacts_by_CustomerIDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGet_Contacts_by_CustomerIDRow(ByVal row As Get_Contacts_by_CustomerIDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGet_Contacts_by_CustomerIDRow(ByVal ContactName As String, ByVal CustId As Decimal, ByVal Phone As String, ByVal Mobile As String, ByVal Notes As String, ByVal WorkNo As String, ByVal Email As String) As Get_Contacts_by_CustomerIDRow
            Dim rowGet_Contacts_by_CustomerIDRow As Get_Contacts_by_CustomerIDRow = CType(Me.NewRow,Get_Contacts_by_CustomerIDRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ContactName, CustId, Phone, Mobile, Notes, WorkNo, Email}
            rowGet_Contacts_by_CustomerIDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGet_Contacts_by_CustomerIDRow)
            Return rowGet_Contacts_by_CustomerIDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Get_Contacts_by_CustomerIDDataTable = CType(MyBase.Clone,Get_Contacts_by_CustomerIDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Get_Contacts_by_CustomerIDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnContactID = MyBase.Columns("ContactID")
            Me.columnContactName = MyBase.Columns("ContactName")
            Me.columnCustId = MyBase.Columns("CustId")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnMobile = MyBase.Columns("Mobile")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnWorkNo = MyBase.Columns("WorkNo")
            Me.columnEmail = MyBase.Columns("Email")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnContactID = New Global.System.Data.DataColumn("ContactID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactID)
            Me.columnContactName = New Global.System.Data.DataColumn("ContactName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactName)
            Me.columnCustId = New Global.System.Data.DataColumn("CustId", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustId)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnMobile = New Global.System.Data.DataColumn("Mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobile)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnWorkNo = New Global.System.Data.DataColumn("WorkNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkNo)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnContactID.AutoIncrement = true
            Me.columnContactID.AllowDBNull = false
            Me.columnContactName.MaxLength = 2147483647
            Me.columnPhone.MaxLength = 2147483647
            Me.columnMobile.MaxLength = 2147483647
            Me.columnNotes.MaxLength = 2147483647
            Me.columnWorkNo.MaxLength = 10
            Me.columnEmail.MaxLength = 2147483647
        End Sub
        
    End Class
    
End Class
