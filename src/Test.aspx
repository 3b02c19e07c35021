<%@ Page Language="C#" AutoEventWireup="false" Inherits="Fennoren.TO.Transaction.Test" %>
<%@ Register Assembly="DevExpress" Namespace="DevExpress.XtraReports.Web" TagPrefix="dxxr" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server">
    <title>Transfer out copy</title>
</head>
<body>
    <form id="form1" runat="server">
        <div id="lblResult" runat="server"></div>
        <dxxr:ReportToolbar ID="rptToolbar" runat="server" />
        <dxxr:ReportViewer ID="rptViewer" runat="server" />
        <dxxr:ReportToolbar ID="Reporttoolbar1" runat="server" />
    </form>
</body>
</html>
