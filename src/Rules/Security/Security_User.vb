Imports ElsaVan.Data
Imports ElsaVan.Data.Security

Namespace Rules.Security
''' <summary>
''' Every public member forwards to the Friend overload of the same name with a Nothing connection.
''' A Friend overload given Nothing opens its own connection, then commits, rolls back and closes it
''' itself. Given a connection, it runs inside the caller's transaction and leaves the commit,
''' rollback and close to the caller.
''' </summary>
Public Module Security_User

#Region " Public Function "

    ''' <summary>
    ''' The returned Long is whatever cmdInsert yields for the inserted row; the Friend overload
    ''' runs the permission, duplicate-username and ADMIN checks first.
    ''' </summary>
    Public Function AddNew(ByVal DT As Security_UserDataTable) As Long
        Return AddNew(DT, Nothing)
    End Function

    Public Sub Modify(ByVal DT As Security_UserDataTable)
        Modify(DT, Nothing)
    End Sub

    Public Sub Delete(ByVal Id As Integer)
        Delete(Id, Nothing)
    End Sub

    ''' <summary>
    ''' An empty condition makes the Friend GetList select every row of the table with no filter.
    ''' </summary>
    Public Function GetList() As Security_UserDataTable
        Return GetList(String.Empty, Nothing)
    End Function

    Public Function GetSingle(ByVal Id As Long) As Security_UserDataTable
        Return GetSingle(Id, Nothing)
    End Function

    ''' <summary>
    ''' Effettua la checklogin
    ''' </summary>
    Public Function CheckLogin(ByVal Id As Integer, ByVal pwd As String) As UserInfo
        Dim DT As New Security_UserDataTable

        ' The shared current user is replaced by a fresh UserInfo marked as logged while the query
        ' runs. The Finally block resets it to Nothing, so after this call no user is current,
        ' whatever the outcome.
        Common.UserInfoCurrent = New UserInfo
        Common.UserInfoCurrent.m_isLogged = True

        Dim CommandConnection As New DataAccess.CommandConnection(Rules.Setting.SettingArchive.StringConnection)
        Try
            ' Single quotes in the password are doubled so the value stays inside the SQL string
            ' literal: O'Brien becomes 'O''Brien'. The column Caption is used as the column name
            ' in the SQL text.
            Dim strSELECT As String = "SELECT * FROM " & DT.TableName & " WHERE " & DT.IdColumn.Caption & "=" & Id & " AND " & DT.PwdColumn.Caption & "='" & Replace(pwd, "'", "''") & "'"
            DT = DataAccess.cmdSelect(DT, strSELECT, CommandConnection)

            CommandConnection.Transaction.Commit()
        Catch ex As Exception
            CommandConnection.Transaction.Rollback()
            ' The exception is rethrown after the rollback; the Finally block still clears the
            ' current user and closes the connection.
            Throw ex
        Finally
            Common.UserInfoCurrent = Nothing
            CommandConnection.Connection.Close()
        End Try

        ' Only the first row is read. Nothing means no row matched both the Id and the password.
        ' The caller must keep the returned UserInfo itself, because Common.UserInfoCurrent is
        ' already Nothing here.
        If DT.Rows.Count > 0 Then
            Dim ui As New UserInfo
            ui.m_IdUser = CInt(DT.Rows(0)(DT.IdColumn))
            ui.m_password = CStr(DT.Rows(0)(DT.PwdColumn))
            ui.m_username = CStr(DT.Rows(0)(DT.UsernameColumn))
            ui.m_name = CStr(DT.Rows(0)(DT.NameColumn))

            ui.m_isLogged = True
            Return ui
        Else
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Effettua la checklogin
    ''' </summary>
    Public Function CheckResponse(ByVal Id As Integer, ByVal response As String) As UserInfo
        Dim DT As New Security_UserDataTable

        Common.UserInfoCurrent = New UserInfo
        Common.UserInfoCurrent.m_isLogged = True

        Dim CommandConnection As New DataAccess.CommandConnection(Rules.Setting.SettingArchive.StringConnection)
        Try
            ' Unlike CheckLogin, the row is fetched by Id alone, and the answer is compared in
            ' memory after the connection is closed.
            Dim strSELECT As String = "SELECT * FROM " & DT.TableName & " WHERE " & DT.IdColumn.Caption & "=" & Id
            DT = DataAccess.cmdSelect(DT, strSELECT, CommandConnection)

            CommandConnection.Transaction.Commit()
        Catch ex As Exception
            CommandConnection.Transaction.Rollback()
            Throw ex
        Finally
            Common.UserInfoCurrent = Nothing
            CommandConnection.Connection.Close()
        End Try

        If DT.Rows.Count > 0 Then
            ' The given response is compared with the stored Response value of the first row; any
            ' difference returns Nothing.
            If response = DT.Rows(0)(DT.ResponseColumn) Then
                Dim ui As New UserInfo
                ui.m_IdUser = CInt(DT.Rows(0)(DT.IdColumn))
                ui.m_password = CStr(DT.Rows(0)(DT.PwdColumn))
                ui.m_username = CStr(DT.Rows(0)(DT.UsernameColumn))
                ui.m_name = CStr(DT.Rows(0)(DT.NameColumn))

                ui.m_isLogged = True
                Return ui
            Else
                ' A wrong answer and an unknown Id (below) both return Nothing, so the caller
                ' cannot tell them apart.
                Return Nothing
            End If
        Else
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Restituisco la lista senza la pwd
    ''' </summary>
    Public Function GetListUsername() As xPlanToolkit.Security.Data.Security_UserDataTable
        ' The connection is declared outside the Try as Nothing, so Catch and Finally can test
        ' whether the constructor ran before touching its transaction.
        Dim CommandConnection As DataAccess.CommandConnection = Nothing
        Try
            Common.UserInfoCurrent = New UserInfo
            Common.UserInfoCurrent.m_isLogged = True

            CommandConnection = New DataAccess.CommandConnection(Rules.Setting.SettingArchive.StringConnection)

            Dim DtReturn As New xPlanToolkit.Security.Data.Security_UserDataTable

            ' Only the ID and Username columns are selected, so no other column of the returned
            ' table is read from the database.
            Dim strSELECT As String = _
             "SELECT " & DtReturn.IDColumn.Caption & ", " & DtReturn.UsernameColumn.Caption & " FROM " & DtReturn.TableName

            DtReturn = CType(DataAccess.cmdSelect(DtReturn, strSELECT, CommandConnection), xPlanToolkit.Security.Data.Security_UserDataTable)

            CommandConnection.Transaction.Commit()

            Return DtReturn
        Catch ex As Exception
            If Not IsNothing(CommandConnection) Then
                CommandConnection.Transaction.Rollback()
            End If
            Return New xPlanToolkit.Security.Data.Security_UserDataTable

        Finally
            Common.UserInfoCurrent = Nothing
            If Not IsNothing(CommandConnection) Then
                CommandConnection.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Restituisco la domanda associata
    ''' </summary>
    Public Function GetQuestion(ByVal Id As Integer) As String
        Dim CommandConnection As DataAccess.CommandConnection = Nothing
        Try
            Common.UserInfoCurrent = New UserInfo
            Common.UserInfoCurrent.m_isLogged = True

            CommandConnection = New DataAccess.CommandConnection(Rules.Setting.SettingArchive.StringConnection)

            Dim DtReturn As New Security_UserDataTable

            Dim strSELECT As String = _
             "SELECT *  FROM " & DtReturn.TableName & " WHERE " & DtReturn.IdColumn.Caption & "=" & Id
            ' The return value of cmdSelect is discarded; the rows below are read from DtReturn,
            ' the table passed in.
            DataAccess.cmdSelect(DtReturn, strSELECT, CommandConnection)


            Dim Question As String

            ' An unknown Id yields an empty string rather than an error.
            If DtReturn.Rows.Count > 0 Then
                Question = CStr(DtReturn.Rows(0)(DtReturn.QuestionColumn))
            Else
                Question = ""
            End If

            CommandConnection.Transaction.Commit()

            Return Question
        Catch ex As Exception
            If Not IsNothing(CommandConnection) Then CommandConnection.Transaction.Rollback()
            Throw ex
        Finally
            Common.UserInfoCurrent = Nothing
            If Not IsNothing(CommandConnection) Then
                CommandConnection.Connection.Close()
            End If
        End Try
    End Function

#End Region

#Region " Friend Functions "

    ''' <summary>
    ''' Only the first row of the table is checked. The same username on a row with a different Id
    ''' raises the error. Because IsUserNamePresent answers True on any failure, a failed lookup
    ''' also raises this duplicate error.
    ''' </summary>
    Friend Sub Validated(ByVal DT As Security_UserDataTable)
        Dim r As DataRow = DT.Rows(0)
        If IsUserNamePresent(CStr(r(DT.UsernameColumn)), CInt(r(DT.IdColumn))) Then
            Throw New Exception("Username già presente!!!")
        End If
        r = Nothing
    End Sub

    ''' <summary>
    ''' Order of checks: Write permission on Entity_Security, then the duplicate-username check,
    ''' then the ADMIN rule. A duplicate name is therefore reported before a refused ADMIN name.
    ''' </summary>
    Friend Function AddNew(ByVal DT As Security_UserDataTable, ByVal CommandConnection As DataAccess.CommandConnection) As Long
        Common.HavePermission(Common.Entity_Security, Common.PermitionType.Write)

        Validated(DT)
        ' ToUpper makes the check case-insensitive: "admin", "Admin" and "ADMIN" are all refused
        ' with "Permesso negato!!!".
        If DT.Rows(0).Item(DT.UsernameColumn).ToString.ToUpper <> "ADMIN" Then
            Dim OpenedConnection As Boolean = False
            Try
                ' OpenedConnection records whether this call owns the connection; only then does
                ' it commit, roll back and close it.
                If IsNothing(CommandConnection) Then
                    OpenedConnection = True
                    CommandConnection = New DataAccess.CommandConnection(Rules.Setting.SettingArchive.StringConnection)
                End If
                AddNew = DataAccess.cmdInsert(DT, CommandConnection)
                If OpenedConnection Then
                    CommandConnection.Transaction.Commit()
                End If
            Catch ex As Exception
                If OpenedConnection Then
                    CommandConnection.Transaction.Rollback()
                End If
                ' On a caller-supplied connection nothing is rolled back here; the exception goes
                ' up and the caller decides.
                Throw ex
            Finally
                If OpenedConnection Then
                    CommandConnection.Connection.Close()
                End If
            End Try
        Else
            Throw New Exception("Permesso negato!!!")
        End If
    End Function

    Friend Sub Modify(ByVal DT_M As Security_UserDataTable, ByVal CommandConnection As DataAccess.CommandConnection)
        Common.HavePermission(Common.Entity_Security, Common.PermitionType.Write)
        Validated(DT_M)
        Dim OpenedConnection As Boolean = False
        Try
            If IsNothing(CommandConnection) Then
                OpenedConnection = True
                CommandConnection = New DataAccess.CommandConnection(Rules.Setting.SettingArchive.StringConnection)
            End If

            ' The Id of the incoming first row selects the stored record that will actually be
            ' written.
            Dim IdUser As Long = CLng(DT_M.Rows(0).Item(DT_M.IdColumn))
            ' The stored row is read on the same connection, so the read joins the current
            ' transaction. An Id with no stored row makes Rows(0) below throw, which triggers the
            ' rollback path.
            Dim UserDb As Security_UserDataTable = GetSingle(IdUser, CommandConnection)
            ' Only renaming to ADMIN is refused. New "admin" over stored "bob" is denied; new
            ' "Admin" over stored "ADMIN" passes; stored "ADMIN" renamed to "root" also passes
            ' this check.
            If DT_M.Rows(0).Item(DT_M.UsernameColumn).ToString.ToUpper = "ADMIN" AndAlso _
                UserDb.Rows(0).Item(UserDb.UsernameColumn).ToString.ToUpper <> "ADMIN" Then
                Throw New Exception("Permesso negato!!!")
            End If

            ' Values from the incoming row are copied onto the freshly loaded row, and that loaded
            ' table is what gets saved.
            xPlanToolkit.Common.DataTable.Utility.CopyRow(DT_M.Rows(0), UserDb.Rows(0), UserDb)

            ' cmdModify receives UserDb, not DT_M, so the write is based on the row just read from
            ' the database.
            DataAccess.cmdModify(UserDb, CommandConnection)

            If OpenedConnection Then
                CommandConnection.Transaction.Commit()
            End If
        Catch ex As Exception
            If OpenedConnection Then
                CommandConnection.Transaction.Rollback()
            End If
            Throw ex
        Finally
            If OpenedConnection Then
                CommandConnection.Connection.Close()
            End If
        End Try
    End Sub


    Friend Sub Delete(ByVal Id As Integer, ByVal CommandConnection As DataAccess.CommandConnection)
        Common.HavePermission(Common.Entity_Security, Common.PermitionType.Write)
        Dim OpenedConnection As Boolean = False
        Try
            If IsNothing(CommandConnection) Then
                OpenedConnection = True
                CommandConnection = New DataAccess.CommandConnection(Rules.Setting.SettingArchive.StringConnection)
            End If

            ' The user is loaded on the same connection, so the read and the delete share one
            ' transaction; an unknown Id throws at Rows(0).
            Dim User As Security_UserDataTable = GetSingle(Id, CommandConnection)
            ' Case-insensitive, so any spelling of "admin" blocks deletion.
            If User.Rows(0).Item(User.UsernameColumn).ToString.ToUpper = "ADMIN" Then
                Throw New Exception("Impossibile eliminare l'amministratore")
            Else

                ' The delete filters on the Id column alone, for example " WHERE <IdCaption> = 7".
                DataAccess.cmdDelete(User.TableName, " WHERE " & User.IdColumn.Caption & " = " & Id, CommandConnection)
            End If

            If OpenedConnection Then
                CommandConnection.Transaction.Commit()
            End If
        Catch ex As Exception
            If OpenedConnection Then
                CommandConnection.Transaction.Rollback()
            End If
            Throw ex
        Finally
            If OpenedConnection Then
                CommandConnection.Connection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Condition is appended verbatim after the table name, so it must be a complete clause with
    ''' its leading WHERE, or empty for all rows. Only Read permission is required.
    ''' </summary>
    Friend Function GetList(ByVal Condition As String, Optional ByVal CommandConnection As DataAccess.CommandConnection = Nothing) As Security_UserDataTable
        Common.HavePermission(Common.Entity_Security, Common.PermitionType.Read)
        Dim OpenedConnection As Boolean = False
        Try
            If IsNothing(CommandConnection) Then
                OpenedConnection = True
                CommandConnection = New DataAccess.CommandConnection(Rules.Setting.SettingArchive.StringConnection)
            End If

            Dim DT As New Security_UserDataTable

            ' With Condition " WHERE x=1" the text becomes "SELECT * FROM <table>  WHERE x=1"; the
            ' doubled space is harmless.
            Dim strSELECT As String = "SELECT * FROM " & DT.TableName
            strSELECT &= " " & Condition
            Dim DtReturn As Security_UserDataTable
            DtReturn = CType(DataAccess.cmdSelect(DT, strSELECT, CommandConnection), Security_UserDataTable)

            If OpenedConnection Then
                CommandConnection.Transaction.Commit()
            End If

            Return DtReturn
        Catch ex As Exception
            If OpenedConnection Then
                CommandConnection.Transaction.Rollback()
            End If
            Throw ex
        Finally
            If OpenedConnection Then
                CommandConnection.Connection.Close()
            End If
        End Try
    End Function
    ''' <summary>
    ''' An Id that matches nothing returns an empty table, not Nothing, so callers that index
    ''' Rows(0) fail on it.
    ''' </summary>
    Friend Function GetSingle(ByVal Id As Long, ByVal CommandConnection As DataAccess.CommandConnection) As Security_UserDataTable
        Common.HavePermission(Common.Entity_Security, Common.PermitionType.Read)
        Dim OpenedConnection As Boolean = False
        Try
            If IsNothing(CommandConnection) Then
                OpenedConnection = True
                CommandConnection = New DataAccess.CommandConnection(Rules.Setting.SettingArchive.StringConnection)
            End If

            Dim DT As New Security_UserDataTable

            Dim strSELECT As String = "SELECT * FROM " & DT.TableName
            strSELECT &= " WHERE " & DT.IdColumn.Caption & " = " & Id
            Dim DtReturn As Security_UserDataTable
            DtReturn = CType(DataAccess.cmdSelect(DT, strSELECT, CommandConnection), Security_UserDataTable)

            If OpenedConnection Then
                CommandConnection.Transaction.Commit()
            End If

            Return DtReturn
        Catch ex As Exception
            If OpenedConnection Then
                CommandConnection.Transaction.Rollback()
            End If
            Throw ex
        Finally
            If OpenedConnection Then
                CommandConnection.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Answers True when a row other than the one with this id already has the username. Because it
    ''' goes through GetList, it also requires Read permission.
    ''' </summary>
    Private Function IsUserNamePresent(ByVal username As String, ByVal id As Integer) As Boolean
        Try
            Dim DT As New Security_UserDataTable
            ' For id 5 and name O'Neil the clause is " WHERE <table>.<IdCaption><>5 AND
            ' <UsernameCaption> = 'O''Neil'". The Id column is table-qualified; the username
            ' column is not.
            Dim strWhere As String = _
                " WHERE " & DT.TableName & "." & DT.IdColumn.Caption & "<>" & id & " AND " & DT.UsernameColumn.Caption & " = '" & Replace(username, "'", "''") & "'"
            DT = GetList(strWhere, Nothing)

            Return DT.Rows.Count > 0
        Catch ex As Exception
            ' Any error counts as "present", so callers treat a failed check as a duplicate.
            Return True
        End Try

    End Function
#End Region


End Module
End Namespace
