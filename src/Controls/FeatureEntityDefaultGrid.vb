Imports ElsaVan.Data.Common
Imports xPlanToolkit.Windows.Form

Namespace Controls
Public Class FeatureEntityDefaultGrid

#Region " Definizione della Variabili "

    ''' <summary>
    ''' Backing table for the grid. It starts empty and is replaced wholesale when Features is
    ''' assigned. Every lookup, insert, edit and delete in this class works on whichever table it
    ''' currently holds.
    ''' </summary>
    Private m_Features As New Feature_Entity_DefaultDataTable
    Private m_EntityName As String
    ''' <summary>
    ''' Declared WithEvents so that assigning a panel through FeaturePanel attaches
    ''' FeaturePanel_InsertItem to that panel's InsertItem event, and assigning another panel moves
    ''' the handler to the new one.
    ''' </summary>
    Protected WithEvents m_FeaturePanel As FeatureEntityDefaultPanel

#End Region

#Region " Definizione delle Proprieta' "

    ''' <summary>
    ''' Ottiene o imposta l'oggetto Features
    ''' </summary>
    ''' 
    Public Property Features() As Feature_Entity_DefaultDataTable
        Get
            Features = m_Features
        End Get
        Set(ByVal value As Feature_Entity_DefaultDataTable)
            m_Features = value

            ' Rebinds the grid at once, so a caller only has to assign the table for its rows to
            ' appear.
            Grid_Fill()
        End Set
    End Property

    Public WriteOnly Property FeaturePanel() As FeatureEntityDefaultPanel
        Set(ByVal value As FeatureEntityDefaultPanel)
            m_FeaturePanel = value
        End Set
    End Property

    Public Property EntityName() As String
        Get
            EntityName = m_EntityName
        End Get
        Set(ByVal value As String)
            ' The name is not applied to existing rows; it is only stamped onto rows created later
            ' in FeaturePanel_InsertItem.
            m_EntityName = value

        End Set
    End Property

#End Region

#Region " Definizione dei Metodi "

    ''' <summary>
    ''' Effettua il caricamento della DataTable nella DataGrid
    ''' </summary>
    Protected Sub Grid_Fill()
        Try

            ' The grid is disabled while the data source is bound, and the Finally block restores
            ' the cursor and the enabled state even when binding throws.
            Me.Cursor = Cursors.WaitCursor
            DGW.Enabled = False

            DGW.DataSource = Me.m_Features

            ' Setta la prima riga
            If DGW.RowCount > 0 Then
                ' Preselecting the first row gives the Modify and Delete menu items a selection to
                ' act on without a click.
                DGW.Rows(0).Selected = True
            End If

        Catch ex As Exception
            MessageBox.Dialog.Show(ex)
        Finally
            Me.Cursor = Cursors.Default
            DGW.Enabled = True
        End Try

    End Sub

#End Region

#Region " Gestione degli Eventi "

    Private Sub contextGridNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles contextGridNew.Click
        ' Only switches the panel into Add mode; the row itself is created when the panel raises
        ' InsertItem.
        m_FeaturePanel.Status = FeatureEntityDefaultPanel.StatusType.Add
    End Sub

    Private Sub contextGridModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles contextGridModify.Click
        Try

            If DGW.SelectedRows.Count = 0 Then
                MessageBox.Dialog.Show("Nessuna riga selezionata", "Si sono verificati i seguenti errori:", _
                                        MessageBoxButtons.OK, xPlanToolkit.Windows.Form.MessageBox.Dialog.Icon.Warning)
                Exit Sub
            End If

            Dim IdFeature As Long
            Dim Characteristic As String

            ' Columns are read by position, cell 0 as the feature id and cell 1 as the
            ' characteristic, and converted implicitly to Long and String.
            IdFeature = DGW.SelectedRows(0).Cells(0).Value
            Characteristic = DGW.SelectedRows(0).Cells(1).Value

            m_FeaturePanel.SetValue(IdFeature, Characteristic)
            m_FeaturePanel.Status = FeatureEntityDefaultPanel.StatusType.Edit

        Catch ex As Exception
            MessageBox.Dialog.Show(ex)
        End Try
    End Sub

    Private Sub contextGridDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles contextGridDelete.Click
        Try
            If DGW.SelectedRows.Count = 0 Then
                MessageBox.Dialog.Show("Nessuna riga selezionata", "Si sono verificati i seguenti errori:", _
                                       MessageBoxButtons.OK, xPlanToolkit.Windows.Form.MessageBox.Dialog.Icon.Warning)
                Exit Sub
            End If

            Dim IdFeature As Long
            Dim delRows As Feature_Entity_DefaultRow()

            IdFeature = DGW.SelectedRows(0).Cells(0).Value
            ' The filter is built from the column caption and the id, so a caption of IdFeature
            ' and an id of 42 give IdFeature=42. Only the first matching row is deleted.
            delRows = m_Features.Select(m_Features.IdFeatureColumn.Caption & "=" & IdFeature)
            If delRows.Length > 0 Then
                delRows(0).Delete()

                ' Calling AcceptChanges right after Delete removes the row from the table outright
                ' instead of leaving it marked Deleted. The panel then goes back to Add mode and
                ' the grid is rebound.
                m_Features.AcceptChanges()
                m_FeaturePanel.Status = FeatureEntityDefaultPanel.StatusType.Add
                Grid_Fill()
            Else
                MessageBox.Dialog.Show("Non è presente la riga selezionata.", "Si sono verificati i seguenti errori:", _
                                       MessageBoxButtons.OK, xPlanToolkit.Windows.Form.MessageBox.Dialog.Icon.Warning)
            End If
        Catch ex As Exception
            MessageBox.Dialog.Show(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Aggiunge la caratteristica al Dataset Features come applicabili
    ''' </summary>
    ''' <param name="IdFeature"></param>
    ''' <param name="FeatureDescription"></param>
    ''' <param name="FeatureValue"></param>
    ''' <param name="FeatureValueDescription"></param>
    Protected Overridable Sub FeaturePanel_InsertItem(ByVal IdFeature As Long, ByVal FeatureDescription As String, _
                                                      ByVal FeatureValue As String, ByVal FeatureValueDescription As String) Handles m_FeaturePanel.InsertItem
        Try
            Dim findRows As Feature_Entity_DefaultRow()

            findRows = m_Features.Select(m_Features.IdFeatureColumn.Caption & "=" & IdFeature)

            ' The panel status decides the action. Add inserts a row only when no row has this id.
            ' Edit rewrites the description and value fields of the first matching row but keeps
            ' its id and entity name.
            Select Case m_FeaturePanel.Status
                Case FeatureEntityDefaultPanel.StatusType.Add
                    If findRows.Length = 0 Then
                        Dim NewRow As Feature_Entity_DefaultRow = m_Features.NewRow

                        NewRow.IdFeature = IdFeature
                        NewRow.EntityName = m_EntityName
                        NewRow.FeatureDescription = FeatureDescription
                        NewRow.FeatureValue = FeatureValue
                        NewRow.FeatureValueDescription = FeatureValueDescription

                        m_Features.Rows.Add(NewRow)
                        Grid_Fill()
                    Else
                        MessageBox.Dialog.Show("Caratteristica: " & FeatureDescription & ", già presente.", "Si sono verificati i seguenti errori:", _
                               MessageBoxButtons.OK, xPlanToolkit.Windows.Form.MessageBox.Dialog.Icon.Warning)
                    End If
                Case FeatureEntityDefaultPanel.StatusType.Edit
                    ' If no row matches, this indexing throws and the Catch below reports it.
                    findRows(0).FeatureDescription = FeatureDescription
                    findRows(0).FeatureValue = FeatureValue
                    findRows(0).FeatureValueDescription = FeatureValueDescription
                    Grid_Fill()
            End Select
            ' The reset to Add runs after either branch, including after a duplicate warning.
            m_FeaturePanel.Status = FeatureEntityDefaultPanel.StatusType.Add
        Catch ex As Exception
            MessageBox.Dialog.Show(ex)
        End Try
    End Sub

#End Region

End Class
End Namespace
