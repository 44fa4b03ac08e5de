' Stand-in for Microsoft.Reporting.WinForms (the report viewer, not served here): a plain
' control with only the members frmReport calls.
Namespace Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport

        Public Sub RefreshReport()
        End Sub

        Public Function PrintDialog() As DialogResult
            Return DialogResult.Cancel
        End Function

    End Class

    Public Class LocalReport

        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String

        Public Function Render(ByVal format As String, ByVal deviceInfo As String, ByRef mimeType As String, ByRef encoding As String, ByRef fileNameExtension As String, ByRef streams As String(), ByRef warnings As Warning()) As Byte()
            Throw New NotSupportedException(format)
        End Function

    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class Warning
        Public Property Message As String
    End Class

End Namespace
