Option Strict Off
Option Explicit On

Namespace Data
Partial Public Class Common
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ContabilityDocumentRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Long
            Get
                Try 
                    Return CType(Me(Me.tableContabilityDocument.IdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Id' nella tabella 'ContabilityDocument' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityDocument.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdFlow() As Short
            Get
                Try 
                    Return CType(Me(Me.tableContabilityDocument.IdFlowColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IdFlow' nella tabella 'ContabilityDocument' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityDocument.IdFlowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Image() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableContabilityDocument.ImageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Image' nella tabella 'ContabilityDocument' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityDocument.ImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DocumentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableContabilityDocument.DocumentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DocumentDate' nella tabella 'ContabilityDocument' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityDocument.DocumentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntityInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tableContabilityDocument.EntityInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EntityInfo' nella tabella 'ContabilityDocument' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityDocument.EntityInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PeopleEntityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableContabilityDocument.PeopleEntityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PeopleEntityName' nella tabella 'ContabilityDocument' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityDocument.PeopleEntityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableContabilityDocument.EntityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EntityName' nella tabella 'ContabilityDocument' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityDocument.EntityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntityDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableContabilityDocument.EntityDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EntityDescription' nella tabella 'ContabilityDocument' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityDocument.EntityDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubEntityType() As Short
            Get
                Try 
                    Return CType(Me(Me.tableContabilityDocument.SubEntityTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SubEntityType' nella tabella 'ContabilityDocument' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityDocument.SubEntityTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubEntityDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableContabilityDocument.SubEntityDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SubEntityDescription' nella tabella 'ContabilityDocument"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityDocument.SubEntityDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InTotal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableContabilityDocument.InTotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'InTotal' nella tabella 'ContabilityDocument' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityDocument.InTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InTotalIva() As Double
            Get
                Try 
                    Return CType(Me(Me.tableContabilityDocument.InTotalIvaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'InTotalIva' nella tabella 'ContabilityDocument' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityDocument.InTotalIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OutTotal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableContabilityDocument.OutTotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OutTotal' nella tabella 'ContabilityDocument' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityDocument.OutTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OutTotalIva() As Double
            Get
                Try 
                    Return CType(Me(Me.tableContabilityDocument.OutTotalIvaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OutTotalIva' nella tabella 'ContabilityDocument' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityDocument.OutTotalIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaymentTotalIva() As Double
            Get
                Try 
                    Return CType(Me(Me.tableContabilityDocument.PaymentTotalIvaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PaymentTotalIva' nella tabella 'ContabilityDocument' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityDocument.PaymentTotalIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BalanceTotalIva() As Double
            Get
                Try 
                    Return CType(Me(Me.tableContabilityDocument.BalanceTotalIvaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BalanceTotalIva' nella tabella 'ContabilityDocument' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityDocument.BalanceTotalIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdNull() As Boolean
            Return Me.IsNull(Me.tableContabilityDocument.IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdNull()
            Me(Me.tableContabilityDocument.IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdFlowNull() As Boolean
            Return Me.IsNull(Me.tableContabilityDocument.IdFlowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdFlowNull()
            Me(Me.tableContabilityDocument.IdFlowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImageNull() As Boolean
            Return Me.IsNull(Me.tableContabilityDocument.ImageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImageNull()
            Me(Me.tableContabilityDocument.ImageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDocumentDateNull() As Boolean
            Return Me.IsNull(Me.tableContabilityDocument.DocumentDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDocumentDateNull()
            Me(Me.tableContabilityDocument.DocumentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntityInfoNull() As Boolean
            Return Me.IsNull(Me.tableContabilityDocument.EntityInfoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntityInfoNull()
            Me(Me.tableContabilityDocument.EntityInfoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPeopleEntityNameNull() As Boolean
            Return Me.IsNull(Me.tableContabilityDocument.PeopleEntityNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPeopleEntityNameNull()
            Me(Me.tableContabilityDocument.PeopleEntityNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntityNameNull() As Boolean
            Return Me.IsNull(Me.tableContabilityDocument.EntityNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntityNameNull()
            Me(Me.tableContabilityDocument.EntityNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntityDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableContabilityDocument.EntityDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntityDescriptionNull()
            Me(Me.tableContabilityDocument.EntityDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubEntityTypeNull() As Boolean
            Return Me.IsNull(Me.tableContabilityDocument.SubEntityTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubEntityTypeNull()
            Me(Me.tableContabilityDocument.SubEntityTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubEntityDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableContabilityDocument.SubEntityDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubEntityDescriptionNull()
            Me(Me.tableContabilityDocument.SubEntityDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInTotalNull() As Boolean
            Return Me.IsNull(Me.tableContabilityDocument.InTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInTotalNull()
            Me(Me.tableContabilityDocument.InTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInTotalIvaNull() As Boolean
            Return Me.IsNull(Me.tableContabilityDocument.InTotalIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInTotalIvaNull()
            Me(Me.tableContabilityDocument.InTotalIvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOutTotalNull() As Boolean
            Return Me.IsNull(Me.tableContabilityDocument.OutTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOutTotalNull()
            Me(Me.tableContabilityDocument.OutTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOutTotalIvaNull() As Boolean
            Return Me.IsNull(Me.tableContabilityDocument.OutTotalIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOutTotalIvaNull()
            Me(Me.tableContabilityDocument.OutTotalIvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaymentTotalIvaNull() As Boolean
            Return Me.IsNull(Me.tableContabilityDocument.PaymentTotalIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaymentTotalIvaNull()
            Me(Me.tableContabilityDocument.PaymentTotalIvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalanceTotalIvaNull() As Boolean
            Return Me.IsNull(Me.tableContabilityDocument.BalanceTotalIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalanceTotalIvaNull()
            Me(Me.tableContabilityDocument.BalanceTotalIvaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ContabilityFirstNoteDocumentRow
        Inherits Global.System.Data.DataRow
        
        Private tableContabilityFirstNoteDocument As ContabilityFirstNoteDocumentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableContabilityFirstNoteDocument = CType(Me.Table,ContabilityFirstNoteDocumentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Long
            Get
                Try 
                    Return CType(Me(Me.tableContabilityFirstNoteDocument.IdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Id' nella tabella 'ContabilityFirstNoteDocument' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityFirstNoteDocument.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdFlow() As Short
            Get
                Try 
                    Return CType(Me(Me.tableContabilityFirstNoteDocument.IdFlowColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IdFlow' nella tabella 'ContabilityFirstNoteDocument' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityFirstNoteDocument.IdFlowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Image() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableContabilityFirstNoteDocument.ImageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Image' nella tabella 'ContabilityFirstNoteDocument' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityFirstNoteDocument.ImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DocumentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableContabilityFirstNoteDocument.DocumentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DocumentDate' nella tabella 'ContabilityFirstNoteDocumen"& _ 
                            "t' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityFirstNoteDocument.DocumentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntityInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tableContabilityFirstNoteDocument.EntityInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EntityInfo' nella tabella 'ContabilityFirstNoteDocument"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityFirstNoteDocument.EntityInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PeopleEntityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableContabilityFirstNoteDocument.PeopleEntityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PeopleEntityName' nella tabella 'ContabilityFirstNoteDocu"& _ 
                            "ment' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityFirstNoteDocument.PeopleEntityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableContabilityFirstNoteDocument.EntityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EntityName' nella tabella 'ContabilityFirstNoteDocument' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityFirstNoteDocument.EntityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntityDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableContabilityFirstNoteDocument.EntityDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EntityDescription' nella tabella 'ContabilityFirstNoteDocu"& _ 
                            "ment' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityFirstNoteDocument.EntityDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubEntityType() As Short
            Get
                Try 
                    Return CType(Me(Me.tableContabilityFirstNoteDocument.SubEntityTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SubEntityType' nella tabella 'ContabilityFirstNoteDocumen"& _ 
                            "t' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityFirstNoteDocument.SubEntityTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubEntityDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableContabilityFirstNoteDocument.SubEntityDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SubEntityDescription' nella tabella 'ContabilityFirstNote"& _ 
                            "Document' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityFirstNoteDocument.SubEntityDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InTaxable() As Double
            Get
                Try 
                    Return CType(Me(Me.tableContabilityFirstNoteDocument.InTaxableColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'InTaxable' nella tabella 'ContabilityFirstNoteDocument' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityFirstNoteDocument.InTaxableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InTax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableContabilityFirstNoteDocument.InTaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'InTax' nella tabella 'ContabilityFirstNoteDocument' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityFirstNoteDocument.InTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OutTaxable() As Double
            Get
                Try 
                    Return CType(Me(Me.tableContabilityFirstNoteDocument.OutTaxableColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OutTaxable' nella tabella 'ContabilityFirstNoteDocument' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityFirstNoteDocument.OutTaxableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OutTax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableContabilityFirstNoteDocument.OutTaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OutTax' nella tabella 'ContabilityFirstNoteDocument' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityFirstNoteDocument.OutTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OutRA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableContabilityFirstNoteDocument.OutRAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OutRA' nella tabella 'ContabilityFirstNoteDocument' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityFirstNoteDocument.OutRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OutImportExemptTax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableContabilityFirstNoteDocument.OutImportExemptTaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OutImportExemptTax' nella tabella 'ContabilityFirstNoteDo"& _ 
                            "cument' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContabilityFirstNoteDocument.OutImportExemptTaxColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
