Imports System.Windows.Forms

''' <summary>
''' Acts on the windows that the code under test opens, like a user would: each step waits until
''' its window is the topmost one, then acts on it. A window that never comes makes Finish fail,
''' and after 15 seconds without a step (or with a window that no step expects) the windows it did not find open are closed, so no modal loop hangs the run.
''' </summary>
Public Class Driver
    Private ReadOnly Steps As New Queue(Of KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)))
    Private WithEvents Ticker As New Timer With {.Interval = 50}
    Private LastStep As Date = Now
    Private Pending As Boolean = False
    Private TimedOut As Boolean = False
    Private Failure As Exception
    Public ReadOnly Seen As New List(Of String)

    Private ReadOnly Before As New List(Of Form)
    Private LastActed, LastTop As Form
    Private TopSince As Date = Now
    Private OtherSince As Boolean = True

    Public Sub New()
        Before.AddRange(Application.OpenForms.Cast(Of Form))
        Ticker.Start()
    End Sub

    Public Function [Then](Of T As Form)(ByVal action As Action(Of T)) As Driver
        Return [Then](Function(f) TypeOf f Is T, Sub(f) action(CType(f, T)))
    End Function

    Public Function [Then](ByVal match As Func(Of Form, Boolean), ByVal action As Action(Of Form)) As Driver
        Steps.Enqueue(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(match, action))
        Return Me
    End Function

    ''' <summary>Presses the button of the toolkit's message box that gives this result.</summary>
    Public Function Answer(ByVal result As DialogResult) As Driver
        Return [Then](Of xPlanToolkit.Windows.Form.MessageBox.Dialog)(Sub(d)
                                                                         Seen.Add(d.Text & ": " & String.Join(" ", d.Controls.OfType(Of Label).Select(Function(l) l.Text)))
                                                                         Click(d, result)
                                                                     End Sub)
    End Function

    ''' <summary>Closes Windows Forms' own message box, noting its text.</summary>
    Public Function CloseMessageBox() As Driver
        Return [Then](Function(f) f.GetType().Name = "MessageBoxForm", Sub(f)
                                                                           Seen.Add(f.Text)
                                                                           f.Close()
                                                                       End Sub)
    End Function

    ''' <summary>Types into the first text field of a window (a file dialog, an input box) and confirms it.</summary>
    Public Function Type(ByVal text As String) As Driver
        Return [Then](Function(f) f.GetType().Namespace = "System.Windows.Forms" OrElse f.GetType().Namespace.StartsWith("Microsoft.VisualBasic"), Sub(f)
                                                                                                                                                  Seen.Add(f.Text)
                                                                                                                                                  Dim box As Control = Find(Of ComboBox)(f, Function(c) c.DropDownStyle <> ComboBoxStyle.DropDownList)
                                                                                                                                                  If box Is Nothing Then box = Find(Of TextBox)(f)
                                                                                                                                                  box.Text = text
                                                                                                                                                  f.AcceptButton.PerformClick()
                                                                                                                                              End Sub)
    End Function

    Public Shared Function Find(Of T As Control)(ByVal parent As Control, Optional ByVal match As Func(Of T, Boolean) = Nothing) As T
        For Each c As Control In parent.Controls
            If TypeOf c Is T AndAlso c.Visible AndAlso (match Is Nothing OrElse match(CType(c, T))) Then Return CType(c, T)
            Dim inner As T = Find(c, match)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ''' <summary>A part of a window that its designer keeps Friend, such as a grid or a button.</summary>
    Public Shared Function Part(Of T)(ByVal owner As Object, ByVal name As String) As T
        Return CType(owner.GetType().GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(owner), T)
    End Function

    ''' <summary>A key pressed on a control, as its KeyDown handlers (and a form's KeyPreview) see it.</summary>
    Public Shared Sub PressKey(ByVal target As Control, ByVal key As Keys)
        target.GetType().GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, {New KeyEventArgs(key)})
    End Sub

    Public Shared Sub Click(ByVal parent As Control, ByVal result As DialogResult)
        For Each c As Control In parent.Controls
            Dim b As System.Windows.Forms.Button = TryCast(c, System.Windows.Forms.Button)
            If b IsNot Nothing AndAlso b.DialogResult = result Then b.PerformClick() : Return
            Click(c, result)
        Next
    End Sub

    Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        If Pending Then Return
        Dim top As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Visible)
        If top IsNot LastActed Then OtherSince = True
        If top IsNot LastTop Then LastTop = top : TopSince = Now
        ' The window of the last step may still be closing: the next step waits for the next window.
        ' A new window gets a moment to settle before it is used.
        Dim ready As Boolean = top IsNot Nothing AndAlso (top IsNot LastActed OrElse OtherSince) AndAlso (Now - TopSince).TotalMilliseconds > 300
        If Steps.Count = 0 AndAlso (top Is Nothing OrElse Before.Contains(top)) Then
            LastStep = Now
        ElseIf Steps.Count > 0 AndAlso ready AndAlso Steps.Peek().Key(top) Then
            Dim s = Steps.Dequeue()
            LastActed = top
            OtherSince = False
            LastStep = Now
            Pending = True
            ' Run after this tick returns: a step that opens a modal window lets the next ticks come.
            top.BeginInvoke(New MethodInvoker(Sub()
                                                  Pending = False
                                                  Try
                                                      s.Value.Invoke(top)
                                                  Catch ex As Exception
                                                      Failure = ex
                                                      CloseAll()
                                                  End Try
                                              End Sub))
        ElseIf (Now - LastStep).TotalSeconds > 15 Then
            TimedOut = True
            CloseAll()
        End If
    End Sub

    Private Sub CloseAll()
        Steps.Clear()
        For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
            If Not Before.Contains(Application.OpenForms(i)) Then Application.OpenForms(i).Dispose()
        Next
    End Sub

    ''' <summary>Pumps messages until every step has run.</summary>
    Public Sub Finish()
        While (Steps.Count > 0 OrElse Pending) AndAlso Not TimedOut
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Ticker.Stop()
        If Failure IsNot Nothing Then Throw New Exception("a step failed", Failure)
        Assert.False(TimedOut, "a window did not come")
    End Sub
End Class
