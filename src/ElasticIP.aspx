<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="ElasticIP.aspx.vb" Inherits="Torroza.ElasticIP" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server">
    <title>Elastic IP</title>
</head>
<body>
    <form id="form1" runat="server">
    <p>The Elastic IP address was assigned to this server.</p>
    </form>
</body>
</html>
