' A user control that lists document files from a bound table in a grid and lets the user add,
' replace, delete, open and export them, or add pages scanned from a TWAIN source. Each edit
' changes the in-memory table first and then raises an event carrying the file data, so the
' hosting code decides what to store. Assigning DocumentFile rebinds the grid through Grid_Fill. A
' scan starts with the acquire button, which disables the parent form and installs the control as
' an application message filter. PreFilterMessage then hands messages to the Twain wrapper until
' it reports a close, a cancel or a transfer, and EndingScan undoes that setup.
Imports ElsaVan.Data

Namespace Controls
Public Class DocumentFileGrid
    Implements IMessageFilter
    ''' <summary>
    ''' Created in the constructor and bound to this control's window handle; every scan message is
    ''' passed through it.
    ''' </summary>
    Dim m_TW As xPlanToolkit.Windows.Twain.Twain
    ''' <summary>
    ''' True only while the control is registered as a message filter, so the filter is never added
    ''' twice and EndingScan does nothing when no scan is running.
    ''' </summary>
    Dim m_MsgFilter As Boolean = False

    ''' <summary>
    ''' Starts as an empty table, so the buttons work before any caller assigns DocumentFile.
    ''' </summary>
    Private m_DocumentFile As New ElsaVan.Data.Common.Entity_DocumentFileDataTable

    Public Property DocumentFile() As ElsaVan.Data.Common.Entity_DocumentFileDataTable
        Get
            Return m_DocumentFile
        End Get
        Set(ByVal value As ElsaVan.Data.Common.Entity_DocumentFileDataTable)
            ' Swaps the table and rebinds at once; the getter returns this same instance, so
            ' callers see the row edits the buttons make.
            m_DocumentFile = value
            Grid_Fill()
        End Set
    End Property

    Sub New()

        'Impone la chiamata a InitializeComponent
        InitializeComponent()

        'Inizializzazione TWAIN
        m_TW = New xPlanToolkit.Windows.Twain.Twain
        ' Reading Me.Handle here forces the control's window to be created inside the constructor.
        m_TW.Init(Me.Handle)
    End Sub

    ''' <summary>
    ''' Fills the rows' icon data through the rules layer, binds the grid to the table and selects
    ''' the first row. The grid stays disabled during the bind. The Finally restores the cursor and
    ''' re-enables the grid even if filling fails, and errors are shown to the user, not raised.
    ''' </summary>
    Protected Sub Grid_Fill()
        Try
            Me.Cursor = Cursors.WaitCursor
            Rules.Common.Common_Entity_DocumentFile.FillImage(m_DocumentFile, Me.Handle)
            DGW.Enabled = False
            '---------------------
            DGW.DataSource = m_DocumentFile
            '---------------------
            If DGW.RowCount > 0 Then
                ' Without a selected row, Modify, Delete, Open and Export stop at the "no row
                ' selected" message.
                DGW.Rows(0).Selected = True
            End If
        Catch ex As System.Exception
            Call xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        Finally
            Me.Cursor = Cursors.Default
            DGW.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Raised after the row has been added to the table; Body is the whole file content, and the
    ''' local row keeps Id 0.
    ''' </summary>
    Event AddNewDocumentFile(ByVal Body As Byte(), ByVal FileName As String, ByVal FileExtension As String, ByVal FileDescription As String)

    Private Sub btnNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNew.Click
        Try
            With OFD
                .FileName = "*.*"
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    Dim mDescrizione As String = InputBox("Descrizione...", "Inserire una descrizione per il documento.")
                    ' InputBox returns an empty string on cancel or on blank input, so either ends
                    ' the add with no row and no event.
                    If mDescrizione.Length > 0 Then
                        Dim FInfo As New System.IO.FileInfo(.FileName)
                        Dim Datamem() As Byte = xPlanToolkit.IO.Stream.FileinfoToByte(FInfo)

                        Dim row As Data.Common.Entity_DocumentFileRow

                        ' NewRow gives a detached row with the table's schema; it joins the table
                        ' only at Rows.Add.
                        row = m_DocumentFile.NewRow

                        '................
                        row.Id = 0
                        row.FileBody = Datamem
                        row.FileName = FInfo.Name
                        row.FileExtension = FInfo.Extension
                        row.FileDescription = mDescrizione
                        '................

                        m_DocumentFile.Rows.Add(row)
                        ' Rebinding refreshes the icons and moves the selection back to the first
                        ' row, not to the new one.
                        Grid_Fill()

                        RaiseEvent AddNewDocumentFile(Datamem, row.FileName, row.FileExtension, row.FileDescription)
                    End If
                End If
            End With
        Catch ex As System.Exception
            Call xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Raised with the row's Id and the replacement file data after the selected row has been
    ''' updated in place.
    ''' </summary>
    Event ModifyDocumentFile(ByVal Id As Long, ByVal Body As Byte(), ByVal FileName As String, ByVal FileExtension As String, ByVal FileDescription As String)

    Private Sub btnModify_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnModify.Click
        Try
            If DGW.SelectedRows.Count = 0 Then
                xPlanToolkit.Windows.Form.MessageBox.Dialog.Show("Nessuna riga selezionata", "Si sono verificati i seguenti errori:", Windows.Forms.MessageBoxButtons.OK, xPlanToolkit.Windows.Form.MessageBox.Dialog.Icon.Stop)
                Exit Sub
            End If
            ' Cell 0 is read as the row key and converted to Long by late binding.
            Dim Id As Long = DGW.SelectedRows(0).Cells(0).Value
            ' The filter text is the Id column's Caption, then "=", then the Id; for Id 12 it is
            ' the caption followed by "=12". An empty result sends control to the else branch's
            ' error message.
            Dim currentrow() As ElsaVan.Data.Common.Entity_DocumentFileRow = m_DocumentFile.Select(m_DocumentFile.IdDocumentFileColumn.Caption & "=" & Id)
            If currentrow.Length > 0 Then
                With OFD
                    .FileName = "*.*"
                    If .ShowDialog = Windows.Forms.DialogResult.OK Then
                        Dim mDescrizione As String = InputBox("Descrizione...", "Inserire una descrizione per il documento.")
                        If mDescrizione.Length > 0 Then
                            Dim FInfo As New System.IO.FileInfo(.FileName)
                            Dim buffer() As Byte
                            ' The buffer is sized from the stream length; a file longer than the
                            ' Integer range fails at CInt and ends in the Catch.
                            Using fs As New System.IO.FileStream(FInfo.FullName, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                                ReDim buffer(CInt(fs.Length) - 1)
                                fs.Read(buffer, 0, fs.Length)
                            End Using
                            ' Cells 2 and 3 are FileName and FileDescription; the new body and
                            ' extension go into the row as well.
                            DGW.SelectedRows(0).Cells(2).Value = FInfo.Name
                            DGW.SelectedRows(0).Cells(3).Value = mDescrizione
                            currentrow(0).FileBody = buffer
                            currentrow(0).FileExtension = FInfo.Extension
                            ' No Grid_Fill follows, so the row keeps its current icon and the
                            ' selection does not move.
                            RaiseEvent ModifyDocumentFile(Id, buffer, FInfo.Name, FInfo.Extension, mDescrizione)
                        End If
                    End If
                End With
            Else
                xPlanToolkit.Windows.Form.MessageBox.Dialog.Show("Non è presente la riga selezionata.", "Si sono verificati i seguenti errori:", Windows.Forms.MessageBoxButtons.OK, xPlanToolkit.Windows.Form.MessageBox.Dialog.Icon.Stop)
            End If
        Catch ex As System.Exception
            Call xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Raised with the Id after the row has been removed from the table.
    ''' </summary>
    Event DeleteDocumentFile(ByVal Id As Long)

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If DGW.SelectedRows.Count = 0 Then
                xPlanToolkit.Windows.Form.MessageBox.Dialog.Show("Nessuna riga selezionata", "Si sono verificati i seguenti errori:", Windows.Forms.MessageBoxButtons.OK, xPlanToolkit.Windows.Form.MessageBox.Dialog.Icon.Stop)
                Exit Sub
            End If
            Dim Id As Long = DGW.SelectedRows(0).Cells(0).Value

            Dim currentrow() As ElsaVan.Data.Common.Entity_DocumentFileRow = m_DocumentFile.Select(m_DocumentFile.IdDocumentFileColumn.Caption & "=" & Id)
            If currentrow.Length > 0 Then
                ' Delete followed by AcceptChanges removes the row outright, so the table keeps no
                ' deleted-row state; the host learns of the deletion only through
                ' DeleteDocumentFile.
                currentrow(0).Delete()
                m_DocumentFile.AcceptChanges()
                Grid_Fill()

                RaiseEvent DeleteDocumentFile(Id)
            Else
                xPlanToolkit.Windows.Form.MessageBox.Dialog.Show("Non è presente la riga selezionata.", "Si sono verificati i seguenti errori:", Windows.Forms.MessageBoxButtons.OK, xPlanToolkit.Windows.Form.MessageBox.Dialog.Icon.Stop)
            End If
        Catch ex As System.Exception
            Call xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        End Try
    End Sub

    Private Sub btnOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        Try
            If DGW.SelectedRows.Count = 0 Then
                xPlanToolkit.Windows.Form.MessageBox.Dialog.Show("Nessuna riga selezionata", "Si sono verificati i seguenti errori:", Windows.Forms.MessageBoxButtons.OK, xPlanToolkit.Windows.Form.MessageBox.Dialog.Icon.Stop)
                Exit Sub
            End If
            Dim Id As Long = DGW.SelectedRows(0).Cells(0).Value

            Dim currentrow() As ElsaVan.Data.Common.Entity_DocumentFileRow = m_DocumentFile.Select(m_DocumentFile.IdDocumentFileColumn.Caption & "=" & Id)
            If currentrow.Length > 0 Then

                ' The stored body is written to the temp folder under its stored file name;
                ' FileMode.Create overwrites an earlier file of that name.
                Dim mFilename As String = System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.Temp, currentrow(0)(m_DocumentFile.FileNameColumn))
                Dim mByte As Byte() = currentrow(0)(m_DocumentFile.FileBodyColumn)

                xPlanToolkit.IO.Stream.BytesToFile(mByte, mFilename, System.IO.FileMode.Create)
                ' Starting a file path opens it with the program the shell associates with its
                ' extension.
                System.Diagnostics.Process.Start(mFilename)
            Else
                xPlanToolkit.Windows.Form.MessageBox.Dialog.Show("Non è presente la riga selezionata.", "Si sono verificati i seguenti errori:", Windows.Forms.MessageBoxButtons.OK, xPlanToolkit.Windows.Form.MessageBox.Dialog.Icon.Stop)
            End If
        Catch ex As System.Exception
            Call xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        End Try
    End Sub

    Private Sub btnExport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExport.Click
        Try
            If DGW.SelectedRows.Count = 0 Then
                xPlanToolkit.Windows.Form.MessageBox.Dialog.Show("Nessuna riga selezionata", "Si sono verificati i seguenti errori:", Windows.Forms.MessageBoxButtons.OK, xPlanToolkit.Windows.Form.MessageBox.Dialog.Icon.Stop)
                Exit Sub
            End If
            Dim Id As Long = DGW.SelectedRows(0).Cells(0).Value

            Dim currentrow() As ElsaVan.Data.Common.Entity_DocumentFileRow = m_DocumentFile.Select(m_DocumentFile.IdDocumentFileColumn.Caption & "=" & Id)
            If currentrow.Length > 0 Then
                With SFD
                    .Title = "Esporta file: " & currentrow(0)(m_DocumentFile.FileNameColumn)
                    .FileName = currentrow(0)(m_DocumentFile.FileNameColumn)
                    ' The dialog proposes the stored name and shows only files of the stored
                    ' extension; ".pdf" gives the filter "File .pdf|*.pdf".
                    .Filter = "File " & currentrow(0)(m_DocumentFile.FileExtensionColumn) & "|*" & currentrow(0)(m_DocumentFile.FileExtensionColumn)
                    If .ShowDialog = Windows.Forms.DialogResult.OK Then
                        Dim mByte As Byte() = currentrow(0)(m_DocumentFile.FileBodyColumn)
                        xPlanToolkit.IO.Stream.BytesToFile(mByte, .FileName, System.IO.FileMode.Create)
                        ' The exported file is opened only if the user answers Yes.
                        If xPlanToolkit.Windows.Form.MessageBox.Dialog.Show("Aprire il file?", "Esportazione effettuata con successo.", Windows.Forms.MessageBoxButtons.YesNo, xPlanToolkit.Windows.Form.MessageBox.Dialog.Icon.Info) = Windows.Forms.DialogResult.Yes Then
                            System.Diagnostics.Process.Start(.FileName)
                        End If
                    End If
                End With
            Else
                xPlanToolkit.Windows.Form.MessageBox.Dialog.Show("Non è presente la riga selezionata.", "Si sono verificati i seguenti errori:", Windows.Forms.MessageBoxButtons.OK, xPlanToolkit.Windows.Form.MessageBox.Dialog.Icon.Stop)
            End If
        Catch ex As System.Exception
            Call xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        End Try
    End Sub

    Private Sub btnTwainSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTwainSelect.Click
        Try
            ' Errors from source selection are shown to the user, not raised.
            m_TW.Select("")
        Catch ex As System.Exception
            Call xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        End Try
    End Sub

    Private Sub btnTwainAcquire_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTwainAcquire.Click
        Try
            ' The parent form is disabled and the filter installed once; a second click during a
            ' scan goes straight to Acquire. If Acquire throws, the Catch calls EndingScan to undo
            ' this.
            If m_MsgFilter = False Then
                Me.ParentForm.Enabled = False
                m_MsgFilter = True
                Application.AddMessageFilter(Me)
            End If
            m_TW.Acquire()
        Catch ex As System.Exception
            Call xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
            EndingScan()
        End Try
    End Sub

    ''' <summary>
    ''' Runs for each message the application dispatches while the filter is installed. The wrapper
    ''' decides whether a message belongs to the TWAIN session: False lets other messages reach
    ''' their normal target, True consumes a TWAIN one.
    ''' </summary>
    Public Function PreFilterMessage(ByRef m As System.Windows.Forms.Message) As Boolean _
    Implements System.Windows.Forms.IMessageFilter.PreFilterMessage

        Dim CommandType As xPlanToolkit.Windows.Twain.TwainCommand = m_TW.PassMessage(m)

        If CommandType = xPlanToolkit.Windows.Twain.TwainCommand.[Not] Then
            Return False
        End If

        ' Close, CloseOk and Cancel all end the session the same way: remove the filter, re-enable
        ' the form, close the source. DeviceEvent is consumed with no action.
        Select Case CommandType
            Case xPlanToolkit.Windows.Twain.TwainCommand.Close
                EndingScan()
                m_TW.CloseSrc()
            Case xPlanToolkit.Windows.Twain.TwainCommand.CloseOk
                EndingScan()
                m_TW.CloseSrc()
            Case xPlanToolkit.Windows.Twain.TwainCommand.Cancel
                EndingScan()
                m_TW.CloseSrc()
            Case xPlanToolkit.Windows.Twain.TwainCommand.DeviceEvent
            Case xPlanToolkit.Windows.Twain.TwainCommand.TransferReady
                Dim pics As ArrayList
                ' The images are taken as bitmap handles before the session is ended and the
                ' source is closed.
                pics = m_TW.TransferPictures()

                EndingScan()
                m_TW.CloseSrc()

                Dim i As Integer
                ' Each image becomes its own document. The user gives a name and a description per
                ' image, and cancelling either one skips only that image. The name gets ".png"
                ' added, so "Invoice" becomes "Invoice.png".
                For i = 0 To pics.Count - 1
                    Dim hbmp As IntPtr = pics(i)

                    Dim mScanToImage As New xPlanToolkit.Windows.Twain.ScanToImage(hbmp)

                    Dim mImg As System.Drawing.Bitmap = mScanToImage.ImgToBitmap(hbmp)

                    Dim mDocumentName As String = InputBox("Nome...", "Inserire un nome per il documento.")
                    If mDocumentName.Length > 0 Then
                        Dim mDocumentDescrizione As String = InputBox("Descrizione...", "Inserire una descrizione per il documento.")
                        If mDocumentDescrizione.Length > 0 Then

                            ' Encoded as PNG, so the bytes match the ".png" extension stored on
                            ' the row.
                            Dim Datamem() As Byte = xPlanToolkit.Drawing.Image.Dialog.BitmapToBytes(mImg, System.Drawing.Imaging.ImageFormat.Png)

                            Dim row As Data.Common.Entity_DocumentFileRow

                            row = m_DocumentFile.NewRow

                            '................
                            row.Id = 0
                            row.FileBody = Datamem
                            row.FileName = mDocumentName & ".png"
                            row.FileExtension = ".png"
                            row.FileDescription = mDocumentDescrizione
                            ' Mono's grid cannot paint a bound row without an icon while the next
                            ' page is asked for; Grid_Fill puts the file-type icon in after the last page.
                            row.Icon = Datamem
                            '................

                            m_DocumentFile.Rows.Add(row)

                            ' One event is raised per kept image, each while the loop is still
                            ' running.
                            RaiseEvent AddNewDocumentFile(Datamem, row.FileName, row.FileExtension, row.FileDescription)
                        End If
                    End If
                    ' The bitmap is disposed whether the image was kept or skipped.
                    mImg.Dispose()
                Next
                ' A single rebind after the loop shows all the new rows at once.
                Call Grid_Fill()
        End Select

        Return True
    End Function

    ''' <summary>
    ''' Undoes what the acquire button set up. The flag check lets it be called from the Catch and
    ''' from each ending command without removing the filter twice or touching the form when no scan
    ''' is running.
    ''' </summary>
    Private Sub EndingScan()
        If m_MsgFilter Then
            Application.RemoveMessageFilter(Me)
            m_MsgFilter = False
            Me.ParentForm.Enabled = True
            Me.ParentForm.Activate()
        End If
    End Sub
End Class
End Namespace
