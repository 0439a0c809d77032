' Keeps one assistant form, set through SetAssistant, and passes notification text to it,
' discarding any exception such as no assistant being set yet.
Namespace Rules.Common
Public Module Assistant
    Private m_Assistant As xPlanToolkit.Windows.Form.Assistant.Assistant
    Public Sub SetAssistant(ByVal assistant As xPlanToolkit.Windows.Form.Assistant.Assistant)
        m_Assistant = assistant
    End Sub
    Public Sub Add_Notify(ByVal text As Object)
        Try
            m_Assistant.Add_Notify(CType(text, String))
        Catch ex As Exception

        End Try
    End Sub

End Module
End Namespace
