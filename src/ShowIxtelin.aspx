<%@ Page Language="C#" AutoEventWireup="false" Inherits="Fennoren.PO.Transaction.ShowIxtelin" %>
<%@ Register Assembly="DevExpress.XtraReports.v8.2" Namespace="DevExpress.XtraReports.Web" TagPrefix="dxxr" %>
<%-- Language is C# only for the class that ASP.NET generates from this markup: Debian's Mono has no
     Visual Basic page compiler. The markup holds no code; the page's code is VB, in ShowIxtelin.aspx.vb. --%>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server">
    <title>Purchase Order</title>
</head>
<body>
    <form id="frmPrint" runat="server">
        <dxxr:ReportToolbar ID="ReportToolbar1" runat="server" />
        <dxxr:ReportViewer ID="rptViewer" runat="server" />
        <div id="lblResult" runat="server" visible="false"></div>
    </form>
</body>
</html>
