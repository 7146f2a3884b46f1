Partial Public Class jalnerelds
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BatchRcvListUploadFileRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkBatch() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBatchRcvListUploadFile.LinkBatchColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkBatch' in table 'BatchRcvListUploadFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchRcvListUploadFile.LinkBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UploadFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableBatchRcvListUploadFile.UploadFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UploadFile' in table 'BatchRcvListUploadFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchRcvListUploadFile.UploadFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatchesRow() As BatchesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BatchesBatchRcvList2")),BatchesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BatchesBatchRcvList2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkBatchNull() As Boolean
            Return Me.IsNull(Me.tableBatchRcvListUploadFile.LinkBatchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkBatchNull()
            Me(Me.tableBatchRcvListUploadFile.LinkBatchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUploadFileNull() As Boolean
            Return Me.IsNull(Me.tableBatchRcvListUploadFile.UploadFileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUploadFileNull()
            Me(Me.tableBatchRcvListUploadFile.UploadFileColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Contact_CountryRow
        Inherits Global.System.Data.DataRow
        
        Private tableContact_Country As Contact_CountryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableContact_Country = CType(Me.Table,Contact_CountryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property countrycallingcode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableContact_Country.countrycallingcodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'countrycallingcode' in table 'Contact_Country' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableContact_Country.countrycallingcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableContact_Country.ContactIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactID' in table 'Contact_Country' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContact_Country.ContactIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactFName() As String
            Get
                Try 
                    Return CType(Me(Me.tableContact_Country.ContactFNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactFName' in table 'Contact_Country' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContact_Country.ContactFNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactMiddleName() As String
            Get
                Try 
                    Return CType(Me(Me.tableContact_Country.ContactMiddleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactMiddleName' in table 'Contact_Country' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableContact_Country.ContactMiddleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactLName() As String
            Get
                Try 
                    Return CType(Me(Me.tableContact_Country.ContactLNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactLName' in table 'Contact_Country' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContact_Country.ContactLNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactBirthday() As String
            Get
                Try 
                    Return CType(Me(Me.tableContact_Country.ContactBirthdayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactBirthday' in table 'Contact_Country' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContact_Country.ContactBirthdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableContact_Country.ContactTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactTitle' in table 'Contact_Country' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContact_Country.ContactTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactNickName() As String
            Get
                Try 
                    Return CType(Me(Me.tableContact_Country.ContactNickNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactNickName' in table 'Contact_Country' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContact_Country.ContactNickNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactCompany() As String
            Get
                Try 
                    Return CType(Me(Me.tableContact_Country.ContactCompanyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactCompany' in table 'Contact_Country' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContact_Country.ContactCompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CantactDepartment() As String
            Get
                Try 
                    Return CType(Me(Me.tableContact_Country.CantactDepartmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CantactDepartment' in table 'Contact_Country' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContact_Country.CantactDepartmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactJobTitle() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableContact_Country.ContactJobTitleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactJobTitle' in table 'Contact_Country' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContact_Country.ContactJobTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableContact_Country.ContactPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactPhone' in table 'Contact_Country' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContact_Country.ContactPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableContact_Country.ContactMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactMobile' in table 'Contact_Country' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContact_Country.ContactMobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableContact_Country.ContactFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactFax' in table 'Contact_Country' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContact_Country.ContactFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableContact_Country.ContactEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactEmail' in table 'Contact_Country' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContact_Country.ContactEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactArea() As String
            Get
                Try 
                    Return CType(Me(Me.tableContact_Country.ContactAreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactArea' in table 'Contact_Country' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContact_Country.ContactAreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableContact_Country.ContactCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactCity' in table 'Contact_Country' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContact_Country.ContactCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactPOBox() As String
            Get
                Try 
                    Return CType(Me(Me.tableContact_Country.ContactPOBoxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactPOBox' in table 'Contact_Country' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContact_Country.ContactPOBoxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkCountry() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableContact_Country.LinkCountryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkCountry' in table 'Contact_Country' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContact_Country.LinkCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkUser() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableContact_Country.LinkUserColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkUser' in table 'Contact_Country' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContact_Country.LinkUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkOperator() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableContact_Country.LinkOperatorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkOperator' in table 'Contact_Country' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContact_Country.LinkOperatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsCreator() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableContact_Country.IsCreatorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsCreator' in table 'Contact_Country' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContact_Country.IsCreatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscountrycallingcodeNull() As Boolean
            Return Me.IsNull(Me.tableContact_Country.countrycallingcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcountrycallingcodeNull()
            Me(Me.tableContact_Country.countrycallingcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactIDNull() As Boolean
            Return Me.IsNull(Me.tableContact_Country.ContactIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactIDNull()
            Me(Me.tableContact_Country.ContactIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactFNameNull() As Boolean
            Return Me.IsNull(Me.tableContact_Country.ContactFNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactFNameNull()
            Me(Me.tableContact_Country.ContactFNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactMiddleNameNull() As Boolean
            Return Me.IsNull(Me.tableContact_Country.ContactMiddleNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactMiddleNameNull()
            Me(Me.tableContact_Country.ContactMiddleNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactLNameNull() As Boolean
            Return Me.IsNull(Me.tableContact_Country.ContactLNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactLNameNull()
            Me(Me.tableContact_Country.ContactLNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactBirthdayNull() As Boolean
            Return Me.IsNull(Me.tableContact_Country.ContactBirthdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactBirthdayNull()
            Me(Me.tableContact_Country.ContactBirthdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactTitleNull() As Boolean
            Return Me.IsNull(Me.tableContact_Country.ContactTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactTitleNull()
            Me(Me.tableContact_Country.ContactTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactNickNameNull() As Boolean
            Return Me.IsNull(Me.tableContact_Country.ContactNickNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactNickNameNull()
            Me(Me.tableContact_Country.ContactNickNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactCompanyNull() As Boolean
            Return Me.IsNull(Me.tableContact_Country.ContactCompanyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactCompanyNull()
            Me(Me.tableContact_Country.ContactCompanyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCantactDepartmentNull() As Boolean
            Return Me.IsNull(Me.tableContact_Country.CantactDepartmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCantactDepartmentNull()
            Me(Me.tableContact_Country.CantactDepartmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactJobTitleNull() As Boolean
            Return Me.IsNull(Me.tableContact_Country.ContactJobTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactJobTitleNull()
            Me(Me.tableContact_Country.ContactJobTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tableContact_Country.ContactPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactPhoneNull()
            Me(Me.tableContact_Country.ContactPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactMobileNull() As Boolean
            Return Me.IsNull(Me.tableContact_Country.ContactMobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactMobileNull()
            Me(Me.tableContact_Country.ContactMobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactFaxNull() As Boolean
            Return Me.IsNull(Me.tableContact_Country.ContactFaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactFaxNull()
            Me(Me.tableContact_Country.ContactFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactEmailNull() As Boolean
            Return Me.IsNull(Me.tableContact_Country.ContactEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactEmailNull()
            Me(Me.tableContact_Country.ContactEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactAreaNull() As Boolean
            Return Me.IsNull(Me.tableContact_Country.ContactAreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactAreaNull()
            Me(Me.tableContact_Country.ContactAreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactCityNull() As Boolean
            Return Me.IsNull(Me.tableContact_Country.ContactCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactCityNull()
            Me(Me.tableContact_Country.ContactCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactPOBoxNull() As Boolean
            Return Me.IsNull(Me.tableContact_Country.ContactPOBoxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactPOBoxNull()
            Me(Me.tableContact_Country.ContactPOBoxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkCountryNull() As Boolean
            Return Me.IsNull(Me.tableContact_Country.LinkCountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkCountryNull()
            Me(Me.tableContact_Country.LinkCountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkUserNull() As Boolean
            Return Me.IsNull(Me.tableContact_Country.LinkUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkUserNull()
            Me(Me.tableContact_Country.LinkUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkOperatorNull() As Boolean
            Return Me.IsNull(Me.tableContact_Country.LinkOperatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkOperatorNull()
            Me(Me.tableContact_Country.LinkOperatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsCreatorNull() As Boolean
            Return Me.IsNull(Me.tableContact_Country.IsCreatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsCreatorNull()
            Me(Me.tableContact_Country.IsCreatorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ServerContactGroupSyncRow
        Inherits Global.System.Data.DataRow
        
        Private tableServerContactGroupSync As ServerContactGroupSyncDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableServerContactGroupSync = CType(Me.Table,ServerContactGroupSyncDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ServerContactGroupID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableServerContactGroupSync.ServerContactGroupIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServerContactGroupID' in table 'ServerContactGroupSync'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServerContactGroupSync.ServerContactGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactGroupName() As String
            Get
                Try 
                    Return CType(Me(Me.tableServerContactGroupSync.ContactGroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactGroupName' in table 'ServerContactGroupSync' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServerContactGroupSync.ContactGroupNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactGroupDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableServerContactGroupSync.ContactGroupDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactGroupDescription' in table 'ServerContactGroupSync'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServerContactGroupSync.ContactGroupDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsServerContactGroupIDNull() As Boolean
            Return Me.IsNull(Me.tableServerContactGroupSync.ServerContactGroupIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetServerContactGroupIDNull()
            Me(Me.tableServerContactGroupSync.ServerContactGroupIDColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
