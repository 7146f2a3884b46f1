Option Strict Off
Option Explicit On

Partial Public Class jalnerelds
    Inherits Global.System.Data.DataSet
    
    Partial Public Class queuemessageDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event queuemessageRowChanged As queuemessageRowChangeEventHandler
        
        Public Event queuemessageRowDeleting As queuemessageRowChangeEventHandler
        
        Public Event queuemessageRowDeleted As queuemessageRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqueuemessageRow(ByVal row As queuemessageRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqueuemessageRow(ByVal queuenumbertosend As String, ByVal queuemessagebody As String, ByVal queueetat As Boolean) As queuemessageRow
            Dim rowqueuemessageRow As queuemessageRow = CType(Me.NewRow,queuemessageRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, queuenumbertosend, queuemessagebody, queueetat}
            rowqueuemessageRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqueuemessageRow)
            Return rowqueuemessageRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidqueue(ByVal idqueue As Integer) As queuemessageRow
            Return CType(Me.Rows.Find(New Object() {idqueue}),queuemessageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As queuemessageDataTable = CType(MyBase.Clone,queuemessageDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New queuemessageDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidqueue = MyBase.Columns("idqueue")
            Me.columnqueuenumbertosend = MyBase.Columns("queuenumbertosend")
            Me.columnqueuemessagebody = MyBase.Columns("queuemessagebody")
            Me.columnqueueetat = MyBase.Columns("queueetat")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidqueue = New Global.System.Data.DataColumn("idqueue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidqueue)
            Me.columnqueuenumbertosend = New Global.System.Data.DataColumn("queuenumbertosend", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqueuenumbertosend)
            Me.columnqueuemessagebody = New Global.System.Data.DataColumn("queuemessagebody", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqueuemessagebody)
            Me.columnqueueetat = New Global.System.Data.DataColumn("queueetat", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqueueetat)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidqueue}, true))
            Me.columnidqueue.AutoIncrement = true
            Me.columnidqueue.AllowDBNull = false
            Me.columnidqueue.Unique = true
            Me.columnqueuenumbertosend.MaxLength = 536870910
            Me.columnqueuemessagebody.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqueuemessageRow() As queuemessageRow
            Return CType(Me.NewRow,queuemessageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New queuemessageRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(queuemessageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.queuemessageRowChangedEvent) Is Nothing) Then
                RaiseEvent queuemessageRowChanged(Me, New queuemessageRowChangeEvent(CType(e.Row,queuemessageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.queuemessageRowChangingEvent) Is Nothing) Then
                RaiseEvent queuemessageRowChanging(Me, New queuemessageRowChangeEvent(CType(e.Row,queuemessageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.queuemessageRowDeletedEvent) Is Nothing) Then
                RaiseEvent queuemessageRowDeleted(Me, New queuemessageRowChangeEvent(CType(e.Row,queuemessageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.queuemessageRowDeletingEvent) Is Nothing) Then
                RaiseEvent queuemessageRowDeleting(Me, New queuemessageRowChangeEvent(CType(e.Row,queuemessageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovequeuemessageRow(ByVal row As queuemessageRow)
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
            attribute2.FixedValue = "queuemessageDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class contactwithcountryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidcontact As Global.System.Data.DataColumn
        
        Private columncontactname As Global.System.Data.DataColumn
        
        Private columncontactphonenumber As Global.System.Data.DataColumn
        
        Private columnPrefixcontact As Global.System.Data.DataColumn
        
        Private columnlinkidcontry As Global.System.Data.DataColumn
        
        Private columnbirthdaycontact As Global.System.Data.DataColumn
        
        Private columnidcountry As Global.System.Data.DataColumn
        
        Private columncoutryname As Global.System.Data.DataColumn
        
        Private columncountrycallingcode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "contactwithcountry"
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
        Public ReadOnly Property idcontactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcontact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property contactnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontactname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property contactphonenumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontactphonenumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrefixcontactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrefixcontact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property linkidcontryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlinkidcontry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property birthdaycontactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbirthdaycontact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property coutrynameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncoutryname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property countrycallingcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountrycallingcode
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As contactwithcountryRow
            Get
                Return CType(Me.Rows(index),contactwithcountryRow)
            End Get
        End Property
        
        Public Event contactwithcountryRowChanging As contactwithcountryRowChangeEventHandler
        
        Public Event contactwithcountryRowChanged As contactwithcountryRowChangeEventHandler
        
        Public Event contactwithcountryRowDeleting As contactwithcountryRowChangeEventHandler
        
        Public Event contactwithcountryRowDeleted As contactwithcountryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddcontactwithcountryRow(ByVal row As contactwithcountryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddcontactwithcountryRow(ByVal contactname As String, ByVal contactphonenumber As String, ByVal Prefixcontact As String, ByVal parentcountrytableRowBycountrytablecontacttable1 As countrytableRow, ByVal birthdaycontact As Date, ByVal coutryname As String, ByVal countrycallingcode As Integer) As contactwithcountryRow
            Dim rowcontactwithcountryRow As contactwithcountryRow = CType(Me.NewRow,contactwithcountryRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, contactname, contactphonenumber, Prefixcontact, Nothing, birthdaycontact, Nothing, coutryname, countrycallingcode}
            If (Not (parentcountrytableRowBycountrytablecontacttable1) Is Nothing) Then
                columnValuesArray(4) = parentcountrytableRowBycountrytablecontacttable1(0)
            End If
            rowcontactwithcountryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcontactwithcountryRow)
            Return rowcontactwithcountryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As contactwithcountryDataTable = CType(MyBase.Clone,contactwithcountryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New contactwithcountryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidcontact = MyBase.Columns("idcontact")
            Me.columncontactname = MyBase.Columns("contactname")
            Me.columncontactphonenumber = MyBase.Columns("contactphonenumber")
            Me.columnPrefixcontact = MyBase.Columns("Prefixcontact")
            Me.columnlinkidcontry = MyBase.Columns("linkidcontry")
            Me.columnbirthdaycontact = MyBase.Columns("birthdaycontact")
            Me.columnidcountry = MyBase.Columns("idcountry")
            Me.columncoutryname = MyBase.Columns("coutryname")
            Me.columncountrycallingcode = MyBase.Columns("countrycallingcode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidcontact = New Global.System.Data.DataColumn("idcontact", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcontact)
            Me.columncontactname = New Global.System.Data.DataColumn("contactname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontactname)
            Me.columncontactphonenumber = New Global.System.Data.DataColumn("contactphonenumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontactphonenumber)
            Me.columnPrefixcontact = New Global.System.Data.DataColumn("Prefixcontact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrefixcontact)
            Me.columnlinkidcontry = New Global.System.Data.DataColumn("linkidcontry", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlinkidcontry)
            Me.columnbirthdaycontact = New Global.System.Data.DataColumn("birthdaycontact", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbirthdaycontact)
            Me.columnidcountry = New Global.System.Data.DataColumn("idcountry", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcountry)
            Me.columncoutryname = New Global.System.Data.DataColumn("coutryname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoutryname)
            Me.columncountrycallingcode = New Global.System.Data.DataColumn("countrycallingcode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountrycallingcode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidcontact}, false))
            Me.columnidcontact.AutoIncrement = true
            Me.columnidcontact.Unique = true
            Me.columncontactname.MaxLength = 30
            Me.columncontactphonenumber.MaxLength = 20
            Me.columnPrefixcontact.MaxLength = 4
            Me.columnidcountry.AutoIncrement = true
            Me.columncoutryname.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewcontactwithcountryRow() As contactwithcountryRow
            Return CType(Me.NewRow,contactwithcountryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New contactwithcountryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(contactwithcountryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.contactwithcountryRowChangedEvent) Is Nothing) Then
                RaiseEvent contactwithcountryRowChanged(Me, New contactwithcountryRowChangeEvent(CType(e.Row,contactwithcountryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.contactwithcountryRowChangingEvent) Is Nothing) Then
                RaiseEvent contactwithcountryRowChanging(Me, New contactwithcountryRowChangeEvent(CType(e.Row,contactwithcountryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.contactwithcountryRowDeletedEvent) Is Nothing) Then
                RaiseEvent contactwithcountryRowDeleted(Me, New contactwithcountryRowChangeEvent(CType(e.Row,contactwithcountryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.contactwithcountryRowDeletingEvent) Is Nothing) Then
                RaiseEvent contactwithcountryRowDeleting(Me, New contactwithcountryRowChangeEvent(CType(e.Row,contactwithcountryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovecontactwithcountryRow(ByVal row As contactwithcountryRow)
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
            attribute2.FixedValue = "contactwithcountryDataTable"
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
    
End Class
