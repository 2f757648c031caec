Option Strict Off
Option Explicit On

Partial Public Class DSCall
    Inherits Global.System.Data.DataSet

    Partial Public Class GroupsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnGroup_Id As Global.System.Data.DataColumn

        Private columnGroup_Name As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Group_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroup_Id
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Group_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroup_Name
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GroupsRow
            Get
                Return CType(Me.Rows(index), GroupsRow)
            End Get
        End Property

        Public Event GroupsRowChanging As GroupsRowChangeEventHandler

        Public Event GroupsRowChanged As GroupsRowChangeEventHandler

        Public Event GroupsRowDeleting As GroupsRowChangeEventHandler

        Public Event GroupsRowDeleted As GroupsRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddGroupsRow(ByVal row As GroupsRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddGroupsRow(ByVal Group_Id As Decimal, ByVal Group_Name As String) As GroupsRow
            Dim rowGroupsRow As GroupsRow = CType(Me.NewRow, GroupsRow)
            Dim columnValuesArray() As Object = New Object() {Group_Id, Group_Name}
            rowGroupsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGroupsRow)
            Return rowGroupsRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByGroup_Id(ByVal Group_Id As Decimal) As GroupsRow
            Return CType(Me.Rows.Find(New Object() {Group_Id}), GroupsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GroupsDataTable = CType(MyBase.Clone, GroupsDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GroupsDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnGroup_Id = Me.Columns("Group_Id")
            Me.columnGroup_Name = Me.Columns("Group_Name")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnGroup_Id = New Global.System.Data.DataColumn("Group_Id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGroup_Id)
            Me.columnGroup_Name = New Global.System.Data.DataColumn("Group_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGroup_Name)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGroup_Id}, True))
            Me.columnGroup_Id.AllowDBNull = False
            Me.columnGroup_Id.Unique = True
            Me.columnGroup_Name.MaxLength = 2147483647
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewGroupsRow() As GroupsRow
            Return CType(Me.NewRow, GroupsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GroupsRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GroupsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GroupsRowChangedEvent) Is Nothing) Then
                RaiseEvent GroupsRowChanged(Me, New GroupsRowChangeEvent(CType(e.Row, GroupsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GroupsRowChangingEvent) Is Nothing) Then
                RaiseEvent GroupsRowChanging(Me, New GroupsRowChangeEvent(CType(e.Row, GroupsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GroupsRowDeletedEvent) Is Nothing) Then
                RaiseEvent GroupsRowDeleted(Me, New GroupsRowChangeEvent(CType(e.Row, GroupsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GroupsRowDeletingEvent) Is Nothing) Then
                RaiseEvent GroupsRowDeleting(Me, New GroupsRowChangeEvent(CType(e.Row, GroupsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveGroupsRow(ByVal row As GroupsRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DSCall = New DSCall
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
            attribute2.FixedValue = "GroupsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class UsersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnUser_ID As Global.System.Data.DataColumn

        Private columnUser_Name As Global.System.Data.DataColumn

        Private columnGroup_ID As Global.System.Data.DataColumn

        Private columnDefault1 As Global.System.Data.DataColumn

        Private columnDefault2 As Global.System.Data.DataColumn

        Private columnDefault3 As Global.System.Data.DataColumn

        Private columnDefault4 As Global.System.Data.DataColumn

        Private columnDefault5 As Global.System.Data.DataColumn

        Private columnDefault6 As Global.System.Data.DataColumn

        Private columnDefault7 As Global.System.Data.DataColumn

        Private columnDefault8 As Global.System.Data.DataColumn

        Private columnDefault9 As Global.System.Data.DataColumn

        Private columnDefault10 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Users"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property User_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property User_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser_Name
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Group_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroup_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Default1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefault1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Default2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefault2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Default3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefault3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Default4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefault4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Default5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefault5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Default6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefault6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Default7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefault7
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Default8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefault8
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Default9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefault9
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Default10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefault10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As UsersRow
            Get
                Return CType(Me.Rows(index), UsersRow)
            End Get
        End Property

        Public Event UsersRowChanging As UsersRowChangeEventHandler

        Public Event UsersRowChanged As UsersRowChangeEventHandler

        Public Event UsersRowDeleting As UsersRowChangeEventHandler

        Public Event UsersRowDeleted As UsersRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddUsersRow(ByVal row As UsersRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddUsersRow(ByVal User_ID As Decimal, ByVal User_Name As String, ByVal Group_ID As Decimal, ByVal Default1 As Decimal, ByVal Default2 As Decimal, ByVal Default3 As Decimal, ByVal Default4 As Decimal, ByVal Default5 As Decimal, ByVal Default6 As Decimal, ByVal Default7 As Decimal, ByVal Default8 As Decimal, ByVal Default9 As Decimal, ByVal Default10 As Decimal) As UsersRow
            Dim rowUsersRow As UsersRow = CType(Me.NewRow, UsersRow)
            Dim columnValuesArray() As Object = New Object() {User_ID, User_Name, Group_ID, Default1, Default2, Default3, Default4, Default5, Default6, Default7, Default8, Default9, Default10}
            rowUsersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUsersRow)
            Return rowUsersRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByUser_ID(ByVal User_ID As Decimal) As UsersRow
            Return CType(Me.Rows.Find(New Object() {User_ID}), UsersRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UsersDataTable = CType(MyBase.Clone, UsersDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UsersDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnUser_ID = Me.Columns("User_ID")
            Me.columnUser_Name = Me.Columns("User_Name")
            Me.columnGroup_ID = Me.Columns("Group_ID")
            Me.columnDefault1 = Me.Columns("Default1")
            Me.columnDefault2 = Me.Columns("Default2")
            Me.columnDefault3 = Me.Columns("Default3")
            Me.columnDefault4 = Me.Columns("Default4")
            Me.columnDefault5 = Me.Columns("Default5")
            Me.columnDefault6 = Me.Columns("Default6")
            Me.columnDefault7 = Me.Columns("Default7")
            Me.columnDefault8 = Me.Columns("Default8")
            Me.columnDefault9 = Me.Columns("Default9")
            Me.columnDefault10 = Me.Columns("Default10")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnUser_ID = New Global.System.Data.DataColumn("User_ID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUser_ID)
            Me.columnUser_Name = New Global.System.Data.DataColumn("User_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUser_Name)
            Me.columnGroup_ID = New Global.System.Data.DataColumn("Group_ID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGroup_ID)
            Me.columnDefault1 = New Global.System.Data.DataColumn("Default1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDefault1)
            Me.columnDefault2 = New Global.System.Data.DataColumn("Default2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDefault2)
            Me.columnDefault3 = New Global.System.Data.DataColumn("Default3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDefault3)
            Me.columnDefault4 = New Global.System.Data.DataColumn("Default4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDefault4)
            Me.columnDefault5 = New Global.System.Data.DataColumn("Default5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDefault5)
            Me.columnDefault6 = New Global.System.Data.DataColumn("Default6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDefault6)
            Me.columnDefault7 = New Global.System.Data.DataColumn("Default7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDefault7)
            Me.columnDefault8 = New Global.System.Data.DataColumn("Default8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDefault8)
            Me.columnDefault9 = New Global.System.Data.DataColumn("Default9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDefault9)
            Me.columnDefault10 = New Global.System.Data.DataColumn("Default10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDefault10)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUser_ID}, True))
            Me.columnUser_ID.AllowDBNull = False
            Me.columnUser_ID.Unique = True
            Me.columnUser_Name.MaxLength = 2147483647
            Me.columnGroup_ID.AllowDBNull = False
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewUsersRow() As UsersRow
            Return CType(Me.NewRow, UsersRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UsersRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UsersRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UsersRowChangedEvent) Is Nothing) Then
                RaiseEvent UsersRowChanged(Me, New UsersRowChangeEvent(CType(e.Row, UsersRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UsersRowChangingEvent) Is Nothing) Then
                RaiseEvent UsersRowChanging(Me, New UsersRowChangeEvent(CType(e.Row, UsersRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UsersRowDeletedEvent) Is Nothing) Then
                RaiseEvent UsersRowDeleted(Me, New UsersRowChangeEvent(CType(e.Row, UsersRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UsersRowDeletingEvent) Is Nothing) Then
                RaiseEvent UsersRowDeleting(Me, New UsersRowChangeEvent(CType(e.Row, UsersRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveUsersRow(ByVal row As UsersRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DSCall = New DSCall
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
            attribute2.FixedValue = "UsersDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class GetCallDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnCallID As Global.System.Data.DataColumn

        Private columnCustomerID As Global.System.Data.DataColumn

        Private columnCustomerName As Global.System.Data.DataColumn

        Private columnContactID As Global.System.Data.DataColumn

        Private columnContactName As Global.System.Data.DataColumn

        Private columnStatusID As Global.System.Data.DataColumn

        Private columnStatusName As Global.System.Data.DataColumn

        Private columnCallHeading As Global.System.Data.DataColumn

        Private columnCallDesc As Global.System.Data.DataColumn

        Private columnCallLoggedDate As Global.System.Data.DataColumn

        Private columnCallAnalystID As Global.System.Data.DataColumn

        Private columnCallAnalystName As Global.System.Data.DataColumn

        Private columnCallGroupID As Global.System.Data.DataColumn

        Private columnCallTime As Global.System.Data.DataColumn

        Private columnWorkTime As Global.System.Data.DataColumn

        Private columnTotalTime As Global.System.Data.DataColumn

        Private columnCat1ID As Global.System.Data.DataColumn

        Private columnCat2ID As Global.System.Data.DataColumn

        Private columnCustom1 As Global.System.Data.DataColumn

        Private columnCustom2 As Global.System.Data.DataColumn

        Private columnCustom3 As Global.System.Data.DataColumn

        Private columnCustom4 As Global.System.Data.DataColumn

        Private columnCustom5 As Global.System.Data.DataColumn

        Private columnCustom6 As Global.System.Data.DataColumn

        Private columnCallLoggedAnalystID As Global.System.Data.DataColumn

        Private columnIssueGroupID As Global.System.Data.DataColumn

        Private columnIssueID As Global.System.Data.DataColumn

        Private columnSLAHours As Global.System.Data.DataColumn

        Private columnSeverityID As Global.System.Data.DataColumn

        Private columnSeverityName As Global.System.Data.DataColumn

        Private columnLoggingAnalystName As Global.System.Data.DataColumn

        Private columnGroupName As Global.System.Data.DataColumn

        Private columnCallGroupName As Global.System.Data.DataColumn

        Private columnPaddedCallID As Global.System.Data.DataColumn

        Private columnCallClosureDate As Global.System.Data.DataColumn

        Private columnCallClosureAnalystID As Global.System.Data.DataColumn

        Private columnCallClosureGroupID As Global.System.Data.DataColumn

        Private columnCallClosureNotes As Global.System.Data.DataColumn

        Private columnCallClosureAnalystName As Global.System.Data.DataColumn

        Private columnCallClosureGroupName As Global.System.Data.DataColumn

        Private columnSLABreached As Global.System.Data.DataColumn

        Private columnCallLoggedGroupID As Global.System.Data.DataColumn

        Private columnCallLoggingGroupName As Global.System.Data.DataColumn

    End Class

End Class
