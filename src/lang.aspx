<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="lang.aspx.vb" Inherits="DalvaDex.lang" %>
<!DOCTYPE html>
<html>
<head runat="server">
    <title>Language</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Language</h1>
    </form>
</body>
</html>
