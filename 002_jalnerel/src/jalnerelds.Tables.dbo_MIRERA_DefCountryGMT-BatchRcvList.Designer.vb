Option Strict Off
Option Explicit On

Partial Public Class jalnerelds
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class dbo_MIRERA_DefCountryGMTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCountryGMTID As Global.System.Data.DataColumn
        
        Private columnCountryName As Global.System.Data.DataColumn
        
        Private columnGMT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dbo_MIRERA_DefCountryGMT"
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
        Public ReadOnly Property CountryGMTIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryGMTID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGMT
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dbo_MIRERA_DefCountryGMTRow
            Get
                Return CType(Me.Rows(index),dbo_MIRERA_DefCountryGMTRow)
            End Get
        End Property
        
        Public Event dbo_MIRERA_DefCountryGMTRowChanging As dbo_MIRERA_DefCountryGMTRowChangeEventHandler
        
        Public Event dbo_MIRERA_DefCountryGMTRowChanged As dbo_MIRERA_DefCountryGMTRowChangeEventHandler
        
        Public Event dbo_MIRERA_DefCountryGMTRowDeleting As dbo_MIRERA_DefCountryGMTRowChangeEventHandler
        
        Public Event dbo_MIRERA_DefCountryGMTRowDeleted As dbo_MIRERA_DefCountryGMTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Adddbo_MIRERA_DefCountryGMTRow(ByVal row As dbo_MIRERA_DefCountryGMTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Adddbo_MIRERA_DefCountryGMTRow(ByVal CountryName As String, ByVal GMT As Decimal) As dbo_MIRERA_DefCountryGMTRow
            Dim row_dbo_MIRERA_DefCountryGMTRow As dbo_MIRERA_DefCountryGMTRow = CType(Me.NewRow,dbo_MIRERA_DefCountryGMTRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CountryName, GMT}
            row_dbo_MIRERA_DefCountryGMTRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_dbo_MIRERA_DefCountryGMTRow)
            Return row_dbo_MIRERA_DefCountryGMTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCountryGMTID(ByVal CountryGMTID As Integer) As dbo_MIRERA_DefCountryGMTRow
            Return CType(Me.Rows.Find(New Object() {CountryGMTID}),dbo_MIRERA_DefCountryGMTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dbo_MIRERA_DefCountryGMTDataTable = CType(MyBase.Clone,dbo_MIRERA_DefCountryGMTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dbo_MIRERA_DefCountryGMTDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCountryGMTID = MyBase.Columns("CountryGMTID")
            Me.columnCountryName = MyBase.Columns("CountryName")
            Me.columnGMT = MyBase.Columns("GMT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCountryGMTID = New Global.System.Data.DataColumn("CountryGMTID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryGMTID)
            Me.columnCountryName = New Global.System.Data.DataColumn("CountryName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryName)
            Me.columnGMT = New Global.System.Data.DataColumn("GMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGMT)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCountryGMTID}, true))
            Me.columnCountryGMTID.AutoIncrement = true
            Me.columnCountryGMTID.AllowDBNull = false
            Me.columnCountryGMTID.Unique = true
            Me.columnCountryName.MaxLength = 250
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newdbo_MIRERA_DefCountryGMTRow() As dbo_MIRERA_DefCountryGMTRow
            Return CType(Me.NewRow,dbo_MIRERA_DefCountryGMTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dbo_MIRERA_DefCountryGMTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dbo_MIRERA_DefCountryGMTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dbo_MIRERA_DefCountryGMTRowChanged(Me, New dbo_MIRERA_DefCountryGMTRowChangeEvent(CType(e.Row,dbo_MIRERA_DefCountryGMTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dbo_MIRERA_DefCountryGMTRowChanging(Me, New dbo_MIRERA_DefCountryGMTRowChangeEvent(CType(e.Row,dbo_MIRERA_DefCountryGMTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dbo_MIRERA_DefCountryGMTRowDeleted(Me, New dbo_MIRERA_DefCountryGMTRowChangeEvent(CType(e.Row,dbo_MIRERA_DefCountryGMTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dbo_MIRERA_DefCountryGMTRowDeleting(Me, New dbo_MIRERA_DefCountryGMTRowChangeEvent(CType(e.Row,dbo_MIRERA_DefCountryGMTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removedbo_MIRERA_DefCountryGMTRow(ByVal row As dbo_MIRERA_DefCountryGMTRow)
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
            attribute2.FixedValue = "dbo_MIRERA_DefCountryGMTDataTable"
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
    Partial Public Class BatchRcvListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBatchRcvListID As Global.System.Data.DataColumn
        
        Private columnLinkBatch As Global.System.Data.DataColumn
        
        Private columnLinkContact As Global.System.Data.DataColumn
        
        Private columnLinkGroup As Global.System.Data.DataColumn
        
        Private columnUploadFile As Global.System.Data.DataColumn
        
        Private columnAdditionalNumber As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BatchRcvList"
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
        Public ReadOnly Property BatchRcvListIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatchRcvListID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LinkBatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkBatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LinkContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkContact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LinkGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UploadFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUploadFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdditionalNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdditionalNumber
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BatchRcvListRow
            Get
                Return CType(Me.Rows(index),BatchRcvListRow)
            End Get
        End Property
        
        Public Event BatchRcvListRowChanging As BatchRcvListRowChangeEventHandler
        
        Public Event BatchRcvListRowChanged As BatchRcvListRowChangeEventHandler
        
        Public Event BatchRcvListRowDeleting As BatchRcvListRowChangeEventHandler
        
        Public Event BatchRcvListRowDeleted As BatchRcvListRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBatchRcvListRow(ByVal row As BatchRcvListRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBatchRcvListRow(ByVal parentBatchesRowByBatchesBatchRcvList As BatchesRow, ByVal LinkContact As Integer, ByVal LinkGroup As Integer, ByVal UploadFile As String, ByVal AdditionalNumber As String) As BatchRcvListRow
            Dim rowBatchRcvListRow As BatchRcvListRow = CType(Me.NewRow,BatchRcvListRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, LinkContact, LinkGroup, UploadFile, AdditionalNumber}
            If (Not (parentBatchesRowByBatchesBatchRcvList) Is Nothing) Then
                columnValuesArray(1) = parentBatchesRowByBatchesBatchRcvList(0)
            End If
            rowBatchRcvListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBatchRcvListRow)
            Return rowBatchRcvListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByBatchRcvListID(ByVal BatchRcvListID As Integer) As BatchRcvListRow
            Return CType(Me.Rows.Find(New Object() {BatchRcvListID}),BatchRcvListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BatchRcvListDataTable = CType(MyBase.Clone,BatchRcvListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BatchRcvListDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBatchRcvListID = MyBase.Columns("BatchRcvListID")
            Me.columnLinkBatch = MyBase.Columns("LinkBatch")
            Me.columnLinkContact = MyBase.Columns("LinkContact")
            Me.columnLinkGroup = MyBase.Columns("LinkGroup")
            Me.columnUploadFile = MyBase.Columns("UploadFile")
            Me.columnAdditionalNumber = MyBase.Columns("AdditionalNumber")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBatchRcvListID = New Global.System.Data.DataColumn("BatchRcvListID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchRcvListID)
            Me.columnLinkBatch = New Global.System.Data.DataColumn("LinkBatch", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkBatch)
            Me.columnLinkContact = New Global.System.Data.DataColumn("LinkContact", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkContact)
            Me.columnLinkGroup = New Global.System.Data.DataColumn("LinkGroup", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkGroup)
            Me.columnUploadFile = New Global.System.Data.DataColumn("UploadFile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploadFile)
            Me.columnAdditionalNumber = New Global.System.Data.DataColumn("AdditionalNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdditionalNumber)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBatchRcvListID}, true))
            Me.columnBatchRcvListID.AutoIncrement = true
            Me.columnBatchRcvListID.AllowDBNull = false
            Me.columnBatchRcvListID.Unique = true
            Me.columnUploadFile.MaxLength = 255
            Me.columnAdditionalNumber.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBatchRcvListRow() As BatchRcvListRow
            Return CType(Me.NewRow,BatchRcvListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BatchRcvListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BatchRcvListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BatchRcvListRowChanged(Me, New BatchRcvListRowChangeEvent(CType(e.Row,BatchRcvListRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BatchRcvListRowChanging(Me, New BatchRcvListRowChangeEvent(CType(e.Row,BatchRcvListRow), e.Action))
        End Sub
        
    End Class
    
End Class
