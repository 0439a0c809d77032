Imports xPlanToolkit
Imports xPlanToolkit.Common
Imports ElsaVan.Rules.Setting
Imports System.IO
Namespace Rules
Public Module Archives
    Friend ArchiveFolder = "Data"
    ''' <summary>
    ''' Evaluated once, when the module is first used, so a later change to
    ''' SettingArchive.ServerPath does not move ArchivePath.
    ''' </summary>
    Public ArchivePath As String = System.IO.Path.Combine(SettingArchive.ServerPath, ArchiveFolder)

    ''' <summary>
    ''' Creates the Data folder if it is missing. It returns True only when a current archive name
    ''' is set and its folder exists. Any exception, such as a failed folder creation, yields False.
    ''' </summary>
    Public Function CheckArchive() As Boolean
        Try
            If Not Directory.Exists(ArchivePath) Then
                Dim dir As DirectoryInfo = New DirectoryInfo(ArchivePath)
                dir.Create()
            End If

            If SettingArchive.ArchiveCurrent = String.Empty Then Return False

            Return Directory.Exists(System.IO.Path.Combine(ArchivePath, SettingArchive.ArchiveCurrent))
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function GetList() As DirectoryInfo()
        'throw security
        Security.Common.HavePermission(ElsaVan.Rules.Security.Common.Entity_Options, Security.Common.PermitionType.Read)
        '******************
        Dim dir As New DirectoryInfo(ArchivePath)
        Return dir.GetDirectories()
    End Function

    Public Sub Create(ByVal name As String)
        If name = String.Empty Then Throw New Exception("Nome inserito non corretto.")
        'throw security
        Security.Common.HavePermission(Security.Common.Entity_Options, Security.Common.PermitionType.Write)
        '******************
        Directory.CreateDirectory(System.IO.Path.Combine(ArchivePath, name))

        Dim dir As New DirectoryInfo(System.IO.Path.Combine(SettingArchive.ServerPath, SettingArchive.ArchiveEmptyFolder))
        For Each fi As FileInfo In dir.GetFiles("*.mdb")
            ' Only files with the .mdb extension are copied, straight into the new archive folder;
            ' subfolders of the template are not copied.
            fi.CopyTo(System.IO.Path.Combine(System.IO.Path.Combine(ArchivePath, name), fi.Name))
        Next
    End Sub

    Public Sub Delete(ByVal name As String)
        If name = String.Empty Then Throw New Exception("Nome inserito non corretto.")
        ' Deleting the archive in use is refused with the same message as an empty name; the
        ' deletion below is recursive.
        If name = SettingArchive.ArchiveCurrent Then Throw New Exception("Nome inserito non corretto.")
        'throw security
        Security.Common.HavePermission(ElsaVan.Rules.Security.Common.Entity_Options, Security.Common.PermitionType.Write)
        '******************
        Directory.Delete(System.IO.Path.Combine(ArchivePath, name), True)
    End Sub

    Public Function Load(ByVal name As String) As Boolean
        If name = String.Empty Then Throw New Exception("Nome inserito non corretto.")
        'throw security
        Security.Common.HavePermission(ElsaVan.Rules.Security.Common.Entity_Options, Security.Common.PermitionType.Read)
        '******************

        SettingArchive.ArchiveCurrent = name
        Load = True
    End Function


End Module
End Namespace
