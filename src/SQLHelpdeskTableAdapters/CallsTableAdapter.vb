' Reads and inserts help-desk call rows for the Calls table of the SQLHelpdesk typed dataset
' through one lazily built SqlDataAdapter. The connection, the adapter with its table mapping and
' insert command, and a two-entry array of select commands are each created on first access, and
' every command built here shares one SqlConnection whose string comes from application settings.
' Fill, FillBy, GetData and GetDataBy point the shared adapter's SelectCommand at either a plain
' SELECT or the dbo.get_calls stored procedure before filling, so whichever ran last stays
' selected on the adapter. Insert writes values straight onto the adapter's insert command and
' runs it, opening and closing the connection only when it found it closed, while the Update
' overloads hand rows to the adapter instead.
Option Strict Off
Option Explicit On 
Namespace SQLHelpdeskTableAdapters
    
    ''' <summary>
    ''' The DataObject and DataObjectMethod attributes let design-time data-source tools list this
    ''' class and pick Fill and GetData as its default fill and select methods; they do not change
    ''' runtime behaviour.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class CallsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created only by InitAdapter, reached through the Adapter property; WithEvents lets
        ''' members of this class handle adapter events such as RowUpdated with Handles clauses.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Backing field for Connection; stays Nothing until the getter builds a default connection
        ''' or a caller assigns one.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Holds the select commands, index 0 the table query and index 1 the stored procedure;
        ''' built once by InitCommandCollection and then reused.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Read by Fill and FillBy to decide whether to empty the target table first; GetData and
        ''' GetDataBy ignore it because they always start from a new table.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Clearing is on by default, so Fill and FillBy replace a table's rows instead of
            ' appending; set it to False to accumulate results from both queries in one table.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' The adapter is built on first use, and building it also reads Connection, so the
                ' first access can create the default connection as well.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' Without an assigned connection the getter builds one from settings; every later
                ' call returns that same object, so all commands share it.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is set before Adapter is touched because reading Adapter may run
                ' InitAdapter, which reads Connection; with this order a freshly built insert
                ' command already picks up the new value.
                Me._connection = value
                ' Only the insert command is ever assigned in InitAdapter, so the delete and
                ' update checks find Nothing unless other code sets those commands on the adapter.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Walks the select commands so a later Fill or FillBy uses the new connection;
                ' reading CommandCollection here may build the array first, and its commands then
                ' start with the new value anyway.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' Built once on first read; Fill, GetData, FillBy, GetDataBy and the Connection
                ' setter all go through this property.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            ' The adapter gets no SelectCommand here; each Fill or GetData method assigns one just
            ' before it fills.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            ' The adapter names the first result set "Table", so this mapping sends those rows
            ' into the dataset table "Calls"; every column maps to a column of the same name, so
            ' renaming a column needs a change on both sides of its pair.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Calls"
            tableMapping.ColumnMappings.Add("CallID", "CallID")
            tableMapping.ColumnMappings.Add("CustomerID", "CustomerID")
            tableMapping.ColumnMappings.Add("CustomerName", "CustomerName")
            tableMapping.ColumnMappings.Add("ContactID", "ContactID")
            tableMapping.ColumnMappings.Add("ContactName", "ContactName")
            tableMapping.ColumnMappings.Add("PriorityID", "PriorityID")
            tableMapping.ColumnMappings.Add("PriorityName", "PriorityName")
            tableMapping.ColumnMappings.Add("StatusID", "StatusID")
            tableMapping.ColumnMappings.Add("StatusName", "StatusName")
            tableMapping.ColumnMappings.Add("CallHeading", "CallHeading")
            tableMapping.ColumnMappings.Add("CallDesc", "CallDesc")
            tableMapping.ColumnMappings.Add("CallLoggedDate", "CallLoggedDate")
            tableMapping.ColumnMappings.Add("CallLoggedID", "CallLoggedID")
            tableMapping.ColumnMappings.Add("CallLoggedName", "CallLoggedName")
            tableMapping.ColumnMappings.Add("CallTime", "CallTime")
            tableMapping.ColumnMappings.Add("WorkTime", "WorkTime")
            tableMapping.ColumnMappings.Add("TotalTime", "TotalTime")
            tableMapping.ColumnMappings.Add("Cat1ID", "Cat1ID")
            tableMapping.ColumnMappings.Add("Cat2ID", "Cat2ID")
            tableMapping.ColumnMappings.Add("Custom1", "Custom1")
            tableMapping.ColumnMappings.Add("Custom2", "Custom2")
            tableMapping.ColumnMappings.Add("Custom3", "Custom3")
            tableMapping.ColumnMappings.Add("Custom4", "Custom4")
            tableMapping.ColumnMappings.Add("Custom5", "Custom5")
            tableMapping.ColumnMappings.Add("Custom6", "Custom6")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Reading Connection here may build the default connection, so a connection assigned
            ' before first use is the one this command keeps.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' CallID is written from the caller's value, so the statement relies on the caller,
            ' not the database, to supply it; the column list and VALUES list must stay in the
            ' same order as the Parameters added below.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Calls] ([CallID], [CustomerID], [CustomerName], [ContactID], ["& _ 
                "ContactName], [PriorityID], [PriorityName], [StatusID], [StatusName], [CallHead"& _ 
                "ing], [CallDesc], [CallLoggedDate], [CallLoggedID], [CallLoggedName], [CallTime]"& _ 
                ", [WorkTime], [TotalTime], [Cat1ID], [Cat2ID], [Custom1], [Custom2], [Custom3], "& _ 
                "[Custom4], [Custom5], [Custom6]) VALUES (@CallID, @CustomerID, @CustomerName, @C"& _ 
                "ontactID, @ContactName, @PriorityID, @PriorityName, @StatusID, @StatusName, @Cal"& _ 
                "lHeading, @CallDesc, @CallLoggedDate, @CallLoggedID, @CallLoggedName, @CallTime,"& _ 
                " @WorkTime, @TotalTime, @Cat1ID, @Cat2ID, @Custom1, @Custom2, @Custom3, @Custom4"& _ 
                ", @Custom5, @Custom6)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Each parameter is an input of its declared SQL type with size 0, bound to the
            ' same-named DataRow column at the Current version, so during Update the adapter
            ' copies each added row's current values into it; Insert instead sets the values by
            ' index 0 to 24, so this add order is the index order Insert depends on.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CallID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CallID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriorityID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriorityID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriorityName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriorityName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StatusID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StatusID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StatusName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StatusName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CallHeading", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CallHeading", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CallDesc", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CallDesc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CallLoggedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CallLoggedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CallLoggedID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CallLoggedID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CallLoggedName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CallLoggedName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CallTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CallTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WorkTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WorkTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cat1ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cat1ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cat2ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cat2ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Custom1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Custom1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Custom2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Custom2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Custom3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Custom3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Custom4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Custom4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Custom5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Custom5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Custom6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Custom6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            ' The connection string is read from the Database1ConnectionString application setting
            ' each time a default connection is built; the connection is not opened here.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = My.MySettings.Default.Database1ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' A VB array bound of 1 gives two slots, index 0 and index 1, matching the two queries
            ' built below.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' Index 0 selects all 25 mapped columns of dbo.Calls with no filter; Fill and GetData
            ' use it.
            Me._commandCollection(0).CommandText = "SELECT CallID, CustomerID, CustomerName, ContactID, ContactName, PriorityID, Prio"& _ 
                "rityName, StatusID, StatusName, CallHeading, CallDesc, CallLoggedDate, CallLogge"& _ 
                "dID, CallLoggedName, CallTime, WorkTime, TotalTime, Cat1ID, Cat2ID, Custom1, Cus"& _ 
                "tom2, Custom3, Custom4, Custom5, Custom6 FROM dbo.Calls"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(1).Connection = Me.Connection
            ' Index 1 runs the dbo.get_calls stored procedure with no input parameters; FillBy and
            ' GetDataBy use it, and its result columns are mapped into Calls through the same
            ' "Table" mapping.
            Me._commandCollection(1).CommandText = "dbo.get_calls"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.StoredProcedure
            ' The return-value parameter receives the procedure's integer RETURN status after
            ' execution; nothing in this class reads it.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As SQLHelpdesk.CallsDataTable) As Integer
            ' Re-pointing the shared adapter each call is what selects the query; forgetting this
            ' step would reuse whichever command a previous Fill or FillBy left set.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With clearing on, existing rows are dropped, including unsaved changes; with it off,
            ' rows are added to the existing ones.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns the count the adapter reports as added or refreshed; for example, a table of
            ' 12 rows returns 12, and an empty table returns 0.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As SQLHelpdesk.CallsDataTable
            ' Fills a brand-new table, so the ClearBeforeFill setting plays no part and the count
            ' from Fill is discarded.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As SQLHelpdesk.CallsDataTable = New SQLHelpdesk.CallsDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As SQLHelpdesk.CallsDataTable) As Integer
            ' Same steps as Fill but with the stored-procedure command, so the result depends on
            ' what dbo.get_calls returns.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy() As SQLHelpdesk.CallsDataTable
            ' Builds a new table from the stored procedure; like GetData it skips clearing and
            ' discards the row count.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Dim dataTable As SQLHelpdesk.CallsDataTable = New SQLHelpdesk.CallsDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As SQLHelpdesk.CallsDataTable) As Integer
            ' The adapter works through the table's changed rows and returns how many it reports
            ' as affected; rows in the Added state go through the insert command built in
            ' InitAdapter.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As SQLHelpdesk) As Integer
            ' Passes the source name "Calls", so only that table of the dataset is sent.
            Return Me.Adapter.Update(dataSet, "Calls")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in a one-element array so the array overload of the adapter
            ' handles it.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Rows go to the adapter as given; the returned count is what the adapter reports for
            ' this batch.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal CallID As Integer, ByVal CustomerID As Integer, ByVal CustomerName As String, ByVal ContactID As Integer, ByVal ContactName As String, ByVal PriorityID As Integer, ByVal PriorityName As String, ByVal StatusID As Integer, ByVal StatusName As String, ByVal CallHeading As String, ByVal CallDesc As String, ByVal CallLoggedDate As Global.System.Nullable(Of Date), ByVal CallLoggedID As Global.System.Nullable(Of Integer), ByVal CallLoggedName As String, ByVal CallTime As Global.System.Nullable(Of Date), ByVal WorkTime As Global.System.Nullable(Of Date), ByVal TotalTime As Global.System.Nullable(Of Date), ByVal Cat1ID As Global.System.Nullable(Of Integer), ByVal Cat2ID As Global.System.Nullable(Of Integer), ByVal Custom1 As String, ByVal Custom2 As String, ByVal Custom3 As String, ByVal Custom4 As String, ByVal Custom5 As String, ByVal Custom6 As String) As Integer
            ' Values are set by position, so index n here must match the nth parameter added in
            ' InitAdapter; IDs passed as plain Integer always get a value and can never send NULL.
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(CallID,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(CustomerID,Integer)
            ' CustomerName, ContactName, PriorityName, StatusName, CallHeading and CallDesc are
            ' required; a Nothing throws ArgumentNullException before any database work, though
            ' values set on earlier parameters stay on the shared command until the next Insert
            ' overwrites them.
            If (CustomerName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomerName")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(CustomerName,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(ContactID,Integer)
            If (ContactName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactName")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ContactName,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(PriorityID,Integer)
            If (PriorityName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PriorityName")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(PriorityName,String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(StatusID,Integer)
            If (StatusName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StatusName")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(StatusName,String)
            End If
            If (CallHeading Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CallHeading")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CallHeading,String)
            End If
            If (CallDesc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CallDesc")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(CallDesc,String)
            End If
            ' Nullable dates and IDs without a value are sent as DBNull, so the column is stored
            ' as NULL instead of a default date or zero.
            If (CallLoggedDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(CallLoggedDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (CallLoggedID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(CallLoggedID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            ' CallLoggedName and Custom1 to Custom6 are optional; Nothing becomes DBNull, while an
            ' empty string is still sent as a value.
            If (CallLoggedName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(CallLoggedName,String)
            End If
            If (CallTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(CallTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (WorkTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(WorkTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (TotalTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(TotalTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Cat1ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Cat1ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Cat2ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Cat2ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Custom1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Custom1,String)
            End If
            If (Custom2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Custom2,String)
            End If
            If (Custom3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Custom3,String)
            End If
            If (Custom4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Custom4,String)
            End If
            If (Custom5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Custom5,String)
            End If
            If (Custom6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Custom6,String)
            End If
            ' The state is captured before opening so the Finally block can restore it and leave a
            ' caller-opened connection as it was.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            ' ConnectionState is a flag set, so the Open bit is tested alone; for example Closed
            ' (0) And Open (1) gives 0 and the connection is opened, while Open plus Executing (5)
            ' And 1 gives 1 and Open is not called again.
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' Returns the row count the server reports for the INSERT, normally 1 for the
                ' single row written.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Closes only when the connection started Closed, so it runs even if
                ' ExecuteNonQuery throws; a connection already open beforehand is left open for
                ' the caller to manage.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
