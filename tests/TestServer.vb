Imports Mono.Data.Sqlite

''' <summary>
''' One server folder for the whole run, made from server/ like make-server does, with the registry's
''' ServerPath pointing at it and Admin logged in through CheckLogin.
''' </summary>
Public Module TestServer
    Public ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "elsavan-tests-" & Guid.NewGuid.ToString("N"))
    Private Ready As Boolean = False

    Public Sub Ensure()
        If Ready Then Return
        Ready = True
        MakeServer(Folder)
        Dim before As Object = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\x-PLAN\WelleVel", "ServerPath", Nothing)
        Dim key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\x-PLAN\WelleVel")
        key.SetValue("ServerPath", Folder)
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub()
                                                            If before Is Nothing Then Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\x-PLAN", False) Else key.SetValue("ServerPath", before)
                                                            Try
                                                                IO.Directory.Delete(Folder, True)
                                                            Catch
                                                            End Try
                                                        End Sub
        LogInAdmin()
        Rules.Setup.Common.Library = New Rules.Library(IO.Path.Combine(Folder, "Modules"), "ILibrary")
    End Sub

    Public Sub MakeServer(ByVal dir As String)
        Dim template As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(TestServer).Assembly.Location), "server")
        For Each f As String In IO.Directory.GetFiles(template, "*", IO.SearchOption.AllDirectories)
            Dim target As String = IO.Path.Combine(dir, f.Substring(template.Length + 1))
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(target))
            If IO.Path.GetFileName(f) <> ".keep" AndAlso IO.Path.GetExtension(f) <> ".sql" Then IO.File.Copy(f, target)
        Next
        Using c As New SqliteConnection("Data Source=" & IO.Path.Combine(dir, "Common", "Setting.mdb"))
            c.Open()
            Using cmd As New SqliteCommand(IO.File.ReadAllText(IO.Path.Combine(template, "Common", "Setting.sql")), c)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' One statement run straight on the settings database, outside the rules.
    Public Sub Sql(ByVal text As String)
        Using c As New SqliteConnection("Data Source=" & IO.Path.Combine(Folder, "Common", "Setting.mdb"))
            c.Open()
            Call New SqliteCommand(text, c).ExecuteNonQuery()
        End Using
    End Sub

    Private m_AdminId As Integer = 0

    ' Found once, as the log-in finds it: GetListUsername leaves nobody logged in.
    Public Function AdminId() As Integer
        If m_AdminId = 0 Then m_AdminId = CInt(Rules.Security.Security_User.GetListUsername().Select("Username = 'Admin'")(0)("Id"))
        Return m_AdminId
    End Function

    ' A bank with only its name, added through the rules; gives its Id.
    Public Function NewBank(ByVal name As String) As Long
        Dim dt As New Data.Common.Common_WelleVel_BankDataTable
        dt.AddCommon_WelleVel_BankRow(name, "", "", "", "", "", "", "", "", "", "", 0)
        Rules.Common.Common_WelleVel_Bank.AddNew(dt)
        Return Rules.Common.Common_WelleVel_Bank.GetList().Cast(Of Data.Common.Common_WelleVel_BankRow).First(Function(r) r.NameComplete = name).Id
    End Function

    ' Write permission for Admin on one more entity, as the user administration gives it.
    Public Sub Grant(ByVal entityName As String)
        Dim p As New Data.Security.Security_UserPermitionDataTable
        p.AddSecurity_UserPermitionRow(AdminId(), entityName, "", Rules.Security.Common.PermitionType.Write, "")
        Rules.Security.Security_UserPermition.AddNew(p)
    End Sub

    Public Sub LogInAdmin()
        Rules.Security.Common.UserInfoCurrent = Rules.Security.Security_User.CheckLogin(AdminId(), "admin")
    End Sub
End Module
