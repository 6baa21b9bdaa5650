<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="RawData1.aspx.vb" Inherits="Torroza.RawData1" %>
<%@ Register Assembly="BasicFrame.WebControls.BDPLite" Namespace="BasicFrame.WebControls" TagPrefix="BDP" %>
<%@ Register Assembly="MKB.TimePicker" Namespace="MKB.TimePicker" TagPrefix="MKB" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server">
    <title>Raw Data</title>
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
    <h2>Raw Data</h2>
    <p>
        Export from <BDP:BDPLite ID="Startdate" runat="server" /> <MKB:TimeSelector ID="StartTime" runat="server" />
        to <BDP:BDPLite ID="EndDate" runat="server" /> <MKB:TimeSelector ID="EndTime" runat="server" />
        <asp:Button ID="Button1" runat="server" Text="Export CSV" />
    </p>
    <asp:UpdatePanel ID="UpdatePanel1" runat="server">
        <ContentTemplate>
            <asp:GridView ID="GridView1" runat="server" AutoGenerateColumns="True" DataSourceID="SqlDataSource1" EmptyDataText="No readings." />
            <asp:Timer ID="Timer1" runat="server" Interval="60000" />
        </ContentTemplate>
    </asp:UpdatePanel>
    <asp:SqlDataSource ID="SqlDataSource1" runat="server" ConnectionString="<%$ ConnectionStrings:evocodbConnectionString %>" />
    </form>
</body>
</html>
