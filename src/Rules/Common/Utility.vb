' Loads the city code table, whose type comes from the fiscal code box data, from the current
' archive's database inside a transaction.
Imports xPlanToolkit.Windows.Form
Imports xPlanToolkit.Common.Controls.FiscalCodeBox.FiscalCodeBoxData
Namespace Rules.Common
Public Module Utility
    Public Function GetCodCity() As CityCodeDataTable
        Dim conn As New CommandConnection(ElsaVan.Rules.Setting.SettingArchive.StringConnection)

        Dim cmd As String
        Dim ret As CityCodeDataTable
        Try
            ret = New CityCodeDataTable
            ' The query sorts by the name column's Caption, so that caption must match the
            ' database column name.
            cmd = "SELECT * FROM " & ret.TableName & " ORDER BY " & ret.NameColumn.Caption
            ret = CType(cmdSelect(ret, cmd, conn), CityCodeDataTable)

            conn.Transaction.Commit()
        Catch ex As Exception
            ' On any failure the transaction is rolled back, the error is shown and an empty table
            ' is returned.
            conn.Transaction.Rollback()
            MessageBox.Dialog.Show(ex)

            ret = New CityCodeDataTable
        Finally
            ' Runs after both commit and rollback, so the connection is closed on every path.
            conn.Connection.Close()
        End Try

        Return ret
    End Function


End Module
End Namespace
