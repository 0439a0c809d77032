' Collects relationship rows for an entity from every loaded library and shows them in a modal
' relationship form.
Imports ElsaVan.Common
Imports ElsaVan.Forms
Imports ElsaVan.Rules.Setup.Common

Namespace Rules.Common
Public Module RelationShip
    Public Function Check(ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal id As Long) As Data.Common.RelationShipDataTable
        Dim dt As New Data.Common.RelationShipDataTable()
        ' There is no Try here, so an exception from any library propagates to the caller.
        For Each li As LibraryInfo In Setup.Common.Library.LoadedLibrarys
            Dim [lib] As ILibrary = CType(li.CreateInstance, ILibrary)
            dt.Merge([lib].RelationShipCheck(EntityName, SubEntityType, id))
        Next
        Return dt
    End Function

    Public Function Show(ByVal EntityName As String, ByVal EntityDescription As String, ByVal SubEntityName As String, ByVal SubEntityDescription As String, ByVal Id As Long, ByVal Description As String, ByVal Image As Bitmap, ByVal DT As Data.Common.RelationShipDataTable) As DialogResult
        ' SubEntityName is converted with CInt, so it must hold integer text or the conversion
        ' throws.
        Dim frm As New frmRelationShip( _
                        EntityName, EntityDescription, CInt(SubEntityName), SubEntityDescription, _
                        Id, Description, Image, _
                        DT)

        Return frm.ShowDialog
    End Function
End Module
End Namespace
