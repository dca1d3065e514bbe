Partial Public Class ShowPO4Calveren
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
        Catch ex As Exception
            ' On failure, hide the report controls so only the error shows.
            ReportToolbar1.Visible = False
            rptViewer.Visible = False
            ReportToolbar1.Visible = False
            lblResult.Visible = True
            ' InnerText HTML-encodes the message, so it displays as text, not markup.
            lblResult.InnerText = ex.Message
        End Try
    End Sub
End Class
