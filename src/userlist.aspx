<%@ Page Language="vb" Inherits="SAXT.userlist" %>
<%@ Register TagPrefix="uc" TagName="Header" Src="Header.ascx" %>
<%@ Register TagPrefix="uc" TagName="Footer" Src="Footer.ascx" %>
<html>
<head><title>Users</title></head>
<body>
<form id="Form1" runat="server">
<uc:Header id="Header2" runat="server" />
<table border="1">
<tr><th><asp:Localize id="locSessionState" runat="server" Text="Session State" /></th>
<th><asp:Localize id="locLogonName" runat="server" Text="Logon Name" /></th>
<th><asp:Localize id="locAuditID" runat="server" Text="Audit ID" /></th>
<th><asp:Localize id="locEncyclopedia" runat="server" Text="Encyclopedia" /></th>
<th><asp:Localize id="locLogonTime" runat="server" Text="Logon Time" /></th>
<th><asp:Localize id="locLastAction" runat="server" Text="Last Action" /></th></tr>
<asp:Label id="lblOutput" runat="server" />
</table>
<uc:Footer id="Footer1" runat="server" />
</form>
</body>
</html>
