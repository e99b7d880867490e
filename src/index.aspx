<%@ Page Title="DalvaDex" Language="vb" AutoEventWireup="false" MasterPageFile="~/Site.Master" CodeBehind="index.aspx.vb" Inherits="DalvaDex.index" %>
<asp:Content ID="Content2" ContentPlaceHolderID="ContentPlaceHolder1" runat="server">
    <h1>DalvaDex</h1>
    <p><a href="products.aspx">Products</a></p>
</asp:Content>
