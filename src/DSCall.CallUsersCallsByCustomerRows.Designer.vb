Partial Public Class DSCall
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CallUsersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Default3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCallUsers.Default3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Default3' in table 'CallUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCallUsers.Default3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Default4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCallUsers.Default4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Default4' in table 'CallUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCallUsers.Default4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Default5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCallUsers.Default5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Default5' in table 'CallUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCallUsers.Default5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Default6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCallUsers.Default6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Default6' in table 'CallUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCallUsers.Default6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Default7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCallUsers.Default7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Default7' in table 'CallUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCallUsers.Default7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Default8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCallUsers.Default8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Default8' in table 'CallUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCallUsers.Default8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Default9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCallUsers.Default9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Default9' in table 'CallUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCallUsers.Default9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Default10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCallUsers.Default10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Default10' in table 'CallUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCallUsers.Default10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUser_NameNull() As Boolean
            Return Me.IsNull(Me.tableCallUsers.User_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUser_NameNull()
            Me(Me.tableCallUsers.User_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPasswordNull() As Boolean
            Return Me.IsNull(Me.tableCallUsers.PasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPasswordNull()
            Me(Me.tableCallUsers.PasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroup_NameNull() As Boolean
            Return Me.IsNull(Me.tableCallUsers.Group_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroup_NameNull()
            Me(Me.tableCallUsers.Group_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDefault1Null() As Boolean
            Return Me.IsNull(Me.tableCallUsers.Default1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDefault1Null()
            Me(Me.tableCallUsers.Default1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDefault2Null() As Boolean
            Return Me.IsNull(Me.tableCallUsers.Default2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDefault2Null()
            Me(Me.tableCallUsers.Default2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDefault3Null() As Boolean
            Return Me.IsNull(Me.tableCallUsers.Default3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDefault3Null()
            Me(Me.tableCallUsers.Default3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDefault4Null() As Boolean
            Return Me.IsNull(Me.tableCallUsers.Default4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDefault4Null()
            Me(Me.tableCallUsers.Default4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDefault5Null() As Boolean
            Return Me.IsNull(Me.tableCallUsers.Default5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDefault5Null()
            Me(Me.tableCallUsers.Default5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDefault6Null() As Boolean
            Return Me.IsNull(Me.tableCallUsers.Default6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDefault6Null()
            Me(Me.tableCallUsers.Default6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDefault7Null() As Boolean
            Return Me.IsNull(Me.tableCallUsers.Default7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDefault7Null()
            Me(Me.tableCallUsers.Default7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDefault8Null() As Boolean
            Return Me.IsNull(Me.tableCallUsers.Default8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDefault8Null()
            Me(Me.tableCallUsers.Default8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDefault9Null() As Boolean
            Return Me.IsNull(Me.tableCallUsers.Default9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDefault9Null()
            Me(Me.tableCallUsers.Default9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDefault10Null() As Boolean
            Return Me.IsNull(Me.tableCallUsers.Default10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDefault10Null()
            Me(Me.tableCallUsers.Default10Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StatusRow
        Inherits Global.System.Data.DataRow
        
        Private tableStatus As StatusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStatus = CType(Me.Table,StatusDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatusID() As Integer
            Get
                Return CType(Me(Me.tableStatus.StatusIDColumn),Integer)
            End Get
            Set
                Me(Me.tableStatus.StatusIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatusName() As String
            Get
                Return CType(Me(Me.tableStatus.StatusNameColumn),String)
            End Get
            Set
                Me(Me.tableStatus.StatusNameColumn) = value
            End Set
        End Property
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerName' in table 'Get_calls_by_CustID' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactName' in table 'Get_calls_by_CustID' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeverityName' in table 'Get_calls_by_CustID' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallHeading' in table 'Get_calls_by_CustID' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallLoggedDate' in table 'Get_calls_by_CustID' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallLoggedAnalystID' in table 'Get_calls_by_CustID' is DB"& _ 
                            "Null.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallLoggedAnalystName' in table 'Get_calls_by_CustID' is DB"& _ 
                            "Null.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallAnalystID' in table 'Get_calls_by_CustID' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallAnalystName' in table 'Get_calls_by_CustID' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallGroupID' in table 'Get_calls_by_CustID' is DBNull.", e)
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
        
    End Class
    
End Class
