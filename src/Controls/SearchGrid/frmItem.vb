' A dialog that edits an item's caption, name and value. All three boxes take their letter casing
' from the shared setting. OK closes with an OK result only when a caption has been entered.
Namespace Controls.SearchGrid
Public Class frmItem

#Region "Costructor"

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.txtCaption.CharacterCasing = Rules.Setting.Common.CharacterCasing
        Me.txtName.CharacterCasing = Rules.Setting.Common.CharacterCasing
        Me.txtValue.CharacterCasing = Rules.Setting.Common.CharacterCasing

    End Sub

#End Region

#Region "Controlli"

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' An empty caption keeps the dialog open and shows an error instead of returning OK.
        If Me.txtCaption.TextLength = 0 Then
            MessageBox.Show("Inserire un'etichetta valida.", "Errore...", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

#End Region

End Class
End Namespace
