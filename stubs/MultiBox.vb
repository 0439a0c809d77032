' Stand-in for the maker's toolkit xPlanToolkit (not served anywhere): its one-value editor.
' Format picks the editor: text, yes/no, date, whole or decimal number, list.
Imports System.Windows.Forms
Imports Kind = xPlanToolkit.Drawing.Format.Common.Value
Imports Numeric = xPlanToolkit.Drawing.Format.Common.Numeric

Namespace xPlanToolkit.Windows.Form
    Public Class MultiBox
        Inherits System.Windows.Forms.UserControl

        Public Event ValueChanged(ByVal Value As String)

        Private m_Format As Kind = Kind.Text
        Private m_Editor As Control
        Private m_Setting As Boolean = False
        Private m_ListValue As New List(Of System.Web.UI.WebControls.ListItem)

        Public Property Caption As String = String.Empty
        Public Property BackColor_OnEnter As Color = SystemColors.Window
        Public Property BackColor_OnLeave As Color = SystemColors.Window
        Public Property ControlBackColor As Color = SystemColors.Window
        Public Property ControlForeColor As Color = SystemColors.WindowText
        Public Property DateFormat As DateTimePickerFormat = DateTimePickerFormat.Short
        Public Property DropDownStyle As ComboBoxStyle = ComboBoxStyle.DropDownList
        Public Property Multiline As Boolean = False
        Public Property ScrollBars As ScrollBars = ScrollBars.None
        Public Property TextAlign As HorizontalAlignment = HorizontalAlignment.Left
        Public Property MaxLenght As Integer = 32767
        Public Property NumericFormat As Numeric = Numeric.Int32
        Public Property NumDigitAfterDecimal As Short = 0
        Public Property ValueOnError As String = "0"
        ''' <summary>When set, the list starts with an empty entry showing this text.</summary>
        Public Property ListValueEmpty As String = Nothing

        Public Sub New()
            Me.Size = New Size(150, 21)
            CreateEditor()
        End Sub

        Public ReadOnly Property ListValue As List(Of System.Web.UI.WebControls.ListItem)
            Get
                Return m_ListValue
            End Get
        End Property

        ''' <summary>Picks the editor; the list values are cleared.</summary>
        Public Property Format As Kind
            Get
                Return m_Format
            End Get
            Set(ByVal value As Kind)
                m_Format = value
                m_ListValue.Clear()
                CreateEditor()
            End Set
        End Property

        Private ReadOnly Property IsWhole As Boolean
            Get
                Return m_Format = Kind.Integer OrElse (m_Format = Kind.Numeric AndAlso NumericFormat <> Numeric.Currency)
            End Get
        End Property

        Private Sub CreateEditor()
            If m_Editor IsNot Nothing Then
                Controls.Remove(m_Editor)
                m_Editor.Dispose()
            End If
            Select Case m_Format
                Case Kind.Bool
                    Dim c As New CheckBox
                    AddHandler c.CheckedChanged, AddressOf Editor_Changed
                    m_Editor = c
                Case Kind.DateTime
                    Dim d As New DateTimePicker
                    d.Format = DateFormat
                    AddHandler d.ValueChanged, AddressOf Editor_Changed
                    m_Editor = d
                Case Kind.List
                    Dim c As New System.Windows.Forms.ComboBox
                    c.DropDownStyle = ComboBoxStyle.DropDownList
                    AddHandler c.SelectedIndexChanged, AddressOf Editor_Changed
                    m_Editor = c
                Case Else
                    Dim t As New System.Windows.Forms.TextBox
                    t.Multiline = Multiline
                    t.ScrollBars = ScrollBars
                    t.MaxLength = MaxLenght
                    t.TextAlign = If(m_Format = Kind.Text OrElse m_Format = Kind.Equal, TextAlign, HorizontalAlignment.Right)
                    AddHandler t.TextChanged, AddressOf Editor_Changed
                    AddHandler t.Leave, AddressOf Number_Leave
                    m_Editor = t
            End Select
            m_Editor.BackColor = ControlBackColor
            m_Editor.ForeColor = ControlForeColor
            m_Editor.Dock = DockStyle.Fill
            AddHandler m_Editor.Enter, Sub() m_Editor.BackColor = BackColor_OnEnter
            AddHandler m_Editor.Leave, Sub() m_Editor.BackColor = BackColor_OnLeave
            Controls.Add(m_Editor)
        End Sub

        ''' <summary>Fills the list editor from ListValue.</summary>
        Public Sub ListValueFill()
            Dim c As System.Windows.Forms.ComboBox = TryCast(m_Editor, System.Windows.Forms.ComboBox)
            If c Is Nothing Then Return
            m_Setting = True
            c.Items.Clear()
            If ListValueEmpty IsNot Nothing Then c.Items.Add(New System.Web.UI.WebControls.ListItem(ListValueEmpty, String.Empty))
            For Each item As System.Web.UI.WebControls.ListItem In m_ListValue
                c.Items.Add(item)
            Next
            If c.Items.Count > 0 Then c.SelectedIndex = 0
            m_Setting = False
        End Sub

        ''' <summary>The shown text of the chosen list item.</summary>
        Public ReadOnly Property ListValueSelected As String
            Get
                Dim c As System.Windows.Forms.ComboBox = TryCast(m_Editor, System.Windows.Forms.ComboBox)
                If c Is Nothing OrElse c.SelectedItem Is Nothing Then Return String.Empty
                Return CType(c.SelectedItem, System.Web.UI.WebControls.ListItem).Text
            End Get
        End Property

        ''' <summary>"True"/"False", a date, a number in the current culture, a list item's Value, or the text.</summary>
        Public Property Value As String
            Get
                Select Case m_Format
                    Case Kind.Bool
                        Return CType(m_Editor, CheckBox).Checked.ToString
                    Case Kind.DateTime
                        Return CType(m_Editor, DateTimePicker).Value.ToShortDateString
                    Case Kind.List
                        Dim item As Object = CType(m_Editor, System.Windows.Forms.ComboBox).SelectedItem
                        If item Is Nothing Then Return String.Empty
                        Return CType(item, System.Web.UI.WebControls.ListItem).Value
                    Case Kind.Text, Kind.Equal
                        Return m_Editor.Text
                    Case Else
                        Return FormatNumber(m_Editor.Text)
                End Select
            End Get
            Set(ByVal value As String)
                m_Setting = True
                Try
                    Select Case m_Format
                        Case Kind.Bool
                            Dim b As Boolean
                            CType(m_Editor, CheckBox).Checked = Boolean.TryParse(value, b) AndAlso b
                        Case Kind.DateTime
                            Dim d As Date
                            If Date.TryParse(value, d) Then CType(m_Editor, DateTimePicker).Value = d
                        Case Kind.List
                            ControlUtility.ComboBox.FindByValue(CType(m_Editor, System.Windows.Forms.ComboBox), value)
                        Case Kind.Text, Kind.Equal
                            m_Editor.Text = value
                        Case Else
                            m_Editor.Text = FormatNumber(value)
                    End Select
                Finally
                    m_Setting = False
                End Try
            End Set
        End Property

        Private Function FormatNumber(ByVal text As String) As String
            Dim n As Decimal
            If Not Decimal.TryParse(text, Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture, n) Then Return ValueOnError
            If IsWhole Then Return Decimal.Round(n).ToString(Globalization.CultureInfo.CurrentCulture)
            Return n.ToString("F" & NumDigitAfterDecimal, Globalization.CultureInfo.CurrentCulture)
        End Function

        Private Sub Number_Leave(ByVal sender As Object, ByVal e As EventArgs)
            If m_Format <> Kind.Text AndAlso m_Format <> Kind.Equal Then Value = Value
        End Sub

        Private Sub Editor_Changed(ByVal sender As Object, ByVal e As EventArgs)
            If m_Setting Then Return
            RaiseEvent ValueChanged(Value)
            OnTextChanged(EventArgs.Empty)
        End Sub
    End Class
End Namespace
