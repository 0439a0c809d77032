Namespace Data
Partial Public Class Common
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Common_WelleVel_BankRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableCommon_WelleVel_Bank.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Email' nella tabella 'Common_WelleVel_Bank' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommon_WelleVel_Bank.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Web() As String
            Get
                Try 
                    Return CType(Me(Me.tableCommon_WelleVel_Bank.WebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Web' nella tabella 'Common_WelleVel_Bank' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommon_WelleVel_Bank.WebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CC() As String
            Get
                Try 
                    Return CType(Me(Me.tableCommon_WelleVel_Bank.CCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CC' nella tabella 'Common_WelleVel_Bank' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommon_WelleVel_Bank.CCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ABI() As String
            Get
                Try 
                    Return CType(Me(Me.tableCommon_WelleVel_Bank.ABIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ABI' nella tabella 'Common_WelleVel_Bank' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommon_WelleVel_Bank.ABIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAB() As String
            Get
                Try 
                    Return CType(Me(Me.tableCommon_WelleVel_Bank.CABColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CAB' nella tabella 'Common_WelleVel_Bank' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommon_WelleVel_Bank.CABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableCommon_WelleVel_Bank.CINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CIN' nella tabella 'Common_WelleVel_Bank' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommon_WelleVel_Bank.CINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EBAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableCommon_WelleVel_Bank.EBANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EBAN' nella tabella 'Common_WelleVel_Bank' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommon_WelleVel_Bank.EBANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PreviousBalance() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCommon_WelleVel_Bank.PreviousBalanceColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PreviousBalance' nella tabella 'Common_WelleVel_B"& _ 
                            "ank' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommon_WelleVel_Bank.PreviousBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameCompleteNull() As Boolean
            Return Me.IsNull(Me.tableCommon_WelleVel_Bank.NameCompleteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameCompleteNull()
            Me(Me.tableCommon_WelleVel_Bank.NameCompleteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressCompleteNull() As Boolean
            Return Me.IsNull(Me.tableCommon_WelleVel_Bank.AddressCompleteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressCompleteNull()
            Me(Me.tableCommon_WelleVel_Bank.AddressCompleteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgencyNull() As Boolean
            Return Me.IsNull(Me.tableCommon_WelleVel_Bank.AgencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgencyNull()
            Me(Me.tableCommon_WelleVel_Bank.AgencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tableCommon_WelleVel_Bank.PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhoneNull()
            Me(Me.tableCommon_WelleVel_Bank.PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableCommon_WelleVel_Bank.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableCommon_WelleVel_Bank.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWebNull() As Boolean
            Return Me.IsNull(Me.tableCommon_WelleVel_Bank.WebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWebNull()
            Me(Me.tableCommon_WelleVel_Bank.WebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCCNull() As Boolean
            Return Me.IsNull(Me.tableCommon_WelleVel_Bank.CCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCCNull()
            Me(Me.tableCommon_WelleVel_Bank.CCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsABINull() As Boolean
            Return Me.IsNull(Me.tableCommon_WelleVel_Bank.ABIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetABINull()
            Me(Me.tableCommon_WelleVel_Bank.ABIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCABNull() As Boolean
            Return Me.IsNull(Me.tableCommon_WelleVel_Bank.CABColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCABNull()
            Me(Me.tableCommon_WelleVel_Bank.CABColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCINNull() As Boolean
            Return Me.IsNull(Me.tableCommon_WelleVel_Bank.CINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCINNull()
            Me(Me.tableCommon_WelleVel_Bank.CINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEBANNull() As Boolean
            Return Me.IsNull(Me.tableCommon_WelleVel_Bank.EBANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEBANNull()
            Me(Me.tableCommon_WelleVel_Bank.EBANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPreviousBalanceNull() As Boolean
            Return Me.IsNull(Me.tableCommon_WelleVel_Bank.PreviousBalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPreviousBalanceNull()
            Me(Me.tableCommon_WelleVel_Bank.PreviousBalanceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FrequencyTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableFrequencyType As FrequencyTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFrequencyType = CType(Me.Table,FrequencyTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Short
            Get
                Return CType(Me(Me.tableFrequencyType.IdColumn),Short)
            End Get
            Set
                Me(Me.tableFrequencyType.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrequencyType.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Name' nella tabella 'FrequencyType' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrequencyType.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableFrequencyType.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableFrequencyType.NameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Entity_DocumentFileRow
        Inherits Global.System.Data.DataRow
        
        Private tableEntity_DocumentFile As Entity_DocumentFileDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEntity_DocumentFile = CType(Me.Table,Entity_DocumentFileDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdDocumentFile() As Integer
            Get
                Return CType(Me(Me.tableEntity_DocumentFile.IdDocumentFileColumn),Integer)
            End Get
            Set
                Me(Me.tableEntity_DocumentFile.IdDocumentFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Long
            Get
                Try 
                    Return CType(Me(Me.tableEntity_DocumentFile.IdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Id' nella tabella 'Entity_DocumentFile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEntity_DocumentFile.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FileBody() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableEntity_DocumentFile.FileBodyColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FileBody' nella tabella 'Entity_DocumentFile' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEntity_DocumentFile.FileBodyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEntity_DocumentFile.FileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FileName' nella tabella 'Entity_DocumentFile' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEntity_DocumentFile.FileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FileDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableEntity_DocumentFile.FileDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FileDescription' nella tabella 'Entity_DocumentFile"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEntity_DocumentFile.FileDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FileExtension() As String
            Get
                Try 
                    Return CType(Me(Me.tableEntity_DocumentFile.FileExtensionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FileExtension' nella tabella 'Entity_DocumentFile' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEntity_DocumentFile.FileExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Icon() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableEntity_DocumentFile.IconColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Icon' nella tabella 'Entity_DocumentFile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEntity_DocumentFile.IconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdNull() As Boolean
            Return Me.IsNull(Me.tableEntity_DocumentFile.IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdNull()
            Me(Me.tableEntity_DocumentFile.IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFileBodyNull() As Boolean
            Return Me.IsNull(Me.tableEntity_DocumentFile.FileBodyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFileBodyNull()
            Me(Me.tableEntity_DocumentFile.FileBodyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFileNameNull() As Boolean
            Return Me.IsNull(Me.tableEntity_DocumentFile.FileNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFileNameNull()
            Me(Me.tableEntity_DocumentFile.FileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFileDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableEntity_DocumentFile.FileDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFileDescriptionNull()
            Me(Me.tableEntity_DocumentFile.FileDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFileExtensionNull() As Boolean
            Return Me.IsNull(Me.tableEntity_DocumentFile.FileExtensionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFileExtensionNull()
            Me(Me.tableEntity_DocumentFile.FileExtensionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIconNull() As Boolean
            Return Me.IsNull(Me.tableEntity_DocumentFile.IconColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIconNull()
            Me(Me.tableEntity_DocumentFile.IconColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RelationShipRow
        Inherits Global.System.Data.DataRow
        
        Private tableRelationShip As RelationShipDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRelationShip = CType(Me.Table,RelationShipDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRelationShip.IdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Id' nella tabella 'RelationShip' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelationShip.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Image() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableRelationShip.ImageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Image' nella tabella 'RelationShip' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelationShip.ImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntityInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelationShip.EntityInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EntityInfo' nella tabella 'RelationShip' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelationShip.EntityInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelationShip.EntityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EntityName' nella tabella 'RelationShip' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelationShip.EntityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntityDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelationShip.EntityDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EntityDescription' nella tabella 'RelationShip' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelationShip.EntityDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubEntityType() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRelationShip.SubEntityTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SubEntityType' nella tabella 'RelationShip' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRelationShip.SubEntityTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubEntityDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelationShip.SubEntityDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SubEntityDescription' nella tabella 'RelationShip' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelationShip.SubEntityDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsTrashed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRelationShip.IsTrashedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IsTrashed' nella tabella 'RelationShip' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelationShip.IsTrashedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdNull() As Boolean
            Return Me.IsNull(Me.tableRelationShip.IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdNull()
            Me(Me.tableRelationShip.IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImageNull() As Boolean
            Return Me.IsNull(Me.tableRelationShip.ImageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImageNull()
            Me(Me.tableRelationShip.ImageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntityInfoNull() As Boolean
            Return Me.IsNull(Me.tableRelationShip.EntityInfoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntityInfoNull()
            Me(Me.tableRelationShip.EntityInfoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntityNameNull() As Boolean
            Return Me.IsNull(Me.tableRelationShip.EntityNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntityNameNull()
            Me(Me.tableRelationShip.EntityNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntityDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableRelationShip.EntityDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntityDescriptionNull()
            Me(Me.tableRelationShip.EntityDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubEntityTypeNull() As Boolean
            Return Me.IsNull(Me.tableRelationShip.SubEntityTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubEntityTypeNull()
            Me(Me.tableRelationShip.SubEntityTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubEntityDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableRelationShip.SubEntityDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubEntityDescriptionNull()
            Me(Me.tableRelationShip.SubEntityDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsTrashedNull() As Boolean
            Return Me.IsNull(Me.tableRelationShip.IsTrashedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsTrashedNull()
            Me(Me.tableRelationShip.IsTrashedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ContabilityDocumentRow
        Inherits Global.System.Data.DataRow
        
        Private tableContabilityDocument As ContabilityDocumentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableContabilityDocument = CType(Me.Table,ContabilityDocumentDataTable)
        End Sub
        
    End Class
    
End Class
End Namespace
