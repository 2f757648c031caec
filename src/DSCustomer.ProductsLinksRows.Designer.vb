Option Strict Off
Option Explicit On

Partial Public Class DSCustomer
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Get_calls_by_CustIDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCallGroupIDNull()
            Me(Me.tableGet_calls_by_CustID.CallGroupIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCallTimeNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.CallTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCallTimeNull()
            Me(Me.tableGet_calls_by_CustID.CallTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsWorkTimeNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.WorkTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetWorkTimeNull()
            Me(Me.tableGet_calls_by_CustID.WorkTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTotalTimeNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.TotalTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTotalTimeNull()
            Me(Me.tableGet_calls_by_CustID.TotalTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCat1IDNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.Cat1IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCat1IDNull()
            Me(Me.tableGet_calls_by_CustID.Cat1IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCat2IDNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.Cat2IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCat2IDNull()
            Me(Me.tableGet_calls_by_CustID.Cat2IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCustom1Null() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.Custom1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCustom1Null()
            Me(Me.tableGet_calls_by_CustID.Custom1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCustom2Null() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.Custom2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCustom2Null()
            Me(Me.tableGet_calls_by_CustID.Custom2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCustom3Null() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.Custom3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCustom3Null()
            Me(Me.tableGet_calls_by_CustID.Custom3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCustom4Null() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.Custom4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCustom4Null()
            Me(Me.tableGet_calls_by_CustID.Custom4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCustom5Null() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.Custom5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCustom5Null()
            Me(Me.tableGet_calls_by_CustID.Custom5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCustom6Null() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.Custom6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCustom6Null()
            Me(Me.tableGet_calls_by_CustID.Custom6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIssueGroupIDNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.IssueGroupIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIssueGroupIDNull()
            Me(Me.tableGet_calls_by_CustID.IssueGroupIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIssueIDNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.IssueIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIssueIDNull()
            Me(Me.tableGet_calls_by_CustID.IssueIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSLAHoursNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.SLAHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSLAHoursNull()
            Me(Me.tableGet_calls_by_CustID.SLAHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPaddedCallIDNull() As Boolean
            Return Me.IsNull(Me.tableGet_calls_by_CustID.PaddedCallIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPaddedCallIDNull()
            Me(Me.tableGet_calls_by_CustID.PaddedCallIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class Get_Products_by_CustIDRow
        Inherits Global.System.Data.DataRow
        
        Private tableGet_Products_by_CustID As Get_Products_by_CustIDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGet_Products_by_CustID = CType(Me.Table,Get_Products_by_CustIDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProductID() As Integer
            Get
                Return CType(Me(Me.tableGet_Products_by_CustID.ProductIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGet_Products_by_CustID.ProductIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CustID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGet_Products_by_CustID.CustIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustID' in table 'Get_Products_by_CustID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_Products_by_CustID.CustIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_Products_by_CustID.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'Get_Products_by_CustID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_Products_by_CustID.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProdDetailName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_Products_by_CustID.ProdDetailNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdDetailName' in table 'Get_Products_by_CustID' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_Products_by_CustID.ProdDetailNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProdGroupName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_Products_by_CustID.ProdGroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdGroupName' in table 'Get_Products_by_CustID' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_Products_by_CustID.ProdGroupNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProdGroupID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGet_Products_by_CustID.ProdGroupIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdGroupID' in table 'Get_Products_by_CustID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_Products_by_CustID.ProdGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCustIDNull() As Boolean
            Return Me.IsNull(Me.tableGet_Products_by_CustID.CustIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCustIDNull()
            Me(Me.tableGet_Products_by_CustID.CustIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableGet_Products_by_CustID.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNotesNull()
            Me(Me.tableGet_Products_by_CustID.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsProdDetailNameNull() As Boolean
            Return Me.IsNull(Me.tableGet_Products_by_CustID.ProdDetailNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetProdDetailNameNull()
            Me(Me.tableGet_Products_by_CustID.ProdDetailNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsProdGroupNameNull() As Boolean
            Return Me.IsNull(Me.tableGet_Products_by_CustID.ProdGroupNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetProdGroupNameNull()
            Me(Me.tableGet_Products_by_CustID.ProdGroupNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsProdGroupIDNull() As Boolean
            Return Me.IsNull(Me.tableGet_Products_by_CustID.ProdGroupIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetProdGroupIDNull()
            Me(Me.tableGet_Products_by_CustID.ProdGroupIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class Get_Products_by_CustId_ProdGroupRow
        Inherits Global.System.Data.DataRow
        
        Private tableGet_Products_by_CustId_ProdGroup As Get_Products_by_CustId_ProdGroupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGet_Products_by_CustId_ProdGroup = CType(Me.Table,Get_Products_by_CustId_ProdGroupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProductID() As Integer
            Get
                Return CType(Me(Me.tableGet_Products_by_CustId_ProdGroup.ProductIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGet_Products_by_CustId_ProdGroup.ProductIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CustID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGet_Products_by_CustId_ProdGroup.CustIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustID' in table 'Get_Products_by_CustId_ProdGroup' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_Products_by_CustId_ProdGroup.CustIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProdDetailName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_Products_by_CustId_ProdGroup.ProdDetailNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdDetailName' in table 'Get_Products_by_CustId_ProdGroup"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_Products_by_CustId_ProdGroup.ProdDetailNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProdGroupName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_Products_by_CustId_ProdGroup.ProdGroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdGroupName' in table 'Get_Products_by_CustId_ProdGroup'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_Products_by_CustId_ProdGroup.ProdGroupNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_Products_by_CustId_ProdGroup.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'Get_Products_by_CustId_ProdGroup' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_Products_by_CustId_ProdGroup.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProdGroupID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGet_Products_by_CustId_ProdGroup.ProdGroupIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdGroupID' in table 'Get_Products_by_CustId_ProdGroup' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_Products_by_CustId_ProdGroup.ProdGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CustProdID() As Integer
            Get
                Return CType(Me(Me.tableGet_Products_by_CustId_ProdGroup.CustProdIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGet_Products_by_CustId_ProdGroup.CustProdIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCustIDNull() As Boolean
            Return Me.IsNull(Me.tableGet_Products_by_CustId_ProdGroup.CustIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCustIDNull()
            Me(Me.tableGet_Products_by_CustId_ProdGroup.CustIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsProdDetailNameNull() As Boolean
            Return Me.IsNull(Me.tableGet_Products_by_CustId_ProdGroup.ProdDetailNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetProdDetailNameNull()
            Me(Me.tableGet_Products_by_CustId_ProdGroup.ProdDetailNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsProdGroupNameNull() As Boolean
            Return Me.IsNull(Me.tableGet_Products_by_CustId_ProdGroup.ProdGroupNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetProdGroupNameNull()
            Me(Me.tableGet_Products_by_CustId_ProdGroup.ProdGroupNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableGet_Products_by_CustId_ProdGroup.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNotesNull()
            Me(Me.tableGet_Products_by_CustId_ProdGroup.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsProdGroupIDNull() As Boolean
            Return Me.IsNull(Me.tableGet_Products_by_CustId_ProdGroup.ProdGroupIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetProdGroupIDNull()
            Me(Me.tableGet_Products_by_CustId_ProdGroup.ProdGroupIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class Get_CustProductsRow
        Inherits Global.System.Data.DataRow
        
        Private tableGet_CustProducts As Get_CustProductsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGet_CustProducts = CType(Me.Table,Get_CustProductsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProductID() As Integer
            Get
                Return CType(Me(Me.tableGet_CustProducts.ProductIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGet_CustProducts.ProductIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CustID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGet_CustProducts.CustIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustID' in table 'Get_CustProducts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_CustProducts.CustIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableGet_CustProducts.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'Get_CustProducts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGet_CustProducts.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CustProdID() As Integer
            Get
                Return CType(Me(Me.tableGet_CustProducts.CustProdIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGet_CustProducts.CustProdIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCustIDNull() As Boolean
            Return Me.IsNull(Me.tableGet_CustProducts.CustIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCustIDNull()
            Me(Me.tableGet_CustProducts.CustIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableGet_CustProducts.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNotesNull()
            Me(Me.tableGet_CustProducts.NotesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class LinksRow
        Inherits Global.System.Data.DataRow
        
        Private tableLinks As LinksDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLinks = CType(Me.Table,LinksDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LinkID() As Integer
            Get
                Return CType(Me(Me.tableLinks.LinkIDColumn),Integer)
            End Get
            Set
                Me(Me.tableLinks.LinkIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property KBID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLinks.KBIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KBID' in table 'Links' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinks.KBIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableLinks.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'Links' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinks.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLinks.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'Links' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinks.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableLinks.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'Links' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinks.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCustIDNull() As Boolean
            Return Me.IsNull(Me.tableLinks.CustIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCustIDNull()
            Me(Me.tableLinks.CustIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCallIDNull() As Boolean
            Return Me.IsNull(Me.tableLinks.CallIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCallIDNull()
            Me(Me.tableLinks.CallIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsKBIDNull() As Boolean
            Return Me.IsNull(Me.tableLinks.KBIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetKBIDNull()
            Me(Me.tableLinks.KBIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tableLinks.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTypeNull()
            Me(Me.tableLinks.TypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
