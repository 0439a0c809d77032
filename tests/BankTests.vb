Imports ElsaVan.Rules.Common

Public Class BankTests
    ''' <summary>
    ''' xUnit builds a new instance of the class for each Fact, so the server check and the
    ''' administrator login run again before every test.
    ''' </summary>
    Public Sub New()
        TestServer.Ensure()
        TestServer.LogInAdmin()
    End Sub

    <Fact>
    Public Sub BanksAreAddedModifiedListedAndDeleted()
        Dim dt As New Data.Common.Common_WelleVel_BankDataTable
        dt.AddCommon_WelleVel_BankRow("Banca Uno", "Via Roma 1", "Agenzia 3", "06 123", "info@uno.it", "www.uno.it", "000123", "01234", "05678", "X", "IT60X0542811101000000123456", 1500.5)
        Common_WelleVel_Bank.AddNew(dt)
        ' The stored row is found by its name in the full list, because AddNew's return value is
        ' not kept. First throws if the insert did not persist.
        Dim stored As Data.Common.Common_WelleVel_BankRow = Common_WelleVel_Bank.GetList().Cast(Of Data.Common.Common_WelleVel_BankRow).First(Function(r) r.NameComplete = "Banca Uno")
        ' The F suffix makes this a Single comparison. 1500.5 is exact in binary, so no tolerance
        ' is needed.
        Assert.Equal(1500.5F, stored.PreviousBalance)

        Dim one As Data.Common.Common_WelleVel_BankDataTable = Common_WelleVel_Bank.GetSingle(stored.Id)
        one(0).Agency = "Agenzia 4"
        Common_WelleVel_Bank.Modify(one)
        Assert.Equal("Agenzia 4", Common_WelleVel_Bank.GetSingle(stored.Id)(0).Agency)

        ' After the delete, GetSingle returns an empty table rather than throwing, and the zero
        ' row count checks that.
        Common_WelleVel_Bank.Delete(CInt(stored.Id))
        Assert.Equal(0, Common_WelleVel_Bank.GetSingle(stored.Id).Rows.Count)
    End Sub

    <Fact>
    Public Sub CityCodesAreListedByName()
        ' Roma is inserted before Milano, so the expected order shows that GetCodCity sorts by
        ' name rather than by insertion.
        TestServer.Sql("INSERT INTO CityCode VALUES ('H501','Roma','RM'), ('F205','Milano','MI')")
        Dim codes = Utility.GetCodCity()
        Assert.Equal({"Milano", "Roma"}, codes.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Name"))).ToArray())
    End Sub
End Class
