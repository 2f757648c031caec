' Defines a typed in-memory data set holding two tables, product groups and product details, with
' typed rows, typed change events and XML schema support for serialization. The public constructor
' builds both tables through InitClass. Deserialization, XML reading, cloning and table removal
' instead rebuild the cached table and column fields through InitVars, which looks tables and
' columns up by name, so the names used in InitClass are the contract every path depends on. Each
' table caches its DataColumn objects and each row caches its owning table, so typed row
' properties index cells by column object. The two tables are not linked by a relation, so nothing
' checks that a detail's ProdGroupID exists among the groups.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DSProducts"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class DSProducts
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the group table inside MyBase.Tables. InitClass sets it and InitVars
    ''' refreshes it; it becomes Nothing when the table is missing from a deserialized schema or has
    ''' been removed from the set.
    ''' </summary>
    Private tableGet_ProdGroups As Get_ProdGroupsDataTable
    
    Private tableGet_ProdDetails As Get_ProdDetailsDataTable
    
    ''' <summary>
    ''' Backing field for the overridden SchemaSerializationMode, starting at IncludeSchema. Clone
    ''' copies it explicitly because it is held here rather than in the base class.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit put the data set into initialization mode while InitClass sets the
        ' data set's identity and adds both tables.
        Me.BeginInit
        Me.InitClass
        ' The handler is attached only after InitClass has added the tables. SchemaChanged reacts
        ' only to removals, so the two adds would be ignored anyway. Its job is to rerun InitVars
        ' so the cached fields never point at a table that has left the set.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false tells the base constructor not to build the schema itself. This
        ' constructor does that below, either through the binary path or the XML schema path.
        MyBase.New(info, context, false)
        ' In the binary format the tables come back already typed, and each typed table's own
        ' deserialization constructor has run its InitVars. InitVars(false) therefore only rebinds
        ' the two table fields and skips the per-table column rebinding.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' For the XML format, the schema text is stored under the "XmlSchema" key of the
        ' serialization info.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is first loaded into a plain DataSet. Each known table is
        ' then wrapped in its typed class, the set-level settings are copied, and the rest of the
        ' schema is merged in. With ExcludeSchema, the schema is read straight into this instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Get_ProdGroups")) Is Nothing) Then
                ' The internal copy constructor brings over only table-level settings such as
                ' name, prefix and capacity, not columns. The typed table is an empty shell until
                ' the Merge below adds its columns.
                MyBase.Tables.Add(New Get_ProdGroupsDataTable(ds.Tables("Get_ProdGroups")))
            End If
            If (Not (ds.Tables("Get_ProdDetails")) Is Nothing) Then
                MyBase.Tables.Add(New Get_ProdDetailsDataTable(ds.Tables("Get_ProdDetails")))
            End If
            ' The set-level settings are copied before Merge, so the merged tables are added under
            ' the same name, namespace, locale and case rules as the source schema.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, Merge adds the columns and constraints that the empty
            ' typed shells lack, and adds any other table from the schema as a plain DataTable.
            ' The preserveChanges argument is false, so incoming values are not held back in
            ' favour of current ones.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' The parameterless overload passes true, so both table fields and every column field
            ' of each table are rebound after the merge.
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is restored only after the schema exists, because the rows need their columns
        ' to load into.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last so that the table adds performed above do not run
        ' SchemaChanged during construction.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Get_ProdGroups() As Get_ProdGroupsDataTable
        Get
            ' This can be Nothing if the schema this instance was built from had no Get_ProdGroups
            ' table.
            Return Me.tableGet_ProdGroups
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Get_ProdDetails() As Get_ProdDetailsDataTable
        Get
            Return Me.tableGet_ProdDetails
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
        ' The base Clone returns a DSProducts with copied tables. InitVars points the clone's
        ' cached table and column fields at the clone's own tables rather than leaving them unset.
        ' The serialization mode lives in a field of this class, so it has to be copied by hand.
        Dim cln As DSProducts = CType(MyBase.Clone,DSProducts)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning false keeps the designer from writing out the Tables and Relations
        ' collections, since InitClass recreates them.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes every table and relation. Each removal fires SchemaChanged, so the
            ' table fields are Nothing until InitVars runs at the end of this branch.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Unlike the deserialization constructor, this reads both schema and data into the
            ' temporary set. The Merge below therefore copies rows as well as columns into the
            ' typed tables.
            ds.ReadXml(reader)
            If (Not (ds.Tables("Get_ProdGroups")) Is Nothing) Then
                MyBase.Tables.Add(New Get_ProdGroupsDataTable(ds.Tables("Get_ProdGroups")))
            End If
            If (Not (ds.Tables("Get_ProdDetails")) Is Nothing) Then
                MyBase.Tables.Add(New Get_ProdDetailsDataTable(ds.Tables("Get_ProdDetails")))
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
            ' The existing typed tables keep their schema and the reader fills their rows.
            ' InitVars then rebinds the fields, in case reading altered the table collection.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream must be rewound after writing, otherwise the reader would start at the end
        ' and find no schema to read.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' A name lookup in the table collection yields Nothing when no table has that name, and
        ' the field then becomes Nothing. If a table of that name exists but is not of the typed
        ' class, the CType conversion throws instead.
        Me.tableGet_ProdGroups = CType(MyBase.Tables("Get_ProdGroups"),Get_ProdGroupsDataTable)
        ' The initTable flag is false only on the binary deserialization path, where each table
        ' has already bound its own columns.
        If (initTable = true) Then
            If (Not (Me.tableGet_ProdGroups) Is Nothing) Then
                Me.tableGet_ProdGroups.InitVars
            End If
        End If
        Me.tableGet_ProdDetails = CType(MyBase.Tables("Get_ProdDetails"),Get_ProdDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGet_ProdDetails) Is Nothing) Then
                Me.tableGet_ProdDetails.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DSProducts"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DSProducts.xsd"
        ' With EnforceConstraints true, the unique primary-key constraints on both ID columns are
        ' checked as rows are added or changed.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableGet_ProdGroups = New Get_ProdGroupsDataTable()
        MyBase.Tables.Add(Me.tableGet_ProdGroups)
        Me.tableGet_ProdDetails = New Get_ProdDetailsDataTable()
        MyBase.Tables.Add(Me.tableGet_ProdDetails)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGet_ProdGroups() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGet_ProdDetails() As Boolean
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
        Dim ds As DSProducts = New DSProducts()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    ''' <summary>
    ''' These delegates are the handler types for each table's typed row events. The handler
    ''' receives the table as sender and an argument carrying the typed row and its action.
    ''' </summary>
    Public Delegate Sub Get_ProdGroupsRowChangeEventHandler(ByVal sender As Object, ByVal e As Get_ProdGroupsRowChangeEvent)
    
    Public Delegate Sub Get_ProdDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As Get_ProdDetailsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Get_ProdGroupsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The columns are cached in these fields so that typed row properties can index cells by
        ''' DataColumn rather than by name. InitClass creates them and InitVars fetches them again
        ''' by name after cloning or deserialization.
        ''' </summary>
        Private columnProdGroupID As Global.System.Data.DataColumn
        
        Private columnProdGroupName As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' TableName is set before InitClass, so the table carries its name when the data set
            ' adds it and when InitVars later looks it up by that name.
            Me.TableName = "Get_ProdGroups"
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
            ' Locales are compared by their culture names. For example, en-US against en-US counts
            ' as equal and the table keeps the set's locale.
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
            ' The base constructor restores the columns and rows. InitVars then binds the cached
            ' column fields to the restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProdGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProdGroupNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdGroupName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' This is the size of the row collection. Rows that are marked Deleted but not yet
                ' accepted are still counted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Get_ProdGroupsRow
            Get
                ' Rows are returned in collection order. An index outside 0 to Count minus 1 makes
                ' the row collection throw.
                Return CType(Me.Rows(index),Get_ProdGroupsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events are raised by the OnRow overrides below, after the base DataTable
        ''' events for the same change.
        ''' </summary>
        Public Event Get_ProdGroupsRowChanging As Get_ProdGroupsRowChangeEventHandler
        
        Public Event Get_ProdGroupsRowChanged As Get_ProdGroupsRowChangeEventHandler
        
        Public Event Get_ProdGroupsRowDeleting As Get_ProdGroupsRowChangeEventHandler
        
        Public Event Get_ProdGroupsRowDeleted As Get_ProdGroupsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGet_ProdGroupsRow(ByVal row As Get_ProdGroupsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGet_ProdGroupsRow(ByVal ProdGroupName As String, ByVal Notes As String) As Get_ProdGroupsRow
            Dim rowGet_ProdGroupsRow As Get_ProdGroupsRow = CType(Me.NewRow,Get_ProdGroupsRow)
            ' Nothing in the first slot leaves ProdGroupID to the column's auto-increment. With
            ' the default seed of 0 and step of 1, the first added row gets 0 and the next gets 1.
            ' A name or note longer than 50 characters is rejected with an exception.
            rowGet_ProdGroupsRow.ItemArray = New Object() {Nothing, ProdGroupName, Notes}
            ' Adding the row checks the primary-key constraint, so a duplicate ProdGroupID makes
            ' the add throw.
            Me.Rows.Add(rowGet_ProdGroupsRow)
            Return rowGet_ProdGroupsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByProdGroupID(ByVal ProdGroupID As Integer) As Get_ProdGroupsRow
            ' This searches the primary key that InitClass declared through Constraint1. For
            ' example, FindByProdGroupID(3) returns the row whose ProdGroupID is 3, or Nothing
            ' when no row matches.
            Return CType(Me.Rows.Find(New Object() {ProdGroupID}),Get_ProdGroupsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' The enumerator yields the rows themselves. Each one is a Get_ProdGroupsRow because
            ' of NewRowFromBuilder.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The clone's columns are new objects, so InitVars rebinds the cached column fields to
            ' them rather than to this table's columns.
            Dim cln As Get_ProdGroupsDataTable = CType(MyBase.Clone,Get_ProdGroupsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this when it needs a new instance of the same typed table, for
            ' example while cloning.
            Return New Get_ProdGroupsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' These names must match the ones given in InitClass. A column that is missing leaves
            ' its field Nothing, and the typed row properties that use it then fail.
            Me.columnProdGroupID = MyBase.Columns("ProdGroupID")
            Me.columnProdGroupName = MyBase.Columns("ProdGroupName")
            Me.columnNotes = MyBase.Columns("Notes")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' MappingType.Element writes each column as a child element when the table is saved as
            ' XML.
            Me.columnProdGroupID = New Global.System.Data.DataColumn("ProdGroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdGroupID)
            Me.columnProdGroupName = New Global.System.Data.DataColumn("ProdGroupName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdGroupName)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            ' The final true marks Constraint1 as the primary key on ProdGroupID, which is what
            ' FindByProdGroupID searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnProdGroupID}, true))
            ' No seed or step is set here, so the framework defaults apply: the values start at 0
            ' and rise by 1 per new row.
            Me.columnProdGroupID.AutoIncrement = true
            Me.columnProdGroupID.AllowDBNull = false
            Me.columnProdGroupID.Unique = true
            ' Both string columns are limited to 50 characters.
            Me.columnProdGroupName.MaxLength = 50
            Me.columnNotes.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGet_ProdGroupsRow() As Get_ProdGroupsRow
            Return CType(Me.NewRow,Get_ProdGroupsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Get_ProdGroupsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Get_ProdGroupsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Get_ProdGroupsRowChangedEvent) Is Nothing) Then
                RaiseEvent Get_ProdGroupsRowChanged(Me, New Get_ProdGroupsRowChangeEvent(CType(e.Row,Get_ProdGroupsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Get_ProdGroupsRowChangingEvent) Is Nothing) Then
                RaiseEvent Get_ProdGroupsRowChanging(Me, New Get_ProdGroupsRowChangeEvent(CType(e.Row,Get_ProdGroupsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Get_ProdGroupsRowDeletedEvent) Is Nothing) Then
                RaiseEvent Get_ProdGroupsRowDeleted(Me, New Get_ProdGroupsRowChangeEvent(CType(e.Row,Get_ProdGroupsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Get_ProdGroupsRowDeletingEvent) Is Nothing) Then
                RaiseEvent Get_ProdGroupsRowDeleting(Me, New Get_ProdGroupsRowChangeEvent(CType(e.Row,Get_ProdGroupsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGet_ProdGroupsRow(ByVal row As Get_ProdGroupsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSProducts = New DSProducts()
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
            attribute2.FixedValue = "Get_ProdGroupsDataTable"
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
    Public Class Get_ProdDetailsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' These fields cache the four detail columns, as in the group table. InitVars relies on
        ''' the same names being used in InitClass.
        ''' </summary>
        Private columnProdDetailID As Global.System.Data.DataColumn
        
        Private columnProdGroupID As Global.System.Data.DataColumn
        
        Private columnProdDetailName As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass, so the data set registers this table as
            ' Get_ProdDetails and InitVars can find it by that name.
            Me.TableName = "Get_ProdDetails"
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
            ' The base constructor restores the columns and rows, and InitVars then binds the
            ' cached column fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProdDetailIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdDetailID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProdGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProdDetailNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdDetailName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows marked Deleted but not yet accepted are still included in this count.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Get_ProdDetailsRow
            Get
                Return CType(Me.Rows(index),Get_ProdDetailsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events are raised by the OnRow overrides below, after the base DataTable
        ''' events for the same change.
        ''' </summary>
        Public Event Get_ProdDetailsRowChanging As Get_ProdDetailsRowChangeEventHandler
        
        Public Event Get_ProdDetailsRowChanged As Get_ProdDetailsRowChangeEventHandler
        
        Public Event Get_ProdDetailsRowDeleting As Get_ProdDetailsRowChangeEventHandler
        
        Public Event Get_ProdDetailsRowDeleted As Get_ProdDetailsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGet_ProdDetailsRow(ByVal row As Get_ProdDetailsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGet_ProdDetailsRow(ByVal ProdGroupID As Integer, ByVal ProdDetailName As String, ByVal Notes As String) As Get_ProdDetailsRow
            Dim rowGet_ProdDetailsRow As Get_ProdDetailsRow = CType(Me.NewRow,Get_ProdDetailsRow)
            ' Nothing in the first slot lets ProdDetailID take its auto-increment value, starting
            ' at 0 with step 1 by default. The ProdGroupID value is stored as given; no relation
            ' checks it against the group table.
            rowGet_ProdDetailsRow.ItemArray = New Object() {Nothing, ProdGroupID, ProdDetailName, Notes}
            Me.Rows.Add(rowGet_ProdDetailsRow)
            Return rowGet_ProdDetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByProdDetailID(ByVal ProdDetailID As Integer) As Get_ProdDetailsRow
            ' This searches the primary key declared through Constraint1 on ProdDetailID and
            ' returns Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {ProdDetailID}),Get_ProdDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' InitVars rebinds the cached column fields to the clone's own column objects.
            Dim cln As Get_ProdDetailsDataTable = CType(MyBase.Clone,Get_ProdDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this to create same-typed instances while cloning.
            Return New Get_ProdDetailsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' A name that is not found leaves its field Nothing, and every row property built on
            ' that field then fails.
            Me.columnProdDetailID = MyBase.Columns("ProdDetailID")
            Me.columnProdGroupID = MyBase.Columns("ProdGroupID")
            Me.columnProdDetailName = MyBase.Columns("ProdDetailName")
            Me.columnNotes = MyBase.Columns("Notes")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnProdDetailID = New Global.System.Data.DataColumn("ProdDetailID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdDetailID)
            Me.columnProdGroupID = New Global.System.Data.DataColumn("ProdGroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdGroupID)
            Me.columnProdDetailName = New Global.System.Data.DataColumn("ProdDetailName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdDetailName)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            ' The final true makes ProdDetailID the primary key used by FindByProdDetailID.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnProdDetailID}, true))
            Me.columnProdDetailID.AutoIncrement = true
            Me.columnProdDetailID.AllowDBNull = false
            ' ReadOnly means ProdDetailID cannot be changed once the row belongs to the table. The
            ' ProdDetailID setter on an added row therefore throws.
            Me.columnProdDetailID.ReadOnly = true
            Me.columnProdDetailID.Unique = true
            ' The name is capped at 50 characters and the notes at 500, ten times the group
            ' table's limit.
            Me.columnProdDetailName.MaxLength = 50
            Me.columnNotes.MaxLength = 500
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGet_ProdDetailsRow() As Get_ProdDetailsRow
            ' The returned row is detached until it is passed to AddGet_ProdDetailsRow.
            ' ProdDetailID is already filled from auto-increment.
            Return CType(Me.NewRow,Get_ProdDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is a Get_ProdDetailsRow, which the typed casts
            ' elsewhere rely on.
            Return New Get_ProdDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Get_ProdDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Get_ProdDetailsRowChangedEvent) Is Nothing) Then
                RaiseEvent Get_ProdDetailsRowChanged(Me, New Get_ProdDetailsRowChangeEvent(CType(e.Row,Get_ProdDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Get_ProdDetailsRowChangingEvent) Is Nothing) Then
                RaiseEvent Get_ProdDetailsRowChanging(Me, New Get_ProdDetailsRowChangeEvent(CType(e.Row,Get_ProdDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Get_ProdDetailsRowDeletedEvent) Is Nothing) Then
                RaiseEvent Get_ProdDetailsRowDeleted(Me, New Get_ProdDetailsRowChangeEvent(CType(e.Row,Get_ProdDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Get_ProdDetailsRowDeletingEvent) Is Nothing) Then
                RaiseEvent Get_ProdDetailsRowDeleting(Me, New Get_ProdDetailsRowChangeEvent(CType(e.Row,Get_ProdDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGet_ProdDetailsRow(ByVal row As Get_ProdDetailsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSProducts = New DSProducts()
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
            attribute2.FixedValue = "Get_ProdDetailsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Get_ProdGroupsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table is cached once when the row is built, so each property reaches its
        ''' column object without a lookup by name.
        ''' </summary>
        Private tableGet_ProdGroups As Get_ProdGroupsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder attaches the row to the table that created it. Because of
            ' NewRowFromBuilder, that table is a Get_ProdGroupsDataTable, so this cast holds.
            Me.tableGet_ProdGroups = CType(Me.Table,Get_ProdGroupsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProdGroupID() As Integer
            Get
                ' There is no wrapping here, because the column disallows DBNull and
                ' auto-increment fills it.
                Return CType(Me(Me.tableGet_ProdGroups.ProdGroupIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGet_ProdGroups.ProdGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProdGroupName() As String
            Get
                Try 
                    ' Reading DBNull as a String throws InvalidCastException, which is rewrapped
                    ' with the column and table names. Callers should test IsProdGroupNameNull
                    ' first.
                    Return CType(Me(Me.tableGet_ProdGroups.ProdGroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdGroupName' in table 'Get_ProdGroups' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value must fit the column's 50-character MaxLength, otherwise the assignment
                ' throws.
                Me(Me.tableGet_ProdGroups.ProdGroupNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_ProdGroups.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'Get_ProdGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_ProdGroups.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProdGroupNameNull() As Boolean
            ' This is the check to make before reading ProdGroupName, whose getter throws on
            ' DBNull.
            Return Me.IsNull(Me.tableGet_ProdGroups.ProdGroupNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProdGroupNameNull()
            ' DBNull is the way to clear this column. The property setter is typed as String and
            ' cannot express a database null.
            Me(Me.tableGet_ProdGroups.ProdGroupNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            ' This is the check to make before reading Notes, whose getter throws on DBNull.
            Return Me.IsNull(Me.tableGet_ProdGroups.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tableGet_ProdGroups.NotesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Get_ProdDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableGet_ProdDetails As Get_ProdDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder ties the row to its creating table, which NewRowFromBuilder guarantees
            ' is a Get_ProdDetailsDataTable.
            Me.tableGet_ProdDetails = CType(Me.Table,Get_ProdDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProdDetailID() As Integer
            Get
                ' This getter is not wrapped, because ProdDetailID disallows DBNull and
                ' auto-increment fills it.
                Return CType(Me(Me.tableGet_ProdDetails.ProdDetailIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGet_ProdDetails.ProdDetailIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProdGroupID() As Integer
            Get
                Try 
                    ' Unlike the key, ProdGroupID here allows DBNull. Casting DBNull to Integer
                    ' throws InvalidCastException, which is rewrapped, so callers should check
                    ' IsProdGroupIDNull first.
                    Return CType(Me(Me.tableGet_ProdDetails.ProdGroupIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdGroupID' in table 'Get_ProdDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_ProdDetails.ProdGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProdDetailName() As String
            Get
                Try 
                    ' A DBNull name is reported through StrongTypingException rather than returned
                    ' as Nothing.
                    Return CType(Me(Me.tableGet_ProdDetails.ProdDetailNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdDetailName' in table 'Get_ProdDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_ProdDetails.ProdDetailNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    ' Notes allows DBNull. Reading it without first checking IsNotesNull throws
                    ' StrongTypingException.
                    Return CType(Me(Me.tableGet_ProdDetails.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'Get_ProdDetails' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value must fit the 500-character limit on the Notes column.
                Me(Me.tableGet_ProdDetails.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProdGroupIDNull() As Boolean
            Return Me.IsNull(Me.tableGet_ProdDetails.ProdGroupIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProdGroupIDNull()
            ' This clears ProdGroupID to DBNull, which the Integer setter cannot do.
            Me(Me.tableGet_ProdDetails.ProdGroupIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProdDetailNameNull() As Boolean
            Return Me.IsNull(Me.tableGet_ProdDetails.ProdDetailNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProdDetailNameNull()
            Me(Me.tableGet_ProdDetails.ProdDetailNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableGet_ProdDetails.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tableGet_ProdDetails.NotesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Get_ProdGroupsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and action are captured once, when OnRow overrides create this argument, and are
        ''' exposed read-only.
        ''' </summary>
        Private eventRow As Get_ProdGroupsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Get_ProdGroupsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Get_ProdGroupsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' This reports what happened to the row; for example, DataRowAction.Add when the
                ' row joins the table and Change when a value is edited.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Get_ProdDetailsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' This holds the same two values as the group event argument, but for a detail row.
        ''' </summary>
        Private eventRow As Get_ProdDetailsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Get_ProdDetailsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Get_ProdDetailsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' This reports the DataRowAction passed through from the base DataTable event that
                ' produced this argument.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
