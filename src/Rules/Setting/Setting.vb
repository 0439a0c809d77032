' Keeps application settings as name/value rows in a Setting.mdb database. That file sits in a
' Common folder under a server path read from a machine-wide registry value. GetSetting reads one
' row by name. SetSetting opens its own connection and rewrites that row in one transaction.
' CharacterCasing reads and writes through the two of them. StringConnection builds the connection
' string that the other Rules modules here pass to CommandConnection.
Namespace Rules.Setting
Public Module Common

#Region "Property"
	Public EntityName As String = "ElsaVan"
	Public EntityDescription As String = "Gestione banche"

    Private Function GetSetting(ByVal Name As String, Optional ByVal CommandConnection As CommandConnection = Nothing) As Data.Setting.SettingsDataTable
        ' Even this read demands write permission on the options entity. Callers without that
        ' permission get an exception, and the CharacterCasing getter turns that exception into 0.
        Rules.Security.Common.HavePermission(Rules.Security.Common.Entity_Options, Rules.Security.Common.PermitionType.Write)

        Dim OpenedConnection As Boolean = False

        Try
            If IsNothing(CommandConnection) Then
                OpenedConnection = True
                CommandConnection = New CommandConnection(SettingArchive.StringConnection)
            End If

            Dim DT As New Data.Setting.SettingsDataTable
            ' Single quotes in Name are doubled so the name stays one SQL string literal. For
            ' example, it's becomes 'it''s'.
            GetSetting = DataAccess.cmdSelect(DT, "SELECT * FROM " & DT.TableName & " WHERE " & DT.SettingsNameColumn.Caption & "='" & Replace(Name, "'", "''") & "'", CommandConnection)

            If OpenedConnection Then CommandConnection.Transaction.Commit()
        Catch ex As Exception
            If OpenedConnection Then CommandConnection.Transaction.Rollback()

            Throw ex
        Finally
            If OpenedConnection Then CommandConnection.Connection.Close()
        End Try
    End Function

    Private Sub SetSetting(ByVal Name As String, ByVal Value As String)
        Dim CC As New CommandConnection(SettingArchive.StringConnection)

        Try
            ' The read runs on CC, so it joins the same transaction that the following update
            ' commits.
            Dim DT As Data.Setting.SettingsDataTable = GetSetting(Name, CC)
            ' The row must already exist: Rows(0) throws when the name is missing, because this
            ' method only updates and never inserts.
            DT.Rows(0)(DT.SettingsNameColumn.Caption) = Name
            DT.Rows(0)(DT.SettingsValueColumn.Caption) = Value

            DataAccess.cmdModify(DT, CC)
            CC.Transaction.Commit()
        Catch ex As Exception
            CC.Transaction.Rollback()

            Throw ex
        Finally
            CC.Connection.Close()
        End Try
    End Sub

    Public Property CharacterCasing() As Integer
		Get
			Dim CC As CommandConnection = Nothing
			Try
				Dim DT As New Data.Setting.SettingsDataTable
                CC = New CommandConnection(SettingArchive.StringConnection)

				' The stored text is converted to Integer. A missing row, a non-numeric value or a
				' refused permission all end in the Catch, which returns 0.
				CharacterCasing = GetSetting("CharacterCasing", CC).Rows(0)(DT.SettingsValueColumn.Caption)
			Catch ex As Exception
				CharacterCasing = 0
			Finally
				If Not IsNothing(CC) Then CC.Connection.Close()
			End Try
		End Get
		Set(ByVal Value As Integer)
			' The Integer is converted to its string form for storage.
			SetSetting("CharacterCasing", Value)
		End Set
	End Property

#End Region

End Module


Public Module SettingArchive
    Public ArchiveCurrent As String
    Private SettingPassword As String = "YOUR_SETTING_PASSWORD"
    Private SettingArchiveName As String = "Setting"

    Public SettingCommonFolder As String = "Common"
    Public ArchiveEmptyFolder As String = "Empty"


    Public Property ServerPath() As String
        Get
            ServerPath = String.Empty

            ' When the key or its value is missing ServerPath is empty, and the database path below
            ' becomes the relative Common\Setting.mdb.
            Dim Key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\x-PLAN\WelleVel")
            ' GetValue with a default returns an empty string when the value is absent. The key is
            ' closed in the same statement.
            If Not IsNothing(Key) Then ServerPath = Key.GetValue("ServerPath", String.Empty) : Key.Close()
        End Get
        Set(ByVal Value As String)
            ' The key is opened writable. If the key does not exist, nothing is written and no
            ' error is raised.
            Dim Key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\x-PLAN\WelleVel", True)
            If Not IsNothing(Key) Then Key.SetValue("ServerPath", Value) : Key.Close()
        End Set
    End Property

    Friend ReadOnly Property StringConnection() As String
        Get
            ' A ServerPath of D:\Srv gives "Data Source=D:\Srv\Common\Setting.mdb". The path is
            ' rebuilt from the registry on every read.
            Return "Data Source=" & IO.Path.Combine(IO.Path.Combine(Rules.Setting.SettingArchive.ServerPath, SettingCommonFolder), SettingArchiveName) & ".mdb"
        End Get
    End Property

End Module
End Namespace
