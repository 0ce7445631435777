<%@ Page Language="C#" AutoEventWireup="false" Inherits="Prototype1.Login" %>
<!DOCTYPE html>
<html>
<head><title>Log in</title></head>
<body>
    <form runat="server">
    <h1>Log in</h1>
    <p>Please enter your username and password.
        <asp:HyperLink ID="RegisterHyperLink" runat="server" EnableViewState="false">Register</asp:HyperLink> if you don't have an account.</p>
    <asp:Login ID="LoginUser" runat="server" EnableViewState="false" />
    <p><a href="Default.aspx">Home</a></p>
    </form>
</body>
</html>
