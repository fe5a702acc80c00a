<%@ Page Language="C#" Inherits="CodeView._Default" %>
<html>
<body>
    <form id="form1" runat="server">
    </form>
</body>
</html>
