' Defines the entries of a search grid and the design-time editor for a list of them. Each Item
' pairs a caption and a field name with a MultiBox input that its constructor builds, and exposes
' that control's value as FieldValue. It also forwards the control's value changes and text
' changes as a single FieldValue_Changed event. ItemsEditor lets the Windows Forms designer edit a
' List(Of Item) in a modal frmItemsEditor dialog. It hands the list to the dialog and takes the
' dialog's list back only when the dialog closes with OK.
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Drawing.Design
Imports System.Windows.Forms.Design
Imports System.Security.Permissions
Imports System.Web.UI.WebControls
Imports xPlanToolkit.Windows.Form
Imports xPlanToolkit.Drawing.Format
Imports System.Web

Namespace Controls.SearchGrid

#Region "Item class"

    <Serializable()> _
    Public Class Item

        Private m_Caption As String
        Private m_DisplayMember As String
        ''' <summary>
        ''' WithEvents attaches the ValueChanged and TextChanged handlers below to whichever
        ''' MultiBox this field holds, including one assigned later through the Control property.
        ''' </summary>
        Private WithEvents m_Control As MultiBox

        Public Event FieldValue_Changed(ByVal value As String)

#Region "Properties"

        <Description("Etichetta")> _
        Public Property Caption() As String
            Get
                Return m_Caption
            End Get
            Set(ByVal value As String)
                m_Caption = value
            End Set
        End Property

        <Description("Nome del campo")> _
        Public Property DisplayMember() As String
            Get
                Return m_DisplayMember
            End Get
            Set(ByVal value As String)
                m_DisplayMember = value
            End Set
        End Property

        ''' <summary>
        ''' Reads and writes go straight to the MultiBox, so m_Control must be set before this
        ''' property is used.
        ''' </summary>
        <Description("Valore del campo")> _
        Public Property FieldValue() As String
            Get
                Return m_Control.Value
            End Get
            Set(ByVal value As String)
                m_Control.Value = value
            End Set
        End Property

        <Description("Controllo")> _
        Public Property Control() As MultiBox
            Get
                Return m_Control
            End Get
            Set(ByVal value As MultiBox)
                m_Control = value
            End Set
        End Property

#End Region

        ''' <summary>
        ''' For the List type, DataSource must be given, with columns named by ValueMember and
        ''' DisplayMember. Each row becomes one list entry with that value and text. Other types
        ''' skip the list setup.
        ''' </summary>
        Public Sub New(ByVal caption As String, _
                       ByVal DisplayMember As String, _
                       ByVal fieldvalue As String, _
                       Optional ByVal type As xPlanToolkit.Drawing.Format.Common.Value = xPlanToolkit.Drawing.Format.Common.Value.Text, _
                       Optional ByVal DataSource As DataTable = Nothing, _
                       Optional ByVal ValueMember As String = "", _
                       Optional ByVal ForceSelect As Boolean = True)

            m_Caption = caption
            m_DisplayMember = DisplayMember

            m_Control = New MultiBox
            m_Control.Format = type
            m_Control.Multiline = False
            m_Control.Dock = DockStyle.Fill

            Select Case type
                Case xPlanToolkit.Drawing.Format.Common.Value.List
                    ' With ForceSelect, the empty list value is set to an empty string before the
                    ' entries are filled.
                    If ForceSelect = True Then
                        m_Control.ListValueEmpty = String.Empty
                    End If

                    For Each dr As DataRow In DataSource.Rows
                        Dim itm As New System.Web.UI.WebControls.ListItem
                        itm.Value = dr(ValueMember)
                        itm.Text = dr(DisplayMember)
                        m_Control.ListValue.Add(itm)
                    Next dr

                    m_Control.ListValueFill()

            End Select

            ' The initial value is applied last, once any list entries are in place.
            m_Control.Value = fieldvalue
        End Sub

        Public Overrides Function ToString() As String
            Return m_Caption
        End Function

        ''' <summary>
        ''' This handler and the TextChanged handler both forward to FieldValue_Changed. An
        ''' exception thrown by a subscriber is caught here and shown, so it does not propagate into
        ''' the control.
        ''' </summary>
        Private Sub m_Control_ValueChanged(ByVal Value As String) Handles m_Control.ValueChanged
            Try
                RaiseEvent FieldValue_Changed(Value)
            Catch ex As Exception
                MessageBox.Dialog.Show(ex)
            End Try
        End Sub

        ''' <summary>
        ''' Passes the control's current Value rather than its raw text.
        ''' </summary>
        Private Sub m_Control_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_Control.TextChanged
            Try
                RaiseEvent FieldValue_Changed(m_Control.Value)
            Catch ex As Exception
                MessageBox.Dialog.Show(ex)
            End Try
        End Sub

    End Class

#End Region

#Region "Item Editor"

    Public Class ItemsEditor

        Inherits UITypeEditor

        Public Overrides Function GetEditStyle(ByVal context As ITypeDescriptorContext) As UITypeEditorEditStyle
            Return UITypeEditorEditStyle.Modal
        End Function

        ''' <summary>
        ''' Without the designer's editor service no dialog can be shown, so a new empty list is
        ''' returned. Otherwise the dialog receives the same list instance, not a copy, so additions
        ''' and deletions made in the dialog act on that list directly. On OK the form's list is
        ''' returned. Otherwise the incoming value is returned, which stays Nothing if none was
        ''' passed.
        ''' </summary>
        Public Overrides Function EditValue(ByVal context As ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object
            Dim service As IWindowsFormsEditorService = CType(provider.GetService(GetType(IWindowsFormsEditorService)), IWindowsFormsEditorService)
            If service Is Nothing Then Return New List(Of Item)

            Dim ColItems As List(Of Item)

            If value Is Nothing Then
                ColItems = New List(Of Item)
            Else
                ColItems = CType(value, List(Of Item))
            End If

            Dim f As New frmItemsEditor
            f.m_Items = ColItems

            If service.ShowDialog(f) = DialogResult.OK Then
                value = f.m_Items
            End If
            f.Dispose()

            Return value
        End Function

    End Class

#End Region

End Namespace
