<%@ Page AutoEventWireup="false" CodeBehind="SaleReportRealTime.aspx.vb" Inherits="SaleReports_SaleReportRealTime" %>
<html>
<head id="head1" runat="server"><title></title></head>
<body>
    <form id="form1" runat="server">
        <asp:Label ID="lbDateTime" runat="server" />
    </form>
</body>
</html>
