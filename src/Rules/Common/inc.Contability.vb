Imports ElsaVan.Common

Namespace Rules.Common
    Public Module Contability
        ''' <summary>
        ''' Flow values are stored as integers: 0 stands for both directions, 1 for incoming and 2
        ''' for outgoing. SearchFilter keeps the value as a string, so it holds "0", "1" or "2".
        ''' </summary>
        Public Enum Flow
            [All] = 0
            [IN] = 1
            [OUT] = 2
        End Enum

        ''' <summary>
        ''' One instance of this filter is passed unchanged to every loaded library, and each
        ''' library reads the fields it needs. Every field is a string that starts empty, except
        ''' IdFlow, which starts as "0" (CStr(Flow.All)).
        ''' </summary>
        Public Class SearchFilter
            Public DocumentDateFrom As String = String.Empty
            Public DocumentDateTo As String = String.Empty
            Public IdPeople As String = String.Empty
            Public People As String = String.Empty
            Public IdFlow As String = CStr(Flow.All)
            Public PeopleEntityName As String = String.Empty
            Public EntityName As String = String.Empty
            Public SubEntityType As String = String.Empty
        End Class

        ''' <summary>
        ''' Maps each Flow value to its Italian label. An integer outside the enum, such as CType(5,
        ''' Flow), falls to Case Else and gets the error text.
        ''' </summary>
        Public Function GetFlowString(ByVal Flow As Common.Contability.Flow) As String
            Select Case Flow
                Case Contability.Flow.All
                    GetFlowString = "Tutti"
                Case Contability.Flow.IN
                    GetFlowString = "Entrata"
                Case Contability.Flow.OUT
                    GetFlowString = "Uscita"
                Case Else
                    GetFlowString = "Errore, non presente"
            End Select
        End Function

        ''' <summary>
        ''' Every loaded library is asked for its rows, and the results are merged into one table. A
        ''' new library instance is created on every call. DataTable.Merge appends the rows, but if
        ''' the typed table defines a primary key, rows with an equal key are combined. With no
        ''' libraries loaded, an empty table is returned.
        ''' </summary>
        Public Function ContabilityPeopleEntityNameGetList(ByVal Flow As Common.Contability.Flow) As ElsaVan.Data.Common.ContabilityPeopleEntityNameDataTable
            Dim dt As New ElsaVan.Data.Common.ContabilityPeopleEntityNameDataTable
            Dim [lib] As ILibrary
            For Each l As LibraryInfo In ElsaVan.Rules.Setup.Common.Library.LoadedLibrarys
                [lib] = DirectCast(l.CreateInstance, ILibrary)
                dt.Merge([lib].ContabilityPeopleEntityNameGetList(Flow))
            Next
            ContabilityPeopleEntityNameGetList = dt
        End Function

        ''' <summary>
        ''' This follows the same merge pattern as ContabilityPeopleEntityNameGetList, and it passes
        ''' PeopleEntityName through unchanged to each library.
        ''' </summary>
        Public Function ContabilityDocumentEntityNameGetList(ByVal Flow As Common.Contability.Flow, ByVal PeopleEntityName As String) As ElsaVan.Data.Common.ContabilityDocumentEntityNameDataTable
            Dim dt As New ElsaVan.Data.Common.ContabilityDocumentEntityNameDataTable
            Dim [lib] As ILibrary
            For Each l As LibraryInfo In ElsaVan.Rules.Setup.Common.Library.LoadedLibrarys
                [lib] = DirectCast(l.CreateInstance, ILibrary)
                dt.Merge([lib].ContabilityDocumentEntityNameGetList(Flow, PeopleEntityName))
            Next
            ContabilityDocumentEntityNameGetList = dt
        End Function

        ''' <summary>
        ''' Each library receives the same SearchFilter instance, so a library that changes its
        ''' fields affects the libraries queried after it.
        ''' </summary>
        Public Function ContabilityDocumentGetList(ByVal filter As Common.Contability.SearchFilter) As ElsaVan.Data.Common.ContabilityDocumentDataTable
            Dim dt As New ElsaVan.Data.Common.ContabilityDocumentDataTable
            Dim [lib] As ILibrary
            For Each l As LibraryInfo In ElsaVan.Rules.Setup.Common.Library.LoadedLibrarys
                [lib] = DirectCast(l.CreateInstance, ILibrary)
                dt.Merge([lib].ContabilityDocumentGetList(filter))
            Next
            ContabilityDocumentGetList = dt
        End Function

        ''' <summary>
        ''' This uses the same fan-out and merge pattern as ContabilityDocumentGetList, applied to
        ''' first-note documents.
        ''' </summary>
        Public Function ContabilityFirstNoteDocumentGetList(ByVal filter As Common.Contability.SearchFilter) As ElsaVan.Data.Common.ContabilityFirstNoteDocumentDataTable
            Dim dt As New ElsaVan.Data.Common.ContabilityFirstNoteDocumentDataTable
            Dim [lib] As ILibrary
            For Each l As LibraryInfo In ElsaVan.Rules.Setup.Common.Library.LoadedLibrarys
                [lib] = DirectCast(l.CreateInstance, ILibrary)
                dt.Merge([lib].ContabilityFirstNoteDocumentGetList(filter))
            Next
            ContabilityFirstNoteDocumentGetList = dt
        End Function

        ''' <summary>
        ''' Every library is called, even after one has aborted. The result is OK unless at least
        ''' one library returns Abort; other results such as Cancel are ignored. For example,
        ''' libraries returning OK, Abort and Cancel give Abort.
        ''' </summary>
        Public Function ContabilityPayment(ByVal idDocument As Integer, ByVal IdFlow As Common.Contability.Flow, ByVal EntityName As String, ByVal EntityDescription As String, ByVal SubEntityType As Integer, ByVal SubEntityDescription As String, ByVal EntityInfo As String, ByVal Import As Double) As System.Windows.Forms.DialogResult
            Dim [lib] As ILibrary
            Dim result As System.Windows.Forms.DialogResult = System.Windows.Forms.DialogResult.OK
            For Each l As LibraryInfo In ElsaVan.Rules.Setup.Common.Library.LoadedLibrarys
                [lib] = DirectCast(l.CreateInstance, ILibrary)
                If [lib].ContabilityPayment(idDocument, IdFlow, EntityName, EntityDescription, SubEntityType, SubEntityDescription, EntityInfo, Import) = System.Windows.Forms.DialogResult.Abort Then
                    result = System.Windows.Forms.DialogResult.Abort
                End If
            Next
            ContabilityPayment = result
        End Function

        ''' <summary>
        ''' Each library gets the total payment in turn, and no result is collected. An exception
        ''' thrown by one library stops the loop, so later libraries are not called.
        ''' </summary>
        Public Sub ContabilityTotalPayment(ByVal idDocument As Integer, ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal Import As Double)
            Dim [lib] As ILibrary
            For Each l As LibraryInfo In ElsaVan.Rules.Setup.Common.Library.LoadedLibrarys
                [lib] = DirectCast(l.CreateInstance, ILibrary)
                [lib].ContabilityTotalPayment(idDocument, EntityName, SubEntityType, Import)
            Next
        End Sub

    End Module
End Namespace
