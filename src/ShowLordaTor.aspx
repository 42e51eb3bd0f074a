<%@ Page Language="C#" AutoEventWireup="false" Inherits="Fennoren.PO.Transaction.ShowLordaTor" %>
<%@ Register Assembly="DevExpress.XtraReports" Namespace="DevExpress.XtraReports.Web" TagPrefix="dxxr" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server">
    <title>Purchase Order</title>
</head>
<body>
    <form id="frmPrint" runat="server">
        <dxxr:ReportToolbar ID="rptToolbar" runat="server" />
        <dxxr:ReportViewer ID="rptViewer" runat="server" />
        <dxxr:ReportToolbar ID="Reporttoolbar1" runat="server" />
    </form>
</body>
</html>
