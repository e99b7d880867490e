<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="products-func-color-not-found.aspx.vb" Inherits="DalvaDex.products_func_color_not_found" %>
<!DOCTYPE html>
<html>
<head runat="server">
    <title>Colour not found</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Colour not found</h1>
    </form>
</body>
</html>
