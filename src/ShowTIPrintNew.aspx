<%@ Page Language="C#" AutoEventWireup="false" Inherits="Fennoren.TI.Transaction.ShowTIPrintNew" %>
<%@ Register Assembly="DevExpress.XtraReports" Namespace="DevExpress.XtraReports.Web" TagPrefix="dxxr" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server">
    <title>Transfer In Print</title>
</head>
<body>
    <form id="form1" runat="server">
        <span id="lblResult" runat="server" visible="false"></span>
        <dxxr:ReportToolbar ID="rptToolbar" runat="server" />
        <dxxr:ReportViewer ID="rptViewer" runat="server" />
        <dxxr:ReportToolbar ID="Reporttoolbar1" runat="server" />
    </form>
</body>
</html>
