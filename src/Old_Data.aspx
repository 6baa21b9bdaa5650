<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="Old_Data.aspx.vb" Inherits="Torroza.Data" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server">
    <title>Old Data</title>
    <style type="text/css">
        body { font-family: Verdana, Arial, sans-serif; font-size: 0.8em; }
        table { border-collapse: collapse; }
        td, th { padding: 2px 4px; white-space: nowrap; }
    </style>
</head>
<body>
    <form id="form1" runat="server">
    <asp:ScriptManager ID="ScriptManager1" runat="server" />
    <p><a href="Default.aspx">Home</a></p>
    <h2>Old Data</h2>
    <asp:UpdatePanel ID="UpdatePanel1" runat="server">
        <ContentTemplate>
            <asp:GridView ID="GridView1" runat="server" AutoGenerateColumns="True" DataSourceID="ObjectDataSource1" EmptyDataText="No readings." />
            <asp:Timer ID="Timer1" runat="server" Interval="60000" />
        </ContentTemplate>
    </asp:UpdatePanel>
    <asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="Torroza.DataSet1TableAdapters.TorrozaDataTableAdapter" SelectMethod="GetData" />
    </form>
</body>
</html>
