' Stand-in for Microsoft.Reporting.WinForms.ReportViewer (not served): a plain control handed to the
' print DAOs.
Namespace Microsoft.Reporting.WinForms
    Public Class ReportViewer
        Inherits System.Windows.Forms.UserControl
    End Class
End Namespace
