''' <summary>
''' Shows a report file written by ReportBuilder.writefile1.
''' </summary>
Public Class ReportViewer

End Class
