Option Strict Off
Option Explicit On

Namespace Data
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Common"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Common
    Inherits Global.System.Data.DataSet
    
    Private tableFeature_Entity_Default As Feature_Entity_DefaultDataTable
    
    Private tableTrash As TrashDataTable
    
    Private tableCommon_WelleVel_Bank As Common_WelleVel_BankDataTable
    
    Private tableFrequencyType As FrequencyTypeDataTable
    
    Private tableEntity_DocumentFile As Entity_DocumentFileDataTable
    
    Private tableRelationShip As RelationShipDataTable
    
    Private tableContabilityDocument As ContabilityDocumentDataTable
    
    Private tableContabilityFirstNoteDocument As ContabilityFirstNoteDocumentDataTable
    
    Private tableContabilityPeopleEntityName As ContabilityPeopleEntityNameDataTable
    
    Private tableContabilityDocumentEntityName As ContabilityDocumentEntityNameDataTable
    
    Private tableEntity As EntityDataTable
    
    Private tableSetup_Firm As Setup_FirmDataTable
    
    Private tableDeadline As DeadlineDataTable
    
    Private tableDocumentPeopleEntityName As DocumentPeopleEntityNameDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Feature_Entity_Default")) Is Nothing) Then
                MyBase.Tables.Add(New Feature_Entity_DefaultDataTable(ds.Tables("Feature_Entity_Default")))
            End If
            If (Not (ds.Tables("Trash")) Is Nothing) Then
                MyBase.Tables.Add(New TrashDataTable(ds.Tables("Trash")))
            End If
            If (Not (ds.Tables("Common_WelleVel_Bank")) Is Nothing) Then
                MyBase.Tables.Add(New Common_WelleVel_BankDataTable(ds.Tables("Common_WelleVel_Bank")))
            End If
            If (Not (ds.Tables("FrequencyType")) Is Nothing) Then
                MyBase.Tables.Add(New FrequencyTypeDataTable(ds.Tables("FrequencyType")))
            End If
            If (Not (ds.Tables("Entity_DocumentFile")) Is Nothing) Then
                MyBase.Tables.Add(New Entity_DocumentFileDataTable(ds.Tables("Entity_DocumentFile")))
            End If
            If (Not (ds.Tables("RelationShip")) Is Nothing) Then
                MyBase.Tables.Add(New RelationShipDataTable(ds.Tables("RelationShip")))
            End If
            If (Not (ds.Tables("ContabilityDocument")) Is Nothing) Then
                MyBase.Tables.Add(New ContabilityDocumentDataTable(ds.Tables("ContabilityDocument")))
            End If
            If (Not (ds.Tables("ContabilityFirstNoteDocument")) Is Nothing) Then
                MyBase.Tables.Add(New ContabilityFirstNoteDocumentDataTable(ds.Tables("ContabilityFirstNoteDocument")))
            End If
            If (Not (ds.Tables("ContabilityPeopleEntityName")) Is Nothing) Then
                MyBase.Tables.Add(New ContabilityPeopleEntityNameDataTable(ds.Tables("ContabilityPeopleEntityName")))
            End If
            If (Not (ds.Tables("ContabilityDocumentEntityName")) Is Nothing) Then
                MyBase.Tables.Add(New ContabilityDocumentEntityNameDataTable(ds.Tables("ContabilityDocumentEntityName")))
            End If
            If (Not (ds.Tables("Entity")) Is Nothing) Then
                MyBase.Tables.Add(New EntityDataTable(ds.Tables("Entity")))
            End If
            If (Not (ds.Tables("Setup_Firm")) Is Nothing) Then
                MyBase.Tables.Add(New Setup_FirmDataTable(ds.Tables("Setup_Firm")))
            End If
            If (Not (ds.Tables("Deadline")) Is Nothing) Then
                MyBase.Tables.Add(New DeadlineDataTable(ds.Tables("Deadline")))
            End If
            If (Not (ds.Tables("DocumentPeopleEntityName")) Is Nothing) Then
                MyBase.Tables.Add(New DocumentPeopleEntityNameDataTable(ds.Tables("DocumentPeopleEntityName")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Feature_Entity_Default() As Feature_Entity_DefaultDataTable
        Get
            Return Me.tableFeature_Entity_Default
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Trash() As TrashDataTable
        Get
            Return Me.tableTrash
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Common_WelleVel_Bank() As Common_WelleVel_BankDataTable
        Get
            Return Me.tableCommon_WelleVel_Bank
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FrequencyType() As FrequencyTypeDataTable
        Get
            Return Me.tableFrequencyType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Entity_DocumentFile() As Entity_DocumentFileDataTable
        Get
            Return Me.tableEntity_DocumentFile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RelationShip() As RelationShipDataTable
        Get
            Return Me.tableRelationShip
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ContabilityDocument() As ContabilityDocumentDataTable
        Get
            Return Me.tableContabilityDocument
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ContabilityFirstNoteDocument() As ContabilityFirstNoteDocumentDataTable
        Get
            Return Me.tableContabilityFirstNoteDocument
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ContabilityPeopleEntityName() As ContabilityPeopleEntityNameDataTable
        Get
            Return Me.tableContabilityPeopleEntityName
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ContabilityDocumentEntityName() As ContabilityDocumentEntityNameDataTable
        Get
            Return Me.tableContabilityDocumentEntityName
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Entity() As EntityDataTable
        Get
            Return Me.tableEntity
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Setup_Firm() As Setup_FirmDataTable
        Get
            Return Me.tableSetup_Firm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Deadline() As DeadlineDataTable
        Get
            Return Me.tableDeadline
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DocumentPeopleEntityName() As DocumentPeopleEntityNameDataTable
        Get
            Return Me.tableDocumentPeopleEntityName
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Common = CType(MyBase.Clone,Common)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Feature_Entity_Default")) Is Nothing) Then
                MyBase.Tables.Add(New Feature_Entity_DefaultDataTable(ds.Tables("Feature_Entity_Default")))
            End If
            If (Not (ds.Tables("Trash")) Is Nothing) Then
                MyBase.Tables.Add(New TrashDataTable(ds.Tables("Trash")))
            End If
            If (Not (ds.Tables("Common_WelleVel_Bank")) Is Nothing) Then
                MyBase.Tables.Add(New Common_WelleVel_BankDataTable(ds.Tables("Common_WelleVel_Bank")))
            End If
            If (Not (ds.Tables("FrequencyType")) Is Nothing) Then
                MyBase.Tables.Add(New FrequencyTypeDataTable(ds.Tables("FrequencyType")))
            End If
            If (Not (ds.Tables("Entity_DocumentFile")) Is Nothing) Then
                MyBase.Tables.Add(New Entity_DocumentFileDataTable(ds.Tables("Entity_DocumentFile")))
            End If
            If (Not (ds.Tables("RelationShip")) Is Nothing) Then
                MyBase.Tables.Add(New RelationShipDataTable(ds.Tables("RelationShip")))
            End If
            If (Not (ds.Tables("ContabilityDocument")) Is Nothing) Then
                MyBase.Tables.Add(New ContabilityDocumentDataTable(ds.Tables("ContabilityDocument")))
            End If
            If (Not (ds.Tables("ContabilityFirstNoteDocument")) Is Nothing) Then
                MyBase.Tables.Add(New ContabilityFirstNoteDocumentDataTable(ds.Tables("ContabilityFirstNoteDocument")))
            End If
            If (Not (ds.Tables("ContabilityPeopleEntityName")) Is Nothing) Then
                MyBase.Tables.Add(New ContabilityPeopleEntityNameDataTable(ds.Tables("ContabilityPeopleEntityName")))
            End If
            If (Not (ds.Tables("ContabilityDocumentEntityName")) Is Nothing) Then
                MyBase.Tables.Add(New ContabilityDocumentEntityNameDataTable(ds.Tables("ContabilityDocumentEntityName")))
            End If
            If (Not (ds.Tables("Entity")) Is Nothing) Then
                MyBase.Tables.Add(New EntityDataTable(ds.Tables("Entity")))
            End If
            If (Not (ds.Tables("Setup_Firm")) Is Nothing) Then
                MyBase.Tables.Add(New Setup_FirmDataTable(ds.Tables("Setup_Firm")))
            End If
            If (Not (ds.Tables("Deadline")) Is Nothing) Then
                MyBase.Tables.Add(New DeadlineDataTable(ds.Tables("Deadline")))
            End If
            If (Not (ds.Tables("DocumentPeopleEntityName")) Is Nothing) Then
                MyBase.Tables.Add(New DocumentPeopleEntityNameDataTable(ds.Tables("DocumentPeopleEntityName")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableFeature_Entity_Default = CType(MyBase.Tables("Feature_Entity_Default"),Feature_Entity_DefaultDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFeature_Entity_Default) Is Nothing) Then
                Me.tableFeature_Entity_Default.InitVars
            End If
        End If
        Me.tableTrash = CType(MyBase.Tables("Trash"),TrashDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrash) Is Nothing) Then
                Me.tableTrash.InitVars
            End If
        End If
        Me.tableCommon_WelleVel_Bank = CType(MyBase.Tables("Common_WelleVel_Bank"),Common_WelleVel_BankDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCommon_WelleVel_Bank) Is Nothing) Then
                Me.tableCommon_WelleVel_Bank.InitVars
            End If
        End If
        Me.tableFrequencyType = CType(MyBase.Tables("FrequencyType"),FrequencyTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFrequencyType) Is Nothing) Then
                Me.tableFrequencyType.InitVars
            End If
        End If
        Me.tableEntity_DocumentFile = CType(MyBase.Tables("Entity_DocumentFile"),Entity_DocumentFileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEntity_DocumentFile) Is Nothing) Then
                Me.tableEntity_DocumentFile.InitVars
            End If
        End If
        Me.tableRelationShip = CType(MyBase.Tables("RelationShip"),RelationShipDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRelationShip) Is Nothing) Then
                Me.tableRelationShip.InitVars
            End If
        End If
        Me.tableContabilityDocument = CType(MyBase.Tables("ContabilityDocument"),ContabilityDocumentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContabilityDocument) Is Nothing) Then
                Me.tableContabilityDocument.InitVars
            End If
        End If
        Me.tableContabilityFirstNoteDocument = CType(MyBase.Tables("ContabilityFirstNoteDocument"),ContabilityFirstNoteDocumentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContabilityFirstNoteDocument) Is Nothing) Then
                Me.tableContabilityFirstNoteDocument.InitVars
            End If
        End If
        Me.tableContabilityPeopleEntityName = CType(MyBase.Tables("ContabilityPeopleEntityName"),ContabilityPeopleEntityNameDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContabilityPeopleEntityName) Is Nothing) Then
                Me.tableContabilityPeopleEntityName.InitVars
            End If
        End If
        Me.tableContabilityDocumentEntityName = CType(MyBase.Tables("ContabilityDocumentEntityName"),ContabilityDocumentEntityNameDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContabilityDocumentEntityName) Is Nothing) Then
                Me.tableContabilityDocumentEntityName.InitVars
            End If
        End If
        Me.tableEntity = CType(MyBase.Tables("Entity"),EntityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEntity) Is Nothing) Then
                Me.tableEntity.InitVars
            End If
        End If
        Me.tableSetup_Firm = CType(MyBase.Tables("Setup_Firm"),Setup_FirmDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSetup_Firm) Is Nothing) Then
                Me.tableSetup_Firm.InitVars
            End If
        End If
        Me.tableDeadline = CType(MyBase.Tables("Deadline"),DeadlineDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDeadline) Is Nothing) Then
                Me.tableDeadline.InitVars
            End If
        End If
        Me.tableDocumentPeopleEntityName = CType(MyBase.Tables("DocumentPeopleEntityName"),DocumentPeopleEntityNameDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumentPeopleEntityName) Is Nothing) Then
                Me.tableDocumentPeopleEntityName.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Common"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Common.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFeature_Entity_Default = New Feature_Entity_DefaultDataTable()
        MyBase.Tables.Add(Me.tableFeature_Entity_Default)
        Me.tableTrash = New TrashDataTable()
        MyBase.Tables.Add(Me.tableTrash)
        Me.tableCommon_WelleVel_Bank = New Common_WelleVel_BankDataTable()
        MyBase.Tables.Add(Me.tableCommon_WelleVel_Bank)
        Me.tableFrequencyType = New FrequencyTypeDataTable()
        MyBase.Tables.Add(Me.tableFrequencyType)
        Me.tableEntity_DocumentFile = New Entity_DocumentFileDataTable()
        MyBase.Tables.Add(Me.tableEntity_DocumentFile)
        Me.tableRelationShip = New RelationShipDataTable()
        MyBase.Tables.Add(Me.tableRelationShip)
        Me.tableContabilityDocument = New ContabilityDocumentDataTable()
        MyBase.Tables.Add(Me.tableContabilityDocument)
        Me.tableContabilityFirstNoteDocument = New ContabilityFirstNoteDocumentDataTable()
        MyBase.Tables.Add(Me.tableContabilityFirstNoteDocument)
        Me.tableContabilityPeopleEntityName = New ContabilityPeopleEntityNameDataTable()
        MyBase.Tables.Add(Me.tableContabilityPeopleEntityName)
        Me.tableContabilityDocumentEntityName = New ContabilityDocumentEntityNameDataTable()
        MyBase.Tables.Add(Me.tableContabilityDocumentEntityName)
        Me.tableEntity = New EntityDataTable()
        MyBase.Tables.Add(Me.tableEntity)
        Me.tableSetup_Firm = New Setup_FirmDataTable()
        MyBase.Tables.Add(Me.tableSetup_Firm)
        Me.tableDeadline = New DeadlineDataTable()
        MyBase.Tables.Add(Me.tableDeadline)
        Me.tableDocumentPeopleEntityName = New DocumentPeopleEntityNameDataTable()
        MyBase.Tables.Add(Me.tableDocumentPeopleEntityName)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFeature_Entity_Default() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTrash() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCommon_WelleVel_Bank() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFrequencyType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEntity_DocumentFile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRelationShip() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContabilityDocument() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContabilityFirstNoteDocument() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContabilityPeopleEntityName() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContabilityDocumentEntityName() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEntity() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSetup_Firm() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDeadline() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDocumentPeopleEntityName() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As Common = New Common()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
End Namespace
