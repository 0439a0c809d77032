Namespace Rules.Security
    Public Module Common
        ''' <summary>
        ''' This must be assigned before HavePermission runs or any CommandConnection is created,
        ''' because both read its m_isLogged flag.
        ''' </summary>
        Public UserInfoCurrent As UserInfo

        Public Enum PermitionType
            [Read] = 0
            [Write] = 1
        End Enum

        ''' <summary>
        ''' Builds one row for each PermitionType value. Enum.GetValues returns the values in
        ''' ascending order, so Read (0) comes before Write (1).
        ''' </summary>
        Public Function GetPermitionType() As ElsaVan.Data.Security.PermitionTypeDataTable
            Dim dt As New ElsaVan.Data.Security.PermitionTypeDataTable
            Dim dr As ElsaVan.Data.Security.PermitionTypeRow
            For Each t As Common.PermitionType In System.Enum.GetValues(GetType(Common.PermitionType))
                dr = CType(dt.NewRow, ElsaVan.Data.Security.PermitionTypeRow)
                dr.Id = CShort(t)
                dr.Name = GetPermitionTypeString(t)
                dt.Rows.Add(dr)
            Next
            GetPermitionType = dt
        End Function

        Public Function GetPermitionTypeString(ByVal t As Common.PermitionType) As String
            Select Case t
                Case PermitionType.Read
                    GetPermitionTypeString = "Sola lettura"
                Case PermitionType.Write
                    GetPermitionTypeString = "Lettura/Scrittura"
                Case Else
                    GetPermitionTypeString = "Errore!!!"
            End Select
        End Function

        ''' <summary>
        ''' Turns the denial exception from HavePermission into False. Any other failure, such as a
        ''' database error, also yields False.
        ''' </summary>
        Public Function CheckPermission(ByVal EntityName As String, ByVal p As Common.PermitionType) As Boolean
            Try
                HavePermission(EntityName, p)
                CheckPermission = True
            Catch ex As Exception
                CheckPermission = False
            End Try
        End Function

        ''' <summary>
        ''' Access is granted only when the logged-in user exists in the database and has a
        ''' permission row for the entity; only the first such row is read. A stored Write (1)
        ''' satisfies both Read and Write requests. A stored Read (0) satisfies only Read, so
        ''' requesting Write with a stored 0 is denied. Whenever access is not granted, including
        ''' when no user is logged in, the method throws.
        ''' </summary>
        Public Sub HavePermission(ByVal EntityName As String, ByVal p As Common.PermitionType)
            Dim Errore As String = "Accesso negato."
            Dim accesso As Boolean = False

            If Common.UserInfoCurrent.m_isLogged Then
                Dim cc As New DataAccess.CommandConnection(Setting.SettingArchive.StringConnection)
                Dim dt As New ElsaVan.Data.Security.Security_UserDataTable
                Dim sql As String

                'Recupera l'utente corrente...
                sql = "SELECT * FROM " & dt.TableName
                sql &= " WHERE " & dt.IdColumn.Caption & " = " & Common.UserInfoCurrent.Id
                DataAccess.cmdSelect(dt, sql, cc)
                If dt.Rows.Count > 0 Then
                    'Esiste l'utente nel database...
                    'Acquisisci i permessi...
                    Dim dtP As New ElsaVan.Data.Security.Security_UserPermitionDataTable
                    ' Single quotes in EntityName are doubled so that the name stays inside its
                    ' SQL string literal.
                    sql = "SELECT * FROM " & dtP.TableName & " WHERE " & dtP.IdUserColumn.Caption & "=" & dt.Rows(0)(dt.IdColumn) & " AND " & dtP.EntityNameColumn.Caption & "='" & Replace(EntityName, "'", "''") & "'"
                    DataAccess.cmdSelect(dtP, sql, cc)
                    If dtP.Rows.Count > 0 Then
                        Select Case p
                            Case PermitionType.Read
                                If dtP.Rows(0)(dtP.IdPermitionTypeColumn) >= PermitionType.Read Then accesso = True
                            Case PermitionType.Write
                                If dtP.Rows(0)(dtP.IdPermitionTypeColumn) = PermitionType.Write Then accesso = True
                        End Select
                    End If

                End If
                ' The read-only transaction is committed so that the connection can be closed
                ' cleanly.
                cc.Transaction.Commit()
                cc.Connection.Close()
            End If
            If Not accesso Then
                'Accesso non consentito.
                Throw New Exception(Errore)
            End If
        End Sub
        ''' <summary>
        ''' These entity names are public fields, not constants, so other code can reassign them.
        ''' </summary>
        Public Entity_Options As String = "WelleVel_Options"
        Public Entity_Security As String = "WelleVel_Security"
        Public Entity_Trash As String = "WelleVel_Trash"
    End Module

    ''' <summary>
    ''' The fields are Friend, so only this assembly can set them, and the public properties only
    ''' read them. A new instance starts with m_isLogged set to False.
    ''' </summary>
    Public Class UserInfo
        Friend m_IdUser As Integer
        Friend m_username, m_password, m_name As String
        Friend m_isLogged As Boolean = False

        Public ReadOnly Property IsLogged() As Boolean
            Get
                Return m_isLogged
            End Get
        End Property

        Public ReadOnly Property Id() As Integer
            Get
                Return m_IdUser
            End Get
        End Property

        Public ReadOnly Property Username() As String
            Get
                Return m_username
            End Get
        End Property

        Public ReadOnly Property Password() As String
            Get
                Return m_password
            End Get
        End Property

        Public ReadOnly Property Name() As String
            Get
                Return m_name
            End Get
        End Property

    End Class
End Namespace
