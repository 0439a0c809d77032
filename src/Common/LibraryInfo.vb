' Describes one loadable library by name, version and a System.Type, and turns that type into a
' live object on request; the type is kept private and is reached only through CreateInstance.
Namespace Common
    '================================================================================================
    ' NOME...........: LibraryInfo.vb
    ' DESCRIÇAO......: Classe com informações sobre um .DLL
    ' MANUTENÇOES....:
    '================================================================================================
    Public Class LibraryInfo
        ''' <summary>
        ''' Type handed to Activator.CreateInstance; it needs a public parameterless constructor or
        ''' creation throws.
        ''' </summary>
        Private m_LibraryType As System.Type
        Private m_LibraryName As String
        Private m_LibraryVersion As System.Version


        Public Sub New(ByVal name As String, ByVal LibraryType As System.Type, ByVal version As System.Version)
            m_LibraryName = name
            m_LibraryType = LibraryType
            m_LibraryVersion = version
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return m_LibraryName
            End Get
        End Property

        Public ReadOnly Property Version() As System.Version
            Get
                Return m_LibraryVersion
            End Get
        End Property

        ''' <summary>
        ''' Each call builds a new, separate instance through reflection; a Nothing type makes
        ''' Activator throw ArgumentNullException, which is not caught here.
        ''' </summary>
        Public Function CreateInstance() As Object
            '------------------------------------------------------------------------------------------------
            ' NOME...........: CreateInstance
            ' DESCRIÇAO......: Retorna uma instância desta class
            ' MANUTENÇOES....:
            '------------------------------------------------------------------------------------------------
            Return Activator.CreateInstance(m_LibraryType)
        End Function
    End Class
End Namespace
