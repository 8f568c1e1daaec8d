<%@ Page AutoEventWireup="false" CodeBehind="Pub_0004.aspx.vb" Inherits="Bridge.Pub_0004" %>
<!DOCTYPE html>
<html>
<head><title>Bridge</title></head>
<body>
<form runat="server">
<table>
<tr><td></td><td><asp:Label ID="lbl_N" runat="server" Text="N" /></td><td></td></tr>
<tr><td><asp:Label ID="lbl_W" runat="server" Text="W" /></td><td></td><td><asp:Label ID="lbl_E" runat="server" Text="E" /></td></tr>
<tr><td></td><td><asp:Label ID="lbl_S" runat="server" Text="S" /></td><td></td></tr>
</table>
</form>
</body>
</html>
