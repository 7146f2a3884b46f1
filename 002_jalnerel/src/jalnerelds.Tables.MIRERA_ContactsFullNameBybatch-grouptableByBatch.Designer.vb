Option Strict Off
Option Explicit On

Partial Public Class jalnerelds
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MIRERA_ContactsFullNameBybatchDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event MIRERA_ContactsFullNameBybatchRowChanged As MIRERA_ContactsFullNameBybatchRowChangeEventHandler
        
        Public Event MIRERA_ContactsFullNameBybatchRowDeleting As MIRERA_ContactsFullNameBybatchRowChangeEventHandler
        
        Public Event MIRERA_ContactsFullNameBybatchRowDeleted As MIRERA_ContactsFullNameBybatchRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMIRERA_ContactsFullNameBybatchRow(ByVal row As MIRERA_ContactsFullNameBybatchRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMIRERA_ContactsFullNameBybatchRow( _
                    ByVal ContactFName As String,  _
                    ByVal ContactMiddleName As String,  _
                    ByVal ContactLName As String,  _
                    ByVal ContactBirthday As String,  _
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
                    ByVal fullname As String) As MIRERA_ContactsFullNameBybatchRow
            Dim rowMIRERA_ContactsFullNameBybatchRow As MIRERA_ContactsFullNameBybatchRow = CType(Me.NewRow,MIRERA_ContactsFullNameBybatchRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ContactFName, ContactMiddleName, ContactLName, ContactBirthday, ContactTitle, ContactNickName, ContactCompany, CantactDepartment, ContactJobTitle, ContactPhone, ContactMobile, ContactFax, ContactEmail, ContactArea, ContactCity, ContactPOBox, LinkCountry, LinkUser, LinkOperator, IsCreator, fullname}
            rowMIRERA_ContactsFullNameBybatchRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMIRERA_ContactsFullNameBybatchRow)
            Return rowMIRERA_ContactsFullNameBybatchRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByContactID(ByVal ContactID As Integer) As MIRERA_ContactsFullNameBybatchRow
            Return CType(Me.Rows.Find(New Object() {ContactID}),MIRERA_ContactsFullNameBybatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MIRERA_ContactsFullNameBybatchDataTable = CType(MyBase.Clone,MIRERA_ContactsFullNameBybatchDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MIRERA_ContactsFullNameBybatchDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnContactID = MyBase.Columns("ContactID")
            Me.columnContactFName = MyBase.Columns("ContactFName")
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
            Me.columnLinkCountry = MyBase.Columns("LinkCountry")
            Me.columnLinkUser = MyBase.Columns("LinkUser")
            Me.columnLinkOperator = MyBase.Columns("LinkOperator")
            Me.columnIsCreator = MyBase.Columns("IsCreator")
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
            Me.columnfullname = New Global.System.Data.DataColumn("fullname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfullname)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnContactID}, true))
            Me.columnContactID.AutoIncrement = true
            Me.columnContactID.AllowDBNull = false
            Me.columnContactID.Unique = true
            Me.columnContactFName.MaxLength = 50
            Me.columnContactMiddleName.MaxLength = 50
            Me.columnContactLName.MaxLength = 50
            Me.columnContactBirthday.MaxLength = 10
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
            Me.columnfullname.ReadOnly = true
            Me.columnfullname.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMIRERA_ContactsFullNameBybatchRow() As MIRERA_ContactsFullNameBybatchRow
            Return CType(Me.NewRow,MIRERA_ContactsFullNameBybatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MIRERA_ContactsFullNameBybatchRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MIRERA_ContactsFullNameBybatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MIRERA_ContactsFullNameBybatchRowChanged(Me, New MIRERA_ContactsFullNameBybatchRowChangeEvent(CType(e.Row,MIRERA_ContactsFullNameBybatchRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MIRERA_ContactsFullNameBybatchRowChanging(Me, New MIRERA_ContactsFullNameBybatchRowChangeEvent(CType(e.Row,MIRERA_ContactsFullNameBybatchRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MIRERA_ContactsFullNameBybatchRowDeleted(Me, New MIRERA_ContactsFullNameBybatchRowChangeEvent(CType(e.Row,MIRERA_ContactsFullNameBybatchRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MIRERA_ContactsFullNameBybatchRowDeleting(Me, New MIRERA_ContactsFullNameBybatchRowChangeEvent(CType(e.Row,MIRERA_ContactsFullNameBybatchRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMIRERA_ContactsFullNameBybatchRow(ByVal row As MIRERA_ContactsFullNameBybatchRow)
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
            attribute2.FixedValue = "MIRERA_ContactsFullNameBybatchDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class grouptableByBatchDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columngroupname As Global.System.Data.DataColumn
        
        Private columnidgroup As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "grouptableByBatch"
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
        Public ReadOnly Property groupnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngroupname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idgroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidgroup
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As grouptableByBatchRow
            Get
                Return CType(Me.Rows(index),grouptableByBatchRow)
            End Get
        End Property
        
        Public Event grouptableByBatchRowChanging As grouptableByBatchRowChangeEventHandler
        
        Public Event grouptableByBatchRowChanged As grouptableByBatchRowChangeEventHandler
        
        Public Event grouptableByBatchRowDeleting As grouptableByBatchRowChangeEventHandler
        
        Public Event grouptableByBatchRowDeleted As grouptableByBatchRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddgrouptableByBatchRow(ByVal row As grouptableByBatchRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddgrouptableByBatchRow(ByVal groupname As String) As grouptableByBatchRow
            Dim rowgrouptableByBatchRow As grouptableByBatchRow = CType(Me.NewRow,grouptableByBatchRow)
            Dim columnValuesArray() As Object = New Object() {groupname, Nothing}
            rowgrouptableByBatchRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowgrouptableByBatchRow)
            Return rowgrouptableByBatchRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidgroup(ByVal idgroup As Integer) As grouptableByBatchRow
            Return CType(Me.Rows.Find(New Object() {idgroup}),grouptableByBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As grouptableByBatchDataTable = CType(MyBase.Clone,grouptableByBatchDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New grouptableByBatchDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columngroupname = MyBase.Columns("groupname")
            Me.columnidgroup = MyBase.Columns("idgroup")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columngroupname = New Global.System.Data.DataColumn("groupname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroupname)
            Me.columnidgroup = New Global.System.Data.DataColumn("idgroup", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidgroup)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidgroup}, true))
            Me.columngroupname.MaxLength = 20
            Me.columnidgroup.AutoIncrement = true
            Me.columnidgroup.AllowDBNull = false
            Me.columnidgroup.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewgrouptableByBatchRow() As grouptableByBatchRow
            Return CType(Me.NewRow,grouptableByBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New grouptableByBatchRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(grouptableByBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent grouptableByBatchRowChanged(Me, New grouptableByBatchRowChangeEvent(CType(e.Row,grouptableByBatchRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent grouptableByBatchRowChanging(Me, New grouptableByBatchRowChangeEvent(CType(e.Row,grouptableByBatchRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent grouptableByBatchRowDeleted(Me, New grouptableByBatchRowChangeEvent(CType(e.Row,grouptableByBatchRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent grouptableByBatchRowDeleting(Me, New grouptableByBatchRowChangeEvent(CType(e.Row,grouptableByBatchRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovegrouptableByBatchRow(ByVal row As grouptableByBatchRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
