<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="products-func-color.aspx.vb" Inherits="DalvaDex.products_func_color" %>
<!DOCTYPE html>
<html>
<head runat="server">
    <title>Products by colour</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Products by colour</h1>
    </form>
</body>
</html>
