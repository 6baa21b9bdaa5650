<%@ Page Title="Adjust PM1" Language="VB" AutoEventWireup="false" CodeBehind="AdjustPM1.aspx.vb" Inherits="Torroza.AdjustPM1" %>

<asp:Content ID="HeaderContent" runat="server" ContentPlaceHolderID="HeadContent">
</asp:Content>
<asp:Content ID="BodyContent" runat="server" ContentPlaceHolderID="MainContent">
    <h2>Adjust PM1</h2>
    <table>
        <tr><td>Hardware ID:</td><td><asp:TextBox ID="txtHardwareID" runat="server" /></td></tr>
        <tr><td>Add to PM1:</td><td><asp:TextBox ID="txtAdjustAmount" runat="server" /></td></tr>
        <tr><td>Where PM1 is below:</td><td><asp:TextBox ID="txtWhereAmount" runat="server" /></td></tr>
    </table>
    <p><asp:Button ID="btnDisplayQuery" runat="server" Text="Display Query" /></p>
    <asp:Panel ID="pnlShowQuery" runat="server" Visible="false">
        <p><asp:Label ID="Label1" runat="server" /></p>
        <p><asp:Button ID="btnRunQuery" runat="server" Text="Run Query" /></p>
    </asp:Panel>
</asp:Content>
