' Shows the records that a relationship check reports for one entity and lets the user modify or
' delete each one from a modal grid. Loading and every reload go through Grid_Fill, which binds
' m_DT, shows the force-delete button only while rows exist, and ends the dialog with
' DialogResult.Ignore once the grid is empty. Modify and Delete act on the first selected row,
' then requery with the entity name, sub-entity type and id stored by the constructor, so those
' fields must keep the owner's keys.
Imports xPlanToolkit.Windows
Imports xPlanToolkit.Windows.Form
Imports xPlanToolkit
Imports ElsaVan.Rules
Imports ElsaVan.Data

Imports ElsaVan.My

Namespace Forms
Public Class frmRelationShip

#Region " VARs "

    ''' <summary>
    ''' Bound table; it is Nothing when the constructor gets no table, and each reload replaces it.
    ''' </summary>
    Private m_DT As Data.Common.RelationShipDataTable
    Private m_Id As Long
    Private m_EntityName As String
    ''' <summary>
    ''' Sub-entity type; -1 means none, which keeps the sub-entity description off the label. It is
    ''' passed unchanged to every relationship check.
    ''' </summary>
    Private m_SubEntityType As Integer

#End Region

#Region " INIT "

    Sub New(ByVal EntityName As String _
        , ByVal EntityDescription As String _
        , ByVal SubEntityType As Integer _
        , ByVal SubEntityDescription As String _
        , ByVal Id As Long _
        , ByVal Description As String _
        , ByVal image As Bitmap _
        , Optional ByVal DT As Data.Common.RelationShipDataTable = Nothing)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        m_EntityName = EntityName
        m_SubEntityType = SubEntityType
        m_DT = DT
        m_Id = Id

        lblEntityDescription.Text = EntityDescription
        ' Example: SubEntityType 3 with descriptions "Client" and "Branch" gives "Client -
        ' Branch", while -1 leaves just "Client".
        If SubEntityType <> "-1" Then
            lblEntityDescription.Text &= " - " & SubEntityDescription
        End If

        lblDescription.Text = Description

        imgEntity.Image = image

    End Sub

#End Region


#Region " EVENTS "

#Region " FORM "

    Private Sub frm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If (e.KeyCode = Keys.Escape) Then
            ' Closes the dialog; ShowDialog answers Cancel.
            Me.Close()
        End If

    End Sub

    Private Sub frm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' If the first table yields no grid rows, the dialog ends with Ignore straight after
        ' loading.
        Grid_Fill()

    End Sub

#End Region

#Region " CONTEXT MENU "

    Private Sub btnModify_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnModify.Click

        Try

            DGW.Enabled = False
            Cursor = Cursors.WaitCursor

            If DGW.SelectedRows.Count = 0 Then

                MessageBox.Dialog.Show("Nessuna riga selezionata", "Si sono verificati i seguenti errori:", MessageBoxButtons.OK, MessageBox.Dialog.Icon.Error)

            Else

                ' Cells 0, 2 and 4 must hold the related record's id, entity name and sub-entity
                ' type, and the sub-entity type is read as a string here.
                Dim intId As Long = DGW.SelectedRows(0).Cells(0).Value
                Dim strEntityName As String = DGW.SelectedRows(0).Cells(2).Value
                Dim strSubEntityType As String = DGW.SelectedRows(0).Cells(4).Value

                Rules.Common.Entity.EntityModify(strEntityName, strSubEntityType, intId)

                ' The requery drops the rows that the change resolved. If none remain, Grid_Fill
                ' closes the dialog with Ignore.
                btnReload_Click(btnReload, EventArgs.Empty)


            End If

        Catch ex As Exception
            MessageBox.Dialog.Show(ex)
        Finally
            Me.Cursor = Cursors.Default
            DGW.Enabled = True
        End Try

    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Try

            DGW.Enabled = False
            Cursor = Cursors.WaitCursor

            If DGW.SelectedRows.Count = 0 Then

                MessageBox.Dialog.Show("Nessuna riga selezionata", "Si sono verificati i seguenti errori:", MessageBoxButtons.OK, MessageBox.Dialog.Icon.Error)

            Else

                If (MessageBox.Dialog.Show( _
                        "Sei sicuro?", _
                        "Eliminazione...", _
                        MessageBoxButtons.YesNo, _
                        MessageBox.Dialog.Icon.Warning) = System.Windows.Forms.DialogResult.Yes) Then

                    Dim intId As Long = DGW.SelectedRows(0).Cells(0).Value
                    Dim strEntityName As String = DGW.SelectedRows(0).Cells(2).Value
                    Dim strSubEntityType As String = DGW.SelectedRows(0).Cells(4).Value

                    Cursor = Cursors.WaitCursor

                    Rules.Common.Entity.EntityDelete(strEntityName, strSubEntityType, intId)

                    ' Tag is called late bound, so whatever the caller stored there must expose
                    ' Trash.
                    If Not IsNothing(Me.Tag) Then Me.Tag.Trash()

                    btnReload_Click(btnReload, EventArgs.Empty)

                End If

            End If

        Catch ex As Exception
            MessageBox.Dialog.Show(ex)
        Finally
            Me.Cursor = Cursors.Default
            DGW.Enabled = True
        End Try


    End Sub


#End Region

    Private Sub btnReload_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReload.Click

        ' Uses the owner entity's keys, not the selected row's, so the whole list is rebuilt.
        m_DT = Rules.Common.RelationShip.Check(m_EntityName, m_SubEntityType, m_Id)

        Grid_Fill()

    End Sub

    Private Sub btnForceDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnForceDelete.Click

        ' Setting DialogResult closes a modal dialog and returns Ignore from ShowDialog. Grid_Fill
        ' reuses this handler when nothing is left.
        Me.DialogResult = System.Windows.Forms.DialogResult.Ignore

    End Sub

#End Region


#Region " METHODS "

    Private Sub Grid_Fill()

        Try

            DGW.Enabled = False
            Cursor = Cursors.WaitCursor

            DGW.DataSource = m_DT

            If (DGW.RowCount > 0) Then
                ' Preselects the first row so Modify and Delete have a target without a click.
                DGW.Rows(0).Selected = True
            End If

            btnForceDelete.Visible = (DGW.RowCount > 0)

            Me.Text = "Eccezzioni su eliminazione (" & DGW.RowCount & ")"

        Catch ex As Exception
            MessageBox.Dialog.Show(ex)
        Finally
            Me.Cursor = Cursors.Default
            DGW.Enabled = True
            ' This check sits in Finally, so it runs even after a binding error: an empty grid
            ' always ends the dialog with Ignore.
            If (DGW.RowCount = 0) Then
                btnForceDelete_Click(btnForceDelete, EventArgs.Empty)
            End If
        End Try

    End Sub

#End Region


End Class
End Namespace
