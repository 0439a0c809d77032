Imports ElsaVan.Rules.Security

Public Class ProgramTests
    Public Sub New()
        TestServer.Ensure()
        TestServer.LogInAdmin()
    End Sub

    ''' <summary>
    ''' Logs in as admin first because Program.Main can change the current user. Returns the admin's
    ''' log action codes ordered by row Id, which is the order they were written.
    ''' </summary>
    Private Function LogActions() As Short()
        TestServer.LogInAdmin()
        Return Security_UserLog.GetList(" WHERE IdUser = " & TestServer.AdminId()).Cast(Of Data.Security.Security_UserLogRow).OrderBy(Function(r) r.Id).Select(Function(r) r.IdLogAction).ToArray()
    End Function

    <Fact>
    Public Sub StartLogsInWritesTheLogAndOpensTheBankList()
        ' Wrong password, unknown user and a missing argument return 1, 1 and 2, and none of them
        ' writes a log row.
        Dim before As Integer = LogActions().Length
        Assert.Equal(1, Program.Main({"Admin", "wrong"}))
        Assert.Equal(1, Program.Main({"Nobody", "admin"}))
        Assert.Equal(2, Program.Main({"Admin"}))
        Assert.Equal(before, LogActions().Length)

        Dim entryWritten As Boolean = False
        Dim d As New Driver
        ' While the bank list window is open, the last log code must already be 0, so the entry
        ' row is written before the window opens. Escape closes the window, Main returns 0, and an
        ' exit row with code 1 follows.
        d.Then(Of Forms.Options.Bank.frmWelleVel_Bank)(Sub(f)
                                                           entryWritten = (LogActions().Last() = 0)
                                                           Driver.PressKey(f, System.Windows.Forms.Keys.Escape)
                                                       End Sub)
        Assert.Equal(0, Program.Main({"Admin", "admin"}))
        d.Finish()
        Assert.True(entryWritten)
        Assert.Equal({CShort(0), CShort(1)}, LogActions().Skip(before).ToArray())
    End Sub
End Class
