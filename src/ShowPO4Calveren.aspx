<%@ Page Language="C#" AutoEventWireup="false" Inherits="Fennoren.PO.Transaction.ShowPO4Calveren" %>
<%@ Register Assembly="DevExpress.XtraReports.v8.2" Namespace="DevExpress.XtraReports.Web" TagPrefix="dxxr" %>
<!DOCTYPE html>
<html>
<head runat="server">
    <title>Purchase Order</title>
</head>
<body>
    <form id="form1" runat="server">
        <dxxr:ReportToolbar ID="ReportToolbar1" runat="server" ReportViewerID="rptViewer" />
        <dxxr:ReportViewer ID="rptViewer" runat="server" />
        <div id="lblResult" runat="server" visible="false"></div>
    </form>
</body>
</html>
