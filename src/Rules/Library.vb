Imports ElsaVan.Common

Namespace Rules
    ''' <summary>
    ''' LoadedLibrarys is filled once, in the constructor. The Rules modules iterate it to reach
    ''' each plug-in.
    ''' </summary>
    Public Class Library
        Public LoadedLibrarys As New List(Of LibraryInfo)

        Public Sub New(ByVal LibraryDirectory As String, ByVal interfaceName As String)
            ScanDirectory(LibraryDirectory, interfaceName)
        End Sub

        ''' <summary>
        ''' A missing directory leaves the list empty without raising an error. Only the top level
        ''' of the directory is scanned.
        ''' </summary>
        Private Sub ScanDirectory(ByVal directoryName As String, ByVal interfaceName As String)
            If IO.Directory.Exists(directoryName) Then
                'Analizza tutti i files che hanno estensione 
                '.dll e si propongono di implementare l'interfaccia ILibrary
                For Each file As String In IO.Directory.GetFiles(directoryName, "*.dll")
                    AnalyzeAssemblyFile(file, interfaceName)
                Next file
            End If
        End Sub

        ''' <summary>
        ''' If a file fails to load, or its types cannot be enumerated, an error dialog is shown and
        ''' the file is skipped. All types from one assembly share that assembly's version.
        ''' </summary>
        Private Sub AnalyzeAssemblyFile(ByVal fileName As String, ByVal interfaceName As String)
            Try
                '' assembly del file da analizzare
                Dim asm As System.Reflection.Assembly

                '' carica l'assembly in memoria
                asm = System.Reflection.Assembly.LoadFrom(fileName)

                '' versione
                Dim v As Version = asm.GetName.Version

                '' analizza tutte le types cercando quella che 
                ''implementa l'interfaccia richiesta
                For Each t As Type In asm.GetTypes
                    ' A single assembly can contribute several entries, one for each type that
                    ' implements the named interface.
                    If Not IsNothing(t.GetInterface(interfaceName)) Then
                        LoadedLibrarys.Add(New LibraryInfo(t.Name, t, v))
                    End If
                Next
            Catch ex As Exception
                xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
            End Try
        End Sub

        ''' <summary>
        ''' Returns every key below the Library registry path, depth-first, with each parent listed
        ''' before its children. If the path is absent or unreadable, an empty list is returned. The
        ''' returned keys are left open.
        ''' </summary>
        Public Function Librarys() As List(Of Microsoft.Win32.RegistryKey)
            Try
                Dim lst As New List(Of Microsoft.Win32.RegistryKey)

                Dim rk As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\x-PLAN\WelleVel\Library")

                For Each key As String In rk.GetSubKeyNames
                    LibrarysRecursive(lst, rk.OpenSubKey(key))
                Next
                rk.Close()

                Return lst
            Catch ex As Exception
                Return New List(Of Microsoft.Win32.RegistryKey)
            End Try
        End Function

        ''' <summary>
        ''' An error inside a subtree stops only that branch, and the keys already added stay in the
        ''' list.
        ''' </summary>
        Private Sub LibrarysRecursive(ByRef list As List(Of Microsoft.Win32.RegistryKey), ByVal rk As Microsoft.Win32.RegistryKey)
            Try
                list.Add(rk)
                For Each key As String In rk.GetSubKeyNames
                    LibrarysRecursive(list, rk.OpenSubKey(key))
                Next
            Catch ex As Exception

            End Try
        End Sub
    End Class
End Namespace
