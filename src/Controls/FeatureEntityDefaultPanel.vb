' A panel where the user picks a feature from a combo and enters a value for it, then announces
' the pair through the InsertItem event. The constructor fills the combo with every feature.
' Changing the selection loads that feature's type, which sets txtValue's Format, and for
' list-type features adds the allowed list values. The insert button builds a readable description
' from the format and raises InsertItem. Status switches between Add and Edit: it sets the button
' image, locks or unlocks the combo, and in Add mode clears the value.
Imports xPlanToolkit.Drawing.Format.Common
Imports xPlanToolkit.Windows.ControlUtility
Imports xPlanToolkit.Windows.Form

Namespace Controls
Public Class FeatureEntityDefaultPanel

#Region "Costructor"

    Public Sub New()
        Try
            ' This call is required by the Windows Form Designer.
            InitializeComponent()

            ' Add any initialization after the InitializeComponent() call.
            Me.Dock = System.Windows.Forms.DockStyle.Fill

            Me.cmbFeature_Fill()

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Declaration"

    Public Enum StatusType
        Edit
        Add
    End Enum

    ''' <summary>
    ''' The initializer does not run the Status setter, so the Add image and combo state apply only
    ''' once Status is assigned.
    ''' </summary>
    Protected m_Status As StatusType = StatusType.Add

#End Region

#Region "Popertyes"

    Public Property Status() As StatusType
        Get
            Return m_Status
        End Get
        Set(ByVal value As StatusType)
            m_Status = value

            Select Case m_Status
                Case StatusType.Add
                    Me.btnInsert.Image = My.Resources.Add
                    Me.cmbFeature.Enabled = True
                    ' Only Add clears the value; Edit keeps the current value so one passed
                    ' through SetValue stays visible.
                    Me.txtValue.Value = String.Empty

                Case StatusType.Edit
                    Me.btnInsert.Image = My.Resources.Edit
                    Me.cmbFeature.Enabled = False

            End Select
        End Set
    End Property

#End Region

#Region "Public Function"

    Public Sub SetValue(ByVal IdFeature As Long, ByVal Value As String)
        Try
            ' The id is turned into text for the lookup against the combo's values.
            xPlanToolkit.Windows.ControlUtility.ComboBox.FindByValue(cmbFeature, CStr(IdFeature))
            Me.txtValue.Value = Value

        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)

        End Try
    End Sub

#End Region

#Region "Function"

    Private Sub cmbFeature_Fill()
        Try
            Dim dtFeature As ElsaVan.Data.Setting.FeatureDataTable = ElsaVan.Rules.Setting.Feature.GetList
            ' Caption stands in for the column name here, so binding works only while each caption
            ' matches its column's name.
            Me.cmbFeature.DisplayMember = dtFeature.DescriptionColumn.Caption
            Me.cmbFeature.ValueMember = dtFeature.IdColumn.Caption
            ' DataSource is set after both members so the first bound row already shows the
            ' description and carries the id.
            Me.cmbFeature.DataSource = dtFeature

        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        End Try
    End Sub

#End Region

#Region "GestioneControlli"

    Private Sub cmbFeature_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFeature.SelectedIndexChanged
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim dtFeature As Data.Setting.FeatureDataTable

            ' Rows(0) assumes the feature exists; if it does not, the exception is caught and
            ' Finally still resets the cursor.
            dtFeature = ElsaVan.Rules.Setting.Feature.GetSingle(CLng(cmbFeature.SelectedValue))
            ' The feature's type code becomes the editor format and is then compared with the
            ' Value members.
            Me.txtValue.Format = CInt(dtFeature.Rows(0).Item(dtFeature.IdTypeColumn))

            If Me.txtValue.Format = Value.ListValue Then
                Dim dtListValue As Data.Setting.Feature_List_ValueDataTable = ElsaVan.Rules.Setting.Feature_List_Value.GetListFromFeature(CLng(cmbFeature.SelectedValue))

                ' Each list value becomes an item whose Value is its Id and whose Text is its list
                ' text, and ListValueFill runs after all are added.
                For Each rowListValue As ElsaVan.Data.Setting.Feature_List_ValueRow In dtListValue.Rows
                    Dim oListItem As New System.Web.UI.WebControls.ListItem

                    oListItem.Value = CStr(rowListValue.Id)
                    oListItem.Text = rowListValue.ListValue

                    txtValue.ListValue.Add(oListItem)
                Next

                txtValue.ListValueFill()
            End If

            Me.txtValue.Focus()

        Catch ex As Exception

        Finally
            Me.Cursor = Cursors.Default

        End Try
    End Sub

#End Region

#Region "ToolStripButton"

    Public Event InsertItem(ByVal IdFeature As Long, ByVal FeatureDescription As String, ByVal FeatureValue As String, ByVal FeatureValueDescription As String)

#End Region

#Region "Control"

    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        Try
            Dim FeatureValueDescription As String

            ' For a YesNo value of "True", CBool gives True and the description is "Si"; list
            ' features use the selected item's text; any other format reuses the raw value.
            Select Case txtValue.Format
                Case Value.YesNo
                    If CBool(txtValue.Value) Then
                        FeatureValueDescription = "Si"
                    Else
                        FeatureValueDescription = "No"
                    End If

                Case Value.ListValue
                    FeatureValueDescription = txtValue.ListValueSelected

                Case Else
                    FeatureValueDescription = txtValue.Value

            End Select

            ' Listeners receive the id, the combo's shown text, the raw value and the readable
            ' description.
            RaiseEvent InsertItem(CLng(cmbFeature.SelectedValue), cmbFeature.Text, txtValue.Value, FeatureValueDescription)

        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)

        End Try
    End Sub

#End Region

End Class
End Namespace
