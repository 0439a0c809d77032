Imports System.Windows.Forms

''' <summary>
''' Each test gets a shown host form whose grid starts with an empty document table. The grid's add,
''' modify and delete events are recorded as text, so the tests check what the grid hands onward.
''' </summary>
Public Class DocumentFileGridTests
    Implements IDisposable

    Private ReadOnly Host As New Form
    Private ReadOnly Grid As New Controls.DocumentFileGrid
    Private ReadOnly Folder As String = IO.Path.Combine(TestServer.Folder, "Documenti")
    Private ReadOnly Events As New List(Of String)

    Public Sub New()
        TestServer.Ensure()
        TestServer.LogInAdmin()
        IO.Directory.CreateDirectory(Folder)
        Host.Controls.Add(Grid)
        Host.Show()
        Grid.DocumentFile = New Data.Common.Entity_DocumentFileDataTable
        ' The body length is part of the recorded text, so the number of bytes read from disk is
        ' checked too.
        AddHandler Grid.AddNewDocumentFile, Sub(body, name, ext, description) Events.Add("add " & name & " " & ext & " " & description & " " & body.Length)
        AddHandler Grid.ModifyDocumentFile, Sub(id, body, name, ext, description) Events.Add("modify " & name & " " & description & " " & body.Length)
        AddHandler Grid.DeleteDocumentFile, Sub(id) Events.Add("delete")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Host.Dispose()
    End Sub

    ''' <summary>
    ''' The Driver must already hold its steps when the toolbar item is clicked, because the dialogs
    ''' it opens block until the timer acts on them. Finish then waits for every step and rethrows a
    ''' failing one.
    ''' </summary>
    Private Sub Press(ByVal button As String, ByVal d As Driver)
        Driver.Part(Of ToolStripItem)(Grid, button).PerformClick()
        d.Finish()
    End Sub

    Private Function Row() As Data.Common.Entity_DocumentFileRow
        Return Grid.DocumentFile.Cast(Of Data.Common.Entity_DocumentFileRow).Single()
    End Function

    <Fact>
    Public Sub FilesAreAddedModifiedExportedOpenedAndDeleted()
        Dim contract As String = IO.Path.Combine(Folder, "contratto.txt")
        IO.File.WriteAllText(contract, "uno")
        ' The first Type step fills the file dialog with the path, and the second answers the
        ' description prompt.
        Press("btnNew", New Driver().Type(contract).Type("Contratto"))
        Assert.Equal({"contratto.txt", ".txt", "Contratto"}, {Row().FileName, Row().FileExtension, Row().FileDescription})
        Assert.Equal("uno", Text.Encoding.UTF8.GetString(Row().FileBody))
        ' The row's icon is stored as PNG bytes.
        Assert.Equal(Drawing.Imaging.ImageFormat.Png.Guid, Drawing.Image.FromStream(New IO.MemoryStream(Row().Icon)).RawFormat.Guid)

        ' The new document is open in another program, which lets others read it.
        Dim signed As String = IO.Path.Combine(Folder, "firmato.csv")
        IO.File.WriteAllText(signed, "due!")
        Using IO.File.Open(signed, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Read)
            ' The file is held open for reading with FileShare.Read, so Modify succeeds only if
            ' the grid opens it for reading alone.
            Press("btnModify", New Driver().Type(signed).Type("Firmato"))
        End Using
        Assert.Equal({"firmato.csv", ".csv", "Firmato"}, {Row().FileName, Row().FileExtension, Row().FileDescription})

        Dim exported As String = IO.Path.Combine(Folder, "esportato.csv")
        ' The save dialog gets the target path. The toolkit box that follows is answered No, and
        ' its text is the last entry in Seen.
        Dim d As Driver = New Driver().Type(exported).Answer(DialogResult.No)
        Press("btnExport", d)
        Assert.Equal("due!", IO.File.ReadAllText(exported))
        Assert.Contains("Esportazione effettuata con successo.", d.Seen.Last())

        ' Mono starts no viewer for a document (it has no file associations): the file is
        ' written to the temporary folder and the failure to start a viewer is shown.
        Dim temp As String = IO.Path.Combine(IO.Path.GetTempPath(), "firmato.csv")
        ' The temp copy is deleted first, so reading it afterwards proves that Open wrote it anew.
        IO.File.Delete(temp)
        Press("btnOpen", New Driver().Answer(DialogResult.OK))
        Assert.Equal("due!", IO.File.ReadAllText(temp))

        Press("btnDelete", New Driver())
        Assert.Equal(0, Grid.DocumentFile.Rows.Count)
        ' The body lengths 3 and 4 are the byte counts of "uno" and "due!" in UTF-8.
        Assert.Equal({"add contratto.txt .txt Contratto 3", "modify firmato.csv Firmato 4", "delete"}, Events.ToArray())

        d = New Driver().Answer(DialogResult.OK)
        ' With the table now empty, Modify shows a single message instead of a dialog.
        Press("btnModify", d)
        Assert.Contains("Nessuna riga selezionata", d.Seen.Single())
    End Sub

    <Fact>
    Public Sub ScanAddsOneRowPerPage()
        Dim pages As String = IO.Path.Combine(Folder, "scanner")
        IO.Directory.CreateDirectory(pages)
        ' Two 8×8 PNG pages are written to stand in as scanned pages.
        For Each name As String In {"1.png", "2.png"}
            Using b As New Drawing.Bitmap(8, 8)
                b.Save(IO.Path.Combine(pages, name), Drawing.Imaging.ImageFormat.Png)
            End Using
        Next
        Dim d As Driver = New Driver().Answer(DialogResult.OK)
        ' Without the environment variable, acquiring reports that no scanner is available, and
        ' the host must be enabled again afterwards.
        Press("btnTwainAcquire", d)
        Assert.Contains("Nessuno scanner disponibile.", d.Seen.Single())
        Assert.True(Host.Enabled)
        Environment.SetEnvironmentVariable("XPLAN_TWAIN_FOLDER", pages)
        Try
            Press("btnTwainSelect", New Driver())
            ' Each page asks for a name and then a description. ".png" is added to the typed name,
            ' as the expected "Pagina1.png" shows.
            Press("btnTwainAcquire", New Driver().Type("Pagina1").Type("Prima").Type("Pagina2").Type("Seconda"))
        Finally
            ' The variable is cleared even if a step fails, so no later test sees the scanner
            ' folder.
            Environment.SetEnvironmentVariable("XPLAN_TWAIN_FOLDER", Nothing)
        End Try
        Assert.Equal({"Pagina1.png Prima", "Pagina2.png Seconda"}, Grid.DocumentFile.Cast(Of Data.Common.Entity_DocumentFileRow).Select(Function(r) r.FileName & " " & r.FileDescription).ToArray())
        Assert.Equal(8, Drawing.Image.FromStream(New IO.MemoryStream(Grid.DocumentFile(0).FileBody)).Width)
        Assert.True(Host.Enabled)
        ' Acquiring two pages raised one add event per page.
        Assert.Equal(2, Events.Count)
    End Sub
End Class
