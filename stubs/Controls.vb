' Stand-in for the maker's toolkit xPlanToolkit (not served anywhere): its edit controls.
Imports System.Windows.Forms

Namespace xPlanToolkit.Drawing.Format
    Public Class Common
        ''' <summary>The kind of a value; stored in Feature.IdType.</summary>
        Public Enum Value
            Text = 0
            Equal = 1
            Bool = 2
            [Boolean] = 2
            YesNo = 2
            DateTime = 3
            [Integer] = 4
            Number = 5
            Numeric = 6
            List = 7
            ListValue = 7
        End Enum

        Public Enum Numeric
            Int
            Int32
            Currency
        End Enum
    End Class
End Namespace

Namespace xPlanToolkit.Windows.Form
    ''' <summary>A TextBox that changes colour on focus and shows a hint while empty.</summary>
    Public Class TextBox
        Inherits System.Windows.Forms.TextBox

        Public Property BackColor_OnEnter As Color = SystemColors.Window
        Public Property BackColor_OnLeave As Color = SystemColors.Window
        Public Property ForeColorOnEmpty As Color = SystemColors.GrayText
        Private m_TextOnEmpty As String = String.Empty
        Private m_ForeColor As Color = SystemColors.WindowText
        Private m_ShowingHint As Boolean = False

        Public Property TextOnEmpty As String
            Get
                Return m_TextOnEmpty
            End Get
            Set(ByVal value As String)
                m_TextOnEmpty = value
                ShowHint()
            End Set
        End Property

        Public Property MaxLenght As Integer
            Get
                Return MaxLength
            End Get
            Set(ByVal value As Integer)
                MaxLength = value
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                If m_ShowingHint Then Return String.Empty
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                HideHint()
                MyBase.Text = value
                If Not Focused Then ShowHint()
            End Set
        End Property

        Private Sub ShowHint()
            If m_ShowingHint OrElse Focused OrElse MyBase.Text.Length > 0 OrElse String.IsNullOrEmpty(m_TextOnEmpty) Then Return
            m_ForeColor = ForeColor
            m_ShowingHint = True
            MyBase.Text = m_TextOnEmpty
            MyBase.ForeColor = ForeColorOnEmpty
        End Sub

        Private Sub HideHint()
            If Not m_ShowingHint Then Return
            m_ShowingHint = False
            MyBase.Text = String.Empty
            MyBase.ForeColor = m_ForeColor
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            HideHint()
            BackColor = BackColor_OnEnter
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            BackColor = BackColor_OnLeave
            ShowHint()
            MyBase.OnLeave(e)
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            If Not m_ShowingHint Then MyBase.OnTextChanged(e)
        End Sub
    End Class

    Public Class EmailBox
        Inherits TextBox
    End Class

    Public Class UrlBox
        Inherits TextBox
    End Class

    ''' <summary>A Label whose border, when it has one, takes BorderColor.</summary>
    Public Class Label
        Inherits System.Windows.Forms.Label

        Public Property BorderColor As Color = Color.Black

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If BorderStyle <> System.Windows.Forms.BorderStyle.None Then ControlPaint.DrawBorder(e.Graphics, ClientRectangle, BorderColor, ButtonBorderStyle.Solid)
        End Sub
    End Class

    ''' <summary>A ComboBox that changes colour on focus and selects an item by value or text.</summary>
    Public Class ComboBox
        Inherits System.Windows.Forms.ComboBox

        Public Property BackColor_OnEnter As Color = SystemColors.Window
        Public Property BackColor_OnLeave As Color = SystemColors.Window

        Public Sub FindByValue(ByVal value As String)
            ControlUtility.ComboBox.FindByValue(Me, value)
        End Sub

        Public Sub FindByText(ByVal text As String)
            SelectedIndex = FindStringExact(text)
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            BackColor = BackColor_OnEnter
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            BackColor = BackColor_OnLeave
            MyBase.OnLeave(e)
        End Sub
    End Class
End Namespace

Namespace xPlanToolkit.Windows.ControlUtility
    Public Class ComboBox
        ''' <summary>Selects the item whose ValueMember equals value; none when no item does.</summary>
        Public Shared Sub FindByValue(ByVal combo As System.Windows.Forms.ComboBox, ByVal value As String)
            For i As Integer = 0 To combo.Items.Count - 1
                Dim item As Object = combo.Items(i)
                Dim v As Object = item
                If Not String.IsNullOrEmpty(combo.ValueMember) Then
                    v = System.ComponentModel.TypeDescriptor.GetProperties(item)(combo.ValueMember).GetValue(item)
                ElseIf TypeOf item Is System.Web.UI.WebControls.ListItem Then
                    v = CType(item, System.Web.UI.WebControls.ListItem).Value
                End If
                If CStr(v) = value Then
                    combo.SelectedIndex = i
                    Return
                End If
            Next
            ' Mono takes a data-bound combo to its first item on the first -1, and to none on the second.
            combo.SelectedIndex = -1
            combo.SelectedIndex = -1
        End Sub
    End Class
End Namespace

Namespace xPlanToolkit.Windows.Form.AddressBox
    Public Class Item
        Public Name, Number, Code, City, Country, Province As String

        Public Sub New(ByVal Name As String, ByVal Number As String, ByVal Code As String, ByVal City As String, ByVal Country As String, ByVal Province As String)
            Me.Name = Name
            Me.Number = Number
            Me.Code = Code
            Me.City = City
            Me.Country = Country
            Me.Province = Province
        End Sub

        ''' <summary>One address line: "Via Roma, 1 - 00100 Roma (RM) Italia", empty parts left out.</summary>
        Public ReadOnly Property Complete As String
            Get
                Dim line As String = Join(Name, ", ", Number)
                line = Join(line, " - ", Join(Code, " ", City))
                If Not String.IsNullOrEmpty(Province) Then line = Join(line, " ", "(" & Province & ")")
                Return Join(line, " ", Country)
            End Get
        End Property

        Private Shared Function Join(ByVal a As String, ByVal separator As String, ByVal b As String) As String
            If String.IsNullOrEmpty(a) Then Return If(b, String.Empty)
            If String.IsNullOrEmpty(b) Then Return a
            Return a & separator & b
        End Function
    End Class
End Namespace

Namespace xPlanToolkit.Windows.Form.Assistant
    ''' <summary>A panel that lists the notifications it is given, newest first.</summary>
    Public Class Assistant
        Inherits System.Windows.Forms.UserControl

        Public ReadOnly Notifications As New System.Windows.Forms.ListBox

        Public Sub New()
            Notifications.Dock = DockStyle.Fill
            Controls.Add(Notifications)
        End Sub

        Public Sub Add_Notify(ByVal text As String)
            Notifications.Items.Insert(0, text)
        End Sub
    End Class
End Namespace
