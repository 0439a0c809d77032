Imports ElsaVan.Data
Imports ElsaVan.Data.Security

Namespace Rules.Security
''' <summary>
''' This module follows the same connection-ownership pattern as Security_User. Every Friend member
''' here, the reads included, checks Write permission on Entity_Security, not Read.
''' </summary>
Public Module Security_UserPermition

#Region " Public Function "

    ''' <summary>
    ''' A Nothing connection makes the Friend overload own and commit its transaction.
    ''' </summary>
    Public Function AddNew(ByVal DT As Security_UserPermitionDataTable) As Long
        Return AddNew(DT, Nothing)
    End Function

    Public Sub Delete(ByVal Id As Integer)
        Delete(Id, Nothing)
    End Sub

    Public Function GetList() As Security_UserPermitionDataTable
        Return GetList(String.Empty, Nothing)
    End Function

    Public Function GetSingle(ByVal Id As Long) As Security_UserPermitionDataTable
        Return GetSingle(Id, Nothing)
    End Function

    ''' <summary>
    ''' Returns all permission rows of one user, with the description columns already filled by
    ''' GetList.
    ''' </summary>
    Public Function GetListByIdUser(ByVal IdUser As Long) As Security_UserPermitionDataTable
        Return GetListByIdUser(IdUser, Nothing)
    End Function

#End Region

#Region " Friend Functions "

    ''' <summary>
    ''' The Write permission check runs before any connection is opened, so a refusal leaves nothing
    ''' to roll back.
    ''' </summary>
    Friend Function AddNew(ByVal DT As Security_UserPermitionDataTable, ByVal CommandConnection As DataAccess.CommandConnection) As Long
        Common.HavePermission(Common.Entity_Security, Common.PermitionType.Write)
        Dim OpenedConnection As Boolean = False
        Try
            If IsNothing(CommandConnection) Then
                OpenedConnection = True
                CommandConnection = New DataAccess.CommandConnection(Rules.Setting.SettingArchive.StringConnection)
            End If

            ' The third argument True is passed to cmdInsert, unlike the two-argument call in
            ' Security_User.AddNew.
            AddNew = DataAccess.cmdInsert(DT, CommandConnection, True)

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
    End Function


    Friend Sub Delete(ByVal Id As Integer, ByVal CommandConnection As DataAccess.CommandConnection)
        Common.HavePermission(Common.Entity_Security, Common.PermitionType.Write)
        Dim OpenedConnection As Boolean = False
        Try
            If IsNothing(CommandConnection) Then
                OpenedConnection = True
                CommandConnection = New DataAccess.CommandConnection(Rules.Setting.SettingArchive.StringConnection)
            End If

            ' GetSingle goes through GetList on this connection; an unknown Id returns an empty
            ' table, and Rows(0) below then throws into the rollback path.
            Dim DT_Security_UserPermition As Security_UserPermitionDataTable = GetSingle(Id, CommandConnection)

            ' The owning user is read through Security_User.GetSingle on the same connection,
            ' which adds its own Read permission check on Entity_Security.
            Dim User As Security_UserDataTable = Security_User.GetSingle(CLng(DT_Security_UserPermition.Rows(0)(DT_Security_UserPermition.IdUserColumn)), CommandConnection)
            ' Deletion is refused only when both hold: the user's name equals the literal "Admin"
            ' and the permission's entity is Common.Entity_Security. Unlike Security_User, no
            ' ToUpper is applied here.
            If User.Rows(0)(User.UsernameColumn) = "Admin" AndAlso DT_Security_UserPermition.Rows(0)(DT_Security_UserPermition.EntityNameColumn) = Common.Entity_Security Then
                Throw New Exception("Impossibile eliminare il permesso selezionato all'amministratore")
            Else
                ' The delete filters on the permission's own Id, not on the user's Id.
                DataAccess.cmdDelete(DT_Security_UserPermition.TableName, " WHERE " & DT_Security_UserPermition.IdColumn.Caption & " = " & Id, CommandConnection)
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
    ''' Condition is appended verbatim after the table name, just as in Security_User.GetList; an
    ''' empty string returns every permission.
    ''' </summary>
    Friend Function GetList(ByVal Condition As String, Optional ByVal CommandConnection As DataAccess.CommandConnection = Nothing) As Security_UserPermitionDataTable
        Common.HavePermission(Common.Entity_Security, Common.PermitionType.Write)
        Dim OpenedConnection As Boolean = False
        Try
            If IsNothing(CommandConnection) Then
                OpenedConnection = True
                CommandConnection = New DataAccess.CommandConnection(Rules.Setting.SettingArchive.StringConnection)
            End If

            Dim DT As New Security_UserPermitionDataTable

            Dim strSELECT As String = "SELECT * FROM " & DT.TableName
            strSELECT &= " " & Condition
            Dim DtReturn As Security_UserPermitionDataTable
            DtReturn = CType(DataAccess.cmdSelect(DT, strSELECT, CommandConnection), Security_UserPermitionDataTable)

            Dim Row As Security_UserPermitionRow
            ' Each row's EntityDescription and PermitionType are filled in memory from EntityName
            ' and IdPermitionType. They are computed here, not read from the select.
            For Each Row In DtReturn
                Row.EntityDescription = Security_Entity.GetDescription(Row.EntityName)
                Row.PermitionType = Common.GetPermitionTypeString(Row.IdPermitionType)
            Next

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
    ''' The lookup is delegated to GetList with an Id filter. Because the connection is already set,
    ''' GetList neither commits nor closes it, and only this call ends the transaction.
    ''' </summary>
    Friend Function GetSingle(ByVal Id As Long, ByVal CommandConnection As DataAccess.CommandConnection) As Security_UserPermitionDataTable
        Common.HavePermission(Common.Entity_Security, Common.PermitionType.Write)
        Dim OpenedConnection As Boolean = False
        Try
            If IsNothing(CommandConnection) Then
                OpenedConnection = True
                CommandConnection = New DataAccess.CommandConnection(Rules.Setting.SettingArchive.StringConnection)
            End If

            Dim DT As New Security_UserPermitionDataTable

            Dim DtReturn As Security_UserPermitionDataTable
            ' Passing CommandConnection, never Nothing, keeps GetList inside this method's
            ' transaction.
            DtReturn = GetList(" WHERE " & DT.IdColumn.Caption & " = " & Id, CommandConnection)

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
    ''' Permission is checked both here and again inside GetList. An unknown IdUser returns an empty
    ''' table, not an error.
    ''' </summary>
    Friend Function GetListByIdUser(ByVal IdUser As Long, ByVal CommandConnection As DataAccess.CommandConnection) As Security_UserPermitionDataTable
        Common.HavePermission(Common.Entity_Security, Common.PermitionType.Write)
        Dim OpenedConnection As Boolean = False
        Try
            If IsNothing(CommandConnection) Then
                OpenedConnection = True
                CommandConnection = New DataAccess.CommandConnection(Rules.Setting.SettingArchive.StringConnection)
            End If

            Dim DT As New Security_UserPermitionDataTable

            Dim DtReturn As Security_UserPermitionDataTable
            ' The filter uses the IdUser column, so every permission of that user is returned with
            ' its descriptions filled.
            DtReturn = GetList(" WHERE " & DT.IdUserColumn.Caption & " = " & IdUser, CommandConnection)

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
#End Region


End Module
End Namespace
