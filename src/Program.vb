''' <summary>
''' The start: ElsaVan.exe user password, run from the server folder. Logs the user in, writes the
''' access log, loads the modules and opens the bank list.
''' </summary>
Public Module Program

    Public Function Main(ByVal args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("Uso: ElsaVan.exe <utente> <password>")
            Return 2
        End If

        Dim Users() As DataRow = Rules.Security.Security_User.GetListUsername().Select("Username = '" & Replace(args(0), "'", "''") & "'")
        If Users.Length = 0 Then
            Console.Error.WriteLine("Utente sconosciuto: " & args(0))
            Return 1
        End If
        Dim User As Rules.Security.UserInfo = Rules.Security.Security_User.CheckLogin(CInt(Users(0)("Id")), args(1))
        If IsNothing(User) Then
            Console.Error.WriteLine("Password errata.")
            Return 1
        End If
        Rules.Security.Common.UserInfoCurrent = User

        WriteLog(0)
        Rules.Setup.Common.Library = New Rules.Library(Rules.Setup.Common.WelleVel_DirectoryPath, "ILibrary")
        Application.EnableVisualStyles()
        Application.Run(New Forms.Options.Bank.frmWelleVel_Bank)
        WriteLog(1)
        Return 0
    End Function

    ''' <summary>0 entry, 1 exit.</summary>
    Private Sub WriteLog(ByVal IdLogAction As Short)
        Dim DT As New Data.Security.Security_UserLogDataTable
        DT.AddSecurity_UserLogRow(Rules.Security.Common.UserInfoCurrent.Id, Now, IdLogAction, IIf(IdLogAction = 0, "Entrata", "Uscita"))
        Rules.Security.Security_UserLog.AddNew(DT)
    End Sub
End Module
