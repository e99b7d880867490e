<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="conn.aspx.vb" Inherits="DalvaDex.conn" %>
<!DOCTYPE html>
<html>
<head runat="server">
    <title>Connection</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Connection</h1>
    </form>
</body>
</html>
