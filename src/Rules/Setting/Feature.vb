' Manages feature definitions, each a description plus a value type from xPlanToolkit's Value
' enumeration. The public overloads pass Nothing as the connection to Friend versions, which then
' open, commit and close their own connection; other Rules code can pass one shared connection
' instead. The Type column is display text that GetFeature_TypeString rebuilds from IdType
' whenever a row is written or read. Changing a feature's type or deleting a feature ends in
' UpDateFeatureLibrary. With a feature id, that method resets the feature's stored default values
' to suit the new type. It then always tells each loaded library to refresh its features.
Namespace Rules.Setting
Partial Public Module Feature

    ''' <summary>
    ''' Maps each value type to its display label. Any value not listed falls to "Errore!!!".
    ''' </summary>
    Public Function GetFeature_TypeString(ByVal e As xPlanToolkit.Drawing.Format.Common.Value) As String
        Select Case e
            Case xPlanToolkit.Drawing.Format.Common.Value.Bool
                Return "Si/No"
            Case xPlanToolkit.Drawing.Format.Common.Value.DateTime
                Return "Data"
            Case xPlanToolkit.Drawing.Format.Common.Value.Integer
                Return "Intero"
            Case xPlanToolkit.Drawing.Format.Common.Value.Number
                Return "Numero"
            Case xPlanToolkit.Drawing.Format.Common.Value.List
                Return "Lista"
            Case xPlanToolkit.Drawing.Format.Common.Value.Text
                Return "Testo"
            Case Else
                Return "Errore!!!"
        End Select
    End Function

    Public Function AddNew(ByVal Description As String, ByVal IdType As xPlanToolkit.Drawing.Format.Common.Value) As Int64
        Return AddNew(Description, IdType, Nothing)
    End Function

    Public Sub Modify(ByVal Description As String, ByVal IdType As xPlanToolkit.Drawing.Format.Common.Value, ByVal Id As Int64)
        Modify(Description, IdType, Id, Nothing)
    End Sub

    Public Sub Delete(ByVal Id As Integer)
        Delete(Id, Nothing)
    End Sub

    Public Function GetList() As Data.Setting.FeatureDataTable
        ' An empty condition selects every feature, ordered by description.
        Return GetList(String.Empty, Nothing)
    End Function

    Public Function GetSingle(ByVal Id As Int64) As Data.Setting.FeatureDataTable
        Return GetSingle(Id, Nothing)
    End Function


    Friend Function AddNew(ByVal Description As String, ByVal IdType As xPlanToolkit.Drawing.Format.Common.Value, ByVal CommandConnection As CommandConnection) As Int64
        ' Adding, modifying and deleting require write permission on the options entity. GetList
        ' and GetSingle perform no check.
        Rules.Security.Common.HavePermission(Rules.Security.Common.Entity_Options, Rules.Security.Common.PermitionType.Write)

        Dim OpenedConnection As Boolean = False

        Try
            If IsNothing(CommandConnection) Then
                OpenedConnection = True
                CommandConnection = New CommandConnection(SettingArchive.StringConnection)
            End If

            Dim DT As New Data.Setting.FeatureDataTable
            Dim Row As Data.Setting.FeatureRow = DT.NewRow
            With Row
                .Description = Description
                .IdType = IdType
                ' Type is stored alongside IdType, so the two always agree at insert time.
                .Type = GetFeature_TypeString(IdType)
            End With
            DT.Rows.Add(Row)

            AddNew = DataAccess.cmdInsert(DT, CommandConnection)

            If OpenedConnection Then CommandConnection.Transaction.Commit()
        Catch ex As Exception
            If OpenedConnection Then CommandConnection.Transaction.Rollback()

            Throw ex
        Finally
            If OpenedConnection Then CommandConnection.Connection.Close()
        End Try
    End Function

    Friend Sub Modify(ByVal Description As String, ByVal IdType As xPlanToolkit.Drawing.Format.Common.Value, ByVal Id As Int64, ByVal CommandConnection As DataAccess.CommandConnection)
        Rules.Security.Common.HavePermission(Rules.Security.Common.Entity_Options, Security.Common.PermitionType.Write)

        Dim OpenedConnection As Boolean = False

        Try
            If IsNothing(CommandConnection) Then
                OpenedConnection = True
                CommandConnection = New CommandConnection(SettingArchive.StringConnection)
            End If

            Dim DT As Data.Setting.FeatureDataTable = GetSingle(Id, CommandConnection)
            ' DT.Rows(0) requires that the Id exists; if it does not, the exception triggers the
            ' rollback below. Stored defaults are reset only when the type actually changes.
            ' Editing only the description leaves them as they are.
            If DT.Rows(0)(DT.IdTypeColumn) <> IdType Then UpDateFeatureLibrary(Id, IdType)
            With DT.Rows(0)
                .Item(DT.DescriptionColumn) = Description
                .Item(DT.IdTypeColumn) = IdType
                ' Type is recomputed so it stays in step with the new IdType.
                .Item(DT.TypeColumn) = GetFeature_TypeString(IdType)
            End With

            DataAccess.cmdModify(DT, CommandConnection)

            If OpenedConnection Then CommandConnection.Transaction.Commit()
        Catch ex As Exception

            If OpenedConnection Then CommandConnection.Transaction.Rollback()

            Throw ex
        Finally
            If OpenedConnection Then CommandConnection.Connection.Close()
        End Try
    End Sub

    Friend Sub Delete(ByVal Id As Integer, ByVal CommandConnection As CommandConnection)
        Rules.Security.Common.HavePermission(Rules.Security.Common.Entity_Options, Rules.Security.Common.PermitionType.Write)

        Dim OpenedConnection As Boolean = False

        Try
            If IsNothing(CommandConnection) Then
                OpenedConnection = True
                CommandConnection = New CommandConnection(SettingArchive.StringConnection)
            End If

            Dim DT As New Data.Setting.FeatureDataTable
            DataAccess.cmdDelete(DT.TableName, " WHERE " & DT.IdColumn.Caption & " = " & Id, CommandConnection)

            ' Called with no arguments, Id is 0, so no default values are reset. Only the
            ' libraries are told to refresh.
            UpDateFeatureLibrary()

            If OpenedConnection Then CommandConnection.Transaction.Commit()
        Catch ex As Exception
            If OpenedConnection Then CommandConnection.Transaction.Rollback()

            Throw ex
        Finally
            If OpenedConnection Then CommandConnection.Connection.Close()
        End Try
    End Sub

    Friend Function GetList(ByVal Condition As String, ByVal CommandConnection As CommandConnection) As Data.Setting.FeatureDataTable
        Dim OpenedConnection As Boolean = False

        Try
            If IsNothing(CommandConnection) Then
                OpenedConnection = True
                CommandConnection = New CommandConnection(SettingArchive.StringConnection)
            End If

            Dim DT As New Data.Setting.FeatureDataTable
            Dim SQLString As String = "SELECT * FROM " & DT.TableName
            ' Condition is inserted verbatim before ORDER BY, so it must be empty or a valid
            ' clause starting with WHERE.
            SQLString &= " " & Condition
            SQLString &= " ORDER BY " & DT.DescriptionColumn.Caption

            GetList = DataAccess.cmdSelect(DT, SQLString, CommandConnection)
            For Each Row As Data.Setting.FeatureRow In GetList.Rows
                ' The stored Type text is overwritten with the label for the row's IdType, so
                ' readers always see the current mapping.
                Row.Type = GetFeature_TypeString(Row.IdType)
            Next

            If OpenedConnection Then CommandConnection.Transaction.Commit()
        Catch ex As Exception
            If OpenedConnection Then CommandConnection.Transaction.Rollback()

            Throw ex
        Finally
            If OpenedConnection Then CommandConnection.Connection.Close()
        End Try
    End Function

    Friend Function GetSingle(ByVal Id As Int64, ByVal CommandConnection As CommandConnection) As Data.Setting.FeatureDataTable
        Dim OpenedConnection As Boolean = False

        Try
            If IsNothing(CommandConnection) Then
                OpenedConnection = True
                CommandConnection = New CommandConnection(SettingArchive.StringConnection)
            End If

            Dim DT As New Data.Setting.FeatureDataTable
            ' An unknown Id yields an empty table. Modify depends on this table having a row.
            GetSingle = GetList(" WHERE " & DT.IdColumn.Caption & " = " & Id, CommandConnection)

            If OpenedConnection Then CommandConnection.Transaction.Commit()
        Catch ex As Exception
            If OpenedConnection Then CommandConnection.Transaction.Rollback()

            Throw ex
        Finally
            If OpenedConnection Then CommandConnection.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' An Id greater than 0 triggers the reset of that feature's default rows. Both parameters
    ''' default to 0, which skips the reset.
    ''' </summary>
    Friend Sub UpDateFeatureLibrary(Optional ByVal Id As Int64 = 0, Optional ByVal IdType As xPlanToolkit.Drawing.Format.Common.Value = 0)
        If Id > 0 Then
            Dim DT As Data.Common.Feature_Entity_DefaultDataTable = Rules.Common.Feature_Entity_Default.GetList(Id, Nothing)
            Dim Value As String = String.Empty
            Dim DTDefault As Data.Setting.Feature_List_ValueDataTable

            ' Each new type gets a neutral starting value. A type that matches no case, including
            ' the default 0 when no case covers it, leaves Value empty.
            Select Case IdType
                Case xPlanToolkit.Drawing.Format.Common.Value.Bool
                    Value = "False"
                Case xPlanToolkit.Drawing.Format.Common.Value.DateTime
                    ' This stores today's date as text in the current culture's short date format,
                    ' without the time.
                    Value = Today.ToShortDateString
                Case xPlanToolkit.Drawing.Format.Common.Value.Integer, xPlanToolkit.Drawing.Format.Common.Value.Number
                    Value = "0"
                Case xPlanToolkit.Drawing.Format.Common.Value.Text
                    Value = String.Empty
                Case xPlanToolkit.Drawing.Format.Common.Value.List
                    DTDefault = Rules.Setting.Feature_List_Value.GetListFromFeature(Id)

                    ' A list feature defaults to the Id of its first list value. If the feature
                    ' has no list values yet, the default is "-1".
                    If DTDefault.Rows.Count > 0 Then
                        Value = DTDefault.Rows(0)(DTDefault.IdColumn)
                    Else
                        Value = "-1"
                    End If
            End Select

            For Each Row As Data.Common.Feature_Entity_DefaultRow In DT.Rows
                ' Every entity default row of this feature receives the same Value, overwriting
                ' any value entered earlier.
                Row.FeatureValue = Value
            Next

            Rules.Common.Feature_Entity_Default.Modify(DT, Nothing)
        End If

        ' This refresh runs on every call, whether or not defaults were reset. Each loaded library
        ' gets a fresh instance.
        For Each Library As ElsaVan.Common.LibraryInfo In Setup.Common.Library.LoadedLibrarys
            Dim CurrentLibrary As ElsaVan.Common.ILibrary = Library.CreateInstance()

            CurrentLibrary.UpDateFeature()
        Next
    End Sub

End Module

End Namespace
