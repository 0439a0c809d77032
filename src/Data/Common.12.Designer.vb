Option Strict Off
Option Explicit On

Namespace Data
Partial Public Class Common
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ContabilityFirstNoteDocumentRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InCash() As Double
            Get
                Try 
                    Return CType(Me(Me.tableContabilityFirstNoteDocument.InCashColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'InCash' nella tabella 'ContabilityFirstNoteDocument' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityFirstNoteDocument.InCashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OutCash() As Double
            Get
                Try 
                    Return CType(Me(Me.tableContabilityFirstNoteDocument.OutCashColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OutCash' nella tabella 'ContabilityFirstNoteDocument' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityFirstNoteDocument.OutCashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InCashOut() As Double
            Get
                Try 
                    Return CType(Me(Me.tableContabilityFirstNoteDocument.InCashOutColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'InCashOut' nella tabella 'ContabilityFirstNoteDocument' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityFirstNoteDocument.InCashOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OutCashOut() As Double
            Get
                Try 
                    Return CType(Me(Me.tableContabilityFirstNoteDocument.OutCashOutColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OutCashOut' nella tabella 'ContabilityFirstNoteDocument' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityFirstNoteDocument.OutCashOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OutCard() As Double
            Get
                Try 
                    Return CType(Me(Me.tableContabilityFirstNoteDocument.OutCardColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OutCard' nella tabella 'ContabilityFirstNoteDocument' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityFirstNoteDocument.OutCardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdNull() As Boolean
            Return Me.IsNull(Me.tableContabilityFirstNoteDocument.IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdNull()
            Me(Me.tableContabilityFirstNoteDocument.IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdFlowNull() As Boolean
            Return Me.IsNull(Me.tableContabilityFirstNoteDocument.IdFlowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdFlowNull()
            Me(Me.tableContabilityFirstNoteDocument.IdFlowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImageNull() As Boolean
            Return Me.IsNull(Me.tableContabilityFirstNoteDocument.ImageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImageNull()
            Me(Me.tableContabilityFirstNoteDocument.ImageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDocumentDateNull() As Boolean
            Return Me.IsNull(Me.tableContabilityFirstNoteDocument.DocumentDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDocumentDateNull()
            Me(Me.tableContabilityFirstNoteDocument.DocumentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntityInfoNull() As Boolean
            Return Me.IsNull(Me.tableContabilityFirstNoteDocument.EntityInfoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntityInfoNull()
            Me(Me.tableContabilityFirstNoteDocument.EntityInfoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPeopleEntityNameNull() As Boolean
            Return Me.IsNull(Me.tableContabilityFirstNoteDocument.PeopleEntityNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPeopleEntityNameNull()
            Me(Me.tableContabilityFirstNoteDocument.PeopleEntityNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntityNameNull() As Boolean
            Return Me.IsNull(Me.tableContabilityFirstNoteDocument.EntityNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntityNameNull()
            Me(Me.tableContabilityFirstNoteDocument.EntityNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntityDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableContabilityFirstNoteDocument.EntityDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntityDescriptionNull()
            Me(Me.tableContabilityFirstNoteDocument.EntityDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubEntityTypeNull() As Boolean
            Return Me.IsNull(Me.tableContabilityFirstNoteDocument.SubEntityTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubEntityTypeNull()
            Me(Me.tableContabilityFirstNoteDocument.SubEntityTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubEntityDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableContabilityFirstNoteDocument.SubEntityDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubEntityDescriptionNull()
            Me(Me.tableContabilityFirstNoteDocument.SubEntityDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInTaxableNull() As Boolean
            Return Me.IsNull(Me.tableContabilityFirstNoteDocument.InTaxableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInTaxableNull()
            Me(Me.tableContabilityFirstNoteDocument.InTaxableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInTaxNull() As Boolean
            Return Me.IsNull(Me.tableContabilityFirstNoteDocument.InTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInTaxNull()
            Me(Me.tableContabilityFirstNoteDocument.InTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOutTaxableNull() As Boolean
            Return Me.IsNull(Me.tableContabilityFirstNoteDocument.OutTaxableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOutTaxableNull()
            Me(Me.tableContabilityFirstNoteDocument.OutTaxableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOutTaxNull() As Boolean
            Return Me.IsNull(Me.tableContabilityFirstNoteDocument.OutTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOutTaxNull()
            Me(Me.tableContabilityFirstNoteDocument.OutTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOutRANull() As Boolean
            Return Me.IsNull(Me.tableContabilityFirstNoteDocument.OutRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOutRANull()
            Me(Me.tableContabilityFirstNoteDocument.OutRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOutImportExemptTaxNull() As Boolean
            Return Me.IsNull(Me.tableContabilityFirstNoteDocument.OutImportExemptTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOutImportExemptTaxNull()
            Me(Me.tableContabilityFirstNoteDocument.OutImportExemptTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInCashNull() As Boolean
            Return Me.IsNull(Me.tableContabilityFirstNoteDocument.InCashColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInCashNull()
            Me(Me.tableContabilityFirstNoteDocument.InCashColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOutCashNull() As Boolean
            Return Me.IsNull(Me.tableContabilityFirstNoteDocument.OutCashColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOutCashNull()
            Me(Me.tableContabilityFirstNoteDocument.OutCashColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInCashOutNull() As Boolean
            Return Me.IsNull(Me.tableContabilityFirstNoteDocument.InCashOutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInCashOutNull()
            Me(Me.tableContabilityFirstNoteDocument.InCashOutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOutCashOutNull() As Boolean
            Return Me.IsNull(Me.tableContabilityFirstNoteDocument.OutCashOutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOutCashOutNull()
            Me(Me.tableContabilityFirstNoteDocument.OutCashOutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOutCardNull() As Boolean
            Return Me.IsNull(Me.tableContabilityFirstNoteDocument.OutCardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOutCardNull()
            Me(Me.tableContabilityFirstNoteDocument.OutCardColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ContabilityPeopleEntityNameRow
        Inherits Global.System.Data.DataRow
        
        Private tableContabilityPeopleEntityName As ContabilityPeopleEntityNameDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableContabilityPeopleEntityName = CType(Me.Table,ContabilityPeopleEntityNameDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntityName() As String
            Get
                Return CType(Me(Me.tableContabilityPeopleEntityName.EntityNameColumn),String)
            End Get
            Set
                Me(Me.tableContabilityPeopleEntityName.EntityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntityDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableContabilityPeopleEntityName.EntityDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EntityDescription' nella tabella 'ContabilityPeopleEntityNa"& _ 
                            "me' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityPeopleEntityName.EntityDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Image() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableContabilityPeopleEntityName.ImageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Image' nella tabella 'ContabilityPeopleEntityName' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityPeopleEntityName.ImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntityDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableContabilityPeopleEntityName.EntityDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntityDescriptionNull()
            Me(Me.tableContabilityPeopleEntityName.EntityDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImageNull() As Boolean
            Return Me.IsNull(Me.tableContabilityPeopleEntityName.ImageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImageNull()
            Me(Me.tableContabilityPeopleEntityName.ImageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ContabilityDocumentEntityNameRow
        Inherits Global.System.Data.DataRow
        
        Private tableContabilityDocumentEntityName As ContabilityDocumentEntityNameDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableContabilityDocumentEntityName = CType(Me.Table,ContabilityDocumentEntityNameDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableContabilityDocumentEntityName.EntityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EntityName' nella tabella 'ContabilityDocumentEntityName' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityDocumentEntityName.EntityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntityDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableContabilityDocumentEntityName.EntityDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EntityDescription' nella tabella 'ContabilityDocumentEntit"& _ 
                            "yName' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityDocumentEntityName.EntityDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubEntityType() As String
            Get
                Try 
                    Return CType(Me(Me.tableContabilityDocumentEntityName.SubEntityTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SubEntityType' nella tabella 'ContabilityDocumentEntityNam"& _ 
                            "e' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityDocumentEntityName.SubEntityTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubEntityDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableContabilityDocumentEntityName.SubEntityDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SubEntityDescription' nella tabella 'ContabilityDocumentEnt"& _ 
                            "ityName' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityDocumentEntityName.SubEntityDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntityNameNull() As Boolean
            Return Me.IsNull(Me.tableContabilityDocumentEntityName.EntityNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntityNameNull()
            Me(Me.tableContabilityDocumentEntityName.EntityNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntityDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableContabilityDocumentEntityName.EntityDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntityDescriptionNull()
            Me(Me.tableContabilityDocumentEntityName.EntityDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubEntityTypeNull() As Boolean
            Return Me.IsNull(Me.tableContabilityDocumentEntityName.SubEntityTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubEntityTypeNull()
            Me(Me.tableContabilityDocumentEntityName.SubEntityTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubEntityDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableContabilityDocumentEntityName.SubEntityDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubEntityDescriptionNull()
            Me(Me.tableContabilityDocumentEntityName.SubEntityDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EntityRow
        Inherits Global.System.Data.DataRow
        
        Private tableEntity As EntityDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEntity = CType(Me.Table,EntityDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEntity.IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Id' nella tabella 'Entity' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEntity.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NameComplete() As String
            Get
                Try 
                    Return CType(Me(Me.tableEntity.NameCompleteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NameComplete' nella tabella 'Entity' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEntity.NameCompleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEntity.EntityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EntityName' nella tabella 'Entity' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEntity.EntityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntityDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableEntity.EntityDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EntityDescription' nella tabella 'Entity' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEntity.EntityDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubEntityDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableEntity.SubEntityDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SubEntityDescription' nella tabella 'Entity' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEntity.SubEntityDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubEntityType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEntity.SubEntityTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SubEntityType' nella tabella 'Entity' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEntity.SubEntityTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdNull() As Boolean
            Return Me.IsNull(Me.tableEntity.IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdNull()
            Me(Me.tableEntity.IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameCompleteNull() As Boolean
            Return Me.IsNull(Me.tableEntity.NameCompleteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameCompleteNull()
            Me(Me.tableEntity.NameCompleteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntityNameNull() As Boolean
            Return Me.IsNull(Me.tableEntity.EntityNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntityNameNull()
            Me(Me.tableEntity.EntityNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntityDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableEntity.EntityDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntityDescriptionNull()
            Me(Me.tableEntity.EntityDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubEntityDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableEntity.SubEntityDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubEntityDescriptionNull()
            Me(Me.tableEntity.SubEntityDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubEntityTypeNull() As Boolean
            Return Me.IsNull(Me.tableEntity.SubEntityTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubEntityTypeNull()
            Me(Me.tableEntity.SubEntityTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Setup_FirmRow
        Inherits Global.System.Data.DataRow
        
        Private tableSetup_Firm As Setup_FirmDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSetup_Firm = CType(Me.Table,Setup_FirmDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup_Firm.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Name' nella tabella 'Setup_Firm' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup_Firm.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup_Firm.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Address' nella tabella 'Setup_Firm' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup_Firm.AddressColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
