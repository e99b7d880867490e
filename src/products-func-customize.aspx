<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="products-func-customize.aspx.vb" Inherits="DalvaDex.products_func_customize" %>
<!DOCTYPE html>
<html>
<head runat="server">
    <title>Customize products</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Customize products</h1>
    </form>
</body>
</html>
