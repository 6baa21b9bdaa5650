<%@ Page Title="Profile" Language="VB" AutoEventWireup="false" CodeBehind="Profile.aspx.vb" Inherits="Torroza.Profile" %>

<asp:Content ID="HeaderContent" runat="server" ContentPlaceHolderID="HeadContent">
</asp:Content>
<asp:Content ID="BodyContent" runat="server" ContentPlaceHolderID="MainContent">
    <h2>Profile</h2>
    <table>
        <tr><td>Username:</td><td><asp:Label ID="lblUsername" runat="server" /></td></tr>
        <tr><td>Salutation:</td><td>
            <asp:DropDownList ID="drpSalutation" runat="server" Enabled="false">
                <asp:ListItem Value="" Text="" />
                <asp:ListItem>Mr</asp:ListItem>
                <asp:ListItem>Mrs</asp:ListItem>
                <asp:ListItem>Ms</asp:ListItem>
                <asp:ListItem>Miss</asp:ListItem>
                <asp:ListItem>Dr</asp:ListItem>
            </asp:DropDownList></td></tr>
        <tr><td>First Name:</td><td><asp:TextBox ID="txtFirstName" runat="server" ReadOnly="true" /></td></tr>
        <tr><td>Surname:</td><td><asp:TextBox ID="txtSurname" runat="server" ReadOnly="true" /></td></tr>
        <tr><td>Phone:</td><td><asp:TextBox ID="txtPhone" runat="server" ReadOnly="true" /></td></tr>
        <tr><td>Mobile:</td><td><asp:TextBox ID="txtMobile" runat="server" ReadOnly="true" /></td></tr>
        <tr><td>Email:</td><td><asp:TextBox ID="txtEmail" runat="server" ReadOnly="true" /></td></tr>
        <tr><td>Role:</td><td><asp:DropDownList ID="drpRoles" runat="server" Enabled="false" /></td></tr>
    </table>
</asp:Content>
