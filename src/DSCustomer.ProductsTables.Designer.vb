Option Strict Off
Option Explicit On

Partial Public Class DSCustomer
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Get_Products_by_CustIDDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event Get_Products_by_CustIDRowChanging As Get_Products_by_CustIDRowChangeEventHandler
        
        Public Event Get_Products_by_CustIDRowChanged As Get_Products_by_CustIDRowChangeEventHandler
        
        Public Event Get_Products_by_CustIDRowDeleting As Get_Products_by_CustIDRowChangeEventHandler
        
        Public Event Get_Products_by_CustIDRowDeleted As Get_Products_by_CustIDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGet_Products_by_CustIDRow(ByVal row As Get_Products_by_CustIDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGet_Products_by_CustIDRow(ByVal CustID As Integer, ByVal Notes As String, ByVal ProdDetailName As String, ByVal ProdGroupName As String, ByVal ProdGroupID As Integer) As Get_Products_by_CustIDRow
            Dim rowGet_Products_by_CustIDRow As Get_Products_by_CustIDRow = CType(Me.NewRow,Get_Products_by_CustIDRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CustID, Notes, ProdDetailName, ProdGroupName, ProdGroupID}
            rowGet_Products_by_CustIDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGet_Products_by_CustIDRow)
            Return rowGet_Products_by_CustIDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Get_Products_by_CustIDDataTable = CType(MyBase.Clone,Get_Products_by_CustIDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Get_Products_by_CustIDDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnProductID = MyBase.Columns("ProductID")
            Me.columnCustID = MyBase.Columns("CustID")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnProdDetailName = MyBase.Columns("ProdDetailName")
            Me.columnProdGroupName = MyBase.Columns("ProdGroupName")
            Me.columnProdGroupID = MyBase.Columns("ProdGroupID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnProductID = New Global.System.Data.DataColumn("ProductID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductID)
            Me.columnCustID = New Global.System.Data.DataColumn("CustID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustID)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnProdDetailName = New Global.System.Data.DataColumn("ProdDetailName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdDetailName)
            Me.columnProdGroupName = New Global.System.Data.DataColumn("ProdGroupName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdGroupName)
            Me.columnProdGroupID = New Global.System.Data.DataColumn("ProdGroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdGroupID)
            Me.columnProductID.AutoIncrement = true
            Me.columnProductID.AllowDBNull = false
            Me.columnProductID.ReadOnly = true
            Me.columnNotes.MaxLength = 2147483647
            Me.columnProdDetailName.MaxLength = 50
            Me.columnProdGroupName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGet_Products_by_CustIDRow() As Get_Products_by_CustIDRow
            Return CType(Me.NewRow,Get_Products_by_CustIDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Get_Products_by_CustIDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Get_Products_by_CustIDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Get_Products_by_CustIDRowChangedEvent) Is Nothing) Then
                RaiseEvent Get_Products_by_CustIDRowChanged(Me, New Get_Products_by_CustIDRowChangeEvent(CType(e.Row,Get_Products_by_CustIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Get_Products_by_CustIDRowChangingEvent) Is Nothing) Then
                RaiseEvent Get_Products_by_CustIDRowChanging(Me, New Get_Products_by_CustIDRowChangeEvent(CType(e.Row,Get_Products_by_CustIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Get_Products_by_CustIDRowDeletedEvent) Is Nothing) Then
                RaiseEvent Get_Products_by_CustIDRowDeleted(Me, New Get_Products_by_CustIDRowChangeEvent(CType(e.Row,Get_Products_by_CustIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Get_Products_by_CustIDRowDeletingEvent) Is Nothing) Then
                RaiseEvent Get_Products_by_CustIDRowDeleting(Me, New Get_Products_by_CustIDRowChangeEvent(CType(e.Row,Get_Products_by_CustIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGet_Products_by_CustIDRow(ByVal row As Get_Products_by_CustIDRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DSCustomer = New DSCustomer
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
            attribute2.FixedValue = "Get_Products_by_CustIDDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Get_Products_by_CustId_ProdGroupDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnProductID As Global.System.Data.DataColumn
        
        Private columnCustID As Global.System.Data.DataColumn
        
        Private columnProdDetailName As Global.System.Data.DataColumn
        
        Private columnProdGroupName As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnProdGroupID As Global.System.Data.DataColumn
        
        Private columnCustProdID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Get_Products_by_CustId_ProdGroup"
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
        Public ReadOnly Property ProductIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProdDetailNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdDetailName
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProdGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustProdIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustProdID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Get_Products_by_CustId_ProdGroupRow
            Get
                Return CType(Me.Rows(index),Get_Products_by_CustId_ProdGroupRow)
            End Get
        End Property
        
        Public Event Get_Products_by_CustId_ProdGroupRowChanging As Get_Products_by_CustId_ProdGroupRowChangeEventHandler
        
        Public Event Get_Products_by_CustId_ProdGroupRowChanged As Get_Products_by_CustId_ProdGroupRowChangeEventHandler
        
        Public Event Get_Products_by_CustId_ProdGroupRowDeleting As Get_Products_by_CustId_ProdGroupRowChangeEventHandler
        
        Public Event Get_Products_by_CustId_ProdGroupRowDeleted As Get_Products_by_CustId_ProdGroupRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGet_Products_by_CustId_ProdGroupRow(ByVal row As Get_Products_by_CustId_ProdGroupRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGet_Products_by_CustId_ProdGroupRow(ByVal ProductID As Integer, ByVal CustID As Integer, ByVal ProdDetailName As String, ByVal ProdGroupName As String, ByVal Notes As String, ByVal ProdGroupID As Integer) As Get_Products_by_CustId_ProdGroupRow
            Dim rowGet_Products_by_CustId_ProdGroupRow As Get_Products_by_CustId_ProdGroupRow = CType(Me.NewRow,Get_Products_by_CustId_ProdGroupRow)
            Dim columnValuesArray() As Object = New Object() {ProductID, CustID, ProdDetailName, ProdGroupName, Notes, ProdGroupID, Nothing}
            rowGet_Products_by_CustId_ProdGroupRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGet_Products_by_CustId_ProdGroupRow)
            Return rowGet_Products_by_CustId_ProdGroupRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCustProdID(ByVal CustProdID As Integer) As Get_Products_by_CustId_ProdGroupRow
            Return CType(Me.Rows.Find(New Object() {CustProdID}),Get_Products_by_CustId_ProdGroupRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Get_Products_by_CustId_ProdGroupDataTable = CType(MyBase.Clone,Get_Products_by_CustId_ProdGroupDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Get_Products_by_CustId_ProdGroupDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnProductID = MyBase.Columns("ProductID")
            Me.columnCustID = MyBase.Columns("CustID")
            Me.columnProdDetailName = MyBase.Columns("ProdDetailName")
            Me.columnProdGroupName = MyBase.Columns("ProdGroupName")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnProdGroupID = MyBase.Columns("ProdGroupID")
            Me.columnCustProdID = MyBase.Columns("CustProdID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnProductID = New Global.System.Data.DataColumn("ProductID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductID)
            Me.columnCustID = New Global.System.Data.DataColumn("CustID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustID)
            Me.columnProdDetailName = New Global.System.Data.DataColumn("ProdDetailName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdDetailName)
            Me.columnProdGroupName = New Global.System.Data.DataColumn("ProdGroupName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdGroupName)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnProdGroupID = New Global.System.Data.DataColumn("ProdGroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdGroupID)
            Me.columnCustProdID = New Global.System.Data.DataColumn("CustProdID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustProdID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCustProdID}, true))
            Me.columnProductID.AllowDBNull = false
            Me.columnProdDetailName.MaxLength = 50
            Me.columnProdGroupName.MaxLength = 50
            Me.columnNotes.MaxLength = 500
            Me.columnCustProdID.AutoIncrement = true
            Me.columnCustProdID.AllowDBNull = false
            Me.columnCustProdID.ReadOnly = true
            Me.columnCustProdID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGet_Products_by_CustId_ProdGroupRow() As Get_Products_by_CustId_ProdGroupRow
            Return CType(Me.NewRow,Get_Products_by_CustId_ProdGroupRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Get_Products_by_CustId_ProdGroupRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Get_Products_by_CustId_ProdGroupRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Get_Products_by_CustId_ProdGroupRowChangedEvent) Is Nothing) Then
                RaiseEvent Get_Products_by_CustId_ProdGroupRowChanged(Me, New Get_Products_by_CustId_ProdGroupRowChangeEvent(CType(e.Row,Get_Products_by_CustId_ProdGroupRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Get_Products_by_CustId_ProdGroupRowChangingEvent) Is Nothing) Then
                RaiseEvent Get_Products_by_CustId_ProdGroupRowChanging(Me, New Get_Products_by_CustId_ProdGroupRowChangeEvent(CType(e.Row,Get_Products_by_CustId_ProdGroupRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Get_Products_by_CustId_ProdGroupRowDeletedEvent) Is Nothing) Then
                RaiseEvent Get_Products_by_CustId_ProdGroupRowDeleted(Me, New Get_Products_by_CustId_ProdGroupRowChangeEvent(CType(e.Row,Get_Products_by_CustId_ProdGroupRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Get_Products_by_CustId_ProdGroupRowDeletingEvent) Is Nothing) Then
                RaiseEvent Get_Products_by_CustId_ProdGroupRowDeleting(Me, New Get_Products_by_CustId_ProdGroupRowChangeEvent(CType(e.Row,Get_Products_by_CustId_ProdGroupRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGet_Products_by_CustId_ProdGroupRow(ByVal row As Get_Products_by_CustId_ProdGroupRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DSCustomer = New DSCustomer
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
            attribute2.FixedValue = "Get_Products_by_CustId_ProdGroupDataTable"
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
    Partial Public Class Get_CustProductsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnProductID As Global.System.Data.DataColumn
        
        Private columnCustID As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnCustProdID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Get_CustProducts"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event Get_CustProductsRowChanging As Get_CustProductsRowChangeEventHandler
        
        Public Event Get_CustProductsRowChanged As Get_CustProductsRowChangeEventHandler
        
        Public Event Get_CustProductsRowDeleting As Get_CustProductsRowChangeEventHandler
        
        Public Event Get_CustProductsRowDeleted As Get_CustProductsRowChangeEventHandler
        
    End Class
    
End Class
