' Describes one entry that a library exposes for display, carrying its caption, value and image
' together with the entity, license and version data tied to it. Invoke_Click yields the entry's
' form instead of showing it. LicenseSetValue is a read-only property with parameters, so it is
' read with two arguments and has no setter.
Imports ElsaVan.Rules.Security.Common

Namespace Common

    Public Interface IListViewItem

        Property Text() As String
        Property Value() As String
        Property Image() As System.Drawing.Image

        'NORMAL METHOD AND PROPERTY
        Function Invoke_Click() As Windows.Forms.Form

        'ENTITY INFORMATION
        Function EntityName() As String
        Function EntityDescription() As String

        'LICENSE
        ReadOnly Property LicenseGetNumber() As String
        ReadOnly Property LicenseSetValue( _
            ByVal EntityName As String, _
            ByVal license As String) As Boolean

        Property IsTreeNode() As Boolean
        Property IsGroup() As Boolean
        Property IsListViewItem() As Boolean
        Property IsLibrary() As Boolean

        'VERSION
        Property Version() As String
        Property DBVersion() As String

    End Interface

End Namespace
