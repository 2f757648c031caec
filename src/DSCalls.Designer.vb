'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DSCalls"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DSCalls
    Inherits Global.System.Data.DataSet
    
    Private tablegetcalls As getcallsDataTable
    
    Private tableUsers As UsersDataTable
    
    Private tableGroups As GroupsDataTable
    
    Private tableAnalystCalls As AnalystCallsDataTable
    
    Private tableGroupCalls As GroupCallsDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property getcalls() As getcallsDataTable
        Get
            Return Me.tablegetcalls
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
    Public ReadOnly Property Groups() As GroupsDataTable
        Get
            Return Me.tableGroups
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AnalystCalls() As AnalystCallsDataTable
        Get
            Return Me.tableAnalystCalls
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GroupCalls() As GroupCallsDataTable
        Get
            Return Me.tableGroupCalls
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DSCalls = CType(MyBase.Clone,DSCalls)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablegetcalls = CType(MyBase.Tables("getcalls"),getcallsDataTable)
        If (Not (Me.tablegetcalls) Is Nothing) Then
            Me.tablegetcalls.InitVars
        End If
        Me.tableUsers = CType(MyBase.Tables("Users"),UsersDataTable)
        If (Not (Me.tableUsers) Is Nothing) Then
            Me.tableUsers.InitVars
        End If
        Me.tableGroups = CType(MyBase.Tables("Groups"),GroupsDataTable)
        If (Not (Me.tableGroups) Is Nothing) Then
            Me.tableGroups.InitVars
        End If
        Me.tableAnalystCalls = CType(MyBase.Tables("AnalystCalls"),AnalystCallsDataTable)
        If (Not (Me.tableAnalystCalls) Is Nothing) Then
            Me.tableAnalystCalls.InitVars
        End If
        Me.tableGroupCalls = CType(MyBase.Tables("GroupCalls"),GroupCallsDataTable)
        If (Not (Me.tableGroupCalls) Is Nothing) Then
            Me.tableGroupCalls.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DSCalls"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DSCalls.xsd"
        Me.EnforceConstraints = true
        Me.tablegetcalls = New getcallsDataTable()
        MyBase.Tables.Add(Me.tablegetcalls)
        Me.tableUsers = New UsersDataTable()
        MyBase.Tables.Add(Me.tableUsers)
        Me.tableGroups = New GroupsDataTable()
        MyBase.Tables.Add(Me.tableGroups)
        Me.tableAnalystCalls = New AnalystCallsDataTable()
        MyBase.Tables.Add(Me.tableAnalystCalls)
        Me.tableGroupCalls = New GroupCallsDataTable()
        MyBase.Tables.Add(Me.tableGroupCalls)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class getcallsDataTable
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
        
        Private columnCallLoggedAnalystID As Global.System.Data.DataColumn
        
        Private columnCallLoggedAnalystName As Global.System.Data.DataColumn
        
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
        
        Private columnCallGroupName As Global.System.Data.DataColumn
        
        Private columnIssueGroupID As Global.System.Data.DataColumn
        
        Private columnIssueID As Global.System.Data.DataColumn
        
        Private columnSeverityID As Global.System.Data.DataColumn
        
        Private columnSeverityName As Global.System.Data.DataColumn
        
        Private columnSLAHours As Global.System.Data.DataColumn
        
        Private columnPaddedCallID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "getcalls"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As getcallsDataTable = CType(MyBase.Clone,getcallsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New getcallsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCallID = MyBase.Columns("CallID")
            Me.columnCustomerID = MyBase.Columns("CustomerID")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnContactID = MyBase.Columns("ContactID")
            Me.columnContactName = MyBase.Columns("ContactName")
            Me.columnStatusID = MyBase.Columns("StatusID")
            Me.columnStatusName = MyBase.Columns("StatusName")
            Me.columnCallHeading = MyBase.Columns("CallHeading")
            Me.columnCallDesc = MyBase.Columns("CallDesc")
            Me.columnCallLoggedDate = MyBase.Columns("CallLoggedDate")
            Me.columnCallLoggedAnalystID = MyBase.Columns("CallLoggedAnalystID")
            Me.columnCallLoggedAnalystName = MyBase.Columns("CallLoggedAnalystName")
            Me.columnCallAnalystID = MyBase.Columns("CallAnalystID")
            Me.columnCallAnalystName = MyBase.Columns("CallAnalystName")
            Me.columnCallGroupID = MyBase.Columns("CallGroupID")
            Me.columnCallTime = MyBase.Columns("CallTime")
            Me.columnWorkTime = MyBase.Columns("WorkTime")
            Me.columnTotalTime = MyBase.Columns("TotalTime")
            Me.columnCat1ID = MyBase.Columns("Cat1ID")
            Me.columnCat2ID = MyBase.Columns("Cat2ID")
            Me.columnCustom1 = MyBase.Columns("Custom1")
            Me.columnCustom2 = MyBase.Columns("Custom2")
            Me.columnCustom3 = MyBase.Columns("Custom3")
            Me.columnCustom4 = MyBase.Columns("Custom4")
            Me.columnCustom5 = MyBase.Columns("Custom5")
            Me.columnCustom6 = MyBase.Columns("Custom6")
            Me.columnCallGroupName = MyBase.Columns("CallGroupName")
            Me.columnIssueGroupID = MyBase.Columns("IssueGroupID")
            Me.columnIssueID = MyBase.Columns("IssueID")
            Me.columnSeverityID = MyBase.Columns("SeverityID")
            Me.columnSeverityName = MyBase.Columns("SeverityName")
            Me.columnSLAHours = MyBase.Columns("SLAHours")
            Me.columnPaddedCallID = MyBase.Columns("PaddedCallID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCallID = New Global.System.Data.DataColumn("CallID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallID)
            Me.columnCustomerID = New Global.System.Data.DataColumn("CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerID)
            Me.columnCustomerName = New Global.System.Data.DataColumn("CustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnContactID = New Global.System.Data.DataColumn("ContactID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactID)
            Me.columnContactName = New Global.System.Data.DataColumn("ContactName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactName)
            Me.columnStatusID = New Global.System.Data.DataColumn("StatusID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusID)
            Me.columnStatusName = New Global.System.Data.DataColumn("StatusName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusName)
            Me.columnCallHeading = New Global.System.Data.DataColumn("CallHeading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallHeading)
            Me.columnCallDesc = New Global.System.Data.DataColumn("CallDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallDesc)
            Me.columnCallLoggedDate = New Global.System.Data.DataColumn("CallLoggedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallLoggedDate)
            Me.columnCallLoggedAnalystID = New Global.System.Data.DataColumn("CallLoggedAnalystID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallLoggedAnalystID)
            Me.columnCallLoggedAnalystName = New Global.System.Data.DataColumn("CallLoggedAnalystName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallLoggedAnalystName)
            Me.columnCallAnalystID = New Global.System.Data.DataColumn("CallAnalystID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallAnalystID)
            Me.columnCallAnalystName = New Global.System.Data.DataColumn("CallAnalystName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallAnalystName)
            Me.columnCallGroupID = New Global.System.Data.DataColumn("CallGroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallGroupID)
            Me.columnCallTime = New Global.System.Data.DataColumn("CallTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallTime)
            Me.columnWorkTime = New Global.System.Data.DataColumn("WorkTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkTime)
            Me.columnTotalTime = New Global.System.Data.DataColumn("TotalTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalTime)
            Me.columnCat1ID = New Global.System.Data.DataColumn("Cat1ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCat1ID)
            Me.columnCat2ID = New Global.System.Data.DataColumn("Cat2ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCat2ID)
            Me.columnCustom1 = New Global.System.Data.DataColumn("Custom1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustom1)
            Me.columnCustom2 = New Global.System.Data.DataColumn("Custom2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustom2)
            Me.columnCustom3 = New Global.System.Data.DataColumn("Custom3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustom3)
            Me.columnCustom4 = New Global.System.Data.DataColumn("Custom4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustom4)
            Me.columnCustom5 = New Global.System.Data.DataColumn("Custom5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustom5)
            Me.columnCustom6 = New Global.System.Data.DataColumn("Custom6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustom6)
            Me.columnCallGroupName = New Global.System.Data.DataColumn("CallGroupName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallGroupName)
            Me.columnIssueGroupID = New Global.System.Data.DataColumn("IssueGroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssueGroupID)
            Me.columnIssueID = New Global.System.Data.DataColumn("IssueID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssueID)
            Me.columnSeverityID = New Global.System.Data.DataColumn("SeverityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeverityID)
            Me.columnSeverityName = New Global.System.Data.DataColumn("SeverityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeverityName)
            Me.columnSLAHours = New Global.System.Data.DataColumn("SLAHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSLAHours)
            Me.columnPaddedCallID = New Global.System.Data.DataColumn("PaddedCallID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaddedCallID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCallID}, true))
            Me.columnCallID.AllowDBNull = false
            Me.columnCallID.Unique = true
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UsersDataTable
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
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnConnected As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Users"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UsersDataTable = CType(MyBase.Clone,UsersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UsersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnUser_ID = MyBase.Columns("User_ID")
            Me.columnUser_Name = MyBase.Columns("User_Name")
            Me.columnGroup_ID = MyBase.Columns("Group_ID")
            Me.columnDefault1 = MyBase.Columns("Default1")
            Me.columnDefault2 = MyBase.Columns("Default2")
            Me.columnDefault3 = MyBase.Columns("Default3")
            Me.columnDefault4 = MyBase.Columns("Default4")
            Me.columnDefault5 = MyBase.Columns("Default5")
            Me.columnDefault6 = MyBase.Columns("Default6")
            Me.columnDefault7 = MyBase.Columns("Default7")
            Me.columnDefault8 = MyBase.Columns("Default8")
            Me.columnDefault9 = MyBase.Columns("Default9")
            Me.columnDefault10 = MyBase.Columns("Default10")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnConnected = MyBase.Columns("Connected")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnUser_ID = New Global.System.Data.DataColumn("User_ID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser_ID)
            Me.columnUser_Name = New Global.System.Data.DataColumn("User_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser_Name)
            Me.columnGroup_ID = New Global.System.Data.DataColumn("Group_ID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup_ID)
            Me.columnDefault1 = New Global.System.Data.DataColumn("Default1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefault1)
            Me.columnDefault2 = New Global.System.Data.DataColumn("Default2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefault2)
            Me.columnDefault3 = New Global.System.Data.DataColumn("Default3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefault3)
            Me.columnDefault4 = New Global.System.Data.DataColumn("Default4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefault4)
            Me.columnDefault5 = New Global.System.Data.DataColumn("Default5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefault5)
            Me.columnDefault6 = New Global.System.Data.DataColumn("Default6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefault6)
            Me.columnDefault7 = New Global.System.Data.DataColumn("Default7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefault7)
            Me.columnDefault8 = New Global.System.Data.DataColumn("Default8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefault8)
            Me.columnDefault9 = New Global.System.Data.DataColumn("Default9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefault9)
            Me.columnDefault10 = New Global.System.Data.DataColumn("Default10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefault10)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnConnected = New Global.System.Data.DataColumn("Connected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConnected)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUser_ID}, true))
            Me.columnUser_ID.AllowDBNull = false
            Me.columnUser_ID.Unique = true
            Me.columnUser_Name.MaxLength = 50
            Me.columnEmail.MaxLength = 300
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GroupsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnGroup_Id As Global.System.Data.DataColumn
        
        Private columnGroup_Name As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Groups"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GroupsDataTable = CType(MyBase.Clone,GroupsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GroupsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnGroup_Id = MyBase.Columns("Group_Id")
            Me.columnGroup_Name = MyBase.Columns("Group_Name")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnGroup_Id = New Global.System.Data.DataColumn("Group_Id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup_Id)
            Me.columnGroup_Name = New Global.System.Data.DataColumn("Group_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup_Name)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGroup_Id}, true))
            Me.columnGroup_Id.AllowDBNull = false
            Me.columnGroup_Id.Unique = true
            Me.columnGroup_Name.MaxLength = 50
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AnalystCallsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAnalystID As Global.System.Data.DataColumn
        
        Private columnCallCount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AnalystCalls"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AnalystCallsDataTable = CType(MyBase.Clone,AnalystCallsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AnalystCallsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAnalystID = MyBase.Columns("AnalystID")
            Me.columnCallCount = MyBase.Columns("CallCount")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAnalystID = New Global.System.Data.DataColumn("AnalystID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalystID)
            Me.columnCallCount = New Global.System.Data.DataColumn("CallCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallCount)
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GroupCallsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnGroupID As Global.System.Data.DataColumn
        
        Private columnCallCount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GroupCalls"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GroupCallsDataTable = CType(MyBase.Clone,GroupCallsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GroupCallsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnGroupID = MyBase.Columns("GroupID")
            Me.columnCallCount = MyBase.Columns("CallCount")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnGroupID = New Global.System.Data.DataColumn("GroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupID)
            Me.columnCallCount = New Global.System.Data.DataColumn("CallCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallCount)
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
    End Class
End Class
