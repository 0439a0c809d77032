Option Strict Off
Option Explicit On

Namespace Data
Partial Public Class Common
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ContabilityDocumentDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Common = New Common()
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
            attribute2.FixedValue = "ContabilityDocumentDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ContabilityFirstNoteDocumentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnIdFlow As Global.System.Data.DataColumn
        
        Private columnImage As Global.System.Data.DataColumn
        
        Private columnDocumentDate As Global.System.Data.DataColumn
        
        Private columnEntityInfo As Global.System.Data.DataColumn
        
        Private columnPeopleEntityName As Global.System.Data.DataColumn
        
        Private columnEntityName As Global.System.Data.DataColumn
        
        Private columnEntityDescription As Global.System.Data.DataColumn
        
        Private columnSubEntityType As Global.System.Data.DataColumn
        
        Private columnSubEntityDescription As Global.System.Data.DataColumn
        
        Private columnInTaxable As Global.System.Data.DataColumn
        
        Private columnInTax As Global.System.Data.DataColumn
        
        Private columnOutTaxable As Global.System.Data.DataColumn
        
        Private columnOutTax As Global.System.Data.DataColumn
        
        Private columnOutRA As Global.System.Data.DataColumn
        
        Private columnOutImportExemptTax As Global.System.Data.DataColumn
        
        Private columnInCash As Global.System.Data.DataColumn
        
        Private columnOutCash As Global.System.Data.DataColumn
        
        Private columnInCashOut As Global.System.Data.DataColumn
        
        Private columnOutCashOut As Global.System.Data.DataColumn
        
        Private columnOutCard As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ContabilityFirstNoteDocument"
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
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdFlowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdFlow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DocumentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntityInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityInfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PeopleEntityNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeopleEntityName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntityNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntityDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubEntityTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubEntityType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubEntityDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubEntityDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InTaxableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInTaxable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OutTaxableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutTaxable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OutTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OutRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OutImportExemptTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutImportExemptTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InCashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInCash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OutCashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutCash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InCashOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInCashOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OutCashOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutCashOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OutCardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutCard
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ContabilityFirstNoteDocumentRow
            Get
                Return CType(Me.Rows(index),ContabilityFirstNoteDocumentRow)
            End Get
        End Property
        
        Public Event ContabilityFirstNoteDocumentRowChanging As ContabilityFirstNoteDocumentRowChangeEventHandler
        
        Public Event ContabilityFirstNoteDocumentRowChanged As ContabilityFirstNoteDocumentRowChangeEventHandler
        
        Public Event ContabilityFirstNoteDocumentRowDeleting As ContabilityFirstNoteDocumentRowChangeEventHandler
        
        Public Event ContabilityFirstNoteDocumentRowDeleted As ContabilityFirstNoteDocumentRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddContabilityFirstNoteDocumentRow(ByVal row As ContabilityFirstNoteDocumentRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddContabilityFirstNoteDocumentRow(ByVal Id As Long, ByVal IdFlow As Short, ByVal Image() As Byte, ByVal DocumentDate As Date, ByVal EntityInfo As String, ByVal PeopleEntityName As String, ByVal EntityName As String, ByVal EntityDescription As String, ByVal SubEntityType As Short, ByVal SubEntityDescription As String, ByVal InTaxable As Double, ByVal InTax As Double, ByVal OutTaxable As Double, ByVal OutTax As Double, ByVal OutRA As Double, ByVal OutImportExemptTax As Double, ByVal InCash As Double, ByVal OutCash As Double, ByVal InCashOut As Double, ByVal OutCashOut As Double, ByVal OutCard As Double) As ContabilityFirstNoteDocumentRow
            Dim rowContabilityFirstNoteDocumentRow As ContabilityFirstNoteDocumentRow = CType(Me.NewRow,ContabilityFirstNoteDocumentRow)
            Dim columnValuesArray() As Object = New Object() {Id, IdFlow, Image, DocumentDate, EntityInfo, PeopleEntityName, EntityName, EntityDescription, SubEntityType, SubEntityDescription, InTaxable, InTax, OutTaxable, OutTax, OutRA, OutImportExemptTax, InCash, OutCash, InCashOut, OutCashOut, OutCard}
            rowContabilityFirstNoteDocumentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowContabilityFirstNoteDocumentRow)
            Return rowContabilityFirstNoteDocumentRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ContabilityFirstNoteDocumentDataTable = CType(MyBase.Clone,ContabilityFirstNoteDocumentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ContabilityFirstNoteDocumentDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnIdFlow = MyBase.Columns("IdFlow")
            Me.columnImage = MyBase.Columns("Image")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnEntityInfo = MyBase.Columns("EntityInfo")
            Me.columnPeopleEntityName = MyBase.Columns("PeopleEntityName")
            Me.columnEntityName = MyBase.Columns("EntityName")
            Me.columnEntityDescription = MyBase.Columns("EntityDescription")
            Me.columnSubEntityType = MyBase.Columns("SubEntityType")
            Me.columnSubEntityDescription = MyBase.Columns("SubEntityDescription")
            Me.columnInTaxable = MyBase.Columns("InTaxable")
            Me.columnInTax = MyBase.Columns("InTax")
            Me.columnOutTaxable = MyBase.Columns("OutTaxable")
            Me.columnOutTax = MyBase.Columns("OutTax")
            Me.columnOutRA = MyBase.Columns("OutRA")
            Me.columnOutImportExemptTax = MyBase.Columns("OutImportExemptTax")
            Me.columnInCash = MyBase.Columns("InCash")
            Me.columnOutCash = MyBase.Columns("OutCash")
            Me.columnInCashOut = MyBase.Columns("InCashOut")
            Me.columnOutCashOut = MyBase.Columns("OutCashOut")
            Me.columnOutCard = MyBase.Columns("OutCard")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnIdFlow = New Global.System.Data.DataColumn("IdFlow", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdFlow)
            Me.columnImage = New Global.System.Data.DataColumn("Image", GetType(System.Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImage)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnEntityInfo = New Global.System.Data.DataColumn("EntityInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityInfo)
            Me.columnPeopleEntityName = New Global.System.Data.DataColumn("PeopleEntityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeopleEntityName)
            Me.columnEntityName = New Global.System.Data.DataColumn("EntityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityName)
            Me.columnEntityDescription = New Global.System.Data.DataColumn("EntityDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityDescription)
            Me.columnSubEntityType = New Global.System.Data.DataColumn("SubEntityType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubEntityType)
            Me.columnSubEntityDescription = New Global.System.Data.DataColumn("SubEntityDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubEntityDescription)
            Me.columnInTaxable = New Global.System.Data.DataColumn("InTaxable", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInTaxable)
            Me.columnInTax = New Global.System.Data.DataColumn("InTax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInTax)
            Me.columnOutTaxable = New Global.System.Data.DataColumn("OutTaxable", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutTaxable)
            Me.columnOutTax = New Global.System.Data.DataColumn("OutTax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutTax)
            Me.columnOutRA = New Global.System.Data.DataColumn("OutRA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutRA)
            Me.columnOutImportExemptTax = New Global.System.Data.DataColumn("OutImportExemptTax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutImportExemptTax)
            Me.columnInCash = New Global.System.Data.DataColumn("InCash", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCash)
            Me.columnOutCash = New Global.System.Data.DataColumn("OutCash", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutCash)
            Me.columnInCashOut = New Global.System.Data.DataColumn("InCashOut", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCashOut)
            Me.columnOutCashOut = New Global.System.Data.DataColumn("OutCashOut", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutCashOut)
            Me.columnOutCard = New Global.System.Data.DataColumn("OutCard", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutCard)
            Me.columnInTaxable.DefaultValue = CType(0,Double)
            Me.columnInTax.DefaultValue = CType(0,Double)
            Me.columnOutTaxable.DefaultValue = CType(0,Double)
            Me.columnOutTax.DefaultValue = CType(0,Double)
            Me.columnInCash.DefaultValue = CType(0,Double)
            Me.columnOutCash.DefaultValue = CType(0,Double)
            Me.columnInCashOut.DefaultValue = CType(0,Double)
            Me.columnOutCashOut.DefaultValue = CType(0,Double)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewContabilityFirstNoteDocumentRow() As ContabilityFirstNoteDocumentRow
            Return CType(Me.NewRow,ContabilityFirstNoteDocumentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ContabilityFirstNoteDocumentRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ContabilityFirstNoteDocumentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ContabilityFirstNoteDocumentRowChangedEvent) Is Nothing) Then
                RaiseEvent ContabilityFirstNoteDocumentRowChanged(Me, New ContabilityFirstNoteDocumentRowChangeEvent(CType(e.Row,ContabilityFirstNoteDocumentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ContabilityFirstNoteDocumentRowChangingEvent) Is Nothing) Then
                RaiseEvent ContabilityFirstNoteDocumentRowChanging(Me, New ContabilityFirstNoteDocumentRowChangeEvent(CType(e.Row,ContabilityFirstNoteDocumentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ContabilityFirstNoteDocumentRowDeletedEvent) Is Nothing) Then
                RaiseEvent ContabilityFirstNoteDocumentRowDeleted(Me, New ContabilityFirstNoteDocumentRowChangeEvent(CType(e.Row,ContabilityFirstNoteDocumentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ContabilityFirstNoteDocumentRowDeletingEvent) Is Nothing) Then
                RaiseEvent ContabilityFirstNoteDocumentRowDeleting(Me, New ContabilityFirstNoteDocumentRowChangeEvent(CType(e.Row,ContabilityFirstNoteDocumentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveContabilityFirstNoteDocumentRow(ByVal row As ContabilityFirstNoteDocumentRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Common = New Common()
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
            attribute2.FixedValue = "ContabilityFirstNoteDocumentDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ContabilityPeopleEntityNameDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnEntityName As Global.System.Data.DataColumn
        
        Private columnEntityDescription As Global.System.Data.DataColumn
        
        Private columnImage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ContabilityPeopleEntityName"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event ContabilityPeopleEntityNameRowChanging As ContabilityPeopleEntityNameRowChangeEventHandler
        
        Public Event ContabilityPeopleEntityNameRowChanged As ContabilityPeopleEntityNameRowChangeEventHandler
        
        Public Event ContabilityPeopleEntityNameRowDeleting As ContabilityPeopleEntityNameRowChangeEventHandler
        
        Public Event ContabilityPeopleEntityNameRowDeleted As ContabilityPeopleEntityNameRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
