'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("jalnerelds"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class jalnerelds
    Inherits Global.System.Data.DataSet
    
    Private tablecountrytable As countrytableDataTable
    
    Private tablegrouptable As grouptableDataTable
    
    Private tablecontactgroup As contactgroupDataTable
    
    Private tablemessagebody As messagebodyDataTable
    
    Private tablequeuemessage As queuemessageDataTable
    
    Private tablecontactwithcountry As contactwithcountryDataTable
    
    Private tableMIRERA_Contacts As MIRERA_ContactsDataTable
    
    Private tableBatches As BatchesDataTable
    
    Private tableMessages As MessagesDataTable
    
    Private tabledbo_MIRERA_DefCountryGMT As dbo_MIRERA_DefCountryGMTDataTable
    
    Private tableBatchRcvList As BatchRcvListDataTable
    
    Private tableBatchReceivers As BatchReceiversDataTable
    
    Private tableMIRERA_ContactsFullNameBybatch As MIRERA_ContactsFullNameBybatchDataTable
    
    Private tablegrouptableByBatch As grouptableByBatchDataTable
    
    Private tableBatchRcvListAdditionalNb As BatchRcvListAdditionalNbDataTable
    
    Private tableBatchRcvListUploadFile As BatchRcvListUploadFileDataTable
    
    Private tableContact_Country As Contact_CountryDataTable
    
    Private tableServerContactGroupSync As ServerContactGroupSyncDataTable
    
    Private tableServerContactGroupContactSync As ServerContactGroupContactSyncDataTable
    
    Private tableServerContactSync As ServerContactSyncDataTable
    
    Private tablecontactgroup1 As contactgroup1DataTable
    
    Private tableDeletedcontact As DeletedcontactDataTable
    
    Private tableDeletedContactGroup As DeletedContactGroupDataTable
    
    Private tableDeletedGroup As DeletedGroupDataTable
    
    Private tableDeliveryReport As DeliveryReportDataTable
    
    Private tableTransferBalance As TransferBalanceDataTable
    
    Private tableDeliveryReportForBatchid As DeliveryReportForBatchidDataTable
    
    Private tableMIRERA_ContactsFullName As MIRERA_ContactsFullNameDataTable
    
    Private tableBatchStatus As BatchStatusDataTable
    
    Private relationcontacttablecontactgroup1 As Global.System.Data.DataRelation
    
    Private relationcountrytablecontacttable1 As Global.System.Data.DataRelation
    
    Private relationBatchesBatchRcvList As Global.System.Data.DataRelation
    
    Private relationBatchesBatchReceivers As Global.System.Data.DataRelation
    
    Private relationMessagesBatches As Global.System.Data.DataRelation
    
    Private relationgrouptablecontactgroup1 As Global.System.Data.DataRelation
    
    Private relationBatchesBatchRcvList1 As Global.System.Data.DataRelation
    
    Private relationBatchesBatchRcvList2 As Global.System.Data.DataRelation
    
    Private relationgrouptablecontactgroup2 As Global.System.Data.DataRelation
    
    Private relationgrouptablecontactgroup3 As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            Dim schemaReader As Global.System.Xml.XmlTextReader = New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema))
            schemaReader.DtdProcessing = Global.System.Xml.DtdProcessing.Prohibit
            ds.ReadXmlSchema(schemaReader)
            If (Not (ds.Tables("countrytable")) Is Nothing) Then
                MyBase.Tables.Add(New countrytableDataTable(ds.Tables("countrytable")))
            End If
            If (Not (ds.Tables("grouptable")) Is Nothing) Then
                MyBase.Tables.Add(New grouptableDataTable(ds.Tables("grouptable")))
            End If
            If (Not (ds.Tables("contactgroup")) Is Nothing) Then
                MyBase.Tables.Add(New contactgroupDataTable(ds.Tables("contactgroup")))
            End If
            If (Not (ds.Tables("messagebody")) Is Nothing) Then
                MyBase.Tables.Add(New messagebodyDataTable(ds.Tables("messagebody")))
            End If
            If (Not (ds.Tables("queuemessage")) Is Nothing) Then
                MyBase.Tables.Add(New queuemessageDataTable(ds.Tables("queuemessage")))
            End If
            If (Not (ds.Tables("contactwithcountry")) Is Nothing) Then
                MyBase.Tables.Add(New contactwithcountryDataTable(ds.Tables("contactwithcountry")))
            End If
            If (Not (ds.Tables("MIRERA_Contacts")) Is Nothing) Then
                MyBase.Tables.Add(New MIRERA_ContactsDataTable(ds.Tables("MIRERA_Contacts")))
            End If
            If (Not (ds.Tables("Batches")) Is Nothing) Then
                MyBase.Tables.Add(New BatchesDataTable(ds.Tables("Batches")))
            End If
            If (Not (ds.Tables("Messages")) Is Nothing) Then
                MyBase.Tables.Add(New MessagesDataTable(ds.Tables("Messages")))
            End If
            If (Not (ds.Tables("dbo_MIRERA_DefCountryGMT")) Is Nothing) Then
                MyBase.Tables.Add(New dbo_MIRERA_DefCountryGMTDataTable(ds.Tables("dbo_MIRERA_DefCountryGMT")))
            End If
            If (Not (ds.Tables("BatchRcvList")) Is Nothing) Then
                MyBase.Tables.Add(New BatchRcvListDataTable(ds.Tables("BatchRcvList")))
            End If
            If (Not (ds.Tables("BatchReceivers")) Is Nothing) Then
                MyBase.Tables.Add(New BatchReceiversDataTable(ds.Tables("BatchReceivers")))
            End If
            If (Not (ds.Tables("MIRERA_ContactsFullNameBybatch")) Is Nothing) Then
                MyBase.Tables.Add(New MIRERA_ContactsFullNameBybatchDataTable(ds.Tables("MIRERA_ContactsFullNameBybatch")))
            End If
            If (Not (ds.Tables("grouptableByBatch")) Is Nothing) Then
                MyBase.Tables.Add(New grouptableByBatchDataTable(ds.Tables("grouptableByBatch")))
            End If
            If (Not (ds.Tables("BatchRcvListAdditionalNb")) Is Nothing) Then
                MyBase.Tables.Add(New BatchRcvListAdditionalNbDataTable(ds.Tables("BatchRcvListAdditionalNb")))
            End If
            If (Not (ds.Tables("BatchRcvListUploadFile")) Is Nothing) Then
                MyBase.Tables.Add(New BatchRcvListUploadFileDataTable(ds.Tables("BatchRcvListUploadFile")))
            End If
            If (Not (ds.Tables("Contact_Country")) Is Nothing) Then
                MyBase.Tables.Add(New Contact_CountryDataTable(ds.Tables("Contact_Country")))
            End If
            If (Not (ds.Tables("ServerContactGroupSync")) Is Nothing) Then
                MyBase.Tables.Add(New ServerContactGroupSyncDataTable(ds.Tables("ServerContactGroupSync")))
            End If
            If (Not (ds.Tables("ServerContactGroupContactSync")) Is Nothing) Then
                MyBase.Tables.Add(New ServerContactGroupContactSyncDataTable(ds.Tables("ServerContactGroupContactSync")))
            End If
            If (Not (ds.Tables("ServerContactSync")) Is Nothing) Then
                MyBase.Tables.Add(New ServerContactSyncDataTable(ds.Tables("ServerContactSync")))
            End If
            If (Not (ds.Tables("contactgroup1")) Is Nothing) Then
                MyBase.Tables.Add(New contactgroup1DataTable(ds.Tables("contactgroup1")))
            End If
            If (Not (ds.Tables("Deletedcontact")) Is Nothing) Then
                MyBase.Tables.Add(New DeletedcontactDataTable(ds.Tables("Deletedcontact")))
            End If
            If (Not (ds.Tables("DeletedContactGroup")) Is Nothing) Then
                MyBase.Tables.Add(New DeletedContactGroupDataTable(ds.Tables("DeletedContactGroup")))
            End If
            If (Not (ds.Tables("DeletedGroup")) Is Nothing) Then
                MyBase.Tables.Add(New DeletedGroupDataTable(ds.Tables("DeletedGroup")))
            End If
            If (Not (ds.Tables("DeliveryReport")) Is Nothing) Then
                MyBase.Tables.Add(New DeliveryReportDataTable(ds.Tables("DeliveryReport")))
            End If
            If (Not (ds.Tables("TransferBalance")) Is Nothing) Then
                MyBase.Tables.Add(New TransferBalanceDataTable(ds.Tables("TransferBalance")))
            End If
            If (Not (ds.Tables("DeliveryReportForBatchid")) Is Nothing) Then
                MyBase.Tables.Add(New DeliveryReportForBatchidDataTable(ds.Tables("DeliveryReportForBatchid")))
            End If
            If (Not (ds.Tables("MIRERA_ContactsFullName")) Is Nothing) Then
                MyBase.Tables.Add(New MIRERA_ContactsFullNameDataTable(ds.Tables("MIRERA_ContactsFullName")))
            End If
            If (Not (ds.Tables("BatchStatus")) Is Nothing) Then
                MyBase.Tables.Add(New BatchStatusDataTable(ds.Tables("BatchStatus")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Dim schemaReader As Global.System.Xml.XmlTextReader = New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema))
            schemaReader.DtdProcessing = Global.System.Xml.DtdProcessing.Prohibit
            Me.ReadXmlSchema(schemaReader)
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property countrytable() As countrytableDataTable
        Get
            Return Me.tablecountrytable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property grouptable() As grouptableDataTable
        Get
            Return Me.tablegrouptable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property contactgroup() As contactgroupDataTable
        Get
            Return Me.tablecontactgroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property messagebody() As messagebodyDataTable
        Get
            Return Me.tablemessagebody
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property queuemessage() As queuemessageDataTable
        Get
            Return Me.tablequeuemessage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property contactwithcountry() As contactwithcountryDataTable
        Get
            Return Me.tablecontactwithcountry
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MIRERA_Contacts() As MIRERA_ContactsDataTable
        Get
            Return Me.tableMIRERA_Contacts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Batches() As BatchesDataTable
        Get
            Return Me.tableBatches
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Messages() As MessagesDataTable
        Get
            Return Me.tableMessages
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dbo_MIRERA_DefCountryGMT() As dbo_MIRERA_DefCountryGMTDataTable
        Get
            Return Me.tabledbo_MIRERA_DefCountryGMT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BatchRcvList() As BatchRcvListDataTable
        Get
            Return Me.tableBatchRcvList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BatchReceivers() As BatchReceiversDataTable
        Get
            Return Me.tableBatchReceivers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MIRERA_ContactsFullNameBybatch() As MIRERA_ContactsFullNameBybatchDataTable
        Get
            Return Me.tableMIRERA_ContactsFullNameBybatch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property grouptableByBatch() As grouptableByBatchDataTable
        Get
            Return Me.tablegrouptableByBatch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BatchRcvListAdditionalNb() As BatchRcvListAdditionalNbDataTable
        Get
            Return Me.tableBatchRcvListAdditionalNb
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BatchRcvListUploadFile() As BatchRcvListUploadFileDataTable
        Get
            Return Me.tableBatchRcvListUploadFile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Contact_Country() As Contact_CountryDataTable
        Get
            Return Me.tableContact_Country
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ServerContactGroupSync() As ServerContactGroupSyncDataTable
        Get
            Return Me.tableServerContactGroupSync
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ServerContactGroupContactSync() As ServerContactGroupContactSyncDataTable
        Get
            Return Me.tableServerContactGroupContactSync
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ServerContactSync() As ServerContactSyncDataTable
        Get
            Return Me.tableServerContactSync
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property contactgroup1() As contactgroup1DataTable
        Get
            Return Me.tablecontactgroup1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Deletedcontact() As DeletedcontactDataTable
        Get
            Return Me.tableDeletedcontact
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DeletedContactGroup() As DeletedContactGroupDataTable
        Get
            Return Me.tableDeletedContactGroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DeletedGroup() As DeletedGroupDataTable
        Get
            Return Me.tableDeletedGroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DeliveryReport() As DeliveryReportDataTable
        Get
            Return Me.tableDeliveryReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TransferBalance() As TransferBalanceDataTable
        Get
            Return Me.tableTransferBalance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DeliveryReportForBatchid() As DeliveryReportForBatchidDataTable
        Get
            Return Me.tableDeliveryReportForBatchid
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MIRERA_ContactsFullName() As MIRERA_ContactsFullNameDataTable
        Get
            Return Me.tableMIRERA_ContactsFullName
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BatchStatus() As BatchStatusDataTable
        Get
            Return Me.tableBatchStatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As jalnerelds = CType(MyBase.Clone,jalnerelds)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("countrytable")) Is Nothing) Then
                MyBase.Tables.Add(New countrytableDataTable(ds.Tables("countrytable")))
            End If
            If (Not (ds.Tables("grouptable")) Is Nothing) Then
                MyBase.Tables.Add(New grouptableDataTable(ds.Tables("grouptable")))
            End If
            If (Not (ds.Tables("contactgroup")) Is Nothing) Then
                MyBase.Tables.Add(New contactgroupDataTable(ds.Tables("contactgroup")))
            End If
            If (Not (ds.Tables("messagebody")) Is Nothing) Then
                MyBase.Tables.Add(New messagebodyDataTable(ds.Tables("messagebody")))
            End If
            If (Not (ds.Tables("queuemessage")) Is Nothing) Then
                MyBase.Tables.Add(New queuemessageDataTable(ds.Tables("queuemessage")))
            End If
            If (Not (ds.Tables("contactwithcountry")) Is Nothing) Then
                MyBase.Tables.Add(New contactwithcountryDataTable(ds.Tables("contactwithcountry")))
            End If
            If (Not (ds.Tables("MIRERA_Contacts")) Is Nothing) Then
                MyBase.Tables.Add(New MIRERA_ContactsDataTable(ds.Tables("MIRERA_Contacts")))
            End If
            If (Not (ds.Tables("Batches")) Is Nothing) Then
                MyBase.Tables.Add(New BatchesDataTable(ds.Tables("Batches")))
            End If
            If (Not (ds.Tables("Messages")) Is Nothing) Then
                MyBase.Tables.Add(New MessagesDataTable(ds.Tables("Messages")))
            End If
            If (Not (ds.Tables("dbo_MIRERA_DefCountryGMT")) Is Nothing) Then
                MyBase.Tables.Add(New dbo_MIRERA_DefCountryGMTDataTable(ds.Tables("dbo_MIRERA_DefCountryGMT")))
            End If
            If (Not (ds.Tables("BatchRcvList")) Is Nothing) Then
                MyBase.Tables.Add(New BatchRcvListDataTable(ds.Tables("BatchRcvList")))
            End If
            If (Not (ds.Tables("BatchReceivers")) Is Nothing) Then
                MyBase.Tables.Add(New BatchReceiversDataTable(ds.Tables("BatchReceivers")))
            End If
            If (Not (ds.Tables("MIRERA_ContactsFullNameBybatch")) Is Nothing) Then
                MyBase.Tables.Add(New MIRERA_ContactsFullNameBybatchDataTable(ds.Tables("MIRERA_ContactsFullNameBybatch")))
            End If
            If (Not (ds.Tables("grouptableByBatch")) Is Nothing) Then
                MyBase.Tables.Add(New grouptableByBatchDataTable(ds.Tables("grouptableByBatch")))
            End If
            If (Not (ds.Tables("BatchRcvListAdditionalNb")) Is Nothing) Then
                MyBase.Tables.Add(New BatchRcvListAdditionalNbDataTable(ds.Tables("BatchRcvListAdditionalNb")))
            End If
            If (Not (ds.Tables("BatchRcvListUploadFile")) Is Nothing) Then
                MyBase.Tables.Add(New BatchRcvListUploadFileDataTable(ds.Tables("BatchRcvListUploadFile")))
            End If
            If (Not (ds.Tables("Contact_Country")) Is Nothing) Then
                MyBase.Tables.Add(New Contact_CountryDataTable(ds.Tables("Contact_Country")))
            End If
            If (Not (ds.Tables("ServerContactGroupSync")) Is Nothing) Then
                MyBase.Tables.Add(New ServerContactGroupSyncDataTable(ds.Tables("ServerContactGroupSync")))
            End If
            If (Not (ds.Tables("ServerContactGroupContactSync")) Is Nothing) Then
                MyBase.Tables.Add(New ServerContactGroupContactSyncDataTable(ds.Tables("ServerContactGroupContactSync")))
            End If
            If (Not (ds.Tables("ServerContactSync")) Is Nothing) Then
                MyBase.Tables.Add(New ServerContactSyncDataTable(ds.Tables("ServerContactSync")))
            End If
            If (Not (ds.Tables("contactgroup1")) Is Nothing) Then
                MyBase.Tables.Add(New contactgroup1DataTable(ds.Tables("contactgroup1")))
            End If
            If (Not (ds.Tables("Deletedcontact")) Is Nothing) Then
                MyBase.Tables.Add(New DeletedcontactDataTable(ds.Tables("Deletedcontact")))
            End If
            If (Not (ds.Tables("DeletedContactGroup")) Is Nothing) Then
                MyBase.Tables.Add(New DeletedContactGroupDataTable(ds.Tables("DeletedContactGroup")))
            End If
            If (Not (ds.Tables("DeletedGroup")) Is Nothing) Then
                MyBase.Tables.Add(New DeletedGroupDataTable(ds.Tables("DeletedGroup")))
            End If
            If (Not (ds.Tables("DeliveryReport")) Is Nothing) Then
                MyBase.Tables.Add(New DeliveryReportDataTable(ds.Tables("DeliveryReport")))
            End If
            If (Not (ds.Tables("TransferBalance")) Is Nothing) Then
                MyBase.Tables.Add(New TransferBalanceDataTable(ds.Tables("TransferBalance")))
            End If
            If (Not (ds.Tables("DeliveryReportForBatchid")) Is Nothing) Then
                MyBase.Tables.Add(New DeliveryReportForBatchidDataTable(ds.Tables("DeliveryReportForBatchid")))
            End If
            If (Not (ds.Tables("MIRERA_ContactsFullName")) Is Nothing) Then
                MyBase.Tables.Add(New MIRERA_ContactsFullNameDataTable(ds.Tables("MIRERA_ContactsFullName")))
            End If
            If (Not (ds.Tables("BatchStatus")) Is Nothing) Then
                MyBase.Tables.Add(New BatchStatusDataTable(ds.Tables("BatchStatus")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
End Class
