Partial Public Class DSCall
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetCallDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetCall"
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
        Public ReadOnly Property CallIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerName
            End Get
        End Property
        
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
        Public ReadOnly Property StatusIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CallHeadingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallHeading
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CallDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CallLoggedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallLoggedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CallAnalystIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallAnalystID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CallAnalystNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallAnalystName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CallGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CallTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WorkTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cat1IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCat1ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cat2IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCat2ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Custom1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustom1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Custom2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustom2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Custom3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustom3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Custom4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustom4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Custom5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustom5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Custom6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustom6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CallLoggedAnalystIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallLoggedAnalystID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IssueGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssueGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IssueIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssueID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SLAHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSLAHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SeverityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeverityID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SeverityNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeverityName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoggingAnalystNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoggingAnalystName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GroupNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CallGroupNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallGroupName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaddedCallIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaddedCallID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CallClosureDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallClosureDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CallClosureAnalystIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallClosureAnalystID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CallClosureGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallClosureGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CallClosureNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallClosureNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CallClosureAnalystNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallClosureAnalystName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CallClosureGroupNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallClosureGroupName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SLABreachedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSLABreached
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CallLoggedGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallLoggedGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CallLoggingGroupNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallLoggingGroupName
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetCallRow
            Get
                Return CType(Me.Rows(index),GetCallRow)
            End Get
        End Property
        
        Public Event GetCallRowChanging As GetCallRowChangeEventHandler
        
        Public Event GetCallRowChanged As GetCallRowChangeEventHandler
        
        Public Event GetCallRowDeleting As GetCallRowChangeEventHandler
        
        Public Event GetCallRowDeleted As GetCallRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGetCallRow(ByVal row As GetCallRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGetCallRow( _
                    ByVal CallID As Integer,  _
                    ByVal CustomerID As Integer,  _
                    ByVal CustomerName As String,  _
                    ByVal ContactID As Integer,  _
                    ByVal ContactName As String,  _
                    ByVal StatusID As Integer,  _
                    ByVal StatusName As String,  _
                    ByVal CallHeading As String,  _
                    ByVal CallDesc As String,  _
                    ByVal CallLoggedDate As Date,  _
                    ByVal CallAnalystID As Integer,  _
                    ByVal CallAnalystName As String,  _
                    ByVal CallGroupID As Integer,  _
                    ByVal CallTime As Date,  _
                    ByVal WorkTime As Date,  _
                    ByVal TotalTime As Date,  _
                    ByVal Cat1ID As Integer,  _
                    ByVal Cat2ID As Integer,  _
                    ByVal Custom1 As String,  _
                    ByVal Custom2 As String,  _
                    ByVal Custom3 As String,  _
                    ByVal Custom4 As String,  _
                    ByVal Custom5 As String,  _
                    ByVal Custom6 As String,  _
                    ByVal CallLoggedAnalystID As Integer,  _
                    ByVal IssueGroupID As Integer,  _
                    ByVal IssueID As Integer,  _
                    ByVal SLAHours As Integer,  _
                    ByVal SeverityID As Integer,  _
                    ByVal SeverityName As String,  _
                    ByVal LoggingAnalystName As String,  _
                    ByVal GroupName As String,  _
                    ByVal CallGroupName As String,  _
                    ByVal PaddedCallID As String,  _
                    ByVal CallClosureDate As Date,  _
                    ByVal CallClosureAnalystID As Integer,  _
                    ByVal CallClosureGroupID As Integer,  _
                    ByVal CallClosureNotes As String,  _
                    ByVal CallClosureAnalystName As String,  _
                    ByVal CallClosureGroupName As String,  _
                    ByVal SLABreached As String,  _
                    ByVal CallLoggedGroupID As Integer,  _
                    ByVal CallLoggingGroupName As String) As GetCallRow
            Dim rowGetCallRow As GetCallRow = CType(Me.NewRow,GetCallRow)
            Dim columnValuesArray() As Object = New Object() {CallID, CustomerID, CustomerName, ContactID, ContactName, StatusID, StatusName, CallHeading, CallDesc, CallLoggedDate, CallAnalystID, CallAnalystName, CallGroupID, CallTime, WorkTime, TotalTime, Cat1ID, Cat2ID, Custom1, Custom2, Custom3, Custom4, Custom5, Custom6, CallLoggedAnalystID, IssueGroupID, IssueID, SLAHours, SeverityID, SeverityName, LoggingAnalystName, GroupName, CallGroupName, PaddedCallID, CallClosureDate, CallClosureAnalystID, CallClosureGroupID, CallClosureNotes, CallClosureAnalystName, CallClosureGroupName, SLABreached, CallLoggedGroupID, CallLoggingGroupName}
            rowGetCallRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetCallRow)
            Return rowGetCallRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCallID(ByVal CallID As Integer) As GetCallRow
            Return CType(Me.Rows.Find(New Object() {CallID}),GetCallRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetCallDataTable = CType(MyBase.Clone,GetCallDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetCallDataTable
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
            Me.columnCallLoggedAnalystID = MyBase.Columns("CallLoggedAnalystID")
            Me.columnIssueGroupID = MyBase.Columns("IssueGroupID")
            Me.columnIssueID = MyBase.Columns("IssueID")
            Me.columnSLAHours = MyBase.Columns("SLAHours")
            Me.columnSeverityID = MyBase.Columns("SeverityID")
            Me.columnSeverityName = MyBase.Columns("SeverityName")
            Me.columnLoggingAnalystName = MyBase.Columns("LoggingAnalystName")
            Me.columnGroupName = MyBase.Columns("GroupName")
            Me.columnCallGroupName = MyBase.Columns("CallGroupName")
            Me.columnPaddedCallID = MyBase.Columns("PaddedCallID")
            Me.columnCallClosureDate = MyBase.Columns("CallClosureDate")
            Me.columnCallClosureAnalystID = MyBase.Columns("CallClosureAnalystID")
            Me.columnCallClosureGroupID = MyBase.Columns("CallClosureGroupID")
            Me.columnCallClosureNotes = MyBase.Columns("CallClosureNotes")
            Me.columnCallClosureAnalystName = MyBase.Columns("CallClosureAnalystName")
            Me.columnCallClosureGroupName = MyBase.Columns("CallClosureGroupName")
            Me.columnSLABreached = MyBase.Columns("SLABreached")
            Me.columnCallLoggedGroupID = MyBase.Columns("CallLoggedGroupID")
            Me.columnCallLoggingGroupName = MyBase.Columns("CallLoggingGroupName")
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
            Me.columnCallLoggedAnalystID = New Global.System.Data.DataColumn("CallLoggedAnalystID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallLoggedAnalystID)
            Me.columnIssueGroupID = New Global.System.Data.DataColumn("IssueGroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssueGroupID)
            Me.columnIssueID = New Global.System.Data.DataColumn("IssueID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssueID)
            Me.columnSLAHours = New Global.System.Data.DataColumn("SLAHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSLAHours)
            Me.columnSeverityID = New Global.System.Data.DataColumn("SeverityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeverityID)
            Me.columnSeverityName = New Global.System.Data.DataColumn("SeverityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeverityName)
            Me.columnLoggingAnalystName = New Global.System.Data.DataColumn("LoggingAnalystName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoggingAnalystName)
            Me.columnGroupName = New Global.System.Data.DataColumn("GroupName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupName)
            Me.columnCallGroupName = New Global.System.Data.DataColumn("CallGroupName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallGroupName)
            Me.columnPaddedCallID = New Global.System.Data.DataColumn("PaddedCallID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaddedCallID)
            Me.columnCallClosureDate = New Global.System.Data.DataColumn("CallClosureDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallClosureDate)
            Me.columnCallClosureAnalystID = New Global.System.Data.DataColumn("CallClosureAnalystID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallClosureAnalystID)
            Me.columnCallClosureGroupID = New Global.System.Data.DataColumn("CallClosureGroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallClosureGroupID)
            Me.columnCallClosureNotes = New Global.System.Data.DataColumn("CallClosureNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallClosureNotes)
            Me.columnCallClosureAnalystName = New Global.System.Data.DataColumn("CallClosureAnalystName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallClosureAnalystName)
            Me.columnCallClosureGroupName = New Global.System.Data.DataColumn("CallClosureGroupName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallClosureGroupName)
            Me.columnSLABreached = New Global.System.Data.DataColumn("SLABreached", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSLABreached)
            Me.columnCallLoggedGroupID = New Global.System.Data.DataColumn("CallLoggedGroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallLoggedGroupID)
            Me.columnCallLoggingGroupName = New Global.System.Data.DataColumn("CallLoggingGroupName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallLoggingGroupName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCallID}, true))
            Me.columnCallID.AllowDBNull = false
            Me.columnCallID.Unique = true
            Me.columnCustomerID.AllowDBNull = false
            Me.columnCustomerName.MaxLength = 50
            Me.columnContactID.AllowDBNull = false
            Me.columnContactName.MaxLength = 50
            Me.columnStatusName.AllowDBNull = false
            Me.columnStatusName.MaxLength = 50
            Me.columnCallHeading.MaxLength = 50
            Me.columnCallDesc.MaxLength = 50
            Me.columnCallAnalystName.MaxLength = 50
            Me.columnCustom1.MaxLength = 50
            Me.columnCustom2.MaxLength = 50
            Me.columnCustom3.MaxLength = 50
            Me.columnCustom4.MaxLength = 50
            Me.columnCustom5.MaxLength = 50
            Me.columnCustom6.MaxLength = 50
            Me.columnSeverityName.MaxLength = 2147483647
            Me.columnLoggingAnalystName.MaxLength = 2147483647
            Me.columnGroupName.MaxLength = 2147483647
            Me.columnCallGroupName.AllowDBNull = false
            Me.columnCallGroupName.MaxLength = 2147483647
            Me.columnPaddedCallID.ReadOnly = true
            Me.columnPaddedCallID.MaxLength = 8000
            Me.columnCallClosureNotes.MaxLength = 400
            Me.columnCallClosureAnalystName.MaxLength = 50
            Me.columnCallClosureGroupName.MaxLength = 50
            Me.columnCallLoggingGroupName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGetCallRow() As GetCallRow
            Return CType(Me.NewRow,GetCallRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetCallRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetCallRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent GetCallRowChanged(Me, New GetCallRowChangeEvent(CType(e.Row,GetCallRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent GetCallRowChanging(Me, New GetCallRowChangeEvent(CType(e.Row,GetCallRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent GetCallRowDeleted(Me, New GetCallRowChangeEvent(CType(e.Row,GetCallRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent GetCallRowDeleting(Me, New GetCallRowChangeEvent(CType(e.Row,GetCallRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGetCallRow(ByVal row As GetCallRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
