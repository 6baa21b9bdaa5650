<%@ Page Title="Users" Language="VB" AutoEventWireup="false" CodeBehind="Users.aspx.vb" Inherits="Torroza.Users" %>

<asp:Content ID="HeaderContent" runat="server" ContentPlaceHolderID="HeadContent">
    <style type="text/css">
        .userlist { float: left; width: 220px; margin-right: 24px; }
        .userdetails { overflow: hidden; }
        .errors { color: #c00; }
    </style>
</asp:Content>
<asp:Content ID="BodyContent" runat="server" ContentPlaceHolderID="MainContent">
    <asp:ScriptManager ID="ScriptManager1" runat="server" />
    <asp:UpdateProgress ID="UpdateProgress1" runat="server" AssociatedUpdatePanelID="UpdatePanel1">
        <ProgressTemplate>Loading...</ProgressTemplate>
    </asp:UpdateProgress>
    <h2>Users</h2>
    <div class="userlist">
        <p><asp:TextBox ID="txtSearchUsers" runat="server" AutoPostBack="true" />
            <asp:LinkButton ID="LinkButton1" runat="server" Text="Search" /></p>
        <p>Company: <asp:DropDownList ID="drpFilterCompany" runat="server" AutoPostBack="true" /></p>
        <p><a href="Users.aspx">Add a new user</a></p>
        <asp:Label ID="lblUsers" runat="server" />
    </div>
    <div class="userdetails">
    <asp:UpdatePanel ID="UpdatePanel1" runat="server">
        <ContentTemplate>
            <asp:Panel ID="pnlAddUser" runat="server">
                <h3>Add User</h3>
                <table>
                    <tr><td>Username:</td><td><asp:TextBox ID="txtAddUserName" runat="server" /></td></tr>
                    <tr><td>Password:</td><td><asp:TextBox ID="txtPassword" runat="server" TextMode="Password" /></td></tr>
                    <tr><td>Confirm Password:</td><td><asp:TextBox ID="txtConfirmPassword" runat="server" TextMode="Password" /></td></tr>
                    <tr><td>Salutation:</td><td>
                        <asp:DropDownList ID="drpAddSalutation" runat="server">
                            <asp:ListItem Value="" Text="" />
                            <asp:ListItem>Mr</asp:ListItem>
                            <asp:ListItem>Mrs</asp:ListItem>
                            <asp:ListItem>Ms</asp:ListItem>
                            <asp:ListItem>Miss</asp:ListItem>
                            <asp:ListItem>Dr</asp:ListItem>
                        </asp:DropDownList></td></tr>
                    <tr><td>First Name:</td><td><asp:TextBox ID="txtAddFirstName" runat="server" /></td></tr>
                    <tr><td>Surname:</td><td><asp:TextBox ID="txtAddSurname" runat="server" /></td></tr>
                    <tr><td>Phone:</td><td><asp:TextBox ID="txtAddPhone" runat="server" /></td></tr>
                    <tr><td>Mobile:</td><td><asp:TextBox ID="txtAddMobile" runat="server" /></td></tr>
                    <tr><td>Email:</td><td><asp:TextBox ID="txtAddEmail" runat="server" /></td></tr>
                    <tr><td>Role:</td><td><asp:DropDownList ID="drpAddRoles" runat="server" /></td></tr>
                    <tr><td>Company:</td><td><asp:DropDownList ID="drpAddCompany" runat="server" AutoPostBack="true" /></td></tr>
                </table>
                <asp:Panel ID="pnlAddAddCompany" runat="server" Visible="false">
                    <h4>New Company</h4>
                    <table>
                        <tr><td>Company Name:</td><td><asp:TextBox ID="txtAddCompanyName" runat="server" /></td></tr>
                        <tr><td>Address:</td><td><asp:TextBox ID="txtAddAddress1" runat="server" /></td></tr>
                        <tr><td></td><td><asp:TextBox ID="txtAddAddress2" runat="server" /></td></tr>
                        <tr><td></td><td><asp:TextBox ID="txtAddAddress3" runat="server" /></td></tr>
                        <tr><td>Town:</td><td><asp:TextBox ID="txtAddTown" runat="server" /></td></tr>
                        <tr><td>County:</td><td><asp:TextBox ID="txtAddCounty" runat="server" /></td></tr>
                        <tr><td>Post Code:</td><td><asp:TextBox ID="txtAddPostCode" runat="server" /></td></tr>
                        <tr><td>Phone:</td><td><asp:TextBox ID="txtAddCompanyPhone" runat="server" /></td></tr>
                        <tr><td>Email:</td><td><asp:TextBox ID="txtAddCompanyEmail" runat="server" /></td></tr>
                    </table>
                </asp:Panel>
                <p class="errors"><asp:Label ID="lblAddErrors" runat="server" /></p>
                <asp:Button ID="Button1" runat="server" Text="Add User" />
            </asp:Panel>
            <asp:Panel ID="pnlEditUser" runat="server" Visible="false">
                <h3>Edit User</h3>
                <table>
                    <tr><td>Username:</td><td><asp:Label ID="lblUsername" runat="server" /></td></tr>
                    <tr><td>Salutation:</td><td>
                        <asp:DropDownList ID="drpSalutation" runat="server">
                            <asp:ListItem Value="" Text="" />
                            <asp:ListItem>Mr</asp:ListItem>
                            <asp:ListItem>Mrs</asp:ListItem>
                            <asp:ListItem>Ms</asp:ListItem>
                            <asp:ListItem>Miss</asp:ListItem>
                            <asp:ListItem>Dr</asp:ListItem>
                        </asp:DropDownList></td></tr>
                    <tr><td>First Name:</td><td><asp:TextBox ID="txtFirstName" runat="server" /></td></tr>
                    <tr><td>Surname:</td><td><asp:TextBox ID="txtSurname" runat="server" /></td></tr>
                    <tr><td>Phone:</td><td><asp:TextBox ID="txtPhone" runat="server" /></td></tr>
                    <tr><td>Mobile:</td><td><asp:TextBox ID="txtMobile" runat="server" /></td></tr>
                    <tr><td>Email:</td><td><asp:TextBox ID="txtEmail" runat="server" /></td></tr>
                    <tr><td>Role:</td><td><asp:DropDownList ID="drpRoles" runat="server" /></td></tr>
                    <tr><td>Company:</td><td><asp:DropDownList ID="drpCompany" runat="server" AutoPostBack="true" /></td></tr>
                </table>
                <asp:Panel ID="pnlCompanyDetails" runat="server" Visible="false">
                    <h4>New Company</h4>
                    <table>
                        <tr><td>Company Name:</td><td><asp:TextBox ID="txtCompanyName" runat="server" /></td></tr>
                        <tr><td>Address:</td><td><asp:TextBox ID="txtAddress1" runat="server" /></td></tr>
                        <tr><td></td><td><asp:TextBox ID="txtAddress2" runat="server" /></td></tr>
                        <tr><td></td><td><asp:TextBox ID="txtAddress3" runat="server" /></td></tr>
                        <tr><td>Town:</td><td><asp:TextBox ID="txtTown" runat="server" /></td></tr>
                        <tr><td>County:</td><td><asp:TextBox ID="txtCounty" runat="server" /></td></tr>
                        <tr><td>Post Code:</td><td><asp:TextBox ID="txtPostCode" runat="server" /></td></tr>
                        <tr><td>Phone:</td><td><asp:TextBox ID="txtCompanyPhone" runat="server" /></td></tr>
                        <tr><td>Email:</td><td><asp:TextBox ID="txtCompanyEmail" runat="server" /></td></tr>
                    </table>
                </asp:Panel>
                <table>
                    <tr><td>New Password:</td><td><asp:TextBox ID="txtNewPassword" runat="server" TextMode="Password" /></td></tr>
                    <tr><td>Confirm New Password:</td><td><asp:TextBox ID="txtConfirmNewPassword" runat="server" TextMode="Password" /></td></tr>
                </table>
                <p class="errors"><asp:Label ID="lblErrors" runat="server" /></p>
                <asp:Button ID="btnUpdate" runat="server" Text="Update" />
                <asp:Panel ID="pnlShowTurbines" runat="server" />
            </asp:Panel>
        </ContentTemplate>
        <Triggers>
            <asp:PostBackTrigger ControlID="Button1" />
            <asp:PostBackTrigger ControlID="btnUpdate" />
        </Triggers>
    </asp:UpdatePanel>
    </div>
</asp:Content>
