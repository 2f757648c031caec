Partial Public Class DSCall
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetCallDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSCall = New DSCall()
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
            attribute2.FixedValue = "GetCallDataTable"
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
    Public Class GetCallNotesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCallNoteID As Global.System.Data.DataColumn
        
        Private columnCall_ID As Global.System.Data.DataColumn
        
        Private columnNoteHeading As Global.System.Data.DataColumn
        
        Private columnNoteDescription As Global.System.Data.DataColumn
        
        Private columnCallNoteDate As Global.System.Data.DataColumn
        
        Private columnCallNoteTime As Global.System.Data.DataColumn
        
        Private columnAmendDate As Global.System.Data.DataColumn
        
        Private columnAmendTime As Global.System.Data.DataColumn
        
        Private columnLoggingAnalystID As Global.System.Data.DataColumn
        
        Private columnLoggingAnalystName As Global.System.Data.DataColumn
        
        Private columnAmendAnalystID As Global.System.Data.DataColumn
        
        Private columnAmendAnalystName As Global.System.Data.DataColumn
        
        Private columnCat1 As Global.System.Data.DataColumn
        
        Private columnCat2 As Global.System.Data.DataColumn
        
        Private columnLinkID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetCallNotes"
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
        Public ReadOnly Property CallNoteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallNoteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Call_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCall_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteHeadingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoteHeading
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoteDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CallNoteDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallNoteDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CallNoteTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallNoteTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmendDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmendDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmendTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmendTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoggingAnalystIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoggingAnalystID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoggingAnalystNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoggingAnalystName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmendAnalystIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmendAnalystID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmendAnalystNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmendAnalystName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cat1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCat1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cat2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCat2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LinkIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetCallNotesRow
            Get
                Return CType(Me.Rows(index),GetCallNotesRow)
            End Get
        End Property
        
        Public Event GetCallNotesRowChanging As GetCallNotesRowChangeEventHandler
        
        Public Event GetCallNotesRowChanged As GetCallNotesRowChangeEventHandler
        
        Public Event GetCallNotesRowDeleting As GetCallNotesRowChangeEventHandler
        
        Public Event GetCallNotesRowDeleted As GetCallNotesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGetCallNotesRow(ByVal row As GetCallNotesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGetCallNotesRow(ByVal Call_ID As Integer, ByVal NoteHeading As String, ByVal NoteDescription As String, ByVal CallNoteDate As Date, ByVal CallNoteTime As Date, ByVal AmendDate As Date, ByVal AmendTime As Date, ByVal LoggingAnalystID As Integer, ByVal LoggingAnalystName As String, ByVal AmendAnalystID As Integer, ByVal AmendAnalystName As String, ByVal Cat1 As String, ByVal Cat2 As String, ByVal LinkID As Integer) As GetCallNotesRow
            Dim rowGetCallNotesRow As GetCallNotesRow = CType(Me.NewRow,GetCallNotesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Call_ID, NoteHeading, NoteDescription, CallNoteDate, CallNoteTime, AmendDate, AmendTime, LoggingAnalystID, LoggingAnalystName, AmendAnalystID, AmendAnalystName, Cat1, Cat2, LinkID}
            rowGetCallNotesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetCallNotesRow)
            Return rowGetCallNotesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCallNoteID(ByVal CallNoteID As Integer) As GetCallNotesRow
            Return CType(Me.Rows.Find(New Object() {CallNoteID}),GetCallNotesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetCallNotesDataTable = CType(MyBase.Clone,GetCallNotesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetCallNotesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCallNoteID = MyBase.Columns("CallNoteID")
            Me.columnCall_ID = MyBase.Columns("Call_ID")
            Me.columnNoteHeading = MyBase.Columns("NoteHeading")
            Me.columnNoteDescription = MyBase.Columns("NoteDescription")
            Me.columnCallNoteDate = MyBase.Columns("CallNoteDate")
            Me.columnCallNoteTime = MyBase.Columns("CallNoteTime")
            Me.columnAmendDate = MyBase.Columns("AmendDate")
            Me.columnAmendTime = MyBase.Columns("AmendTime")
            Me.columnLoggingAnalystID = MyBase.Columns("LoggingAnalystID")
            Me.columnLoggingAnalystName = MyBase.Columns("LoggingAnalystName")
            Me.columnAmendAnalystID = MyBase.Columns("AmendAnalystID")
            Me.columnAmendAnalystName = MyBase.Columns("AmendAnalystName")
            Me.columnCat1 = MyBase.Columns("Cat1")
            Me.columnCat2 = MyBase.Columns("Cat2")
            Me.columnLinkID = MyBase.Columns("LinkID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCallNoteID = New Global.System.Data.DataColumn("CallNoteID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallNoteID)
            Me.columnCall_ID = New Global.System.Data.DataColumn("Call_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCall_ID)
            Me.columnNoteHeading = New Global.System.Data.DataColumn("NoteHeading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteHeading)
            Me.columnNoteDescription = New Global.System.Data.DataColumn("NoteDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteDescription)
            Me.columnCallNoteDate = New Global.System.Data.DataColumn("CallNoteDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallNoteDate)
            Me.columnCallNoteTime = New Global.System.Data.DataColumn("CallNoteTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallNoteTime)
            Me.columnAmendDate = New Global.System.Data.DataColumn("AmendDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmendDate)
            Me.columnAmendTime = New Global.System.Data.DataColumn("AmendTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmendTime)
            Me.columnLoggingAnalystID = New Global.System.Data.DataColumn("LoggingAnalystID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoggingAnalystID)
            Me.columnLoggingAnalystName = New Global.System.Data.DataColumn("LoggingAnalystName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoggingAnalystName)
            Me.columnAmendAnalystID = New Global.System.Data.DataColumn("AmendAnalystID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmendAnalystID)
            Me.columnAmendAnalystName = New Global.System.Data.DataColumn("AmendAnalystName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmendAnalystName)
            Me.columnCat1 = New Global.System.Data.DataColumn("Cat1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCat1)
            Me.columnCat2 = New Global.System.Data.DataColumn("Cat2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCat2)
            Me.columnLinkID = New Global.System.Data.DataColumn("LinkID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCallNoteID}, true))
            Me.columnCallNoteID.AutoIncrement = true
            Me.columnCallNoteID.AllowDBNull = false
            Me.columnCallNoteID.ReadOnly = true
            Me.columnCallNoteID.Unique = true
            Me.columnCall_ID.AllowDBNull = false
            Me.columnNoteHeading.MaxLength = 50
            Me.columnNoteDescription.MaxLength = 50
            Me.columnLoggingAnalystName.MaxLength = 50
            Me.columnAmendAnalystName.MaxLength = 50
            Me.columnCat1.MaxLength = 50
            Me.columnCat2.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGetCallNotesRow() As GetCallNotesRow
            Return CType(Me.NewRow,GetCallNotesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetCallNotesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetCallNotesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GetCallNotesRowChangedEvent) Is Nothing) Then
                RaiseEvent GetCallNotesRowChanged(Me, New GetCallNotesRowChangeEvent(CType(e.Row,GetCallNotesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GetCallNotesRowChangingEvent) Is Nothing) Then
                RaiseEvent GetCallNotesRowChanging(Me, New GetCallNotesRowChangeEvent(CType(e.Row,GetCallNotesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GetCallNotesRowDeletedEvent) Is Nothing) Then
                RaiseEvent GetCallNotesRowDeleted(Me, New GetCallNotesRowChangeEvent(CType(e.Row,GetCallNotesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GetCallNotesRowDeletingEvent) Is Nothing) Then
                RaiseEvent GetCallNotesRowDeleting(Me, New GetCallNotesRowChangeEvent(CType(e.Row,GetCallNotesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGetCallNotesRow(ByVal row As GetCallNotesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSCall = New DSCall()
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
            attribute2.FixedValue = "GetCallNotesDataTable"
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
    Partial Public Class Get_IssueGroupsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIssueGroupID As Global.System.Data.DataColumn
        
        Private columnIssueGroupName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Get_IssueGroups"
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
        Public ReadOnly Property IssueGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssueGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IssueGroupNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssueGroupName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Get_IssueGroupsRow
            Get
                Return CType(Me.Rows(index),Get_IssueGroupsRow)
            End Get
        End Property
        
        Public Event Get_IssueGroupsRowChanging As Get_IssueGroupsRowChangeEventHandler
        
        Public Event Get_IssueGroupsRowChanged As Get_IssueGroupsRowChangeEventHandler
        
        Public Event Get_IssueGroupsRowDeleting As Get_IssueGroupsRowChangeEventHandler
        
        Public Event Get_IssueGroupsRowDeleted As Get_IssueGroupsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGet_IssueGroupsRow(ByVal row As Get_IssueGroupsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGet_IssueGroupsRow(ByVal IssueGroupID As Integer, ByVal IssueGroupName As String) As Get_IssueGroupsRow
            Dim rowGet_IssueGroupsRow As Get_IssueGroupsRow = CType(Me.NewRow,Get_IssueGroupsRow)
            Dim columnValuesArray() As Object = New Object() {IssueGroupID, IssueGroupName}
            rowGet_IssueGroupsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGet_IssueGroupsRow)
            Return rowGet_IssueGroupsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Get_IssueGroupsDataTable = CType(MyBase.Clone,Get_IssueGroupsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Get_IssueGroupsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIssueGroupID = MyBase.Columns("IssueGroupID")
            Me.columnIssueGroupName = MyBase.Columns("IssueGroupName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIssueGroupID = New Global.System.Data.DataColumn("IssueGroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssueGroupID)
            Me.columnIssueGroupName = New Global.System.Data.DataColumn("IssueGroupName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssueGroupName)
            Me.columnIssueGroupID.AllowDBNull = false
            Me.columnIssueGroupName.AllowDBNull = false
            Me.columnIssueGroupName.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGet_IssueGroupsRow() As Get_IssueGroupsRow
            Return CType(Me.NewRow,Get_IssueGroupsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Get_IssueGroupsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Get_IssueGroupsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Get_IssueGroupsRowChangedEvent) Is Nothing) Then
                RaiseEvent Get_IssueGroupsRowChanged(Me, New Get_IssueGroupsRowChangeEvent(CType(e.Row,Get_IssueGroupsRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
