<%@ Page Language="C#" AutoEventWireup="false" Inherits="Prototype1.ChangePasswordSuccess" %>
<!DOCTYPE html>
<html>
<head><title>Password changed</title></head>
<body>
    <h1>Change password</h1>
    <p>Your password has been changed successfully.</p>
    <p><a href="Default.aspx">Home</a></p>
</body>
</html>
