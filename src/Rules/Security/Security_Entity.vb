' Lists the libraries registered under the registry keys in Setup.Common.Library.Librarys and
' looks up one library's description. Both functions walk the same key collection and identify a
' library by the last segment of its key path.
Imports xPlanToolkit
Imports ElsaVan.Data.Security

Namespace Rules.Security
Public Module Security_Entity

    Public Function GetList() As Security_EntityDataTable
        Dim ReturnValue As New Security_EntityDataTable
        Dim Row As Security_EntityRow

        Try
            For Each Entity As Microsoft.Win32.RegistryKey In Setup.Common.Library.Librarys
                Row = ReturnValue.NewRow

                Row.Description = Entity.GetValue("Description")
                Row.License = Entity.GetValue("License")
                ' The name is the text after the last backslash of the full key path, so a key
                ' ending in "\Libraries\Invoices" becomes "Invoices".
                Row.Name = Split(Entity.Name, "\")(Split(Entity.Name, "\").Length - 1)
                ReturnValue.Rows.Add(Row)
            Next

        Catch ex As Exception
            ' Rethrowing means a failure on any key discards the whole table, including rows
            ' already added.
            Throw ex
        End Try

        Return ReturnValue
    End Function

    Public Function GetDescription(ByVal EntityName As String) As String
        ' Returned when no key's last segment matches EntityName. It is also returned when reading
        ' the keys fails, because the Catch below is empty.
        Dim ReturnValue As String = "Non presente"
        Dim CurrentEntity As Microsoft.Win32.RegistryKey

        Try
            For Each CurrentEntity In Setup.Common.Library.Librarys
                ' Registry key names ignore case (Mono's registry gives them in lower case).
                If String.Compare(Split(CurrentEntity.Name, "\")(Split(CurrentEntity.Name, "\").Length - 1), EntityName, True) = 0 Then
                    ReturnValue = CurrentEntity.GetValue("Description")
                    Exit For
                End If
            Next

        Catch

        End Try

        Return ReturnValue
    End Function

End Module
End Namespace
