Imports System.Windows.Forms

''' <summary>
''' Acts on the windows that the code under test opens, like a user would, one step per window in
''' the order given; a window that never comes makes Finish fail, and after 15 seconds without a
''' step every open window is closed so that no modal loop hangs the run.
''' </summary>
Public Class Driver
    Private ReadOnly Steps As New Queue(Of KeyValuePair(Of Type, Action(Of Form)))
    Private WithEvents Ticker As New Timer With {.Interval = 50}
    Private LastStep As Date = Now
    Private TimedOut As Boolean = False
    Private Failure As Exception
    Public ReadOnly Seen As New List(Of String)

    Public Sub New()
        Ticker.Start()
    End Sub

    Public Function [Then](Of T As Form)(ByVal action As Action(Of T)) As Driver
        Steps.Enqueue(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) action(CType(f, T))))
        Return Me
    End Function

    ''' <summary>Presses the button of the message box that gives this result.</summary>
    Public Function Answer(ByVal result As DialogResult) As Driver
        Return [Then](Of xPlanToolkit.Windows.Form.MessageBox.Dialog)(Sub(d)
                                                                         Seen.Add(d.Text & ": " & String.Join(" ", d.Controls.OfType(Of Label).Select(Function(l) l.Text)))
                                                                         Click(d, result)
                                                                     End Sub)
    End Function

    ''' <summary>A part of a window that its designer keeps Friend, such as a grid or a button.</summary>
    Public Shared Function Part(Of T)(ByVal owner As Object, ByVal name As String) As T
        Return CType(owner.GetType().GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(owner), T)
    End Function

    ''' <summary>A key pressed on the window, as its KeyPreview sees it.</summary>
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
        If Steps.Count = 0 Then Return
        For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
            Dim f As Form = Application.OpenForms(i)
            If f.Visible AndAlso Steps.Peek().Key.IsInstanceOfType(f) Then
                Dim s = Steps.Dequeue()
                LastStep = Now
                ' Run after this tick returns: a step that opens a modal window lets the next ticks come.
                f.BeginInvoke(New MethodInvoker(Sub()
                                                    Try
                                                        s.Value.Invoke(f)
                                                    Catch ex As Exception
                                                        Failure = ex
                                                        CloseAll()
                                                    End Try
                                                End Sub))
                Return
            End If
        Next
        If (Now - LastStep).TotalSeconds > 15 Then
            TimedOut = True
            CloseAll()
        End If
    End Sub

    Private Sub CloseAll()
        Steps.Clear()
        For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
            Application.OpenForms(i).Dispose()
        Next
    End Sub

    ''' <summary>Pumps messages until every step has run.</summary>
    Public Sub Finish()
        While Steps.Count > 0 AndAlso Not TimedOut
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Ticker.Stop()
        If Failure IsNot Nothing Then Throw New Exception("a step failed", Failure)
        Assert.False(TimedOut, "a window did not come")
    End Sub
End Class
