Option Strict Off
Option Explicit On

Partial Public Class DSCustomer
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustGroupsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCustGroups = CType(Me.Table,CustGroupsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupID() As Integer
            Get
                Return CType(Me(Me.tableCustGroups.GroupIDColumn),Integer)
            End Get
            Set
                Me(Me.tableCustGroups.GroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustGroups.GroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupName' in table 'CustGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustGroups.GroupNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustGroups.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'CustGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustGroups.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupNameNull() As Boolean
            Return Me.IsNull(Me.tableCustGroups.GroupNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupNameNull()
            Me(Me.tableCustGroups.GroupNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableCustGroups.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tableCustGroups.NotesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Get_calls_by_CustIDRow
        Inherits Global.System.Data.DataRow
        
        Private tableGet_calls_by_CustID As Get_calls_by_CustIDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGet_calls_by_CustID = CType(Me.Table,Get_calls_by_CustIDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallID() As Integer
            Get
                Return CType(Me(Me.tableGet_calls_by_CustID.CallIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.CallIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerID() As Integer
            Get
                Return CType(Me(Me.tableGet_calls_by_CustID.CustomerIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.CustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.CustomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerName' in table 'Get_calls_by_CustID' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.CustomerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactID() As Integer
            Get
                Return CType(Me(Me.tableGet_calls_by_CustID.ContactIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.ContactIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.ContactNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactName' in table 'Get_calls_by_CustID' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.ContactNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SeverityID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.SeverityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeverityID' in table 'Get_calls_by_CustID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.SeverityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SeverityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.SeverityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeverityName' in table 'Get_calls_by_CustID' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.SeverityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatusID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.StatusIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatusID' in table 'Get_calls_by_CustID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.StatusIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatusName() As String
            Get
                Return CType(Me(Me.tableGet_calls_by_CustID.StatusNameColumn),String)
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.StatusNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallHeading() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.CallHeadingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallHeading' in table 'Get_calls_by_CustID' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.CallHeadingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.CallDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallDesc' in table 'Get_calls_by_CustID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.CallDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallLoggedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.CallLoggedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallLoggedDate' in table 'Get_calls_by_CustID' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.CallLoggedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallLoggedAnalystID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.CallLoggedAnalystIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallLoggedAnalystID' in table 'Get_calls_by_CustID' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.CallLoggedAnalystIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallLoggedAnalystName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.CallLoggedAnalystNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallLoggedAnalystName' in table 'Get_calls_by_CustID' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.CallLoggedAnalystNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallAnalystID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.CallAnalystIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallAnalystID' in table 'Get_calls_by_CustID' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.CallAnalystIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallAnalystName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.CallAnalystNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallAnalystName' in table 'Get_calls_by_CustID' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.CallAnalystNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallGroupID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.CallGroupIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallGroupID' in table 'Get_calls_by_CustID' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.CallGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallGroupName() As String
            Get
                Return CType(Me(Me.tableGet_calls_by_CustID.CallGroupNameColumn),String)
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.CallGroupNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.CallTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallTime' in table 'Get_calls_by_CustID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.CallTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WorkTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.WorkTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorkTime' in table 'Get_calls_by_CustID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.WorkTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.TotalTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalTime' in table 'Get_calls_by_CustID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.TotalTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cat1ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.Cat1IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cat1ID' in table 'Get_calls_by_CustID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.Cat1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cat2ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.Cat2IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cat2ID' in table 'Get_calls_by_CustID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.Cat2IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Custom1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.Custom1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Custom1' in table 'Get_calls_by_CustID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.Custom1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Custom2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.Custom2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Custom2' in table 'Get_calls_by_CustID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.Custom2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Custom3() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.Custom3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Custom3' in table 'Get_calls_by_CustID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.Custom3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Custom4() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.Custom4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Custom4' in table 'Get_calls_by_CustID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.Custom4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Custom5() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.Custom5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Custom5' in table 'Get_calls_by_CustID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.Custom5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Custom6() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.Custom6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Custom6' in table 'Get_calls_by_CustID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.Custom6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IssueGroupID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.IssueGroupIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IssueGroupID' in table 'Get_calls_by_CustID' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.IssueGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IssueID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.IssueIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IssueID' in table 'Get_calls_by_CustID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.IssueIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SLAHours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.SLAHoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SLAHours' in table 'Get_calls_by_CustID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.SLAHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaddedCallID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.PaddedCallIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaddedCallID' in table 'Get_calls_by_CustID' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_calls_by_CustID.PaddedCallIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.CustomerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNameNull()
            Me(Me.tableGet_calls_by_CustID.CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactNameNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.ContactNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactNameNull()
            Me(Me.tableGet_calls_by_CustID.ContactNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSeverityIDNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.SeverityIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSeverityIDNull()
            Me(Me.tableGet_calls_by_CustID.SeverityIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSeverityNameNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.SeverityNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSeverityNameNull()
            Me(Me.tableGet_calls_by_CustID.SeverityNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusIDNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.StatusIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusIDNull()
            Me(Me.tableGet_calls_by_CustID.StatusIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallHeadingNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.CallHeadingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallHeadingNull()
            Me(Me.tableGet_calls_by_CustID.CallHeadingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallDescNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.CallDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallDescNull()
            Me(Me.tableGet_calls_by_CustID.CallDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallLoggedDateNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.CallLoggedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallLoggedDateNull()
            Me(Me.tableGet_calls_by_CustID.CallLoggedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallLoggedAnalystIDNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.CallLoggedAnalystIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallLoggedAnalystIDNull()
            Me(Me.tableGet_calls_by_CustID.CallLoggedAnalystIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallLoggedAnalystNameNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.CallLoggedAnalystNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallLoggedAnalystNameNull()
            Me(Me.tableGet_calls_by_CustID.CallLoggedAnalystNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallAnalystIDNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.CallAnalystIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallAnalystIDNull()
            Me(Me.tableGet_calls_by_CustID.CallAnalystIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallAnalystNameNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.CallAnalystNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallAnalystNameNull()
            Me(Me.tableGet_calls_by_CustID.CallAnalystNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallGroupIDNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.CallGroupIDColumn)
        End Function
        
    End Class
    
End Class
