' Reads, adds and deletes rows of the user log table, sharing a caller's connection or opening its
' own as described on AddNew. GetSingle and GetListByIdUser only build a WHERE clause and hand it
' to GetList. They pass their connection along, so the nested call joins the same transaction
' instead of opening a second one. GetList also fills the LogAction text on each row. Every method
' except AddNew first calls Common.HavePermission for write access on the security entity.
Imports xPlanToolkit.SQL
Imports ElsaVan.Data.Security

Namespace Rules.Security
Public Module Security_UserLog

	''' <summary>
	''' When no connection is passed, OpenedConnection marks that this method owns one: it commits,
	''' rolls back on error and closes it. A passed connection is left open and uncommitted for the
	''' caller. The other methods here follow the same rule.
	''' </summary>
	Public Function AddNew(ByVal DT As Security_UserLogDataTable, Optional ByVal CommandConnection As CommandConnection = Nothing) As Int64
		Dim OpenedConnection As Boolean = False

		Try
			If IsNothing(CommandConnection) Then
				OpenedConnection = True
				CommandConnection = New CommandConnection(Setting.SettingArchive.StringConnection)
			End If

			' Whatever Int64 cmdInsert returns for the inserted rows is passed back as the result.
			AddNew = DataAccess.cmdInsert(DT, CommandConnection, True)

			If OpenedConnection Then CommandConnection.Transaction.Commit()
		Catch ex As Exception
			If OpenedConnection Then CommandConnection.Transaction.Rollback()

			Throw ex
		Finally
			' The Finally closes an owned connection after either the commit or the rollback. It
			' never closes a borrowed connection.
			If OpenedConnection Then CommandConnection.Connection.Close()
		End Try
	End Function

	''' <summary>
	''' CommandConnection is not Optional here, but passing Nothing still works: the method then
	''' opens, commits and closes its own connection.
	''' </summary>
	Public Sub Delete(ByVal Id As Integer, ByVal CommandConnection As CommandConnection)
		Common.HavePermission(Common.Entity_Security, Common.PermitionType.Write)

		Dim OpenedConnection As Boolean = False

		Try
			If IsNothing(CommandConnection) Then
				OpenedConnection = True
				CommandConnection = New CommandConnection(Setting.SettingArchive.StringConnection)
			End If

			Dim DT As New Security_UserLogDataTable
			' The column name in the WHERE clause is taken from the column's Caption. Captions
			' must therefore match the database column names, and the same holds for every query
			' built in this module.
			DataAccess.cmdDelete(DT.TableName, " WHERE " & DT.IdColumn.Caption & " = " & Id, CommandConnection)

			If OpenedConnection Then CommandConnection.Transaction.Commit()
		Catch ex As Exception
			If OpenedConnection Then CommandConnection.Transaction.Rollback()

			Throw ex
		Finally
			If OpenedConnection Then CommandConnection.Connection.Close()
		End Try
	End Sub

	Public Function GetList(ByVal Condition As String, Optional ByVal CommandConnection As CommandConnection = Nothing) As Security_UserLogDataTable
		Common.HavePermission(Common.Entity_Security, Common.PermitionType.Write)

		Dim OpenedConnection As Boolean = False

		Try
			If IsNothing(CommandConnection) Then
				OpenedConnection = True
				CommandConnection = New CommandConnection(Setting.SettingArchive.StringConnection)
			End If

			Dim DT As New Security_UserLogDataTable
			Dim SQLString As String = "SELECT * FROM " & DT.TableName
			' Condition is placed as-is between the table name and ORDER BY. It must be empty or a
			' clause that is valid there, such as " WHERE ...".
			SQLString &= " " & Condition
			' Newest LogDate comes first, and rows with equal dates are ordered by IdLogAction
			' ascending.
			SQLString &= " ORDER BY " & DT.LogDateColumn.Caption & " DESC," & DT.IdLogActionColumn.Caption
			GetList = DataAccess.cmdSelect(DT, SQLString, CommandConnection)

			For Each Row As Security_UserLogRow In GetList
				' LogAction is computed here rather than read: an IdLogAction of 0 gives "Entrata"
				' and any other value gives "Uscita".
				Row.LogAction = IIf(Row.IdLogAction = 0, "Entrata", "Uscita")
			Next

			If OpenedConnection Then CommandConnection.Transaction.Commit()
		Catch ex As Exception
			If OpenedConnection Then CommandConnection.Transaction.Rollback()

			Throw ex
		Finally
			If OpenedConnection Then CommandConnection.Connection.Close()
		End Try
	End Function

	Public Function GetSingle(ByVal Id As Int64, ByVal CommandConnection As CommandConnection) As Security_UserLogDataTable
		Common.HavePermission(Common.Entity_Security, Common.PermitionType.Write)

		Dim OpenedConnection As Boolean = False

		Try
			If IsNothing(CommandConnection) Then
				OpenedConnection = True
				CommandConnection = New CommandConnection(Setting.SettingArchive.StringConnection)
			End If

			Dim DT As New Security_UserLogDataTable
			' An Id that matches nothing returns an empty table, not an error.
			GetSingle = GetList(" WHERE " & DT.IdColumn.Caption & " = " & Id, CommandConnection)

			If OpenedConnection Then CommandConnection.Transaction.Commit()
		Catch ex As Exception
			If OpenedConnection Then CommandConnection.Transaction.Rollback()

			Throw ex
		Finally
			If OpenedConnection Then CommandConnection.Connection.Close()
		End Try
	End Function

	Public Function GetListByIdUser(ByVal IdUser As Int64, ByVal DateFrom As Date, ByVal DateTo As Date, Optional ByVal CommandConnection As CommandConnection = Nothing) As Security_UserLogDataTable
		' This permission check runs again inside the nested GetList call.
		Common.HavePermission(Common.Entity_Security, Common.PermitionType.Write)

		Dim OpenedConnection As Boolean = False

		Try
			If IsNothing(CommandConnection) Then
				OpenedConnection = True
				CommandConnection = New CommandConnection(Setting.SettingArchive.StringConnection)
			End If

			Dim DT As New Security_UserLogDataTable
			' The time of day in both dates is dropped: DateFrom 1 Mar 14:30 and DateTo 5 Mar
			' 09:00 select from 1 Mar 00:00:00 up to, but not including, 6 Mar 00:00:00.
			GetListByIdUser = GetList(" WHERE [" & DT.LogDateColumn.Caption & "]>=" & xPlanToolkit.SQL.QueryFormat.DateTime(New Date(DateFrom.Year, DateFrom.Month, DateFrom.Day, 0, 0, 0)) &
										" AND [" & DT.LogDateColumn.Caption & "]<" & xPlanToolkit.SQL.QueryFormat.DateTime(New Date(DateTo.Year, DateTo.Month, DateTo.Day, 0, 0, 0).AddDays(1)) &
										" AND " & DT.IdUserColumn.Caption & " = " & IdUser, CommandConnection)

			If OpenedConnection Then CommandConnection.Transaction.Commit()
		Catch ex As Exception
			If OpenedConnection Then CommandConnection.Transaction.Rollback()

			Throw ex
		Finally
			If OpenedConnection Then CommandConnection.Connection.Close()
		End Try
	End Function

End Module
End Namespace
