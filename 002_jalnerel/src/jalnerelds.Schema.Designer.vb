Option Strict Off
Option Explicit On

Partial Public Class jalnerelds
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablecountrytable = CType(MyBase.Tables("countrytable"),countrytableDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecountrytable) Is Nothing) Then
                Me.tablecountrytable.InitVars
            End If
        End If
        Me.tablegrouptable = CType(MyBase.Tables("grouptable"),grouptableDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegrouptable) Is Nothing) Then
                Me.tablegrouptable.InitVars
            End If
        End If
        Me.tablecontactgroup = CType(MyBase.Tables("contactgroup"),contactgroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecontactgroup) Is Nothing) Then
                Me.tablecontactgroup.InitVars
            End If
        End If
        Me.tablemessagebody = CType(MyBase.Tables("messagebody"),messagebodyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemessagebody) Is Nothing) Then
                Me.tablemessagebody.InitVars
            End If
        End If
        Me.tablequeuemessage = CType(MyBase.Tables("queuemessage"),queuemessageDataTable)
        If (initTable = true) Then
            If (Not (Me.tablequeuemessage) Is Nothing) Then
                Me.tablequeuemessage.InitVars
            End If
        End If
        Me.tablecontactwithcountry = CType(MyBase.Tables("contactwithcountry"),contactwithcountryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecontactwithcountry) Is Nothing) Then
                Me.tablecontactwithcountry.InitVars
            End If
        End If
        Me.tableMIRERA_Contacts = CType(MyBase.Tables("MIRERA_Contacts"),MIRERA_ContactsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMIRERA_Contacts) Is Nothing) Then
                Me.tableMIRERA_Contacts.InitVars
            End If
        End If
        Me.tableBatches = CType(MyBase.Tables("Batches"),BatchesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBatches) Is Nothing) Then
                Me.tableBatches.InitVars
            End If
        End If
        Me.tableMessages = CType(MyBase.Tables("Messages"),MessagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMessages) Is Nothing) Then
                Me.tableMessages.InitVars
            End If
        End If
        Me.tabledbo_MIRERA_DefCountryGMT = CType(MyBase.Tables("dbo_MIRERA_DefCountryGMT"),dbo_MIRERA_DefCountryGMTDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledbo_MIRERA_DefCountryGMT) Is Nothing) Then
                Me.tabledbo_MIRERA_DefCountryGMT.InitVars
            End If
        End If
        Me.tableBatchRcvList = CType(MyBase.Tables("BatchRcvList"),BatchRcvListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBatchRcvList) Is Nothing) Then
                Me.tableBatchRcvList.InitVars
            End If
        End If
        Me.tableBatchReceivers = CType(MyBase.Tables("BatchReceivers"),BatchReceiversDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBatchReceivers) Is Nothing) Then
                Me.tableBatchReceivers.InitVars
            End If
        End If
        Me.tableMIRERA_ContactsFullNameBybatch = CType(MyBase.Tables("MIRERA_ContactsFullNameBybatch"),MIRERA_ContactsFullNameBybatchDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMIRERA_ContactsFullNameBybatch) Is Nothing) Then
                Me.tableMIRERA_ContactsFullNameBybatch.InitVars
            End If
        End If
        Me.tablegrouptableByBatch = CType(MyBase.Tables("grouptableByBatch"),grouptableByBatchDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegrouptableByBatch) Is Nothing) Then
                Me.tablegrouptableByBatch.InitVars
            End If
        End If
        Me.tableBatchRcvListAdditionalNb = CType(MyBase.Tables("BatchRcvListAdditionalNb"),BatchRcvListAdditionalNbDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBatchRcvListAdditionalNb) Is Nothing) Then
                Me.tableBatchRcvListAdditionalNb.InitVars
            End If
        End If
        Me.tableBatchRcvListUploadFile = CType(MyBase.Tables("BatchRcvListUploadFile"),BatchRcvListUploadFileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBatchRcvListUploadFile) Is Nothing) Then
                Me.tableBatchRcvListUploadFile.InitVars
            End If
        End If
        Me.tableContact_Country = CType(MyBase.Tables("Contact_Country"),Contact_CountryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContact_Country) Is Nothing) Then
                Me.tableContact_Country.InitVars
            End If
        End If
        Me.tableServerContactGroupSync = CType(MyBase.Tables("ServerContactGroupSync"),ServerContactGroupSyncDataTable)
        If (initTable = true) Then
            If (Not (Me.tableServerContactGroupSync) Is Nothing) Then
                Me.tableServerContactGroupSync.InitVars
            End If
        End If
        Me.tableServerContactGroupContactSync = CType(MyBase.Tables("ServerContactGroupContactSync"),ServerContactGroupContactSyncDataTable)
        If (initTable = true) Then
            If (Not (Me.tableServerContactGroupContactSync) Is Nothing) Then
                Me.tableServerContactGroupContactSync.InitVars
            End If
        End If
        Me.tableServerContactSync = CType(MyBase.Tables("ServerContactSync"),ServerContactSyncDataTable)
        If (initTable = true) Then
            If (Not (Me.tableServerContactSync) Is Nothing) Then
                Me.tableServerContactSync.InitVars
            End If
        End If
        Me.tablecontactgroup1 = CType(MyBase.Tables("contactgroup1"),contactgroup1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecontactgroup1) Is Nothing) Then
                Me.tablecontactgroup1.InitVars
            End If
        End If
        Me.tableDeletedcontact = CType(MyBase.Tables("Deletedcontact"),DeletedcontactDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDeletedcontact) Is Nothing) Then
                Me.tableDeletedcontact.InitVars
            End If
        End If
        Me.tableDeletedContactGroup = CType(MyBase.Tables("DeletedContactGroup"),DeletedContactGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDeletedContactGroup) Is Nothing) Then
                Me.tableDeletedContactGroup.InitVars
            End If
        End If
        Me.tableDeletedGroup = CType(MyBase.Tables("DeletedGroup"),DeletedGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDeletedGroup) Is Nothing) Then
                Me.tableDeletedGroup.InitVars
            End If
        End If
        Me.tableDeliveryReport = CType(MyBase.Tables("DeliveryReport"),DeliveryReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDeliveryReport) Is Nothing) Then
                Me.tableDeliveryReport.InitVars
            End If
        End If
        Me.tableTransferBalance = CType(MyBase.Tables("TransferBalance"),TransferBalanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTransferBalance) Is Nothing) Then
                Me.tableTransferBalance.InitVars
            End If
        End If
        Me.tableDeliveryReportForBatchid = CType(MyBase.Tables("DeliveryReportForBatchid"),DeliveryReportForBatchidDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDeliveryReportForBatchid) Is Nothing) Then
                Me.tableDeliveryReportForBatchid.InitVars
            End If
        End If
        Me.tableMIRERA_ContactsFullName = CType(MyBase.Tables("MIRERA_ContactsFullName"),MIRERA_ContactsFullNameDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMIRERA_ContactsFullName) Is Nothing) Then
                Me.tableMIRERA_ContactsFullName.InitVars
            End If
        End If
        Me.tableBatchStatus = CType(MyBase.Tables("BatchStatus"),BatchStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBatchStatus) Is Nothing) Then
                Me.tableBatchStatus.InitVars
            End If
        End If
        Me.relationcontacttablecontactgroup1 = Me.Relations("contacttablecontactgroup1")
        Me.relationcountrytablecontacttable1 = Me.Relations("countrytablecontacttable1")
        Me.relationBatchesBatchRcvList = Me.Relations("BatchesBatchRcvList")
        Me.relationBatchesBatchReceivers = Me.Relations("BatchesBatchReceivers")
        Me.relationMessagesBatches = Me.Relations("MessagesBatches")
        Me.relationgrouptablecontactgroup1 = Me.Relations("grouptablecontactgroup1")
        Me.relationBatchesBatchRcvList1 = Me.Relations("BatchesBatchRcvList1")
        Me.relationBatchesBatchRcvList2 = Me.Relations("BatchesBatchRcvList2")
        Me.relationgrouptablecontactgroup2 = Me.Relations("grouptablecontactgroup2")
        Me.relationgrouptablecontactgroup3 = Me.Relations("grouptablecontactgroup3")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "jalnerelds"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/jalnerelds.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecountrytable = New countrytableDataTable()
        MyBase.Tables.Add(Me.tablecountrytable)
        Me.tablegrouptable = New grouptableDataTable()
        MyBase.Tables.Add(Me.tablegrouptable)
        Me.tablecontactgroup = New contactgroupDataTable()
        MyBase.Tables.Add(Me.tablecontactgroup)
        Me.tablemessagebody = New messagebodyDataTable()
        MyBase.Tables.Add(Me.tablemessagebody)
        Me.tablequeuemessage = New queuemessageDataTable()
        MyBase.Tables.Add(Me.tablequeuemessage)
        Me.tablecontactwithcountry = New contactwithcountryDataTable()
        MyBase.Tables.Add(Me.tablecontactwithcountry)
        Me.tableMIRERA_Contacts = New MIRERA_ContactsDataTable()
        MyBase.Tables.Add(Me.tableMIRERA_Contacts)
        Me.tableBatches = New BatchesDataTable()
        MyBase.Tables.Add(Me.tableBatches)
        Me.tableMessages = New MessagesDataTable()
        MyBase.Tables.Add(Me.tableMessages)
        Me.tabledbo_MIRERA_DefCountryGMT = New dbo_MIRERA_DefCountryGMTDataTable()
        MyBase.Tables.Add(Me.tabledbo_MIRERA_DefCountryGMT)
        Me.tableBatchRcvList = New BatchRcvListDataTable()
        MyBase.Tables.Add(Me.tableBatchRcvList)
        Me.tableBatchReceivers = New BatchReceiversDataTable()
        MyBase.Tables.Add(Me.tableBatchReceivers)
        Me.tableMIRERA_ContactsFullNameBybatch = New MIRERA_ContactsFullNameBybatchDataTable()
        MyBase.Tables.Add(Me.tableMIRERA_ContactsFullNameBybatch)
        Me.tablegrouptableByBatch = New grouptableByBatchDataTable()
        MyBase.Tables.Add(Me.tablegrouptableByBatch)
        Me.tableBatchRcvListAdditionalNb = New BatchRcvListAdditionalNbDataTable()
        MyBase.Tables.Add(Me.tableBatchRcvListAdditionalNb)
        Me.tableBatchRcvListUploadFile = New BatchRcvListUploadFileDataTable()
        MyBase.Tables.Add(Me.tableBatchRcvListUploadFile)
        Me.tableContact_Country = New Contact_CountryDataTable()
        MyBase.Tables.Add(Me.tableContact_Country)
        Me.tableServerContactGroupSync = New ServerContactGroupSyncDataTable()
        MyBase.Tables.Add(Me.tableServerContactGroupSync)
        Me.tableServerContactGroupContactSync = New ServerContactGroupContactSyncDataTable()
        MyBase.Tables.Add(Me.tableServerContactGroupContactSync)
        Me.tableServerContactSync = New ServerContactSyncDataTable()
        MyBase.Tables.Add(Me.tableServerContactSync)
        Me.tablecontactgroup1 = New contactgroup1DataTable()
        MyBase.Tables.Add(Me.tablecontactgroup1)
        Me.tableDeletedcontact = New DeletedcontactDataTable()
        MyBase.Tables.Add(Me.tableDeletedcontact)
        Me.tableDeletedContactGroup = New DeletedContactGroupDataTable()
        MyBase.Tables.Add(Me.tableDeletedContactGroup)
        Me.tableDeletedGroup = New DeletedGroupDataTable()
        MyBase.Tables.Add(Me.tableDeletedGroup)
        Me.tableDeliveryReport = New DeliveryReportDataTable()
        MyBase.Tables.Add(Me.tableDeliveryReport)
        Me.tableTransferBalance = New TransferBalanceDataTable()
        MyBase.Tables.Add(Me.tableTransferBalance)
        Me.tableDeliveryReportForBatchid = New DeliveryReportForBatchidDataTable()
        MyBase.Tables.Add(Me.tableDeliveryReportForBatchid)
        Me.tableMIRERA_ContactsFullName = New MIRERA_ContactsFullNameDataTable()
        MyBase.Tables.Add(Me.tableMIRERA_ContactsFullName)
        Me.tableBatchStatus = New BatchStatusDataTable()
        MyBase.Tables.Add(Me.tableBatchStatus)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("contacttablecontactgroup1", New Global.System.Data.DataColumn() {Me.tablecontactwithcountry.idcontactColumn}, New Global.System.Data.DataColumn() {Me.tablecontactgroup.linkidcontactColumn})
        Me.tablecontactgroup.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationcontacttablecontactgroup1 = New Global.System.Data.DataRelation("contacttablecontactgroup1", New Global.System.Data.DataColumn() {Me.tablecontactwithcountry.idcontactColumn}, New Global.System.Data.DataColumn() {Me.tablecontactgroup.linkidcontactColumn}, false)
        Me.Relations.Add(Me.relationcontacttablecontactgroup1)
        Me.relationcountrytablecontacttable1 = New Global.System.Data.DataRelation("countrytablecontacttable1", New Global.System.Data.DataColumn() {Me.tablecountrytable.idcountryColumn}, New Global.System.Data.DataColumn() {Me.tablecontactwithcountry.linkidcontryColumn}, false)
        Me.Relations.Add(Me.relationcountrytablecontacttable1)
        Me.relationBatchesBatchRcvList = New Global.System.Data.DataRelation("BatchesBatchRcvList", New Global.System.Data.DataColumn() {Me.tableBatches.BatchIDColumn}, New Global.System.Data.DataColumn() {Me.tableBatchRcvList.LinkBatchColumn}, false)
        Me.Relations.Add(Me.relationBatchesBatchRcvList)
        Me.relationBatchesBatchReceivers = New Global.System.Data.DataRelation("BatchesBatchReceivers", New Global.System.Data.DataColumn() {Me.tableBatches.BatchIDColumn}, New Global.System.Data.DataColumn() {Me.tableBatchReceivers.LinkBatchColumn}, false)
        Me.Relations.Add(Me.relationBatchesBatchReceivers)
        Me.relationMessagesBatches = New Global.System.Data.DataRelation("MessagesBatches", New Global.System.Data.DataColumn() {Me.tableMessages.MessageIdColumn}, New Global.System.Data.DataColumn() {Me.tableBatches.LinkMessageColumn}, false)
        Me.Relations.Add(Me.relationMessagesBatches)
        Me.relationgrouptablecontactgroup1 = New Global.System.Data.DataRelation("grouptablecontactgroup1", New Global.System.Data.DataColumn() {Me.tablegrouptableByBatch.idgroupColumn}, New Global.System.Data.DataColumn() {Me.tablecontactgroup.linkidgroupColumn}, false)
        Me.Relations.Add(Me.relationgrouptablecontactgroup1)
        Me.relationBatchesBatchRcvList1 = New Global.System.Data.DataRelation("BatchesBatchRcvList1", New Global.System.Data.DataColumn() {Me.tableBatches.BatchIDColumn}, New Global.System.Data.DataColumn() {Me.tableBatchRcvListAdditionalNb.LinkBatchColumn}, false)
        Me.Relations.Add(Me.relationBatchesBatchRcvList1)
        Me.relationBatchesBatchRcvList2 = New Global.System.Data.DataRelation("BatchesBatchRcvList2", New Global.System.Data.DataColumn() {Me.tableBatches.BatchIDColumn}, New Global.System.Data.DataColumn() {Me.tableBatchRcvListUploadFile.LinkBatchColumn}, false)
        Me.Relations.Add(Me.relationBatchesBatchRcvList2)
        Me.relationgrouptablecontactgroup2 = New Global.System.Data.DataRelation("grouptablecontactgroup2", New Global.System.Data.DataColumn() {Me.tablegrouptable.idgroupColumn}, New Global.System.Data.DataColumn() {Me.tablecontactgroup1.linkidgroupColumn}, false)
        Me.Relations.Add(Me.relationgrouptablecontactgroup2)
        Me.relationgrouptablecontactgroup3 = New Global.System.Data.DataRelation("grouptablecontactgroup3", New Global.System.Data.DataColumn() {Me.tablegrouptableByBatch.idgroupColumn}, New Global.System.Data.DataColumn() {Me.tablecontactgroup1.linkidgroupColumn}, false)
        Me.Relations.Add(Me.relationgrouptablecontactgroup3)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecountrytable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegrouptable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecontactgroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializemessagebody() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializequeuemessage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecontactwithcountry() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMIRERA_Contacts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBatches() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMessages() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedbo_MIRERA_DefCountryGMT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBatchRcvList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBatchReceivers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMIRERA_ContactsFullNameBybatch() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegrouptableByBatch() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBatchRcvListAdditionalNb() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBatchRcvListUploadFile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContact_Country() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeServerContactGroupSync() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeServerContactGroupContactSync() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeServerContactSync() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecontactgroup1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDeletedcontact() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDeletedContactGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDeletedGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDeliveryReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTransferBalance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDeliveryReportForBatchid() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMIRERA_ContactsFullName() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBatchStatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As jalnerelds = New jalnerelds()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class countrytableDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidcountry As Global.System.Data.DataColumn
        
        Private columncountrycallingcode As Global.System.Data.DataColumn
        
        Private columncoutryname As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "countrytable"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property countrycallingcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountrycallingcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property coutrynameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncoutryname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As countrytableRow
            Get
                Return CType(Me.Rows(index),countrytableRow)
            End Get
        End Property
        
        Public Event countrytableRowChanging As countrytableRowChangeEventHandler
        
        Public Event countrytableRowChanged As countrytableRowChangeEventHandler
        
    End Class
    
End Class
