Imports System.Windows.Forms
Imports ElsaVan.Rules
Imports ElsaVan.Rules.Common

Public Class PluginTests
    Implements IDisposable

    ''' <summary>
    ''' Folder under the test server root that receives a copy of the test assembly, so the library
    ''' scan finds the module types declared in this test project.
    ''' </summary>
    Private ReadOnly Folder As String = IO.Path.Combine(TestServer.Folder, "Moduli")

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts with a library loaded from
    ''' the copied assembly and with ModuleA's shared fields reset. Those fields are reached through
    ''' the type, not an instance, so values left by one test would otherwise change the call counts
    ''' and answers seen by the next.
    ''' </summary>
    Public Sub New()
        TestServer.Ensure()
        TestServer.LogInAdmin()
        IO.Directory.CreateDirectory(Folder)
        ' Overwrite is True because the copy from an earlier test is still in the folder, and
        ' File.Copy would throw otherwise.
        IO.File.Copy(GetType(ModuleA).Assembly.Location, IO.Path.Combine(Folder, "Moduli.dll"), True)
        Setup.Common.Library = New Library(Folder, "ILibrary")
        ModuleA.Calls.Clear()
        ModuleA.Relations = 0
        ModuleA.TrashAnswer.Clear()
        ModuleA.PaymentAbort = String.Empty
    End Sub

    ''' <summary>
    ''' Points the shared library back at the "Modules" folder, so later test classes do not keep
    ''' using the modules from the copied test assembly.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Setup.Common.Library = New Library(IO.Path.Combine(TestServer.Folder, "Modules"), "ILibrary")
    End Sub

    <Fact>
    Public Sub LibraryLoadsTheModulesOfAFolder()
        Dim loaded As List(Of ElsaVan.Common.LibraryInfo) = Setup.Common.Library.LoadedLibrarys
        ' The copied assembly holds two module types. Names are sorted before comparing because
        ' the load order is not asserted.
        Assert.Equal({"ModuleA", "ModuleB"}, loaded.Select(Function(l) l.Name).OrderBy(Function(n) n).ToArray())
        ' A loaded module reports the version of the assembly it was loaded from.
        Assert.Equal(GetType(ModuleA).Assembly.GetName.Version, loaded(0).Version)
        Assert.IsAssignableFrom(Of ElsaVan.Common.ILibrary)(loaded(0).CreateInstance())
        ' A folder that does not exist gives an empty list instead of an exception.
        Assert.Empty(New Library(IO.Path.Combine(Folder, "nessuna"), "ILibrary").LoadedLibrarys)

        ' A text file with a .dll name is not an assembly. Loading it must show exactly one
        ' message, which the driver answers with OK, and the list must still come back empty.
        Dim broken As String = IO.Path.Combine(TestServer.Folder, "Rotti")
        IO.Directory.CreateDirectory(broken)
        IO.File.WriteAllText(IO.Path.Combine(broken, "rotto.dll"), "non un assembly")
        Dim d As Driver = New Driver().Answer(DialogResult.OK)
        Assert.Empty(New Library(broken, "ILibrary").LoadedLibrarys)
        d.Finish()
        Assert.Single(d.Seen)

        ' The version passed in (1.2) shows up in the text returned by invoking the menu item, so
        ' the version reaches the module's click handler.
        Dim item As ElsaVan.Common.ListViewItem = New ModuleB().GetMenuItemList(New Version(1, 2))(0)
        Assert.Equal("ModuloB", item.EntityName())
        Assert.Equal("Modulo ModuloB", item.EntityDescription())
        Assert.Equal("ModuloB-N", item.LicenseGetNumber)
        Assert.False(item.LicenseCheck(False))
        Assert.Equal("ModuloB:menu-1.2", item.Invoke_Click().Text)
    End Sub

    <Fact>
    Public Sub TrashMergesAndReachesEveryModule()
        ' Two rows mean the trash list merges one row from each loaded module.
        Assert.Equal(2, Trash.GetList().Rows.Count)
        Trash.Undo("Fatture", 1, 42)
        Trash.Delete("Fatture", 1, 43)
        ' In the expected order, each operation reaches ModuloA before ModuloB. Undo passes the
        ' entity name and the last id on, while Delete also passes the middle argument.
        Assert.Equal({"ModuloA.TrashUndo Fatture 42", "ModuloB.TrashUndo Fatture 42", "ModuloA.EntityDelete Fatture 1 43", "ModuloB.EntityDelete Fatture 1 43"}, ModuleA.Calls.ToArray())
        Assert.Equal("Ripristinato", Trash.GetActionTypeString(Trash.ActionType.UnTrash))

        ' A new user with no permission rows is made current. Both reading the trash and undoing
        ' from it must then throw.
        Dim reader As New Data.Security.Security_UserDataTable
        reader.AddSecurity_UserRow("cestino", "pw", "", "", "")
        Dim id As Long = Rules.Security.Security_User.AddNew(reader)
        Rules.Security.Common.UserInfoCurrent = Rules.Security.Security_User.CheckLogin(CInt(id), "pw")
        Assert.Throws(Of Exception)(Sub() Trash.GetList())
        Assert.Throws(Of Exception)(Sub() Trash.Undo("Fatture", 1, 42))
    End Sub

    <Fact>
    Public Sub EntitiesFanOutToTheModules()
        ' Three operations reach two modules each, which gives the six recorded calls.
        Entity.EntityModify("Fatture", 2, 9)
        Entity.EntityDelete("Fatture", 2, 9)
        Entity.EntityChange("Fatture", 2, 9, 3, Entity.EntityChangeAction.Trash)
        Assert.Equal(6, ModuleA.Calls.Count)
        Assert.Contains("ModuloB.EntityChange 9 3 Trash", ModuleA.Calls)

        ModuleA.Calls.Clear()
        ' While TrashAnswer holds no entries, EntityTrash returns None.
        Assert.Equal(DialogResult.None, Entity.EntityTrash("Fatture", 2, 9))
        ModuleA.TrashAnswer("ModuloA") = DialogResult.OK
        ModuleA.TrashAnswer("ModuloB") = DialogResult.Cancel
        ' The two modules answer differently. The assertion accepts either answer, so which
        ' module's answer wins is left open. Across both EntityTrash runs, exactly three calls
        ' must be recorded.
        Dim answer As DialogResult = Entity.EntityTrash("Fatture", 2, 9)
        Assert.True(answer = DialogResult.OK OrElse answer = DialogResult.Cancel)
        Assert.Equal(3, ModuleA.Calls.Count)

        Dim filter As New Entity.SearchFilter With {.Name = "Rossi"}
        ' Each module contributes one row whose NameComplete carries the filter name. The names
        ' are sorted because the merge order is not asserted.
        Assert.Equal({"ModuloA Rossi", "ModuloB Rossi"}, Entity.EntityGetList(filter, "Clienti", "1").Rows.Cast(Of DataRow).Select(Function(r) CStr(r("NameComplete"))).OrderBy(Function(n) n).ToArray())
    End Sub

    <Fact>
    Public Sub AccountingDeadlinesDocumentsAndHistoryMergeTheModules()
        ' Each count of 2 in this test comes from one row per module.
        Assert.Equal(2, Contability.ContabilityPeopleEntityNameGetList(Contability.Flow.IN).Rows.Count)
        Assert.Equal(2, Contability.ContabilityDocumentEntityNameGetList(Contability.Flow.OUT, "Clienti").Rows.Count)
        Assert.Equal({"Rossi", "Rossi"}, Contability.ContabilityDocumentGetList(New Contability.SearchFilter With {.People = "Rossi"}).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("PeopleEntityName"))).ToArray())
        Assert.Equal(2, Contability.ContabilityFirstNoteDocumentGetList(New Contability.SearchFilter).Rows.Count)
        Assert.Equal("Entrata", Contability.GetFlowString(Contability.Flow.IN))

        ' With no module aborting, the payment returns OK. Once PaymentAbort names ModuloA, that
        ' module aborts and the whole payment returns Abort.
        Assert.Equal(DialogResult.OK, Contability.ContabilityPayment(5, Contability.Flow.IN, "Fatture", "", 1, "", "", 10.5))
        ModuleA.PaymentAbort = "ModuloA"
        Assert.Equal(DialogResult.Abort, Contability.ContabilityPayment(5, Contability.Flow.IN, "Fatture", "", 1, "", "", 10.5))
        Contability.ContabilityTotalPayment(5, "Fatture", 1, 20)
        ' The suffix count of 2 shows that both modules received the total-payment call with the
        ' same id and amount.
        Assert.Equal(2, ModuleA.Calls.Where(Function(c) c.EndsWith("ContabilityTotalPayment 5 20")).Count())

        Assert.Equal(2, Deadline.GetList().Rows.Count)
        Assert.Equal(2, Document.DocumentPeopleEntityNameGetList().Rows.Count)
        ' The history for one user merges one row from each module.
        Assert.Equal({"mario", "mario"}, Rules.Security.Security_UserAction.GetHistory("mario", Today, Today).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("HistoryUser"))).ToArray())
    End Sub

    <Fact>
    Public Sub DependenciesAndAssistant()
        ' A list that names only loaded modules passes. Adding one unknown name fails and shows a
        ' single message that names only the missing module.
        Assert.True(Dependance.Check({"ModuloA", "ModuloB"}))
        Dim d As Driver = New Driver().Answer(DialogResult.OK)
        Assert.False(Dependance.Check({"ModuloA", "Magazzino"}))
        d.Finish()
        Assert.Contains("Magazzino", d.Seen.Single())
        Assert.DoesNotContain("ModuloA", d.Seen.Single())

        ' Notifying before any assistant is set must not throw. After SetAssistant, the next
        ' notification becomes the first item of that assistant.
        Assistant.Add_Notify("senza assistente")
        Dim a As New xPlanToolkit.Windows.Form.Assistant.Assistant
        Assistant.SetAssistant(a)
        Assistant.Add_Notify("Backup eseguito")
        Assert.Equal("Backup eseguito", a.Notifications.Items(0))
    End Sub
    <Fact>
    Public Sub DeletingAUsedBankAsksThroughTheRelationshipWindow()
        ' Setting Relations to 1 makes each module report one relation, so Check returns two rows.
        ModuleA.Relations = 1
        Assert.Equal(2, RelationShip.Check("ElsaVan", -1, 1).Rows.Count)
        Dim id As Long = TestServer.NewBank("Banca Usata")

        ' A visible host form is shown so the test can check it is enabled again once the modal
        ' relationship window has closed.
        Dim rows As Integer = 0
        Dim host As New Form
        host.Show()
        Dim d As New Driver
        ' The handler records the grid's row count, then closes with Escape. That cancels the
        ' delete, so the bank must still be present afterwards.
        d.Then(Of Forms.frmRelationShip)(Sub(f)
                                             rows = Driver.Part(Of DataGridView)(f, "DGW").RowCount
                                             Driver.PressKey(f, Keys.Escape)
                                         End Sub)
        Common_WelleVel_Bank.Delete(CInt(id))
        d.Finish()
        Assert.True(host.Enabled)
        host.Close()
        Assert.Equal(2, rows)
        Assert.Equal(1, Common_WelleVel_Bank.GetSingle(id).Rows.Count)

        ' Pressing the force-delete button lets the same delete go through, and the bank row is
        ' gone.
        d = New Driver().Then(Of Forms.frmRelationShip)(Sub(f) Driver.Part(Of System.Windows.Forms.Button)(f, "btnForceDelete").PerformClick())
        Common_WelleVel_Bank.Delete(CInt(id))
        d.Finish()
        Assert.Equal(0, Common_WelleVel_Bank.GetSingle(id).Rows.Count)
    End Sub

    <Fact>
    Public Sub RelationshipWindowModifiesDeletesAndReloads()
        ModuleA.Relations = 1
        Dim result As DialogResult = DialogResult.None
        Dim d As New Driver
        d.Then(Of Forms.frmRelationShip)(Sub(f)
                                             ' The window title carries the relation count, which
                                             ' is 2 here, one per module.
                                             Assert.Equal("Eccezzioni su eliminazione (2)", f.Text)
                                             ' Modify and Delete each reach both modules. The
                                             ' delete asks a question that the queued Yes answer
                                             ' confirms.
                                             Driver.Part(Of ToolStripItem)(f, "btnModify").PerformClick()
                                             Driver.Part(Of ToolStripItem)(f, "btnDelete").PerformClick()
                                         End Sub)
        d.Answer(DialogResult.Yes)
        ' The second handler clears Relations before pressing Reload. With no relations left, the
        ' window closes and Show returns Ignore.
        d.Then(Of Forms.frmRelationShip)(Sub(f)
                                             ModuleA.Relations = 0
                                             Driver.Part(Of System.Windows.Forms.Button)(f, "btnReload").PerformClick()
                                         End Sub)
        result = RelationShip.Show("Banche", "Banche", "-1", "", 8, "Banca", Nothing, RelationShip.Check("Banche", -1, 8))
        d.Finish()
        Assert.Equal(DialogResult.Ignore, result)
        Assert.Equal({"ModuloA.EntityModify ModuloA 3 101", "ModuloB.EntityModify ModuloA 3 101", "ModuloA.EntityDelete ModuloA 3 101", "ModuloB.EntityDelete ModuloA 3 101"}, ModuleA.Calls.ToArray())
        ' With an empty relation table and no queued handler, Show must still return Ignore.
        Assert.Equal(DialogResult.Ignore, RelationShip.Show("Banche", "Banche", "-1", "", 8, "Banca", Nothing, New Data.Common.RelationShipDataTable))
    End Sub
End Class
