Partial Public Class jalnerelds
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BatchesRow
        Inherits Global.System.Data.DataRow
        
        Private tableBatches As BatchesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBatches.GMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GMT' in table 'Batches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatches.GMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MessageBody() As String
            Get
                Try 
                    Return CType(Me(Me.tableBatches.MessageBodyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MessageBody' in table 'Batches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatches.MessageBodyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MessagesRow() As MessagesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MessagesBatches")),MessagesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("MessagesBatches"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkMessageNull() As Boolean
            Return Me.IsNull(Me.tableBatches.LinkMessageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkMessageNull()
            Me(Me.tableBatches.LinkMessageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBatchStatusNull() As Boolean
            Return Me.IsNull(Me.tableBatches.BatchStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBatchStatusNull()
            Me(Me.tableBatches.BatchStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableBatches.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableBatches.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSendDateNull() As Boolean
            Return Me.IsNull(Me.tableBatches.SendDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSendDateNull()
            Me(Me.tableBatches.SendDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSenderIDNull() As Boolean
            Return Me.IsNull(Me.tableBatches.SenderIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSenderIDNull()
            Me(Me.tableBatches.SenderIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBatchTypeNull() As Boolean
            Return Me.IsNull(Me.tableBatches.BatchTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBatchTypeNull()
            Me(Me.tableBatches.BatchTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReceiverCountNull() As Boolean
            Return Me.IsNull(Me.tableBatches.ReceiverCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReceiverCountNull()
            Me(Me.tableBatches.ReceiverCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGMTNull() As Boolean
            Return Me.IsNull(Me.tableBatches.GMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGMTNull()
            Me(Me.tableBatches.GMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMessageBodyNull() As Boolean
            Return Me.IsNull(Me.tableBatches.MessageBodyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMessageBodyNull()
            Me(Me.tableBatches.MessageBodyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBatchRcvListRows() As BatchRcvListRow()
            If (Me.Table.ChildRelations("BatchesBatchRcvList") Is Nothing) Then
                Return New BatchRcvListRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BatchesBatchRcvList")),BatchRcvListRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBatchReceiversRows() As BatchReceiversRow()
            If (Me.Table.ChildRelations("BatchesBatchReceivers") Is Nothing) Then
                Return New BatchReceiversRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BatchesBatchReceivers")),BatchReceiversRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBatchRcvListAdditionalNbRows() As BatchRcvListAdditionalNbRow()
            If (Me.Table.ChildRelations("BatchesBatchRcvList1") Is Nothing) Then
                Return New BatchRcvListAdditionalNbRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BatchesBatchRcvList1")),BatchRcvListAdditionalNbRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBatchRcvListUploadFileRows() As BatchRcvListUploadFileRow()
            If (Me.Table.ChildRelations("BatchesBatchRcvList2") Is Nothing) Then
                Return New BatchRcvListUploadFileRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BatchesBatchRcvList2")),BatchRcvListUploadFileRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MessagesRow
        Inherits Global.System.Data.DataRow
        
        Private tableMessages As MessagesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMessages = CType(Me.Table,MessagesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MessageId() As Integer
            Get
                Return CType(Me(Me.tableMessages.MessageIdColumn),Integer)
            End Get
            Set
                Me(Me.tableMessages.MessageIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MessageBody() As String
            Get
                Try 
                    Return CType(Me(Me.tableMessages.MessageBodyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MessageBody' in table 'Messages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessages.MessageBodyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkMessageType() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMessages.LinkMessageTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkMessageType' in table 'Messages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessages.LinkMessageTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreateDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableMessages.CreateDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'Messages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessages.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMessageBodyNull() As Boolean
            Return Me.IsNull(Me.tableMessages.MessageBodyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMessageBodyNull()
            Me(Me.tableMessages.MessageBodyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkMessageTypeNull() As Boolean
            Return Me.IsNull(Me.tableMessages.LinkMessageTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkMessageTypeNull()
            Me(Me.tableMessages.LinkMessageTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableMessages.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableMessages.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBatchesRows() As BatchesRow()
            If (Me.Table.ChildRelations("MessagesBatches") Is Nothing) Then
                Return New BatchesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("MessagesBatches")),BatchesRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dbo_MIRERA_DefCountryGMTRow
        Inherits Global.System.Data.DataRow
        
        Private tabledbo_MIRERA_DefCountryGMT As dbo_MIRERA_DefCountryGMTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledbo_MIRERA_DefCountryGMT = CType(Me.Table,dbo_MIRERA_DefCountryGMTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryGMTID() As Integer
            Get
                Return CType(Me(Me.tabledbo_MIRERA_DefCountryGMT.CountryGMTIDColumn),Integer)
            End Get
            Set
                Me(Me.tabledbo_MIRERA_DefCountryGMT.CountryGMTIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MIRERA_DefCountryGMT.CountryNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryName' in table 'dbo_MIRERA_DefCountryGMT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MIRERA_DefCountryGMT.CountryNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MIRERA_DefCountryGMT.GMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GMT' in table 'dbo_MIRERA_DefCountryGMT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MIRERA_DefCountryGMT.GMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountryNameNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MIRERA_DefCountryGMT.CountryNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountryNameNull()
            Me(Me.tabledbo_MIRERA_DefCountryGMT.CountryNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGMTNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MIRERA_DefCountryGMT.GMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGMTNull()
            Me(Me.tabledbo_MIRERA_DefCountryGMT.GMTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BatchRcvListRow
        Inherits Global.System.Data.DataRow
        
        Private tableBatchRcvList As BatchRcvListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBatchRcvList = CType(Me.Table,BatchRcvListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatchRcvListID() As Integer
            Get
                Return CType(Me(Me.tableBatchRcvList.BatchRcvListIDColumn),Integer)
            End Get
            Set
                Me(Me.tableBatchRcvList.BatchRcvListIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkBatch() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBatchRcvList.LinkBatchColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkBatch' in table 'BatchRcvList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchRcvList.LinkBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkContact() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBatchRcvList.LinkContactColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkContact' in table 'BatchRcvList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchRcvList.LinkContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkGroup() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBatchRcvList.LinkGroupColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkGroup' in table 'BatchRcvList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchRcvList.LinkGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UploadFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableBatchRcvList.UploadFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UploadFile' in table 'BatchRcvList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchRcvList.UploadFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdditionalNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableBatchRcvList.AdditionalNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdditionalNumber' in table 'BatchRcvList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchRcvList.AdditionalNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatchesRow() As BatchesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BatchesBatchRcvList")),BatchesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BatchesBatchRcvList"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkBatchNull() As Boolean
            Return Me.IsNull(Me.tableBatchRcvList.LinkBatchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkBatchNull()
            Me(Me.tableBatchRcvList.LinkBatchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkContactNull() As Boolean
            Return Me.IsNull(Me.tableBatchRcvList.LinkContactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkContactNull()
            Me(Me.tableBatchRcvList.LinkContactColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkGroupNull() As Boolean
            Return Me.IsNull(Me.tableBatchRcvList.LinkGroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkGroupNull()
            Me(Me.tableBatchRcvList.LinkGroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUploadFileNull() As Boolean
            Return Me.IsNull(Me.tableBatchRcvList.UploadFileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUploadFileNull()
            Me(Me.tableBatchRcvList.UploadFileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdditionalNumberNull() As Boolean
            Return Me.IsNull(Me.tableBatchRcvList.AdditionalNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdditionalNumberNull()
            Me(Me.tableBatchRcvList.AdditionalNumberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BatchReceiversRow
        Inherits Global.System.Data.DataRow
        
        Private tableBatchReceivers As BatchReceiversDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBatchReceivers = CType(Me.Table,BatchReceiversDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatchRecvID() As Integer
            Get
                Return CType(Me(Me.tableBatchReceivers.BatchRecvIDColumn),Integer)
            End Get
            Set
                Me(Me.tableBatchReceivers.BatchRecvIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkBatch() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBatchReceivers.LinkBatchColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkBatch' in table 'BatchReceivers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchReceivers.LinkBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableBatchReceivers.ContactMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactMobile' in table 'BatchReceivers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchReceivers.ContactMobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkContact() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBatchReceivers.LinkContactColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkContact' in table 'BatchReceivers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchReceivers.LinkContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatchesRow() As BatchesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BatchesBatchReceivers")),BatchesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BatchesBatchReceivers"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkBatchNull() As Boolean
            Return Me.IsNull(Me.tableBatchReceivers.LinkBatchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkBatchNull()
            Me(Me.tableBatchReceivers.LinkBatchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactMobileNull() As Boolean
            Return Me.IsNull(Me.tableBatchReceivers.ContactMobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactMobileNull()
            Me(Me.tableBatchReceivers.ContactMobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkContactNull() As Boolean
            Return Me.IsNull(Me.tableBatchReceivers.LinkContactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkContactNull()
            Me(Me.tableBatchReceivers.LinkContactColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MIRERA_ContactsFullNameBybatchRow
        Inherits Global.System.Data.DataRow
        
        Private tableMIRERA_ContactsFullNameBybatch As MIRERA_ContactsFullNameBybatchDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMIRERA_ContactsFullNameBybatch = CType(Me.Table,MIRERA_ContactsFullNameBybatchDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactID() As Integer
            Get
                Return CType(Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactIDColumn),Integer)
            End Get
            Set
                Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactFName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactFNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactFName' in table 'MIRERA_ContactsFullNameBybatch' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactFNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactMiddleName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactMiddleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactMiddleName' in table 'MIRERA_ContactsFullNameBybatch' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactMiddleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactLName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactLNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactLName' in table 'MIRERA_ContactsFullNameBybatch' is DB" & _
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactLNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactBirthday() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactBirthdayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactBirthday' in table 'MIRERA_ContactsFullNameBybatch' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIRERA_ContactsFullNameBybatch.ContactBirthdayColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
