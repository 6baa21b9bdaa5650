<%@ Page Title="Change Password" Language="VB" AutoEventWireup="false" CodeBehind="ChangePasswordSuccess.aspx.vb" Inherits="Torroza.ChangePasswordSuccess" %>

<asp:Content ID="HeaderContent" runat="server" ContentPlaceHolderID="HeadContent">
</asp:Content>
<asp:Content ID="BodyContent" runat="server" ContentPlaceHolderID="MainContent">
    <h2>Change Password</h2>
    <p>Your password has been changed successfully.</p>
</asp:Content>
