<%@ Page AutoEventWireup="false" Inherits="Fennoren.TO.Transaction.ShowMelvoTor" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server">
    <title>Stock Transfer Out</title>
</head>
<body>
    <form id="form1" runat="server">
        <div id="lblError" runat="server"></div>
        <dx:ReportToolbar ID="ReportToolbar1" runat="server" />
        <dx:ReportViewer ID="rptViewer" runat="server" />
        <asp:Label ID="lblResult" runat="server" Visible="false" />
    </form>
</body>
</html>
