' Wraps a Windows Forms list item so it can also serve as an IListViewItem menu entry for a loaded
' library. Display text lives in the base item, while the command key, image, role flags and
' version strings are held in fields of this class. Every entity, license and click operation is
' forwarded to the object in LibraryMng, which is called late-bound, so those member names must
' exist on that object at run time or the call raises a MissingMemberException. LibraryMng must be
' assigned before any of those forwarding members is used.
Namespace Common
    ''' <summary>
    ''' Being a real ListViewItem, an instance can be added directly to a ListView's Items, while
    ''' callers that know only the interface still reach the extra members.
    ''' </summary>
    Public Class ListViewItem
        Inherits System.Windows.Forms.ListViewItem
        Implements ElsaVan.Common.IListViewItem

        '================================================================================================
        ' NOME...........: ListViewItem
        ' DESCRIÇAO......: Classe com informações sobre um .DLL
        ' MANUTENÇOES....:
        '================================================================================================


        '------------------------------------------------------------------------------------------------
        ' NOME...........: Propriedades
        ' DESCRIÇAO......: Atributos desta class
        ' MANUTENÇOES....:
        '------------------------------------------------------------------------------------------------
        Private m_value As String
        ''' <summary>
        ''' Kept apart from the base item's ImageIndex and ImageKey, so setting Image here changes
        ''' nothing the ListView draws by itself.
        ''' </summary>
        Private m_image As System.Drawing.Image
        ''' <summary>
        ''' The four role flags are independent Booleans; nothing here stops several being True at
        ''' once or all being False. They are Friend so code in the same assembly can set them
        ''' without going through the properties.
        ''' </summary>
        Friend m_isLibrary As Boolean
        Friend m_isTreeNode As Boolean
        Friend m_isGroup As Boolean
        Friend m_isListViewItem As Boolean
        ''' <summary>
        ''' Version texts are stored as given and never parsed or compared in this class, unlike the
        ''' System.Version held by LibraryInfo.
        ''' </summary>
        Friend m_version As String
        Friend m_dbVersion As String
        ''' <summary>
        ''' Typed as Object, which makes every call on it late-bound; it is public and set from
        ''' outside, and a Nothing value makes the forwarding members fail when called.
        ''' </summary>
        Public LibraryMng As Object
        '------------------------------------------------------------------------------------------------
        ' NOME...........: Functions
        ' DESCRIÇAO......: Functions desta class
        ' MANUTENÇOES....:
        '------------------------------------------------------------------------------------------------
        Public Function Invoke_Click() As System.Windows.Forms.Form Implements ElsaVan.Common.IListViewItem.Invoke_Click
            '------------------------------------------------------------------------------------------------
            ' NOME...........: Invoke_Click
            ' DESCRIÇAO......: dispara o Menu
            ' MANUTENÇOES....:
            '------------------------------------------------------------------------------------------------
            Return LibraryMng.MenuItemClick(m_value)
        End Function
#Region "ListViewItem"
        ''' <summary>
        ''' The key Invoke_Click hands to the manager's MenuItemClick; the Form that call returns is
        ''' passed straight back, so an unset Value sends Nothing as the key.
        ''' </summary>
        Public Property Value() As String Implements ElsaVan.Common.IListViewItem.Value
            '------------------------------------------------------------------------------------------------
            ' NOME...........: Value
            ' DESCRIÇAO......: retorna o caminho do executável desta classe
            ' MANUTENÇOES....:
            '------------------------------------------------------------------------------------------------
            Get
                Return m_value
            End Get
            Set(ByVal value As String)
                m_value = value
            End Set
        End Property

        ''' <summary>
        ''' Shadows is needed because the base Text cannot be overridden; both getter and setter
        ''' forward to MyBase.Text, so reading through the interface, this class or the base type
        ''' gives the same string.
        ''' </summary>
        Public Shadows Property Text() As String Implements ElsaVan.Common.IListViewItem.Text
            '------------------------------------------------------------------------------------------------
            ' NOME...........: Text
            ' DESCRIÇAO......: retorna a texto da Library
            ' MANUTENÇOES....:
            '------------------------------------------------------------------------------------------------
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                MyBase.Text = value
            End Set
        End Property

        ''' <summary>
        ''' Plain storage: the getter returns the last image set, or Nothing if none was set.
        ''' </summary>
        Public Property Image() As System.Drawing.Image Implements ElsaVan.Common.IListViewItem.Image
            '------------------------------------------------------------------------------------------------
            ' NOME...........: Image
            ' DESCRIÇAO......: retorna a imagem desta Library
            ' MANUTENÇOES....:
            '------------------------------------------------------------------------------------------------
            Get
                Return m_image
            End Get
            Set(ByVal value As System.Drawing.Image)
                m_image = value
            End Set
        End Property

        ''' <summary>
        ''' Fetched from the manager's GetEntityName on every call rather than cached, so the result
        ''' tracks the manager's current state.
        ''' </summary>
        Public Overloads Function EntityName() As String Implements ElsaVan.Common.IListViewItem.EntityName
            '------------------------------------------------------------------------------------------------
            ' NOME...........: EntityName
            ' DESCRIÇAO......: retorna o nome da Library
            ' MANUTENÇOES....:
            '------------------------------------------------------------------------------------------------
            Return LibraryMng.GetEntityName()
        End Function

        ''' <summary>
        ''' GetEntityDescription is written without parentheses; with late binding it is resolved at
        ''' run time as either a method or a property on the manager.
        ''' </summary>
        Public Overloads Function EntityDescription() As String Implements ElsaVan.Common.IListViewItem.EntityDescription
            '------------------------------------------------------------------------------------------------
            ' NOME...........: EntityDescription
            ' DESCRIÇAO......: retorna a Descrição da Library
            ' MANUTENÇOES....:
            '------------------------------------------------------------------------------------------------
            Return LibraryMng.GetEntityDescription
        End Function

        ''' <summary>
        ''' Read-only pass-through to the manager's LicenseGetNumber, evaluated on each read.
        ''' </summary>
        Public ReadOnly Property LicenseGetNumber() As String Implements ElsaVan.Common.IListViewItem.LicenseGetNumber
            '------------------------------------------------------------------------------------------------
            ' NOME...........: LicenseGetNumber
            ' DESCRIÇAO......: retorna o número da licença desta Library
            ' MANUTENÇOES....:
            '------------------------------------------------------------------------------------------------
            Get
                Return LibraryMng.LicenseGetNumber()
            End Get
        End Property

        ''' <summary>
        ''' Carries no Implements clause, so it is reachable only through this class type, not
        ''' through IListViewItem; ShowForm is passed unchanged to the manager's LicenseCheck.
        ''' </summary>
        Public Overloads ReadOnly Property LicenseCheck(ByVal ShowForm As Boolean) As Boolean
            '------------------------------------------------------------------------------------------------
            ' NOME...........: LicenseCheck
            ' DESCRIÇAO......: retorna se a library possui licença válida
            ' MANUTENÇOES....:
            '------------------------------------------------------------------------------------------------
            Get
                Return LibraryMng.LicenseCheck(ShowForm)
            End Get
        End Property

        ''' <summary>
        ''' Although declared as a read-only property, reading it performs the store: the getter
        ''' hands EntityName and license to the manager's LicenseSetValue and returns its Boolean
        ''' result, so each read repeats the call.
        ''' </summary>
        Public Overloads ReadOnly Property LicenseSetValue(ByVal EntityName As String, ByVal license As String) As Boolean Implements ElsaVan.Common.IListViewItem.LicenseSetValue
            '------------------------------------------------------------------------------------------------
            ' NOME...........: LicenseSetValue
            ' DESCRIÇAO......: Seta o número de licença para dada Library
            ' MANUTENÇOES....:
            '------------------------------------------------------------------------------------------------
            Get
                Return LibraryMng.LicenseSetValue(EntityName, license)
            End Get
        End Property
        ''' <summary>
        ''' Marks the entry as a tree node; like the other role flags it is only stored here and
        ''' changes no behaviour of this class.
        ''' </summary>
        Public Property IsTreeNode() As Boolean Implements ElsaVan.Common.IListViewItem.IsTreeNode
            '------------------------------------------------------------------------------------------------
            ' NOME...........: IsTreeNode
            ' DESCRIÇAO......: Seta ou retorna se o this é um TreeNode 
            ' MANUTENÇOES....:
            '------------------------------------------------------------------------------------------------
            Get
                Return m_isTreeNode
            End Get
            Set(ByVal value As Boolean)
                m_isTreeNode = value
            End Set
        End Property
        ''' <summary>
        ''' Marks the entry as a group in the menu; stored only.
        ''' </summary>
        Public Property IsGroup() As Boolean Implements ElsaVan.Common.IListViewItem.IsGroup
            '------------------------------------------------------------------------------------------------
            ' NOME...........: IsGroup
            ' DESCRIÇAO......: Seta ou retorna se o this é um Grupo no menu
            ' MANUTENÇOES....:
            '------------------------------------------------------------------------------------------------
            Get
                Return m_isGroup
            End Get
            Set(ByVal value As Boolean)
                m_isGroup = value
            End Set
        End Property
        ''' <summary>
        ''' Marks the entry as a leaf item of the menu.
        ''' </summary>
        Public Property IsListViewItem() As Boolean Implements ElsaVan.Common.IListViewItem.IsListViewItem
            '------------------------------------------------------------------------------------------------
            ' NOME...........: IsListViewItem
            ' DESCRIÇAO......: Seta ou retorna se o this é um ListViewItem (folha)
            ' MANUTENÇOES....:
            '------------------------------------------------------------------------------------------------
            Get
                Return m_isListViewItem
            End Get
            Set(ByVal value As Boolean)
                m_isListViewItem = value
            End Set
        End Property
        ''' <summary>
        ''' Marks the entry as coming from a library; since the flags are independent, code that
        ''' branches on them decides which one wins when several are set.
        ''' </summary>
        Public Property IsLibrary() As Boolean Implements ElsaVan.Common.IListViewItem.IsLibrary
            '------------------------------------------------------------------------------------------------
            ' NOME...........: IsLibrary
            ' DESCRIÇAO......: Seta ou retorna se o this é inclusi um .dll
            ' MANUTENÇOES....:
            '------------------------------------------------------------------------------------------------
            Get
                Return m_isLibrary
            End Get
            Set(ByVal value As Boolean)
                m_isLibrary = value
            End Set
        End Property
        ''' <summary>
        ''' Library version as text, Nothing until assigned.
        ''' </summary>
        Public Property Version() As String Implements ElsaVan.Common.IListViewItem.Version
            '------------------------------------------------------------------------------------------------
            ' NOME...........: Version
            ' DESCRIÇAO......: Seta ou retorna a versão desta .dll
            ' MANUTENÇOES....:
            '------------------------------------------------------------------------------------------------
            Get
                Return m_version
            End Get
            Set(ByVal value As String)
                m_version = value
            End Set
        End Property

        ''' <summary>
        ''' Database version of the library as text, kept separate from Version and never checked
        ''' against it here.
        ''' </summary>
        Public Property DBVersion() As String Implements ElsaVan.Common.IListViewItem.DBVersion
            '------------------------------------------------------------------------------------------------
            ' NOME...........: DBVersion
            ' DESCRIÇAO......: Seta ou retorna a versão do banco de dados desta .dll
            ' MANUTENÇOES....:
            '------------------------------------------------------------------------------------------------
            Get
                Return m_dbVersion
            End Get
            Set(ByVal value As String)
                m_dbVersion = value
            End Set
        End Property
#End Region
    End Class
End Namespace
