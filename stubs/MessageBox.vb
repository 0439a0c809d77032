' Stand-in for the maker's toolkit xPlanToolkit (not served anywhere): its message box.
' A plain modal form with the text, the caption and the buttons asked for; it returns the button pressed.
Namespace xPlanToolkit.Windows.Form.MessageBox
    Public Class Dialog
        Inherits System.Windows.Forms.Form

        Public Shadows Enum Icon
            [Stop]
            Warning
            Question
            Info
            Exclamation
            [Error]
        End Enum

        Private ReadOnly m_Text As New System.Windows.Forms.Label
        Private ReadOnly m_Buttons As New System.Windows.Forms.FlowLayoutPanel

        Private Sub New(ByVal text As String, ByVal caption As String, ByVal buttons As System.Windows.Forms.MessageBoxButtons, ByVal icon As Icon)
            Me.Text = caption
            Me.Name = "xPlanToolkitMessageBox"
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.MinimizeBox = False
            Me.MaximizeBox = False
            Me.ClientSize = New Size(380, 150)
            m_Text.Text = "[" & icon.ToString & "] " & text
            m_Text.Dock = System.Windows.Forms.DockStyle.Fill
            m_Text.Padding = New System.Windows.Forms.Padding(10)
            m_Buttons.Dock = System.Windows.Forms.DockStyle.Bottom
            m_Buttons.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
            m_Buttons.Height = 36
            Dim results() As System.Windows.Forms.DialogResult
            Select Case buttons
                Case System.Windows.Forms.MessageBoxButtons.OKCancel
                    results = {System.Windows.Forms.DialogResult.OK, System.Windows.Forms.DialogResult.Cancel}
                Case System.Windows.Forms.MessageBoxButtons.YesNo
                    results = {System.Windows.Forms.DialogResult.Yes, System.Windows.Forms.DialogResult.No}
                Case System.Windows.Forms.MessageBoxButtons.YesNoCancel
                    results = {System.Windows.Forms.DialogResult.Yes, System.Windows.Forms.DialogResult.No, System.Windows.Forms.DialogResult.Cancel}
                Case System.Windows.Forms.MessageBoxButtons.RetryCancel
                    results = {System.Windows.Forms.DialogResult.Retry, System.Windows.Forms.DialogResult.Cancel}
                Case System.Windows.Forms.MessageBoxButtons.AbortRetryIgnore
                    results = {System.Windows.Forms.DialogResult.Abort, System.Windows.Forms.DialogResult.Retry, System.Windows.Forms.DialogResult.Ignore}
                Case Else
                    results = {System.Windows.Forms.DialogResult.OK}
            End Select
            For Each r As System.Windows.Forms.DialogResult In results.Reverse()
                Dim b As New System.Windows.Forms.Button
                b.Text = r.ToString
                b.DialogResult = r
                ' The first button takes the focus, as in a Windows message box.
                b.TabIndex = Array.IndexOf(results, r)
                m_Buttons.Controls.Add(b)
            Next
            Me.AcceptButton = CType(m_Buttons.Controls(m_Buttons.Controls.Count - 1), System.Windows.Forms.IButtonControl)
            Me.CancelButton = CType(m_Buttons.Controls(0), System.Windows.Forms.IButtonControl)
            Me.Controls.Add(m_Text)
            Me.Controls.Add(m_Buttons)
        End Sub

        Public Overloads Shared Function Show(ByVal ex As Exception) As System.Windows.Forms.DialogResult
            Return Show(ex.Message, "Si sono verificati i seguenti errori:", System.Windows.Forms.MessageBoxButtons.OK, Icon.Error)
        End Function

        Public Overloads Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As System.Windows.Forms.MessageBoxButtons, ByVal icon As Icon) As System.Windows.Forms.DialogResult
            Using d As New Dialog(text, caption, buttons, icon)
                Return d.ShowDialog()
            End Using
        End Function
    End Class
End Namespace
