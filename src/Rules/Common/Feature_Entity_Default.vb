' Stores and reads the default feature values attached to an entity name. AddNew replaces an
' entity's whole set by deleting every stored row for the name and inserting the given table. Both
' steps run on one connection, so they share a transaction when the method opens it. Both GetList
' overloads query the table and pass the result to Field_Fill, which fills the description, type
' and value-text columns from the Feature settings. Each writing method checks write permission
' and owns the transaction only when it opens the connection itself.
Namespace Rules.Common
Public Module Feature_Entity_Default
#Region "Update DB"

#Region "AddNew"
    Public Sub AddNew(ByVal EntityName As String, _
                      ByVal DT_Feature_Entity_Default As Data.Common.Feature_Entity_DefaultDataTable, _
                      Optional ByVal CommandConnection As DataAccess.CommandConnection = Nothing)
        ' Permission is checked against the given entity name rather than a fixed option.
        Security.HavePermission(EntityName, Security.PermitionType.Write)
        Dim OpenedConnection As Boolean = False
        'INICIO TRANSACCION
        Try
            'CHK Command
            If IsNothing(CommandConnection) Then
                OpenedConnection = True
                CommandConnection = New DataAccess.CommandConnection(Setting.SettingArchive.StringConnection)
            End If
            ' Delete runs first on the same CommandConnection, so an insert failure also undoes
            ' the delete when this method opened the connection.
            Delete(EntityName, CommandConnection)
            ' AcceptChanges drops rows marked Deleted and turns Added and Modified rows into
            ' Unchanged. The loop then marks every remaining row Added, so cmdInsert writes all of
            ' them after the delete; a table with one Added, one Modified and one Deleted row
            ' inserts two rows.
            DT_Feature_Entity_Default.AcceptChanges()
            For Each dr As Data.Common.Feature_Entity_DefaultRow In DT_Feature_Entity_Default.Rows
                If dr.RowState = DataRowState.Unchanged Then
                    dr.SetAdded()
                End If
            Next
            DataAccess.cmdInsert(DT_Feature_Entity_Default, CommandConnection, False)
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

#Region "Modify"
    ''' <summary>
    ''' Update esistente
    ''' </summary>
    ''' <param name="DT">DataTable con gli oggetti da aggiornare</param>
    Friend Sub Modify(ByVal DT As Data.Common.Feature_Entity_DefaultDataTable, _
                      Optional ByVal CommandConnection As DataAccess.CommandConnection = Nothing)
        ' Unlike AddNew and Delete, the write check here uses Entity_Options, and DT's row states
        ' go straight to cmdModify without rereading the stored rows.
        Security.HavePermission(Rules.Security.Entity_Options, Security.PermitionType.Write)
        Dim OpenedConnection As Boolean = False
        'INICIO TRANSACCION
        Try
            'CHK Command
            If IsNothing(CommandConnection) Then
                OpenedConnection = True
                CommandConnection = New DataAccess.CommandConnection(Setting.SettingArchive.StringConnection)
            End If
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
    Friend Sub Delete(ByVal EntityName As String, _
                      Optional ByVal CommandConnection As DataAccess.CommandConnection = Nothing)
        Security.HavePermission(EntityName, Security.PermitionType.Write)
        Dim OpenedConnection As Boolean = False
        'INIZIO TRANSACTION 
        Try
            'CHK Command
            If IsNothing(CommandConnection) Then
                OpenedConnection = True
                CommandConnection = New DataAccess.CommandConnection(Setting.SettingArchive.StringConnection)
            End If
            '-- DELETE
            Dim DT As New Data.Common.Feature_Entity_DefaultDataTable
            ' Removes every row for the entity name; single quotes are doubled, so a name like
            ' Shop's becomes 'Shop''s' inside the SQL string.
            DataAccess.cmdDelete(DT.TableName, _
                                 " WHERE " & DT.EntityNameColumn.Caption & " ='" & Replace(EntityName, "'", "''") & "'", _
                                 CommandConnection)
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

#End Region

#Region "Select DB"
    ''' <summary>
    ''' Selects all default rows for one entity name, quoting it the same way as Delete, then fills
    ''' the display columns; an unknown name returns an empty table.
    ''' </summary>
    Public Function GetList(ByVal EntityName As String, _
                            Optional ByVal CommandConnection As DataAccess.CommandConnection = Nothing) As Data.Common.Feature_Entity_DefaultDataTable
        Dim OpenedConnection As Boolean = False
        'INICIO TRANSACCION
        Dim DT As Data.Common.Feature_Entity_DefaultDataTable
        Dim Q As String
        Dim DT_Feature_Entity_Default As Data.Common.Feature_Entity_DefaultDataTable
        Try
            'CHK Command
            If IsNothing(CommandConnection) Then
                OpenedConnection = True
                CommandConnection = New DataAccess.CommandConnection(Setting.SettingArchive.StringConnection)
            End If
            DT_Feature_Entity_Default = New Data.Common.Feature_Entity_DefaultDataTable
            Q = "SELECT * FROM " & DT_Feature_Entity_Default.TableName & " WHERE " & DT_Feature_Entity_Default.EntityNameColumn.Caption & " ='" & Replace(EntityName, "'", "''") & "'"
            DT = DataAccess.cmdSelect(DT_Feature_Entity_Default, Q, CommandConnection)
            Field_Fill(DT)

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
    ''' Filters on the IdFeature column, not on a row key and not on an entity name, so it returns
    ''' the defaults of every entity that uses that feature.
    ''' </summary>
    Public Function GetList(ByVal Id As Long, _
                            Optional ByVal CommandConnection As DataAccess.CommandConnection = Nothing) As Data.Common.Feature_Entity_DefaultDataTable
        Dim OpenedConnection As Boolean = False
        'INICIO TRANSACCION
        Dim DT As Data.Common.Feature_Entity_DefaultDataTable
        Dim Q As String
        Dim DT_Feature_Entity_Default As Data.Common.Feature_Entity_DefaultDataTable
        Try
            'CHK Command
            If IsNothing(CommandConnection) Then
                OpenedConnection = True
                CommandConnection = New DataAccess.CommandConnection(Setting.SettingArchive.StringConnection)
            End If
            DT_Feature_Entity_Default = New Data.Common.Feature_Entity_DefaultDataTable
            Q = "SELECT * FROM " & DT_Feature_Entity_Default.TableName & " WHERE " & DT_Feature_Entity_Default.IdFeatureColumn.Caption & " =" & Id
            DT = DataAccess.cmdSelect(DT_Feature_Entity_Default, Q, CommandConnection)
            Field_Fill(DT)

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

#Region "Field_Fill"
    ''' <summary>
    ''' Runs one Feature.GetSingle lookup per row, without the caller's CommandConnection, and
    ''' writes the results into the same rows; column names come from the captions of a new empty
    ''' table.
    ''' </summary>
    Public Sub Field_Fill(ByRef DT As Data.Common.Feature_Entity_DefaultDataTable)
        Dim DT_Feature As Data.Setting.FeatureDataTable
        Dim DT_Feature_Entity_Default As New Data.Common.Feature_Entity_DefaultDataTable
        Dim FeatureCaption As String = DT_Feature_Entity_Default.IdFeatureColumn.Caption
        Dim FeatureDescriptionCaption As String = DT_Feature_Entity_Default.FeatureDescriptionColumn.Caption
        Dim FeatureValueDescriptionCaption As String = DT_Feature_Entity_Default.FeatureValueDescriptionColumn.Caption
        Dim FeatureValueCaption As String = DT_Feature_Entity_Default.FeatureValueColumn.Caption
        Dim TypeValueCaption As String = DT_Feature_Entity_Default.IdTypeColumn.Caption
        Dim DT_Feature_List_Value As Data.Setting.Feature_List_ValueDataTable
        For Each dr As DataRow In DT.Rows
            DT_Feature = Rules.Setting.Feature.GetSingle(CType(dr.Item(FeatureCaption), Long))
            ' A feature that no longer exists shows "-" as its description, the raw value as its
            ' text and type 0.
            If DT_Feature.Rows.Count = 0 Then
                dr.Item(FeatureDescriptionCaption) = "-"
                dr.Item(FeatureValueDescriptionCaption) = dr.Item(FeatureValueCaption)
                dr.Item(TypeValueCaption) = 0
            Else
                dr.Item(FeatureDescriptionCaption) = DT_Feature.Rows(0).Item(DT_Feature.DescriptionColumn)
                dr.Item(TypeValueCaption) = DT_Feature.Rows(0).Item(DT_Feature.IdTypeColumn)
                ' The feature's type decides how the stored value is shown: booleans as Si or No,
                ' list items as their list text, and anything else unchanged.
                Select Case DT_Feature.Rows(0).Item(DT_Feature.IdTypeColumn)
                    Case xPlanToolkit.Drawing.Format.Common.Value.Boolean
                        Try
                            ' The value is converted to Boolean implicitly; a value that cannot
                            ' convert, such as DBNull, throws and is shown as "No".
                            If dr.Item(FeatureValueCaption) Then dr.Item(FeatureValueDescriptionCaption) = "Si" Else dr.Item(FeatureValueDescriptionCaption) = "No"
                        Catch ex As Exception
                            dr.Item(FeatureValueDescriptionCaption) = "No"
                        End Try
                    Case xPlanToolkit.Drawing.Format.Common.Value.List
                        Try
                            ' The stored value is treated as a list-value Id; if it cannot be read
                            ' as Long or the lookup fails, an empty table is used instead.
                            DT_Feature_List_Value = Rules.Setting.Feature_List_Value.GetSingle(CType(dr.Item(FeatureValueCaption), Long))
                        Catch ex As Exception
                            DT_Feature_List_Value = New Data.Setting.Feature_List_ValueDataTable
                        End Try
                        If DT_Feature_List_Value.Rows.Count = 0 Then
                            ' Values whose list entry is missing show "Fuori lista" instead of
                            ' failing.
                            dr.Item(FeatureValueDescriptionCaption) = "Fuori lista"
                        Else
                            dr.Item(FeatureValueDescriptionCaption) = DT_Feature_List_Value.Rows(0).Item(DT_Feature_List_Value.ListValueColumn)
                        End If
                    Case Else
                        dr.Item(FeatureValueDescriptionCaption) = dr.Item(FeatureValueCaption)
                End Select
            End If
        Next
    End Sub
#End Region

End Module
End Namespace
