Imports System.Data.OleDb

Namespace Rules
    Public Module DataAccess
        Public Class CommandConnection
            Public Connection As OleDb.OleDbConnection
            Public Transaction As OleDb.OleDbTransaction

            Public Sub New(ByVal StringConnection As String)
                If ElsaVan.Rules.Security.Common.UserInfoCurrent.m_isLogged Then
                    Connection = New OleDbConnection
                    Connection.ConnectionString = StringConnection
                    If Connection.State = ConnectionState.Closed Then Connection.Open()
                    Transaction = Connection.BeginTransaction
                Else
                    Throw New Exception("Impossibile creare un connessione.")
                End If
            End Sub

        End Class

        Public Function cmdSelect(ByVal DT As DataTable, ByVal CommandText As String, ByVal CommandConnection As CommandConnection) As DataTable
            Dim oda As New OleDbDataAdapter(CommandText, CommandConnection.Connection)
            oda.SelectCommand.Transaction = CommandConnection.Transaction
            oda.Fill(DT)
            oda.Dispose()
            cmdSelect = DT
        End Function


        Public Function cmdInsert(ByVal DT As DataTable, ByVal CommandConnection As CommandConnection, Optional ByVal ReturnIdentify As Boolean = True) As Long
            Dim oda As New OleDbDataAdapter("SELECT * FROM [" + DT.TableName + "]", CommandConnection.Connection)
            oda.SelectCommand.Transaction = CommandConnection.Transaction
            oda.InsertCommand = New OleDbCommandBuilder(oda).GetInsertCommand
            oda.Update(DT)
            If ReturnIdentify Then
                Dim cmd As New OleDbCommand("SELECT @@IDENTITY", CommandConnection.Connection, CommandConnection.Transaction)
                cmdInsert = CLng(cmd.ExecuteScalar)
            End If
            oda.Dispose()
        End Function


        Public Sub cmdModify(ByVal DT As DataTable, ByVal CommandConnection As CommandConnection)
            Dim oda As New OleDbDataAdapter("SELECT * FROM [" & DT.TableName & "]", CommandConnection.Connection)
            oda.SelectCommand.Transaction = CommandConnection.Transaction
            oda.UpdateCommand = New OleDbCommandBuilder(oda).GetUpdateCommand
            oda.Update(DT)
            oda.Dispose()
        End Sub

        Public Sub cmdDelete(ByVal TableName As String, ByVal Condition As String, ByVal CommandConnection As CommandConnection)
            Dim cmd As New OleDb.OleDbCommand("DELETE FROM " & TableName & " " & Condition, CommandConnection.Connection)
            cmd.Transaction = CommandConnection.Transaction
            cmd.ExecuteNonQuery()
        End Sub

        Public Sub cmdCommand(ByVal CommandText As String, ByVal CommandConnection As CommandConnection)
            Dim cmd As New OleDb.OleDbCommand(CommandText, CommandConnection.Connection)
            cmd.Transaction = CommandConnection.Transaction
            cmd.ExecuteNonQuery()
        End Sub
    End Module
End Namespace
