' Stand-in for the Microsoft Report Viewer (Microsoft.Reporting.WinForms), which no package
' registry here serves; it is compiled into the program off Windows only. It renders no RDLC:
' RefreshReport shows the report file it was handed and the rows of each data source, as text.
Imports System.Collections.ObjectModel
Imports System.Text

Namespace Global.Microsoft.Reporting.WinForms

    Public Enum ProcessingMode
        Local
    End Enum

    Public Class ReportDataSource
        Public ReadOnly Property Name As String
        Public ReadOnly Property Value As DataTable

        Public Sub New(ByVal name As String, ByVal dataSourceValue As DataTable)
            Me.Name = name
            Me.Value = dataSourceValue
        End Sub
    End Class

    Public Class LocalReport
        Public Property ReportPath As String
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly m_txtReport As New TextBox

        Public Property ProcessingMode As ProcessingMode
        Public ReadOnly Property LocalReport As New LocalReport

        Public Sub New()
            m_txtReport.Multiline = True
            m_txtReport.ReadOnly = True
            m_txtReport.WordWrap = False
            m_txtReport.ScrollBars = ScrollBars.Both
            m_txtReport.Dock = DockStyle.Fill
            Controls.Add(m_txtReport)
        End Sub

        Public Sub RefreshReport()
            Dim sbText As New StringBuilder

            sbText.AppendLine("Report: " & LocalReport.ReportPath)
            For Each oSource As ReportDataSource In LocalReport.DataSources
                sbText.AppendLine()
                sbText.AppendLine(oSource.Name & ":")
                If oSource.Value Is Nothing Then Continue For
                For Each oRow As DataRow In oSource.Value.Rows
                    Dim asFields As New List(Of String)
                    For Each oColumn As DataColumn In oSource.Value.Columns
                        asFields.Add(oColumn.ColumnName & "=" & oRow(oColumn).ToString())
                    Next
                    sbText.AppendLine(String.Join("; ", asFields))
                Next
            Next
            m_txtReport.Text = sbText.ToString()
        End Sub
    End Class

End Namespace
