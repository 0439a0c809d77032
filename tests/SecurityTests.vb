Imports ElsaVan.Data.Security
Imports ElsaVan.Rules.Security.Common
Imports PermitionType = ElsaVan.Rules.Security.Common.PermitionType
Imports Security_User = ElsaVan.Rules.Security.Security_User
Imports Security_UserPermition = ElsaVan.Rules.Security.Security_UserPermition
Imports Security_UserLog = ElsaVan.Rules.Security.Security_UserLog

Public Class SecurityTests
    Public Sub New()
        TestServer.Ensure()
        TestServer.LogInAdmin()
    End Sub

    ''' <summary>
    ''' Builds a one-row user table with password "pw", which the tests below use to log in as the
    ''' new user.
    ''' </summary>
    Private Function NewUser(ByVal username As String) As Security_UserDataTable
        Dim dt As New Security_UserDataTable
        dt.AddSecurity_UserRow(username, "pw", "blu", "Colore?", username & " Rossi")
        Return dt
    End Function

    <Fact>
    Public Sub LogInChecksPasswordAndResponse()
        Dim id As Integer = TestServer.AdminId()
        ' Admin credentials, the security question and its answer come from the seeded test
        ' server. A wrong password or answer returns Nothing.
        Assert.Equal("Admin", Security_User.CheckLogin(id, "admin").Username)
        Assert.Null(Security_User.CheckLogin(id, "wrong"))
        Assert.Equal("Nome del programma?", Security_User.GetQuestion(id))
        Assert.NotNull(Security_User.CheckResponse(id, "ElsaVan"))
        Assert.Null(Security_User.CheckResponse(id, "other"))
    End Sub

    <Fact>
    Public Sub PermissionsFollowTheStoredType()
        ' The new user gets a single Read permission on the options entity. GetPermitionType lists
        ' the two permission types.
        Dim id As Long = Security_User.AddNew(NewUser("reader"))
        Dim p As New Security_UserPermitionDataTable
        p.AddSecurity_UserPermitionRow(id, Entity_Options, "", PermitionType.Read, "")
        Security_UserPermition.AddNew(p)
        Assert.Equal(2, GetPermitionType().Rows.Count)

        ' Logged in as that user, Read passes but Write does not. An entity without any row is
        ' refused, and listing users throws.
        UserInfoCurrent = Security_User.CheckLogin(CInt(id), "pw")
        Assert.True(CheckPermission(Entity_Options, PermitionType.Read))
        Assert.False(CheckPermission(Entity_Options, PermitionType.Write))
        Assert.False(CheckPermission(Entity_Security, PermitionType.Read))
        Assert.Throws(Of Exception)(Sub() Security_User.GetList())

        ' Logs in as admin again before deleting, since the restricted user cannot. With no
        ' current user, CheckPermission returns False instead of throwing.
        TestServer.LogInAdmin()
        Security_User.Delete(CInt(id))
        UserInfoCurrent = Nothing
        Assert.False(CheckPermission(Entity_Options, PermitionType.Read))
    End Sub

    <Fact>
    Public Sub UsersAreAddedModifiedAndDeleted()
        ' A round trip: add, change the name, read it back, find it in the list, delete it, and
        ' find no row.
        Dim id As Long = Security_User.AddNew(NewUser("mario"))
        Dim dt As Security_UserDataTable = Security_User.GetSingle(id)
        dt(0).Name = "Mario Bianchi"
        Security_User.Modify(dt)
        Assert.Equal("Mario Bianchi", Security_User.GetSingle(id)(0).Name)
        Assert.Contains(Security_User.GetList().Rows.Cast(Of Security_UserRow), Function(r) r.Username = "mario")

        Security_User.Delete(CInt(id))
        Assert.Equal(0, Security_User.GetSingle(id).Rows.Count)
    End Sub

    <Fact>
    Public Sub AdminAndDuplicateNamesAreRefused()
        ' A repeated username is refused with a fixed message. Lowercase "admin" is refused, and
        ' so is renaming a user to "ADMIN", so the admin name is refused in either case. The
        ' stored name stays unchanged after the failed Modify.
        Dim id As Long = Security_User.AddNew(NewUser("luigi"))
        Assert.Equal("Username già presente!!!", Assert.Throws(Of Exception)(Sub() Security_User.AddNew(NewUser("luigi"))).Message)
        Assert.Throws(Of Exception)(Sub() Security_User.AddNew(NewUser("admin")))

        Dim dt As Security_UserDataTable = Security_User.GetSingle(id)
        dt(0).Username = "ADMIN"
        Assert.Throws(Of Exception)(Sub() Security_User.Modify(dt))
        Assert.Equal("luigi", Security_User.GetSingle(id)(0).Username)

        ' The admin user itself cannot be deleted.
        Assert.Throws(Of Exception)(Sub() Security_User.Delete(TestServer.AdminId()))
        Security_User.Delete(CInt(id))
    End Sub

    <Fact>
    Public Sub UserPermissionsCarryTheirDescriptions()
        Dim id As Long = Security_User.AddNew(NewUser("anna"))
        Dim p As New Security_UserPermitionDataTable
        ' An entity name that is not an installed module is described as "Non presente". The Write
        ' type is shown as read/write.
        p.AddSecurity_UserPermitionRow(id, "Unknown_Module", "", PermitionType.Write, "")
        Dim idP As Long = Security_UserPermition.AddNew(p)

        Dim row As Security_UserPermitionRow = Security_UserPermition.GetListByIdUser(id)(0)
        Assert.Equal("Non presente", row.EntityDescription)
        Assert.Equal("Lettura/Scrittura", row.PermitionType)
        Assert.Equal(idP, Security_UserPermition.GetSingle(idP)(0).Id)

        Security_UserPermition.Delete(CInt(idP))
        Assert.Equal(0, Security_UserPermition.GetListByIdUser(id).Rows.Count)
        ' The admin's permission on the security entity cannot be deleted, which keeps the admin
        ' able to manage users.
        Dim adminSecurity As Security_UserPermitionRow = Security_UserPermition.GetListByIdUser(TestServer.AdminId()).Cast(Of Security_UserPermitionRow).First(Function(r) r.EntityName = Entity_Security)
        Assert.Throws(Of Exception)(Sub() Security_UserPermition.Delete(CInt(adminSecurity.Id)))
        Security_User.Delete(CInt(id))
    End Sub

    <Fact>
    Public Sub AccessLogIsListedByUserAndDateRange()
        ' Three log rows are written on three different days. A query whose end date has no time
        ' still returns the row logged late on that day, so the range covers the whole end day.
        ' Rows come newest first.
        Dim log As New Security_UserLogDataTable
        log.AddSecurity_UserLogRow(TestServer.AdminId(), New Date(2020, 3, 10, 9, 30, 0), 0, "Entrata")
        log.AddSecurity_UserLogRow(TestServer.AdminId(), New Date(2020, 3, 12, 18, 0, 0), 1, "Uscita")
        log.AddSecurity_UserLogRow(TestServer.AdminId(), New Date(2020, 3, 14, 8, 0, 0), 0, "Entrata")
        Security_UserLog.AddNew(log)

        Dim found As Security_UserLogDataTable = Security_UserLog.GetListByIdUser(TestServer.AdminId(), New Date(2020, 3, 10), New Date(2020, 3, 12))
        Assert.Equal(2, found.Rows.Count)
        Assert.Equal(New Date(2020, 3, 12, 18, 0, 0), found(0).LogDate)

        ' Deletes one of the rows found, then checks that it is gone by Id.
        Dim id As Long = found(1).Id
        Assert.Equal(1, Security_UserLog.GetSingle(id, Nothing).Rows.Count)
        Security_UserLog.Delete(CInt(id), Nothing)
        Assert.Equal(0, Security_UserLog.GetSingle(id, Nothing).Rows.Count)
        ' An empty filter lists every log row, including the ones written above.
        Assert.True(Security_UserLog.GetList(String.Empty).Rows.Count >= 2)
    End Sub
End Class
