' Stand-in for Microsoft.Reporting.WinForms (a report renderer that no registry here serves).
' It keeps what the program hands it and, on RefreshReport, shows the report parameters and the
' rows of each bound data source in a grid, so a person sees what the report received. It renders
' no report layout.
Namespace Microsoft.Reporting.WinForms

    Public Enum ZoomMode
        FullPage
        PageWidth
        Percent
    End Enum

    Public Class ReportParameter
        Public Sub New(ByVal name As String, ByVal value As String)
            Me.Name = name
            Values.Add(value)
        End Sub

        Public Property Name As String
        Public ReadOnly Property Values As New List(Of String)
    End Class

    Public Class ReportDataSource
        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            Me.Name = name
            Me.Value = value
        End Sub

        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public Property ReportPath As String
        Public Property ReportEmbeddedResource As String
        Public Property EnableHyperlinks As Boolean
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Public ReadOnly Property Parameters As New List(Of ReportParameter)

        Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
            For Each p As ReportParameter In parameters
                Me.Parameters.RemoveAll(Function(old) old.Name = p.Name)
                Me.Parameters.Add(p)
            Next
        End Sub
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Public Property ShowExportButton As Boolean
        Public Property ZoomMode As ZoomMode
        Public ReadOnly Property LocalReport As New LocalReport

        Public Sub RefreshReport()
            Controls.Clear()
            Dim layout As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False}
            Dim header As String = IO.Path.GetFileName(If(LocalReport.ReportPath, LocalReport.ReportEmbeddedResource))
            For Each p As ReportParameter In LocalReport.Parameters
                header &= Environment.NewLine & p.Name & ": " & String.Join(", ", p.Values)
            Next
            layout.Controls.Add(New Label With {.Text = header, .AutoSize = True})
            For Each source As ReportDataSource In LocalReport.DataSources
                layout.Controls.Add(New Label With {.Text = source.Name, .AutoSize = True})
                layout.Controls.Add(New DataGridView With {.DataSource = source.Value, .ReadOnly = True, .AllowUserToAddRows = False, .Width = Math.Max(400, Width - 30), .Height = 250})
            Next
            Controls.Add(layout)
        End Sub
    End Class
End Namespace
