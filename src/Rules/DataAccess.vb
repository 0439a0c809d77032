Imports Mono.Data.Sqlite

Namespace Rules
    Public Module DataAccess
        ''' <summary>
        ''' Pairs an open connection with its transaction so that every cmd routine runs inside it.
        ''' The caller must commit and close it afterwards, as HavePermission does.
        ''' </summary>
        Public Class CommandConnection
            Public Connection As SqliteConnection
            Public Transaction As SqliteTransaction

            ' SQLite stands in for Jet: connections of this process share one cache and read
            ' uncommitted rows, so an open transaction does not lock out the others, as with Jet.
            <Runtime.InteropServices.DllImport("sqlite3")> _
            Private Shared Function sqlite3_enable_shared_cache(ByVal enable As Integer) As Integer
            End Function
            ''' <summary>
            ''' This shared initializer runs once, when the class is first used, so shared cache is
            ''' enabled before any connection is opened.
            ''' </summary>
            Private Shared SharedCache As Integer = sqlite3_enable_shared_cache(1)

            ''' <summary>
            ''' UserInfoCurrent must already be set. A connection is opened only for a logged-in
            ''' user; otherwise the constructor throws.
            ''' </summary>
            Public Sub New(ByVal StringConnection As String)
                If ElsaVan.Rules.Security.Common.UserInfoCurrent.m_isLogged Then
                    Connection = New SqliteConnection
                    Connection.ConnectionString = StringConnection
                    If Connection.State = ConnectionState.Closed Then Connection.Open()
                    Call New SqliteCommand("PRAGMA read_uncommitted=1", Connection).ExecuteNonQuery()
                    ' The True argument starts a deferred transaction, so locks are taken only
                    ' when statements actually touch the database.
                    Transaction = Connection.BeginTransaction(True)
                Else
                    Throw New Exception("Impossibile creare un connessione.")
                End If
            End Sub

        End Class

        ''' <summary>
        ''' Fills the caller's DT inside the transaction and returns that same instance. CommandText
        ''' is executed exactly as given.
        ''' </summary>
        Public Function cmdSelect(ByVal DT As DataTable, ByVal CommandText As String, ByVal CommandConnection As CommandConnection) As DataTable
            Dim oda As New SqliteDataAdapter(CommandText, CommandConnection.Connection)
            oda.SelectCommand.Transaction = CommandConnection.Transaction
            oda.Fill(DT)
            oda.Dispose()
            cmdSelect = DT
        End Function


        ''' <summary>
        ''' The INSERT command is derived from SELECT * on DT.TableName, so that name must match a
        ''' database table. Only rows whose state is Added are written. last_insert_rowid gives the
        ''' rowid of the last insert on this connection, so if three rows are added, it returns the
        ''' third row's id. When ReturnIdentify is False, the result stays 0.
        ''' </summary>
        Public Function cmdInsert(ByVal DT As DataTable, ByVal CommandConnection As CommandConnection, Optional ByVal ReturnIdentify As Boolean = True) As Long
            Dim oda As New SqliteDataAdapter("SELECT * FROM [" + DT.TableName + "]", CommandConnection.Connection)
            oda.SelectCommand.Transaction = CommandConnection.Transaction
            oda.InsertCommand = New SqliteCommandBuilder(oda).GetInsertCommand
            oda.Update(DT)
            If ReturnIdentify Then
                Dim cmd As New SqliteCommand("SELECT last_insert_rowid()", CommandConnection.Connection, CommandConnection.Transaction)
                cmdInsert = CLng(cmd.ExecuteScalar)
            End If
            oda.Dispose()
        End Function


        ''' <summary>
        ''' The generated UPDATE touches only rows marked Modified. The command builder needs the
        ''' table's primary key among the selected columns to produce it.
        ''' </summary>
        Public Sub cmdModify(ByVal DT As DataTable, ByVal CommandConnection As CommandConnection)
            Dim oda As New SqliteDataAdapter("SELECT * FROM [" & DT.TableName & "]", CommandConnection.Connection)
            oda.SelectCommand.Transaction = CommandConnection.Transaction
            oda.UpdateCommand = New SqliteCommandBuilder(oda).GetUpdateCommand
            oda.Update(DT)
            oda.Dispose()
        End Sub

        ''' <summary>
        ''' Condition is appended as-is, so it must include WHERE itself. An empty condition deletes
        ''' every row in the table.
        ''' </summary>
        Public Sub cmdDelete(ByVal TableName As String, ByVal Condition As String, ByVal CommandConnection As CommandConnection)
            Dim cmd As New SqliteCommand("DELETE FROM " & TableName & " " & Condition, CommandConnection.Connection)
            cmd.Transaction = CommandConnection.Transaction
            cmd.ExecuteNonQuery()
        End Sub

        ''' <summary>
        ''' Runs any non-query statement inside the connection's transaction.
        ''' </summary>
        Public Sub cmdCommand(ByVal CommandText As String, ByVal CommandConnection As CommandConnection)
            Dim cmd As New SqliteCommand(CommandText, CommandConnection.Connection)
            cmd.Transaction = CommandConnection.Transaction
            cmd.ExecuteNonQuery()
        End Sub
    End Module
End Namespace
