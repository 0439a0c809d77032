Option Strict Off
Option Explicit On

Namespace Data
Partial Public Class Common
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RelationShipDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnImage As Global.System.Data.DataColumn
        
        Private columnEntityInfo As Global.System.Data.DataColumn
        
        Private columnEntityName As Global.System.Data.DataColumn
        
        Private columnEntityDescription As Global.System.Data.DataColumn
        
        Private columnSubEntityType As Global.System.Data.DataColumn
        
        Private columnSubEntityDescription As Global.System.Data.DataColumn
        
        Private columnIsTrashed As Global.System.Data.DataColumn
        
        Public Event RelationShipRowChanging As RelationShipRowChangeEventHandler
        
        Public Event RelationShipRowChanged As RelationShipRowChangeEventHandler
        
        Public Event RelationShipRowDeleting As RelationShipRowChangeEventHandler
        
        Public Event RelationShipRowDeleted As RelationShipRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRelationShipRow(ByVal row As RelationShipRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRelationShipRow(ByVal Id As Long, ByVal Image() As Byte, ByVal EntityInfo As String, ByVal EntityName As String, ByVal EntityDescription As String, ByVal SubEntityType As Short, ByVal SubEntityDescription As String, ByVal IsTrashed As Boolean) As RelationShipRow
            Dim rowRelationShipRow As RelationShipRow = CType(Me.NewRow,RelationShipRow)
            Dim columnValuesArray() As Object = New Object() {Id, Image, EntityInfo, EntityName, EntityDescription, SubEntityType, SubEntityDescription, IsTrashed}
            rowRelationShipRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRelationShipRow)
            Return rowRelationShipRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RelationShipDataTable = CType(MyBase.Clone,RelationShipDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RelationShipDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnImage = MyBase.Columns("Image")
            Me.columnEntityInfo = MyBase.Columns("EntityInfo")
            Me.columnEntityName = MyBase.Columns("EntityName")
            Me.columnEntityDescription = MyBase.Columns("EntityDescription")
            Me.columnSubEntityType = MyBase.Columns("SubEntityType")
            Me.columnSubEntityDescription = MyBase.Columns("SubEntityDescription")
            Me.columnIsTrashed = MyBase.Columns("IsTrashed")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnImage = New Global.System.Data.DataColumn("Image", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImage)
            Me.columnEntityInfo = New Global.System.Data.DataColumn("EntityInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityInfo)
            Me.columnEntityName = New Global.System.Data.DataColumn("EntityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityName)
            Me.columnEntityDescription = New Global.System.Data.DataColumn("EntityDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityDescription)
            Me.columnSubEntityType = New Global.System.Data.DataColumn("SubEntityType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubEntityType)
            Me.columnSubEntityDescription = New Global.System.Data.DataColumn("SubEntityDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubEntityDescription)
            Me.columnIsTrashed = New Global.System.Data.DataColumn("IsTrashed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsTrashed)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRelationShipRow() As RelationShipRow
            Return CType(Me.NewRow,RelationShipRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RelationShipRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RelationShipRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RelationShipRowChangedEvent) Is Nothing) Then
                RaiseEvent RelationShipRowChanged(Me, New RelationShipRowChangeEvent(CType(e.Row,RelationShipRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RelationShipRowChangingEvent) Is Nothing) Then
                RaiseEvent RelationShipRowChanging(Me, New RelationShipRowChangeEvent(CType(e.Row,RelationShipRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RelationShipRowDeletedEvent) Is Nothing) Then
                RaiseEvent RelationShipRowDeleted(Me, New RelationShipRowChangeEvent(CType(e.Row,RelationShipRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RelationShipRowDeletingEvent) Is Nothing) Then
                RaiseEvent RelationShipRowDeleting(Me, New RelationShipRowChangeEvent(CType(e.Row,RelationShipRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRelationShipRow(ByVal row As RelationShipRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Common = New Common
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
            attribute2.FixedValue = "RelationShipDataTable"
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
    Partial Public Class ContabilityDocumentDataTable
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
        
        Private columnInTotal As Global.System.Data.DataColumn
        
        Private columnInTotalIva As Global.System.Data.DataColumn
        
        Private columnOutTotal As Global.System.Data.DataColumn
        
        Private columnOutTotalIva As Global.System.Data.DataColumn
        
        Private columnPaymentTotalIva As Global.System.Data.DataColumn
        
        Private columnBalanceTotalIva As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ContabilityDocument"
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
        Public ReadOnly Property InTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InTotalIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInTotalIva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OutTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OutTotalIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutTotalIva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaymentTotalIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentTotalIva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BalanceTotalIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalanceTotalIva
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ContabilityDocumentRow
            Get
                Return CType(Me.Rows(index),ContabilityDocumentRow)
            End Get
        End Property
        
        Public Event ContabilityDocumentRowChanging As ContabilityDocumentRowChangeEventHandler
        
        Public Event ContabilityDocumentRowChanged As ContabilityDocumentRowChangeEventHandler
        
        Public Event ContabilityDocumentRowDeleting As ContabilityDocumentRowChangeEventHandler
        
        Public Event ContabilityDocumentRowDeleted As ContabilityDocumentRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddContabilityDocumentRow(ByVal row As ContabilityDocumentRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddContabilityDocumentRow(ByVal Id As Long, ByVal IdFlow As Short, ByVal Image() As Byte, ByVal DocumentDate As Date, ByVal EntityInfo As String, ByVal PeopleEntityName As String, ByVal EntityName As String, ByVal EntityDescription As String, ByVal SubEntityType As Short, ByVal SubEntityDescription As String, ByVal InTotal As Double, ByVal InTotalIva As Double, ByVal OutTotal As Double, ByVal OutTotalIva As Double, ByVal PaymentTotalIva As Double, ByVal BalanceTotalIva As Double) As ContabilityDocumentRow
            Dim rowContabilityDocumentRow As ContabilityDocumentRow = CType(Me.NewRow,ContabilityDocumentRow)
            Dim columnValuesArray() As Object = New Object() {Id, IdFlow, Image, DocumentDate, EntityInfo, PeopleEntityName, EntityName, EntityDescription, SubEntityType, SubEntityDescription, InTotal, InTotalIva, OutTotal, OutTotalIva, PaymentTotalIva, BalanceTotalIva}
            rowContabilityDocumentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowContabilityDocumentRow)
            Return rowContabilityDocumentRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ContabilityDocumentDataTable = CType(MyBase.Clone,ContabilityDocumentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ContabilityDocumentDataTable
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
            Me.columnInTotal = MyBase.Columns("InTotal")
            Me.columnInTotalIva = MyBase.Columns("InTotalIva")
            Me.columnOutTotal = MyBase.Columns("OutTotal")
            Me.columnOutTotalIva = MyBase.Columns("OutTotalIva")
            Me.columnPaymentTotalIva = MyBase.Columns("PaymentTotalIva")
            Me.columnBalanceTotalIva = MyBase.Columns("BalanceTotalIva")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnIdFlow = New Global.System.Data.DataColumn("IdFlow", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdFlow)
            Me.columnImage = New Global.System.Data.DataColumn("Image", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnInTotal = New Global.System.Data.DataColumn("InTotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInTotal)
            Me.columnInTotalIva = New Global.System.Data.DataColumn("InTotalIva", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInTotalIva)
            Me.columnOutTotal = New Global.System.Data.DataColumn("OutTotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutTotal)
            Me.columnOutTotalIva = New Global.System.Data.DataColumn("OutTotalIva", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutTotalIva)
            Me.columnPaymentTotalIva = New Global.System.Data.DataColumn("PaymentTotalIva", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentTotalIva)
            Me.columnBalanceTotalIva = New Global.System.Data.DataColumn("BalanceTotalIva", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalanceTotalIva)
            Me.columnInTotal.DefaultValue = CType(0,Double)
            Me.columnInTotalIva.DefaultValue = CType(0,Double)
            Me.columnOutTotal.DefaultValue = CType(0,Double)
            Me.columnOutTotalIva.DefaultValue = CType(0,Double)
            Me.columnPaymentTotalIva.DefaultValue = CType(0,Double)
            Me.columnBalanceTotalIva.DefaultValue = CType(0,Double)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewContabilityDocumentRow() As ContabilityDocumentRow
            Return CType(Me.NewRow,ContabilityDocumentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ContabilityDocumentRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ContabilityDocumentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ContabilityDocumentRowChangedEvent) Is Nothing) Then
                RaiseEvent ContabilityDocumentRowChanged(Me, New ContabilityDocumentRowChangeEvent(CType(e.Row,ContabilityDocumentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ContabilityDocumentRowChangingEvent) Is Nothing) Then
                RaiseEvent ContabilityDocumentRowChanging(Me, New ContabilityDocumentRowChangeEvent(CType(e.Row,ContabilityDocumentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ContabilityDocumentRowDeletedEvent) Is Nothing) Then
                RaiseEvent ContabilityDocumentRowDeleted(Me, New ContabilityDocumentRowChangeEvent(CType(e.Row,ContabilityDocumentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ContabilityDocumentRowDeletingEvent) Is Nothing) Then
                RaiseEvent ContabilityDocumentRowDeleting(Me, New ContabilityDocumentRowChangeEvent(CType(e.Row,ContabilityDocumentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveContabilityDocumentRow(ByVal row As ContabilityDocumentRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
