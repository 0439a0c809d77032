Option Strict Off
Option Explicit On

Namespace Data
Partial Public Class Common
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocumentPeopleEntityNameDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event DocumentPeopleEntityNameRowChanged As DocumentPeopleEntityNameRowChangeEventHandler
        
        Public Event DocumentPeopleEntityNameRowDeleting As DocumentPeopleEntityNameRowChangeEventHandler
        
        Public Event DocumentPeopleEntityNameRowDeleted As DocumentPeopleEntityNameRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDocumentPeopleEntityNameRow(ByVal row As DocumentPeopleEntityNameRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDocumentPeopleEntityNameRow(ByVal EntityName As String, ByVal EntityDescription As String, ByVal Image() As Byte) As DocumentPeopleEntityNameRow
            Dim rowDocumentPeopleEntityNameRow As DocumentPeopleEntityNameRow = CType(Me.NewRow,DocumentPeopleEntityNameRow)
            Dim columnValuesArray() As Object = New Object() {EntityName, EntityDescription, Image}
            rowDocumentPeopleEntityNameRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocumentPeopleEntityNameRow)
            Return rowDocumentPeopleEntityNameRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByEntityName(ByVal EntityName As String) As DocumentPeopleEntityNameRow
            Return CType(Me.Rows.Find(New Object() {EntityName}),DocumentPeopleEntityNameRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocumentPeopleEntityNameDataTable = CType(MyBase.Clone,DocumentPeopleEntityNameDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocumentPeopleEntityNameDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEntityName = MyBase.Columns("EntityName")
            Me.columnEntityDescription = MyBase.Columns("EntityDescription")
            Me.columnImage = MyBase.Columns("Image")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEntityName = New Global.System.Data.DataColumn("EntityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityName)
            Me.columnEntityDescription = New Global.System.Data.DataColumn("EntityDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityDescription)
            Me.columnImage = New Global.System.Data.DataColumn("Image", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEntityName}, true))
            Me.columnEntityName.AllowDBNull = false
            Me.columnEntityName.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDocumentPeopleEntityNameRow() As DocumentPeopleEntityNameRow
            Return CType(Me.NewRow,DocumentPeopleEntityNameRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocumentPeopleEntityNameRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DocumentPeopleEntityNameRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DocumentPeopleEntityNameRowChangedEvent) Is Nothing) Then
                RaiseEvent DocumentPeopleEntityNameRowChanged(Me, New DocumentPeopleEntityNameRowChangeEvent(CType(e.Row,DocumentPeopleEntityNameRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DocumentPeopleEntityNameRowChangingEvent) Is Nothing) Then
                RaiseEvent DocumentPeopleEntityNameRowChanging(Me, New DocumentPeopleEntityNameRowChangeEvent(CType(e.Row,DocumentPeopleEntityNameRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DocumentPeopleEntityNameRowDeletedEvent) Is Nothing) Then
                RaiseEvent DocumentPeopleEntityNameRowDeleted(Me, New DocumentPeopleEntityNameRowChangeEvent(CType(e.Row,DocumentPeopleEntityNameRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DocumentPeopleEntityNameRowDeletingEvent) Is Nothing) Then
                RaiseEvent DocumentPeopleEntityNameRowDeleting(Me, New DocumentPeopleEntityNameRowChangeEvent(CType(e.Row,DocumentPeopleEntityNameRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDocumentPeopleEntityNameRow(ByVal row As DocumentPeopleEntityNameRow)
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
            attribute2.FixedValue = "DocumentPeopleEntityNameDataTable"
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
    Public Class Feature_Entity_DefaultRow
        Inherits Global.System.Data.DataRow
        
        Private tableFeature_Entity_Default As Feature_Entity_DefaultDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFeature_Entity_Default = CType(Me.Table,Feature_Entity_DefaultDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdFeature() As Long
            Get
                Return CType(Me(Me.tableFeature_Entity_Default.IdFeatureColumn),Long)
            End Get
            Set
                Me(Me.tableFeature_Entity_Default.IdFeatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntityName() As String
            Get
                Return CType(Me(Me.tableFeature_Entity_Default.EntityNameColumn),String)
            End Get
            Set
                Me(Me.tableFeature_Entity_Default.EntityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdType() As Short
            Get
                Try 
                    Return CType(Me(Me.tableFeature_Entity_Default.IdTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IdType' nella tabella 'Feature_Entity_Default' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFeature_Entity_Default.IdTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FeatureValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableFeature_Entity_Default.FeatureValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FeatureValue' nella tabella 'Feature_Entity_Default' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFeature_Entity_Default.FeatureValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FeatureDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableFeature_Entity_Default.FeatureDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FeatureDescription' nella tabella 'Feature_Entity_Default"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFeature_Entity_Default.FeatureDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FeatureValueDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableFeature_Entity_Default.FeatureValueDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FeatureValueDescription' nella tabella 'Feature_Entity_Def"& _ 
                            "ault' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFeature_Entity_Default.FeatureValueDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdTypeNull() As Boolean
            Return Me.IsNull(Me.tableFeature_Entity_Default.IdTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdTypeNull()
            Me(Me.tableFeature_Entity_Default.IdTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFeatureValueNull() As Boolean
            Return Me.IsNull(Me.tableFeature_Entity_Default.FeatureValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFeatureValueNull()
            Me(Me.tableFeature_Entity_Default.FeatureValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFeatureDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableFeature_Entity_Default.FeatureDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFeatureDescriptionNull()
            Me(Me.tableFeature_Entity_Default.FeatureDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFeatureValueDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableFeature_Entity_Default.FeatureValueDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFeatureValueDescriptionNull()
            Me(Me.tableFeature_Entity_Default.FeatureValueDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TrashRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrash As TrashDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrash = CType(Me.Table,TrashDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTrash.IdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Id' nella tabella 'Trash' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrash.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Image() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTrash.ImageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Image' nella tabella 'Trash' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrash.ImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntityInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrash.EntityInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EntityInfo' nella tabella 'Trash' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrash.EntityInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeleteDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrash.DeleteDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DeleteDate' nella tabella 'Trash' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrash.DeleteDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrash.EntityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EntityName' nella tabella 'Trash' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrash.EntityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntityDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrash.EntityDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EntityDescription' nella tabella 'Trash' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrash.EntityDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubEntityType() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTrash.SubEntityTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SubEntityType' nella tabella 'Trash' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrash.SubEntityTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubEntityDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrash.SubEntityDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SubEntityDescription' nella tabella 'Trash' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrash.SubEntityDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdNull() As Boolean
            Return Me.IsNull(Me.tableTrash.IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdNull()
            Me(Me.tableTrash.IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImageNull() As Boolean
            Return Me.IsNull(Me.tableTrash.ImageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImageNull()
            Me(Me.tableTrash.ImageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntityInfoNull() As Boolean
            Return Me.IsNull(Me.tableTrash.EntityInfoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntityInfoNull()
            Me(Me.tableTrash.EntityInfoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeleteDateNull() As Boolean
            Return Me.IsNull(Me.tableTrash.DeleteDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeleteDateNull()
            Me(Me.tableTrash.DeleteDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntityNameNull() As Boolean
            Return Me.IsNull(Me.tableTrash.EntityNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntityNameNull()
            Me(Me.tableTrash.EntityNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntityDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableTrash.EntityDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntityDescriptionNull()
            Me(Me.tableTrash.EntityDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubEntityTypeNull() As Boolean
            Return Me.IsNull(Me.tableTrash.SubEntityTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubEntityTypeNull()
            Me(Me.tableTrash.SubEntityTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubEntityDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableTrash.SubEntityDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubEntityDescriptionNull()
            Me(Me.tableTrash.SubEntityDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Common_WelleVel_BankRow
        Inherits Global.System.Data.DataRow
        
        Private tableCommon_WelleVel_Bank As Common_WelleVel_BankDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCommon_WelleVel_Bank = CType(Me.Table,Common_WelleVel_BankDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Long
            Get
                Return CType(Me(Me.tableCommon_WelleVel_Bank.IdColumn),Long)
            End Get
            Set
                Me(Me.tableCommon_WelleVel_Bank.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NameComplete() As String
            Get
                Try 
                    Return CType(Me(Me.tableCommon_WelleVel_Bank.NameCompleteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NameComplete' nella tabella 'Common_WelleVel_Bank' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommon_WelleVel_Bank.NameCompleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddressComplete() As String
            Get
                Try 
                    Return CType(Me(Me.tableCommon_WelleVel_Bank.AddressCompleteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AddressComplete' nella tabella 'Common_WelleVel_Bank' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommon_WelleVel_Bank.AddressCompleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Agency() As String
            Get
                Try 
                    Return CType(Me(Me.tableCommon_WelleVel_Bank.AgencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Agency' nella tabella 'Common_WelleVel_Bank' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommon_WelleVel_Bank.AgencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableCommon_WelleVel_Bank.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Phone' nella tabella 'Common_WelleVel_Bank' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommon_WelleVel_Bank.PhoneColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
