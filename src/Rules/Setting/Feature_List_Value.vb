' Provides create, update, delete and query operations on the list values that belong to a
' feature, stored as rows of the Feature_List_Value table. Each public method only passes Nothing
' to a Friend overload that takes a CommandConnection, so outside callers get a fresh connection
' and transaction per call, while code in the same assembly can chain several operations inside
' one transaction. Write operations check write permission on the options entity before opening
' any connection; reads make no permission check. Modify reads through GetSingle, which in turn
' builds its query through GetList, all on the connection it was given.
Option Explicit On
Imports ElsaVan.Data.Setting
Imports xPlanToolkit.Drawing
Imports System.Web
Imports ElsaVan.Rules.Security
Imports ElsaVan.Rules

Namespace Rules.Setting
    Public Module Feature_List_Value


#Region "Add"

        ''' <summary>
        ''' Passing Nothing makes the Friend overload open, commit and close its own connection for
        ''' this single insert.
        ''' </summary>
        Public Function AddNew(ByVal IdFeature As Long, ByVal Value As String) As Long
            Return AddNew(IdFeature, Value, Nothing)
        End Function

        ''' <summary>
        ''' Builds a one-row typed table holding the feature id and the text value and hands it to
        ''' cmdInsert; the function returns whatever Long cmdInsert gives back. The permission check
        ''' runs first, ahead of opening any connection.
        ''' </summary>
        Friend Function AddNew(ByVal IdFeature As Long, ByVal Value As String, ByVal CommandConnection As DataAccess.CommandConnection) As Long
            Security.Common.HavePermission(Security.Common.Entity_Options, Security.Common.PermitionType.Write)
            Dim OpenedConnection As Boolean = False
            Try
                ' OpenedConnection records that this call owns the connection. A borrowed
                ' connection is never committed, rolled back or closed here, and errors are only
                ' rethrown to its owner.
                If IsNothing(CommandConnection) Then OpenedConnection = True : CommandConnection = New DataAccess.CommandConnection(SettingArchive.StringConnection)
                Dim Tbl As New Data.Setting.Feature_List_ValueDataTable()
                Dim Row As Data.Setting.Feature_List_ValueRow = Tbl.NewRow()
                With Row
                    .IdFeature = IdFeature
                    .ListValue = Value
                End With
                ' The row must be added to the table before the insert, since cmdInsert receives
                ' the table rather than the row.
                Tbl.Rows.Add(Row)
                AddNew = DataAccess.cmdInsert(Tbl, CommandConnection, False)
                ' Only an owned transaction is committed here; with a borrowed connection the
                ' caller decides when the insert becomes permanent.
                If OpenedConnection Then CommandConnection.Transaction.Commit()
            Catch ex As Exception
                If OpenedConnection Then CommandConnection.Transaction.Rollback()
                Throw ex
            Finally
                If OpenedConnection Then CommandConnection.Connection.Close()
            End Try
        End Function

#End Region

#Region "Modify"
        Public Sub Modify(ByVal IdFeature As Long, ByVal Value As String, ByVal Id As Long)
            Modify(IdFeature, Value, Id, Nothing)
        End Sub

        ''' <summary>
        ''' Overwrites both fields of the row with the given Id, so callers must pass the current
        ''' IdFeature even when only the value changes.
        ''' </summary>
        Friend Sub Modify(ByVal IdFeature As Long, ByVal Value As String, ByVal Id As Long, ByVal CommandConnection As DataAccess.CommandConnection)
            Security.Common.HavePermission(Security.Common.Entity_Options, Security.Common.PermitionType.Write)
            Dim OpenedConnection As Boolean = False
            Try
                If IsNothing(CommandConnection) Then OpenedConnection = True : CommandConnection = New DataAccess.CommandConnection(SettingArchive.StringConnection)
                ' Reads through GetSingle on the same CommandConnection so the read and the update
                ' share one transaction; passing Nothing here would make GetSingle open and commit
                ' a separate one.
                Dim Tbl As Data.Setting.Feature_List_ValueDataTable = GetSingle(Id, CommandConnection)
                ' If no row has this Id the fetched table is empty and Rows(0) raises an
                ' exception, which rolls back an owned transaction before being rethrown.
                Dim Row As DataRow = Tbl.Rows(0)
                Row(Tbl.IdFeatureColumn) = IdFeature
                Row(Tbl.ListValueColumn) = Value
                ' cmdModify receives the whole fetched table with its changed row.
                DataAccess.cmdModify(Tbl, CommandConnection)
                If OpenedConnection Then CommandConnection.Transaction.Commit()
            Catch ex As Exception
                If OpenedConnection Then CommandConnection.Transaction.Rollback()
                Throw ex
            Finally
                If OpenedConnection Then CommandConnection.Connection.Close()
            End Try
        End Sub
#End Region

#Region "Delete"
        Public Sub DeleteFromFeature(ByVal IdFeature As Long)
            DeleteFromFeature(IdFeature, Nothing)
        End Sub

        ''' <summary>
        ''' Removes every list value of one feature with a single DELETE; a feature with no values
        ''' deletes nothing and the owned transaction still commits.
        ''' </summary>
        Friend Sub DeleteFromFeature(ByVal IdFeature As Long, ByVal CommandConnection As DataAccess.CommandConnection)
            Security.Common.HavePermission(Security.Common.Entity_Options, Security.Common.PermitionType.Write)
            Dim OpenedConnection As Boolean = False

            Try
                If IsNothing(CommandConnection) Then OpenedConnection = True : CommandConnection = New DataAccess.CommandConnection(SettingArchive.StringConnection)
                Dim Tbl As New Data.Setting.Feature_List_ValueDataTable()
                ' The column Caption serves as the database column name and the numeric id is
                ' appended as text, e.g. IdFeature 42 gives " WHERE <caption> = 42"; being a Long,
                ' the id needs no quoting.
                DataAccess.cmdDelete(Tbl.TableName, " WHERE " & Tbl.IdFeatureColumn.Caption & " = " & IdFeature, CommandConnection)
                If OpenedConnection Then CommandConnection.Transaction.Commit()
            Catch ex As Exception
                If OpenedConnection Then CommandConnection.Transaction.Rollback()
                Throw ex
            Finally
                If OpenedConnection Then CommandConnection.Connection.Close()
            End Try

        End Sub

        Public Sub Delete(ByVal Id As Integer)
            Delete(Id, Nothing)
        End Sub

        ''' <summary>
        ''' Deletes one list value by its row id, then calls into Feature before committing.
        ''' </summary>
        Friend Sub Delete(ByVal Id As Integer, ByVal CommandConnection As DataAccess.CommandConnection)
            Security.Common.HavePermission(Security.Common.Entity_Options, Security.Common.PermitionType.Write)
            Dim OpenedConnection As Boolean = False
            Try
                If IsNothing(CommandConnection) Then OpenedConnection = True : CommandConnection = New DataAccess.CommandConnection(SettingArchive.StringConnection)
                Dim Tbl As New Data.Setting.Feature_List_ValueDataTable()
                DataAccess.cmdDelete(Tbl.TableName, " WHERE " & Tbl.IdColumn.Caption & " = " & Id, CommandConnection)
                ' Runs after the DELETE and before the commit, so an exception from it rolls back
                ' an owned delete; it is given Nothing rather than CommandConnection, so it does
                ' not receive this call's transaction.
                Feature.UpDateFeatureLibrary(0, Nothing)
                If OpenedConnection Then CommandConnection.Transaction.Commit()
            Catch ex As Exception
                If OpenedConnection Then CommandConnection.Transaction.Rollback()
                Throw ex
            Finally
                If OpenedConnection Then CommandConnection.Connection.Close()
            End Try
        End Sub

#End Region

#Region "GetList"

        Public Function GetList() As ElsaVan.Data.Setting.Feature_List_ValueDataTable
            Return GetList(String.Empty, Nothing)
        End Function

        Public Function GetSingle(ByVal Id As Long) As ElsaVan.Data.Setting.Feature_List_ValueDataTable
            Return GetSingle(Id, Nothing)
        End Function

        Public Function GetListFromFeature(ByVal IdFeature As Long) As ElsaVan.Data.Setting.Feature_List_ValueDataTable
            Return GetListFromFeature(IdFeature, Nothing)
        End Function

        ''' <summary>
        ''' Condition is raw SQL appended after a space, so callers supply their own WHERE keyword;
        ''' the empty string passed by the public GetList selects every row.
        ''' </summary>
        Friend Function GetList(ByVal Condition As String, ByVal CommandConnection As DataAccess.CommandConnection) As ElsaVan.Data.Setting.Feature_List_ValueDataTable
            Dim OpenedConnection As Boolean = False
            Try
                If IsNothing(CommandConnection) Then OpenedConnection = True : CommandConnection = New DataAccess.CommandConnection(SettingArchive.StringConnection)
                Dim Tbl As New Data.Setting.Feature_List_ValueDataTable()
                Dim sql As String = "SELECT * FROM " & Tbl.TableName
                sql &= " " & Condition
                GetList = DataAccess.cmdSelect(Tbl, sql, CommandConnection)
                ' Even a read commits the owned transaction before the connection closes.
                If OpenedConnection Then CommandConnection.Transaction.Commit()
            Catch ex As Exception
                If OpenedConnection Then CommandConnection.Transaction.Rollback()
                Throw ex
            Finally
                If OpenedConnection Then CommandConnection.Connection.Close()
            End Try
        End Function

        ''' <summary>
        ''' Returns a table holding the matching row, or no rows when the Id does not exist; callers
        ''' index Rows(0) themselves.
        ''' </summary>
        Friend Function GetSingle(ByVal Id As Long, ByVal CommandConnection As DataAccess.CommandConnection) As ElsaVan.Data.Setting.Feature_List_ValueDataTable
            Dim OpenedConnection As Boolean = False
            Try
                If IsNothing(CommandConnection) Then OpenedConnection = True : CommandConnection = New DataAccess.CommandConnection(SettingArchive.StringConnection)
                Dim Tbl As New Data.Setting.Feature_List_ValueDataTable()
                Dim sql As String = "SELECT * FROM " & Tbl.TableName
                ' Delegates to GetList on the same connection, e.g. Id 7 yields the condition "
                ' WHERE <id caption> = 7".
                GetSingle = GetList(" WHERE " & Tbl.IdColumn.Caption & " = " & Id, CommandConnection)
                If OpenedConnection Then CommandConnection.Transaction.Commit()
            Catch ex As Exception
                If OpenedConnection Then CommandConnection.Transaction.Rollback()
                Throw ex
            Finally
                If OpenedConnection Then CommandConnection.Connection.Close()
            End Try
        End Function

        ''' <summary>
        ''' Returns every list value whose IdFeature matches, or an empty table when the feature has
        ''' none.
        ''' </summary>
        Friend Function GetListFromFeature(ByVal IdFeature As Long, ByVal CommandConnection As DataAccess.CommandConnection) As ElsaVan.Data.Setting.Feature_List_ValueDataTable
            Dim OpenedConnection As Boolean = False
            Try
                If IsNothing(CommandConnection) Then OpenedConnection = True : CommandConnection = New DataAccess.CommandConnection(SettingArchive.StringConnection)
                Dim Tbl As New Data.Setting.Feature_List_ValueDataTable()
                Dim sql As String = "SELECT * FROM " & Tbl.TableName & " WHERE " & Tbl.IdFeatureColumn.Caption & " = " & IdFeature
                ' Delegates to GetList with the feature filter on the same connection.
                GetListFromFeature = GetList(" WHERE " & Tbl.IdFeatureColumn.Caption & " = " & IdFeature, CommandConnection)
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
