<%@ Page Title="Home" Language="VB" AutoEventWireup="false" CodeBehind="Default.aspx.vb" Inherits="Torroza._Default" %>
<%@ Register Assembly="Artem.Google.UI" Namespace="Artem.Google.UI" TagPrefix="artem" %>

<asp:Content ID="HeaderContent" runat="server" ContentPlaceHolderID="HeadContent">
</asp:Content>
<asp:Content ID="BodyContent" runat="server" ContentPlaceHolderID="MainContent">
    <asp:ScriptManager ID="ScriptManager1" runat="server" />
    <h2>Turbines</h2>
    <asp:Panel ID="pnlSuperuser" runat="server" Visible="false">
        <p>Company: <asp:DropDownList ID="drpSelectCompany" runat="server" AutoPostBack="true" /></p>
    </asp:Panel>
    <asp:UpdatePanel ID="UpdatePanel2" runat="server">
        <ContentTemplate>
            <asp:Label ID="lblOverview" runat="server" />
            <p><asp:LinkButton ID="lnkShowMap" runat="server" Text="Show Map" /></p>
            <asp:Panel ID="pnlGoogleMap" runat="server" Visible="false">
                <artem:GoogleMap ID="GoogleMap1" runat="server" />
            </asp:Panel>
        </ContentTemplate>
    </asp:UpdatePanel>
    <p>Generation for:
        <asp:DropDownList ID="drpDateRange" runat="server" AutoPostBack="true">
            <asp:ListItem Value="0" Text="Today" />
            <asp:ListItem Value="1" Text="Yesterday" />
            <asp:ListItem Value="2" Text="This Month" />
            <asp:ListItem Value="3" Text="Last Month" />
            <asp:ListItem Value="4" Text="This Year" />
            <asp:ListItem Value="5" Text="Last Year" />
        </asp:DropDownList></p>
    <asp:UpdatePanel ID="UpdatePanel1" runat="server">
        <ContentTemplate>
            <asp:GridView ID="GridView1" runat="server" AutoGenerateColumns="True" />
            <asp:Timer ID="Timer1" runat="server" Interval="60000" />
        </ContentTemplate>
        <Triggers>
            <asp:AsyncPostBackTrigger ControlID="drpDateRange" EventName="SelectedIndexChanged" />
        </Triggers>
    </asp:UpdatePanel>
</asp:Content>
