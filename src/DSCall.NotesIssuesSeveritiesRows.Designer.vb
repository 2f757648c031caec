Option Strict Off
Option Explicit On

Partial Public Class DSCall
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetCallNotesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoteHeading() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCallNotes.NoteHeadingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoteHeading' in table 'GetCallNotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCallNotes.NoteHeadingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoteDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCallNotes.NoteDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoteDescription' in table 'GetCallNotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCallNotes.NoteDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallNoteDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetCallNotes.CallNoteDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallNoteDate' in table 'GetCallNotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCallNotes.CallNoteDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallNoteTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetCallNotes.CallNoteTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallNoteTime' in table 'GetCallNotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCallNotes.CallNoteTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmendDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetCallNotes.AmendDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmendDate' in table 'GetCallNotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCallNotes.AmendDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmendTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetCallNotes.AmendTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmendTime' in table 'GetCallNotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCallNotes.AmendTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoggingAnalystID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetCallNotes.LoggingAnalystIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoggingAnalystID' in table 'GetCallNotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCallNotes.LoggingAnalystIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoggingAnalystName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCallNotes.LoggingAnalystNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoggingAnalystName' in table 'GetCallNotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCallNotes.LoggingAnalystNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmendAnalystID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetCallNotes.AmendAnalystIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmendAnalystID' in table 'GetCallNotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCallNotes.AmendAnalystIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmendAnalystName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCallNotes.AmendAnalystNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmendAnalystName' in table 'GetCallNotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCallNotes.AmendAnalystNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cat1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCallNotes.Cat1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cat1' in table 'GetCallNotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCallNotes.Cat1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cat2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCallNotes.Cat2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cat2' in table 'GetCallNotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCallNotes.Cat2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetCallNotes.LinkIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkID' in table 'GetCallNotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCallNotes.LinkIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteHeadingNull() As Boolean
            Return Me.IsNull(Me.tableGetCallNotes.NoteHeadingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteHeadingNull()
            Me(Me.tableGetCallNotes.NoteHeadingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableGetCallNotes.NoteDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteDescriptionNull()
            Me(Me.tableGetCallNotes.NoteDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallNoteDateNull() As Boolean
            Return Me.IsNull(Me.tableGetCallNotes.CallNoteDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallNoteDateNull()
            Me(Me.tableGetCallNotes.CallNoteDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallNoteTimeNull() As Boolean
            Return Me.IsNull(Me.tableGetCallNotes.CallNoteTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallNoteTimeNull()
            Me(Me.tableGetCallNotes.CallNoteTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmendDateNull() As Boolean
            Return Me.IsNull(Me.tableGetCallNotes.AmendDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmendDateNull()
            Me(Me.tableGetCallNotes.AmendDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmendTimeNull() As Boolean
            Return Me.IsNull(Me.tableGetCallNotes.AmendTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmendTimeNull()
            Me(Me.tableGetCallNotes.AmendTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoggingAnalystIDNull() As Boolean
            Return Me.IsNull(Me.tableGetCallNotes.LoggingAnalystIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoggingAnalystIDNull()
            Me(Me.tableGetCallNotes.LoggingAnalystIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoggingAnalystNameNull() As Boolean
            Return Me.IsNull(Me.tableGetCallNotes.LoggingAnalystNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoggingAnalystNameNull()
            Me(Me.tableGetCallNotes.LoggingAnalystNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmendAnalystIDNull() As Boolean
            Return Me.IsNull(Me.tableGetCallNotes.AmendAnalystIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmendAnalystIDNull()
            Me(Me.tableGetCallNotes.AmendAnalystIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmendAnalystNameNull() As Boolean
            Return Me.IsNull(Me.tableGetCallNotes.AmendAnalystNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmendAnalystNameNull()
            Me(Me.tableGetCallNotes.AmendAnalystNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCat1Null() As Boolean
            Return Me.IsNull(Me.tableGetCallNotes.Cat1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCat1Null()
            Me(Me.tableGetCallNotes.Cat1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCat2Null() As Boolean
            Return Me.IsNull(Me.tableGetCallNotes.Cat2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCat2Null()
            Me(Me.tableGetCallNotes.Cat2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkIDNull() As Boolean
            Return Me.IsNull(Me.tableGetCallNotes.LinkIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkIDNull()
            Me(Me.tableGetCallNotes.LinkIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Get_IssueGroupsRow
        Inherits Global.System.Data.DataRow
        
        Private tableGet_IssueGroups As Get_IssueGroupsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGet_IssueGroups = CType(Me.Table,Get_IssueGroupsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IssueGroupID() As Integer
            Get
                Return CType(Me(Me.tableGet_IssueGroups.IssueGroupIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGet_IssueGroups.IssueGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IssueGroupName() As String
            Get
                Return CType(Me(Me.tableGet_IssueGroups.IssueGroupNameColumn),String)
            End Get
            Set
                Me(Me.tableGet_IssueGroups.IssueGroupNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetGet_IssuesRows() As Get_IssuesRow()
            Return CType(MyBase.GetChildRows(MyBase.Table.ChildRelations("Get_IssueGroups_Get_Issues")),Get_IssuesRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Get_IssuesRow
        Inherits Global.System.Data.DataRow
        
        Private tableGet_Issues As Get_IssuesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGet_Issues = CType(Me.Table,Get_IssuesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IssueID() As Integer
            Get
                Return CType(Me(Me.tableGet_Issues.IssueIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGet_Issues.IssueIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property issueGroupID() As Integer
            Get
                Return CType(Me(Me.tableGet_Issues.issueGroupIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGet_Issues.issueGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property issueName() As String
            Get
                Return CType(Me(Me.tableGet_Issues.issueNameColumn),String)
            End Get
            Set
                Me(Me.tableGet_Issues.issueNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Get_IssueGroupsRow() As Get_IssueGroupsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Get_IssueGroups_Get_Issues")),Get_IssueGroupsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Get_IssueGroups_Get_Issues"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Get_SeveritesRow
        Inherits Global.System.Data.DataRow
        
        Private tableGet_Severites As Get_SeveritesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGet_Severites = CType(Me.Table,Get_SeveritesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Severity_ID() As Decimal
            Get
                Return CType(Me(Me.tableGet_Severites.Severity_IDColumn),Decimal)
            End Get
            Set
                Me(Me.tableGet_Severites.Severity_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Severity_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_Severites.Severity_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Severity_Name' in table 'Get_Severites' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_Severites.Severity_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ColourID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGet_Severites.ColourIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColourID' in table 'Get_Severites' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_Severites.ColourIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colour() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_Severites.ColourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Colour' in table 'Get_Severites' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_Severites.ColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Time_Length() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGet_Severites.Time_LengthColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Time_Length' in table 'Get_Severites' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_Severites.Time_LengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_Severites.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'Get_Severites' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_Severites.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSeverity_NameNull() As Boolean
            Return Me.IsNull(Me.tableGet_Severites.Severity_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSeverity_NameNull()
            Me(Me.tableGet_Severites.Severity_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColourIDNull() As Boolean
            Return Me.IsNull(Me.tableGet_Severites.ColourIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColourIDNull()
            Me(Me.tableGet_Severites.ColourIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColourNull() As Boolean
            Return Me.IsNull(Me.tableGet_Severites.ColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColourNull()
            Me(Me.tableGet_Severites.ColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTime_LengthNull() As Boolean
            Return Me.IsNull(Me.tableGet_Severites.Time_LengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTime_LengthNull()
            Me(Me.tableGet_Severites.Time_LengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableGet_Severites.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tableGet_Severites.NotesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CallgroupsRow
        Inherits Global.System.Data.DataRow
        
        Private tableCallgroups As CallgroupsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCallgroups = CType(Me.Table,CallgroupsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Group_Id() As Decimal
            Get
                Return CType(Me(Me.tableCallgroups.Group_IdColumn),Decimal)
            End Get
            Set
                Me(Me.tableCallgroups.Group_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Group_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableCallgroups.Group_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Group_Name' in table 'Callgroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCallgroups.Group_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroup_NameNull() As Boolean
            Return Me.IsNull(Me.tableCallgroups.Group_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroup_NameNull()
            Me(Me.tableCallgroups.Group_NameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CallUsersRow
        Inherits Global.System.Data.DataRow
        
        Private tableCallUsers As CallUsersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCallUsers = CType(Me.Table,CallUsersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property User_ID() As Decimal
            Get
                Return CType(Me(Me.tableCallUsers.User_IDColumn),Decimal)
            End Get
            Set
                Me(Me.tableCallUsers.User_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property User_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableCallUsers.User_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'User_Name' in table 'CallUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCallUsers.User_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableCallUsers.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'CallUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCallUsers.PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Group_ID() As Decimal
            Get
                Return CType(Me(Me.tableCallUsers.Group_IDColumn),Decimal)
            End Get
            Set
                Me(Me.tableCallUsers.Group_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Group_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableCallUsers.Group_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Group_Name' in table 'CallUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCallUsers.Group_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Default1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCallUsers.Default1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Default1' in table 'CallUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCallUsers.Default1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Default2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCallUsers.Default2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Default2' in table 'CallUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCallUsers.Default2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
