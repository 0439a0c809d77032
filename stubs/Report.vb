' Stand-in for the maker's toolkit xPlanToolkit (not served anywhere): its report dialog.
' The report renderer is not rebuilt: this plain dialog shows the report's path, display mode,
' parameters and data tables instead of rendering the report.
Imports System.Windows.Forms

Namespace xPlanToolkit.Windows.Form.Report
    Public Class DataSourceObject
        Public Name As String
        Public Value As Object

        Public Sub New(ByVal Name As String, ByVal Value As Object)
            Me.Name = Name
            Me.Value = Value
        End Sub
    End Class

    Public Class Dialog
        Inherits System.Windows.Forms.Form

        Public Enum DisplayMode
            Preview
            Normal
        End Enum

        Public ReadOnly DataSources As List(Of DataSourceObject)
        Public ReportPath As String
        Public Parameters As New List(Of Microsoft.Reporting.WinForms.ReportParameter)
        Public Mode As DisplayMode = DisplayMode.Preview
        Public ReadOnly Content As New System.Windows.Forms.TextBox

        Public Sub New(ByVal title As String, ByVal dataSources As List(Of DataSourceObject), ByVal mdiParent As System.Windows.Forms.Form)
            Me.Text = title
            Me.DataSources = If(dataSources, New List(Of DataSourceObject))
            If mdiParent IsNot Nothing AndAlso mdiParent.IsMdiContainer Then Me.MdiParent = mdiParent
            Content.Multiline = True
            Content.ReadOnly = True
            Content.ScrollBars = ScrollBars.Both
            Content.Dock = DockStyle.Fill
            Controls.Add(Content)
        End Sub

        Public WriteOnly Property SetDisplayMode As DisplayMode
            Set(ByVal value As DisplayMode)
                Mode = value
            End Set
        End Property

        Public WriteOnly Property SetParameters As List(Of Microsoft.Reporting.WinForms.ReportParameter)
            Set(ByVal value As List(Of Microsoft.Reporting.WinForms.ReportParameter))
                Parameters = value
            End Set
        End Property

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            Dim lines As New List(Of String)
            lines.Add("Report: " & ReportPath & If(System.IO.File.Exists(ReportPath), "", " (non trovato)"))
            lines.Add("Modalità: " & Mode.ToString)
            For Each p As Microsoft.Reporting.WinForms.ReportParameter In Parameters
                lines.Add("Parametro " & p.Name & " = " & String.Join(", ", p.Values.ToArray()))
            Next
            For Each ds As DataSourceObject In DataSources
                Dim t As System.Data.DataTable = TryCast(ds.Value, System.Data.DataTable)
                lines.Add("Dati " & ds.Name & ": " & If(t Is Nothing, "", t.Rows.Count & " righe"))
            Next
            Content.Lines = lines.ToArray()
            MyBase.OnLoad(e)
        End Sub
    End Class
End Namespace

' Stand-in for ReportViewer's Microsoft.Reporting.WinForms.ReportParameter (not served).
Namespace Microsoft.Reporting.WinForms
    ''' <summary>
    ''' Values is a List(Of String) here, where ReportViewer's ReportParameter holds a
    ''' StringCollection. Only the name-and-value constructor exists here, while ReportViewer's
    ''' class can also be built with no arguments, with the name alone, with a string array of
    ''' values or with a Visible flag. ReportViewer's class also has a Visible property, which this
    ''' stub lacks.
    ''' </summary>
    Public Class ReportParameter
        Public Property Name As String
        Public ReadOnly Property Values As New List(Of String)

        Public Sub New(ByVal name As String, ByVal value As String)
            Me.Name = name
            Values.Add(value)
        End Sub
    End Class
End Namespace
