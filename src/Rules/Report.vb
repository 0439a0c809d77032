Imports xPlanToolkit.Windows.Form.Report
Imports Microsoft.Reporting.WinForms

Namespace Rules
    Public Module Report
        ''' <summary>
        ''' Preview and Normal differ only in the display mode they pass on to Done.
        ''' </summary>
        Public Sub Preview(ByVal EntityNameParent As String, ByVal EntityName As String, ByVal ReportName As String, ByVal DataSource As List(Of DataSourceObject), Optional ByVal Title As String = "", Optional ByVal MdiParent As Form = Nothing, Optional ByVal Parameters As List(Of ReportParameter) = Nothing)
            Done(EntityNameParent, EntityName, ReportName, DataSource, Title, Dialog.DisplayMode.Preview, MdiParent, Parameters)
        End Sub

        Public Sub Normal(ByVal EntityNameParent As String, ByVal EntityName As String, ByVal ReportName As String, ByVal DataSource As List(Of DataSourceObject), Optional ByVal Title As String = "", Optional ByVal MdiParent As Form = Nothing, Optional ByVal Parameters As List(Of ReportParameter) = Nothing)
            Done(EntityNameParent, EntityName, ReportName, DataSource, Title, Dialog.DisplayMode.Normal, MdiParent, Parameters)
        End Sub

        ''' <summary>
        ''' Builds the report path as ServerPath\Reports\EntityNameParent\[EntityName\]ReportName.
        ''' For example, server "S", parent "Sales", an empty entity name and report "Inv.rdlc" give
        ''' S\Reports\Sales\Inv.rdlc. The dialog opens maximized and is shown without blocking the
        ''' caller.
        ''' </summary>
        Private Sub Done(ByVal EntityNameParent As String, ByVal EntityName As String, ByVal ReportName As String, ByVal DataSource As List(Of DataSourceObject), Optional ByVal Title As String = "", Optional ByVal DisplayMode As Dialog.DisplayMode = Dialog.DisplayMode.Preview, Optional ByVal MdiParent As Form = Nothing, Optional ByVal Parameters As List(Of ReportParameter) = Nothing)
            Title = "Anteprima di stampa: " & Title

            Dim rd As New Dialog(Title, DataSource, MdiParent)
            rd.WindowState = FormWindowState.Maximized
            Dim ReportPath As String = String.Empty
            ReportPath = System.IO.Path.Combine(ElsaVan.Rules.Setting.SettingArchive.ServerPath, "Reports")
            ReportPath = System.IO.Path.Combine(ReportPath, EntityNameParent)
            ' EntityName must not be Nothing, because .Length is read here. An empty string skips
            ' this path level.
            If EntityName.Length > 0 Then ReportPath = System.IO.Path.Combine(ReportPath, EntityName)
            ReportPath = System.IO.Path.Combine(ReportPath, ReportName)
            rd.ReportPath = ReportPath
            rd.SetDisplayMode = DisplayMode
            ' Report parameters are assigned only when a list is supplied.
            If Not IsNothing(Parameters) Then
                rd.SetParameters = Parameters
            End If
            rd.Show()
        End Sub
    End Module
End Namespace
