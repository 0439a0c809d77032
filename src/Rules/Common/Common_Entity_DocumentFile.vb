' Fills the Icon column of document-file rows with PNG bytes. Each row's extension is looked up in
' the "file,index" entries from GetFileTypeAndIcon, and that icon is extracted through
' ExtractIcon. The built-in Document resource image is used when the extension is unknown or no
' icon comes back.
Imports xPlanToolkit.Environment.RegisteredFile

Namespace Rules.Common
Public Module Common_Entity_DocumentFile
#Region "Fill"
    ''' <summary>
    ''' Does nothing for a null table; handle is passed unchanged to ExtractIcon for every row, and
    ''' each row's existing Icon is overwritten.
    ''' </summary>
    Public Sub FillImage(ByVal DT As Data.Common.Entity_DocumentFileDataTable, ByVal handle As Integer)
        If IsNothing(DT) Then Exit Sub
        Dim FileTypeAndIcon As Hashtable = GetFileTypeAndIcon()
        Dim TypeAndIndex As String = ""
        Dim FileType As String
        Dim IconIndex As Integer = 0
        Dim IconIndexText As String = ""
        Dim pos As Int32
        For Each Row As Data.Common.Entity_DocumentFileRow In DT
            ' A missing extension yields Nothing from the Hashtable rather than an exception,
            ' which sends the row to the default image.
            Dim FileTypeAndIndex = FileTypeAndIcon.Item(Row.FileExtension)
            If IsNothing(FileTypeAndIndex) Then
                Dim ms As New System.IO.MemoryStream
                My.Resources.Document.Save(ms, Drawing.Imaging.ImageFormat.Png)
                Row.Icon = ms.ToArray()
                ms.Dispose()
            Else
                TypeAndIndex = FileTypeAndIndex.ToString
                IconIndex = 0
                IconIndexText = ""
                ' Splits the entry at the first comma: "app.exe,2" gives file "app.exe" and index
                ' 2; with no comma, or a comma at position 0, the whole text is the file and the
                ' index stays 0.
                pos = TypeAndIndex.IndexOf(",")
                If pos > 0 Then
                    FileType = TypeAndIndex.Substring(0, pos)
                    IconIndexText = TypeAndIndex.Substring(pos + 1)
                Else
                    FileType = TypeAndIndex
                End If
                If Not String.IsNullOrEmpty(IconIndexText) Then
                    ' Integer.Parse throws on a non-numeric index; a negative one such as "-1" is
                    ' clamped to 0.
                    IconIndex = Integer.Parse(IconIndexText)
                    If IconIndex < 0 Then IconIndex = 0
                End If
                Dim hIcon As IntPtr = ExtractIcon(handle, FileType, IconIndex)
                If hIcon <> IntPtr.Zero Then
                    Dim objIcon As Drawing.Icon = Drawing.Icon.FromHandle(hIcon)
                    Dim ms As New System.IO.MemoryStream
                    Using IconBitmap As Drawing.Bitmap = objIcon.ToBitmap
                        IconBitmap.Save(ms, System.Drawing.Imaging.ImageFormat.Png)
                    End Using

                    Row.Icon = ms.ToArray()
                    ms.Dispose()
                    objIcon.Dispose()
                Else
                    Dim ms As New System.IO.MemoryStream
                    My.Resources.Document.Save(ms, System.Drawing.Imaging.ImageFormat.Png)
                    Row.Icon = ms.ToArray()
                    ms.Dispose()
                End If
            End If
        Next
    End Sub
#End Region
End Module
End Namespace
