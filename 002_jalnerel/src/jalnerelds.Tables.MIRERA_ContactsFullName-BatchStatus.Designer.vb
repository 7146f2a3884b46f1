Option Strict Off
Option Explicit On

Partial Public Class jalnerelds
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MIRERA_ContactsFullNameDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactBirthdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactBirthday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fullnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfullname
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As MIRERA_ContactsFullNameRow
            Get
                Return CType(Me.Rows(index),MIRERA_ContactsFullNameRow)
            End Get
        End Property
        
        Public Event MIRERA_ContactsFullNameRowChanging As MIRERA_ContactsFullNameRowChangeEventHandler
        
        Public Event MIRERA_ContactsFullNameRowChanged As MIRERA_ContactsFullNameRowChangeEventHandler
        
        Public Event MIRERA_ContactsFullNameRowDeleting As MIRERA_ContactsFullNameRowChangeEventHandler
        
        Public Event MIRERA_ContactsFullNameRowDeleted As MIRERA_ContactsFullNameRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMIRERA_ContactsFullNameRow(ByVal row As MIRERA_ContactsFullNameRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMIRERA_ContactsFullNameRow( _
                    ByVal ContactFName As String,  _
                    ByVal ContactMiddleName As String,  _
                    ByVal ContactLName As String,  _
                    ByVal ContactTitle As String,  _
                    ByVal ContactNickName As String,  _
                    ByVal ContactCompany As String,  _
                    ByVal CantactDepartment As String,  _
                    ByVal ContactJobTitle As Integer,  _
                    ByVal ContactPhone As String,  _
                    ByVal ContactMobile As String,  _
                    ByVal ContactFax As String,  _
                    ByVal ContactEmail As String,  _
                    ByVal ContactArea As String,  _
                    ByVal ContactCity As String,  _
                    ByVal ContactPOBox As String,  _
                    ByVal LinkCountry As Integer,  _
                    ByVal LinkUser As Integer,  _
                    ByVal LinkOperator As Integer,  _
                    ByVal IsCreator As Boolean,  _
                    ByVal ContactBirthday As String,  _
                    ByVal fullname As String) As MIRERA_ContactsFullNameRow
            Dim rowMIRERA_ContactsFullNameRow As MIRERA_ContactsFullNameRow = CType(Me.NewRow,MIRERA_ContactsFullNameRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ContactFName, ContactMiddleName, ContactLName, ContactTitle, ContactNickName, ContactCompany, CantactDepartment, ContactJobTitle, ContactPhone, ContactMobile, ContactFax, ContactEmail, ContactArea, ContactCity, ContactPOBox, LinkCountry, LinkUser, LinkOperator, IsCreator, ContactBirthday, fullname}
            rowMIRERA_ContactsFullNameRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMIRERA_ContactsFullNameRow)
            Return rowMIRERA_ContactsFullNameRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByContactID(ByVal ContactID As Integer) As MIRERA_ContactsFullNameRow
            Return CType(Me.Rows.Find(New Object() {ContactID}),MIRERA_ContactsFullNameRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MIRERA_ContactsFullNameDataTable = CType(MyBase.Clone,MIRERA_ContactsFullNameDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MIRERA_ContactsFullNameDataTable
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
            Me.columnfullname = MyBase.Columns("fullname")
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
            Me.columnfullname = New Global.System.Data.DataColumn("fullname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfullname)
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
            Me.columnfullname.ReadOnly = true
            Me.columnfullname.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMIRERA_ContactsFullNameRow() As MIRERA_ContactsFullNameRow
            Return CType(Me.NewRow,MIRERA_ContactsFullNameRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MIRERA_ContactsFullNameRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MIRERA_ContactsFullNameRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MIRERA_ContactsFullNameRowChanged(Me, New MIRERA_ContactsFullNameRowChangeEvent(CType(e.Row,MIRERA_ContactsFullNameRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MIRERA_ContactsFullNameRowChanging(Me, New MIRERA_ContactsFullNameRowChangeEvent(CType(e.Row,MIRERA_ContactsFullNameRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MIRERA_ContactsFullNameRowDeleted(Me, New MIRERA_ContactsFullNameRowChangeEvent(CType(e.Row,MIRERA_ContactsFullNameRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MIRERA_ContactsFullNameRowDeleting(Me, New MIRERA_ContactsFullNameRowChangeEvent(CType(e.Row,MIRERA_ContactsFullNameRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMIRERA_ContactsFullNameRow(ByVal row As MIRERA_ContactsFullNameRow)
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
            attribute2.FixedValue = "MIRERA_ContactsFullNameDataTable"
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BatchStatusDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnnb As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BatchStatus"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnb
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As BatchStatusRow
            Get
                Return CType(Me.Rows(index),BatchStatusRow)
            End Get
        End Property
        
        Public Event BatchStatusRowChanging As BatchStatusRowChangeEventHandler
        
        Public Event BatchStatusRowChanged As BatchStatusRowChangeEventHandler
        
        Public Event BatchStatusRowDeleting As BatchStatusRowChangeEventHandler
        
        Public Event BatchStatusRowDeleted As BatchStatusRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBatchStatusRow(ByVal row As BatchStatusRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBatchStatusRow( _
                    ByVal ID As Integer,  _
                    ByVal Type As String,  _
                    ByVal nb As Integer) As BatchStatusRow
            Dim rowBatchStatusRow As BatchStatusRow = CType(Me.NewRow,BatchStatusRow)
            Dim columnValuesArray() As Object = New Object() {ID, Type, nb}
            rowBatchStatusRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBatchStatusRow)
            Return rowBatchStatusRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BatchStatusDataTable = CType(MyBase.Clone,BatchStatusDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BatchStatusDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnType = MyBase.Columns("Type")
            Me.columnnb = MyBase.Columns("nb")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnnb = New Global.System.Data.DataColumn("nb", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnb)
            Me.columnID.AllowDBNull = false
            Me.columnType.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBatchStatusRow() As BatchStatusRow
            Return CType(Me.NewRow,BatchStatusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BatchStatusRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BatchStatusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BatchStatusRowChanged(Me, New BatchStatusRowChangeEvent(CType(e.Row,BatchStatusRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BatchStatusRowChanging(Me, New BatchStatusRowChangeEvent(CType(e.Row,BatchStatusRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BatchStatusRowDeleted(Me, New BatchStatusRowChangeEvent(CType(e.Row,BatchStatusRow), e.Action))
        End Sub
    End Class
    
End Class
