' Exposes the trash bin across all loaded libraries. Listing requires read permission on the trash
' entity, while restoring or permanently deleting requires write permission. Each operation
' creates an ILibrary instance per loaded library and either merges its rows or forwards the call.
' There is no exception handling, so a failure stops the loop and reaches the caller.
Imports ElsaVan.Common
Imports ElsaVan.Forms
Imports ElsaVan.Rules.Setup.Common

Namespace Rules.Common
Public Module Trash
    Public Enum ActionType
        Insert
        Modify
        Trash
        UnTrash
    End Enum

    Public Function GetActionTypeString(ByVal actiontype As ActionType) As String
        Select Case actiontype
            Case ActionType.Insert
                Return "Inserimento"
            Case ActionType.Modify
                Return "Modifica"
            Case ActionType.Trash
                Return "Cestinato"
            Case ActionType.UnTrash
                Return "Ripristinato"
        End Select
        ' Fallback label for a value outside the enum.
        Return "Nessuno"
    End Function

    Public Function GetList() As ElsaVan.Data.Common.TrashDataTable
        Rules.Security.Common.HavePermission(Security.Common.Entity_Trash, Security.Common.PermitionType.Read)

        Dim dt As New ElsaVan.Data.Common.TrashDataTable
        For Each li As LibraryInfo In Setup.Common.Library.LoadedLibrarys
            Dim [lib] As ILibrary = CType(li.CreateInstance, ILibrary)
            dt.Merge([lib].TrashGetList)
        Next
        Return dt
    End Function

    Public Sub Undo(ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal id As Long)
        Rules.Security.Common.HavePermission(Security.Common.Entity_Trash, Security.Common.PermitionType.Write)

        For Each li As LibraryInfo In Setup.Common.Library.LoadedLibrarys
            Dim [lib] As ILibrary = CType(li.CreateInstance, ILibrary)
            [lib].TrashUndo(EntityName, SubEntityType, id)
        Next
    End Sub

    Public Sub Delete(ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal id As Long)
        Rules.Security.Common.HavePermission(Security.Common.Entity_Trash, Security.Common.PermitionType.Write)

        For Each li As LibraryInfo In Setup.Common.Library.LoadedLibrarys
            Dim [lib] As ILibrary = CType(li.CreateInstance, ILibrary)
            ' Permanent deletion goes through each library's EntityDelete, the same call
            ' Entity.EntityDelete makes, but here it sits behind the trash write permission and
            ' does not catch errors.
            [lib].EntityDelete(EntityName, SubEntityType, id)
        Next
    End Sub
End Module
End Namespace
