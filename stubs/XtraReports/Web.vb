' Stand-in for DevExpress.XtraReports.Web (no registry serves it): the viewer writes its report as HTML.
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraReports.Web

    Public Class ReportViewer
        Inherits WebControl
        Public Property Report As XtraReport

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Protected Overrides Sub RenderContents(ByVal Writer As HtmlTextWriter)
            Report.WriteHtml(Writer)
        End Sub
    End Class

    Public Class ReportToolbar
        Inherits WebControl
    End Class

End Namespace
