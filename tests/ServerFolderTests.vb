Imports System.Windows.Forms
Imports ElsaVan.Rules
Imports ElsaVan.Rules.Setup

Public Class ServerFolderTests
    Public Sub New()
        TestServer.Ensure()
        TestServer.LogInAdmin()
    End Sub

    <Fact>
    Public Sub ArchivesAreCreatedLoadedAndDeleted()
        ' After the archive folder is removed and no archive is current, CheckArchive returns
        ' False and creates the folder again, still empty.
        IO.Directory.Delete(Archives.ArchivePath, True)
        Setting.SettingArchive.ArchiveCurrent = String.Empty
        Assert.False(Archives.CheckArchive())
        Assert.True(IO.Directory.Exists(Archives.ArchivePath))
        Assert.Empty(Archives.GetList())

        ' A file placed in the "Empty" template folder is copied into each new archive. An empty
        ' archive name throws.
        IO.File.WriteAllText(IO.Path.Combine(TestServer.Folder, "Empty", "Magazzino.mdb"), "vuoto")
        Assert.Throws(Of Exception)(Sub() Archives.Create(String.Empty))
        Archives.Create("Ditta1")
        Archives.Create("Ditta2")
        Assert.True(IO.File.Exists(IO.Path.Combine(Archives.ArchivePath, "Ditta1", "Magazzino.mdb")))
        Assert.Equal({"Ditta1", "Ditta2"}, Archives.GetList().Select(Function(d) d.Name).OrderBy(Function(n) n).ToArray())

        ' Load makes the archive current. The current archive cannot be deleted, but another one
        ' can.
        Archives.Load("Ditta1")
        Assert.Equal("Ditta1", Setting.SettingArchive.ArchiveCurrent)
        Assert.True(Archives.CheckArchive())
        Assert.Throws(Of Exception)(Sub() Archives.Delete("Ditta1"))
        Archives.Delete("Ditta2")
        Assert.Equal({"Ditta1"}, Archives.GetList().Select(Function(d) d.Name).ToArray())
    End Sub

    <Fact>
    Public Sub BackupsCopyTheCurrentArchiveAtTheirFrequency()
        ' The five frequency names come back in the same order as the frequency values.
        Assert.Equal({"Nessuna", "All'avvio", "Una volta al giorno", "Una volta alla settimana", "Una volta al mese"}, BackUp.GetFrequencyType().Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Name"))).ToArray())
        ' The archive holds a file in a subfolder, so the backup has to copy nested folders.
        Dim archive As String = IO.Path.Combine(Archives.ArchivePath, "Backuppata")
        IO.Directory.CreateDirectory(IO.Path.Combine(archive, "Dati"))
        IO.File.WriteAllText(IO.Path.Combine(archive, "Dati", "Conti.mdb"), "conti")
        Setting.SettingArchive.ArchiveCurrent = "Backuppata"

        ' An empty target path falls back to the server's BackUp folder plus the current archive
        ' name.
        Dim target As IO.DirectoryInfo = BackUp.CreateBackupPath(String.Empty)
        Assert.Equal(IO.Path.Combine(TestServer.Folder, "BackUp", "Backuppata"), target.FullName)
        Dim elsewhere As String = IO.Path.Combine(TestServer.Folder, "Altrove")

        ' None makes no copy, though the archive's folder under the target is still created.
        ' GetDirectories would throw if it did not exist.
        BackUp.Check(elsewhere, BackUp.FrequencyType.None)
        Assert.Empty(IO.Directory.GetDirectories(IO.Path.Combine(elsewhere, "Backuppata")))
        ' Day makes one dated copy with the same file content. The pause of over a second
        ' separates it from the checks that follow. Day, Week and Month then add nothing, while
        ' OnStart always adds one, for two in total.
        BackUp.Check(elsewhere, BackUp.FrequencyType.Day)
        Dim made As String() = IO.Directory.GetDirectories(IO.Path.Combine(elsewhere, "Backuppata"))
        Assert.Single(made)
        Assert.Equal("conti", IO.File.ReadAllText(IO.Path.Combine(made(0), "Dati", "Conti.mdb")))
        Threading.Thread.Sleep(1100)
        BackUp.Check(elsewhere, BackUp.FrequencyType.Day)
        BackUp.Check(elsewhere, BackUp.FrequencyType.Week)
        BackUp.Check(elsewhere, BackUp.FrequencyType.Month)
        Assert.Single(IO.Directory.GetDirectories(IO.Path.Combine(elsewhere, "Backuppata")))
        BackUp.Check(elsewhere, BackUp.FrequencyType.OnStart)
        Assert.Equal(2, IO.Directory.GetDirectories(IO.Path.Combine(elsewhere, "Backuppata")).Length)

        ' A backup folder that cannot be made is told, not skipped in silence.
        Dim aFile As String = IO.Path.Combine(TestServer.Folder, "setup.xml")
        Dim d As Driver = New Driver().Answer(DialogResult.OK)
        ' A backup path below a file cannot be created. The failure shows exactly one message.
        BackUp.Check(IO.Path.Combine(aFile, "BackUp"), BackUp.FrequencyType.Day)
        d.Finish()
        Assert.Single(d.Seen)
    End Sub

    <Fact>
    Public Sub FirmDetailsAreKeptInSetupXml()
        ' With the key but no ServerPath value, the current folder is the server folder.
        Dim key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\x-PLAN\WelleVel")
        ' With the key present but no ServerPath value, setupXml is a bare file name. Finally
        ' restores the value so later tests still find the server folder.
        key.DeleteValue("ServerPath")
        Try
            Assert.Equal("setup.xml", ElsaVan.Rules.Setup.Common.setupXml)
        Finally
            key.SetValue("ServerPath", TestServer.Folder)
        End Try

        ' Every firm field is set and saved into setup.xml. The office city written as an element
        ' shows the address is stored in parts.
        Dim item As New Firm.Item
        item.Load()
        item.Name = "Rossi Srl"
        item.Address = New xPlanToolkit.Windows.Form.AddressBox.Item("Via Roma", "1", "00100", "Roma", "Italia", "RM")
        item.Office = New xPlanToolkit.Windows.Form.AddressBox.Item("Via Po", "2", "10100", "Torino", "Italia", "TO")
        item.Phone = "06 1"
        item.Fax = "06 2"
        item.PIVA = "01234567890"
        item.FiscalCode = "RSSMRA80A01H501U"
        item.Email = "info@rossi.it"
        item.Web = "www.rossi.it"
        item.RI = "RI 1"
        item.CCIAA = "RM 1"
        item.LogoFileName = "logo.png"
        item.Save()
        Assert.Contains("<City>Torino</City>", IO.File.ReadAllText(IO.Path.Combine(TestServer.Folder, "setup.xml")))

        ' A fresh item loads the saved values. The shared Firm properties read the same file, and
        ' LogoPath joins the server's Logo folder with the stored file name.
        Dim again As New Firm.Item
        again.Load()
        Assert.Equal("Rossi Srl", again.Name)
        Assert.Equal("Torino", again.Office.City)
        Assert.Equal("RM 1", Firm.CCIAA)
        Assert.Equal(IO.Path.Combine(TestServer.Folder, "Logo", "logo.png"), Firm.LogoPath)
        ' The logo file does not exist yet, so GetDT returns no rows and shows one message naming
        ' the file.
        Dim d As Driver = New Driver().Answer(DialogResult.OK)
        Assert.Equal(0, Firm.GetDT().Rows.Count)
        d.Finish()
        Assert.Contains("logo.png", d.Seen.Single())

        ' A 4x4 bitmap is copied in as the logo. The row's address is then formatted as street,
        ' number - postal code, city, (province), country, and the logo loads with width 4.
        Dim source As String = IO.Path.Combine(TestServer.Folder, "logo.png")
        Using b As New Drawing.Bitmap(4, 4)
            b.Save(source, Drawing.Imaging.ImageFormat.Png)
        End Using
        Firm.LogoCopy(New IO.FileInfo(source))
        Dim row As Data.Common.Setup_FirmRow = Firm.GetDT()(0)
        Assert.Equal("Via Roma, 1 - 00100 Roma (RM) Italia", row.Address)
        Assert.Equal("Rossi Srl", row.Name)
        Assert.Equal(4, Firm.Logo.Width)
        Assert.NotEmpty(row.Logo)

        ' A user with no permissions cannot change Phone. The refusal throws "Accesso negato." and
        ' leaves the stored value as it was.
        Rules.Security.Common.UserInfoCurrent = New Rules.Security.UserInfo
        Assert.Equal("Accesso negato.", Assert.Throws(Of Exception)(Sub() Firm.Phone = "00").Message)
        Assert.Equal("06 1", Firm.Phone)
    End Sub

    <Fact>
    Public Sub ReportPreviewOpensTheDialogOnTheReportFile()
        ' A one-row table is the only data source. The preview and the normal display each open a
        ' report dialog, in that order.
        Dim table As New DataTable("Banche")
        table.Rows.Add()
        Dim sources As New List(Of xPlanToolkit.Windows.Form.Report.DataSourceObject) From {New xPlanToolkit.Windows.Form.Report.DataSourceObject("Banche", table)}
        Dim parameters As New List(Of Microsoft.Reporting.WinForms.ReportParameter) From {New Microsoft.Reporting.WinForms.ReportParameter("Anno", "2026")}

        Report.Preview("Opzioni", "Banche", "Elenco.rdlc", sources, "Banche", Nothing, parameters)
        Report.Normal("Opzioni", String.Empty, "Riepilogo.rdlc", sources)
        Dim shown = Application.OpenForms.OfType(Of xPlanToolkit.Windows.Form.Report.Dialog)().ToList()
        Assert.Equal(2, shown.Count)
        ' The report path is Reports, then the group, then the subfolder, then the file. With an
        ' empty subfolder, that level is skipped.
        Assert.Equal(IO.Path.Combine(TestServer.Folder, "Reports", "Opzioni", "Banche", "Elenco.rdlc"), shown(0).ReportPath)
        Assert.Equal("Anteprima di stampa: Banche", shown(0).Text)
        Assert.Equal(xPlanToolkit.Windows.Form.Report.Dialog.DisplayMode.Preview, shown(0).Mode)
        Assert.Contains("Parametro Anno = 2026", shown(0).Content.Text)
        Assert.Contains("Dati Banche: 1 righe", shown(0).Content.Text)
        Assert.Equal(IO.Path.Combine(TestServer.Folder, "Reports", "Opzioni", "Riepilogo.rdlc"), shown(1).ReportPath)
        Assert.Equal(xPlanToolkit.Windows.Form.Report.Dialog.DisplayMode.Normal, shown(1).Mode)
        shown.ForEach(Sub(f) f.Close())
    End Sub

    <Fact>
    Public Sub InstalledModulesComeFromTheRegistry()
        ' A single module key with a description and a license is created. Security_Entity lists
        ' exactly that module, and its name is compared without regard to case.
        Dim root As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\x-PLAN\WelleVel\Library")
        Dim m As Microsoft.Win32.RegistryKey = root.CreateSubKey("Contabilita")
        m.SetValue("Description", "Contabilità")
        m.SetValue("License", "DEMO")
        Try
            Dim row As Data.Security.Security_EntityRow = Rules.Security.Security_Entity.GetList().Cast(Of Data.Security.Security_EntityRow).Single()
            Assert.Equal("Contabilita", row.Name, ignoreCase:=True)
            Assert.Equal("DEMO", row.License)
            Assert.Equal("Contabilità", Rules.Security.Security_Entity.GetDescription("Contabilita"))
            ' A module with no registry key is described as "Non presente".
            Assert.Equal("Non presente", Rules.Security.Security_Entity.GetDescription("Magazzino"))

            ' DirectoryPath round-trips through the registry. ServerPath still points at the test
            ' folder.
            Setup.Common.WelleVel_DirectoryPath = "/opt/moduli"
            Assert.Equal("/opt/moduli", Setup.Common.WelleVel_DirectoryPath)
            Assert.Equal(TestServer.Folder, Setting.SettingArchive.ServerPath)
        Finally
            ' Finally removes the Library key and the DirectoryPath value. Passing False keeps
            ' DeleteValue from throwing when the value is absent.
            Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\x-PLAN\WelleVel\Library")
            Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\x-PLAN\WelleVel", True).DeleteValue("DirectoryPath", False)
        End Try
    End Sub
End Class
