<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="products-func-default.aspx.vb" Inherits="DalvaDex.products_func_default" %>
<!DOCTYPE html>
<html>
<head runat="server">
    <title>Products</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Products</h1>
    </form>
</body>
</html>
