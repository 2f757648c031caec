Partial Public Class DSCall
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Get_calls_by_CustIDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IssueGroupID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGet_calls_by_CustID.IssueGroupIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IssueGroupID' in table 'Get_calls_by_CustID' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaddedCallID' in table 'Get_calls_by_CustID' is DBNull.", e)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallGroupIDNull()
            Me(Me.tableGet_calls_by_CustID.CallGroupIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallTimeNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.CallTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallTimeNull()
            Me(Me.tableGet_calls_by_CustID.CallTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWorkTimeNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.WorkTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWorkTimeNull()
            Me(Me.tableGet_calls_by_CustID.WorkTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalTimeNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.TotalTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalTimeNull()
            Me(Me.tableGet_calls_by_CustID.TotalTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCat1IDNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.Cat1IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCat1IDNull()
            Me(Me.tableGet_calls_by_CustID.Cat1IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCat2IDNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.Cat2IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCat2IDNull()
            Me(Me.tableGet_calls_by_CustID.Cat2IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom1Null() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.Custom1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom1Null()
            Me(Me.tableGet_calls_by_CustID.Custom1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom2Null() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.Custom2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom2Null()
            Me(Me.tableGet_calls_by_CustID.Custom2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom3Null() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.Custom3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom3Null()
            Me(Me.tableGet_calls_by_CustID.Custom3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom4Null() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.Custom4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom4Null()
            Me(Me.tableGet_calls_by_CustID.Custom4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom5Null() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.Custom5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom5Null()
            Me(Me.tableGet_calls_by_CustID.Custom5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom6Null() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.Custom6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom6Null()
            Me(Me.tableGet_calls_by_CustID.Custom6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIssueGroupIDNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.IssueGroupIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIssueGroupIDNull()
            Me(Me.tableGet_calls_by_CustID.IssueGroupIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIssueIDNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.IssueIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIssueIDNull()
            Me(Me.tableGet_calls_by_CustID.IssueIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSLAHoursNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.SLAHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSLAHoursNull()
            Me(Me.tableGet_calls_by_CustID.SLAHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaddedCallIDNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.PaddedCallIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaddedCallIDNull()
            Me(Me.tableGet_calls_by_CustID.PaddedCallIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Get_HoursRow
        Inherits Global.System.Data.DataRow
        
        Private tableGet_Hours As Get_HoursDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGet_Hours = CType(Me.Table,Get_HoursDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SLA_ID() As Integer
            Get
                Return CType(Me(Me.tableGet_Hours.SLA_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableGet_Hours.SLA_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SLA_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_Hours.SLA_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SLA_Name' in table 'Get_Hours' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_Hours.SLA_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGet_Hours.DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'Get_Hours' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_Hours.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Time() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGet_Hours.TimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Time' in table 'Get_Hours' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_Hours.TimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_Hours.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'Get_Hours' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_Hours.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SeverityID() As Integer
            Get
                Return CType(Me(Me.tableGet_Hours.SeverityIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGet_Hours.SeverityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGet_Hours.HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hours' in table 'Get_Hours' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_Hours.HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSLA_NameNull() As Boolean
            Return Me.IsNull(Me.tableGet_Hours.SLA_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSLA_NameNull()
            Me(Me.tableGet_Hours.SLA_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableGet_Hours.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tableGet_Hours.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeNull() As Boolean
            Return Me.IsNull(Me.tableGet_Hours.TimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeNull()
            Me(Me.tableGet_Hours.TimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableGet_Hours.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableGet_Hours.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHoursNull() As Boolean
            Return Me.IsNull(Me.tableGet_Hours.HoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHoursNull()
            Me(Me.tableGet_Hours.HoursColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Get_Severities_AllRow
        Inherits Global.System.Data.DataRow
        
        Private tableGet_Severities_All As Get_Severities_AllDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGet_Severities_All = CType(Me.Table,Get_Severities_AllDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Severity_ID() As Decimal
            Get
                Return CType(Me(Me.tableGet_Severities_All.Severity_IDColumn),Decimal)
            End Get
            Set
                Me(Me.tableGet_Severities_All.Severity_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Severity_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_Severities_All.Severity_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Severity_Name' in table 'Get_Severities_All' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_Severities_All.Severity_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ColourID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGet_Severities_All.ColourIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColourID' in table 'Get_Severities_All' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_Severities_All.ColourIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colour() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_Severities_All.ColourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Colour' in table 'Get_Severities_All' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_Severities_All.ColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Time_Length() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGet_Severities_All.Time_LengthColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Time_Length' in table 'Get_Severities_All' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_Severities_All.Time_LengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_Severities_All.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'Get_Severities_All' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_Severities_All.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSeverity_NameNull() As Boolean
            Return Me.IsNull(Me.tableGet_Severities_All.Severity_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSeverity_NameNull()
            Me(Me.tableGet_Severities_All.Severity_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColourIDNull() As Boolean
            Return Me.IsNull(Me.tableGet_Severities_All.ColourIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColourIDNull()
            Me(Me.tableGet_Severities_All.ColourIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColourNull() As Boolean
            Return Me.IsNull(Me.tableGet_Severities_All.ColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColourNull()
            Me(Me.tableGet_Severities_All.ColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTime_LengthNull() As Boolean
            Return Me.IsNull(Me.tableGet_Severities_All.Time_LengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTime_LengthNull()
            Me(Me.tableGet_Severities_All.Time_LengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableGet_Severities_All.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tableGet_Severities_All.NotesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class LinksRow
        Inherits Global.System.Data.DataRow
        
        Private tableLinks As LinksDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLinks = CType(Me.Table,LinksDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkID() As Integer
            Get
                Return CType(Me(Me.tableLinks.LinkIDColumn),Integer)
            End Get
            Set
                Me(Me.tableLinks.LinkIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLinks.CustIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustID' in table 'Links' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinks.CustIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLinks.CallIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallID' in table 'Links' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinks.CallIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
