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
        Dim key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\x-PLAN\WelleVel")
        key.SetValue("ServerPath", Folder)
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub()
                                                            Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\x-PLAN\WelleVel", False)
                                                            Try
                                                                IO.Directory.Delete(Folder, True)
                                                            Catch
                                                            End Try
                                                        End Sub
        LogInAdmin()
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

    Public Function AdminId() As Integer
        Dim users = Rules.Security.Security_User.GetListUsername()
        Return CInt(users.Select("Username = 'Admin'")(0)("Id"))
    End Function

    Public Sub LogInAdmin()
        Rules.Security.Common.UserInfoCurrent = Rules.Security.Security_User.CheckLogin(AdminId(), "admin")
    End Sub
End Module
