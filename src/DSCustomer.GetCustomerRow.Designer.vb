Partial Public Class DSCustomer
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetCustomerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Custom5() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomer.Custom5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Custom5' in table 'GetCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomer.Custom5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaddedCustID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomer.PaddedCustIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaddedCustID' in table 'GetCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomer.PaddedCustIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomer.GroupIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupID' in table 'GetCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomer.GroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Custom6() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomer.Custom6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Custom6' in table 'GetCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomer.Custom6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Custom7() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomer.Custom7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Custom7' in table 'GetCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomer.Custom7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Custom8() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomer.Custom8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Custom8' in table 'GetCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomer.Custom8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Custom9() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomer.Custom9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Custom9' in table 'GetCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomer.Custom9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Custom10() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomer.Custom10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Custom10' in table 'GetCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomer.Custom10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Custom11() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomer.Custom11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Custom11' in table 'GetCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomer.Custom11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Custom12() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomer.Custom12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Custom12' in table 'GetCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomer.Custom12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Custom13() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomer.Custom13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Custom13' in table 'GetCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomer.Custom13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Custom14() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomer.Custom14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Custom14' in table 'GetCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomer.Custom14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Custom15() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomer.Custom15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Custom15' in table 'GetCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomer.Custom15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Custom16() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomer.Custom16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Custom16' in table 'GetCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomer.Custom16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Custom17() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomer.Custom17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Custom17' in table 'GetCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomer.Custom17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Custom18() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomer.Custom18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Custom18' in table 'GetCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomer.Custom18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Custom19() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomer.Custom19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Custom19' in table 'GetCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomer.Custom19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Custom20() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomer.Custom20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Custom20' in table 'GetCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomer.Custom20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomer.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'GetCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomer.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustID1() As Integer
            Get
                Return CType(Me(Me.tableGetCustomer.CustID1Column),Integer)
            End Get
            Set
                Me(Me.tableGetCustomer.CustID1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Manager() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomer.ManagerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Manager' in table 'GetCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomer.ManagerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomer.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'GetCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomer.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Web() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomer.WebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Web' in table 'GetCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomer.WebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeleteMarked() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomer.DeleteMarkedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeleteMarked' in table 'GetCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomer.DeleteMarkedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.CustomerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNameNull()
            Me(Me.tableGetCustomer.CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhoneNull()
            Me(Me.tableGetCustomer.PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMobileNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.MobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMobileNull()
            Me(Me.tableGetCustomer.MobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableGetCustomer.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.Address1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1Null()
            Me(Me.tableGetCustomer.Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.Address2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2Null()
            Me(Me.tableGetCustomer.Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress3Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.Address3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress3Null()
            Me(Me.tableGetCustomer.Address3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress4Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.Address4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress4Null()
            Me(Me.tableGetCustomer.Address4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress5Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.Address5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress5Null()
            Me(Me.tableGetCustomer.Address5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom1Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.Custom1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom1Null()
            Me(Me.tableGetCustomer.Custom1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom2Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.Custom2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom2Null()
            Me(Me.tableGetCustomer.Custom2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom3Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.Custom3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom3Null()
            Me(Me.tableGetCustomer.Custom3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom4Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.Custom4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom4Null()
            Me(Me.tableGetCustomer.Custom4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSLA_IDNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.SLA_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSLA_IDNull()
            Me(Me.tableGetCustomer.SLA_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom5Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.Custom5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom5Null()
            Me(Me.tableGetCustomer.Custom5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaddedCustIDNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.PaddedCustIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaddedCustIDNull()
            Me(Me.tableGetCustomer.PaddedCustIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupIDNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.GroupIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupIDNull()
            Me(Me.tableGetCustomer.GroupIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom6Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.Custom6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom6Null()
            Me(Me.tableGetCustomer.Custom6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom7Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.Custom7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom7Null()
            Me(Me.tableGetCustomer.Custom7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom8Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.Custom8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom8Null()
            Me(Me.tableGetCustomer.Custom8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom9Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.Custom9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom9Null()
            Me(Me.tableGetCustomer.Custom9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom10Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.Custom10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom10Null()
            Me(Me.tableGetCustomer.Custom10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom11Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.Custom11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom11Null()
            Me(Me.tableGetCustomer.Custom11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom12Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.Custom12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom12Null()
            Me(Me.tableGetCustomer.Custom12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom13Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.Custom13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom13Null()
            Me(Me.tableGetCustomer.Custom13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom14Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.Custom14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom14Null()
            Me(Me.tableGetCustomer.Custom14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom15Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.Custom15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom15Null()
            Me(Me.tableGetCustomer.Custom15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom16Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.Custom16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom16Null()
            Me(Me.tableGetCustomer.Custom16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom17Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.Custom17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom17Null()
            Me(Me.tableGetCustomer.Custom17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom18Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.Custom18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom18Null()
            Me(Me.tableGetCustomer.Custom18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom19Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.Custom19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom19Null()
            Me(Me.tableGetCustomer.Custom19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustom20Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.Custom20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustom20Null()
            Me(Me.tableGetCustomer.Custom20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tableGetCustomer.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsManagerNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.ManagerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetManagerNull()
            Me(Me.tableGetCustomer.ManagerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableGetCustomer.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWebNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.WebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWebNull()
            Me(Me.tableGetCustomer.WebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeleteMarkedNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomer.DeleteMarkedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeleteMarkedNull()
            Me(Me.tableGetCustomer.DeleteMarkedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CustGroupsRow
        Inherits Global.System.Data.DataRow
        
        Private tableCustGroups As CustGroupsDataTable
        
    End Class
    
End Class
