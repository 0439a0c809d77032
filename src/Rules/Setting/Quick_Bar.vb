' Maintains the quick bar entries, each a name and description row in the Quick_Bar table. AddNew
' and Delete always open their own connection and commit, roll back and close it themselves, while
' GetList and IsPresent accept an optional caller connection and only manage one they opened.
' Names are embedded in the SQL as quoted literals with single quotes doubled. AddNew makes no
' existence check; IsPresent is the separate lookup for that.
Imports ElsaVan.Data.Setting

Namespace Rules.Setting
    Public Module Quick_Bar

#Region "AddNew"
        Public Sub AddNew(ByVal EntityName As String, ByVal EntityDescription As String)
            ' Typed as Object, so Transaction and Connection are bound late at run time and a
            ' wrong member name fails only when executed.
            Dim CommandConnection As Object = New DataAccess.CommandConnection(SettingArchive.StringConnection)

            Try
                Dim Tbl As New Quick_BarDataTable
                Dim Row As Quick_BarRow = Tbl.NewRow
                Row.Name = EntityName
                Row.Description = EntityDescription

                Tbl.Rows.Add(Row)
                ' The third argument is True here, unlike the False used by
                ' Feature_List_Value.AddNew; the return value is discarded.
                DataAccess.cmdInsert(Tbl, CommandConnection, True)
                CommandConnection.Transaction.Commit()
            Catch ex As Exception
                ' The connection is always owned here, so rollback and close run unconditionally.
                CommandConnection.Transaction.Rollback()
                Throw ex
            Finally
                CommandConnection.Connection.Close()
            End Try
        End Sub

#End Region

#Region "Delete"
        Public Sub Delete(ByVal EntityName As String)
            Dim CommandConnection As Object = New DataAccess.CommandConnection(SettingArchive.StringConnection)
            Dim Tbl As Quick_BarDataTable
            Try
                Dim sql As String
                Tbl = New Quick_BarDataTable
                sql = Tbl.TableName
                ' Doubling quotes keeps the name inside the SQL literal, e.g. it's becomes
                ' 'it''s'; every row with exactly that name is removed.
                DataAccess.cmdDelete(sql, " WHERE " & Tbl.NameColumn.Caption & " ='" & Replace(EntityName, "'", "''") & "'", CommandConnection)
                CommandConnection.Transaction.Commit()
            Catch ex As Exception
                CommandConnection.Transaction.Rollback()
                Throw ex
            Finally
                CommandConnection.Connection.Close()
            End Try
        End Sub
#End Region

#Region "GetList"
        Public Function GetList(Optional ByVal CommandConnection As DataAccess.CommandConnection = Nothing) As Quick_BarDataTable
            Dim OpenedConnection As Boolean = False
            Try
                If IsNothing(CommandConnection) Then OpenedConnection = True : CommandConnection = New DataAccess.CommandConnection(SettingArchive.StringConnection)
                Dim Tbl As New Quick_BarDataTable()
                ' Returns all quick bar rows without filtering or ordering.
                GetList = DataAccess.cmdSelect(Tbl, "SELECT * FROM " & Tbl.TableName, CommandConnection)
                If OpenedConnection Then CommandConnection.Transaction.Commit()
            Catch ex As Exception
                If OpenedConnection Then CommandConnection.Transaction.Rollback()
                Throw ex
            Finally
                If OpenedConnection Then CommandConnection.Connection.Close()
            End Try
        End Function

#End Region

#Region "Is Present"
        Public Function IsPresent(ByVal EntityName As String, Optional ByVal CommandConnection As DataAccess.CommandConnection = Nothing) As Boolean
            Dim OpenedConnection As Boolean = False
            Try
                If IsNothing(CommandConnection) Then OpenedConnection = True : CommandConnection = New DataAccess.CommandConnection(SettingArchive.StringConnection)
                Dim Tbl As New Data.Setting.Quick_BarDataTable()
                Dim sql As String = "SELECT * FROM " & Tbl.TableName & " WHERE " & Tbl.NameColumn.Caption & "='" & Replace(EntityName, "'", "''") & "'"
                ' True when at least one row matches, so duplicate names still give True; the
                ' selected rows themselves are discarded.
                IsPresent = DataAccess.cmdSelect(Tbl, sql, CommandConnection).Rows.Count > 0
                If OpenedConnection Then CommandConnection.Transaction.Commit()
            Catch ex As Exception
                If OpenedConnection Then CommandConnection.Transaction.Rollback()
                Throw ex
            Finally
                If OpenedConnection Then CommandConnection.Connection.Close()
            End Try
        End Function
#End Region

    End Module
End Namespace
