''' <summary>
''' Form whose load handler makes its report viewer render the report.
''' </summary>
Public Class frmtestausdruck

    Private Sub frmtestausdruck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts report processing so the viewer shows content once opened.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
