Imports ElsaVan.Common

Namespace Rules.Common
    Public Module Deadline
        ''' <summary>
        ''' Builds one deadline table by merging the rows from every loaded library. If no libraries
        ''' are loaded, the table comes back empty.
        ''' </summary>
        Public Function GetList() As ElsaVan.Data.Common.DeadlineDataTable
            Dim dt As New ElsaVan.Data.Common.DeadlineDataTable
            Dim [lib] As ILibrary
            For Each l As LibraryInfo In ElsaVan.Rules.Setup.Common.Library.LoadedLibrarys
                [lib] = DirectCast(l.CreateInstance, ILibrary)
                dt.Merge([lib].DeadlineGetList())
            Next
            GetList = dt
        End Function

    End Module
End Namespace
