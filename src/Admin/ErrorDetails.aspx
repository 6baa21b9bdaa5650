<%@ Page Title="Error Details" Language="VB" AutoEventWireup="false" CodeBehind="ErrorDetails.aspx.vb" Inherits="Torroza.ErrorDetails" %>

<asp:Content ID="HeaderContent" runat="server" ContentPlaceHolderID="HeadContent">
</asp:Content>
<asp:Content ID="BodyContent" runat="server" ContentPlaceHolderID="MainContent">
    <h2>Error Details</h2>
    <asp:GridView ID="GridView1" runat="server" AutoGenerateColumns="True" DataSourceID="ObjectDataSource1" EmptyDataText="No hardware in error." />
    <asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="Torroza.DataSet1TableAdapters.HardwareTableAdapter" SelectMethod="GetBadHardware" />
</asp:Content>
