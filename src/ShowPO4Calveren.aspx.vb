' Builds a report from query-string values when the page loads and shows it in the viewer; if any
' step throws, it hides the viewer and toolbar and shows the error text instead.
Partial Public Class ShowPO4Calveren
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Dim po As New DradaVio
            po.StoreCode = Request.QueryString("StoreCode")
            ' The date must match yyyy-MM-dd exactly, so any other format or a missing value
            ' throws and falls into the Catch.
            po.TransactionDate = Date.ParseExact(Request.QueryString("TransactionDate"), "yyyy-MM-dd", CultureInfo.InvariantCulture)
            po.TransactionNumber = Request.QueryString("TransactionNumber")
            po.IsPending = Request.QueryString("IsPending")
            rptViewer.Report = po.CreatePrint()
        Catch ex As Exception
            ReportToolbar1.Visible = False
            rptViewer.Visible = False
            ReportToolbar1.Visible = False
            ' The exception message is the user's only feedback here.
            lblResult.Visible = True
            lblResult.InnerText = ex.Message
        End Try
    End Sub
End Class
