' Stand-in for DevExpress XtraReports 8.2 web controls (DevExpress.XtraReports.Web): the viewer renders the
' printed report as plain HTML, a block per printed band; the toolbar renders an empty element.
Imports System.Web
Imports System.Web.UI
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraReports.Web

    Public Class ReportViewer
        Inherits Control

        Public Property Report As XtraReport

        Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
            writer.Write("<div class=""ReportViewer"">")
            If Report IsNot Nothing Then
                For Each band As PrintedBand In Report.CreateDocument()
                    writer.Write("<div class=""" & band.Band.GetType().Name & """>")
                    For Each text As String In band.Texts
                        writer.Write("<div>" & HttpUtility.HtmlEncode(text).Replace(vbCrLf, vbLf).Replace(vbLf, "<br />") & "</div>")
                    Next
                    writer.Write("</div>")
                Next
            End If
            writer.Write("</div>")
        End Sub
    End Class

    Public Class ReportToolbar
        Inherits Control

        Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
            writer.Write("<div class=""ReportToolbar""></div>")
        End Sub
    End Class

End Namespace
