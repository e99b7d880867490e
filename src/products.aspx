<%@ Page Title="Products" Language="vb" AutoEventWireup="false" MasterPageFile="~/Site.Master" CodeBehind="products.aspx.vb" Inherits="DalvaDex.products" %>
<asp:Content ID="Content2" ContentPlaceHolderID="ContentPlaceHolder1" runat="server">
    <h1>Products</h1>
    <asp:TextBox ID="txtSearch" runat="server" />
    <asp:Button ID="btnSearch" runat="server" Text="Search" />
    <h2>Power search</h2>
    <asp:DropDownList ID="ddlStep" runat="server">
        <asp:ListItem>1</asp:ListItem>
        <asp:ListItem>2</asp:ListItem>
        <asp:ListItem>3</asp:ListItem>
    </asp:DropDownList>
    <asp:DropDownList ID="ddlColor" runat="server">
        <asp:ListItem>---- เลือกสี ----</asp:ListItem>
        <asp:ListItem>Black</asp:ListItem>
        <asp:ListItem>White</asp:ListItem>
        <asp:ListItem>Red</asp:ListItem>
        <asp:ListItem>Green</asp:ListItem>
        <asp:ListItem>Blue</asp:ListItem>
        <asp:ListItem>Yellow</asp:ListItem>
        <asp:ListItem>Purple</asp:ListItem>
        <asp:ListItem>Pink</asp:ListItem>
    </asp:DropDownList>
    <asp:DropDownList ID="ddlBrand" runat="server">
        <asp:ListItem>---- ทุก ยี่ห้อ ----</asp:ListItem>
        <asp:ListItem>Dalva</asp:ListItem>
        <asp:ListItem>Other</asp:ListItem>
    </asp:DropDownList>
    <asp:DropDownList ID="ddlStyle" runat="server">
        <asp:ListItem>--- ทุก Style ---</asp:ListItem>
        <asp:ListItem>Classic</asp:ListItem>
        <asp:ListItem>Modern</asp:ListItem>
    </asp:DropDownList>
    <asp:DropDownList ID="ddlSize" runat="server">
        <asp:ListItem>---- ทุก ขนาด ----</asp:ListItem>
        <asp:ListItem>S</asp:ListItem>
        <asp:ListItem>M</asp:ListItem>
        <asp:ListItem>L</asp:ListItem>
    </asp:DropDownList>
    <asp:DropDownList ID="ddlStatus" runat="server">
        <asp:ListItem>---- ทุก สถานะ ----</asp:ListItem>
        <asp:ListItem>New</asp:ListItem>
        <asp:ListItem>Used</asp:ListItem>
    </asp:DropDownList>
    <asp:Button ID="btnPowerSearch" runat="server" Text="Power search" />
    <a id="review"></a>
</asp:Content>
