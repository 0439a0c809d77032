' A collapsible filter panel. InsertItem adds an Item as a new ControlTable row, with a caption
' label in column 0 and the Item's own control in column 1. Each Item's value changes are
' forwarded as FilterChanged, carrying the whole item list. btnPanel toggles pnlControl, switching
' the height between the header alone and the header plus 30 pixels per item.
Namespace Controls.SearchGrid
Public Class SearchGrid

#Region "Constructor"

    Public Sub New()

        ' La chiamata è richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        Me.BackColor = Color.Transparent
        Me.BackgroundImage = My.Resources.header_menu
        Me.BackgroundImageLayout = ImageLayout.Stretch
        ' Toggles pnlControl once, so its starting state is the opposite of what
        ' InitializeComponent set, and sizes the height to match.
        btnPanel_Click(btnPanel, EventArgs.Empty)
    End Sub

#End Region

#Region "CONSTRUCTION"

    Private m_Items As New List(Of Item)
    Private m_Tooltip As New ToolTip
#End Region

#Region "Methods"

    Public Sub InsertItem(ByVal caption As String, ByVal DisplayMember As String, ByVal fieldvalue As String, Optional ByVal type As xPlanToolkit.Drawing.Format.Common.Value = xPlanToolkit.Drawing.Format.Common.Value.Equal, Optional ByVal DataSource As DataTable = Nothing, Optional ByVal ValueMember As String = "", Optional ByVal SelectAll As Boolean = True)

        Try
            Dim I As New Item(caption, DisplayMember, fieldvalue, type, DataSource, ValueMember, SelectAll)
            m_Items.Add(I)

            ControlTable.RowCount = m_Items.Count

            Dim lbl As New Label()
            lbl.Text = I.Caption
            lbl.TextAlign = ContentAlignment.MiddleRight
            lbl.Dock = DockStyle.Fill

            m_Tooltip.SetToolTip(lbl, I.Caption)

            ' IndexOf finds the row of the item just appended, which is its position in m_Items.
            ControlTable.Controls.Add(lbl, 0, m_Items.IndexOf(I))

            AddHandler I.FieldValue_Changed, AddressOf FieldValue_Changed

            ControlTable.RowStyles.Add(New RowStyle(SizeType.Absolute, 28))
            ControlTable.Controls.Add(I.Control, 1, m_Items.IndexOf(I))

            ' Height grows only while the panel is open; for example, three items with a 25-pixel
            ' pnlTop give 3 * 30 + 25 + 4 = 119.
            Me.Height = If(pnlControl.Visible, m_Items.Count * 30 + Me.pnlTop.Height + 4, Me.pnlTop.Height)

        Catch ex As Exception
            ' Errors are shown in a dialog rather than rethrown, so a failure partway through can
            ' leave the item in m_Items without all its row controls.
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        End Try

    End Sub

    Public Sub SetItemValue(ByVal Index As Integer, ByVal value As String)
        Try
            m_Items(Index).FieldValue = value
        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        End Try
    End Sub


#End Region

#Region "Event"

    ''' <summary>
    ''' Handlers receive m_Items itself, so every item's current value is available at once.
    ''' </summary>
    Public Event FilterChanged(ByVal items As List(Of Item))

    ''' <summary>
    ''' The new value is ignored; each change re-sends all items instead.
    ''' </summary>
    Private Sub FieldValue_Changed(ByVal value As String)
        Try
            RaiseEvent FilterChanged(m_Items)
        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        End Try
    End Sub

    Private Sub btnPanel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPanel.Click

        pnlControl.Visible = Not pnlControl.Visible

        If pnlControl.Visible Then
            ToolTip1.SetToolTip(Me.btnPanel, "Chiudi riquadro")
            btnPanel.ImageIndex = 0
            Me.Height = m_Items.Count * 30 + Me.pnlTop.Height + 4

        Else
            ToolTip1.SetToolTip(Me.btnPanel, "Apri riquadro")
            btnPanel.ImageIndex = 1
            Me.Height = Me.pnlTop.Height
        End If

    End Sub

#End Region

End Class
End Namespace
