' Provides insert, update, delete and read operations for the bank table, and each changing
' operation checks write permission first. The public members pass Nothing as the connection to
' the Friend overloads. Those overloads then open their own CommandConnection, commit on success,
' roll back and rethrow on failure, and close it in Finally. When a caller supplies a connection,
' the method neither commits nor closes it, so several calls can share one transaction. Modify and
' Delete read the current row through GetSingle on the same connection before writing.
Namespace Rules.Common
Public Module Common_WelleVel_Bank
#Region "Insert New"
    ''' <summary>
    ''' Public entry point that runs the insert in its own transaction and returns the Id produced
    ''' by DataAccess.cmdInsert.
    ''' </summary>
    Public Function AddNew(ByVal DT As Data.Common.Common_WelleVel_BankDataTable) As Long
        Return Common_WelleVel_Bank.AddNew(DT, Nothing)
    End Function
#End Region

#Region "Modify"
    Public Sub Modify(ByVal DT As Data.Common.Common_WelleVel_BankDataTable)
        Common_WelleVel_Bank.Modify(DT, Nothing)
    End Sub

#End Region

#Region "Delete"

    Public Sub Delete(ByVal Id As Int32)
        Common_WelleVel_Bank.Delete(Id, Nothing)
    End Sub
#End Region

#Region "Select"
    Public Function GetList() As Data.Common.Common_WelleVel_BankDataTable
        Return GetList(String.Empty, Nothing)
    End Function

    Public Function GetSingle(ByVal Id As Long) As Data.Common.Common_WelleVel_BankDataTable
        Return Common_WelleVel_Bank.GetSingle(Id, Nothing)
    End Function

#End Region

#Region "Insert New"
    ''' <summary>
    ''' OpenedConnection records whether this call created the connection; only then does the method
    ''' own the commit, rollback and close, the same pattern every method below repeats.
    ''' </summary>
    Friend Function AddNew(ByVal DT As Data.Common.Common_WelleVel_BankDataTable, ByVal CommandConnection As DataAccess.CommandConnection) As Long
        Security.HavePermission(Security.Entity_Options, Rules.Security.PermitionType.Write)
        Dim Id As Long
        Dim OpenedConnection As Boolean = False
        'INICIO TRANSACCION
        Try
            'CHK Command
            If IsNothing(CommandConnection) Then
                OpenedConnection = True
                CommandConnection = New DataAccess.CommandConnection(Setting.SettingArchive.StringConnection)
            End If
            Id = DataAccess.cmdInsert(DT, CommandConnection, False)
            'COMMIT TRANSACTION
            If OpenedConnection Then CommandConnection.Transaction.Commit()
        Catch ex As Exception
            If OpenedConnection Then CommandConnection.Transaction.Rollback()
            Throw ex
        Finally
            If OpenedConnection Then CommandConnection.Connection.Close()
        End Try
        Return Id
    End Function
#End Region

#Region "Modify"
    ''' <summary>
    ''' Update esistente
    ''' </summary>
    ''' <param name="DT_M">DataTable con gli oggetti da aggiornare</param>
    Friend Sub Modify(ByVal DT_M As Data.Common.Common_WelleVel_BankDataTable, ByVal CommandConnection As DataAccess.CommandConnection)
        Security.HavePermission(Security.Entity_Options, Rules.Security.PermitionType.Write)
        Dim OpenedConnection As Boolean = False
        'INICIO TRANSACCION
        Try
            'CHK Command
            If IsNothing(CommandConnection) Then
                OpenedConnection = True
                CommandConnection = New DataAccess.CommandConnection(Setting.SettingArchive.StringConnection)
            End If
            ' Only the first row of DT_M is used; an empty table throws here, and an opened
            ' transaction is rolled back.
            Dim Id As Long = CType(DT_M.Rows(0).Item(DT_M.IdColumn), Long)
            Dim DT As Data.Common.Common_WelleVel_BankDataTable = GetSingle(Id, CommandConnection)
            ' Copies the incoming values onto the freshly read row so cmdModify sees them as
            ' changes to the stored record; if the Id does not exist, DT has no rows and Rows(0)
            ' throws.
            xPlanToolkit.Common.DataTable.Utility.CopyRow(DT_M.Rows(0), DT.Rows(0), DT)
            DataAccess.cmdModify(DT, CommandConnection)
            'COMMIT TRANSACTION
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

    Friend Sub Delete(ByVal Id As Int32, ByVal CommandConnection As DataAccess.CommandConnection)
        Security.HavePermission(Security.Entity_Options, Rules.Security.PermitionType.Write)
        Dim OpenedConnection As Boolean = False
        'INIZIO TRANSACTION 
        Try
            'CHK Command
            If IsNothing(CommandConnection) Then
                OpenedConnection = True
                CommandConnection = New DataAccess.CommandConnection(Setting.SettingArchive.StringConnection)
            End If
            Dim DT As Data.Common.Common_WelleVel_BankDataTable = GetSingle(Id, CommandConnection)
            ' Looks for records that still refer to this Id; if any exist, they are shown to the
            ' user, who may cancel.
            Dim DT_RelationShip As Data.Common.RelationShipDataTable = RelationShip.Check(Setting.Common.EntityName, -1, Id)
            If DT_RelationShip.Rows.Count > 0 Then
                If RelationShip.Show(Setting.Common.EntityName, Setting.Common.EntityDescription, "-1", String.Empty, Id, DT.Rows(0).Item(DT.NameCompleteColumn), My.Resources.euro, DT_RelationShip) = Windows.Forms.DialogResult.Cancel Then
                    ' Cancelling leaves without deleting and without committing; the Finally block
                    ' still closes a connection opened here.
                    Exit Sub
                End If
            End If
            '-- DELETE
            DataAccess.cmdDelete(DT.TableName, " WHERE " & DT.IdColumn.Caption & " = " & Id, CommandConnection)
            'COMMIT TRANSACTION
            If OpenedConnection Then CommandConnection.Transaction.Commit()
        Catch ex As Exception
            If OpenedConnection Then CommandConnection.Transaction.Rollback()
            Throw ex
        Finally
            If OpenedConnection Then CommandConnection.Connection.Close()
        End Try
    End Sub
#End Region

#Region "Select"
    ''' <summary>
    ''' Condition is inserted verbatim between the table name and ORDER BY, so it must be empty or a
    ''' complete WHERE clause; rows come back sorted by the complete-name column.
    ''' </summary>
    Friend Function GetList(ByVal Condition As String, ByVal CommandConnection As DataAccess.CommandConnection) As Data.Common.Common_WelleVel_BankDataTable
        Dim OpenedConnection As Boolean = False
        'INICIO TRANSACCION
        Dim DT As Data.Common.Common_WelleVel_BankDataTable
        Dim Q As String
        Dim DT_Common_WelleVel_Bank As Data.Common.Common_WelleVel_BankDataTable
        Try
            'CHK Command
            If IsNothing(CommandConnection) Then
                OpenedConnection = True
                CommandConnection = New DataAccess.CommandConnection(Setting.SettingArchive.StringConnection)
            End If
            DT_Common_WelleVel_Bank = New Data.Common.Common_WelleVel_BankDataTable
            Q = "SELECT * FROM " & DT_Common_WelleVel_Bank.TableName
            Q += " " & Condition & " ORDER BY " & DT_Common_WelleVel_Bank.NameCompleteColumn.Caption

            DT = DataAccess.cmdSelect(DT_Common_WelleVel_Bank, Q, CommandConnection)

            'COMMIT TRANSACTION
            If OpenedConnection Then CommandConnection.Transaction.Commit()
        Catch ex As Exception
            If OpenedConnection Then CommandConnection.Transaction.Rollback()
            Throw ex
        Finally
            If OpenedConnection Then CommandConnection.Connection.Close()
        End Try
        Return DT
    End Function

    ''' <summary>
    ''' Returns the rows whose Id matches, fetched through GetList on the same connection, so the
    ''' table is empty when no record has that Id; callers indexing Rows(0) need the record to
    ''' exist.
    ''' </summary>
    Friend Function GetSingle(ByVal Id As Long, ByVal CommandConnection As DataAccess.CommandConnection) As Data.Common.Common_WelleVel_BankDataTable
        Dim OpenedConnection As Boolean = False
        'INICIO TRANSACCION
        Dim DT As Data.Common.Common_WelleVel_BankDataTable
        Dim DT_Common_WelleVel_Bank As Data.Common.Common_WelleVel_BankDataTable
        Try
            'CHK Command
            If IsNothing(CommandConnection) Then
                OpenedConnection = True
                CommandConnection = New DataAccess.CommandConnection(Setting.SettingArchive.StringConnection)
            End If
            DT_Common_WelleVel_Bank = New Data.Common.Common_WelleVel_BankDataTable
            DT = GetList(" WHERE " & DT_Common_WelleVel_Bank.IdColumn.Caption & " = " & Id, CommandConnection)
            'COMMIT TRANSACTION
            If OpenedConnection Then CommandConnection.Transaction.Commit()
        Catch ex As Exception
            If OpenedConnection Then CommandConnection.Transaction.Rollback()
            Throw ex
        Finally
            If OpenedConnection Then CommandConnection.Connection.Close()
        End Try
        Return DT
    End Function

#End Region

End Module
End Namespace
