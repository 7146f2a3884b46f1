Option Strict Off
Option Explicit On

Partial Public Class jalnerelds
    Inherits Global.System.Data.DataSet
    
    Partial Public Class contactgroup1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ServerGroupId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecontactgroup1.ServerGroupIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServerGroupId' in table 'contactgroup1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactgroup1.ServerGroupIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property grouptableRow() As grouptableRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("grouptablecontactgroup2")),grouptableRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("grouptablecontactgroup2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property grouptableByBatchRow() As grouptableByBatchRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("grouptablecontactgroup3")),grouptableByBatchRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("grouptablecontactgroup3"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslinkidcontactNull() As Boolean
            Return Me.IsNull(Me.tablecontactgroup1.linkidcontactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlinkidcontactNull()
            Me(Me.tablecontactgroup1.linkidcontactColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslinkidgroupNull() As Boolean
            Return Me.IsNull(Me.tablecontactgroup1.linkidgroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlinkidgroupNull()
            Me(Me.tablecontactgroup1.linkidgroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsserverContactGroupIdNull() As Boolean
            Return Me.IsNull(Me.tablecontactgroup1.serverContactGroupIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetserverContactGroupIdNull()
            Me(Me.tablecontactgroup1.serverContactGroupIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsServerContactIdNull() As Boolean
            Return Me.IsNull(Me.tablecontactgroup1.ServerContactIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetServerContactIdNull()
            Me(Me.tablecontactgroup1.ServerContactIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsServerGroupIdNull() As Boolean
            Return Me.IsNull(Me.tablecontactgroup1.ServerGroupIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetServerGroupIdNull()
            Me(Me.tablecontactgroup1.ServerGroupIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DeletedcontactRow
        Inherits Global.System.Data.DataRow
        
        Private tableDeletedcontact As DeletedcontactDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDeletedcontact = CType(Me.Table,DeletedcontactDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Deletecontactid() As Integer
            Get
                Return CType(Me(Me.tableDeletedcontact.DeletecontactidColumn),Integer)
            End Get
            Set
                Me(Me.tableDeletedcontact.DeletecontactidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serverid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDeletedcontact.ServeridColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serverid' in table 'Deletedcontact' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeletedcontact.ServeridColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsServeridNull() As Boolean
            Return Me.IsNull(Me.tableDeletedcontact.ServeridColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetServeridNull()
            Me(Me.tableDeletedcontact.ServeridColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DeletedContactGroupRow
        Inherits Global.System.Data.DataRow
        
        Private tableDeletedContactGroup As DeletedContactGroupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDeletedContactGroup = CType(Me.Table,DeletedContactGroupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ServerContactGroupID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDeletedContactGroup.ServerContactGroupIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServerContactGroupID' in table 'DeletedContactGroup' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeletedContactGroup.ServerContactGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactGroup() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDeletedContactGroup.ContactGroupColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactGroup' in table 'DeletedContactGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeletedContactGroup.ContactGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsServerContactGroupIDNull() As Boolean
            Return Me.IsNull(Me.tableDeletedContactGroup.ServerContactGroupIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetServerContactGroupIDNull()
            Me(Me.tableDeletedContactGroup.ServerContactGroupIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactGroupNull() As Boolean
            Return Me.IsNull(Me.tableDeletedContactGroup.ContactGroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactGroupNull()
            Me(Me.tableDeletedContactGroup.ContactGroupColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DeletedGroupRow
        Inherits Global.System.Data.DataRow
        
        Private tableDeletedGroup As DeletedGroupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDeletedGroup = CType(Me.Table,DeletedGroupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeleteGroupid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDeletedGroup.DeleteGroupidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeleteGroupid' in table 'DeletedGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeletedGroup.DeleteGroupidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serverid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDeletedGroup.ServeridColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serverid' in table 'DeletedGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeletedGroup.ServeridColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeleteGroupidNull() As Boolean
            Return Me.IsNull(Me.tableDeletedGroup.DeleteGroupidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeleteGroupidNull()
            Me(Me.tableDeletedGroup.DeleteGroupidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsServeridNull() As Boolean
            Return Me.IsNull(Me.tableDeletedGroup.ServeridColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetServeridNull()
            Me(Me.tableDeletedGroup.ServeridColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DeliveryReportRow
        Inherits Global.System.Data.DataRow
        
        Private tableDeliveryReport As DeliveryReportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDeliveryReport = CType(Me.Table,DeliveryReportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableDeliveryReport.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableDeliveryReport.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ServerBatchId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryReport.ServerBatchIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServerBatchId' in table 'DeliveryReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryReport.ServerBatchIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatchId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryReport.BatchIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchId' in table 'DeliveryReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryReport.BatchIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property number() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryReport.numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'number' in table 'DeliveryReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryReport.numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeliveryStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryReport.DeliveryStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeliveryStatus' in table 'DeliveryReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryReport.DeliveryStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeliveryDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryReport.DeliveryDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeliveryDate' in table 'DeliveryReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryReport.DeliveryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeliveryHasReport() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryReport.DeliveryHasReportColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeliveryHasReport' in table 'DeliveryReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryReport.DeliveryHasReportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsServerBatchIdNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryReport.ServerBatchIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetServerBatchIdNull()
            Me(Me.tableDeliveryReport.ServerBatchIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBatchIdNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryReport.BatchIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBatchIdNull()
            Me(Me.tableDeliveryReport.BatchIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnumberNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryReport.numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnumberNull()
            Me(Me.tableDeliveryReport.numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeliveryStatusNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryReport.DeliveryStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeliveryStatusNull()
            Me(Me.tableDeliveryReport.DeliveryStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeliveryDateNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryReport.DeliveryDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeliveryDateNull()
            Me(Me.tableDeliveryReport.DeliveryDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeliveryHasReportNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryReport.DeliveryHasReportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeliveryHasReportNull()
            Me(Me.tableDeliveryReport.DeliveryHasReportColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TransferBalanceRow
        Inherits Global.System.Data.DataRow
        
        Private tableTransferBalance As TransferBalanceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTransferBalance = CType(Me.Table,TransferBalanceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTransferBalance.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTransferBalance.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferBalance.UserInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserInfo' in table 'TransferBalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferBalance.UserInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTransfer() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTransferBalance.DateTransferColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateTransfer' in table 'TransferBalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferBalance.DateTransferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferBalance.UserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserName' in table 'TransferBalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferBalance.UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Balance() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTransferBalance.BalanceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Balance' in table 'TransferBalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferBalance.BalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserInfoNull() As Boolean
            Return Me.IsNull(Me.tableTransferBalance.UserInfoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserInfoNull()
            Me(Me.tableTransferBalance.UserInfoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateTransferNull() As Boolean
            Return Me.IsNull(Me.tableTransferBalance.DateTransferColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTransferNull()
            Me(Me.tableTransferBalance.DateTransferColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserNameNull() As Boolean
            Return Me.IsNull(Me.tableTransferBalance.UserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserNameNull()
            Me(Me.tableTransferBalance.UserNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalanceNull() As Boolean
            Return Me.IsNull(Me.tableTransferBalance.BalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalanceNull()
            Me(Me.tableTransferBalance.BalanceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DeliveryReportForBatchidRow
        Inherits Global.System.Data.DataRow
        
        Private tableDeliveryReportForBatchid As DeliveryReportForBatchidDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDeliveryReportForBatchid = CType(Me.Table,DeliveryReportForBatchidDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ServerBatchId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryReportForBatchid.ServerBatchIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServerBatchId' in table 'DeliveryReportForBatchid' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryReportForBatchid.ServerBatchIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatchId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryReportForBatchid.BatchIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchId' in table 'DeliveryReportForBatchid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryReportForBatchid.BatchIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsServerBatchIdNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryReportForBatchid.ServerBatchIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetServerBatchIdNull()
            Me(Me.tableDeliveryReportForBatchid.ServerBatchIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBatchIdNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryReportForBatchid.BatchIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBatchIdNull()
            Me(Me.tableDeliveryReportForBatchid.BatchIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MIRERA_ContactsFullNameRow
        Inherits Global.System.Data.DataRow
        
        Private tableMIRERA_ContactsFullName As MIRERA_ContactsFullNameDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMIRERA_ContactsFullName = CType(Me.Table,MIRERA_ContactsFullNameDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactID() As Integer
            Get
                Return CType(Me(Me.tableMIRERA_ContactsFullName.ContactIDColumn),Integer)
            End Get
            Set
                Me(Me.tableMIRERA_ContactsFullName.ContactIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactFName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_ContactsFullName.ContactFNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactFName' in table 'MIRERA_ContactsFullName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_ContactsFullName.ContactFNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactMiddleName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_ContactsFullName.ContactMiddleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactMiddleName' in table 'MIRERA_ContactsFullName' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_ContactsFullName.ContactMiddleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactLName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_ContactsFullName.ContactLNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactLName' in table 'MIRERA_ContactsFullName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_ContactsFullName.ContactLNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_ContactsFullName.ContactTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactTitle' in table 'MIRERA_ContactsFullName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_ContactsFullName.ContactTitleColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
