<%@ Page Language="C#" AutoEventWireup="false" Inherits="Bridge.Apelaciones" %>
<!DOCTYPE html>
<html>
<head><title>Apelaciones</title></head>
<body>
<form id="Form1" method="post" runat="server">
<asp:Table id="tab_Apelaciones" runat="server" />
</form>
</body>
</html>
