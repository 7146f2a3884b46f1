Partial Public Class jalnerelds
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class MIRERA_ContactsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnContactID As Global.System.Data.DataColumn
        
        Private columnContactFName As Global.System.Data.DataColumn
        
        Private columnContactMiddleName As Global.System.Data.DataColumn
        
        Private columnContactLName As Global.System.Data.DataColumn
        
        Private columnContactTitle As Global.System.Data.DataColumn
        
        Private columnContactNickName As Global.System.Data.DataColumn
        
        Private columnContactCompany As Global.System.Data.DataColumn
        
        Private columnCantactDepartment As Global.System.Data.DataColumn
        
        Private columnContactJobTitle As Global.System.Data.DataColumn
        
        Private columnContactPhone As Global.System.Data.DataColumn
        
        Private columnContactMobile As Global.System.Data.DataColumn
        
        Private columnContactFax As Global.System.Data.DataColumn
        
        Private columnContactEmail As Global.System.Data.DataColumn
        
        Private columnContactArea As Global.System.Data.DataColumn
        
        Private columnContactCity As Global.System.Data.DataColumn
        
        Private columnContactPOBox As Global.System.Data.DataColumn
        
        Private columnLinkCountry As Global.System.Data.DataColumn
        
        Private columnLinkUser As Global.System.Data.DataColumn
        
        Private columnLinkOperator As Global.System.Data.DataColumn
        
        Private columnIsCreator As Global.System.Data.DataColumn
        
        Private columnContactBirthday As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MIRERA_Contacts"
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
        Public ReadOnly Property ContactIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactFNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactFName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactMiddleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactMiddleName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactLNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactLName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactNickNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactNickName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactCompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CantactDepartmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantactDepartment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactJobTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactJobTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactMobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactAreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactArea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactPOBoxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPOBox
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LinkCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LinkUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LinkOperatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkOperator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsCreatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsCreator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactBirthdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactBirthday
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MIRERA_ContactsRow
            Get
                Return CType(Me.Rows(index),MIRERA_ContactsRow)
            End Get
        End Property
        
        Public Event MIRERA_ContactsRowChanging As MIRERA_ContactsRowChangeEventHandler
        
        Public Event MIRERA_ContactsRowChanged As MIRERA_ContactsRowChangeEventHandler
        
        Public Event MIRERA_ContactsRowDeleting As MIRERA_ContactsRowChangeEventHandler
        
        Public Event MIRERA_ContactsRowDeleted As MIRERA_ContactsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMIRERA_ContactsRow(ByVal row As MIRERA_ContactsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMIRERA_ContactsRow(ByVal ContactFName As String, ByVal ContactMiddleName As String, ByVal ContactLName As String, ByVal ContactTitle As String, ByVal ContactNickName As String, ByVal ContactCompany As String, ByVal CantactDepartment As String, ByVal ContactJobTitle As Integer, ByVal ContactPhone As String, ByVal ContactMobile As String, ByVal ContactFax As String, ByVal ContactEmail As String, ByVal ContactArea As String, ByVal ContactCity As String, ByVal ContactPOBox As String, ByVal LinkCountry As Integer, ByVal LinkUser As Integer, ByVal LinkOperator As Integer, ByVal IsCreator As Boolean, ByVal ContactBirthday As String) As MIRERA_ContactsRow
            Dim rowMIRERA_ContactsRow As MIRERA_ContactsRow = CType(Me.NewRow,MIRERA_ContactsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ContactFName, ContactMiddleName, ContactLName, ContactTitle, ContactNickName, ContactCompany, CantactDepartment, ContactJobTitle, ContactPhone, ContactMobile, ContactFax, ContactEmail, ContactArea, ContactCity, ContactPOBox, LinkCountry, LinkUser, LinkOperator, IsCreator, ContactBirthday}
            rowMIRERA_ContactsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMIRERA_ContactsRow)
            Return rowMIRERA_ContactsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByContactID(ByVal ContactID As Integer) As MIRERA_ContactsRow
            Return CType(Me.Rows.Find(New Object() {ContactID}),MIRERA_ContactsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MIRERA_ContactsDataTable = CType(MyBase.Clone,MIRERA_ContactsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MIRERA_ContactsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnContactID = MyBase.Columns("ContactID")
            Me.columnContactFName = MyBase.Columns("ContactFName")
            Me.columnContactMiddleName = MyBase.Columns("ContactMiddleName")
            Me.columnContactLName = MyBase.Columns("ContactLName")
            Me.columnContactTitle = MyBase.Columns("ContactTitle")
            Me.columnContactNickName = MyBase.Columns("ContactNickName")
            Me.columnContactCompany = MyBase.Columns("ContactCompany")
            Me.columnCantactDepartment = MyBase.Columns("CantactDepartment")
            Me.columnContactJobTitle = MyBase.Columns("ContactJobTitle")
            Me.columnContactPhone = MyBase.Columns("ContactPhone")
            Me.columnContactMobile = MyBase.Columns("ContactMobile")
            Me.columnContactFax = MyBase.Columns("ContactFax")
            Me.columnContactEmail = MyBase.Columns("ContactEmail")
            Me.columnContactArea = MyBase.Columns("ContactArea")
            Me.columnContactCity = MyBase.Columns("ContactCity")
            Me.columnContactPOBox = MyBase.Columns("ContactPOBox")
            Me.columnLinkCountry = MyBase.Columns("LinkCountry")
            Me.columnLinkUser = MyBase.Columns("LinkUser")
            Me.columnLinkOperator = MyBase.Columns("LinkOperator")
            Me.columnIsCreator = MyBase.Columns("IsCreator")
            Me.columnContactBirthday = MyBase.Columns("ContactBirthday")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnContactID = New Global.System.Data.DataColumn("ContactID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactID)
            Me.columnContactFName = New Global.System.Data.DataColumn("ContactFName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactFName)
            Me.columnContactMiddleName = New Global.System.Data.DataColumn("ContactMiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactMiddleName)
            Me.columnContactLName = New Global.System.Data.DataColumn("ContactLName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactLName)
            Me.columnContactTitle = New Global.System.Data.DataColumn("ContactTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactTitle)
            Me.columnContactNickName = New Global.System.Data.DataColumn("ContactNickName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactNickName)
            Me.columnContactCompany = New Global.System.Data.DataColumn("ContactCompany", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactCompany)
            Me.columnCantactDepartment = New Global.System.Data.DataColumn("CantactDepartment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantactDepartment)
            Me.columnContactJobTitle = New Global.System.Data.DataColumn("ContactJobTitle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactJobTitle)
            Me.columnContactPhone = New Global.System.Data.DataColumn("ContactPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPhone)
            Me.columnContactMobile = New Global.System.Data.DataColumn("ContactMobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactMobile)
            Me.columnContactFax = New Global.System.Data.DataColumn("ContactFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactFax)
            Me.columnContactEmail = New Global.System.Data.DataColumn("ContactEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactEmail)
            Me.columnContactArea = New Global.System.Data.DataColumn("ContactArea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactArea)
            Me.columnContactCity = New Global.System.Data.DataColumn("ContactCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactCity)
            Me.columnContactPOBox = New Global.System.Data.DataColumn("ContactPOBox", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPOBox)
            Me.columnLinkCountry = New Global.System.Data.DataColumn("LinkCountry", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkCountry)
            Me.columnLinkUser = New Global.System.Data.DataColumn("LinkUser", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkUser)
            Me.columnLinkOperator = New Global.System.Data.DataColumn("LinkOperator", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkOperator)
            Me.columnIsCreator = New Global.System.Data.DataColumn("IsCreator", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCreator)
            Me.columnContactBirthday = New Global.System.Data.DataColumn("ContactBirthday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactBirthday)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnContactID}, true))
            Me.columnContactID.AutoIncrement = true
            Me.columnContactID.AllowDBNull = false
            Me.columnContactID.Unique = true
            Me.columnContactFName.MaxLength = 50
            Me.columnContactMiddleName.MaxLength = 50
            Me.columnContactLName.MaxLength = 50
            Me.columnContactTitle.MaxLength = 50
            Me.columnContactNickName.MaxLength = 50
            Me.columnContactCompany.MaxLength = 50
            Me.columnCantactDepartment.MaxLength = 50
            Me.columnContactPhone.MaxLength = 50
            Me.columnContactMobile.MaxLength = 50
            Me.columnContactFax.MaxLength = 50
            Me.columnContactEmail.MaxLength = 50
            Me.columnContactArea.MaxLength = 50
            Me.columnContactCity.MaxLength = 50
            Me.columnContactPOBox.MaxLength = 50
            Me.columnContactBirthday.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMIRERA_ContactsRow() As MIRERA_ContactsRow
            Return CType(Me.NewRow,MIRERA_ContactsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MIRERA_ContactsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MIRERA_ContactsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MIRERA_ContactsRowChangedEvent) Is Nothing) Then
                RaiseEvent MIRERA_ContactsRowChanged(Me, New MIRERA_ContactsRowChangeEvent(CType(e.Row,MIRERA_ContactsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MIRERA_ContactsRowChangingEvent) Is Nothing) Then
                RaiseEvent MIRERA_ContactsRowChanging(Me, New MIRERA_ContactsRowChangeEvent(CType(e.Row,MIRERA_ContactsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MIRERA_ContactsRowDeletedEvent) Is Nothing) Then
                RaiseEvent MIRERA_ContactsRowDeleted(Me, New MIRERA_ContactsRowChangeEvent(CType(e.Row,MIRERA_ContactsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MIRERA_ContactsRowDeletingEvent) Is Nothing) Then
                RaiseEvent MIRERA_ContactsRowDeleting(Me, New MIRERA_ContactsRowChangeEvent(CType(e.Row,MIRERA_ContactsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMIRERA_ContactsRow(ByVal row As MIRERA_ContactsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As jalnerelds = New jalnerelds
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MIRERA_ContactsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        
        Private Sub MIRERA_ContactsDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.ContactBirthdayColumn.ColumnName) Then
            End If
        End Sub
        
        Private Sub MIRERA_ContactsDataTable_MIRERA_ContactsRowChanging(ByVal sender As Object, ByVal e As MIRERA_ContactsRowChangeEvent) Handles Me.MIRERA_ContactsRowChanging
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BatchesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBatchID As Global.System.Data.DataColumn
        
        Private columnLinkMessage As Global.System.Data.DataColumn
        
        Private columnBatchStatus As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnSendDate As Global.System.Data.DataColumn
        
        Private columnSenderID As Global.System.Data.DataColumn
        
        Private columnBatchType As Global.System.Data.DataColumn
        
        Private columnReceiverCount As Global.System.Data.DataColumn
        
        Private columnGMT As Global.System.Data.DataColumn
        
        Private columnMessageBody As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Batches"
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
        Public ReadOnly Property BatchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatchID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LinkMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkMessage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BatchStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatchStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SendDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSendDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SenderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSenderID
            End Get
        End Property
        
    End Class
    
End Class
