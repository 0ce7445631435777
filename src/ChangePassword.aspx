<%@ Page Language="C#" AutoEventWireup="false" Inherits="Prototype1.ChangePassword" %>
<!DOCTYPE html>
<html>
<head><title>Change password</title></head>
<body>
    <form runat="server">
    <h1>Change password</h1>
    <p>New passwords are required to be at least 6 characters long.</p>
    <%-- Mono shows the success view in place of SuccessPageUrl; its Continue button goes on to the same page. --%>
    <asp:ChangePassword ID="ChangeUserPassword" runat="server" EnableViewState="false" SuccessPageUrl="~/ChangePasswordSuccess.aspx"
        ContinueDestinationPageUrl="~/ChangePasswordSuccess.aspx" />
    <p><a href="Default.aspx">Home</a></p>
    </form>
</body>
</html>
