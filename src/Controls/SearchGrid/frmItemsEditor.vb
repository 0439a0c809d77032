' Provides the modal dialog that ItemsEditor opens to maintain a List(Of Item). The list box
' lstItems mirrors m_Items entry for entry, so adding and deleting update both at the same
' position. Selecting an entry shows it in prtItem for property editing, and OK sets the dialog
' result that the caller checks.
Namespace Controls.SearchGrid

    Public Class frmItemsEditor

        ''' <summary>
        ''' Must be assigned before the form loads, because the Load handler copies it into the list
        ''' box; every later edit changes it in place.
        ''' </summary>
        Friend m_Items As List(Of Item)


        Private Sub frmItemsEditor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            For Each oItem As Item In m_Items
                lstItems.Items.Add(oItem)
            Next

        End Sub

        Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
            Try
                Dim f As New frmItem
                If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' Items added here always use the default Text format with no data source,
                    ' built from the caption, name and value fields of frmItem.
                    Dim oItem As New Item(f.txtCaption.Text, f.txtName.Text, f.txtValue.Text)
                    m_Items.Add(oItem)
                    lstItems.Items.Add(oItem)
                End If
                f.Dispose()
                f = Nothing
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Errore...", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Sub

        Private Sub lstItems_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstItems.SelectedIndexChanged
            Try
                prtItem.SelectedObject = lstItems.SelectedItem
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Errore...", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Sub

        Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
            Try
                If IsNothing(lstItems.SelectedItem) Then
                    MessageBox.Show("Selezionare un controllo.", "Informazioni...", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Else
                    ' The entry is removed from m_Items before the list box, so SelectedIndex
                    ' still names the same position in both.
                    m_Items.RemoveAt(lstItems.SelectedIndex)
                    lstItems.Items.RemoveAt(lstItems.SelectedIndex)
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Errore...", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Sub

        Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
            ' Setting DialogResult closes the modal form and makes ItemsEditor return this list.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End Sub

    End Class

End Namespace
