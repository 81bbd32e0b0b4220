<%@ Page AutoEventWireup="false" Inherits="Fennoren.Bill.Transaction.ShowObdaTo" %>
<%@ Register Assembly="DevExpress.XtraReports.Stub" Namespace="DevExpress.XtraReports.Web" TagPrefix="dxxr" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server">
    <title>Bill Copy</title>
</head>
<body>
    <form id="frmPrint" runat="server">
        <dxxr:ReportToolbar ID="rptToolbar" runat="server" />
        <dxxr:ReportViewer ID="rptViewer" runat="server" />
        <dxxr:ReportToolbar ID="Reporttoolbar1" runat="server" />
    </form>
</body>
</html>
