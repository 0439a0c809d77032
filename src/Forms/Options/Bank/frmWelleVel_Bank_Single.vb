' Form for inserting or editing one bank record. The constructor stores the record id and, for a
' positive id, loads the saved values into the text boxes through Fill. The save handler copies
' every field back into a new one-row table. It then passes that table to Modify or AddNew
' depending on the same id test, so the id held in m_Id decides both loading and the kind of
' write. Pressing Escape asks whether to save before leaving.
Imports ElsaVan.Data.Common
Imports ElsaVan.Rules.Common
Imports xPlanToolkit.Windows
Imports ElsaVan.Rules

Namespace Forms.Options.Bank
Public Class frmWelleVel_Bank_Single
#Region "Constructor"
    Public Sub New(ByVal id As Int64)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        m_Id = id

        'Formattazione dei controlli in base alle regole globali
        txtABI.CharacterCasing = ElsaVan.Rules.Setting.Common.CharacterCasing
        txtAddress.CharacterCasing = ElsaVan.Rules.Setting.Common.CharacterCasing
        txtAgency.CharacterCasing = ElsaVan.Rules.Setting.Common.CharacterCasing
        txtCAB.CharacterCasing = ElsaVan.Rules.Setting.Common.CharacterCasing
        txtCC.CharacterCasing = ElsaVan.Rules.Setting.Common.CharacterCasing
        txtCIN.CharacterCasing = ElsaVan.Rules.Setting.Common.CharacterCasing
        txtEBAN.CharacterCasing = ElsaVan.Rules.Setting.Common.CharacterCasing
        txtEmail.CharacterCasing = ElsaVan.Rules.Setting.Common.CharacterCasing
        txtName.CharacterCasing = ElsaVan.Rules.Setting.Common.CharacterCasing
        txtPhone.CharacterCasing = ElsaVan.Rules.Setting.Common.CharacterCasing
        txtWEB.CharacterCasing = ElsaVan.Rules.Setting.Common.CharacterCasing

        ' A positive id means an existing record to load and later modify; zero or a negative id
        ' means a new record, and nothing is loaded.
        If m_Id > 0 Then
            Me.Text = "Modifica banca per azienda..."
            Fill()

        Else
            Me.Text = "Inserimento nuova banca per azienda..."
        End If
    End Sub
#End Region

#Region "Form Event"
    ''' <summary>
    ''' Yes goes through the save handler, including its own "Sei sicuro?" confirmation, so the form
    ''' stays open if that second question is answered No. Cancel, or closing the prompt, leaves the
    ''' form open with its edits intact.
    ''' </summary>
    Private Sub frm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Escape Then
            Select Case xPlanToolkit.Windows.Form.MessageBox.Dialog.Show("Salvare le modifiche?", "Uscita...", MessageBoxButtons.YesNoCancel, xPlanToolkit.Windows.Form.MessageBox.Dialog.Icon.Question)
                Case DialogResult.Yes : btnSave_Click(btnSave, EventArgs.Empty)
                Case DialogResult.No : Me.Close()
                Case Else
            End Select
        End If

    End Sub
#End Region

#Region "ToolStrip Button Action"
#Region "Read and Write"
    Private Sub Fill()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Only the first returned row is used. If none comes back, the indexing throws, the
            ' error dialog is shown and the boxes stay empty.
            Dim c As Common_WelleVel_BankRow = Rules.Common.Common_WelleVel_Bank.GetSingle(m_Id)(0)

            txtName.Text = c.NameComplete
            txtAddress.Text = c.AddressComplete
            txtAgency.Text = c.Agency
            txtPhone.Text = c.Phone
            txtEmail.Text = c.Email
            txtWEB.Text = c.Web
            txtCC.Text = c.CC
            txtABI.Text = c.ABI
            txtCAB.Text = c.CAB
            txtCIN.Text = c.CIN
            txtEBAN.Text = c.EBAN
            ' The balance is shown as text here and read back with CSng on save, so it is stored
            ' at Single precision.
            txtPreviousBalance.Value = CStr(c.PreviousBalance)

        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)

        Finally
            Me.Cursor = Cursors.Default

        End Try

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If xPlanToolkit.Windows.Form.MessageBox.Dialog.Show("Sei sicuro?", Me.Text, MessageBoxButtons.YesNo, xPlanToolkit.Windows.Form.MessageBox.Dialog.Icon.Question) = System.Windows.Forms.DialogResult.Yes Then
                Me.Cursor = Cursors.WaitCursor

                ' The table is built fresh and is never filled from the database, so every column
                ' is taken from the controls, including values the user left unchanged.
                Dim t As New Common_WelleVel_BankDataTable
                Dim c As Common_WelleVel_BankRow = CType(t.NewRow, Common_WelleVel_BankRow)

                ' For a new record this sets Id to m_Id, for example 0, before the row goes to
                ' AddNew.
                c.Id = m_Id
                c.ABI = txtABI.Text
                c.AddressComplete = txtAddress.Text
                c.Agency = txtAgency.Text
                c.CAB = txtCAB.Text
                c.CC = txtCC.Text
                c.CIN = txtCIN.Text
                c.EBAN = txtEBAN.Text
                c.Email = txtEmail.Text
                c.NameComplete = txtName.Text
                c.Phone = txtPhone.Text
                c.PreviousBalance = CSng(txtPreviousBalance.Value)
                c.Web = txtWEB.Text
                t.Rows.Add(c)

                If m_Id > 0 Then
                    Rules.Common.Common_WelleVel_Bank.Modify(t)

                Else
                    Rules.Common.Common_WelleVel_Bank.AddNew(t)

                End If

                ' Setting DialogResult closes the form when it was opened with ShowDialog. It is
                ' skipped if Modify or AddNew throws.
                MyBase.DialogResult = System.Windows.Forms.DialogResult.OK

            End If

        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)

        Finally
            Me.Cursor = Cursors.Default

        End Try

    End Sub
#End Region
#End Region

#Region "EndClass"
    ''' <summary>
    ''' This is set once in the constructor and read by Fill and by the save handler.
    ''' </summary>
    Private m_Id As Int64
#End Region

End Class
End Namespace
