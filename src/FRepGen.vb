''' <summary>
''' Refreshes its report viewer as soon as the form loads, so the report shows.
''' </summary>
Public Class FRepGen

    Private Sub FRepGen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
