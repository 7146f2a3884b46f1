Partial Public Class jalnerelds
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ServerContactGroupSyncRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactGroupNameNull() As Boolean
            Return Me.IsNull(Me.tableServerContactGroupSync.ContactGroupNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactGroupNameNull()
            Me(Me.tableServerContactGroupSync.ContactGroupNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactGroupDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableServerContactGroupSync.ContactGroupDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactGroupDescriptionNull()
            Me(Me.tableServerContactGroupSync.ContactGroupDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ServerContactGroupContactSyncRow
        Inherits Global.System.Data.DataRow
        
        Private tableServerContactGroupContactSync As ServerContactGroupContactSyncDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableServerContactGroupContactSync = CType(Me.Table,ServerContactGroupContactSyncDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactGroupContactID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableServerContactGroupContactSync.ContactGroupContactIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactGroupContactID' in table 'ServerContactGroupContactS"& _ 
                            "ync' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServerContactGroupContactSync.ContactGroupContactIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkContactGroup() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableServerContactGroupContactSync.LinkContactGroupColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkContactGroup' in table 'ServerContactGroupContactSync' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServerContactGroupContactSync.LinkContactGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkContact() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableServerContactGroupContactSync.LinkContactColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkContact' in table 'ServerContactGroupContactSync' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableServerContactGroupContactSync.LinkContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactGroupContactIDNull() As Boolean
            Return Me.IsNull(Me.tableServerContactGroupContactSync.ContactGroupContactIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactGroupContactIDNull()
            Me(Me.tableServerContactGroupContactSync.ContactGroupContactIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkContactGroupNull() As Boolean
            Return Me.IsNull(Me.tableServerContactGroupContactSync.LinkContactGroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkContactGroupNull()
            Me(Me.tableServerContactGroupContactSync.LinkContactGroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkContactNull() As Boolean
            Return Me.IsNull(Me.tableServerContactGroupContactSync.LinkContactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkContactNull()
            Me(Me.tableServerContactGroupContactSync.LinkContactColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ServerContactSyncRow
        Inherits Global.System.Data.DataRow
        
        Private tableServerContactSync As ServerContactSyncDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableServerContactSync = CType(Me.Table,ServerContactSyncDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Servercontactid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableServerContactSync.ServercontactidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Servercontactid' in table 'ServerContactSync' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServerContactSync.ServercontactidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactFname() As String
            Get
                Try 
                    Return CType(Me(Me.tableServerContactSync.ContactFnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactFname' in table 'ServerContactSync' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServerContactSync.ContactFnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactMiddleName() As String
            Get
                Try 
                    Return CType(Me(Me.tableServerContactSync.ContactMiddleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactMiddleName' in table 'ServerContactSync' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServerContactSync.ContactMiddleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactLName() As String
            Get
                Try 
                    Return CType(Me(Me.tableServerContactSync.ContactLNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactLName' in table 'ServerContactSync' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServerContactSync.ContactLNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactBirthday() As String
            Get
                Try 
                    Return CType(Me(Me.tableServerContactSync.ContactBirthdayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactBirthday' in table 'ServerContactSync' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServerContactSync.ContactBirthdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableServerContactSync.ContactTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactTitle' in table 'ServerContactSync' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServerContactSync.ContactTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactNickName() As String
            Get
                Try 
                    Return CType(Me(Me.tableServerContactSync.ContactNickNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactNickName' in table 'ServerContactSync' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServerContactSync.ContactNickNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactCompany() As String
            Get
                Try 
                    Return CType(Me(Me.tableServerContactSync.ContactCompanyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactCompany' in table 'ServerContactSync' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServerContactSync.ContactCompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CantactDepartment() As String
            Get
                Try 
                    Return CType(Me(Me.tableServerContactSync.CantactDepartmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CantactDepartment' in table 'ServerContactSync' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServerContactSync.CantactDepartmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactJobTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableServerContactSync.ContactJobTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactJobTitle' in table 'ServerContactSync' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServerContactSync.ContactJobTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableServerContactSync.ContactPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactPhone' in table 'ServerContactSync' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServerContactSync.ContactPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableServerContactSync.ContactMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactMobile' in table 'ServerContactSync' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServerContactSync.ContactMobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableServerContactSync.ContactFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactFax' in table 'ServerContactSync' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServerContactSync.ContactFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableServerContactSync.ContactEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactEmail' in table 'ServerContactSync' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServerContactSync.ContactEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactArea() As String
            Get
                Try 
                    Return CType(Me(Me.tableServerContactSync.ContactAreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactArea' in table 'ServerContactSync' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServerContactSync.ContactAreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableServerContactSync.ContactCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactCity' in table 'ServerContactSync' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServerContactSync.ContactCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactPOBox() As String
            Get
                Try 
                    Return CType(Me(Me.tableServerContactSync.ContactPOBoxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactPOBox' in table 'ServerContactSync' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServerContactSync.ContactPOBoxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Linkcountry() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableServerContactSync.LinkcountryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linkcountry' in table 'ServerContactSync' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServerContactSync.LinkcountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryCallingCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableServerContactSync.CountryCallingCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryCallingCode' in table 'ServerContactSync' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServerContactSync.CountryCallingCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsServercontactidNull() As Boolean
            Return Me.IsNull(Me.tableServerContactSync.ServercontactidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetServercontactidNull()
            Me(Me.tableServerContactSync.ServercontactidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactFnameNull() As Boolean
            Return Me.IsNull(Me.tableServerContactSync.ContactFnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactFnameNull()
            Me(Me.tableServerContactSync.ContactFnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactMiddleNameNull() As Boolean
            Return Me.IsNull(Me.tableServerContactSync.ContactMiddleNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactMiddleNameNull()
            Me(Me.tableServerContactSync.ContactMiddleNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactLNameNull() As Boolean
            Return Me.IsNull(Me.tableServerContactSync.ContactLNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactLNameNull()
            Me(Me.tableServerContactSync.ContactLNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactBirthdayNull() As Boolean
            Return Me.IsNull(Me.tableServerContactSync.ContactBirthdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactBirthdayNull()
            Me(Me.tableServerContactSync.ContactBirthdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactTitleNull() As Boolean
            Return Me.IsNull(Me.tableServerContactSync.ContactTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactTitleNull()
            Me(Me.tableServerContactSync.ContactTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactNickNameNull() As Boolean
            Return Me.IsNull(Me.tableServerContactSync.ContactNickNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactNickNameNull()
            Me(Me.tableServerContactSync.ContactNickNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactCompanyNull() As Boolean
            Return Me.IsNull(Me.tableServerContactSync.ContactCompanyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactCompanyNull()
            Me(Me.tableServerContactSync.ContactCompanyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCantactDepartmentNull() As Boolean
            Return Me.IsNull(Me.tableServerContactSync.CantactDepartmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCantactDepartmentNull()
            Me(Me.tableServerContactSync.CantactDepartmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactJobTitleNull() As Boolean
            Return Me.IsNull(Me.tableServerContactSync.ContactJobTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactJobTitleNull()
            Me(Me.tableServerContactSync.ContactJobTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tableServerContactSync.ContactPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactPhoneNull()
            Me(Me.tableServerContactSync.ContactPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactMobileNull() As Boolean
            Return Me.IsNull(Me.tableServerContactSync.ContactMobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactMobileNull()
            Me(Me.tableServerContactSync.ContactMobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactFaxNull() As Boolean
            Return Me.IsNull(Me.tableServerContactSync.ContactFaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactFaxNull()
            Me(Me.tableServerContactSync.ContactFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactEmailNull() As Boolean
            Return Me.IsNull(Me.tableServerContactSync.ContactEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactEmailNull()
            Me(Me.tableServerContactSync.ContactEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactAreaNull() As Boolean
            Return Me.IsNull(Me.tableServerContactSync.ContactAreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactAreaNull()
            Me(Me.tableServerContactSync.ContactAreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactCityNull() As Boolean
            Return Me.IsNull(Me.tableServerContactSync.ContactCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactCityNull()
            Me(Me.tableServerContactSync.ContactCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactPOBoxNull() As Boolean
            Return Me.IsNull(Me.tableServerContactSync.ContactPOBoxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactPOBoxNull()
            Me(Me.tableServerContactSync.ContactPOBoxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkcountryNull() As Boolean
            Return Me.IsNull(Me.tableServerContactSync.LinkcountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkcountryNull()
            Me(Me.tableServerContactSync.LinkcountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountryCallingCodeNull() As Boolean
            Return Me.IsNull(Me.tableServerContactSync.CountryCallingCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountryCallingCodeNull()
            Me(Me.tableServerContactSync.CountryCallingCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class contactgroup1Row
        Inherits Global.System.Data.DataRow
        
        Private tablecontactgroup1 As contactgroup1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecontactgroup1 = CType(Me.Table,contactgroup1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcontactgroup() As Integer
            Get
                Return CType(Me(Me.tablecontactgroup1.idcontactgroupColumn),Integer)
            End Get
            Set
                Me(Me.tablecontactgroup1.idcontactgroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property linkidcontact() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecontactgroup1.linkidcontactColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'linkidcontact' in table 'contactgroup1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactgroup1.linkidcontactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property linkidgroup() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecontactgroup1.linkidgroupColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'linkidgroup' in table 'contactgroup1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactgroup1.linkidgroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property serverContactGroupId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecontactgroup1.serverContactGroupIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'serverContactGroupId' in table 'contactgroup1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactgroup1.serverContactGroupIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ServerContactId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecontactgroup1.ServerContactIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServerContactId' in table 'contactgroup1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactgroup1.ServerContactIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
