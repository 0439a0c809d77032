' Decides when to copy the current archive folder into a backup location, and performs the copy.
' Check resolves the destination through CreateBackupPath, which adds a subfolder named after the
' current archive. It then finds the newest existing backup there by creation time and, depending
' on the frequency, calls Execute with a new folder named after the current time. GetFrequencyType
' and GetFrequencyTypeString supply the Italian labels for the frequency choices as a data table.
' Errors in Check and Execute are shown in a dialog rather than rethrown.
Imports ElsaVan.Data.Common
Imports ElsaVan.Rules.Setting
Imports System.IO
Imports xPlanToolkit.IO.Directory
Imports xPlanToolkit.Windows.Form

Namespace Rules
Public Module BackUp

    Public Enum FrequencyType
        None = 0
        OnStart = 1
        Day = 2
        Week = 3
        Month = 4
    End Enum

    Public Function GetFrequencyType() As ElsaVan.Data.Common.FrequencyTypeDataTable
        Dim dt As New ElsaVan.Data.Common.FrequencyTypeDataTable
        ' One row per enum member, with the numeric value as Id and its label as Name.
        For Each tf As FrequencyType In [Enum].GetValues(GetType(FrequencyType))
            Dim dr As FrequencyTypeRow = CType(dt.NewRow(), FrequencyTypeRow)
            dr.Id = tf
            dr.Name = GetFrequencyTypeString(tf)
            dt.Rows.Add(dr)
        Next
        Return dt
    End Function

    Public Function GetFrequencyTypeString(ByVal t As FrequencyType) As String
        Select Case t
            Case FrequencyType.None
                Return "Nessuna"
            Case FrequencyType.OnStart
                Return "All'avvio"
            Case FrequencyType.Day
                Return "Una volta al giorno"
            Case FrequencyType.Week
                Return "Una volta alla settimana"
            Case FrequencyType.Month
                Return "Una volta al mese"
        End Select
        ' Reached only for a value outside the enum, such as one cast from an unknown integer.
        Return "Errore!!!"
    End Function

    Public Function CreateBackupPath(ByVal BackupPath As String, Optional ByVal WithArchiveCurrent As Boolean = True) As DirectoryInfo
        Dim di As DirectoryInfo
        ' An empty path falls back to a BackUp folder under the server path.
        If BackupPath = String.Empty Then
            di = New DirectoryInfo(System.IO.Path.Combine(Setting.SettingArchive.ServerPath, "BackUp"))
        Else
            di = New DirectoryInfo(BackupPath)
        End If
        If Not di.Exists Then
            di.Create()
        End If
        If WithArchiveCurrent Then
            di = New DirectoryInfo(System.IO.Path.Combine(di.FullName, Setting.SettingArchive.ArchiveCurrent))
            If Not di.Exists Then
                di.Create()
            End If
        End If

        CreateBackupPath = di
    End Function

    Public Sub Check(ByVal BackupPath As String, ByVal Frequency As FrequencyType)
        Try
            ' An empty path skips backup entirely, even though CreateBackupPath could handle it. A
            ' null path throws, and the Catch shows the error.
            If BackupPath.Length > 0 Then
                Dim Destination As DirectoryInfo = CreateBackupPath(BackupPath)
                Dim diBack As New DirectoryInfo(Destination.FullName)
                Dim diLast As DirectoryInfo = Nothing
                ' Only direct subfolders are compared. diLast stays Nothing when there is no
                ' earlier backup, which forces a backup for every frequency except None.
                For Each d As DirectoryInfo In diBack.GetDirectories
                    If IsNothing(diLast) Then
                        diLast = d
                    ElseIf d.CreationTime > diLast.CreationTime Then
                        diLast = d
                    End If
                Next

                Destination = New DirectoryInfo(System.IO.Path.Combine(Destination.FullName, Format(Now(), "yyyy-MM-dd hh-mm-ss")))

                ' FrequencyType.None has no case, so nothing is copied; OnStart copies on every
                ' call.
                Select Case Frequency
                    Case FrequencyType.OnStart
                        Execute(Destination)
                    Case FrequencyType.Day
                        If IsNothing(diLast) Then
                            Execute(Destination)
                        ElseIf diLast.CreationTime < Today() Then
                            Execute(Destination)
                        End If
                    Case FrequencyType.Week
                        If IsNothing(diLast) Then
                            Execute(Destination)
                        ElseIf diLast.CreationTime.AddDays(6).Date < Today().Date Then
                            Execute(Destination)
                        End If
                    Case FrequencyType.Month
                        If IsNothing(diLast) Then
                            Execute(Destination)
                        ElseIf diLast.CreationTime.AddMonths(1).AddDays(-1).Date < Today().Date Then
                            Execute(Destination)
                        End If
                End Select
            End If
        Catch ex As Exception
            MessageBox.Dialog.Show(ex)
        End Try
    End Sub

    Public Sub Execute(ByVal Destination As DirectoryInfo)
        Try
            If Not Destination.Exists Then Destination.Create()

            Dim dir As New DirectoryInfo(System.IO.Path.Combine(Archives.ArchivePath, SettingArchive.ArchiveCurrent))
            xPlanToolkit.IO.Directory.Copy(dir.FullName, Destination.FullName, False)
        Catch ex As Exception
            MessageBox.Dialog.Show(ex)
        End Try
    End Sub

End Module
End Namespace
