<%@ Page Language="C#" AutoEventWireup="false" Inherits="Prototype1._Default" %>
<!DOCTYPE html>
<html>
<head><title>iRobotics</title></head>
<body>
    <h1>iRobotics</h1>
    <p>A unique website for lovers of Robots. Let the battle commence!!!</p>
    <ul>
        <li><a href="List.aspx">Robots</a></li>
        <li><a href="Battler.aspx">Battle</a></li>
        <li><a href="Leader.aspx">Leader board</a></li>
        <li><a href="Feed.aspx">RSS feed</a></li>
        <li><a href="About.aspx">About</a></li>
        <li><a href="Login.aspx">Log in</a></li>
        <li><a href="Register.aspx">Register</a></li>
        <li><a href="ChangePassword.aspx">Change password</a></li>
    </ul>
</body>
</html>
