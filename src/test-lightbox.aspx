<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="test-lightbox.aspx.vb" Inherits="DalvaDex.test_lightbox" %>
<!DOCTYPE html>
<html>
<head runat="server">
    <title>Lightbox test</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Lightbox test</h1>
    </form>
</body>
</html>
