Option Strict Off
Option Explicit On

Partial Public Class jalnerelds
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BatchStatusDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BatchStatusRowDeletingEvent) Is Nothing) Then
                RaiseEvent BatchStatusRowDeleting(Me, New BatchStatusRowChangeEvent(CType(e.Row,BatchStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBatchStatusRow(ByVal row As BatchStatusRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As jalnerelds = New jalnerelds()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BatchStatusDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class countrytableRow
        Inherits Global.System.Data.DataRow
        
        Private tablecountrytable As countrytableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecountrytable = CType(Me.Table,countrytableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcountry() As Integer
            Get
                Return CType(Me(Me.tablecountrytable.idcountryColumn),Integer)
            End Get
            Set
                Me(Me.tablecountrytable.idcountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property countrycallingcode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecountrytable.countrycallingcodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'countrycallingcode' in table 'countrytable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecountrytable.countrycallingcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property coutryname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecountrytable.coutrynameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'coutryname' in table 'countrytable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecountrytable.coutrynameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscountrycallingcodeNull() As Boolean
            Return Me.IsNull(Me.tablecountrytable.countrycallingcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcountrycallingcodeNull()
            Me(Me.tablecountrytable.countrycallingcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscoutrynameNull() As Boolean
            Return Me.IsNull(Me.tablecountrytable.coutrynameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcoutrynameNull()
            Me(Me.tablecountrytable.coutrynameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetcontactwithcountryRows() As contactwithcountryRow()
            If (Me.Table.ChildRelations("countrytablecontacttable1") Is Nothing) Then
                Return New contactwithcountryRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("countrytablecontacttable1")),contactwithcountryRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class grouptableRow
        Inherits Global.System.Data.DataRow
        
        Private tablegrouptable As grouptableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegrouptable = CType(Me.Table,grouptableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idgroup() As Integer
            Get
                Return CType(Me(Me.tablegrouptable.idgroupColumn),Integer)
            End Get
            Set
                Me(Me.tablegrouptable.idgroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property groupname() As String
            Get
                Try 
                    Return CType(Me(Me.tablegrouptable.groupnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'groupname' in table 'grouptable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegrouptable.groupnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgroupnameNull() As Boolean
            Return Me.IsNull(Me.tablegrouptable.groupnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgroupnameNull()
            Me(Me.tablegrouptable.groupnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getcontactgroup1Rows() As contactgroup1Row()
            If (Me.Table.ChildRelations("grouptablecontactgroup2") Is Nothing) Then
                Return New contactgroup1Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("grouptablecontactgroup2")),contactgroup1Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class contactgroupRow
        Inherits Global.System.Data.DataRow
        
        Private tablecontactgroup As contactgroupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecontactgroup = CType(Me.Table,contactgroupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcontactgroup() As Integer
            Get
                Return CType(Me(Me.tablecontactgroup.idcontactgroupColumn),Integer)
            End Get
            Set
                Me(Me.tablecontactgroup.idcontactgroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property linkidcontact() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecontactgroup.linkidcontactColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'linkidcontact' in table 'contactgroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactgroup.linkidcontactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property linkidgroup() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecontactgroup.linkidgroupColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'linkidgroup' in table 'contactgroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactgroup.linkidgroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contactwithcountryRow() As contactwithcountryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("contacttablecontactgroup1")),contactwithcountryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("contacttablecontactgroup1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property grouptableByBatchRow() As grouptableByBatchRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("grouptablecontactgroup1")),grouptableByBatchRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("grouptablecontactgroup1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslinkidcontactNull() As Boolean
            Return Me.IsNull(Me.tablecontactgroup.linkidcontactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlinkidcontactNull()
            Me(Me.tablecontactgroup.linkidcontactColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslinkidgroupNull() As Boolean
            Return Me.IsNull(Me.tablecontactgroup.linkidgroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlinkidgroupNull()
            Me(Me.tablecontactgroup.linkidgroupColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class messagebodyRow
        Inherits Global.System.Data.DataRow
        
        Private tablemessagebody As messagebodyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemessagebody = CType(Me.Table,messagebodyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idmessage() As Integer
            Get
                Return CType(Me(Me.tablemessagebody.idmessageColumn),Integer)
            End Get
            Set
                Me(Me.tablemessagebody.idmessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property messagebody() As String
            Get
                Try 
                    Return CType(Me(Me.tablemessagebody.messagebodyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'messagebody' in table 'messagebody' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemessagebody.messagebodyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property createdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablemessagebody.createdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'createdate' in table 'messagebody' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemessagebody.createdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmessagebodyNull() As Boolean
            Return Me.IsNull(Me.tablemessagebody.messagebodyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmessagebodyNull()
            Me(Me.tablemessagebody.messagebodyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscreatedateNull() As Boolean
            Return Me.IsNull(Me.tablemessagebody.createdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcreatedateNull()
            Me(Me.tablemessagebody.createdateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class queuemessageRow
        Inherits Global.System.Data.DataRow
        
        Private tablequeuemessage As queuemessageDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablequeuemessage = CType(Me.Table,queuemessageDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idqueue() As Integer
            Get
                Return CType(Me(Me.tablequeuemessage.idqueueColumn),Integer)
            End Get
            Set
                Me(Me.tablequeuemessage.idqueueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property queuenumbertosend() As String
            Get
                Try 
                    Return CType(Me(Me.tablequeuemessage.queuenumbertosendColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'queuenumbertosend' in table 'queuemessage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeuemessage.queuenumbertosendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property queuemessagebody() As String
            Get
                Try 
                    Return CType(Me(Me.tablequeuemessage.queuemessagebodyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'queuemessagebody' in table 'queuemessage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeuemessage.queuemessagebodyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property queueetat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablequeuemessage.queueetatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'queueetat' in table 'queuemessage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeuemessage.queueetatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqueuenumbertosendNull() As Boolean
            Return Me.IsNull(Me.tablequeuemessage.queuenumbertosendColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqueuenumbertosendNull()
            Me(Me.tablequeuemessage.queuenumbertosendColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqueuemessagebodyNull() As Boolean
            Return Me.IsNull(Me.tablequeuemessage.queuemessagebodyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqueuemessagebodyNull()
            Me(Me.tablequeuemessage.queuemessagebodyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqueueetatNull() As Boolean
            Return Me.IsNull(Me.tablequeuemessage.queueetatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqueueetatNull()
            Me(Me.tablequeuemessage.queueetatColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class contactwithcountryRow
        Inherits Global.System.Data.DataRow
        
        Private tablecontactwithcountry As contactwithcountryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecontactwithcountry = CType(Me.Table,contactwithcountryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcontact() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecontactwithcountry.idcontactColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcontact' in table 'contactwithcountry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactwithcountry.idcontactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contactname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontactwithcountry.contactnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'contactname' in table 'contactwithcountry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactwithcountry.contactnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contactphonenumber() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontactwithcountry.contactphonenumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'contactphonenumber' in table 'contactwithcountry' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactwithcountry.contactphonenumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prefixcontact() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontactwithcountry.PrefixcontactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prefixcontact' in table 'contactwithcountry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactwithcountry.PrefixcontactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property linkidcontry() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecontactwithcountry.linkidcontryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'linkidcontry' in table 'contactwithcountry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactwithcountry.linkidcontryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property birthdaycontact() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecontactwithcountry.birthdaycontactColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'birthdaycontact' in table 'contactwithcountry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactwithcountry.birthdaycontactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcountry() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecontactwithcountry.idcountryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcountry' in table 'contactwithcountry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactwithcountry.idcountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property coutryname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontactwithcountry.coutrynameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'coutryname' in table 'contactwithcountry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactwithcountry.coutrynameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property countrycallingcode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecontactwithcountry.countrycallingcodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'countrycallingcode' in table 'contactwithcountry' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactwithcountry.countrycallingcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property countrytableRow() As countrytableRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("countrytablecontacttable1")),countrytableRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("countrytablecontacttable1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcontactNull() As Boolean
            Return Me.IsNull(Me.tablecontactwithcountry.idcontactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcontactNull()
            Me(Me.tablecontactwithcountry.idcontactColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscontactnameNull() As Boolean
            Return Me.IsNull(Me.tablecontactwithcountry.contactnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcontactnameNull()
            Me(Me.tablecontactwithcountry.contactnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscontactphonenumberNull() As Boolean
            Return Me.IsNull(Me.tablecontactwithcountry.contactphonenumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcontactphonenumberNull()
            Me(Me.tablecontactwithcountry.contactphonenumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrefixcontactNull() As Boolean
            Return Me.IsNull(Me.tablecontactwithcountry.PrefixcontactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrefixcontactNull()
            Me(Me.tablecontactwithcountry.PrefixcontactColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslinkidcontryNull() As Boolean
            Return Me.IsNull(Me.tablecontactwithcountry.linkidcontryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlinkidcontryNull()
            Me(Me.tablecontactwithcountry.linkidcontryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbirthdaycontactNull() As Boolean
            Return Me.IsNull(Me.tablecontactwithcountry.birthdaycontactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbirthdaycontactNull()
            Me(Me.tablecontactwithcountry.birthdaycontactColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcountryNull() As Boolean
            Return Me.IsNull(Me.tablecontactwithcountry.idcountryColumn)
        End Function
        
    End Class
    
End Class
