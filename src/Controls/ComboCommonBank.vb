Imports xPlanToolkit.Windows.ControlUtility
Imports ElsaVan.Forms.Options.Bank
Imports xPlanToolkit.Windows.Form
Namespace Controls
    ''' <summary>
    ''' User control that pairs a bank drop-down with a link label. The link opens the bank
    ''' registration screen and reloads the list when that screen returns OK.
    ''' </summary>
    Public Class ComboCommonBank
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' Raised once for each inner combo selection change, including changes caused by rebinding
        ''' in cmb_Fill. Only the EventArgs are passed, not a sender.
        ''' </summary>
        Public Event SelectedIndexChanged(ByVal e As System.EventArgs)

        '================================================================================================
        ' NOME...........: ComboCommonBank
        ' DESCRIÇAO......: Classe de Combobox contendo tabela genérica de Banco
        '                  e LinkLabel para cadastro desta.
        ' MANUTENÇOES....:
        '================================================================================================

#Region "Contrutor"

        Public Sub New()
            ' This call is required by the Windows Form Designer.
            InitializeComponent()
            ' The fill runs on every construction, including when the designer creates the
            ' control. Any failure is shown by cmb_Fill and leaves the list empty.
            cmb_Fill()

            ' Add any initialization after the InitializeComponent() call.
        End Sub
#End Region

#Region "Properties"
        Public Property SelectedValue() As Object
            '------------------------------------------------------------------------------------------------
            ' NOME...........: SelectedValue
            ' DESCRIÇAO......: seleciona um Combo.Value
            ' MANUTENÇOES....:
            '------------------------------------------------------------------------------------------------
            Get
                Return cmb.SelectedValue
            End Get
            Set(ByVal value As Object)
                ' CStr turns Nothing into an empty string before the lookup.
                cmb.FindByValue(CStr(value))
            End Set
        End Property
        Public Property SelectedName() As String
            '------------------------------------------------------------------------------------------------
            ' NOME...........: SelectedName
            ' DESCRIÇAO......: seleciona um Combo.Text
            ' MANUTENÇOES....:
            '------------------------------------------------------------------------------------------------
            Get
                If Not IsNothing(cmb.SelectedItem) Then
                    Dim dt As New Data.Common.Common_WelleVel_BankDataTable
                    ' The empty table is built only to read the column caption. The selected item
                    ' is indexed by that caption, so the caption must equal the column name in the
                    ' bound table.
                    Return cmb.SelectedItem(dt.NameCompleteColumn.Caption)
                Else
                    ' With no selection this returns an empty string, never Nothing.
                    Return String.Empty
                End If
            End Get
            Set(ByVal value As String)
                cmb.FindByText(value)
            End Set
        End Property
        Public Property BtnWidth() As Integer
            '------------------------------------------------------------------------------------------------
            ' NOME...........: BtnWidth
            ' DESCRIÇAO......: seta ou retorna a largura do LinkLabel
            ' MANUTENÇOES....:
            '------------------------------------------------------------------------------------------------
            Get
                Return Me.btn.Width
            End Get
            Set(ByVal value As Integer)
                Me.btn.Width = value
            End Set
        End Property
        Public Property BtnPadding() As Padding
            '------------------------------------------------------------------------------------------------
            ' NOME...........: BtnPadding
            ' DESCRIÇAO......: seta ou retorna o Padding do LinkLabel
            ' MANUTENÇOES....:
            '------------------------------------------------------------------------------------------------
            Get
                Return Me.btn.Padding
            End Get
            Set(ByVal value As Padding)
                Me.btn.Padding = value
            End Set
        End Property
        Public Property BtnTextAlign() As System.Drawing.ContentAlignment
            '------------------------------------------------------------------------------------------------
            ' NOME...........: BtnTextAlign
            ' DESCRIÇAO......: seta ou retorna o alinhamento do texto do LinkLabel
            ' MANUTENÇOES....:
            '------------------------------------------------------------------------------------------------
            Get
                Return Me.btn.TextAlign
            End Get
            Set(ByVal value As System.Drawing.ContentAlignment)
                Me.btn.TextAlign = value
            End Set
        End Property
        Public Property BtnText() As String
            '------------------------------------------------------------------------------------------------
            ' NOME...........: BtnText
            ' DESCRIÇAO......: seta ou retorna o texto do LinkLabel
            ' MANUTENÇOES....:
            '------------------------------------------------------------------------------------------------
            Get
                Return Me.btn.Text
            End Get
            Set(ByVal value As String)
                Me.btn.Text = value
            End Set
        End Property
#End Region

#Region "Métodos"
        Private Sub cmb_Fill()
            '------------------------------------------------------------------------------------------------
            ' NOME...........: cmb_Fill
            ' DESCRIÇAO......: Cria um datatable para o Combo
            ' MANUTENÇOES....:
            '------------------------------------------------------------------------------------------------
            Try
                ' Verifica se controle existe
                If IsNothing(Me.cmb) Then
                    ' Stops the fill when the inner combo does not exist yet.
                    Exit Sub
                End If

                ' Cria DataTable
                Dim dt As Data.Common.Common_WelleVel_BankDataTable = ElsaVan.Rules.Common.Common_WelleVel_Bank.GetList

                ' Display and value members are set before DataSource, so the first bind already
                ' uses them. Both are named by column Caption, which must match the column names.
                Me.cmb.DisplayMember = dt.NameCompleteColumn.Caption
                Me.cmb.ValueMember = dt.IdColumn.Caption
                Me.cmb.DataSource = dt
            Catch ex As Exception
                ' Erro
                MessageBox.Dialog.Show(ex)
            End Try
        End Sub

        Private Sub cmb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb.SelectedIndexChanged
            RaiseEvent SelectedIndexChanged(e)
        End Sub
#End Region

#Region "Click"
        Private Sub btn_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles btn.LinkClicked
            '------------------------------------------------------------------------------------------------
            ' NOME...........: btn_LinkClicked
            ' DESCRIÇAO......: Ao clicar chama tela de cadastro
            ' MANUTENÇOES....:
            '------------------------------------------------------------------------------------------------
            Try
                ' Cria classe e propriedades
                Dim oWelleVel_Bank As New frmWelleVel_Bank
                oWelleVel_Bank.DoubleClickModify = False
                oWelleVel_Bank.StartPosition = FormStartPosition.CenterScreen

                ' Only an OK result reloads the list and selects the returned Id. Any other result
                ' leaves the list and the current selection unchanged.
                If oWelleVel_Bank.ShowDialog() = DialogResult.OK Then
                    ' re-executa o Fill do combo e seta valor
                    cmb_Fill()
                    ' This runs after the refill, so the new bank's Id can be found in the fresh
                    ' list.
                    cmb.FindByValue(oWelleVel_Bank.Id)
                End If

                oWelleVel_Bank.Dispose()
                oWelleVel_Bank = Nothing
            Catch ex As Exception
                ' erro
                MessageBox.Dialog.Show(ex)
            End Try
        End Sub
#End Region

#Region "ReQuery"
        ''' <summary>
        ''' Public reload using the same fill as construction, with the same handling of errors.
        ''' </summary>
        Public Sub ReQuery()
            cmb_Fill()
        End Sub
#End Region

    End Class
End Namespace
