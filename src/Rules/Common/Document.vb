' Builds one DocumentPeopleEntityName table by creating an instance of each loaded library and
' merging the rows each returns; with no libraries loaded, the table is empty.
Namespace Rules.Common
Public Module Document
    Public Function DocumentPeopleEntityNameGetList() As Data.Common.DocumentPeopleEntityNameDataTable
        Dim PeopleEntityName As New Data.Common.DocumentPeopleEntityNameDataTable
        For Each Library As Global.ElsaVan.Common.LibraryInfo In Rules.Setup.Common.Library.LoadedLibrarys
            Dim _Library As Global.ElsaVan.Common.ILibrary = CType(Library.CreateInstance, Global.ElsaVan.Common.ILibrary)
            PeopleEntityName.Merge(_Library.DocumentPeopleEntityNameGetList())
        Next
        Return PeopleEntityName
    End Function
End Module
End Namespace
