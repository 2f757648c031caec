'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DSCall"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DSCall
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the Contacts table; each table field here holds the same kind of
    ''' reference. InitClass creates and adds these tables on normal construction, and InitVars
    ''' rebinds the fields by name after deserialization, Clone, ReadXmlSerializable or a table
    ''' removal. A field is Nothing when the collection has no table of that name, for example after
    ''' reading a schema that lacks it.
    ''' </summary>
    Private tableContacts As ContactsDataTable
    
    Private tableCustomers As CustomersDataTable
    
    Private tableGroups As GroupsDataTable
    
    Private tableUsers As UsersDataTable
    
    Private tableGetCall As GetCallDataTable
    
    Private tableGetCallNotes As GetCallNotesDataTable
    
    Private tableGet_IssueGroups As Get_IssueGroupsDataTable
    
    Private tableGet_Issues As Get_IssuesDataTable
    
    Private tableGet_Severites As Get_SeveritesDataTable
    
    Private tableCallgroups As CallgroupsDataTable
    
    Private tableCallUsers As CallUsersDataTable
    
    Private tableStatus As StatusDataTable
    
    Private tableGet_calls_by_CustID As Get_calls_by_CustIDDataTable
    
    Private tableGet_Hours As Get_HoursDataTable
    
    Private tableGet_Severities_All As Get_Severities_AllDataTable
    
    Private tableLinks As LinksDataTable
    
    Private tableAttachments As AttachmentsDataTable
    
    ''' <summary>
    ''' Parent/child link from Get_IssueGroups.IssueGroupID to Get_Issues.issueGroupID. InitClass
    ''' builds it with createConstraints set to False, so it adds no unique or foreign-key
    ''' constraint and serves only for navigation between related rows. InitVars finds it again by
    ''' its name "Get_IssueGroups_Get_Issues" and leaves this field Nothing if no relation has that
    ''' name.
    ''' </summary>
    Private relationGet_IssueGroups_Get_Issues As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property; it starts as
    ''' IncludeSchema, and InitClass sets the same value again. It is not part of the schema, so
    ''' Clone copies it across by hand.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit wrap InitClass so the tables and the relation are added as one
        ' initialization batch.
        Me.BeginInit
        Me.InitClass
        ' The SchemaChanged handler is attached only after InitClass, so the table adds made
        ' during setup never reach it. After this point, removing a table or relation makes the
        ' cached fields rebind.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The False argument tells the base constructor not to build the schema, because this
        ' constructor builds it itself below. The work then splits on whether the stream is binary
        ' or XML.
        MyBase.New(info, context, false)
        ' Binary path: the base restores each table as its own typed class, and each table's
        ' serialization constructor has already bound its column fields. InitVars(False) therefore
        ' rebinds only this class's table and relation fields and skips the per-table InitVars.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' XML path: the schema travels as a string stored under the "XmlSchema" key. Rows are
        ' restored later by GetSerializationData, and that call needs this schema in place first.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' IncludeSchema: parse the schema into a scratch untyped DataSet, then replace each known
        ' table with its typed counterpart. The typed counterpart is built with the copying
        ' constructor, which takes only table-level settings, not columns.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Each name is checked on its own. A table missing from the incoming schema is simply
            ' not added, and its field ends up Nothing after InitVars.
            If (Not (ds.Tables("Contacts")) Is Nothing) Then
                Me.Tables.Add(New ContactsDataTable(ds.Tables("Contacts")))
            End If
            If (Not (ds.Tables("Customers")) Is Nothing) Then
                Me.Tables.Add(New CustomersDataTable(ds.Tables("Customers")))
            End If
            If (Not (ds.Tables("Groups")) Is Nothing) Then
                Me.Tables.Add(New GroupsDataTable(ds.Tables("Groups")))
            End If
            If (Not (ds.Tables("Users")) Is Nothing) Then
                Me.Tables.Add(New UsersDataTable(ds.Tables("Users")))
            End If
            If (Not (ds.Tables("GetCall")) Is Nothing) Then
                Me.Tables.Add(New GetCallDataTable(ds.Tables("GetCall")))
            End If
            If (Not (ds.Tables("GetCallNotes")) Is Nothing) Then
                Me.Tables.Add(New GetCallNotesDataTable(ds.Tables("GetCallNotes")))
            End If
            If (Not (ds.Tables("Get_IssueGroups")) Is Nothing) Then
                Me.Tables.Add(New Get_IssueGroupsDataTable(ds.Tables("Get_IssueGroups")))
            End If
            If (Not (ds.Tables("Get_Issues")) Is Nothing) Then
                Me.Tables.Add(New Get_IssuesDataTable(ds.Tables("Get_Issues")))
            End If
            If (Not (ds.Tables("Get_Severites")) Is Nothing) Then
                Me.Tables.Add(New Get_SeveritesDataTable(ds.Tables("Get_Severites")))
            End If
            If (Not (ds.Tables("Callgroups")) Is Nothing) Then
                Me.Tables.Add(New CallgroupsDataTable(ds.Tables("Callgroups")))
            End If
            If (Not (ds.Tables("CallUsers")) Is Nothing) Then
                Me.Tables.Add(New CallUsersDataTable(ds.Tables("CallUsers")))
            End If
            If (Not (ds.Tables("Status")) Is Nothing) Then
                Me.Tables.Add(New StatusDataTable(ds.Tables("Status")))
            End If
            If (Not (ds.Tables("Get_calls_by_CustID")) Is Nothing) Then
                Me.Tables.Add(New Get_calls_by_CustIDDataTable(ds.Tables("Get_calls_by_CustID")))
            End If
            If (Not (ds.Tables("Get_Hours")) Is Nothing) Then
                Me.Tables.Add(New Get_HoursDataTable(ds.Tables("Get_Hours")))
            End If
            If (Not (ds.Tables("Get_Severities_All")) Is Nothing) Then
                Me.Tables.Add(New Get_Severities_AllDataTable(ds.Tables("Get_Severities_All")))
            End If
            If (Not (ds.Tables("Links")) Is Nothing) Then
                Me.Tables.Add(New LinksDataTable(ds.Tables("Links")))
            End If
            If (Not (ds.Tables("Attachments")) Is Nothing) Then
                Me.Tables.Add(New AttachmentsDataTable(ds.Tables("Attachments")))
            End If
            ' Dataset-level settings are copied from the parsed schema rather than taken from
            ' InitClass, so the stream's name, namespace, locale and constraint setting are kept.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add fills the empty typed
            ' tables with their columns and constraints and brings over the relations. It also
            ' adds any table in the stream whose name is not in the list above, as a plain
            ' DataTable.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Only now do the typed tables have columns, so the full InitVars (with initTable
            ' True) is needed to bind both the table fields and each table's column fields.
            Me.InitVars
        Else
            ' In the other mode, the serialized schema is read straight into this instance instead
            ' of through a scratch DataSet.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the row data into the schema built above, so it must come after either branch.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last on the XML path as well, so later table or relation removals
        ' keep the cached fields in step.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Contacts() As ContactsDataTable
        Get
            ' Returns the cached field, not a lookup in Tables. It gives Nothing if the table was
            ' absent when InitVars last ran, and it keeps pointing at the old table if one was
            ' swapped in without a Remove event.
            Return Me.tableContacts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Customers() As CustomersDataTable
        Get
            Return Me.tableCustomers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Groups() As GroupsDataTable
        Get
            Return Me.tableGroups
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Users() As UsersDataTable
        Get
            Return Me.tableUsers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetCall() As GetCallDataTable
        Get
            Return Me.tableGetCall
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetCallNotes() As GetCallNotesDataTable
        Get
            Return Me.tableGetCallNotes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Get_IssueGroups() As Get_IssueGroupsDataTable
        Get
            Return Me.tableGet_IssueGroups
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Get_Issues() As Get_IssuesDataTable
        Get
            Return Me.tableGet_Issues
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Get_Severites() As Get_SeveritesDataTable
        Get
            Return Me.tableGet_Severites
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Callgroups() As CallgroupsDataTable
        Get
            Return Me.tableCallgroups
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CallUsers() As CallUsersDataTable
        Get
            Return Me.tableCallUsers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Status() As StatusDataTable
        Get
            Return Me.tableStatus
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
    Public ReadOnly Property Get_Hours() As Get_HoursDataTable
        Get
            Return Me.tableGet_Hours
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Get_Severities_All() As Get_Severities_AllDataTable
        Get
            Return Me.tableGet_Severities_All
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
    
    ''' <summary>
    ''' Overridden so the mode lives in this class's own field, which the designer can see and set.
    ''' The deserializing paths read the mode from the stream, not from this property.
    ''' </summary>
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
    
    ''' <summary>
    ''' Shadowed only to hide the collection from designer serialization. It returns the base
    ''' collection itself, so changes made through it still raise CollectionChanged and reach
    ''' SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Same as Tables: the base relation collection, hidden from designer serialization.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Base-class hook used when the base needs the typed schema built from scratch. It runs
    ''' InitClass inside an init batch, as the public constructor does, but it does not attach the
    ''' SchemaChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies structure without rows and returns a new DSCall. InitVars then
        ' points the copy's cached fields at the copy's own tables and relation, so the typed
        ' properties on the clone return the clone's tables.
        Dim cln As DSCall = CType(MyBase.Clone,DSCall)
        cln.InitVars
        ' The mode sits in a private field outside the schema, so it has to be carried over
        ' explicitly.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps designer serialization from persisting the Tables collection, because
    ''' InitClass recreates every table on construction.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning False likewise keeps the Relations collection from being persisted, because
    ''' InitClass recreates the one relation.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' XML-serializer entry point for reading. The mode is detected from the reader itself, and
        ' the logic mirrors the XML branch of the serialization constructor.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes the existing tables and relation first, so the typed tables below can
            ' be added under the same names without a duplicate-name clash. The removals fire
            ' SchemaChanged.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml on the scratch DataSet takes in the inline schema and the rows together.
            ' That is why the Merge below brings data as well as structure, and why there is no
            ' separate data step here.
            ds.ReadXml(reader)
            If (Not (ds.Tables("Contacts")) Is Nothing) Then
                Me.Tables.Add(New ContactsDataTable(ds.Tables("Contacts")))
            End If
            If (Not (ds.Tables("Customers")) Is Nothing) Then
                Me.Tables.Add(New CustomersDataTable(ds.Tables("Customers")))
            End If
            If (Not (ds.Tables("Groups")) Is Nothing) Then
                Me.Tables.Add(New GroupsDataTable(ds.Tables("Groups")))
            End If
            If (Not (ds.Tables("Users")) Is Nothing) Then
                Me.Tables.Add(New UsersDataTable(ds.Tables("Users")))
            End If
            If (Not (ds.Tables("GetCall")) Is Nothing) Then
                Me.Tables.Add(New GetCallDataTable(ds.Tables("GetCall")))
            End If
            If (Not (ds.Tables("GetCallNotes")) Is Nothing) Then
                Me.Tables.Add(New GetCallNotesDataTable(ds.Tables("GetCallNotes")))
            End If
            If (Not (ds.Tables("Get_IssueGroups")) Is Nothing) Then
                Me.Tables.Add(New Get_IssueGroupsDataTable(ds.Tables("Get_IssueGroups")))
            End If
            If (Not (ds.Tables("Get_Issues")) Is Nothing) Then
                Me.Tables.Add(New Get_IssuesDataTable(ds.Tables("Get_Issues")))
            End If
            If (Not (ds.Tables("Get_Severites")) Is Nothing) Then
                Me.Tables.Add(New Get_SeveritesDataTable(ds.Tables("Get_Severites")))
            End If
            If (Not (ds.Tables("Callgroups")) Is Nothing) Then
                Me.Tables.Add(New CallgroupsDataTable(ds.Tables("Callgroups")))
            End If
            If (Not (ds.Tables("CallUsers")) Is Nothing) Then
                Me.Tables.Add(New CallUsersDataTable(ds.Tables("CallUsers")))
            End If
            If (Not (ds.Tables("Status")) Is Nothing) Then
                Me.Tables.Add(New StatusDataTable(ds.Tables("Status")))
            End If
            If (Not (ds.Tables("Get_calls_by_CustID")) Is Nothing) Then
                Me.Tables.Add(New Get_calls_by_CustIDDataTable(ds.Tables("Get_calls_by_CustID")))
            End If
            If (Not (ds.Tables("Get_Hours")) Is Nothing) Then
                Me.Tables.Add(New Get_HoursDataTable(ds.Tables("Get_Hours")))
            End If
            If (Not (ds.Tables("Get_Severities_All")) Is Nothing) Then
                Me.Tables.Add(New Get_Severities_AllDataTable(ds.Tables("Get_Severities_All")))
            End If
            If (Not (ds.Tables("Links")) Is Nothing) Then
                Me.Tables.Add(New LinksDataTable(ds.Tables("Links")))
            End If
            If (Not (ds.Tables("Attachments")) Is Nothing) Then
                Me.Tables.Add(New AttachmentsDataTable(ds.Tables("Attachments")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Copies the scratch DataSet's columns, relations and rows into the typed tables. Any
            ' table not in the list above is added as a plain DataTable.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema, the XML is read into the typed tables InitClass already
            ' built. InitVars then rebinds the fields in case the read changed the collections.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Builds an XmlSchema object from this instance's current structure. The schema is written
        ' to memory and then parsed back, since the DataSet exposes its schema only as XML text.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The writer leaves the stream at its end, so it is rewound before parsing. Without this
        ' the reader would see no content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Full rebind: table and relation fields plus each table's own column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Rebinds every cached field by name. For a missing name, Tables(name) returns Nothing and the
    ''' field becomes Nothing. A table that is present under one of these names but is not the
    ''' matching typed class makes CType throw InvalidCastException.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableContacts = CType(Me.Tables("Contacts"),ContactsDataTable)
        ' initTable is False only on the binary path, where each table already bound its columns
        ' in its own serialization constructor. The check on Nothing skips tables absent from the
        ' collection.
        If (initTable = true) Then
            If (Not (Me.tableContacts) Is Nothing) Then
                Me.tableContacts.InitVars
            End If
        End If
        Me.tableCustomers = CType(Me.Tables("Customers"),CustomersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomers) Is Nothing) Then
                Me.tableCustomers.InitVars
            End If
        End If
        Me.tableGroups = CType(Me.Tables("Groups"),GroupsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGroups) Is Nothing) Then
                Me.tableGroups.InitVars
            End If
        End If
        Me.tableUsers = CType(Me.Tables("Users"),UsersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUsers) Is Nothing) Then
                Me.tableUsers.InitVars
            End If
        End If
        Me.tableGetCall = CType(Me.Tables("GetCall"),GetCallDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetCall) Is Nothing) Then
                Me.tableGetCall.InitVars
            End If
        End If
        Me.tableGetCallNotes = CType(Me.Tables("GetCallNotes"),GetCallNotesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetCallNotes) Is Nothing) Then
                Me.tableGetCallNotes.InitVars
            End If
        End If
        Me.tableGet_IssueGroups = CType(Me.Tables("Get_IssueGroups"),Get_IssueGroupsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGet_IssueGroups) Is Nothing) Then
                Me.tableGet_IssueGroups.InitVars
            End If
        End If
        Me.tableGet_Issues = CType(Me.Tables("Get_Issues"),Get_IssuesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGet_Issues) Is Nothing) Then
                Me.tableGet_Issues.InitVars
            End If
        End If
        Me.tableGet_Severites = CType(Me.Tables("Get_Severites"),Get_SeveritesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGet_Severites) Is Nothing) Then
                Me.tableGet_Severites.InitVars
            End If
        End If
        Me.tableCallgroups = CType(Me.Tables("Callgroups"),CallgroupsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCallgroups) Is Nothing) Then
                Me.tableCallgroups.InitVars
            End If
        End If
        Me.tableCallUsers = CType(Me.Tables("CallUsers"),CallUsersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCallUsers) Is Nothing) Then
                Me.tableCallUsers.InitVars
            End If
        End If
        Me.tableStatus = CType(Me.Tables("Status"),StatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStatus) Is Nothing) Then
                Me.tableStatus.InitVars
            End If
        End If
        Me.tableGet_calls_by_CustID = CType(Me.Tables("Get_calls_by_CustID"),Get_calls_by_CustIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGet_calls_by_CustID) Is Nothing) Then
                Me.tableGet_calls_by_CustID.InitVars
            End If
        End If
        Me.tableGet_Hours = CType(Me.Tables("Get_Hours"),Get_HoursDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGet_Hours) Is Nothing) Then
                Me.tableGet_Hours.InitVars
            End If
        End If
        Me.tableGet_Severities_All = CType(Me.Tables("Get_Severities_All"),Get_Severities_AllDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGet_Severities_All) Is Nothing) Then
                Me.tableGet_Severities_All.InitVars
            End If
        End If
        Me.tableLinks = CType(Me.Tables("Links"),LinksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLinks) Is Nothing) Then
                Me.tableLinks.InitVars
            End If
        End If
        Me.tableAttachments = CType(Me.Tables("Attachments"),AttachmentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAttachments) Is Nothing) Then
                Me.tableAttachments.InitVars
            End If
        End If
        ' The relation is looked up by its fixed name. After a Reset, or with a schema lacking it,
        ' the field becomes Nothing.
        Me.relationGet_IssueGroups_Get_Issues = Me.Relations("Get_IssueGroups_Get_Issues")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' Fixed identity of the dataset; the XML schema and serialized output use this name and
        ' namespace. EnforceConstraints True makes constraint violations fail when they occur.
        Me.DataSetName = "DSCall"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DSCall.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Tables are created and added one by one. Get_IssueGroups and Get_Issues must both exist
        ' before the relation is built further down, because it reads their column properties.
        Me.tableContacts = New ContactsDataTable()
        Me.Tables.Add(Me.tableContacts)
        Me.tableCustomers = New CustomersDataTable()
        Me.Tables.Add(Me.tableCustomers)
        Me.tableGroups = New GroupsDataTable()
        Me.Tables.Add(Me.tableGroups)
        Me.tableUsers = New UsersDataTable()
        Me.Tables.Add(Me.tableUsers)
        Me.tableGetCall = New GetCallDataTable()
        Me.Tables.Add(Me.tableGetCall)
        Me.tableGetCallNotes = New GetCallNotesDataTable()
        Me.Tables.Add(Me.tableGetCallNotes)
        Me.tableGet_IssueGroups = New Get_IssueGroupsDataTable()
        Me.Tables.Add(Me.tableGet_IssueGroups)
        Me.tableGet_Issues = New Get_IssuesDataTable()
        Me.Tables.Add(Me.tableGet_Issues)
        Me.tableGet_Severites = New Get_SeveritesDataTable()
        Me.Tables.Add(Me.tableGet_Severites)
        Me.tableCallgroups = New CallgroupsDataTable()
        Me.Tables.Add(Me.tableCallgroups)
        Me.tableCallUsers = New CallUsersDataTable()
        Me.Tables.Add(Me.tableCallUsers)
        Me.tableStatus = New StatusDataTable()
        Me.Tables.Add(Me.tableStatus)
        Me.tableGet_calls_by_CustID = New Get_calls_by_CustIDDataTable()
        Me.Tables.Add(Me.tableGet_calls_by_CustID)
        Me.tableGet_Hours = New Get_HoursDataTable()
        Me.Tables.Add(Me.tableGet_Hours)
        Me.tableGet_Severities_All = New Get_Severities_AllDataTable()
        Me.Tables.Add(Me.tableGet_Severities_All)
        Me.tableLinks = New LinksDataTable()
        Me.Tables.Add(Me.tableLinks)
        Me.tableAttachments = New AttachmentsDataTable()
        Me.Tables.Add(Me.tableAttachments)
        ' The key column arrays have one column each, so rows match on a single value. With
        ' createConstraints False there is no unique key on the group side and no foreign key on
        ' the issue side. An issue whose issueGroupID matches no group row is accepted and simply
        ' has no parent through this relation.
        Me.relationGet_IssueGroups_Get_Issues = New Global.System.Data.DataRelation("Get_IssueGroups_Get_Issues", New Global.System.Data.DataColumn() {Me.tableGet_IssueGroups.IssueGroupIDColumn}, New Global.System.Data.DataColumn() {Me.tableGet_Issues.issueGroupIDColumn}, false)
        ' Adding the relation fires Relations.CollectionChanged. During construction no handler is
        ' attached yet, and the handler ignores adds anyway.
        Me.Relations.Add(Me.relationGet_IssueGroups_Get_Issues)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContacts() As Boolean
        ' The ShouldSerialize methods named after each table property all return False, so
        ' designer serialization never persists the typed table properties; the constructor
        ' rebuilds them.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCustomers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGroups() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUsers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetCall() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetCallNotes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGet_IssueGroups() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGet_Issues() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGet_Severites() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCallgroups() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCallUsers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGet_calls_by_CustID() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGet_Hours() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGet_Severities_All() As Boolean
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
        ' Only removals trigger a rebind, which sets the fields of removed tables or the relation
        ' to Nothing instead of leaving them on detached objects. Adds and other change kinds are
        ' ignored, so a table added later under a known name is picked up only when InitVars next
        ' runs.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' Schema provider named in the class attribute. It creates a throwaway DSCall just to
        ' produce its full schema, which means every call builds all the tables and the relation.
        Dim ds As DSCall = New DSCall()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The full dataset schema goes into the caller's set. The returned type only wraps it: a
        ' sequence with one any-element wildcard limited to this dataset's namespace, so the type
        ' accepts elements defined by that schema.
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
    Partial Public Class ContactsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column references for this table, returned by the column properties below. They are
        ''' Nothing until the table's own initialization binds them.
        ''' </summary>
        Private columnContactID As Global.System.Data.DataColumn
        
        Private columnContactName As Global.System.Data.DataColumn
        
        Private columnCustId As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnMobile As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnWorkNo As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Public Event ContactsRowChanging As ContactsRowChangeEventHandler
        
        Public Event ContactsRowChanged As ContactsRowChangeEventHandler
        
        Public Event ContactsRowDeleting As ContactsRowChangeEventHandler
        
        Public Event ContactsRowDeleted As ContactsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' TableName is set before InitClass, so the table carries its fixed name "Contacts"
            ' before its columns are built inside the init batch.
            Me.TableName = "Contacts"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value; otherwise this table follows the DSCall it joins. For example,
            ' a source table with CaseSensitive True in a DataSet with False gets True here, while
            ' False in both leaves the property unset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form (the culture name), so two culture objects
            ' with the same name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally because they have no
            ' dataset-level value to follow.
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
                ' Returns the cached column, not a lookup by name; it is Nothing if the column was
                ' absent when the fields were last bound.
                Return Me.columnContactID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactName
            End Get
        End Property
        
    End Class
    
End Class
