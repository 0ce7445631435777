<%@ Page Language="C#" AutoEventWireup="false" Inherits="Prototype1.About" %>
<!DOCTYPE html>
<html>
<head><title>About iRobotics</title></head>
<body>
    <h1>About</h1>
    <p>iRobotics lists robots, lets visitors like them, comment on them and set them to battle.</p>
    <p><a href="Default.aspx">Home</a></p>
</body>
</html>
