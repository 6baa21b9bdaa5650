<%@ Page Title="Admin" Language="VB" AutoEventWireup="false" CodeBehind="Default.aspx.vb" Inherits="Torroza._Default1" %>

<asp:Content ID="HeaderContent" runat="server" ContentPlaceHolderID="HeadContent">
</asp:Content>
<asp:Content ID="BodyContent" runat="server" ContentPlaceHolderID="MainContent">
    <h2>Admin</h2>
    <ul>
        <li><a href="Users.aspx">Users</a></li>
        <asp:LoginView runat="server">
            <RoleGroups>
                <asp:RoleGroup Roles="Superuser">
                    <ContentTemplate>
                        <li><a href="ErrorDetails.aspx">Error Details</a></li>
                        <li><a href="AdjustPM1.aspx">Adjust PM1</a></li>
                    </ContentTemplate>
                </asp:RoleGroup>
            </RoleGroups>
        </asp:LoginView>
    </ul>
</asp:Content>
