Option Strict Off
Option Explicit On

Partial Public Class jalnerelds
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ServerContactGroupContactSyncDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ServerContactGroupContactSyncRowDeletedEvent) Is Nothing) Then
                RaiseEvent ServerContactGroupContactSyncRowDeleted(Me, New ServerContactGroupContactSyncRowChangeEvent(CType(e.Row,ServerContactGroupContactSyncRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ServerContactGroupContactSyncRowDeletingEvent) Is Nothing) Then
                RaiseEvent ServerContactGroupContactSyncRowDeleting(Me, New ServerContactGroupContactSyncRowChangeEvent(CType(e.Row,ServerContactGroupContactSyncRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveServerContactGroupContactSyncRow(ByVal row As ServerContactGroupContactSyncRow)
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
            attribute2.FixedValue = "ServerContactGroupContactSyncDataTable"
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
    Public Class ServerContactSyncDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnServercontactid As Global.System.Data.DataColumn
        
        Private columnContactFname As Global.System.Data.DataColumn
        
        Private columnContactMiddleName As Global.System.Data.DataColumn
        
        Private columnContactLName As Global.System.Data.DataColumn
        
        Private columnContactBirthday As Global.System.Data.DataColumn
        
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
        
        Private columnLinkcountry As Global.System.Data.DataColumn
        
        Private columnCountryCallingCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ServerContactSync"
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
        Public ReadOnly Property ServercontactidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServercontactid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactFnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactFname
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
        Public ReadOnly Property ContactBirthdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactBirthday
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
        Public ReadOnly Property LinkcountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkcountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryCallingCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryCallingCode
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ServerContactSyncRow
            Get
                Return CType(Me.Rows(index),ServerContactSyncRow)
            End Get
        End Property
        
        Public Event ServerContactSyncRowChanging As ServerContactSyncRowChangeEventHandler
        
        Public Event ServerContactSyncRowChanged As ServerContactSyncRowChangeEventHandler
        
        Public Event ServerContactSyncRowDeleting As ServerContactSyncRowChangeEventHandler
        
        Public Event ServerContactSyncRowDeleted As ServerContactSyncRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddServerContactSyncRow(ByVal row As ServerContactSyncRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddServerContactSyncRow( _
                    ByVal Servercontactid As Integer,  _
                    ByVal ContactFname As String,  _
                    ByVal ContactMiddleName As String,  _
                    ByVal ContactLName As String,  _
                    ByVal ContactBirthday As String,  _
                    ByVal ContactTitle As String,  _
                    ByVal ContactNickName As String,  _
                    ByVal ContactCompany As String,  _
                    ByVal CantactDepartment As String,  _
                    ByVal ContactJobTitle As String,  _
                    ByVal ContactPhone As String,  _
                    ByVal ContactMobile As String,  _
                    ByVal ContactFax As String,  _
                    ByVal ContactEmail As String,  _
                    ByVal ContactArea As String,  _
                    ByVal ContactCity As String,  _
                    ByVal ContactPOBox As String,  _
                    ByVal Linkcountry As Integer,  _
                    ByVal CountryCallingCode As String) As ServerContactSyncRow
            Dim rowServerContactSyncRow As ServerContactSyncRow = CType(Me.NewRow,ServerContactSyncRow)
            Dim columnValuesArray() As Object = New Object() {Servercontactid, ContactFname, ContactMiddleName, ContactLName, ContactBirthday, ContactTitle, ContactNickName, ContactCompany, CantactDepartment, ContactJobTitle, ContactPhone, ContactMobile, ContactFax, ContactEmail, ContactArea, ContactCity, ContactPOBox, Linkcountry, CountryCallingCode}
            rowServerContactSyncRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowServerContactSyncRow)
            Return rowServerContactSyncRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ServerContactSyncDataTable = CType(MyBase.Clone,ServerContactSyncDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ServerContactSyncDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnServercontactid = MyBase.Columns("Servercontactid")
            Me.columnContactFname = MyBase.Columns("ContactFname")
            Me.columnContactMiddleName = MyBase.Columns("ContactMiddleName")
            Me.columnContactLName = MyBase.Columns("ContactLName")
            Me.columnContactBirthday = MyBase.Columns("ContactBirthday")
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
            Me.columnLinkcountry = MyBase.Columns("Linkcountry")
            Me.columnCountryCallingCode = MyBase.Columns("CountryCallingCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnServercontactid = New Global.System.Data.DataColumn("Servercontactid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServercontactid)
            Me.columnContactFname = New Global.System.Data.DataColumn("ContactFname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactFname)
            Me.columnContactMiddleName = New Global.System.Data.DataColumn("ContactMiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactMiddleName)
            Me.columnContactLName = New Global.System.Data.DataColumn("ContactLName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactLName)
            Me.columnContactBirthday = New Global.System.Data.DataColumn("ContactBirthday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactBirthday)
            Me.columnContactTitle = New Global.System.Data.DataColumn("ContactTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactTitle)
            Me.columnContactNickName = New Global.System.Data.DataColumn("ContactNickName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactNickName)
            Me.columnContactCompany = New Global.System.Data.DataColumn("ContactCompany", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactCompany)
            Me.columnCantactDepartment = New Global.System.Data.DataColumn("CantactDepartment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantactDepartment)
            Me.columnContactJobTitle = New Global.System.Data.DataColumn("ContactJobTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnLinkcountry = New Global.System.Data.DataColumn("Linkcountry", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkcountry)
            Me.columnCountryCallingCode = New Global.System.Data.DataColumn("CountryCallingCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryCallingCode)
            Me.columnContactFname.MaxLength = 50
            Me.columnContactMiddleName.MaxLength = 50
            Me.columnContactLName.MaxLength = 50
            Me.columnContactBirthday.MaxLength = 20
            Me.columnContactTitle.MaxLength = 50
            Me.columnContactNickName.MaxLength = 50
            Me.columnContactCompany.MaxLength = 50
            Me.columnCantactDepartment.MaxLength = 50
            Me.columnContactJobTitle.MaxLength = 50
            Me.columnContactPhone.MaxLength = 50
            Me.columnContactMobile.MaxLength = 50
            Me.columnContactFax.MaxLength = 50
            Me.columnContactEmail.MaxLength = 50
            Me.columnContactArea.MaxLength = 50
            Me.columnContactCity.MaxLength = 50
            Me.columnContactPOBox.MaxLength = 50
            Me.columnCountryCallingCode.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewServerContactSyncRow() As ServerContactSyncRow
            Return CType(Me.NewRow,ServerContactSyncRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ServerContactSyncRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ServerContactSyncRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ServerContactSyncRowChangedEvent) Is Nothing) Then
                RaiseEvent ServerContactSyncRowChanged(Me, New ServerContactSyncRowChangeEvent(CType(e.Row,ServerContactSyncRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ServerContactSyncRowChangingEvent) Is Nothing) Then
                RaiseEvent ServerContactSyncRowChanging(Me, New ServerContactSyncRowChangeEvent(CType(e.Row,ServerContactSyncRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ServerContactSyncRowDeletedEvent) Is Nothing) Then
                RaiseEvent ServerContactSyncRowDeleted(Me, New ServerContactSyncRowChangeEvent(CType(e.Row,ServerContactSyncRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ServerContactSyncRowDeletingEvent) Is Nothing) Then
                RaiseEvent ServerContactSyncRowDeleting(Me, New ServerContactSyncRowChangeEvent(CType(e.Row,ServerContactSyncRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveServerContactSyncRow(ByVal row As ServerContactSyncRow)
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
            attribute2.FixedValue = "ServerContactSyncDataTable"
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
    Partial Public Class contactgroup1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidcontactgroup As Global.System.Data.DataColumn
        
        Private columnlinkidcontact As Global.System.Data.DataColumn
        
        Private columnlinkidgroup As Global.System.Data.DataColumn
        
        Private columnserverContactGroupId As Global.System.Data.DataColumn
        
        Private columnServerContactId As Global.System.Data.DataColumn
        
        Private columnServerGroupId As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "contactgroup1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event contactgroup1RowChanging As contactgroup1RowChangeEventHandler
        
        Public Event contactgroup1RowChanged As contactgroup1RowChangeEventHandler
        
        Public Event contactgroup1RowDeleting As contactgroup1RowChangeEventHandler
        
        Public Event contactgroup1RowDeleted As contactgroup1RowChangeEventHandler
        
    End Class
    
End Class
