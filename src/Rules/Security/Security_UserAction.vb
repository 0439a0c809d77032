' Collects one user's action history for a date range from every loaded library and merges the
' results into a single table.
Namespace Rules.Security
Public Module Security_UserAction

    Public Function GetHistory(ByVal HistoryUsername As String, ByVal HistoryDateFrom As Date, ByVal HistoryDateTo As Date) As Data.Security.Security_UserActionDataTable
        Dim ReturnValue As New Data.Security.Security_UserActionDataTable

        For Each Library As ElsaVan.Common.LibraryInfo In Setup.Common.Library.LoadedLibrarys
            ' A new library instance is created on every call, for each loaded library.
            Dim CurrentLibrary As ElsaVan.Common.ILibrary = Library.CreateInstance()
            ReturnValue.Merge(CurrentLibrary.HystoryGetList(HistoryUsername, HistoryDateFrom, HistoryDateTo))
        Next

        Return ReturnValue
    End Function

End Module
End Namespace
