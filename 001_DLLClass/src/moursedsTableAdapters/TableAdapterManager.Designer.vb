Namespace moursedsTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSDesigner" & _
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _countrytableTableAdapter As countrytableTableAdapter
        
        Private _grouptableTableAdapter As grouptableTableAdapter
        
        Private _contactgroupTableAdapter As contactgroupTableAdapter
        
        Private _messagebodyTableAdapter As messagebodyTableAdapter
        
        Private _queuemessageTableAdapter As queuemessageTableAdapter
        
        Private _mireRa_ContactsTableAdapter As MIRERA_ContactsTableAdapter
        
        Private _batchesTableAdapter As BatchesTableAdapter
        
        Private _messagesTableAdapter As MessagesTableAdapter
        
        Private _dbo_MIRERA_DefCountryGMTTableAdapter As dbo_MIRERA_DefCountryGMTTableAdapter
        
        Private _batchRcvListTableAdapter As BatchRcvListTableAdapter
        
        Private _batchReceiversTableAdapter As BatchReceiversTableAdapter
        
        Private _mireRa_ContactsFullNameBybatchTableAdapter As MIRERA_ContactsFullNameBybatchTableAdapter
        
        Private _grouptableByBatchTableAdapter As grouptableByBatchTableAdapter
        
        Private _batchRcvListAdditionalNbTableAdapter As BatchRcvListAdditionalNbTableAdapter
        
        Private _batchRcvListUploadFileTableAdapter As BatchRcvListUploadFileTableAdapter
        
        Private _serverContactGroupSyncTableAdapter As ServerContactGroupSyncTableAdapter
        
        Private _serverContactGroupContactSyncTableAdapter As ServerContactGroupContactSyncTableAdapter
        
        Private _serverContactSyncTableAdapter As ServerContactSyncTableAdapter
        
        Private _contactgroup1TableAdapter As contactgroup1TableAdapter
        
        Private _deletedcontactTableAdapter As DeletedcontactTableAdapter
        
        Private _deletedContactGroupTableAdapter As DeletedContactGroupTableAdapter
        
        Private _deletedGroupTableAdapter As DeletedGroupTableAdapter
        
        Private _deliveryReportTableAdapter As DeliveryReportTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set(ByVal value As UpdateOrderOption)
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD" & _
            "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")> _
        Public Property countrytableTableAdapter() As countrytableTableAdapter
            Get
                Return Me._countrytableTableAdapter
            End Get
            Set(ByVal value As countrytableTableAdapter)
                Me._countrytableTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD" & _
            "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")> _
        Public Property grouptableTableAdapter() As grouptableTableAdapter
            Get
                Return Me._grouptableTableAdapter
            End Get
            Set(ByVal value As grouptableTableAdapter)
                Me._grouptableTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD" & _
            "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")> _
        Public Property contactgroupTableAdapter() As contactgroupTableAdapter
            Get
                Return Me._contactgroupTableAdapter
            End Get
            Set(ByVal value As contactgroupTableAdapter)
                Me._contactgroupTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD" & _
            "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")> _
        Public Property messagebodyTableAdapter() As messagebodyTableAdapter
            Get
                Return Me._messagebodyTableAdapter
            End Get
            Set(ByVal value As messagebodyTableAdapter)
                Me._messagebodyTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD" & _
            "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")> _
        Public Property queuemessageTableAdapter() As queuemessageTableAdapter
            Get
                Return Me._queuemessageTableAdapter
            End Get
            Set(ByVal value As queuemessageTableAdapter)
                Me._queuemessageTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD" & _
            "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")> _
        Public Property MIRERA_ContactsTableAdapter() As MIRERA_ContactsTableAdapter
            Get
                Return Me._mireRa_ContactsTableAdapter
            End Get
            Set(ByVal value As MIRERA_ContactsTableAdapter)
                Me._mireRa_ContactsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD" & _
            "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")> _
        Public Property BatchesTableAdapter() As BatchesTableAdapter
            Get
                Return Me._batchesTableAdapter
            End Get
            Set(ByVal value As BatchesTableAdapter)
                Me._batchesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD" & _
            "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")> _
        Public Property MessagesTableAdapter() As MessagesTableAdapter
            Get
                Return Me._messagesTableAdapter
            End Get
            Set(ByVal value As MessagesTableAdapter)
                Me._messagesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD" & _
            "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")> _
        Public Property dbo_MIRERA_DefCountryGMTTableAdapter() As dbo_MIRERA_DefCountryGMTTableAdapter
            Get
                Return Me._dbo_MIRERA_DefCountryGMTTableAdapter
            End Get
            Set(ByVal value As dbo_MIRERA_DefCountryGMTTableAdapter)
                Me._dbo_MIRERA_DefCountryGMTTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD" & _
            "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")> _
        Public Property BatchRcvListTableAdapter() As BatchRcvListTableAdapter
            Get
                Return Me._batchRcvListTableAdapter
            End Get
            Set(ByVal value As BatchRcvListTableAdapter)
                Me._batchRcvListTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD" & _
            "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")> _
        Public Property BatchReceiversTableAdapter() As BatchReceiversTableAdapter
            Get
                Return Me._batchReceiversTableAdapter
            End Get
            Set(ByVal value As BatchReceiversTableAdapter)
                Me._batchReceiversTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD" & _
            "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")> _
        Public Property MIRERA_ContactsFullNameBybatchTableAdapter() As MIRERA_ContactsFullNameBybatchTableAdapter
            Get
                Return Me._mireRa_ContactsFullNameBybatchTableAdapter
            End Get
            Set(ByVal value As MIRERA_ContactsFullNameBybatchTableAdapter)
                Me._mireRa_ContactsFullNameBybatchTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD" & _
            "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")> _
        Public Property grouptableByBatchTableAdapter() As grouptableByBatchTableAdapter
            Get
                Return Me._grouptableByBatchTableAdapter
            End Get
            Set(ByVal value As grouptableByBatchTableAdapter)
                Me._grouptableByBatchTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD" & _
            "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")> _
        Public Property BatchRcvListAdditionalNbTableAdapter() As BatchRcvListAdditionalNbTableAdapter
            Get
                Return Me._batchRcvListAdditionalNbTableAdapter
            End Get
            Set(ByVal value As BatchRcvListAdditionalNbTableAdapter)
                Me._batchRcvListAdditionalNbTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD" & _
            "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")> _
        Public Property BatchRcvListUploadFileTableAdapter() As BatchRcvListUploadFileTableAdapter
            Get
                Return Me._batchRcvListUploadFileTableAdapter
            End Get
            Set(ByVal value As BatchRcvListUploadFileTableAdapter)
                Me._batchRcvListUploadFileTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD" & _
            "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")> _
        Public Property ServerContactGroupSyncTableAdapter() As ServerContactGroupSyncTableAdapter
            Get
                Return Me._serverContactGroupSyncTableAdapter
            End Get
            Set(ByVal value As ServerContactGroupSyncTableAdapter)
                Me._serverContactGroupSyncTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD" & _
            "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")> _
        Public Property ServerContactGroupContactSyncTableAdapter() As ServerContactGroupContactSyncTableAdapter
            Get
                Return Me._serverContactGroupContactSyncTableAdapter
            End Get
            Set(ByVal value As ServerContactGroupContactSyncTableAdapter)
                Me._serverContactGroupContactSyncTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD" & _
            "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")> _
        Public Property ServerContactSyncTableAdapter() As ServerContactSyncTableAdapter
            Get
                Return Me._serverContactSyncTableAdapter
            End Get
            Set(ByVal value As ServerContactSyncTableAdapter)
                Me._serverContactSyncTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD" & _
            "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")> _
        Public Property contactgroup1TableAdapter() As contactgroup1TableAdapter
            Get
                Return Me._contactgroup1TableAdapter
            End Get
            Set(ByVal value As contactgroup1TableAdapter)
                Me._contactgroup1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD" & _
            "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")> _
        Public Property DeletedcontactTableAdapter() As DeletedcontactTableAdapter
            Get
                Return Me._deletedcontactTableAdapter
            End Get
            Set(ByVal value As DeletedcontactTableAdapter)
                Me._deletedcontactTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD" & _
            "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")> _
        Public Property DeletedContactGroupTableAdapter() As DeletedContactGroupTableAdapter
            Get
                Return Me._deletedContactGroupTableAdapter
            End Get
            Set(ByVal value As DeletedContactGroupTableAdapter)
                Me._deletedContactGroupTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD" & _
            "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")> _
        Public Property DeletedGroupTableAdapter() As DeletedGroupTableAdapter
            Get
                Return Me._deletedGroupTableAdapter
            End Get
            Set(ByVal value As DeletedGroupTableAdapter)
                Me._deletedGroupTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD" & _
            "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")> _
        Public Property DeliveryReportTableAdapter() As DeliveryReportTableAdapter
            Get
                Return Me._deliveryReportTableAdapter
            End Get
            Set(ByVal value As DeliveryReportTableAdapter)
                Me._deliveryReportTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set(ByVal value As Boolean)
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._countrytableTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._countrytableTableAdapter.Connection) Is Nothing)) Then
                    Return Me._countrytableTableAdapter.Connection
                End If
                If ((Not (Me._grouptableTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._grouptableTableAdapter.Connection) Is Nothing)) Then
                    Return Me._grouptableTableAdapter.Connection
                End If
                If ((Not (Me._contactgroupTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._contactgroupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._contactgroupTableAdapter.Connection
                End If
                If ((Not (Me._messagebodyTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._messagebodyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._messagebodyTableAdapter.Connection
                End If
                If ((Not (Me._queuemessageTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._queuemessageTableAdapter.Connection) Is Nothing)) Then
                    Return Me._queuemessageTableAdapter.Connection
                End If
                If ((Not (Me._mireRa_ContactsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._mireRa_ContactsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._mireRa_ContactsTableAdapter.Connection
                End If
                If ((Not (Me._batchesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._batchesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._batchesTableAdapter.Connection
                End If
                If ((Not (Me._messagesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._messagesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._messagesTableAdapter.Connection
                End If
                If ((Not (Me._dbo_MIRERA_DefCountryGMTTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._dbo_MIRERA_DefCountryGMTTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dbo_MIRERA_DefCountryGMTTableAdapter.Connection
                End If
                If ((Not (Me._batchRcvListTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._batchRcvListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._batchRcvListTableAdapter.Connection
                End If
                If ((Not (Me._batchReceiversTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._batchReceiversTableAdapter.Connection) Is Nothing)) Then
                    Return Me._batchReceiversTableAdapter.Connection
                End If
                If ((Not (Me._mireRa_ContactsFullNameBybatchTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._mireRa_ContactsFullNameBybatchTableAdapter.Connection) Is Nothing)) Then
                    Return Me._mireRa_ContactsFullNameBybatchTableAdapter.Connection
                End If
                If ((Not (Me._grouptableByBatchTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._grouptableByBatchTableAdapter.Connection) Is Nothing)) Then
                    Return Me._grouptableByBatchTableAdapter.Connection
                End If
                If ((Not (Me._batchRcvListAdditionalNbTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._batchRcvListAdditionalNbTableAdapter.Connection) Is Nothing)) Then
                    Return Me._batchRcvListAdditionalNbTableAdapter.Connection
                End If
                If ((Not (Me._batchRcvListUploadFileTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._batchRcvListUploadFileTableAdapter.Connection) Is Nothing)) Then
                    Return Me._batchRcvListUploadFileTableAdapter.Connection
                End If
                If ((Not (Me._serverContactGroupSyncTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._serverContactGroupSyncTableAdapter.Connection) Is Nothing)) Then
                    Return Me._serverContactGroupSyncTableAdapter.Connection
                End If
                If ((Not (Me._serverContactGroupContactSyncTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._serverContactGroupContactSyncTableAdapter.Connection) Is Nothing)) Then
                    Return Me._serverContactGroupContactSyncTableAdapter.Connection
                End If
                If ((Not (Me._serverContactSyncTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._serverContactSyncTableAdapter.Connection) Is Nothing)) Then
                    Return Me._serverContactSyncTableAdapter.Connection
                End If
                If ((Not (Me._contactgroup1TableAdapter) Is Nothing) _
                            AndAlso (Not (Me._contactgroup1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._contactgroup1TableAdapter.Connection
                End If
                If ((Not (Me._deletedcontactTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._deletedcontactTableAdapter.Connection) Is Nothing)) Then
                    Return Me._deletedcontactTableAdapter.Connection
                End If
                If ((Not (Me._deletedContactGroupTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._deletedContactGroupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._deletedContactGroupTableAdapter.Connection
                End If
                If ((Not (Me._deletedGroupTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._deletedGroupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._deletedGroupTableAdapter.Connection
                End If
                If ((Not (Me._deliveryReportTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._deliveryReportTableAdapter.Connection) Is Nothing)) Then
                    Return Me._deliveryReportTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set(ByVal value As Global.System.Data.IDbConnection)
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._countrytableTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._grouptableTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._contactgroupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._messagebodyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._queuemessageTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._mireRa_ContactsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._batchesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._messagesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dbo_MIRERA_DefCountryGMTTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._batchRcvListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._batchReceiversTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._mireRa_ContactsFullNameBybatchTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._grouptableByBatchTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._batchRcvListAdditionalNbTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._batchRcvListUploadFileTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._serverContactGroupSyncTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._serverContactGroupContactSyncTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._serverContactSyncTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._contactgroup1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._deletedcontactTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._deletedContactGroupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._deletedGroupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._deliveryReportTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
        '''<summary>
        '''Update rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function UpdateUpdatedRows(ByVal dataSet As mourseds, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._messagesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Messages.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._messagesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._countrytableTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.countrytable.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._countrytableTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._batchesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Batches.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._batchesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._grouptableByBatchTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.grouptableByBatch.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._grouptableByBatchTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._grouptableTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.grouptable.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._grouptableTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._serverContactGroupContactSyncTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.ServerContactGroupContactSync.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._serverContactGroupContactSyncTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._serverContactSyncTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.ServerContactSync.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._serverContactSyncTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._serverContactGroupSyncTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.ServerContactGroupSync.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._serverContactGroupSyncTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._deletedcontactTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Deletedcontact.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._deletedcontactTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._deletedContactGroupTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DeletedContactGroup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._deletedContactGroupTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._deletedGroupTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DeletedGroup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._deletedGroupTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._contactgroup1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.contactgroup1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._contactgroup1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._deliveryReportTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DeliveryReport.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._deliveryReportTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._batchRcvListUploadFileTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.BatchRcvListUploadFile.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._batchRcvListUploadFileTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._queuemessageTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.queuemessage.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._queuemessageTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._mireRa_ContactsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.MIRERA_Contacts.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._mireRa_ContactsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._contactgroupTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.contactgroup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._contactgroupTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._messagebodyTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.messagebody.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._messagebodyTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._dbo_MIRERA_DefCountryGMTTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.dbo_MIRERA_DefCountryGMT.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._dbo_MIRERA_DefCountryGMTTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._mireRa_ContactsFullNameBybatchTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.MIRERA_ContactsFullNameBybatch.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._mireRa_ContactsFullNameBybatchTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._batchRcvListAdditionalNbTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.BatchRcvListAdditionalNb.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._batchRcvListAdditionalNbTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._batchRcvListTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.BatchRcvList.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._batchRcvListTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._batchReceiversTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.BatchReceivers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._batchReceiversTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Insert rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function UpdateInsertedRows(ByVal dataSet As mourseds, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._messagesTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Messages.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing) _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._messagesTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._countrytableTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.countrytable.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing) _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._countrytableTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._batchesTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Batches.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing) _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._batchesTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._grouptableByBatchTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.grouptableByBatch.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing) _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._grouptableByBatchTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._grouptableTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.grouptable.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing) _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._grouptableTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._serverContactGroupContactSyncTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.ServerContactGroupContactSync.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing) _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._serverContactGroupContactSyncTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._serverContactSyncTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.ServerContactSync.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing) _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._serverContactSyncTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._serverContactGroupSyncTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.ServerContactGroupSync.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing) _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._serverContactGroupSyncTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._deletedcontactTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Deletedcontact.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing) _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._deletedcontactTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._deletedContactGroupTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.DeletedContactGroup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing) _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._deletedContactGroupTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._deletedGroupTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.DeletedGroup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing) _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._deletedGroupTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._contactgroup1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.contactgroup1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing) _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._contactgroup1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._deliveryReportTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.DeliveryReport.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing) _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._deliveryReportTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._batchRcvListUploadFileTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.BatchRcvListUploadFile.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing) _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._batchRcvListUploadFileTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._queuemessageTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.queuemessage.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing) _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._queuemessageTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._mireRa_ContactsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.MIRERA_Contacts.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing) _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._mireRa_ContactsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._contactgroupTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.contactgroup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing) _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._contactgroupTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._messagebodyTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.messagebody.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing) _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._messagebodyTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._dbo_MIRERA_DefCountryGMTTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.dbo_MIRERA_DefCountryGMT.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing) _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._dbo_MIRERA_DefCountryGMTTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._mireRa_ContactsFullNameBybatchTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.MIRERA_ContactsFullNameBybatch.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing) _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._mireRa_ContactsFullNameBybatchTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._batchRcvListAdditionalNbTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.BatchRcvListAdditionalNb.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing) _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._batchRcvListAdditionalNbTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._batchRcvListTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.BatchRcvList.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing) _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._batchRcvListTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._batchReceiversTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.BatchReceivers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing) _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._batchReceiversTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Delete rows in bottom-up order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function UpdateDeletedRows(ByVal dataSet As mourseds, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._batchReceiversTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.BatchReceivers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing) _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._batchReceiversTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._batchRcvListTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.BatchRcvList.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing) _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._batchRcvListTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._batchRcvListAdditionalNbTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.BatchRcvListAdditionalNb.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing) _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._batchRcvListAdditionalNbTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._mireRa_ContactsFullNameBybatchTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.MIRERA_ContactsFullNameBybatch.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing) _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._mireRa_ContactsFullNameBybatchTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._dbo_MIRERA_DefCountryGMTTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.dbo_MIRERA_DefCountryGMT.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing) _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dbo_MIRERA_DefCountryGMTTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._messagebodyTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.messagebody.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing) _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._messagebodyTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._contactgroupTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.contactgroup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing) _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._contactgroupTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._mireRa_ContactsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.MIRERA_Contacts.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing) _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._mireRa_ContactsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._queuemessageTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.queuemessage.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing) _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._queuemessageTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._batchRcvListUploadFileTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.BatchRcvListUploadFile.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing) _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._batchRcvListUploadFileTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._deliveryReportTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DeliveryReport.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing) _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._deliveryReportTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._contactgroup1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.contactgroup1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing) _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._contactgroup1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._deletedGroupTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DeletedGroup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing) _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._deletedGroupTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._deletedContactGroupTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DeletedContactGroup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing) _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._deletedContactGroupTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._deletedcontactTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Deletedcontact.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing) _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._deletedcontactTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._serverContactGroupSyncTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.ServerContactGroupSync.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing) _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._serverContactGroupSyncTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._serverContactSyncTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.ServerContactSync.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing) _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._serverContactSyncTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._serverContactGroupContactSyncTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.ServerContactGroupContactSync.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing) _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._serverContactGroupContactSyncTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._grouptableTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.grouptable.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing) _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._grouptableTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._grouptableByBatchTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.grouptableByBatch.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing) _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._grouptableByBatchTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._batchesTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Batches.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing) _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._batchesTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._countrytableTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.countrytable.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing) _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._countrytableTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._messagesTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Messages.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing) _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._messagesTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Remove inserted rows that become updated rows after calling TableAdapter.Update(inserted rows) first
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function GetRealUpdatedRows(ByVal updatedRows() As Global.System.Data.DataRow, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
            If ((updatedRows Is Nothing)  _
                        OrElse (updatedRows.Length < 1)) Then
                Return updatedRows
            End If
            If ((allAddedRows Is Nothing)  _
                        OrElse (allAddedRows.Count < 1)) Then
                Return updatedRows
            End If
            Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim i As Integer = 0
            Do While (i < updatedRows.Length)
                Dim row As Global.System.Data.DataRow = updatedRows(i)
                If (allAddedRows.Contains(row) = False) Then
                    realUpdatedRows.Add(row)
                End If
                i = (i + 1)
            Loop
            Return realUpdatedRows.ToArray
        End Function
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function UpdateAll(ByVal dataSet As mourseds) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = False) Then
                Return 0
            End If
            If ((Not (Me._countrytableTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._countrytableTableAdapter.Connection) = False)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection stri"& _
                        "ng.")
            End If
            If ((Not (Me._grouptableTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._grouptableTableAdapter.Connection) = False)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection stri"& _
                        "ng.")
            End If
            If ((Not (Me._contactgroupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._contactgroupTableAdapter.Connection) = False)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection stri"& _
                        "ng.")
            End If
            If ((Not (Me._messagebodyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._messagebodyTableAdapter.Connection) = False)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection stri"& _
                        "ng.")
            End If
            If ((Not (Me._queuemessageTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._queuemessageTableAdapter.Connection) = False)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection stri"& _
                        "ng.")
            End If
            If ((Not (Me._mireRa_ContactsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._mireRa_ContactsTableAdapter.Connection) = False)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection stri"& _
                        "ng.")
            End If
            If ((Not (Me._batchesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._batchesTableAdapter.Connection) = False)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection stri"& _
                        "ng.")
            End If
            If ((Not (Me._messagesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._messagesTableAdapter.Connection) = False)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection stri"& _
                        "ng.")
            End If
            If ((Not (Me._dbo_MIRERA_DefCountryGMTTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dbo_MIRERA_DefCountryGMTTableAdapter.Connection) = False)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection stri"& _
                        "ng.")
            End If
            If ((Not (Me._batchRcvListTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._batchRcvListTableAdapter.Connection) = False)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection stri"& _
                        "ng.")
            End If
            If ((Not (Me._batchReceiversTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._batchReceiversTableAdapter.Connection) = False)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection stri"& _
                        "ng.")
            End If
            If ((Not (Me._mireRa_ContactsFullNameBybatchTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._mireRa_ContactsFullNameBybatchTableAdapter.Connection) = False)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection stri"& _
                        "ng.")
            End If
            If ((Not (Me._grouptableByBatchTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._grouptableByBatchTableAdapter.Connection) = False)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection stri"& _
                        "ng.")
            End If
            If ((Not (Me._batchRcvListAdditionalNbTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._batchRcvListAdditionalNbTableAdapter.Connection) = False)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection stri"& _
                        "ng.")
            End If
            If ((Not (Me._batchRcvListUploadFileTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._batchRcvListUploadFileTableAdapter.Connection) = False)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection stri"& _
                        "ng.")
            End If
            If ((Not (Me._serverContactGroupSyncTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._serverContactGroupSyncTableAdapter.Connection) = False)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection stri"& _
                        "ng.")
            End If
            If ((Not (Me._serverContactGroupContactSyncTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._serverContactGroupContactSyncTableAdapter.Connection) = False)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection stri"& _
                        "ng.")
            End If
            If ((Not (Me._serverContactSyncTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._serverContactSyncTableAdapter.Connection) = False)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection stri"& _
                        "ng.")
            End If
            If ((Not (Me._contactgroup1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._contactgroup1TableAdapter.Connection) = False)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection stri"& _
                        "ng.")
            End If
            If ((Not (Me._deletedcontactTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._deletedcontactTableAdapter.Connection) = False)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection stri"& _
                        "ng.")
            End If
            If ((Not (Me._deletedContactGroupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._deletedContactGroupTableAdapter.Connection) = False)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection stri"& _
                        "ng.")
            End If
            If ((Not (Me._deletedGroupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._deletedGroupTableAdapter.Connection) = False)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection stri"& _
                        "ng.")
            End If
            If ((Not (Me._deliveryReportTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._deliveryReportTableAdapter.Connection) = False)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection stri"& _
                        "ng.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterMana"& _
                        "ger TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transact"& _
                        "ions or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._countrytableTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._countrytableTableAdapter, Me._countrytableTableAdapter.Connection)
                    Me._countrytableTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._countrytableTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._countrytableTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._countrytableTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._countrytableTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._grouptableTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._grouptableTableAdapter, Me._grouptableTableAdapter.Connection)
                    Me._grouptableTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._grouptableTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._grouptableTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._grouptableTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._grouptableTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._contactgroupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._contactgroupTableAdapter, Me._contactgroupTableAdapter.Connection)
                    Me._contactgroupTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._contactgroupTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._contactgroupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._contactgroupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._contactgroupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._messagebodyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._messagebodyTableAdapter, Me._messagebodyTableAdapter.Connection)
                    Me._messagebodyTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._messagebodyTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._messagebodyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._messagebodyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._messagebodyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._queuemessageTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._queuemessageTableAdapter, Me._queuemessageTableAdapter.Connection)
                    Me._queuemessageTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._queuemessageTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._queuemessageTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._queuemessageTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._queuemessageTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._mireRa_ContactsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._mireRa_ContactsTableAdapter, Me._mireRa_ContactsTableAdapter.Connection)
                    Me._mireRa_ContactsTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._mireRa_ContactsTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._mireRa_ContactsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._mireRa_ContactsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._mireRa_ContactsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._batchesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._batchesTableAdapter, Me._batchesTableAdapter.Connection)
                    Me._batchesTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._batchesTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._batchesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._batchesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._batchesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._messagesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._messagesTableAdapter, Me._messagesTableAdapter.Connection)
                    Me._messagesTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._messagesTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._messagesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._messagesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._messagesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dbo_MIRERA_DefCountryGMTTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dbo_MIRERA_DefCountryGMTTableAdapter, Me._dbo_MIRERA_DefCountryGMTTableAdapter.Connection)
                    Me._dbo_MIRERA_DefCountryGMTTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._dbo_MIRERA_DefCountryGMTTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._dbo_MIRERA_DefCountryGMTTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dbo_MIRERA_DefCountryGMTTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dbo_MIRERA_DefCountryGMTTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._batchRcvListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._batchRcvListTableAdapter, Me._batchRcvListTableAdapter.Connection)
                    Me._batchRcvListTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._batchRcvListTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._batchRcvListTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._batchRcvListTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._batchRcvListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._batchReceiversTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._batchReceiversTableAdapter, Me._batchReceiversTableAdapter.Connection)
                    Me._batchReceiversTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._batchReceiversTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._batchReceiversTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._batchReceiversTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._batchReceiversTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._mireRa_ContactsFullNameBybatchTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._mireRa_ContactsFullNameBybatchTableAdapter, Me._mireRa_ContactsFullNameBybatchTableAdapter.Connection)
                    Me._mireRa_ContactsFullNameBybatchTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._mireRa_ContactsFullNameBybatchTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._mireRa_ContactsFullNameBybatchTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._mireRa_ContactsFullNameBybatchTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._mireRa_ContactsFullNameBybatchTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._grouptableByBatchTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._grouptableByBatchTableAdapter, Me._grouptableByBatchTableAdapter.Connection)
                    Me._grouptableByBatchTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._grouptableByBatchTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._grouptableByBatchTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._grouptableByBatchTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._grouptableByBatchTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._batchRcvListAdditionalNbTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._batchRcvListAdditionalNbTableAdapter, Me._batchRcvListAdditionalNbTableAdapter.Connection)
                    Me._batchRcvListAdditionalNbTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._batchRcvListAdditionalNbTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._batchRcvListAdditionalNbTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._batchRcvListAdditionalNbTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._batchRcvListAdditionalNbTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._batchRcvListUploadFileTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._batchRcvListUploadFileTableAdapter, Me._batchRcvListUploadFileTableAdapter.Connection)
                    Me._batchRcvListUploadFileTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._batchRcvListUploadFileTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._batchRcvListUploadFileTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._batchRcvListUploadFileTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._batchRcvListUploadFileTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._serverContactGroupSyncTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._serverContactGroupSyncTableAdapter, Me._serverContactGroupSyncTableAdapter.Connection)
                    Me._serverContactGroupSyncTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._serverContactGroupSyncTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._serverContactGroupSyncTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._serverContactGroupSyncTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._serverContactGroupSyncTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._serverContactGroupContactSyncTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._serverContactGroupContactSyncTableAdapter, Me._serverContactGroupContactSyncTableAdapter.Connection)
                    Me._serverContactGroupContactSyncTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._serverContactGroupContactSyncTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._serverContactGroupContactSyncTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._serverContactGroupContactSyncTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._serverContactGroupContactSyncTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._serverContactSyncTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._serverContactSyncTableAdapter, Me._serverContactSyncTableAdapter.Connection)
                    Me._serverContactSyncTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._serverContactSyncTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._serverContactSyncTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._serverContactSyncTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._serverContactSyncTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._contactgroup1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._contactgroup1TableAdapter, Me._contactgroup1TableAdapter.Connection)
                    Me._contactgroup1TableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._contactgroup1TableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._contactgroup1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._contactgroup1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._contactgroup1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._deletedcontactTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._deletedcontactTableAdapter, Me._deletedcontactTableAdapter.Connection)
                    Me._deletedcontactTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._deletedcontactTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._deletedcontactTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._deletedcontactTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._deletedcontactTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._deletedContactGroupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._deletedContactGroupTableAdapter, Me._deletedContactGroupTableAdapter.Connection)
                    Me._deletedContactGroupTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._deletedContactGroupTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._deletedContactGroupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._deletedContactGroupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._deletedContactGroupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._deletedGroupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._deletedGroupTableAdapter, Me._deletedGroupTableAdapter.Connection)
                    Me._deletedGroupTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._deletedGroupTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._deletedGroupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._deletedGroupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._deletedGroupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._deliveryReportTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._deliveryReportTableAdapter, Me._deliveryReportTableAdapter.Connection)
                    Me._deliveryReportTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._deliveryReportTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._deliveryReportTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._deliveryReportTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._deliveryReportTableAdapter.Adapter)
                    End If
                End If
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit update -----------
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._countrytableTableAdapter) Is Nothing) Then
                    Me._countrytableTableAdapter.Connection = CType(revertConnections(Me._countrytableTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._countrytableTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._grouptableTableAdapter) Is Nothing) Then
                    Me._grouptableTableAdapter.Connection = CType(revertConnections(Me._grouptableTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._grouptableTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._contactgroupTableAdapter) Is Nothing) Then
                    Me._contactgroupTableAdapter.Connection = CType(revertConnections(Me._contactgroupTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._contactgroupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._messagebodyTableAdapter) Is Nothing) Then
                    Me._messagebodyTableAdapter.Connection = CType(revertConnections(Me._messagebodyTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._messagebodyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._queuemessageTableAdapter) Is Nothing) Then
                    Me._queuemessageTableAdapter.Connection = CType(revertConnections(Me._queuemessageTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._queuemessageTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._mireRa_ContactsTableAdapter) Is Nothing) Then
                    Me._mireRa_ContactsTableAdapter.Connection = CType(revertConnections(Me._mireRa_ContactsTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._mireRa_ContactsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._batchesTableAdapter) Is Nothing) Then
                    Me._batchesTableAdapter.Connection = CType(revertConnections(Me._batchesTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._batchesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._messagesTableAdapter) Is Nothing) Then
                    Me._messagesTableAdapter.Connection = CType(revertConnections(Me._messagesTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._messagesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dbo_MIRERA_DefCountryGMTTableAdapter) Is Nothing) Then
                    Me._dbo_MIRERA_DefCountryGMTTableAdapter.Connection = CType(revertConnections(Me._dbo_MIRERA_DefCountryGMTTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._dbo_MIRERA_DefCountryGMTTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._batchRcvListTableAdapter) Is Nothing) Then
                    Me._batchRcvListTableAdapter.Connection = CType(revertConnections(Me._batchRcvListTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._batchRcvListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._batchReceiversTableAdapter) Is Nothing) Then
                    Me._batchReceiversTableAdapter.Connection = CType(revertConnections(Me._batchReceiversTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._batchReceiversTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._mireRa_ContactsFullNameBybatchTableAdapter) Is Nothing) Then
                    Me._mireRa_ContactsFullNameBybatchTableAdapter.Connection = CType(revertConnections(Me._mireRa_ContactsFullNameBybatchTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._mireRa_ContactsFullNameBybatchTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._grouptableByBatchTableAdapter) Is Nothing) Then
                    Me._grouptableByBatchTableAdapter.Connection = CType(revertConnections(Me._grouptableByBatchTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._grouptableByBatchTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._batchRcvListAdditionalNbTableAdapter) Is Nothing) Then
                    Me._batchRcvListAdditionalNbTableAdapter.Connection = CType(revertConnections(Me._batchRcvListAdditionalNbTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._batchRcvListAdditionalNbTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._batchRcvListUploadFileTableAdapter) Is Nothing) Then
                    Me._batchRcvListUploadFileTableAdapter.Connection = CType(revertConnections(Me._batchRcvListUploadFileTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._batchRcvListUploadFileTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._serverContactGroupSyncTableAdapter) Is Nothing) Then
                    Me._serverContactGroupSyncTableAdapter.Connection = CType(revertConnections(Me._serverContactGroupSyncTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._serverContactGroupSyncTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._serverContactGroupContactSyncTableAdapter) Is Nothing) Then
                    Me._serverContactGroupContactSyncTableAdapter.Connection = CType(revertConnections(Me._serverContactGroupContactSyncTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._serverContactGroupContactSyncTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._serverContactSyncTableAdapter) Is Nothing) Then
                    Me._serverContactSyncTableAdapter.Connection = CType(revertConnections(Me._serverContactSyncTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._serverContactSyncTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._contactgroup1TableAdapter) Is Nothing) Then
                    Me._contactgroup1TableAdapter.Connection = CType(revertConnections(Me._contactgroup1TableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._contactgroup1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._deletedcontactTableAdapter) Is Nothing) Then
                    Me._deletedcontactTableAdapter.Connection = CType(revertConnections(Me._deletedcontactTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._deletedcontactTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._deletedContactGroupTableAdapter) Is Nothing) Then
                    Me._deletedContactGroupTableAdapter.Connection = CType(revertConnections(Me._deletedContactGroupTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._deletedContactGroupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._deletedGroupTableAdapter) Is Nothing) Then
                    Me._deletedGroupTableAdapter.Connection = CType(revertConnections(Me._deletedGroupTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._deletedGroupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._deliveryReportTableAdapter) Is Nothing) Then
                    Me._deliveryReportTableAdapter.Connection = CType(revertConnections(Me._deliveryReportTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._deliveryReportTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overridable Sub SortSelfReferenceRows(ByVal rows() As Global.System.Data.DataRow, ByVal relation As Global.System.Data.DataRelation, ByVal childFirst As Boolean)
            Global.System.Array.Sort(Of Global.System.Data.DataRow)(rows, New SelfReferenceComparer(relation, childFirst))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overridable Function MatchTableAdapterConnection(ByVal inputConnection As Global.System.Data.IDbConnection) As Boolean
            If (Not (Me._connection) Is Nothing) Then
                Return true
            End If
            If ((Me.Connection Is Nothing)  _
                        OrElse (inputConnection Is Nothing)) Then
                Return true
            End If
            If String.Equals(Me.Connection.ConnectionString, inputConnection.ConnectionString, Global.System.StringComparison.Ordinal) Then
                Return true
            End If
            Return false
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
        
        '''<summary>
        '''Used to sort self-referenced table's rows
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Private Class SelfReferenceComparer
            Inherits Object
            Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow)
            
            Private _relation As Global.System.Data.DataRelation
            
            Private _childFirst As Integer
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Friend Sub New(ByVal relation As Global.System.Data.DataRelation, ByVal childFirst As Boolean)
                MyBase.New
                Me._relation = relation
                If childFirst Then
                    Me._childFirst = -1
                Else
                    Me._childFirst = 1
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Private Function IsChildAndParent(ByVal child As Global.System.Data.DataRow, ByVal parent As Global.System.Data.DataRow) As Boolean
                Global.System.Diagnostics.Debug.Assert((Not (child) Is Nothing))
                Global.System.Diagnostics.Debug.Assert((Not (parent) Is Nothing))
                Dim newParent As Global.System.Data.DataRow = child.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.[Default])
                Do While ((Not (newParent) Is Nothing)  _
                            AndAlso ((Object.ReferenceEquals(newParent, child) = False)  _
                            AndAlso (Object.ReferenceEquals(newParent, parent) = False)))
                    newParent = newParent.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.[Default])
                Loop
                If (newParent Is Nothing) Then
                    newParent = child.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.Original)
                    Do While ((Not (newParent) Is Nothing)  _
                                AndAlso ((Object.ReferenceEquals(newParent, child) = False)  _
                                AndAlso (Object.ReferenceEquals(newParent, parent) = False)))
                        newParent = newParent.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.Original)
                    Loop
                End If
                If Object.ReferenceEquals(newParent, parent) Then
                    Return true
                End If
                Return false
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function Compare(ByVal row1 As Global.System.Data.DataRow, ByVal row2 As Global.System.Data.DataRow) As Integer Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow).Compare
                If Object.ReferenceEquals(row1, row2) Then
                    Return 0
                End If
                If (row1 Is Nothing) Then
                    Return -1
                End If
                If (row2 Is Nothing) Then
                    Return 1
                End If
                '---- Test for child row -----------
                If Me.IsChildAndParent(row1, row2) Then
                    Return Me._childFirst
                End If
                '---- Test for parent row -----------
                If Me.IsChildAndParent(row2, row1) Then
                    Return (-1 * Me._childFirst)
                End If
                '---- No relation found -----------
                Return 0
            End Function
        End Class
    End Class
End Namespace
