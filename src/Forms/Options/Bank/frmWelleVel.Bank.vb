' Lists the Common_WelleVel_Bank records in the DGW grid, lets users create, edit and delete them
' through the frmWelleVel_Bank_Single dialog, and can also serve as a picker. On load the grid is
' filled and the write buttons are enabled according to the user's permission. Each create, edit
' or delete that succeeds refills the grid, and keyboard shortcuts call the same click handlers.
' In picker use, Space or a double-click with DoubleClickModify off closes the form with OK, and
' the caller then reads Id.
Imports ElsaVan.Rules.Common

Namespace Forms.Options.Bank
Public Class frmWelleVel_Bank
    Inherits frmBase

    ''' <summary>
    ''' When True, double-clicking a row opens the edit dialog; when False, it closes the form with
    ''' OK as a selection.
    ''' </summary>
    Public DoubleClickModify As Boolean = True

    Public ReadOnly Property Id() As Long
        Get
            ' Reads the first cell of the first selected row, or returns -1 when no row is
            ' selected.
            If DGW.SelectedRows.Count > 0 Then Return DGW.SelectedRows(0).Cells(0).Value Else Return -1
        End Get
    End Property

#Region "Function"


#End Region

#Region "Form"

#Region "Command"

#End Region

#Region "Form Event"

    Private Sub frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Grid_Fill()


        ' Only the write buttons depend on the Options write permission, so a user without it can
        ' still list and pick rows.
        Dim isWrite As Boolean = Rules.Security.Common.CheckPermission(Rules.Security.Common.Entity_Options, Rules.Security.Common.PermitionType.Write)
        btnNew.Enabled = isWrite
        btnModify.Enabled = isWrite
        btnDelete.Enabled = isWrite


    End Sub

    ''' <summary>
    ''' key press processing
    ''' </summary>
    Private Sub frm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Close()
            Case Keys.F5
                Grid_Fill()
            Case Keys.F2
                btnModify_Click(btnModify, EventArgs.Empty)
            Case Keys.F3
                btnNew_Click(btnNew, EventArgs.Empty)
            Case Keys.Delete
                btnDelete_Click(btnDelete, EventArgs.Empty)
        End Select
    End Sub

#End Region

#End Region

#Region "Grid"

    ''' <summary>
    ''' Fill
    ''' </summary>
    Private Sub Grid_Fill()
        Try
            Cursor = Cursors.WaitCursor
            DGW.Enabled = False
            tsMain.Enabled = False

            Dim dt As Data.Common.Common_WelleVel_BankDataTable = Common_WelleVel_Bank.GetList()
            DGW.DataSource = dt

            ' Selecting the first row gives Id, F2 and Delete a target right after a refresh; an
            ' empty list leaves nothing selected.
            If DGW.RowCount > 0 Then DGW.Rows(0).Selected = True

        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        Finally
            Cursor = Cursors.Default
            ' Running in Finally means the grid and toolbar are unlocked even when GetList throws.
            DGW.Enabled = True
            tsMain.Enabled = True

        End Try
    End Sub

#End Region

#Region "Command"

    ''' <summary>
    ''' Command: new
    ''' </summary>
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        ' KeyDown calls this handler directly, so this check stops shortcuts from getting past the
        ' permission set on load.
        If Not btnNew.Enabled Then Exit Sub

        ' Gets 0 where modify passes the selected row's id; the grid is refilled only on OK, so
        ' cancelling changes nothing.
        Dim objFrm As New frmWelleVel_Bank_Single(0)
        If objFrm.ShowDialog = DialogResult.OK Then
            Grid_Fill()
        End If
        objFrm.Dispose()
        objFrm = Nothing

    End Sub

    ''' <summary>
    ''' Command: modify
    ''' </summary>
    Private Sub btnModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModify.Click
        If Not btnModify.Enabled Then Exit Sub
        Try

            If DGW.SelectedRows.Count = 0 Then
                xPlanToolkit.Windows.Form.MessageBox.Dialog.Show("Nessuna riga selezionata", "Si sono verificati i seguenti errori:", MessageBoxButtons.OK, xPlanToolkit.Windows.Form.MessageBox.Dialog.Icon.Warning)
            Else
                ' Uses the same first-cell value that Id returns.
                Dim selectedId As Long = DGW.SelectedRows(0).Cells(0).Value
                Dim objFrm As New frmWelleVel_Bank_Single(selectedId)
                If objFrm.ShowDialog = DialogResult.OK Then
                    Grid_Fill()
                End If
                objFrm.Dispose()
                objFrm = Nothing
            End If

        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Command : delete
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If Not btnDelete.Enabled Then Exit Sub
        Try

            If DGW.SelectedRows.Count = 0 Then
                xPlanToolkit.Windows.Form.MessageBox.Dialog.Show("Nessuna riga selezionata", "Si sono verificati i seguenti errori:", MessageBoxButtons.OK, xPlanToolkit.Windows.Form.MessageBox.Dialog.Icon.Warning)

            ElseIf xPlanToolkit.Windows.Form.MessageBox.Dialog.Show("Sei sicuro?", "Eliminazione...", MessageBoxButtons.YesNo, xPlanToolkit.Windows.Form.MessageBox.Dialog.Icon.Question) = Windows.Forms.DialogResult.Yes Then
                Dim selectedId As Long = DGW.SelectedRows(0).Cells(0).Value

                ' The wait cursor is set only after the user confirms, so it is not shown during
                ' the question; Finally restores it.
                Cursor = Cursors.WaitCursor
                Common_WelleVel_Bank.Delete(CInt(selectedId))

                Grid_Fill()

            End If

        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' Command: list
    ''' </summary>
    Private Sub btnList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnList.Click
        Grid_Fill()
    End Sub

#End Region

#Region "Grid Event"

    Private Sub DGW_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DGW.KeyDown
        If e.KeyCode = Keys.Space Then
            ' Setting DialogResult closes a form shown modally, which hands the current selection
            ' back through Id.
            DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub DGW_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DGW.MouseDoubleClick
        ' Passes btnModify as sender so the edit path, including its Enabled guard, runs as if the
        ' button had been clicked.
        If Me.DoubleClickModify Then
            btnModify_Click(btnModify, EventArgs.Empty)
        Else
            DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

#End Region

End Class
End Namespace
