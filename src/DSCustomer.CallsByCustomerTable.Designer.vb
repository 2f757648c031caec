Option Strict Off
Option Explicit On

Partial Public Class DSCustomer
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Get_calls_by_CustIDDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property CallLoggedAnalystIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallLoggedAnalystID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CallLoggedAnalystNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallLoggedAnalystName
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
        Public ReadOnly Property CallGroupNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallGroupName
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
        Public ReadOnly Property PaddedCallIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaddedCallID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Get_calls_by_CustIDRow
            Get
                Return CType(Me.Rows(index),Get_calls_by_CustIDRow)
            End Get
        End Property
        
        Public Event Get_calls_by_CustIDRowChanging As Get_calls_by_CustIDRowChangeEventHandler
        
        Public Event Get_calls_by_CustIDRowChanged As Get_calls_by_CustIDRowChangeEventHandler
        
        Public Event Get_calls_by_CustIDRowDeleting As Get_calls_by_CustIDRowChangeEventHandler
        
        Public Event Get_calls_by_CustIDRowDeleted As Get_calls_by_CustIDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGet_calls_by_CustIDRow(ByVal row As Get_calls_by_CustIDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGet_calls_by_CustIDRow( _
                    ByVal CustomerID As Integer,  _
                    ByVal CustomerName As String,  _
                    ByVal ContactID As Integer,  _
                    ByVal ContactName As String,  _
                    ByVal SeverityID As Integer,  _
                    ByVal SeverityName As String,  _
                    ByVal StatusID As Integer,  _
                    ByVal StatusName As String,  _
                    ByVal CallHeading As String,  _
                    ByVal CallDesc As String,  _
                    ByVal CallLoggedDate As Date,  _
                    ByVal CallLoggedAnalystID As Integer,  _
                    ByVal CallLoggedAnalystName As String,  _
                    ByVal CallAnalystID As Integer,  _
                    ByVal CallAnalystName As String,  _
                    ByVal CallGroupID As Integer,  _
                    ByVal CallGroupName As String,  _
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
                    ByVal IssueGroupID As Integer,  _
                    ByVal IssueID As Integer,  _
                    ByVal SLAHours As Integer,  _
                    ByVal PaddedCallID As String) As Get_calls_by_CustIDRow
            Dim rowGet_calls_by_CustIDRow As Get_calls_by_CustIDRow = CType(Me.NewRow,Get_calls_by_CustIDRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CustomerID, CustomerName, ContactID, ContactName, SeverityID, SeverityName, StatusID, StatusName, CallHeading, CallDesc, CallLoggedDate, CallLoggedAnalystID, CallLoggedAnalystName, CallAnalystID, CallAnalystName, CallGroupID, CallGroupName, CallTime, WorkTime, TotalTime, Cat1ID, Cat2ID, Custom1, Custom2, Custom3, Custom4, Custom5, Custom6, IssueGroupID, IssueID, SLAHours, PaddedCallID}
            rowGet_calls_by_CustIDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGet_calls_by_CustIDRow)
            Return rowGet_calls_by_CustIDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCallID(ByVal CallID As Integer) As Get_calls_by_CustIDRow
            Return CType(Me.Rows.Find(New Object() {CallID}),Get_calls_by_CustIDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Get_calls_by_CustIDDataTable = CType(MyBase.Clone,Get_calls_by_CustIDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Get_calls_by_CustIDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCallID = MyBase.Columns("CallID")
            Me.columnCustomerID = MyBase.Columns("CustomerID")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnContactID = MyBase.Columns("ContactID")
            Me.columnContactName = MyBase.Columns("ContactName")
            Me.columnSeverityID = MyBase.Columns("SeverityID")
            Me.columnSeverityName = MyBase.Columns("SeverityName")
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
            Me.columnCallGroupName = MyBase.Columns("CallGroupName")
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
            Me.columnIssueGroupID = MyBase.Columns("IssueGroupID")
            Me.columnIssueID = MyBase.Columns("IssueID")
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
            Me.columnSeverityID = New Global.System.Data.DataColumn("SeverityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeverityID)
            Me.columnSeverityName = New Global.System.Data.DataColumn("SeverityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeverityName)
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
            Me.columnCallGroupName = New Global.System.Data.DataColumn("CallGroupName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallGroupName)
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
            Me.columnIssueGroupID = New Global.System.Data.DataColumn("IssueGroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssueGroupID)
            Me.columnIssueID = New Global.System.Data.DataColumn("IssueID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssueID)
            Me.columnSLAHours = New Global.System.Data.DataColumn("SLAHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSLAHours)
            Me.columnPaddedCallID = New Global.System.Data.DataColumn("PaddedCallID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaddedCallID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCallID}, true))
            Me.columnCallID.AutoIncrement = true
            Me.columnCallID.AllowDBNull = false
            Me.columnCallID.ReadOnly = true
            Me.columnCallID.Unique = true
            Me.columnCustomerID.AllowDBNull = false
            Me.columnCustomerName.MaxLength = 50
            Me.columnContactID.AllowDBNull = false
            Me.columnContactName.MaxLength = 2147483647
            Me.columnSeverityName.MaxLength = 2147483647
            Me.columnStatusName.AllowDBNull = false
            Me.columnStatusName.MaxLength = 50
            Me.columnCallHeading.MaxLength = 2147483647
            Me.columnCallDesc.MaxLength = 2147483647
            Me.columnCallLoggedAnalystName.MaxLength = 50
            Me.columnCallAnalystName.MaxLength = 50
            Me.columnCallGroupName.AllowDBNull = false
            Me.columnCallGroupName.MaxLength = 50
            Me.columnCustom1.MaxLength = 2147483647
            Me.columnCustom2.MaxLength = 2147483647
            Me.columnCustom3.MaxLength = 2147483647
            Me.columnCustom4.MaxLength = 2147483647
            Me.columnCustom5.MaxLength = 2147483647
            Me.columnCustom6.MaxLength = 2147483647
            Me.columnPaddedCallID.ReadOnly = true
            Me.columnPaddedCallID.MaxLength = 8000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGet_calls_by_CustIDRow() As Get_calls_by_CustIDRow
            Return CType(Me.NewRow,Get_calls_by_CustIDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Get_calls_by_CustIDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Get_calls_by_CustIDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Get_calls_by_CustIDRowChangedEvent) Is Nothing) Then
                RaiseEvent Get_calls_by_CustIDRowChanged(Me, New Get_calls_by_CustIDRowChangeEvent(CType(e.Row,Get_calls_by_CustIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Get_calls_by_CustIDRowChangingEvent) Is Nothing) Then
                RaiseEvent Get_calls_by_CustIDRowChanging(Me, New Get_calls_by_CustIDRowChangeEvent(CType(e.Row,Get_calls_by_CustIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Get_calls_by_CustIDRowDeletedEvent) Is Nothing) Then
                RaiseEvent Get_calls_by_CustIDRowDeleted(Me, New Get_calls_by_CustIDRowChangeEvent(CType(e.Row,Get_calls_by_CustIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Get_calls_by_CustIDRowDeletingEvent) Is Nothing) Then
                RaiseEvent Get_calls_by_CustIDRowDeleting(Me, New Get_calls_by_CustIDRowChangeEvent(CType(e.Row,Get_calls_by_CustIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGet_calls_by_CustIDRow(ByVal row As Get_calls_by_CustIDRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSCustomer = New DSCustomer()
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
            attribute2.FixedValue = "Get_calls_by_CustIDDataTable"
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
    Partial Public Class Get_Products_by_CustIDDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnProductID As Global.System.Data.DataColumn
        
        Private columnCustID As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnProdDetailName As Global.System.Data.DataColumn
        
        Private columnProdGroupName As Global.System.Data.DataColumn
        
        Private columnProdGroupID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Get_Products_by_CustID"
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
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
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
        Public ReadOnly Property ProdGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdGroupID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Get_Products_by_CustIDRow
            Get
                Return CType(Me.Rows(index),Get_Products_by_CustIDRow)
            End Get
        End Property
        
    End Class
    
End Class
