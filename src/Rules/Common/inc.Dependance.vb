Imports ElsaVan.Common

Namespace Rules.Common
    Public Module Dependance
        ''' <summary>
        ''' Returns True only when every requested entity name is found among the libraries' menu
        ''' items. An empty list therefore returns True. Otherwise a single dialog lists all the
        ''' missing names and False is returned. Any exception also yields False, with no message.
        ''' </summary>
        Public Function Check(ByVal EntityNameList() As String) As Boolean
            Try
                Check = False
                Dim lst As New List(Of String) 'Contiene le librerie mancanti
                For Each elem As String In EntityNameList
                    If Not CheckPresent(elem) Then lst.Add(elem)
                Next
                Dim strErr As String = String.Empty
                ' The message is always built, but it is shown only when lst holds at least one
                ' name.
                strErr &= "Impossibile proseguire, non sono presenti le seguenti entità:" & vbCrLf & vbCrLf
                For Each elem As String In lst
                    strErr &= elem & vbCrLf
                Next
                If lst.Count > 0 Then
                    xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(strErr, "Controllo dipendenze...", MessageBoxButtons.OK, xPlanToolkit.Windows.Form.MessageBox.Dialog.Icon.Exclamation)
                    Check = False
                Else
                    Check = True
                End If
            Catch ex As Exception
                Check = False
            End Try
        End Function

        ''' <summary>
        ''' Searches each library's menu items for an entry flagged IsLibrary whose EntityName
        ''' matches, and returns at the first match. Every library is instantiated again for each
        ''' name that Check tests.
        ''' </summary>
        Private Function CheckPresent(ByVal EntityName As String) As Boolean
            CheckPresent = False
            Dim [lib] As ILibrary
            For Each l As LibraryInfo In ElsaVan.Rules.Setup.Common.Library.LoadedLibrarys
                [lib] = DirectCast(l.CreateInstance, ILibrary)
                For Each mnu As ElsaVan.Common.ListViewItem In [lib].GetMenuItemList(l.Version)
                    If mnu.IsLibrary Then
                        If mnu.EntityName = EntityName Then
                            CheckPresent = True
                            Exit Function
                        End If
                    End If
                Next
            Next
        End Function
    End Module
End Namespace
