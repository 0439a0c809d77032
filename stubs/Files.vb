' Stand-in for the maker's toolkit xPlanToolkit (not served anywhere): files, folders, images and registered file types.
Namespace xPlanToolkit.IO
    Public Class Stream
        Public Shared Function FileinfoToByte(ByVal file As System.IO.FileInfo) As Byte()
            Return System.IO.File.ReadAllBytes(file.FullName)
        End Function

        Public Shared Sub BytesToFile(ByVal bytes As Byte(), ByVal path As String, ByVal mode As System.IO.FileMode)
            Using fs As New System.IO.FileStream(path, mode)
                fs.Write(bytes, 0, bytes.Length)
            End Using
        End Sub
    End Class

    Public Class Directory
        ''' <summary>Copies the whole tree of source into destination.</summary>
        Public Shared Sub Copy(ByVal source As String, ByVal destination As String, ByVal overwrite As Boolean)
            System.IO.Directory.CreateDirectory(destination)
            For Each f As String In System.IO.Directory.GetFiles(source)
                System.IO.File.Copy(f, System.IO.Path.Combine(destination, System.IO.Path.GetFileName(f)), overwrite)
            Next
            For Each d As String In System.IO.Directory.GetDirectories(source)
                Copy(d, System.IO.Path.Combine(destination, System.IO.Path.GetFileName(d)), overwrite)
            Next
        End Sub
    End Class
End Namespace

Namespace xPlanToolkit.Drawing.Image
    Public Class Dialog
        Public Shared Function BitmapToBytes(ByVal image As System.Drawing.Bitmap, ByVal format As System.Drawing.Imaging.ImageFormat) As Byte()
            Using ms As New System.IO.MemoryStream
                image.Save(ms, format)
                Return ms.ToArray()
            End Using
        End Function

        ''' <summary>Loads the image into memory, so the file stays free.</summary>
        Public Shared Function FromFile(ByVal path As String) As System.Drawing.Image
            Using ms As New System.IO.MemoryStream(System.IO.File.ReadAllBytes(path))
                Return New System.Drawing.Bitmap(System.Drawing.Image.FromStream(ms))
            End Using
        End Function
    End Class
End Namespace

Namespace xPlanToolkit.Environment
    Public Class RegisteredFile
        ''' <summary>Extension (".txt") to "file,index" of its icon, from the registry's file types.</summary>
        Public Shared Function GetFileTypeAndIcon() As Hashtable
            Dim result As New Hashtable
            Dim root As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.ClassesRoot
            For Each name As String In root.GetSubKeyNames()
                If Not name.StartsWith(".") Then Continue For
                Dim ext As Microsoft.Win32.RegistryKey = root.OpenSubKey(name)
                Dim progId As String = CStr(ext.GetValue(""))
                If String.IsNullOrEmpty(progId) Then Continue For
                Dim icon As Microsoft.Win32.RegistryKey = root.OpenSubKey(progId & "\DefaultIcon")
                If icon IsNot Nothing AndAlso icon.GetValue("") IsNot Nothing Then result(name) = CStr(icon.GetValue(""))
            Next
            Return result
        End Function

        ''' <summary>The icon of an .ico file, else IntPtr.Zero.</summary>
        Public Shared Function ExtractIcon(ByVal handle As Integer, ByVal file As String, ByVal index As Integer) As IntPtr
            If Not System.IO.File.Exists(file) OrElse Not file.EndsWith(".ico", StringComparison.OrdinalIgnoreCase) Then Return IntPtr.Zero
            Return New System.Drawing.Icon(file).Handle
        End Function
    End Class
End Namespace
