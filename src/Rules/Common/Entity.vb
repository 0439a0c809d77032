' Forwards entity operations to every loaded library, so each can react to, veto or contribute
' data about an entity identified by name, sub-type and id. Each call creates a fresh ILibrary
' instance per LibraryInfo and loops in load order. Every method wraps its whole loop in one Try,
' so an exception from one library is shown in a dialog and the remaining libraries are skipped.
Imports ElsaVan.Common
Imports ElsaVan.Rules.Setup
Imports ElsaVan.Rules.Setup.Common


Namespace Rules.Common
Public Module Entity
    Public Class SearchFilter
        ''' <summary>
        ''' Starts as an empty string rather than Nothing.
        ''' </summary>
        Public Name As String = String.Empty
    End Class

    Public Enum EntityChangeAction
        AddNew
        Modify
        Trash
        UnTrash
        Delete
    End Enum

    Public Sub EntityModify(ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal id As Integer)
        Try
            For Each li As LibraryInfo In Setup.Common.Library.LoadedLibrarys
                Dim [lib] As ILibrary = CType(li.CreateInstance, ILibrary)
                [lib].EntityModify(EntityName, SubEntityType, id)
            Next
        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Tenta di eliminare un'entita 
    ''' dal database
    ''' </summary>
    ''' <param name="EntityName"></param>
    ''' <param name="id"></param>
    ''' <remarks></remarks>
    Public Function EntityTrash(ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal id As Integer) As DialogResult
        ' When no library answers, or an exception is caught, the function falls through and
        ' returns the default value, DialogResult.None.
        Try
            For Each li As LibraryInfo In Setup.Common.Library.LoadedLibrarys
                Dim [lib] As ILibrary = CType(li.CreateInstance, ILibrary)
                Dim ret As DialogResult = [lib].EntityTrash(EntityName, SubEntityType, id)
                ' The first library that returns anything other than DialogResult.None decides the
                ' result; later libraries are not asked.
                If Not ret = DialogResult.None Then
                    Return ret
                End If
            Next
        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        End Try
    End Function

    Public Sub EntityDelete(ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal id As Integer)
        Try
            For Each li As LibraryInfo In Setup.Common.Library.LoadedLibrarys
                Dim [lib] As ILibrary = CType(li.CreateInstance, ILibrary)
                [lib].EntityDelete(EntityName, SubEntityType, id)
            Next
        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        End Try
    End Sub


    Public Function EntityGetList(ByVal Filter As SearchFilter, ByVal EntityName As String, ByVal SubEntityType As String) As ElsaVan.Data.Common.EntityDataTable
        Dim ret As New ElsaVan.Data.Common.EntityDataTable
        Try
            For Each li As LibraryInfo In Setup.Common.Library.LoadedLibrarys
                Dim [lib] As ILibrary = CType(li.CreateInstance, ILibrary)
                ' Rows from each library are merged into one table; after an exception, the rows
                ' merged so far are still returned.
                ret.Merge([lib].EntityGetList(Filter, EntityName, SubEntityType))
            Next
        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' Unlike the other methods, ids here are Long, and the owning document id is passed along with
    ''' the action.
    ''' </summary>
    Public Sub EntityChange(ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal IdDocument As Long, ByVal OwnerDocumentId As Long, ByVal Action As EntityChangeAction)
        Try
            For Each li As LibraryInfo In Setup.Common.Library.LoadedLibrarys
                Dim [lib] As ILibrary = CType(li.CreateInstance, ILibrary)
                [lib].EntityChange(EntityName, SubEntityType, IdDocument, OwnerDocumentId, Action)
            Next
        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        End Try
    End Sub

End Module
End Namespace
