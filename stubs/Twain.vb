' Stand-in for the maker's toolkit xPlanToolkit (not served anywhere): its TWAIN scanner access.
' No scanner is reached: the pages of a scan are the image files of the folder that the
' environment variable XPLAN_TWAIN_FOLDER names, handed over through PassMessage/TransferPictures.
Imports System.Windows.Forms

Namespace xPlanToolkit.Windows.Twain
    Public Enum TwainCommand
        [Not] = -1
        Null = 0
        TransferReady = 1
        CloseRequest = 2
        Close = 2
        CloseOk = 3
        DeviceEvent = 4
        Cancel = 5
    End Enum

    Public Class Twain
        Private m_Handle As IntPtr
        Private m_Pending As Boolean = False

        Private ReadOnly Property Folder As String
            Get
                Return System.Environment.GetEnvironmentVariable("XPLAN_TWAIN_FOLDER")
            End Get
        End Property

        Public Sub Init(ByVal handle As IntPtr)
            m_Handle = handle
        End Sub

        ''' <summary>Checks that the source folder is there.</summary>
        Public Sub [Select](ByVal source As String)
            If String.IsNullOrEmpty(Folder) OrElse Not System.IO.Directory.Exists(Folder) Then Throw New Exception("Nessuno scanner disponibile.")
        End Sub

        ''' <summary>Starts a scan: the next message of the window reports TransferReady.</summary>
        Public Sub Acquire()
            [Select](String.Empty)
            m_Pending = True
            ' Any message will do; a repaint makes one. The window may have a new handle by now.
            Dim c As Control = Control.FromHandle(m_Handle)
            If c Is Nothing AndAlso Application.OpenForms.Count > 0 Then c = Application.OpenForms(0)
            If c IsNot Nothing Then c.Invalidate(True)
        End Sub

        Public Function PassMessage(ByRef m As Message) As TwainCommand
            If Not m_Pending Then Return TwainCommand.Not
            m_Pending = False
            Return TwainCommand.TransferReady
        End Function

        ''' <summary>One handle a page; ScanToImage turns it into the bitmap.</summary>
        Public Function TransferPictures() As ArrayList
            Dim pics As New ArrayList
            Dim files As String() = System.IO.Directory.GetFiles(Folder)
            Array.Sort(files)
            For Each f As String In files
                Select Case System.IO.Path.GetExtension(f).ToLowerInvariant
                    Case ".png", ".bmp", ".jpg", ".jpeg", ".gif", ".tif", ".tiff"
                        Dim page As New Bitmap(xPlanToolkit.Drawing.Image.Dialog.FromFile(f))
                        pics.Add(Runtime.InteropServices.GCHandle.ToIntPtr(Runtime.InteropServices.GCHandle.Alloc(page)))
                End Select
            Next
            Return pics
        End Function

        Public Sub CloseSrc()
            m_Pending = False
        End Sub
    End Class

    Public Class ScanToImage
        Public Sub New(ByVal hbmp As IntPtr)
        End Sub

        Public Function ImgToBitmap(ByVal hbmp As IntPtr) As Bitmap
            Dim h As Runtime.InteropServices.GCHandle = Runtime.InteropServices.GCHandle.FromIntPtr(hbmp)
            Dim page As Bitmap = CType(h.Target, Bitmap)
            h.Free()
            Return page
        End Function
    End Class
End Namespace
