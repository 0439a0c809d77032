Imports ElsaVan.Rules.Security

Public Class SecurityTests
    Public Sub New()
        TestServer.Ensure()
        TestServer.LogInAdmin()
    End Sub

    <Fact>
    Public Sub LogInChecksPasswordAndResponse()
        Dim id As Integer = TestServer.AdminId()
        Assert.Equal("Admin", Security_User.CheckLogin(id, "admin").Username)
        Assert.Null(Security_User.CheckLogin(id, "wrong"))
        Assert.Equal("Nome del programma?", Security_User.GetQuestion(id))
        Assert.NotNull(Security_User.CheckResponse(id, "ElsaVan"))
        Assert.Null(Security_User.CheckResponse(id, "other"))
    End Sub
End Class
