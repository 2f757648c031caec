Partial Public Class DSCall
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetCallRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Custom6() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCall.Custom6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Custom6' in table 'GetCall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCall.Custom6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallLoggedAnalystID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetCall.CallLoggedAnalystIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallLoggedAnalystID' in table 'GetCall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCall.CallLoggedAnalystIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IssueGroupID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetCall.IssueGroupIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IssueGroupID' in table 'GetCall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCall.IssueGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IssueID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetCall.IssueIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IssueID' in table 'GetCall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCall.IssueIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SLAHours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetCall.SLAHoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SLAHours' in table 'GetCall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCall.SLAHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SeverityID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetCall.SeverityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeverityID' in table 'GetCall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCall.SeverityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SeverityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCall.SeverityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeverityName' in table 'GetCall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCall.SeverityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoggingAnalystName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCall.LoggingAnalystNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoggingAnalystName' in table 'GetCall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCall.LoggingAnalystNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCall.GroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupName' in table 'GetCall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCall.GroupNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallGroupName() As String
            Get
                Return CType(Me(Me.tableGetCall.CallGroupNameColumn),String)
            End Get
            Set
                Me(Me.tableGetCall.CallGroupNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaddedCallID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCall.PaddedCallIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaddedCallID' in table 'GetCall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCall.PaddedCallIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallClosureDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetCall.CallClosureDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallClosureDate' in table 'GetCall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCall.CallClosureDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallClosureAnalystID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetCall.CallClosureAnalystIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallClosureAnalystID' in table 'GetCall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCall.CallClosureAnalystIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallClosureGroupID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetCall.CallClosureGroupIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallClosureGroupID' in table 'GetCall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCall.CallClosureGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallClosureNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCall.CallClosureNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallClosureNotes' in table 'GetCall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCall.CallClosureNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallClosureAnalystName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCall.CallClosureAnalystNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallClosureAnalystName' in table 'GetCall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCall.CallClosureAnalystNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallClosureGroupName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCall.CallClosureGroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallClosureGroupName' in table 'GetCall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCall.CallClosureGroupNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SLABreached() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCall.SLABreachedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SLABreached' in table 'GetCall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCall.SLABreachedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallLoggedGroupID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetCall.CallLoggedGroupIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallLoggedGroupID' in table 'GetCall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCall.CallLoggedGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallLoggingGroupName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCall.CallLoggingGroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallLoggingGroupName' in table 'GetCall' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCall.CallLoggingGroupNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.CustomerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNameNull()
            Me(Me.tableGetCall.CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactNameNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.ContactNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactNameNull()
            Me(Me.tableGetCall.ContactNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusIDNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.StatusIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusIDNull()
            Me(Me.tableGetCall.StatusIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallHeadingNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.CallHeadingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallHeadingNull()
            Me(Me.tableGetCall.CallHeadingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallDescNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.CallDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallDescNull()
            Me(Me.tableGetCall.CallDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallLoggedDateNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.CallLoggedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallLoggedDateNull()
            Me(Me.tableGetCall.CallLoggedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallAnalystIDNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.CallAnalystIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallAnalystIDNull()
            Me(Me.tableGetCall.CallAnalystIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallAnalystNameNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.CallAnalystNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallAnalystNameNull()
            Me(Me.tableGetCall.CallAnalystNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallGroupIDNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.CallGroupIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallGroupIDNull()
            Me(Me.tableGetCall.CallGroupIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallTimeNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.CallTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallTimeNull()
            Me(Me.tableGetCall.CallTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWorkTimeNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.WorkTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWorkTimeNull()
            Me(Me.tableGetCall.WorkTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalTimeNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.TotalTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalTimeNull()
            Me(Me.tableGetCall.TotalTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCat1IDNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.Cat1IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCat1IDNull()
            Me(Me.tableGetCall.Cat1IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCat2IDNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.Cat2IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCat2IDNull()
            Me(Me.tableGetCall.Cat2IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom1Null() As Boolean
            Return Me.IsNull(Me.tableGetCall.Custom1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom1Null()
            Me(Me.tableGetCall.Custom1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom2Null() As Boolean
            Return Me.IsNull(Me.tableGetCall.Custom2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom2Null()
            Me(Me.tableGetCall.Custom2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom3Null() As Boolean
            Return Me.IsNull(Me.tableGetCall.Custom3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom3Null()
            Me(Me.tableGetCall.Custom3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom4Null() As Boolean
            Return Me.IsNull(Me.tableGetCall.Custom4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom4Null()
            Me(Me.tableGetCall.Custom4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom5Null() As Boolean
            Return Me.IsNull(Me.tableGetCall.Custom5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom5Null()
            Me(Me.tableGetCall.Custom5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom6Null() As Boolean
            Return Me.IsNull(Me.tableGetCall.Custom6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom6Null()
            Me(Me.tableGetCall.Custom6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallLoggedAnalystIDNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.CallLoggedAnalystIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallLoggedAnalystIDNull()
            Me(Me.tableGetCall.CallLoggedAnalystIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIssueGroupIDNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.IssueGroupIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIssueGroupIDNull()
            Me(Me.tableGetCall.IssueGroupIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIssueIDNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.IssueIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIssueIDNull()
            Me(Me.tableGetCall.IssueIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSLAHoursNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.SLAHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSLAHoursNull()
            Me(Me.tableGetCall.SLAHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSeverityIDNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.SeverityIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSeverityIDNull()
            Me(Me.tableGetCall.SeverityIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSeverityNameNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.SeverityNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSeverityNameNull()
            Me(Me.tableGetCall.SeverityNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoggingAnalystNameNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.LoggingAnalystNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoggingAnalystNameNull()
            Me(Me.tableGetCall.LoggingAnalystNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupNameNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.GroupNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupNameNull()
            Me(Me.tableGetCall.GroupNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaddedCallIDNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.PaddedCallIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaddedCallIDNull()
            Me(Me.tableGetCall.PaddedCallIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallClosureDateNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.CallClosureDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallClosureDateNull()
            Me(Me.tableGetCall.CallClosureDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallClosureAnalystIDNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.CallClosureAnalystIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallClosureAnalystIDNull()
            Me(Me.tableGetCall.CallClosureAnalystIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallClosureGroupIDNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.CallClosureGroupIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallClosureGroupIDNull()
            Me(Me.tableGetCall.CallClosureGroupIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallClosureNotesNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.CallClosureNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallClosureNotesNull()
            Me(Me.tableGetCall.CallClosureNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallClosureAnalystNameNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.CallClosureAnalystNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallClosureAnalystNameNull()
            Me(Me.tableGetCall.CallClosureAnalystNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallClosureGroupNameNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.CallClosureGroupNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallClosureGroupNameNull()
            Me(Me.tableGetCall.CallClosureGroupNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSLABreachedNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.SLABreachedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSLABreachedNull()
            Me(Me.tableGetCall.SLABreachedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallLoggedGroupIDNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.CallLoggedGroupIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallLoggedGroupIDNull()
            Me(Me.tableGetCall.CallLoggedGroupIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallLoggingGroupNameNull() As Boolean
            Return Me.IsNull(Me.tableGetCall.CallLoggingGroupNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallLoggingGroupNameNull()
            Me(Me.tableGetCall.CallLoggingGroupNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class GetCallNotesRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetCallNotes As GetCallNotesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetCallNotes = CType(Me.Table,GetCallNotesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallNoteID() As Integer
            Get
                Return CType(Me(Me.tableGetCallNotes.CallNoteIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGetCallNotes.CallNoteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Call_ID() As Integer
            Get
                Return CType(Me(Me.tableGetCallNotes.Call_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableGetCallNotes.Call_IDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
