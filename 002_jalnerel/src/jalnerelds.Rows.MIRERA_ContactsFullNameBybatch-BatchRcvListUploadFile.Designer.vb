Option Strict Off
Option Explicit On

Partial Public Class jalnerelds
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MIRERA_ContactsFullNameBybatchRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactTitle' in table 'MIRERA_ContactsFullNameBybatch' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactNickName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactNickNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactNickName' in table 'MIRERA_ContactsFullNameBybatch' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactNickNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactCompany() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactCompanyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactCompany' in table 'MIRERA_ContactsFullNameBybatch' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactCompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CantactDepartment() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_ContactsFullNameBybatch.CantactDepartmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CantactDepartment' in table 'MIRERA_ContactsFullNameBybatch'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_ContactsFullNameBybatch.CantactDepartmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactJobTitle() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactJobTitleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactJobTitle' in table 'MIRERA_ContactsFullNameBybatch' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactJobTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactPhone' in table 'MIRERA_ContactsFullNameBybatch' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactMobile' in table 'MIRERA_ContactsFullNameBybatch' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactMobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactFax' in table 'MIRERA_ContactsFullNameBybatch' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactEmail' in table 'MIRERA_ContactsFullNameBybatch' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactArea() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactAreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactArea' in table 'MIRERA_ContactsFullNameBybatch' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactAreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactCity' in table 'MIRERA_ContactsFullNameBybatch' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactPOBox() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactPOBoxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactPOBox' in table 'MIRERA_ContactsFullNameBybatch' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactPOBoxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkCountry() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_ContactsFullNameBybatch.LinkCountryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkCountry' in table 'MIRERA_ContactsFullNameBybatch' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_ContactsFullNameBybatch.LinkCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkUser() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_ContactsFullNameBybatch.LinkUserColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkUser' in table 'MIRERA_ContactsFullNameBybatch' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_ContactsFullNameBybatch.LinkUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkOperator() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_ContactsFullNameBybatch.LinkOperatorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkOperator' in table 'MIRERA_ContactsFullNameBybatch' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_ContactsFullNameBybatch.LinkOperatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsCreator() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_ContactsFullNameBybatch.IsCreatorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsCreator' in table 'MIRERA_ContactsFullNameBybatch' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_ContactsFullNameBybatch.IsCreatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fullname() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_ContactsFullNameBybatch.fullnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fullname' in table 'MIRERA_ContactsFullNameBybatch' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_ContactsFullNameBybatch.fullnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactFNameNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullNameBybatch.ContactFNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactFNameNull()
            Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactFNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactMiddleNameNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullNameBybatch.ContactMiddleNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactMiddleNameNull()
            Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactMiddleNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactLNameNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullNameBybatch.ContactLNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactLNameNull()
            Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactLNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactBirthdayNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullNameBybatch.ContactBirthdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactBirthdayNull()
            Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactBirthdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactTitleNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullNameBybatch.ContactTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactTitleNull()
            Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactNickNameNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullNameBybatch.ContactNickNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactNickNameNull()
            Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactNickNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactCompanyNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullNameBybatch.ContactCompanyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactCompanyNull()
            Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactCompanyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCantactDepartmentNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullNameBybatch.CantactDepartmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCantactDepartmentNull()
            Me(Me.tableMIRERA_ContactsFullNameBybatch.CantactDepartmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactJobTitleNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullNameBybatch.ContactJobTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactJobTitleNull()
            Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactJobTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullNameBybatch.ContactPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactPhoneNull()
            Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactMobileNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullNameBybatch.ContactMobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactMobileNull()
            Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactMobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactFaxNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullNameBybatch.ContactFaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactFaxNull()
            Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactEmailNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullNameBybatch.ContactEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactEmailNull()
            Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactAreaNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullNameBybatch.ContactAreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactAreaNull()
            Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactAreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactCityNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullNameBybatch.ContactCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactCityNull()
            Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactPOBoxNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullNameBybatch.ContactPOBoxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactPOBoxNull()
            Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactPOBoxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkCountryNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullNameBybatch.LinkCountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkCountryNull()
            Me(Me.tableMIRERA_ContactsFullNameBybatch.LinkCountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkUserNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullNameBybatch.LinkUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkUserNull()
            Me(Me.tableMIRERA_ContactsFullNameBybatch.LinkUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkOperatorNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullNameBybatch.LinkOperatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkOperatorNull()
            Me(Me.tableMIRERA_ContactsFullNameBybatch.LinkOperatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsCreatorNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullNameBybatch.IsCreatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsCreatorNull()
            Me(Me.tableMIRERA_ContactsFullNameBybatch.IsCreatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfullnameNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullNameBybatch.fullnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfullnameNull()
            Me(Me.tableMIRERA_ContactsFullNameBybatch.fullnameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class grouptableByBatchRow
        Inherits Global.System.Data.DataRow
        
        Private tablegrouptableByBatch As grouptableByBatchDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegrouptableByBatch = CType(Me.Table,grouptableByBatchDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property groupname() As String
            Get
                Try 
                    Return CType(Me(Me.tablegrouptableByBatch.groupnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'groupname' in table 'grouptableByBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegrouptableByBatch.groupnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idgroup() As Integer
            Get
                Return CType(Me(Me.tablegrouptableByBatch.idgroupColumn),Integer)
            End Get
            Set
                Me(Me.tablegrouptableByBatch.idgroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgroupnameNull() As Boolean
            Return Me.IsNull(Me.tablegrouptableByBatch.groupnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgroupnameNull()
            Me(Me.tablegrouptableByBatch.groupnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetcontactgroupRows() As contactgroupRow()
            If (Me.Table.ChildRelations("grouptablecontactgroup1") Is Nothing) Then
                Return New contactgroupRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("grouptablecontactgroup1")),contactgroupRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getcontactgroup1Rows() As contactgroup1Row()
            If (Me.Table.ChildRelations("grouptablecontactgroup3") Is Nothing) Then
                Return New contactgroup1Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("grouptablecontactgroup3")),contactgroup1Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BatchRcvListAdditionalNbRow
        Inherits Global.System.Data.DataRow
        
        Private tableBatchRcvListAdditionalNb As BatchRcvListAdditionalNbDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBatchRcvListAdditionalNb = CType(Me.Table,BatchRcvListAdditionalNbDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatchRcvListID() As Integer
            Get
                Return CType(Me(Me.tableBatchRcvListAdditionalNb.BatchRcvListIDColumn),Integer)
            End Get
            Set
                Me(Me.tableBatchRcvListAdditionalNb.BatchRcvListIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkBatch() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBatchRcvListAdditionalNb.LinkBatchColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkBatch' in table 'BatchRcvListAdditionalNb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchRcvListAdditionalNb.LinkBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdditionalNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableBatchRcvListAdditionalNb.AdditionalNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdditionalNumber' in table 'BatchRcvListAdditionalNb' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchRcvListAdditionalNb.AdditionalNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatchesRow() As BatchesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BatchesBatchRcvList1")),BatchesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BatchesBatchRcvList1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkBatchNull() As Boolean
            Return Me.IsNull(Me.tableBatchRcvListAdditionalNb.LinkBatchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkBatchNull()
            Me(Me.tableBatchRcvListAdditionalNb.LinkBatchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdditionalNumberNull() As Boolean
            Return Me.IsNull(Me.tableBatchRcvListAdditionalNb.AdditionalNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdditionalNumberNull()
            Me(Me.tableBatchRcvListAdditionalNb.AdditionalNumberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BatchRcvListUploadFileRow
        Inherits Global.System.Data.DataRow
        
        Private tableBatchRcvListUploadFile As BatchRcvListUploadFileDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBatchRcvListUploadFile = CType(Me.Table,BatchRcvListUploadFileDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatchRcvListID() As Integer
            Get
                Return CType(Me(Me.tableBatchRcvListUploadFile.BatchRcvListIDColumn),Integer)
            End Get
            Set
                Me(Me.tableBatchRcvListUploadFile.BatchRcvListIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
