Partial Public Class jalnerelds
    Inherits Global.System.Data.DataSet
    
    Partial Public Class contactwithcountryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcountryNull()
            Me(Me.tablecontactwithcountry.idcountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscoutrynameNull() As Boolean
            Return Me.IsNull(Me.tablecontactwithcountry.coutrynameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcoutrynameNull()
            Me(Me.tablecontactwithcountry.coutrynameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscountrycallingcodeNull() As Boolean
            Return Me.IsNull(Me.tablecontactwithcountry.countrycallingcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcountrycallingcodeNull()
            Me(Me.tablecontactwithcountry.countrycallingcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetcontactgroupRows() As contactgroupRow()
            If (Me.Table.ChildRelations("contacttablecontactgroup1") Is Nothing) Then
                Return New contactgroupRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("contacttablecontactgroup1")),contactgroupRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MIRERA_ContactsRow
        Inherits Global.System.Data.DataRow
        
        Private tableMIRERA_Contacts As MIRERA_ContactsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMIRERA_Contacts = CType(Me.Table,MIRERA_ContactsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactID() As Integer
            Get
                Return CType(Me(Me.tableMIRERA_Contacts.ContactIDColumn),Integer)
            End Get
            Set
                Me(Me.tableMIRERA_Contacts.ContactIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactFName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_Contacts.ContactFNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactFName' in table 'MIRERA_Contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_Contacts.ContactFNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactMiddleName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_Contacts.ContactMiddleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactMiddleName' in table 'MIRERA_Contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_Contacts.ContactMiddleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactLName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_Contacts.ContactLNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactLName' in table 'MIRERA_Contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_Contacts.ContactLNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_Contacts.ContactTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactTitle' in table 'MIRERA_Contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_Contacts.ContactTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactNickName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_Contacts.ContactNickNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactNickName' in table 'MIRERA_Contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_Contacts.ContactNickNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactCompany() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_Contacts.ContactCompanyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactCompany' in table 'MIRERA_Contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_Contacts.ContactCompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CantactDepartment() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_Contacts.CantactDepartmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CantactDepartment' in table 'MIRERA_Contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_Contacts.CantactDepartmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactJobTitle() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_Contacts.ContactJobTitleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactJobTitle' in table 'MIRERA_Contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_Contacts.ContactJobTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_Contacts.ContactPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactPhone' in table 'MIRERA_Contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_Contacts.ContactPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_Contacts.ContactMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactMobile' in table 'MIRERA_Contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_Contacts.ContactMobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_Contacts.ContactFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactFax' in table 'MIRERA_Contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_Contacts.ContactFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_Contacts.ContactEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactEmail' in table 'MIRERA_Contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_Contacts.ContactEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactArea() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_Contacts.ContactAreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactArea' in table 'MIRERA_Contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_Contacts.ContactAreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_Contacts.ContactCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactCity' in table 'MIRERA_Contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_Contacts.ContactCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactPOBox() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_Contacts.ContactPOBoxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactPOBox' in table 'MIRERA_Contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_Contacts.ContactPOBoxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkCountry() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_Contacts.LinkCountryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkCountry' in table 'MIRERA_Contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_Contacts.LinkCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkUser() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_Contacts.LinkUserColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkUser' in table 'MIRERA_Contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_Contacts.LinkUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkOperator() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_Contacts.LinkOperatorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkOperator' in table 'MIRERA_Contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_Contacts.LinkOperatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsCreator() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_Contacts.IsCreatorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsCreator' in table 'MIRERA_Contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_Contacts.IsCreatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactBirthday() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_Contacts.ContactBirthdayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactBirthday' in table 'MIRERA_Contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_Contacts.ContactBirthdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactFNameNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_Contacts.ContactFNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactFNameNull()
            Me(Me.tableMIRERA_Contacts.ContactFNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactMiddleNameNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_Contacts.ContactMiddleNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactMiddleNameNull()
            Me(Me.tableMIRERA_Contacts.ContactMiddleNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactLNameNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_Contacts.ContactLNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactLNameNull()
            Me(Me.tableMIRERA_Contacts.ContactLNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactTitleNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_Contacts.ContactTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactTitleNull()
            Me(Me.tableMIRERA_Contacts.ContactTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactNickNameNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_Contacts.ContactNickNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactNickNameNull()
            Me(Me.tableMIRERA_Contacts.ContactNickNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactCompanyNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_Contacts.ContactCompanyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactCompanyNull()
            Me(Me.tableMIRERA_Contacts.ContactCompanyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCantactDepartmentNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_Contacts.CantactDepartmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCantactDepartmentNull()
            Me(Me.tableMIRERA_Contacts.CantactDepartmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactJobTitleNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_Contacts.ContactJobTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactJobTitleNull()
            Me(Me.tableMIRERA_Contacts.ContactJobTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_Contacts.ContactPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactPhoneNull()
            Me(Me.tableMIRERA_Contacts.ContactPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactMobileNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_Contacts.ContactMobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactMobileNull()
            Me(Me.tableMIRERA_Contacts.ContactMobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactFaxNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_Contacts.ContactFaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactFaxNull()
            Me(Me.tableMIRERA_Contacts.ContactFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactEmailNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_Contacts.ContactEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactEmailNull()
            Me(Me.tableMIRERA_Contacts.ContactEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactAreaNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_Contacts.ContactAreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactAreaNull()
            Me(Me.tableMIRERA_Contacts.ContactAreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactCityNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_Contacts.ContactCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactCityNull()
            Me(Me.tableMIRERA_Contacts.ContactCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactPOBoxNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_Contacts.ContactPOBoxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactPOBoxNull()
            Me(Me.tableMIRERA_Contacts.ContactPOBoxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkCountryNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_Contacts.LinkCountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkCountryNull()
            Me(Me.tableMIRERA_Contacts.LinkCountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkUserNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_Contacts.LinkUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkUserNull()
            Me(Me.tableMIRERA_Contacts.LinkUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkOperatorNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_Contacts.LinkOperatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkOperatorNull()
            Me(Me.tableMIRERA_Contacts.LinkOperatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsCreatorNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_Contacts.IsCreatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsCreatorNull()
            Me(Me.tableMIRERA_Contacts.IsCreatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactBirthdayNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_Contacts.ContactBirthdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactBirthdayNull()
            Me(Me.tableMIRERA_Contacts.ContactBirthdayColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BatchesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBatches = CType(Me.Table,BatchesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatchID() As Integer
            Get
                Return CType(Me(Me.tableBatches.BatchIDColumn),Integer)
            End Get
            Set
                Me(Me.tableBatches.BatchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkMessage() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBatches.LinkMessageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkMessage' in table 'Batches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatches.LinkMessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatchStatus() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBatches.BatchStatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchStatus' in table 'Batches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatches.BatchStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBatches.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'Batches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatches.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SendDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBatches.SendDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SendDate' in table 'Batches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatches.SendDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SenderID() As String
            Get
                Try 
                    Return CType(Me(Me.tableBatches.SenderIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SenderID' in table 'Batches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatches.SenderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatchType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBatches.BatchTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchType' in table 'Batches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatches.BatchTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReceiverCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBatches.ReceiverCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReceiverCount' in table 'Batches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatches.ReceiverCountColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
